Imports System.Reflection

''' <summary>
''' The calculator window that Startup creates, driven through its buttons, keys and menus.
''' </summary>
Public Class CalculatorTests
    ''' <summary>
    ''' Resets the calculator before each test body runs. All Clear drops any entry and pending
    ''' operation, MenuOption2 chooses radians (the trig test shows that MenuOption1 gives degrees),
    ''' and inverse is turned off. This way each test starts from one known state, whatever an
    ''' earlier test left; for example, the trig test ends with inverse still on.
    ''' </summary>
    Private Shared Sub WithCalculator(ByVal test As Action(Of MainForm))
        Ui.Shown(Startup.CalculatorInstance,
                 Sub(calculator)
                     calculator.AllClearButton.PerformClick()
                     calculator.MenuOption2.PerformClick()
                     ' The inverse button toggles, so it is pressed only while CalculatorEngine
                     ' reports inverse as active; pressing it otherwise would switch inverse on.
                     If CalculatorEngine.InverseActive Then calculator.InverseButton.PerformClick()
                     test(calculator)
                 End Sub)
    End Sub

    ''' <summary>
    ''' Val reads the leading number of the display and always takes '.' as the decimal point,
    ''' whatever the thread culture; empty text gives 0.
    ''' </summary>
    Private Shared Function Display(ByVal calculator As MainForm) As Double
        Return Val(calculator.DisplayLabel.Text)
    End Function

    ''' <summary>
    ''' Types the entry, presses the function button and reads the display.
    ''' </summary>
    Private Shared Function Apply(ByVal calculator As MainForm, ByVal entry As String, ByVal button As Button) As Double
        ' All Clear comes first so the entry is not appended to an earlier result and no pending
        ' operator combines with it.
        calculator.AllClearButton.PerformClick()
        Ui.Type(calculator, entry)
        button.PerformClick()
        Return Display(calculator)
    End Function

    <Fact>
    Public Sub EntryButtonsAndKeysEditTheDisplay()
        WithCalculator(Sub(c)
                           ' Digit and point buttons append to the entry: 1, 2, point, 5 shows
                           ' "12.5".
                           Ui.Press(c.Digit1Button, c.Digit2Button, c.PointButton, c.Digit5Button)
                           Assert.Equal("12.5", c.DisplayLabel.Text)
                           Ui.Press(c.PlusMinusButton)
                           Assert.Equal("-12.5", c.DisplayLabel.Text)
                           ' Backspace drops the last character and keeps the sign, so typing 3
                           ' afterwards gives "-12.3".
                           Ui.Press(c.BackspaceButton)
                           Ui.Type(c, "3")
                           Assert.Equal("-12.3", c.DisplayLabel.Text)
                           ' Clear empties the entry, leaving an empty display rather than "0".
                           Ui.Press(c.ClearButton)
                           Assert.Equal("", c.DisplayLabel.Text)
                           ' The p key after 2 gives about 6.2832, twice pi. Both values are
                           ' rounded to nine decimal places before they are compared.
                           Ui.Type(c, "2p")
                           Assert.Equal(6.283185308, Display(c), 9)
                           Ui.Press(c.AllClearButton)
                           Assert.Equal("", c.DisplayLabel.Text)
                       End Sub)
    End Sub

    <Fact>
    Public Sub OperatorsAndEqualsWorkOutTheSumKeepItForAnsAndWriteTheHistory()
        WithCalculator(Sub(c)
                           ' History is cleared first, so the expected list below holds only this
                           ' test's five lines.
                           c.ClearHistoryMenuItem.PerformClick()
                           Ui.Press(c.Digit7Button, c.MultiplyButton, c.Digit6Button, c.EqualsButton)
                           Assert.Equal("42", c.DisplayLabel.Text)
                           ' A carriage return finishes the sum like the equals button does: 2 ^
                           ' 10 gives 1024.
                           Ui.Type(c, "2^10" & vbCr)
                           Assert.Equal("1024", c.DisplayLabel.Text)
                           Ui.Type(c, "9/4=")
                           Assert.Equal("2.25", c.DisplayLabel.Text)
                           ' Pressing + while 8 - 3 is pending works out 5 first. The history
                           ' therefore gets two lines, "8 - 3 = 5" and then "5 + 1 = 6".
                           Ui.Press(c.Digit8Button, c.SubtractButton, c.Digit3Button, c.AddButton, c.Digit1Button, c.EqualsButton)
                           Assert.Equal("6", c.DisplayLabel.Text)
                           ' Blank lines are filtered out of the history box, so only the written
                           ' sums are compared, in the order they were worked out.
                           Assert.Equal({"7 * 6 = 42", "2 ^ 10 = 1024", "9 / 4 = 2.25", "8 - 3 = 5", "5 + 1 = 6"}, c.HistoryBox.Lines.Where(Function(line) line <> "").ToArray())
                           ' Ans recalls the last result, 6, even after All Clear has emptied the
                           ' display.
                           Ui.Press(c.AllClearButton, c.PreviousAnswerButton)
                           Assert.Equal("6", c.DisplayLabel.Text)
                           ' An operator key after a result works on that result, as its button does.
                           Ui.Type(c, "*2=*2=")
                           ' 6 * 2 = 12, then 12 * 2 = 24.
                           Assert.Equal("24", c.DisplayLabel.Text)
                       End Sub)
    End Sub

    <Fact>
    Public Sub AnOperatorPressedWithOnePendingWorksThatOneOutFirst()
        WithCalculator(Sub(c)
                           ' With 2 + 3 pending, pressing multiply shows 5 at once.
                           Ui.Press(c.Digit2Button, c.AddButton, c.Digit3Button, c.MultiplyButton)
                           Assert.Equal("5", c.DisplayLabel.Text)
                           ' Evaluation runs left to right with no precedence: (2 + 3) * 4 = 20,
                           ' where precedence would give 14.
                           Ui.Press(c.Digit4Button, c.EqualsButton)
                           Assert.Equal("20", c.DisplayLabel.Text)
                       End Sub)
    End Sub

    <Fact>
    Public Sub ADigitAfterAResultStartsANewEntryAndAllClearForgetsThePendingOperation()
        WithCalculator(Sub(c)
                           ' Squaring 4 gives a finished result of 16. The 7 that follows replaces
                           ' it rather than extending it to "167".
                           Ui.Press(c.Digit4Button, c.SquaredButton, c.Digit7Button)
                           Assert.Equal("7", c.DisplayLabel.Text)
                           ' All Clear after + drops the pending addition, so equals on 5 gives 5
                           ' and not 7 + 5 = 12.
                           Ui.Press(c.AddButton, c.AllClearButton, c.Digit5Button, c.EqualsButton)
                           Assert.Equal("5", c.DisplayLabel.Text)
                       End Sub)
    End Sub

    <Fact>
    Public Sub FunctionButtonsShowTheirResult()
        WithCalculator(Sub(c)
                           ' The third argument rounds both doubles to that many decimal places,
                           ' here 12, before they are compared.
                           Assert.Equal(Math.Sin(1), Apply(c, "1", c.SinButton), 12)
                           Assert.Equal(Math.Cos(1), Apply(c, "1", c.CosButton), 12)
                           Assert.Equal(Math.Tan(1), Apply(c, "1", c.TanButton), 12)
                           ' The hyperbolic values of 1 for sinh, cosh and tanh are given as
                           ' literals.
                           Assert.Equal(1.1752011936438, Apply(c, "1", c.SinhButton), 12)
                           Assert.Equal(1.54308063481524, Apply(c, "1", c.CoshButton), 12)
                           Assert.Equal(0.761594155955765, Apply(c, "1", c.TanhButton), 12)
                           Assert.Equal(9, Apply(c, "3", c.SquaredButton), 12)
                           Assert.Equal(8, Apply(c, "2", c.CubedButton), 12)
                           Assert.Equal(4, Apply(c, "16", c.SquareRootButton), 12)
                           Assert.Equal(3, Apply(c, "27", c.CubeRootButton), 12)
                           ' 2.30258509299405 is ln 10. ExponentButton on 1 must give e, and
                           ' PowerTenButton on 2 must give 100.
                           Assert.Equal(2.30258509299405, Apply(c, "10", c.NaturalLogButton), 12)
                           Assert.Equal(Math.E, Apply(c, "1", c.ExponentButton), 12)
                           Assert.Equal(100, Apply(c, "2", c.PowerTenButton), 12)
                           Assert.Equal(0.25, Apply(c, "4", c.ReciprocalButton), 12)
                           ' A function's result is finished: the next digit starts a new entry.
                           Ui.Type(c, "5")
                           Assert.Equal("5", c.DisplayLabel.Text)
                           ' Where the decimal separator is a comma, a result is still written as
                           ' the display reads it back.
                           Dim userCulture As System.Globalization.CultureInfo = System.Threading.Thread.CurrentThread.CurrentCulture
                           ' de-DE uses a comma as its decimal separator.
                           System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("de-DE")
                           Try
                               ' 1 / 2 = 0.5. Adding 1 must read that result back as 0.5, so the
                               ' sum shows "1.5" with a point.
                               Apply(c, "2", c.ReciprocalButton)
                               Ui.Press(c.AddButton, c.Digit1Button, c.EqualsButton)
                               Assert.Equal("1.5", c.DisplayLabel.Text)
                           Finally
                               System.Threading.Thread.CurrentThread.CurrentCulture = userCulture
                           End Try
                       End Sub)
    End Sub

    <Fact>
    Public Sub TrigButtonsFollowDegreesOrRadiansAndInverse()
        WithCalculator(Sub(c)
                           ' Radians are in force after WithCalculator, so sin of 30 matches
                           ' Math.Sin(30).
                           Assert.Equal(Math.Sin(30), Apply(c, "30", c.SinButton), 12)
                           ' MenuOption1 switches to degrees: sin 30 = 0.5 and tan 45 = 1.
                           c.MenuOption1.PerformClick()
                           Assert.Equal(0.5, Apply(c, "30", c.SinButton), 12)
                           Assert.Equal(1, Apply(c, "45", c.TanButton), 12)
                           ' With inverse on, the same buttons give inverse functions in degrees:
                           ' arcsin 1 = 90 and arccos 0.5 = 60. These are compared at 10 decimals
                           ' rather than 12.
                           c.InverseButton.PerformClick()
                           Assert.Equal(90, Apply(c, "1", c.SinButton), 10)
                           Assert.Equal(60, Apply(c, "0.5", c.CosButton), 10)
                           ' Back in radians with inverse still on, arctan 1 = pi / 4. Inverse is
                           ' left on for the next WithCalculator call to turn off.
                           c.MenuOption2.PerformClick()
                           Assert.Equal(Math.PI / 4, Apply(c, "1", c.TanButton), 12)
                       End Sub)
    End Sub

    <Fact>
    Public Sub CubeRootOfANegativeNumberIsNegative()
        WithCalculator(Sub(c)
                           ' 27 is negated to -27. Its cube root must keep the sign and give -3,
                           ' since (-3)^3 = -27.
                           Ui.Type(c, "27")
                           Ui.Press(c.PlusMinusButton, c.CubeRootButton)
                           Assert.Equal(-3, Display(c), 12)
                       End Sub)
    End Sub

    <Fact>
    Public Sub ConstantButtonsGiveTheirValueOrMultiplyTheEntry()
        WithCalculator(Sub(c)
                           ' Each constant button is paired with its expected value; the
                           ' magnitudes range from about 1e-34 to about 6e23.
                           Dim expected As New Dictionary(Of Button, Double) From {
                               {c.BohrButton, 9.27400949E-24}, {c.GravitationButton, 6.6742E-11},
                               {c.Mu0Button, 1.2566370614E-06}, {c.AtomicMassButton, 1.66043E-27},
                               {c.AvogadroButton, 6.0221415E+23}, {c.Epsilon0Button, 8.854187817E-12},
                               {c.ElectronChargeButton, 1.60217653E-19}, {c.HBarButton, 1.05457168E-34},
                               {c.BoltzmannButton, 1.3806505E-23}, {c.LightSpeedButton, 299792458},
                               {c.FineStructureButton, 0.007297352568}, {c.RydbergButton, 10973731.568525}}
                           ' Each display is divided by its expected value and the ratio is
                           ' compared to 1 at nine decimals, which is a relative check. An
                           ' absolute nine-decimal check would pass for any value near 1e-34, and
                           ' would fail on rounding for values near 1e23.
                           For Each constant In expected
                               ' All Clear comes before each button so it gives its value alone
                               ' instead of multiplying an entry.
                               c.AllClearButton.PerformClick()
                               constant.Key.PerformClick()
                               Assert.Equal(1, Display(c) / constant.Value, 9)
                           Next
                           c.AllClearButton.PerformClick()
                           ' With 2 entered, the light speed button multiplies: 2 * 299792458 =
                           ' 599584916.
                           Ui.Type(c, "2")
                           c.LightSpeedButton.PerformClick()
                           Assert.Equal("599584916", c.DisplayLabel.Text)
                       End Sub)
    End Sub

    <Fact>
    Public Sub MemoriesStoreTheDisplayShowItAndRecallIt()
        WithCalculator(Sub(c)
                           ' 5 goes into memory 1 and 7 into memory 2. All Clear afterwards
                           ' empties the display but not the memories, as their labels show.
                           Ui.Type(c, "5")
                           c.Memory1InButton.PerformClick()
                           Ui.Press(c.AllClearButton, c.Digit7Button, c.Memory2InButton, c.AllClearButton)
                           Assert.Equal("5", c.Mem1Display.Text)
                           Assert.Equal("7", c.Mem2Display.Text)
                           ' Recall writes each stored value back to the display.
                           c.Memory1RecallButton.PerformClick()
                           Assert.Equal("5", c.DisplayLabel.Text)
                           c.Memory2RecallButton.PerformClick()
                           Assert.Equal("7", c.DisplayLabel.Text)
                       End Sub)
    End Sub

    <Fact>
    Public Sub ModeMenuSwitchesLayoutsChecksOnlyTheChosenItemAndScientificGivesBackTheSize()
        WithCalculator(Sub(c)
                           ' Takes the client size as the form stands at the start; it is checked
                           ' again once Scientific mode is chosen.
                           Dim designed As Size = c.ClientSize
                           ' The four mode items, in the same order as the Checked arrays below.
                           Dim items As MenuItem() = {c.StandardModeMenuItem, c.ScientificModeMenuItem, c.FunctionMiniModeMenuItem, c.FullModeMenuItem}
                           ' Standard mode hides the scientific panel and sets the outer width to
                           ' 285.
                           c.StandardModeMenuItem.PerformClick()
                           Assert.Equal({True, False, False, False}, items.Select(Function(item) item.Checked).ToArray())
                           Assert.False(c.ScientificPanel.Visible)
                           Assert.Equal(285, c.Width)
                           ' Choosing a mode clears the check on the one before, so each array has
                           ' a single True.
                           c.FunctionMiniModeMenuItem.PerformClick()
                           Assert.Equal({False, False, True, False}, items.Select(Function(item) item.Checked).ToArray())
                           ' Scientific mode brings back the panel, the history box and the
                           ' starting client size.
                           c.ScientificModeMenuItem.PerformClick()
                           Assert.Equal({False, True, False, False}, items.Select(Function(item) item.Checked).ToArray())
                           Assert.True(c.ScientificPanel.Visible)
                           Assert.True(c.HistoryBox.Visible)
                           Assert.Equal(designed, c.ClientSize)
                       End Sub)
    End Sub

    <Fact>
    Public Sub OptionsMenuChecksDegreesOrRadiansAndClearsTheHistory()
        WithCalculator(Sub(c)
                           ' The degrees and radians items check exclusively: choosing one
                           ' unchecks the other.
                           c.MenuOption1.PerformClick()
                           Assert.True(c.MenuOption1.Checked)
                           Assert.False(c.MenuOption2.Checked)
                           c.MenuOption2.PerformClick()
                           Assert.False(c.MenuOption1.Checked)
                           Assert.True(c.MenuOption2.Checked)
                           ' Clear History empties the history box but leaves the result 2 of 1 +
                           ' 1 on the display.
                           Ui.Type(c, "1+1=")
                           c.ClearHistoryMenuItem.PerformClick()
                           Assert.Equal("", c.HistoryBox.Text)
                           Assert.Equal("2", c.DisplayLabel.Text)
                       End Sub)
    End Sub

    ''' <summary>
    ''' File > Menu and each Application item hand over to their window and leave the calculator.
    ''' </summary>
    <Fact>
    Public Sub FileMenuAndApplicationItemsSetTheFlagsOfTheWindowTheyOpen()
        Ui.Run(Sub()
                   Dim c As MainForm = Startup.CalculatorInstance
                   ' The flags are read fresh on each call, in this order: main dialog,
                   ' calculator, ConfigDialog (the converter), HelpDialog (the linear solver),
                   ' LoginDialog (the quadratic solver), loop again.
                   Dim flags As Func(Of Boolean()) = Function() {Startup.ShowMainDialog, Startup.ShowCalculator, Startup.ShowConfigDialog, Startup.ShowHelpDialog, Startup.ShowLoginDialog, Startup.LoopAgain}
                   ' File > Menu sets the main dialog flag and loop again and clears the
                   ' calculator flag, so control leaves the calculator for the main window.
                   c.MenuFileMenu.PerformClick()
                   Assert.Equal({True, False, False, False, False, True}, flags())
                   ' Conversions, Linear and Quadratic each set only their own window's flag plus
                   ' loop again; the flag set by the previous click is cleared.
                   c.MenuApplicationConversions.PerformClick()
                   Assert.Equal({False, False, True, False, False, True}, flags())
                   c.MenuApplicationLinear.PerformClick()
                   Assert.Equal({False, False, False, True, False, True}, flags())
                   c.MenuApplicationQuadratic.PerformClick()
                   Assert.Equal({False, False, False, False, True, True}, flags())
               End Sub)
    End Sub

    <Fact>
    Public Sub HelpAboutShowsTheAboutBoxWhoseLabelsSwitchViewsAndWhoseLinkIsFollowed()
        WithCalculator(Sub(c)
                           Dim about As AboutBox = Startup.AboutBoxInstance
                           ' seen records that the handler below ran while the about box was
                           ' visible.
                           Dim seen As Boolean
                           Ui.When(Function() about.Visible,
                                   Sub()
                                       seen = True
                                       ' Clicking the Renveto label makes its link visible.
                                       ' Clicking the link marks it visited, and clicking the
                                       ' sponsor label hides the link again.
                                       Ui.Raise(about.RenvetoLabel, "OnClick", EventArgs.Empty)
                                       Assert.True(about.RenvetoLink.Visible)
                                       Ui.MessageFrom(Sub() Ui.Raise(about.RenvetoLink, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(about.RenvetoLink.Links(0))))
                                       Assert.True(about.RenvetoLink.LinkVisited)
                                       Ui.Raise(about.SponsorLabel, "OnClick", EventArgs.Empty)
                                       Assert.False(about.RenvetoLink.Visible)
                                       ' Closing hides the box; the assertions after the menu
                                       ' click check this along with seen.
                                       about.CloseButton.PerformClick()
                                   End Sub)
                           c.MenuHelpAbout.PerformClick()
                           Assert.True(seen)
                           Assert.False(about.Visible)
                       End Sub)
    End Sub

    <Fact>
    Public Sub HelpVersionShowsTheVersionWindowWhichCloses()
        WithCalculator(Sub(c)
                           Dim version As VersionForm = Startup.VersionFormInstance
                           ' seen records that the handler ran while the version window was
                           ' visible; its Close button must hide the window.
                           Dim seen As Boolean
                           Ui.When(Function() version.Visible,
                                   Sub()
                                       seen = True
                                       version.CloseButton.PerformClick()
                                   End Sub)
                           c.HelpVersionMenuItem.PerformClick()
                           Assert.True(seen)
                           Assert.False(version.Visible)
                       End Sub)
    End Sub

    <Fact>
    Public Sub HelpContentsAndIndexHandTheHelpFileToTheViewer()
        ' A fresh random folder under the temp path holds a shell script used as the help viewer,
        ' plus the file that script writes.
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        Dim viewer As String = IO.Path.Combine(folder, "viewer")
        Dim record As String = IO.Path.Combine(folder, "opened")
        ' The script appends all of its arguments as one line to the record file, so the first
        ' line shows what the help call passed.
        IO.File.WriteAllText(viewer, "#!/bin/sh" & vbLf & "echo ""$@"" >> '" & record & "'" & vbLf)
        ' chmod +x makes the script executable, and WaitForExit holds the test until that mode
        ' change is done.
        Process.Start("chmod", "+x " & viewer).WaitForExit()
        ' MONO_HELP_VIEWER names the program that Mono starts to show help, here the script.
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", viewer)
        WithCalculator(Sub(c)
                           c.HelpContentsMenuItem.PerformClick()
                           c.HelpIndexMenuItem.PerformClick()
                       End Sub)
        ' The viewer runs as its own process, so the record file is polled every 100 ms for up to
        ' 5 seconds. If it never appears, ReadAllLines throws and the test fails.
        Dim waited As Integer = 0
        While Not IO.File.Exists(record) AndAlso waited < 5000
            Threading.Thread.Sleep(100)
            waited += 100
        End While
        ' Mono's viewer is started by ShowHelp; its ShowHelpIndex starts none.
        Assert.Equal("/Calculator.chm", IO.File.ReadAllLines(record)(0))
    End Sub

    <Fact>
    Public Sub BannerTimerRunsAndSwapsThePicturesAndDoubleClickOpensTheWebAddress()
        WithCalculator(Sub(c)
                           ' The banner timer is already running once the window is shown.
                           Assert.True(c.RefreshTimer.Enabled)
                           ' _isAdShown is private, so it is read by reflection with the NonPublic
                           ' and Instance binding flags.
                           Dim adShown As FieldInfo = GetType(MainForm).GetField("_isAdShown", BindingFlags.NonPublic Or BindingFlags.Instance)
                           Dim before As Boolean = CBool(adShown.GetValue(c))
                           ' Each tick flips _isAdShown, so one tick changes it and a second tick
                           ' restores the starting value.
                           Ui.Raise(c.RefreshTimer, "OnTick", EventArgs.Empty)
                           Assert.NotEqual(before, CBool(adShown.GetValue(c)))
                           Ui.Raise(c.RefreshTimer, "OnTick", EventArgs.Empty)
                           Assert.Equal(before, CBool(adShown.GetValue(c)))
                           ' This machine has no program that opens web addresses, so the window says so.
                           Assert.Equal("Unable to open link.", Ui.MessageFrom(Sub() Ui.Raise(c.Banner, "OnDoubleClick", EventArgs.Empty)))
                       End Sub)
    End Sub
End Class
