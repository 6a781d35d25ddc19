Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on one thread that owns every window, as the program's own thread does, and
''' answers the modal windows that a test opens.
''' </summary>
Module Ui
    Private ReadOnly Pump As Control = StartPump()
    Private _failure As Exception

    Private Function StartPump() As Control
        Dim created As New ManualResetEvent(False)
        Dim pumpControl As Control = Nothing
        Dim uiThread As New Thread(Sub()
                                       pumpControl = New Control()
                                       Dim handle As IntPtr = pumpControl.Handle
                                       created.Set()
                                       Application.Run()
                                   End Sub)
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.IsBackground = True
        uiThread.Start()
        created.WaitOne()
        Return pumpControl
    End Function

    Sub Run(ByVal test As Action)
        _failure = Nothing
        Dim done As IAsyncResult = Pump.BeginInvoke(New MethodInvoker(Sub()
                                                                          Try
                                                                              test()
                                                                          Catch ex As Exception
                                                                              If _failure Is Nothing Then _failure = ex
                                                                          End Try
                                                                      End Sub))
        If Not done.AsyncWaitHandle.WaitOne(60000) Then Throw New TimeoutException("A window the test opened did not close: " & String.Join(", ", Application.OpenForms.Cast(Of Form)().Where(Function(window) window.Visible).Select(Function(window) window.Name)))
        If _failure IsNot Nothing Then ExceptionDispatchInfo.Capture(_failure).Throw()
    End Sub

    ''' <summary>
    ''' Shows a window modally, as the program does, runs the test in it and hides it again. (Under
    ''' Mono a window once shown modeless is disabled by its own later ShowDialog.)
    ''' </summary>
    Sub Shown(Of T As Form)(ByVal window As T, ByVal test As Action(Of T))
        Run(Sub()
                [When](Function() window.Visible,
                       Sub()
                           Try
                               test(window)
                           Finally
                               window.Hide()
                           End Try
                       End Sub)
                window.ShowDialog()
            End Sub)
    End Sub

    ''' <summary>
    ''' Runs a step, from a timer, once its condition holds: the way a test acts inside a modal
    ''' window it is about to open. A failing step is kept for Run and ends every window.
    ''' </summary>
    Function [When](ByVal condition As Func(Of Boolean), ByVal stepAction As Action) As System.Windows.Forms.Timer
        Dim poll As New System.Windows.Forms.Timer With {.Interval = 20}
        AddHandler poll.Tick, Sub()
                                  If Not condition() Then Exit Sub
                                  poll.Stop()
                                  Try
                                      stepAction()
                                  Catch ex As Exception
                                      If _failure Is Nothing Then _failure = ex
                                      Startup.LoopAgain = False
                                      Startup.ShowCalculator = False
                                      Startup.ShowConfigDialog = False
                                      Startup.ShowHelpDialog = False
                                      Startup.ShowLoginDialog = False
                                      For Each window As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                          window.Hide()
                                      Next
                                  End Try
                              End Sub
        poll.Start()
        Return poll
    End Function

    ''' <summary>
    ''' Runs the action, answers the message box it shows, and gives back the message (Nothing
    ''' when none was shown).
    ''' </summary>
    Function MessageFrom(ByVal action As Action) As String
        Dim message As String = Nothing
        Dim poll As System.Windows.Forms.Timer = [When](Function() OpenMessageBox() IsNot Nothing,
                                                        Sub()
                                                            Dim box As Form = OpenMessageBox()
                                                            message = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                                            box.Close()
                                                        End Sub)
        action()
        poll.Stop()
        Return message
    End Function

    Private Function OpenMessageBox() As Form
        Return Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(window) window.GetType().Name = "MessageBoxForm")
    End Function

    ''' <summary>
    ''' Raises an event as the user's action would, through the protected On... method that
    ''' Windows Forms calls for it.
    ''' </summary>
    Sub Raise(ByVal target As Object, ByVal method As String, ByVal args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
    End Sub

    Sub Press(ByVal ParamArray buttons As Button())
        For Each button As Button In buttons
            button.PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' Types the keys into the window, as a user at the keyboard; a carriage return is Enter.
    ''' </summary>
    Sub Type(ByVal window As Form, ByVal keys As String)
        For Each key As Char In keys
            Raise(window, "OnKeyPress", New KeyPressEventArgs(key))
        Next
    End Sub
End Module
