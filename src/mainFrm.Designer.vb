<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class mainFrm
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
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.SettingMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.UartMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TerminalMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LanguageMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChineseMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.SerialPort2 = New System.IO.Ports.SerialPort(Me.components)
        Me.GroupBoxA = New System.Windows.Forms.GroupBox()
        Me.RecvBox1 = New System.Windows.Forms.TextBox()
        Me.SendBox1 = New System.Windows.Forms.TextBox()
        Me.SendBtn1 = New System.Windows.Forms.Button()
        Me.GroupBoxB = New System.Windows.Forms.GroupBox()
        Me.RecvBox2 = New System.Windows.Forms.TextBox()
        Me.SendBox2 = New System.Windows.Forms.TextBox()
        Me.SendBtn2 = New System.Windows.Forms.Button()
        Me.RecvTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBoxA.SuspendLayout()
        Me.GroupBoxB.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingMenu, Me.LanguageMenu})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(624, 28)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'SettingMenu
        '
        Me.SettingMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UartMenuItem, Me.TerminalMenuItem})
        Me.SettingMenu.Name = "SettingMenu"
        Me.SettingMenu.Size = New System.Drawing.Size(51, 24)
        Me.SettingMenu.Text = "设置"
        '
        'UartMenuItem
        '
        Me.UartMenuItem.Name = "UartMenuItem"
        Me.UartMenuItem.Size = New System.Drawing.Size(180, 26)
        Me.UartMenuItem.Text = "串口设置"
        '
        'TerminalMenuItem
        '
        Me.TerminalMenuItem.Name = "TerminalMenuItem"
        Me.TerminalMenuItem.Size = New System.Drawing.Size(180, 26)
        Me.TerminalMenuItem.Text = "终端设置"
        '
        'LanguageMenu
        '
        Me.LanguageMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChineseMenuItem, Me.EnglishMenuItem})
        Me.LanguageMenu.Name = "LanguageMenu"
        Me.LanguageMenu.Size = New System.Drawing.Size(51, 24)
        Me.LanguageMenu.Text = "语言"
        '
        'ChineseMenuItem
        '
        Me.ChineseMenuItem.Checked = True
        Me.ChineseMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChineseMenuItem.Name = "ChineseMenuItem"
        Me.ChineseMenuItem.Size = New System.Drawing.Size(180, 26)
        Me.ChineseMenuItem.Text = "中文"
        '
        'EnglishMenuItem
        '
        Me.EnglishMenuItem.Name = "EnglishMenuItem"
        Me.EnglishMenuItem.Size = New System.Drawing.Size(180, 26)
        Me.EnglishMenuItem.Text = "English"
        '
        'GroupBoxA
        '
        Me.GroupBoxA.Controls.Add(Me.RecvBox1)
        Me.GroupBoxA.Controls.Add(Me.SendBox1)
        Me.GroupBoxA.Controls.Add(Me.SendBtn1)
        Me.GroupBoxA.Location = New System.Drawing.Point(12, 40)
        Me.GroupBoxA.Name = "GroupBoxA"
        Me.GroupBoxA.Size = New System.Drawing.Size(294, 320)
        Me.GroupBoxA.TabIndex = 1
        Me.GroupBoxA.TabStop = False
        Me.GroupBoxA.Text = "串口A"
        '
        'RecvBox1
        '
        Me.RecvBox1.Location = New System.Drawing.Point(12, 24)
        Me.RecvBox1.Multiline = True
        Me.RecvBox1.Name = "RecvBox1"
        Me.RecvBox1.ReadOnly = True
        Me.RecvBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.RecvBox1.Size = New System.Drawing.Size(270, 240)
        Me.RecvBox1.TabIndex = 0
        '
        'SendBox1
        '
        Me.SendBox1.Location = New System.Drawing.Point(12, 280)
        Me.SendBox1.Name = "SendBox1"
        Me.SendBox1.Size = New System.Drawing.Size(180, 25)
        Me.SendBox1.TabIndex = 1
        '
        'SendBtn1
        '
        Me.SendBtn1.Location = New System.Drawing.Point(202, 277)
        Me.SendBtn1.Name = "SendBtn1"
        Me.SendBtn1.Size = New System.Drawing.Size(80, 30)
        Me.SendBtn1.TabIndex = 2
        Me.SendBtn1.Text = "发送"
        Me.SendBtn1.UseVisualStyleBackColor = True
        '
        'GroupBoxB
        '
        Me.GroupBoxB.Controls.Add(Me.RecvBox2)
        Me.GroupBoxB.Controls.Add(Me.SendBox2)
        Me.GroupBoxB.Controls.Add(Me.SendBtn2)
        Me.GroupBoxB.Location = New System.Drawing.Point(318, 40)
        Me.GroupBoxB.Name = "GroupBoxB"
        Me.GroupBoxB.Size = New System.Drawing.Size(294, 320)
        Me.GroupBoxB.TabIndex = 2
        Me.GroupBoxB.TabStop = False
        Me.GroupBoxB.Text = "串口B"
        '
        'RecvBox2
        '
        Me.RecvBox2.Location = New System.Drawing.Point(12, 24)
        Me.RecvBox2.Multiline = True
        Me.RecvBox2.Name = "RecvBox2"
        Me.RecvBox2.ReadOnly = True
        Me.RecvBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.RecvBox2.Size = New System.Drawing.Size(270, 240)
        Me.RecvBox2.TabIndex = 0
        '
        'SendBox2
        '
        Me.SendBox2.Location = New System.Drawing.Point(12, 280)
        Me.SendBox2.Name = "SendBox2"
        Me.SendBox2.Size = New System.Drawing.Size(180, 25)
        Me.SendBox2.TabIndex = 1
        '
        'SendBtn2
        '
        Me.SendBtn2.Location = New System.Drawing.Point(202, 277)
        Me.SendBtn2.Name = "SendBtn2"
        Me.SendBtn2.Size = New System.Drawing.Size(80, 30)
        Me.SendBtn2.TabIndex = 2
        Me.SendBtn2.Text = "发送"
        Me.SendBtn2.UseVisualStyleBackColor = True
        '
        'RecvTimer
        '
        Me.RecvTimer.Enabled = True
        '
        'mainFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(624, 375)
        Me.Controls.Add(Me.GroupBoxB)
        Me.Controls.Add(Me.GroupBoxA)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "mainFrm"
        Me.Text = "串口助手"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBoxA.ResumeLayout(False)
        Me.GroupBoxA.PerformLayout()
        Me.GroupBoxB.ResumeLayout(False)
        Me.GroupBoxB.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents SettingMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UartMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TerminalMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LanguageMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChineseMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents SerialPort2 As System.IO.Ports.SerialPort
    Friend WithEvents GroupBoxA As System.Windows.Forms.GroupBox
    Friend WithEvents RecvBox1 As System.Windows.Forms.TextBox
    Friend WithEvents SendBox1 As System.Windows.Forms.TextBox
    Friend WithEvents SendBtn1 As System.Windows.Forms.Button
    Friend WithEvents GroupBoxB As System.Windows.Forms.GroupBox
    Friend WithEvents RecvBox2 As System.Windows.Forms.TextBox
    Friend WithEvents SendBox2 As System.Windows.Forms.TextBox
    Friend WithEvents SendBtn2 As System.Windows.Forms.Button
    Friend WithEvents RecvTimer As System.Windows.Forms.Timer
End Class
