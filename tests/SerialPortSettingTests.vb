''' <summary>
''' Checks the Serial Port Setting window, which comes back as the same instance each time it opens.
''' Connecting opens the main window's port with the chosen baud rate, data bits, stop bits, parity
''' and handshake, and reports this in the current language. A bad port name brings up a message box
''' and changes nothing. Disconnecting closes the port, and a second disconnect leaves the status
''' text as it was.
''' </summary>
Public Class SerialPortSettingTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        App.Reset()
    End Sub

    <Fact>
    Sub ConnectOpensEachPortWithTheSettingsPicked()
        OnUI(Sub() Main.EnglishMenuItem.PerformClick())
        Dim uart = Open(Of uartFrm)(AddressOf Main.UartMenuItem.PerformClick)
        For Each list In {uart.PortCB1.Items, uart.PortCB2.Items}
            Assert.Contains(WireA, list.Cast(Of String))
            Assert.Contains(WireB, list.Cast(Of String))
        Next
        OnUI(Sub()
                 uart.TabControl1.SelectedTab = uart.TabPage1
                 uart.PortCB1.SelectedItem = WireA
                 ' The expected values below tie these indexes to 115200 baud, 7 data bits, two
                 ' stop bits and odd parity.
                 uart.BaudCB1.SelectedIndex = 4
                 uart.DatabitCB1.SelectedIndex = 2
                 uart.StopbitCB1.SelectedIndex = 2
                 uart.VerifyCB1.SelectedIndex = 1
                 uart.RTS_CTS_CB1.Checked = True
                 uart.ConnectBtn1.PerformClick()
             End Sub)
        With Main.SerialPort1
            Assert.True(.IsOpen)
            Assert.Equal({115200, 7, StopBits.Two, Parity.Odd, True}, {.BaudRate, .DataBits, .StopBits, .Parity, .RtsEnable})
        End With
        Assert.Equal("Serial A Status: connected", uart.SerialAStatus.Text)
        App.Close()

        OnUI(Sub() Main.ChineseMenuItem.PerformClick())
        ' The same window comes back, so uart still refers to it, and Open's record lets Close
        ' shut it later.
        Open(Of uartFrm)(AddressOf Main.UartMenuItem.PerformClick)
        OnUI(Sub()
                 uart.TabControl1.SelectedTab = uart.TabPage2
                 uart.PortCB2.SelectedItem = WireB
                 uart.BaudCB2.SelectedIndex = 5
                 uart.DatabitCB2.SelectedIndex = 0
                 ' No stop-bit entry is chosen here, yet One is expected; parity is not set here,
                 ' yet Even is expected.
                 uart.StopbitCB2.SelectedIndex = -1
                 uart.DTR_DSR_CB2.Checked = True
                 uart.ConnectBtn2.PerformClick()
             End Sub)
        With Main.SerialPort2
            Assert.True(.IsOpen)
            Assert.Equal({230400, 5, StopBits.One, Parity.Even, True}, {.BaudRate, .DataBits, .StopBits, .Parity, .DtrEnable})
        End With
        Assert.Equal("串口B状态：已打开", uart.SerialBStatus.Text)
    End Sub

    <Theory>
    <InlineData("")>
    <InlineData("/dev/ttyUSB_missing")>
    Sub BadPortNameSaysCannotOpenAndChangesNothing(name As String)
        Dim uart = Open(Of uartFrm)(AddressOf Main.UartMenuItem.PerformClick)
        Dim status = uart.SerialAStatus.Text
        OnUI(Sub()
                 uart.TabControl1.SelectedTab = uart.TabPage1
                 ' Setting Text rather than SelectedItem lets a name that is not in the list, or
                 ' an empty one, reach Connect.
                 uart.PortCB1.Text = name
             End Sub)
        ' The message box is caught as any newly visible form, and the click stays pending until
        ' Close shuts the box.
        Dim box = Open(Of Form)(AddressOf uart.ConnectBtn1.PerformClick)
        ' Mono's message box keeps its text in this field.
        Assert.Equal("Cannot open " & name, box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
        App.Close()
        Assert.False(Main.SerialPort1.IsOpen)
        Assert.Equal(status, uart.SerialAStatus.Text)
    End Sub

    <Fact>
    Sub DisconnectClosesThePortAndASecondOneChangesNothing()
        OnUI(Sub() Main.EnglishMenuItem.PerformClick())
        Dim uart = Open(Of uartFrm)(AddressOf Main.UartMenuItem.PerformClick)
        OnUI(Sub()
                 uart.TabControl1.SelectedTab = uart.TabPage2
                 uart.PortCB2.SelectedItem = WireB
                 uart.ConnectBtn2.PerformClick()
                 uart.DisconBtn2.PerformClick()
             End Sub)
        Assert.False(Main.SerialPort2.IsOpen)
        Assert.Equal("Serial B Status: disconnected", uart.SerialBStatus.Text)
        OnUI(Sub()
                 ' This marker shows whether the second disconnect writes any status text.
                 uart.SerialBStatus.Text = "-"
                 uart.DisconBtn2.PerformClick()
             End Sub)
        Assert.Equal("-", uart.SerialBStatus.Text)
    End Sub
End Class
