''' <summary>
''' The program as it starts: Startup.Main's window loop, the menu window and the hand-overs.
''' </summary>
Public Class StartupTests
    <Fact>
    Public Sub StartOpensTheMenuWindowAndItsExitEndsTheProgram()
        ' Startup.Main shows its windows modally and does not return until they close, so every
        ' action inside them is queued beforehand with Ui.When and runs from a timer once its
        ' window is visible.
        Ui.Run(Sub()
                   Dim menuShown As Boolean
                   Ui.When(Function() Startup.MainDialogInstance.Visible,
                           Sub()
                               menuShown = True
                               ' Exit closes the menu, which lets Main return; a test whose step
                               ' never ran would instead end in Run's timeout.
                               Startup.MainDialogInstance.ExitButton.PerformClick()
                           End Sub)
                   Startup.Main()
                   Assert.True(menuShown)
                   ' Exiting from the menu must clear LoopAgain, or Main's window loop would show
                   ' the menu again.
                   Assert.False(Startup.LoopAgain)
               End Sub)
    End Sub

    <Fact>
    Public Sub PointerAtTheMenusTopEdgeShowsTheTitleBarAndMovingAwayHidesIt()
        Ui.Shown(Startup.MainDialogInstance,
                 Sub(menu)
                     ' The starting top is kept so that both the shift and the restore can be
                     ' measured against it.
                     Dim top As Integer = menu.Top
                     ' A pointer at y=5 counts as the top edge. The window should show its control
                     ' box and move up 28 pixels, so a top of 200 becomes 172.
                     Ui.Raise(menu, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 50, 5, 0))
                     Assert.True(menu.ControlBox)
                     Assert.Equal(top - 28, menu.Top)
                     ' At y=100 the pointer has left the edge, so the title bar hides and the
                     ' window returns to its starting top.
                     Ui.Raise(menu, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 50, 100, 0))
                     Assert.False(menu.ControlBox)
                     Assert.Equal(top, menu.Top)
                 End Sub)
    End Sub

    ''' <summary>
    ''' Each menu button opens its window, whose own way back returns to the menu.
    ''' </summary>
    <Theory>
    <InlineData("Calculator")>
    <InlineData("Conversion")>
    <InlineData("Linear")>
    <InlineData("Quadratic")>
    Public Sub MenuButtonOpensItsWindowWhichHandsBackToTheMenu(ByVal choice As String)
        Ui.Run(Sub()
                   Dim menu As MenuForm = Startup.MainDialogInstance
                   Dim button As Button = Nothing
                   Dim target As Form = Nothing
                   Dim back As Action = Nothing
                   ' Each choice picks three things: the menu button, the window that button opens
                   ' and the action that window uses to return to the menu.
                   Select Case choice
                       Case "Calculator"
                           button = menu.CalcButton
                           target = Startup.CalculatorInstance
                           back = Sub() Startup.CalculatorInstance.MenuFileMenu.PerformClick()
                       Case "Conversion"
                           button = menu.ConvertButton
                           target = Startup.ConfigDialogInstance
                           back = Sub() Startup.ConfigDialogInstance.MenuButton.PerformClick()
                       Case "Linear"
                           button = menu.LinearButton
                           target = Startup.HelpDialogInstance
                           back = Sub() Startup.HelpDialogInstance.MenuButton.PerformClick()
                       Case "Quadratic"
                           button = menu.QuadraticButton
                           target = Startup.LoginDialogInstance
                           back = Sub() Startup.LoginDialogInstance.MenuButton.PerformClick()
                   End Select
                   Dim backAtMenu As Boolean
                   ' The steps are nested so each is polled only after the one before it has run:
                   ' menu shown, button clicked, target visible, way back used, menu visible
                   ' again, exit.
                   Ui.When(Function() menu.Visible,
                           Sub()
                               button.PerformClick()
                               Ui.When(Function() target.Visible,
                                       Sub()
                                           back()
                                           Ui.When(Function() menu.Visible,
                                                   Sub()
                                                       backAtMenu = True
                                                       menu.ExitButton.PerformClick()
                                                   End Sub)
                                       End Sub)
                           End Sub)
                   Startup.Main()
                   ' This flag is set only if the whole chain reached its last step.
                   Assert.True(backAtMenu)
               End Sub)
    End Sub

    <Fact>
    Public Sub CalculatorFileExitEndsTheProgram()
        Ui.Run(Sub()
                   ' The instance is taken before Main runs so that the later assertion checks the
                   ' same window that was opened.
                   Dim calculator As MainForm = Startup.CalculatorInstance
                   Ui.When(Function() Startup.MainDialogInstance.Visible,
                           Sub()
                               Startup.MainDialogInstance.CalcButton.PerformClick()
                               ' Quit from the calculator's File menu must close the calculator
                               ' and clear LoopAgain, ending the program rather than returning to
                               ' the menu.
                               Ui.When(Function() calculator.Visible, Sub() calculator.MenuFileQuit.PerformClick())
                           End Sub)
                   Startup.Main()
                   Assert.False(calculator.Visible)
                   Assert.False(Startup.LoopAgain)
               End Sub)
    End Sub
End Class
