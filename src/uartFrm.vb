' Sets up and opens two serial ports that belong to mainFrm, one per tab, from the choices made in
' this form. On load, the labels take the language ticked in mainFrm's menu. Both port boxes are
' filled with the port names the system reports, and the other boxes get fixed default indexes.
' Each Connect button copies its tab's choices onto mainFrm.SerialPort1 or SerialPort2 and opens
' that port, and each Disconnect button closes it. Because the port objects live on mainFrm, they
' stay open or closed whatever happens to this form.
Imports System.IO.Ports

Public Class uartFrm

    Private Sub UpdateEnglishUI()
        Me.Text = "Serial Port Setting"
        Me.TabPage1.Text = "Serial Port A"
        Me.TabPage2.Text = "Serial Port B"

        Me.PortLabel1.Text = "Port"
        Me.PortLabel2.Text = "Port"
        Me.BaudLable1.Text = "Baud"
        Me.BaudLabel2.Text = "Baud"
        Me.DatabitLabel1.Text = "Data bit"
        Me.DatabitLabel2.Text = "Data bit"
        Me.StopbitLabel1.Text = "Stop bit"
        Me.StopbitLabel2.Text = "Stop bit"
        Me.VerifyLabel1.Text = "Verify"
        Me.VerifyLabel2.Text = "Verify"

        Me.ConnectBtn1.Text = "Connect"
        Me.ConnectBtn2.Text = "Connect"
        Me.DisconBtn1.Text = "Disconnect"
        Me.DisconBtn2.Text = "Disconnect"

        Me.SerialAStatus.Text = "Serial A Status:"
        Me.SerialBStatus.Text = "Serial B Status:"
    End Sub

    Private Sub UpdateChineseUI()
        Me.Text = "串口设置"
        Me.TabPage1.Text = "串口A"
        Me.TabPage2.Text = "串口B"

        Me.PortLabel1.Text = "端口"
        Me.PortLabel2.Text = "端口"
        Me.BaudLable1.Text = "波特率"
        Me.BaudLabel2.Text = "波特率"
        Me.DatabitLabel1.Text = "数据位"
        Me.DatabitLabel2.Text = "数据位"
        Me.StopbitLabel1.Text = "停止位"
        Me.StopbitLabel2.Text = "停止位"
        Me.VerifyLabel1.Text = "校验"
        Me.VerifyLabel2.Text = "校验"

        Me.ConnectBtn1.Text = "连接"
        Me.ConnectBtn2.Text = "连接"
        Me.DisconBtn1.Text = "断开"
        Me.DisconBtn2.Text = "断开"

        Me.SerialAStatus.Text = "串口A状态:"
        Me.SerialBStatus.Text = "串口B状态:"
    End Sub

    Private Sub uartFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If neither language item is checked, the texts set in the designer stay as they are.
        If (mainFrm.EnglishMenuItem.Checked = True) Then
            UpdateEnglishUI()
        ElseIf (mainFrm.ChineseMenuItem.Checked = True) Then
            UpdateChineseUI()
        End If

        '获取A串口端口参数
        PortCB1.Items.Clear()
        ' Port names come as the system reports them. With no serial port present the list is
        ' empty and PortCB1.Text stays blank, so Connect then fails and shows the message box.
        Dim PortList1() As String = System.IO.Ports.SerialPort.GetPortNames()
        For Each port1 As String In PortList1
            PortCB1.Items.Add(port1)
        Next
        ' These indexes depend on the item order set in the designer, and an index past the end of
        ' a list throws here. For example, index 2 of the verify list becomes Even parity in the
        ' connect handler.
        BaudCB1.SelectedIndex = 0
        DatabitCB1.SelectedIndex = 3
        StopbitCB1.SelectedIndex = 0
        VerifyCB1.SelectedIndex = 2

        '获取B串口各个参数
        PortCB2.Items.Clear()
        ' The port list is read again for tab B, so both tabs offer the same names. The same port
        ' can be picked on both tabs, and the second Open then fails because the port is already
        ' in use.
        Dim PortList2() As String = System.IO.Ports.SerialPort.GetPortNames()
        For Each port2 As String In PortList2
            PortCB2.Items.Add(port2)
        Next
        BaudCB2.SelectedIndex = 0
        DatabitCB2.SelectedIndex = 3
        StopbitCB2.SelectedIndex = 0
        VerifyCB2.SelectedIndex = 2

    End Sub

    '连接A串口
    Private Sub ConnectBtn_Click(sender As Object, e As EventArgs) Handles ConnectBtn1.Click
        Try
            ' Returning early means buffer sizes are never changed on an open port, which the
            ' library refuses.
            If (mainFrm.SerialPort1.IsOpen) Then
                Exit Sub
            End If

            '配置串口参数，并打开串口
            With mainFrm.SerialPort1
                .PortName = PortCB1.Text
                ' Val reads the leading number of the text, so an empty or non-numeric entry gives
                ' 0, and the BaudRate setter throws for that. DataBits likewise throws outside 5
                ' to 8, and both cases land in the Catch below.
                .BaudRate = Val(BaudCB1.Text)
                .DataBits = Val(DatabitCB1.Text)
                .ReadBufferSize = &H800  '输入缓冲区大小2048
                .WriteBufferSize = &H800  '输出缓冲区大小2048
                ' With infinite timeouts, a read on this port blocks until data arrives instead of
                ' raising a timeout.
                .ReadTimeout = SerialPort.InfiniteTimeout  '超时时间
                .WriteTimeout = SerialPort.InfiniteTimeout
            End With
            ' Index order must match the designer items "1", "1.5", "2"; no selection gives One.
            Select Case StopbitCB1.SelectedIndex
                Case 0
                    mainFrm.SerialPort1.StopBits = StopBits.One
                Case 1
                    mainFrm.SerialPort1.StopBits = StopBits.OnePointFive
                Case 2
                    mainFrm.SerialPort1.StopBits = StopBits.Two
                Case Else
                    mainFrm.SerialPort1.StopBits = StopBits.One
            End Select
            ' Index 0, 1 and 2 map to None, Odd and Even, and no selection falls back to None.
            Select Case VerifyCB1.SelectedIndex
                Case 0
                    mainFrm.SerialPort1.Parity = Parity.None
                Case 1
                    mainFrm.SerialPort1.Parity = Parity.Odd
                Case 2
                    mainFrm.SerialPort1.Parity = Parity.Even
                Case Else
                    mainFrm.SerialPort1.Parity = Parity.None
            End Select
            ' A carriage return becomes the line end used by ReadLine and WriteLine on this port.
            mainFrm.SerialPort1.NewLine = vbCr
            ' These lines only ever switch the signals on. Unchecking a box later does not set
            ' them back to False on the shared port object.
            If RTS_CTS_CB1.Checked = True Then mainFrm.SerialPort1.RtsEnable = True
            If DTR_DSR_CB1.Checked = True Then mainFrm.SerialPort1.DtrEnable = True
            ' Open comes last so every setting above is in place first. If it throws, the
            ' properties already set stay on mainFrm.SerialPort1.
            mainFrm.SerialPort1.Open()
            If (mainFrm.ChineseMenuItem.Checked = True) Then
                Me.SerialAStatus.Text = "串口A状态：已打开"
            ElseIf (mainFrm.EnglishMenuItem.Checked = True) Then
                Me.SerialAStatus.Text = "Serial A Status: connected"
            End If
        Catch ex As Exception
            ' Every failure ends here with the same message, from a blank port name to a bad baud
            ' rate or a port in use, and the status label keeps its old text.
            MsgBox("Cannot open " & PortCB1.Text)
        End Try
    End Sub

    '断开A串口
    Private Sub DisconBtn_Click(sender As Object, e As EventArgs) Handles DisconBtn1.Click
        ' A port that is already closed is skipped, so the status label changes only when a port
        ' was really open.
        If (mainFrm.SerialPort1.IsOpen) Then
            mainFrm.SerialPort1.Close()
            If (mainFrm.ChineseMenuItem.Checked = True) Then
                Me.SerialAStatus.Text = "串口A状态：已关闭"
            ElseIf (mainFrm.EnglishMenuItem.Checked = True) Then
                Me.SerialAStatus.Text = "Serial A Status: disconnected"
            End If
        End If
    End Sub

    '连接B串口
    Private Sub ConnectBtn2_Click(sender As Object, e As EventArgs) Handles ConnectBtn2.Click
        ' The same steps as tab A, applied to mainFrm.SerialPort2 using the tab B controls.
        Try
            If (mainFrm.SerialPort2.IsOpen) Then
                Exit Sub
            End If

            '配置串口参数，并打开串口
            With mainFrm.SerialPort2
                .PortName = PortCB2.Text
                .BaudRate = Val(BaudCB2.Text)
                .DataBits = Val(DatabitCB2.Text)
                .ReadBufferSize = &H800  '输入缓冲区大小2048
                .WriteBufferSize = &H800  '输出缓冲区大小2048
                .ReadTimeout = SerialPort.InfiniteTimeout  '超时时间
                .WriteTimeout = SerialPort.InfiniteTimeout
            End With
            Select Case StopbitCB2.SelectedIndex
                Case 0
                    mainFrm.SerialPort2.StopBits = StopBits.One
                Case 1
                    mainFrm.SerialPort2.StopBits = StopBits.OnePointFive
                Case 2
                    mainFrm.SerialPort2.StopBits = StopBits.Two
                Case Else
                    mainFrm.SerialPort2.StopBits = StopBits.One
            End Select
            Select Case VerifyCB2.SelectedIndex
                Case 0
                    mainFrm.SerialPort2.Parity = Parity.None
                Case 1
                    mainFrm.SerialPort2.Parity = Parity.Odd
                Case 2
                    mainFrm.SerialPort2.Parity = Parity.Even
                Case Else
                    mainFrm.SerialPort2.Parity = Parity.None
            End Select
            ' As on tab A, ReadLine and WriteLine on port B use a carriage return as the line end.
            mainFrm.SerialPort2.NewLine = vbCr
            If RTS_CTS_CB2.Checked = True Then mainFrm.SerialPort2.RtsEnable = True
            If DTR_DSR_CB2.Checked = True Then mainFrm.SerialPort2.DtrEnable = True
            mainFrm.SerialPort2.Open()
            If (mainFrm.ChineseMenuItem.Checked = True) Then
                Me.SerialBStatus.Text = "串口B状态：已打开"
            ElseIf (mainFrm.EnglishMenuItem.Checked = True) Then
                Me.SerialBStatus.Text = "Serial B Status: connected"
            End If
        Catch ex As Exception
            MsgBox("Cannot open " & PortCB2.Text)
        End Try
    End Sub

    '断开B串口
    Private Sub DisconBtn2_Click(sender As Object, e As EventArgs) Handles DisconBtn2.Click
        ' Mirrors the tab A disconnect for mainFrm.SerialPort2.
        If (mainFrm.SerialPort2.IsOpen) Then
            mainFrm.SerialPort2.Close()
            If (mainFrm.ChineseMenuItem.Checked = True) Then
                Me.SerialBStatus.Text = "串口B状态：已关闭"
            ElseIf (mainFrm.EnglishMenuItem.Checked = True) Then
                Me.SerialBStatus.Text = "Serial B Status: disconnected"
            End If
        End If
    End Sub
End Class
