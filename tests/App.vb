''' <summary>
''' Starts the program once, through its own My.Application, and runs test steps on its UI thread,
''' where the default form instances that the windows share belong.
''' </summary>
Module App
    Private ReadOnly started As New Lazy(Of mainFrm)(AddressOf Start)
    Private ReadOnly opened As New Stack(Of Tuple(Of Form, IAsyncResult))
    Friend ReadOnly WireA As String = If(Environment.GetEnvironmentVariable("WIRE_A"), "/dev/ttyUSB90")
    Friend ReadOnly WireB As String = If(Environment.GetEnvironmentVariable("WIRE_B"), "/dev/ttyUSB91")

    ReadOnly Property Main As mainFrm
        Get
            Return started.Value
        End Get
    End Property

    Private Function Start() As mainFrm
        Dim ui As New Thread(Sub() Serial_Port_Assistant.My.MyProject.Application.Run(New String() {}))
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        Return Poll(Function() Application.OpenForms.OfType(Of mainFrm)().FirstOrDefault(Function(f) f.Visible))
    End Function

    Private Function Poll(Of T As Class)(find As Func(Of T)) As T
        For i = 1 To 200
            Dim found = find()
            If found IsNot Nothing Then Return found
            Thread.Sleep(50)
        Next
        Throw New TimeoutException("no " & GetType(T).Name)
    End Function

    ''' <summary>Waits for a step on the UI thread; a step that blocks fails instead of hanging.</summary>
    Private Function Finish(result As IAsyncResult) As Object
        If Not result.AsyncWaitHandle.WaitOne(10000) Then Throw New TimeoutException()
        Return Main.EndInvoke(result)
    End Function

    ''' <summary>Runs a step on the UI thread and gives its result.</summary>
    Function OnUI(Of T)(work As Func(Of T)) As T
        Return CType(Finish(Main.BeginInvoke(work)), T)
    End Function

    Sub OnUI(work As Action)
        OnUI(Function()
                 work()
                 Return True
             End Function)
    End Sub

    ''' <summary>Starts a click that opens a modal window, and gives the window once it shows.</summary>
    Function Open(Of T As Form)(click As Action) As T
        Dim before = OnUI(Function() Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).ToList())
        Dim pending = Main.BeginInvoke(click)
        Dim window = Poll(Function() OnUI(Function() Application.OpenForms.OfType(Of T)().
            FirstOrDefault(Function(f) f.Visible AndAlso Not before.Contains(f))))
        opened.Push(Tuple.Create(CType(window, Form), pending))
        Return window
    End Function

    ''' <summary>Closes the newest window that Open gave, once its click has returned.</summary>
    Sub Close()
        Dim top = opened.Pop()
        OnUI(Sub() top.Item1.Close())
        Finish(top.Item2)
    End Sub

    ''' <summary>Leaves the program as it starts: no window open, both ports closed.</summary>
    Sub Reset()
        While opened.Count > 0
            Close()
        End While
        OnUI(Sub()
                 Main.SerialPort1.Close()
                 Main.SerialPort2.Close()
                 Serial_Port_Assistant.My.MyProject.Forms.terminalFrm.CrRB.Checked = True
             End Sub)
    End Sub

    ''' <summary>Connects port A, and port B where given, from the Serial Port Setting window.</summary>
    Sub Connect(endA As String, Optional endB As String = Nothing)
        Dim uart = Open(Of uartFrm)(AddressOf Main.UartMenuItem.PerformClick)
        OnUI(Sub()
                 uart.TabControl1.SelectedTab = uart.TabPage1
                 uart.PortCB1.SelectedItem = endA
                 uart.ConnectBtn1.PerformClick()
                 If endB Is Nothing Then Return
                 uart.TabControl1.SelectedTab = uart.TabPage2
                 uart.PortCB2.SelectedItem = endB
                 uart.ConnectBtn2.PerformClick()
             End Sub)
        Close()
    End Sub
End Module
