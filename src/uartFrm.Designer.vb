<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uartFrm
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uartFrm))
        Me.PortLabel1 = New System.Windows.Forms.Label()
        Me.PortCB1 = New System.Windows.Forms.ComboBox()
        Me.BaudLable1 = New System.Windows.Forms.Label()
        Me.BaudCB1 = New System.Windows.Forms.ComboBox()
        Me.DatabitLabel1 = New System.Windows.Forms.Label()
        Me.DatabitCB1 = New System.Windows.Forms.ComboBox()
        Me.StopbitLabel1 = New System.Windows.Forms.Label()
        Me.StopbitCB1 = New System.Windows.Forms.ComboBox()
        Me.VerifyLabel1 = New System.Windows.Forms.Label()
        Me.VerifyCB1 = New System.Windows.Forms.ComboBox()
        Me.ConnectBtn1 = New System.Windows.Forms.Button()
        Me.DisconBtn1 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DTR_DSR_CB1 = New System.Windows.Forms.CheckBox()
        Me.RTS_CTS_CB1 = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.DTR_DSR_CB2 = New System.Windows.Forms.CheckBox()
        Me.RTS_CTS_CB2 = New System.Windows.Forms.CheckBox()
        Me.DatabitCB2 = New System.Windows.Forms.ComboBox()
        Me.DisconBtn2 = New System.Windows.Forms.Button()
        Me.BaudCB2 = New System.Windows.Forms.ComboBox()
        Me.StopbitCB2 = New System.Windows.Forms.ComboBox()
        Me.ConnectBtn2 = New System.Windows.Forms.Button()
        Me.PortCB2 = New System.Windows.Forms.ComboBox()
        Me.BaudLabel2 = New System.Windows.Forms.Label()
        Me.DatabitLabel2 = New System.Windows.Forms.Label()
        Me.StopbitLabel2 = New System.Windows.Forms.Label()
        Me.VerifyLabel2 = New System.Windows.Forms.Label()
        Me.VerifyCB2 = New System.Windows.Forms.ComboBox()
        Me.PortLabel2 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.SerialAStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SerialBStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PortLabel1
        '
        Me.PortLabel1.AutoSize = True
        Me.PortLabel1.Location = New System.Drawing.Point(40, 31)
        Me.PortLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PortLabel1.Name = "PortLabel1"
        Me.PortLabel1.Size = New System.Drawing.Size(52, 15)
        Me.PortLabel1.TabIndex = 0
        Me.PortLabel1.Text = "端口："
        '
        'PortCB1
        '
        Me.PortCB1.FormattingEnabled = True
        Me.PortCB1.Location = New System.Drawing.Point(135, 28)
        Me.PortCB1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PortCB1.Name = "PortCB1"
        Me.PortCB1.Size = New System.Drawing.Size(132, 23)
        Me.PortCB1.TabIndex = 1
        '
        'BaudLable1
        '
        Me.BaudLable1.AutoSize = True
        Me.BaudLable1.Location = New System.Drawing.Point(40, 61)
        Me.BaudLable1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BaudLable1.Name = "BaudLable1"
        Me.BaudLable1.Size = New System.Drawing.Size(67, 15)
        Me.BaudLable1.TabIndex = 2
        Me.BaudLable1.Text = "波特率："
        '
        'BaudCB1
        '
        Me.BaudCB1.FormattingEnabled = True
        Me.BaudCB1.Items.AddRange(New Object() {"9600", "19200", "38400", "57600", "115200", "230400"})
        Me.BaudCB1.Location = New System.Drawing.Point(135, 57)
        Me.BaudCB1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BaudCB1.Name = "BaudCB1"
        Me.BaudCB1.Size = New System.Drawing.Size(132, 23)
        Me.BaudCB1.TabIndex = 3
        '
        'DatabitLabel1
        '
        Me.DatabitLabel1.AutoSize = True
        Me.DatabitLabel1.Location = New System.Drawing.Point(41, 92)
        Me.DatabitLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DatabitLabel1.Name = "DatabitLabel1"
        Me.DatabitLabel1.Size = New System.Drawing.Size(67, 15)
        Me.DatabitLabel1.TabIndex = 4
        Me.DatabitLabel1.Text = "数据位："
        '
        'DatabitCB1
        '
        Me.DatabitCB1.FormattingEnabled = True
        Me.DatabitCB1.Items.AddRange(New Object() {"5", "6", "7", "8"})
        Me.DatabitCB1.Location = New System.Drawing.Point(135, 86)
        Me.DatabitCB1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DatabitCB1.Name = "DatabitCB1"
        Me.DatabitCB1.Size = New System.Drawing.Size(132, 23)
        Me.DatabitCB1.TabIndex = 5
        '
        'StopbitLabel1
        '
        Me.StopbitLabel1.AutoSize = True
        Me.StopbitLabel1.Location = New System.Drawing.Point(41, 122)
        Me.StopbitLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StopbitLabel1.Name = "StopbitLabel1"
        Me.StopbitLabel1.Size = New System.Drawing.Size(67, 15)
        Me.StopbitLabel1.TabIndex = 6
        Me.StopbitLabel1.Text = "停止位："
        '
        'StopbitCB1
        '
        Me.StopbitCB1.FormattingEnabled = True
        Me.StopbitCB1.Items.AddRange(New Object() {"1", "1.5", "2"})
        Me.StopbitCB1.Location = New System.Drawing.Point(135, 115)
        Me.StopbitCB1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.StopbitCB1.Name = "StopbitCB1"
        Me.StopbitCB1.Size = New System.Drawing.Size(133, 23)
        Me.StopbitCB1.TabIndex = 7
        '
        'VerifyLabel1
        '
        Me.VerifyLabel1.AutoSize = True
        Me.VerifyLabel1.Location = New System.Drawing.Point(41, 149)
        Me.VerifyLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.VerifyLabel1.Name = "VerifyLabel1"
        Me.VerifyLabel1.Size = New System.Drawing.Size(52, 15)
        Me.VerifyLabel1.TabIndex = 8
        Me.VerifyLabel1.Text = "校验："
        '
        'VerifyCB1
        '
        Me.VerifyCB1.FormattingEnabled = True
        Me.VerifyCB1.Items.AddRange(New Object() {"None（无）", "Odd（奇）", "Even（偶）"})
        Me.VerifyCB1.Location = New System.Drawing.Point(135, 145)
        Me.VerifyCB1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.VerifyCB1.Name = "VerifyCB1"
        Me.VerifyCB1.Size = New System.Drawing.Size(133, 23)
        Me.VerifyCB1.TabIndex = 9
        '
        'ConnectBtn1
        '
        Me.ConnectBtn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConnectBtn1.Location = New System.Drawing.Point(41, 241)
        Me.ConnectBtn1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ConnectBtn1.Name = "ConnectBtn1"
        Me.ConnectBtn1.Size = New System.Drawing.Size(101, 32)
        Me.ConnectBtn1.TabIndex = 10
        Me.ConnectBtn1.Text = "连接"
        Me.ConnectBtn1.UseVisualStyleBackColor = True
        '
        'DisconBtn1
        '
        Me.DisconBtn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisconBtn1.Location = New System.Drawing.Point(161, 241)
        Me.DisconBtn1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DisconBtn1.Name = "DisconBtn1"
        Me.DisconBtn1.Size = New System.Drawing.Size(106, 32)
        Me.DisconBtn1.TabIndex = 11
        Me.DisconBtn1.Text = "断开"
        Me.DisconBtn1.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(161, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(317, 315)
        Me.TabControl1.TabIndex = 13
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DTR_DSR_CB1)
        Me.TabPage1.Controls.Add(Me.RTS_CTS_CB1)
        Me.TabPage1.Controls.Add(Me.DatabitCB1)
        Me.TabPage1.Controls.Add(Me.DisconBtn1)
        Me.TabPage1.Controls.Add(Me.BaudCB1)
        Me.TabPage1.Controls.Add(Me.StopbitCB1)
        Me.TabPage1.Controls.Add(Me.ConnectBtn1)
        Me.TabPage1.Controls.Add(Me.PortCB1)
        Me.TabPage1.Controls.Add(Me.BaudLable1)
        Me.TabPage1.Controls.Add(Me.DatabitLabel1)
        Me.TabPage1.Controls.Add(Me.StopbitLabel1)
        Me.TabPage1.Controls.Add(Me.VerifyLabel1)
        Me.TabPage1.Controls.Add(Me.VerifyCB1)
        Me.TabPage1.Controls.Add(Me.PortLabel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(309, 286)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "串口A"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DTR_DSR_CB1
        '
        Me.DTR_DSR_CB1.AutoSize = True
        Me.DTR_DSR_CB1.Location = New System.Drawing.Point(135, 200)
        Me.DTR_DSR_CB1.Name = "DTR_DSR_CB1"
        Me.DTR_DSR_CB1.Size = New System.Drawing.Size(85, 19)
        Me.DTR_DSR_CB1.TabIndex = 14
        Me.DTR_DSR_CB1.Text = "DTR/DSR"
        Me.DTR_DSR_CB1.UseVisualStyleBackColor = True
        '
        'RTS_CTS_CB1
        '
        Me.RTS_CTS_CB1.AutoSize = True
        Me.RTS_CTS_CB1.Location = New System.Drawing.Point(44, 200)
        Me.RTS_CTS_CB1.Name = "RTS_CTS_CB1"
        Me.RTS_CTS_CB1.Size = New System.Drawing.Size(85, 19)
        Me.RTS_CTS_CB1.TabIndex = 12
        Me.RTS_CTS_CB1.Text = "RTS/CTS"
        Me.RTS_CTS_CB1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DTR_DSR_CB2)
        Me.TabPage2.Controls.Add(Me.RTS_CTS_CB2)
        Me.TabPage2.Controls.Add(Me.DatabitCB2)
        Me.TabPage2.Controls.Add(Me.DisconBtn2)
        Me.TabPage2.Controls.Add(Me.BaudCB2)
        Me.TabPage2.Controls.Add(Me.StopbitCB2)
        Me.TabPage2.Controls.Add(Me.ConnectBtn2)
        Me.TabPage2.Controls.Add(Me.PortCB2)
        Me.TabPage2.Controls.Add(Me.BaudLabel2)
        Me.TabPage2.Controls.Add(Me.DatabitLabel2)
        Me.TabPage2.Controls.Add(Me.StopbitLabel2)
        Me.TabPage2.Controls.Add(Me.VerifyLabel2)
        Me.TabPage2.Controls.Add(Me.VerifyCB2)
        Me.TabPage2.Controls.Add(Me.PortLabel2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(309, 286)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "串口B"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DTR_DSR_CB2
        '
        Me.DTR_DSR_CB2.AutoSize = True
        Me.DTR_DSR_CB2.Location = New System.Drawing.Point(135, 200)
        Me.DTR_DSR_CB2.Name = "DTR_DSR_CB2"
        Me.DTR_DSR_CB2.Size = New System.Drawing.Size(85, 19)
        Me.DTR_DSR_CB2.TabIndex = 25
        Me.DTR_DSR_CB2.Text = "DTR/DSR"
        Me.DTR_DSR_CB2.UseVisualStyleBackColor = True
        '
        'RTS_CTS_CB2
        '
        Me.RTS_CTS_CB2.AutoSize = True
        Me.RTS_CTS_CB2.Location = New System.Drawing.Point(44, 200)
        Me.RTS_CTS_CB2.Name = "RTS_CTS_CB2"
        Me.RTS_CTS_CB2.Size = New System.Drawing.Size(85, 19)
        Me.RTS_CTS_CB2.TabIndex = 24
        Me.RTS_CTS_CB2.Text = "RTS/CTS"
        Me.RTS_CTS_CB2.UseVisualStyleBackColor = True
        '
        'DatabitCB2
        '
        Me.DatabitCB2.FormattingEnabled = True
        Me.DatabitCB2.Items.AddRange(New Object() {"5", "6", "7", "8"})
        Me.DatabitCB2.Location = New System.Drawing.Point(135, 86)
        Me.DatabitCB2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DatabitCB2.Name = "DatabitCB2"
        Me.DatabitCB2.Size = New System.Drawing.Size(132, 23)
        Me.DatabitCB2.TabIndex = 17
        '
        'DisconBtn2
        '
        Me.DisconBtn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisconBtn2.Location = New System.Drawing.Point(161, 241)
        Me.DisconBtn2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DisconBtn2.Name = "DisconBtn2"
        Me.DisconBtn2.Size = New System.Drawing.Size(106, 32)
        Me.DisconBtn2.TabIndex = 23
        Me.DisconBtn2.Text = "断开"
        Me.DisconBtn2.UseVisualStyleBackColor = True
        '
        'BaudCB2
        '
        Me.BaudCB2.FormattingEnabled = True
        Me.BaudCB2.Items.AddRange(New Object() {"9600", "19200", "38400", "57600", "115200", "230400"})
        Me.BaudCB2.Location = New System.Drawing.Point(135, 57)
        Me.BaudCB2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BaudCB2.Name = "BaudCB2"
        Me.BaudCB2.Size = New System.Drawing.Size(132, 23)
        Me.BaudCB2.TabIndex = 15
        '
        'StopbitCB2
        '
        Me.StopbitCB2.FormattingEnabled = True
        Me.StopbitCB2.Items.AddRange(New Object() {"1", "1.5", "2"})
        Me.StopbitCB2.Location = New System.Drawing.Point(135, 115)
        Me.StopbitCB2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.StopbitCB2.Name = "StopbitCB2"
        Me.StopbitCB2.Size = New System.Drawing.Size(133, 23)
        Me.StopbitCB2.TabIndex = 19
        '
        'ConnectBtn2
        '
        Me.ConnectBtn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConnectBtn2.Location = New System.Drawing.Point(41, 241)
        Me.ConnectBtn2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ConnectBtn2.Name = "ConnectBtn2"
        Me.ConnectBtn2.Size = New System.Drawing.Size(101, 32)
        Me.ConnectBtn2.TabIndex = 22
        Me.ConnectBtn2.Text = "连接"
        Me.ConnectBtn2.UseVisualStyleBackColor = True
        '
        'PortCB2
        '
        Me.PortCB2.FormattingEnabled = True
        Me.PortCB2.Location = New System.Drawing.Point(135, 28)
        Me.PortCB2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PortCB2.Name = "PortCB2"
        Me.PortCB2.Size = New System.Drawing.Size(132, 23)
        Me.PortCB2.TabIndex = 13
        '
        'BaudLabel2
        '
        Me.BaudLabel2.AutoSize = True
        Me.BaudLabel2.Location = New System.Drawing.Point(40, 61)
        Me.BaudLabel2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BaudLabel2.Name = "BaudLabel2"
        Me.BaudLabel2.Size = New System.Drawing.Size(67, 15)
        Me.BaudLabel2.TabIndex = 14
        Me.BaudLabel2.Text = "波特率："
        '
        'DatabitLabel2
        '
        Me.DatabitLabel2.AutoSize = True
        Me.DatabitLabel2.Location = New System.Drawing.Point(41, 92)
        Me.DatabitLabel2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DatabitLabel2.Name = "DatabitLabel2"
        Me.DatabitLabel2.Size = New System.Drawing.Size(67, 15)
        Me.DatabitLabel2.TabIndex = 16
        Me.DatabitLabel2.Text = "数据位："
        '
        'StopbitLabel2
        '
        Me.StopbitLabel2.AutoSize = True
        Me.StopbitLabel2.Location = New System.Drawing.Point(41, 122)
        Me.StopbitLabel2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StopbitLabel2.Name = "StopbitLabel2"
        Me.StopbitLabel2.Size = New System.Drawing.Size(67, 15)
        Me.StopbitLabel2.TabIndex = 18
        Me.StopbitLabel2.Text = "停止位："
        '
        'VerifyLabel2
        '
        Me.VerifyLabel2.AutoSize = True
        Me.VerifyLabel2.Location = New System.Drawing.Point(41, 149)
        Me.VerifyLabel2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.VerifyLabel2.Name = "VerifyLabel2"
        Me.VerifyLabel2.Size = New System.Drawing.Size(52, 15)
        Me.VerifyLabel2.TabIndex = 20
        Me.VerifyLabel2.Text = "校验："
        '
        'VerifyCB2
        '
        Me.VerifyCB2.FormattingEnabled = True
        Me.VerifyCB2.Items.AddRange(New Object() {"None", "Odd", "Even"})
        Me.VerifyCB2.Location = New System.Drawing.Point(135, 145)
        Me.VerifyCB2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.VerifyCB2.Name = "VerifyCB2"
        Me.VerifyCB2.Size = New System.Drawing.Size(133, 23)
        Me.VerifyCB2.TabIndex = 21
        '
        'PortLabel2
        '
        Me.PortLabel2.AutoSize = True
        Me.PortLabel2.Location = New System.Drawing.Point(40, 31)
        Me.PortLabel2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PortLabel2.Name = "PortLabel2"
        Me.PortLabel2.Size = New System.Drawing.Size(52, 15)
        Me.PortLabel2.TabIndex = 12
        Me.PortLabel2.Text = "端口："
        '
        'StatusStrip1
        '
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SerialAStatus, Me.ToolStripStatusLabel1, Me.SerialBStatus})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 350)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(624, 25)
        Me.StatusStrip1.TabIndex = 14
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'SerialAStatus
        '
        Me.SerialAStatus.Name = "SerialAStatus"
        Me.SerialAStatus.Size = New System.Drawing.Size(111, 20)
        Me.SerialAStatus.Text = "串口A状态：    "
        '
        'SerialBStatus
        '
        Me.SerialBStatus.Name = "SerialBStatus"
        Me.SerialBStatus.Size = New System.Drawing.Size(109, 20)
        Me.SerialBStatus.Text = "串口B状态：    "
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(13, 20)
        Me.ToolStripStatusLabel1.Text = "|"
        '
        'uartFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(624, 375)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "uartFrm"
        Me.Text = "串口设置"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PortLabel1 As System.Windows.Forms.Label
    Friend WithEvents PortCB1 As System.Windows.Forms.ComboBox
    Friend WithEvents BaudLable1 As System.Windows.Forms.Label
    Friend WithEvents BaudCB1 As System.Windows.Forms.ComboBox
    Friend WithEvents DatabitLabel1 As System.Windows.Forms.Label
    Friend WithEvents DatabitCB1 As System.Windows.Forms.ComboBox
    Friend WithEvents StopbitLabel1 As System.Windows.Forms.Label
    Friend WithEvents StopbitCB1 As System.Windows.Forms.ComboBox
    Friend WithEvents VerifyLabel1 As System.Windows.Forms.Label
    Friend WithEvents VerifyCB1 As System.Windows.Forms.ComboBox
    Friend WithEvents ConnectBtn1 As System.Windows.Forms.Button
    Friend WithEvents DisconBtn1 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents DatabitCB2 As System.Windows.Forms.ComboBox
    Friend WithEvents DisconBtn2 As System.Windows.Forms.Button
    Friend WithEvents BaudCB2 As System.Windows.Forms.ComboBox
    Friend WithEvents StopbitCB2 As System.Windows.Forms.ComboBox
    Friend WithEvents ConnectBtn2 As System.Windows.Forms.Button
    Friend WithEvents PortCB2 As System.Windows.Forms.ComboBox
    Friend WithEvents BaudLabel2 As System.Windows.Forms.Label
    Friend WithEvents DatabitLabel2 As System.Windows.Forms.Label
    Friend WithEvents StopbitLabel2 As System.Windows.Forms.Label
    Friend WithEvents VerifyLabel2 As System.Windows.Forms.Label
    Friend WithEvents VerifyCB2 As System.Windows.Forms.ComboBox
    Friend WithEvents PortLabel2 As System.Windows.Forms.Label
    Friend WithEvents DTR_DSR_CB1 As System.Windows.Forms.CheckBox
    Friend WithEvents RTS_CTS_CB1 As System.Windows.Forms.CheckBox
    Friend WithEvents DTR_DSR_CB2 As System.Windows.Forms.CheckBox
    Friend WithEvents RTS_CTS_CB2 As System.Windows.Forms.CheckBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents SerialAStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SerialBStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
End Class
