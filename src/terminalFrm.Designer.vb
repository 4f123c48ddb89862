<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class terminalFrm
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(terminalFrm))
        Me.ECLLabel = New System.Windows.Forms.Label()
        Me.NoneRB = New System.Windows.Forms.RadioButton()
        Me.CrRB = New System.Windows.Forms.RadioButton()
        Me.CrLfRB = New System.Windows.Forms.RadioButton()
        Me.SuspendLayout()
        '
        'ECLLabel
        '
        Me.ECLLabel.AutoSize = True
        Me.ECLLabel.Location = New System.Drawing.Point(19, 38)
        Me.ECLLabel.Name = "ECLLabel"
        Me.ECLLabel.Size = New System.Drawing.Size(67, 15)
        Me.ECLLabel.TabIndex = 0
        Me.ECLLabel.Text = "行结束符"
        '
        'NoneRB
        '
        Me.NoneRB.AutoSize = True
        Me.NoneRB.Location = New System.Drawing.Point(169, 36)
        Me.NoneRB.Name = "NoneRB"
        Me.NoneRB.Size = New System.Drawing.Size(43, 19)
        Me.NoneRB.TabIndex = 2
        Me.NoneRB.Text = "无"
        Me.NoneRB.UseVisualStyleBackColor = True
        '
        'CrRB
        '
        Me.CrRB.AutoSize = True
        Me.CrRB.Checked = True
        Me.CrRB.Location = New System.Drawing.Point(169, 71)
        Me.CrRB.Name = "CrRB"
        Me.CrRB.Size = New System.Drawing.Size(58, 19)
        Me.CrRB.TabIndex = 1
        Me.CrRB.TabStop = True
        Me.CrRB.Text = "回车"
        Me.CrRB.UseVisualStyleBackColor = True
        '
        'CrLfRB
        '
        Me.CrLfRB.AutoSize = True
        Me.CrLfRB.Location = New System.Drawing.Point(169, 107)
        Me.CrLfRB.Name = "CrLfRB"
        Me.CrLfRB.Size = New System.Drawing.Size(96, 19)
        Me.CrLfRB.TabIndex = 3
        Me.CrLfRB.Text = "回车+换行"
        Me.CrLfRB.UseVisualStyleBackColor = True
        '
        'terminalFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(492, 317)
        Me.Controls.Add(Me.CrLfRB)
        Me.Controls.Add(Me.CrRB)
        Me.Controls.Add(Me.NoneRB)
        Me.Controls.Add(Me.ECLLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "terminalFrm"
        Me.Text = "终端设置"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ECLLabel As System.Windows.Forms.Label
    Friend WithEvents NoneRB As System.Windows.Forms.RadioButton
    Friend WithEvents CrRB As System.Windows.Forms.RadioButton
    Friend WithEvents CrLfRB As System.Windows.Forms.RadioButton
End Class
