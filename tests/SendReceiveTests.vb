''' <summary>
''' Drives the main window against two serial ends that the tests expect to be wired to each other,
''' and checks the ending added to sent text, delivery into the receive boxes, and sending on a
''' closed port.
''' </summary>
Public Class SendReceiveTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        App.Reset()
    End Sub

    <Theory>
    <InlineData("NoneRB", "")>
    <InlineData("CrRB", vbCr)>
    <InlineData("CrLfRB", vbCrLf)>
    Sub SentTextEndsWithTheTerminalSettingsChoice(choice As String, ending As String)
        App.Connect(WireA)
        Dim terminal = Open(Of terminalFrm)(AddressOf Main.TerminalMenuItem.PerformClick)
        ' Controls finds the radio button by its Name.
        OnUI(Sub() CType(terminal.Controls(choice), RadioButton).Checked = True)
        App.Close()
        Using endB As New SerialPort(WireB)
            endB.Open()
            OnUI(Sub()
                     Main.SendBox1.Text = "ping"
                     Main.SendBtn1.PerformClick()
                 End Sub)
            Thread.Sleep(500)
            ' NoneRB gives plain "ping" through Write, while CrRB gives "ping" followed by CR.
            Assert.Equal("ping" & ending, endB.ReadExisting())
        End Using
    End Sub

    <Fact>
    Sub TextSentOnOnePortShowsInTheOthersBox()
        App.Connect(WireA, WireB)
        OnUI(Sub()
                 Main.SendBox1.Text = "from A"
                 Main.SendBtn1.PerformClick()
                 Main.SendBox2.Text = "from B"
                 Main.SendBtn2.PerformClick()
             End Sub)
        ' The wait covers the transfer and the RecvTimer ticks that copy what arrived into the
        ' boxes.
        Thread.Sleep(1000)
        Assert.Equal("from A" & vbCrLf, OnUI(Function() Main.RecvBox2.Text))
        Assert.Equal("from B" & vbCrLf, OnUI(Function() Main.RecvBox1.Text))
    End Sub

    <Fact>
    Sub SendOnAClosedPortDoesNothing()
        OnUI(Sub() Main.SendBtn1.PerformClick())
        ' Send returns at its IsOpen check, so the click raises nothing.
        Assert.False(Main.SerialPort1.IsOpen)
    End Sub
End Class
