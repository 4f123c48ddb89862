Imports System.IO.Ports

''' <summary>
''' Main window: owns SerialPort1 (A) and SerialPort2 (B), opens the two settings windows, holds the
''' language choice that they read, and sends and shows what each port carries.
''' </summary>
Public Class mainFrm

    Private Sub UpdateEnglishUI()
        Me.Text = "Serial Port Assistant"
        SettingMenu.Text = "Setting"
        UartMenuItem.Text = "Serial Port Setting"
        TerminalMenuItem.Text = "Terminal Setting"
        LanguageMenu.Text = "Language"
        GroupBoxA.Text = "Serial Port A"
        GroupBoxB.Text = "Serial Port B"
        SendBtn1.Text = "Send"
        SendBtn2.Text = "Send"
    End Sub

    Private Sub UpdateChineseUI()
        Me.Text = "串口助手"
        SettingMenu.Text = "设置"
        UartMenuItem.Text = "串口设置"
        TerminalMenuItem.Text = "终端设置"
        LanguageMenu.Text = "语言"
        GroupBoxA.Text = "串口A"
        GroupBoxB.Text = "串口B"
        SendBtn1.Text = "发送"
        SendBtn2.Text = "发送"
    End Sub

    ' ShowDialog keeps the window, so its choices stay between openings.
    Private Sub UartMenuItem_Click(sender As Object, e As EventArgs) Handles UartMenuItem.Click
        uartFrm.ShowDialog()
    End Sub

    Private Sub TerminalMenuItem_Click(sender As Object, e As EventArgs) Handles TerminalMenuItem.Click
        terminalFrm.ShowDialog()
    End Sub

    Private Sub ChineseMenuItem_Click(sender As Object, e As EventArgs) Handles ChineseMenuItem.Click
        ChineseMenuItem.Checked = True
        EnglishMenuItem.Checked = False
        UpdateChineseUI()
    End Sub

    Private Sub EnglishMenuItem_Click(sender As Object, e As EventArgs) Handles EnglishMenuItem.Click
        EnglishMenuItem.Checked = True
        ChineseMenuItem.Checked = False
        UpdateEnglishUI()
    End Sub

    '发送
    Private Sub SendBtn1_Click(sender As Object, e As EventArgs) Handles SendBtn1.Click
        Send(SerialPort1, SendBox1.Text)
    End Sub

    Private Sub SendBtn2_Click(sender As Object, e As EventArgs) Handles SendBtn2.Click
        Send(SerialPort2, SendBox2.Text)
    End Sub

    ''' <summary>
    ''' WriteLine ends the text with the port's NewLine; NewLine cannot be empty, so with None picked
    ''' in terminalFrm the text goes out as it is. A closed port sends nothing.
    ''' </summary>
    Private Sub Send(port As SerialPort, text As String)
        If Not port.IsOpen Then Exit Sub
        If terminalFrm.NoneRB.Checked Then
            port.Write(text)
        Else
            port.WriteLine(text)
        End If
    End Sub

    '接收: Mono never raises DataReceived, so the timer takes what has arrived.
    Private Sub RecvTimer_Tick(sender As Object, e As EventArgs) Handles RecvTimer.Tick
        Receive(SerialPort1, RecvBox1)
        Receive(SerialPort2, RecvBox2)
    End Sub

    ' The port's NewLine ends each received line; the box breaks lines on CR+LF.
    Private Sub Receive(port As SerialPort, box As TextBox)
        If port.IsOpen AndAlso port.BytesToRead > 0 Then
            box.AppendText(port.ReadExisting().Replace(port.NewLine, vbCrLf))
        End If
    End Sub
End Class
