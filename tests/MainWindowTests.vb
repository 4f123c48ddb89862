<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainWindowTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit builds a new instance for each test and disposes it afterwards, so Reset leaves no
        ' window open and both ports closed before the next test starts.
        App.Reset()
    End Sub

    <Fact>
    Sub ProgramStartShowsTheMainWindowThatTheOtherWindowsUse()
        Assert.True(App.Main.Visible)
        ' The default form instance is the window App started, so the settings windows that read
        ' it see this window's language choice.
        Assert.Same(App.Main, OnUI(Function() Serial_Port_Assistant.My.MyProject.Forms.mainFrm))
    End Sub

    <Fact>
    Sub LanguageChoiceReachesBothSettingsWindows()
        OnUI(Sub() Main.EnglishMenuItem.PerformClick())
        Assert.False(Main.ChineseMenuItem.Checked)
        Assert.Equal("Serial Port Assistant", OnUI(Function() Main.Text))
        Assert.Equal("Send", Main.SendBtn2.Text)
        Dim uart = Open(Of uartFrm)(AddressOf Main.UartMenuItem.PerformClick)
        Assert.Equal("Serial Port Setting", OnUI(Function() uart.Text))
        Assert.Equal("Disconnect", uart.DisconBtn2.Text)
        App.Close()
        Dim terminal = Open(Of terminalFrm)(AddressOf Main.TerminalMenuItem.PerformClick)
        Assert.Equal("Terminal Setting", OnUI(Function() terminal.Text))
        App.Close()

        OnUI(Sub() Main.ChineseMenuItem.PerformClick())
        Assert.False(Main.EnglishMenuItem.Checked)
        Assert.Equal("串口助手", OnUI(Function() Main.Text))
        ' ShowDialog keeps the window, so reopening gives the same instance, and its title follows
        ' the newer language choice.
        Assert.Same(uart, Open(Of uartFrm)(AddressOf Main.UartMenuItem.PerformClick))
        Assert.Equal("串口设置", OnUI(Function() uart.Text))
        App.Close()
        Assert.Same(terminal, Open(Of terminalFrm)(AddressOf Main.TerminalMenuItem.PerformClick))
        ' The terminal window is left open here, and Dispose closes it.
        Assert.Equal("终端设置", OnUI(Function() terminal.Text))
    End Sub
End Class
