' Connects the calculator window's buttons, keys and menus to CalculatorEngine and to the
' DisplayLabel text, which together hold the entry state. ClearOnInput marks that the next typed
' character starts a fresh entry, ResultShown marks a finished result, and InverseActive switches
' the trig buttons to their inverses. The digit, point, sign, pi and constant handlers edit
' DisplayLabel.Text directly and parse it with Val, while the operator, equals, e^x and function
' handlers pass values to CalculatorEngine. Two layout methods move the same controls between a
' compact grid and a full grid. Menu items hand control to other windows through flags on Startup.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These are the Inverse button's two state images, swapped by OnInverseClick;
    ''' ApplyButtonImageFilter filters them only once, so an image assigned after MainForm_Load
    ''' keeps its corner colour.
    ''' </summary>
    Private _bitmapOn As Bitmap
    Private _bitmapOff As Bitmap
    ''' <summary>
    ''' Flips on each RefreshTimer tick to choose the next banner image; it starts False, so the
    ''' first tick shows AdBanner.
    ''' </summary>
    Private _isAdShown As Boolean

    ''' <summary>
    ''' Runs once from MainForm_Load; each line swaps a button's image for a new filtered Bitmap, so
    ''' a second call would filter copies already filtered, and a button with no image keeps
    ''' Nothing.
    ''' </summary>
    Private Sub ApplyButtonImageFilter()
        AddButton.Image = FilterButtonImage(AddButton.Image, AddButton)
        SubtractButton.Image = FilterButtonImage(SubtractButton.Image, SubtractButton)
        MultiplyButton.Image = FilterButtonImage(MultiplyButton.Image, MultiplyButton)
        DivideButton.Image = FilterButtonImage(DivideButton.Image, DivideButton)
        PowerButton.Image = FilterButtonImage(PowerButton.Image, PowerButton)
        PowerTenButton.Image = FilterButtonImage(PowerTenButton.Image, PowerTenButton)
        SquaredButton.Image = FilterButtonImage(SquaredButton.Image, SquaredButton)
        CubedButton.Image = FilterButtonImage(CubedButton.Image, CubedButton)
        CubeRootButton.Image = FilterButtonImage(CubeRootButton.Image, CubeRootButton)
        SquareRootButton.Image = FilterButtonImage(SquareRootButton.Image, SquareRootButton)
        NaturalLogButton.Image = FilterButtonImage(NaturalLogButton.Image, NaturalLogButton)
        ExponentButton.Image = FilterButtonImage(ExponentButton.Image, ExponentButton)
        Digit0Button.Image = FilterButtonImage(Digit0Button.Image, Digit0Button)
        Digit1Button.Image = FilterButtonImage(Digit1Button.Image, Digit1Button)
        Digit2Button.Image = FilterButtonImage(Digit2Button.Image, Digit2Button)
        Digit3Button.Image = FilterButtonImage(Digit3Button.Image, Digit3Button)
        Digit4Button.Image = FilterButtonImage(Digit4Button.Image, Digit4Button)
        Digit5Button.Image = FilterButtonImage(Digit5Button.Image, Digit5Button)
        Digit6Button.Image = FilterButtonImage(Digit6Button.Image, Digit6Button)
        Digit7Button.Image = FilterButtonImage(Digit7Button.Image, Digit7Button)
        Digit8Button.Image = FilterButtonImage(Digit8Button.Image, Digit8Button)
        Digit9Button.Image = FilterButtonImage(Digit9Button.Image, Digit9Button)
        PointButton.Image = FilterButtonImage(PointButton.Image, PointButton)
        PiButton.Image = FilterButtonImage(PiButton.Image, PiButton)
        AllClearButton.Image = FilterButtonImage(AllClearButton.Image, AllClearButton)
        ClearButton.Image = FilterButtonImage(ClearButton.Image, ClearButton)
        PlusMinusButton.Image = FilterButtonImage(PlusMinusButton.Image, PlusMinusButton)
        ReciprocalButton.Image = FilterButtonImage(ReciprocalButton.Image, ReciprocalButton)
        PreviousAnswerButton.Image = FilterButtonImage(PreviousAnswerButton.Image, PreviousAnswerButton)
        EqualsButton.Image = FilterButtonImage(EqualsButton.Image, EqualsButton)
        SinButton.Image = FilterButtonImage(SinButton.Image, SinButton)
        CosButton.Image = FilterButtonImage(CosButton.Image, CosButton)
        TanButton.Image = FilterButtonImage(TanButton.Image, TanButton)
        CoshButton.Image = FilterButtonImage(CoshButton.Image, CoshButton)
        TanhButton.Image = FilterButtonImage(TanhButton.Image, TanhButton)
        SinhButton.Image = FilterButtonImage(SinhButton.Image, SinhButton)
        ' Both Inverse images are filtered against InverseButton and then the off image is put on
        ' the button, so it starts with its inactive look whatever image it had before.
        _bitmapOn = FilterButtonImage(_bitmapOn, InverseButton)
        _bitmapOff = FilterButtonImage(_bitmapOff, InverseButton)
        InverseButton.Image = _bitmapOff
        ' Backspace takes its source from BackgroundImage and receives the filtered copy in Image.
        BackspaceButton.Image = FilterButtonImage(BackspaceButton.BackgroundImage, BackspaceButton)
        Memory1InButton.Image = FilterButtonImage(Memory1InButton.Image, Memory1InButton)
        Memory1RecallButton.Image = FilterButtonImage(Memory1RecallButton.Image, Memory1RecallButton)
        Memory2InButton.Image = FilterButtonImage(Memory2InButton.Image, Memory2InButton)
        Memory2RecallButton.Image = FilterButtonImage(Memory2RecallButton.Image, Memory2RecallButton)
    End Sub


    ''' <summary>
    ''' Multiplies the entry by pi rather than appending digits: an empty entry counts as 1 and a
    ''' lone minus as -1, so pi alone gives pi, '-' then pi gives minus pi, and with 2 shown it
    ''' gives 6.283185308.
    ''' </summary>
    Private Sub OnPiClicked(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PiButton.Click
        CalculatorEngine.ResultShown = False
        ' After a finished result the entry is emptied first, so pressing pi gives pi itself, not
        ' the result times pi.
        If CalculatorEngine.ClearOnInput = True Then
            DisplayLabel.Text = ""
            CalculatorEngine.ClearOnInput = False
        End If
        If DisplayLabel.Text = "-" Then DisplayLabel.Text = "-1"
        If DisplayLabel.Text = "" Then DisplayLabel.Text = "1"
        ' Val reads the leading number and ToString writes it back in invariant form, so the
        ' display keeps '.' as its decimal separator under any culture.
        DisplayLabel.Text = (Val(DisplayLabel.Text) * 3.141592654).ToString(CultureInfo.InvariantCulture)
        ' The next digit then replaces the product instead of extending it.
        CalculatorEngine.ClearOnInput = True
    End Sub

    ''' <summary>
    ''' Resetting the entry and any pending operation is left entirely to CalculatorEngine.ClearAll.
    ''' </summary>
    Private Sub OnAllClearClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AllClearButton.Click
        CalculatorEngine.ClearAll()
    End Sub

    ''' <summary>
    ''' ClearOnInput is left as it was: if a result had just been shown, the next digit still clears
    ''' the recalled value, otherwise digits append to it.
    ''' </summary>
    Private Sub OnPreviousAnswerClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PreviousAnswerButton.Click
        DisplayLabel.Text = CalculatorEngine.LastAnswer.ToString(CultureInfo.InvariantCulture)
    End Sub

    ''' <summary>
    ''' Drops the last character and does nothing on an empty display; MainForm_KeyPress also calls
    ''' this for key code 8.
    ''' </summary>
    Private Sub OnBackspaceClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BackspaceButton.Click

        If DisplayLabel.Text.Length > 0 Then
            DisplayLabel.Text = DisplayLabel.Text.Remove(DisplayLabel.Text.Length - 1, 1)
        End If

    End Sub

    ''' <summary>
    ''' Empties only the current entry; the flags and any pending operation in CalculatorEngine stay
    ''' as they were.
    ''' </summary>
    Private Sub OnClearEntryClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ClearButton.Click
        DisplayLabel.Text = ""
    End Sub

    ''' <summary>
    ''' Toggles InverseActive together with the button's colour and image, so the button's look
    ''' always matches the flag that OnFunctionClick reads.
    ''' </summary>
    Private Sub OnInverseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles InverseButton.Click

        If CalculatorEngine.InverseActive = False Then
            InverseButton.BackColor = ColorTranslator.FromOle(&H8080FF)
            InverseButton.Image = _bitmapOn
            CalculatorEngine.InverseActive = True
        Else
            InverseButton.BackColor = Color.LightSteelBlue
            InverseButton.Image = _bitmapOff
            CalculatorEngine.InverseActive = False
        End If

    End Sub

    ''' <summary>
    ''' An empty entry becomes a lone '-' so the next digit types a negative number, and
    ''' ClearOnInput is cleared so that digit appends to the sign rather than wiping it.
    ''' </summary>
    Private Sub OnNegateClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PlusMinusButton.Click
        CalculatorEngine.ResultShown = False
        If DisplayLabel.Text = "" Then
            DisplayLabel.Text = "-"
            CalculatorEngine.ClearOnInput = False
        Else
            ' Val stops at the first character it cannot read, so '12.5' gives '-12.5' and '1.'
            ' gives '-1', dropping the trailing point.
            DisplayLabel.Text = (-Val(DisplayLabel.Text)).ToString(CultureInfo.InvariantCulture)
        End If
    End Sub

    ''' <summary>
    ''' Adds a point only when the entry has none; an empty entry becomes '0.' and a lone minus
    ''' '-0.', so the display never begins with a bare point.
    ''' </summary>
    Private Sub OnDecimalPointClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PointButton.Click
        If CalculatorEngine.ClearOnInput = True Then
            DisplayLabel.Text = ""
            CalculatorEngine.ClearOnInput = False
        End If
        ' InStr returns 0 when there is no '.', and any other value means a point already exists,
        ' so '3.1' stays '3.1'.
        If InStr(DisplayLabel.Text, ".") <> 0 Then Exit Sub
        If DisplayLabel.Text = "" Or DisplayLabel.Text = "-" Then
            If DisplayLabel.Text = "" Then
                DisplayLabel.Text = "0."
            Else
                DisplayLabel.Text = "-0."
            End If
            CalculatorEngine.ResultShown = False
        Else
            DisplayLabel.Text = DisplayLabel.Text & "."
        End If
    End Sub

    ''' <summary>
    ''' Replaces a nonzero entry with its reciprocal, then snaps it to six decimals when that moves
    ''' the value by less than a hundred-millionth of itself. For example, 1/3 is kept in full
    ''' because its remainder after six places, about 3.3e-7, is far above the limit of about
    ''' 3.3e-9. A zero entry is left as shown.
    ''' </summary>
    Private Sub OnReciprocalClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ReciprocalButton.Click
        If Val(DisplayLabel.Text) <> 0 Then
            DisplayLabel.Text = (1 / Val(DisplayLabel.Text)).ToString(CultureInfo.InvariantCulture)
            Dim remainder As Double
            ' For a negative value the limit Val/100000000 is negative, so the comparisons flip,
            ' but both branches test the same bound, |remainder| < |value| / 100000000.
            If Val(DisplayLabel.Text) > 0 Then
                remainder = Val(DisplayLabel.Text) - Math.Round(Val(DisplayLabel.Text), 6)
                If remainder < Val(DisplayLabel.Text) / 100000000 And remainder > 0 Then DisplayLabel.Text = Math.Round(Val(DisplayLabel.Text), 6).ToString(CultureInfo.InvariantCulture)
                If -remainder < Val(DisplayLabel.Text) / 100000000 And remainder < 0 Then DisplayLabel.Text = Math.Round(Val(DisplayLabel.Text), 6).ToString(CultureInfo.InvariantCulture)
            Else
                remainder = Val(DisplayLabel.Text) - Math.Round(Val(DisplayLabel.Text), 6)
                If remainder > Val(DisplayLabel.Text) / 100000000 And remainder < 0 Then DisplayLabel.Text = Math.Round(Val(DisplayLabel.Text), 6).ToString(CultureInfo.InvariantCulture)
                If -remainder > Val(DisplayLabel.Text) / 100000000 And remainder > 0 Then DisplayLabel.Text = Math.Round(Val(DisplayLabel.Text), 6).ToString(CultureInfo.InvariantCulture)
            End If
        End If
        ' Both flags are set even for a zero entry, so the next digit starts a fresh number.
        CalculatorEngine.ClearOnInput = True
        CalculatorEngine.ResultShown = True
    End Sub

    ''' <summary>
    ''' Maps a typed character to the same action its button takes by testing the character code
    ''' against each case in turn; digits are appended here directly rather than through
    ''' OnDigitClick.
    ''' </summary>
    Private Sub MainForm_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' This runs for every key but the operator, e, = and Enter keys, which work on the result as
        ' their buttons do, so any other key after a result, Backspace too, first empties the display.
        If CalculatorEngine.ClearOnInput = True And InStr("+-*/^e=" & vbCr, eventArgs.KeyChar) = 0 Then
            DisplayLabel.Text = ""
            CalculatorEngine.ClearOnInput = False
        End If
        CalculatorEngine.ResultShown = False
        DisplayLabel.Focus()
        ' Asc gives the character code, for example 49 for '1' and 112 for a lowercase 'p'; an
        ' uppercase 'P' (80) or 'E' matches no case below and does nothing.
        Dim Keycode As Short = CShort(Asc(eventArgs.KeyChar))
        If Keycode = 8 Then OnBackspaceClick(BackspaceButton, New System.EventArgs())
        'BACKSPACE
        If Keycode = 49 Then DisplayLabel.Text = DisplayLabel.Text & "1"
        '"1"
        If Keycode = 50 Then DisplayLabel.Text = DisplayLabel.Text & "2"
        '"2"
        If Keycode = 51 Then DisplayLabel.Text = DisplayLabel.Text & "3"
        '"3"
        If Keycode = 52 Then DisplayLabel.Text = DisplayLabel.Text & "4"
        '"4"
        If Keycode = 53 Then DisplayLabel.Text = DisplayLabel.Text & "5"
        '"5"
        If Keycode = 54 Then DisplayLabel.Text = DisplayLabel.Text & "6"
        '"6"
        If Keycode = 55 Then DisplayLabel.Text = DisplayLabel.Text & "7"
        '"7"
        If Keycode = 56 Then DisplayLabel.Text = DisplayLabel.Text & "8"
        '"8"
        If Keycode = 57 Then DisplayLabel.Text = DisplayLabel.Text & "9"
        '"9"
        If Keycode = 48 Then DisplayLabel.Text = DisplayLabel.Text & "0"
        '"0"
        If Keycode = 112 Then OnPiClicked(PiButton, New System.EventArgs())
        '"p" (pi)
        If Keycode = 94 Then OnPowerClick(PowerButton, New System.EventArgs())
        '"^"
        If Keycode = 101 Then OnExponentClick(ExponentButton, New System.EventArgs())
        '"e"
        If Keycode = 43 Then OnAddClick(AddButton, New System.EventArgs())
        '"+"
        If Keycode = 45 Then OnSubtractClick(SubtractButton, New System.EventArgs())
        '"-"
        If Keycode = 42 Then OnMultiplyClick(MultiplyButton, New System.EventArgs())
        '"*"
        If Keycode = 47 Then OnDivideClick(DivideButton, New System.EventArgs())
        '"/"
        If Keycode = 61 Then OnEqualsClick(EqualsButton, New System.EventArgs())
        '"="

        If Keycode = 46 Then OnDecimalPointClick(PointButton, New System.EventArgs())
        '"."
        If Keycode = 13 Then CalculatorEngine.Evaluate()
        'Enter key
        If Keycode = 0 Then eventArgs.Handled = True

    End Sub


    ''' <summary>
    ''' The whole 10^x step is handed to CalculatorEngine.PowerOfTen; the form does not read the
    ''' display here.
    ''' </summary>
    Private Sub OnPowerTenClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PowerTenButton.Click
        CalculatorEngine.PowerOfTen()
    End Sub

    ''' <summary>
    ''' Compact layout: it hides the banner, scientific panel, history, Memory 1 In and Squared
    ''' buttons, packs the rest into rows 35 pixels apart starting at (10, 40), and keeps the window
    ''' on top.
    ''' </summary>
    Private Sub ShowBasicLayout()
        ' Drawing is locked while dozens of controls move so they do not visibly jump one by one;
        ' the unlock call at the end must always follow.
        Me.LockWindow(Me.Handle, True)
        Me.SuspendLayout()
        Banner.Visible = False
        ScientificPanel.Visible = False
        Memory1InButton.Visible = False
        SquaredButton.Visible = False
        Me.Height = 0
        HistoryBox.Visible = False
        ' The display and Backspace share the top row at y 10, with the display ending at x 242
        ' (10 + 232), just before Backspace at 248.
        DisplayLabel.Location = New System.Drawing.Point(10, 10)
        BackspaceButton.Location = New System.Drawing.Point(248, 10)
        DisplayLabel.Width = 232
        Me.TopMost = True
        Digit9Button.Location = New System.Drawing.Point(80, 40)
        Digit8Button.Location = New System.Drawing.Point(45, 40)
        Digit7Button.Location = New System.Drawing.Point(10, 40)
        Digit6Button.Location = New System.Drawing.Point(80, 75)
        Digit5Button.Location = New System.Drawing.Point(45, 75)
        Digit4Button.Location = New System.Drawing.Point(10, 75)
        Digit3Button.Location = New System.Drawing.Point(80, 110)
        Digit2Button.Location = New System.Drawing.Point(45, 110)
        Digit1Button.Location = New System.Drawing.Point(10, 110)
        PiButton.Location = New System.Drawing.Point(80, 145)
        PointButton.Location = New System.Drawing.Point(45, 145)
        Digit0Button.Location = New System.Drawing.Point(10, 145)
        AllClearButton.Location = New System.Drawing.Point(120, 40)
        ClearButton.Location = New System.Drawing.Point(160, 40)
        ReciprocalButton.Location = New System.Drawing.Point(120, 75)
        PlusMinusButton.Location = New System.Drawing.Point(160, 75)
        PreviousAnswerButton.Location = New System.Drawing.Point(120, 110)
        EqualsButton.Location = New System.Drawing.Point(120, 145)
        AddButton.Location = New System.Drawing.Point(200, 40)
        SubtractButton.Location = New System.Drawing.Point(200, 75)
        MultiplyButton.Location = New System.Drawing.Point(200, 110)
        DivideButton.Location = New System.Drawing.Point(200, 145)
        PowerButton.Location = New System.Drawing.Point(240, 40)
        PowerTenButton.Location = New System.Drawing.Point(240, 75)
        NaturalLogButton.Location = New System.Drawing.Point(240, 110)
        ExponentButton.Location = New System.Drawing.Point(240, 145)
        Me.Width = 285
        Me.Height = 240
        LockWindow(Me.Handle, False)
        Me.ResumeLayout()

    End Sub

    ''' <summary>
    ''' Full layout: it shows everything the compact layout hides, puts the keypad on a 40-pixel
    ''' grid from (8, 120) below the display row at y 82, and releases always-on-top. The window
    ''' size is not set here; OnModeSelected sets it afterwards.
    ''' </summary>
    Private Sub ShowScientificLayout()
        Me.SuspendLayout()
        Me.LockWindow(Me.Handle, True)
        Banner.Visible = True
        ScientificPanel.Visible = True
        Memory1InButton.Visible = True
        SquaredButton.Visible = True
        Me.TopMost = False

        PowerButton.Location = New System.Drawing.Point(312, 120)
        PowerTenButton.Location = New System.Drawing.Point(272, 120)
        NaturalLogButton.Location = New System.Drawing.Point(272, 240)
        ExponentButton.Location = New System.Drawing.Point(312, 240)
        AddButton.Location = New System.Drawing.Point(224, 120)
        SubtractButton.Location = New System.Drawing.Point(224, 160)
        MultiplyButton.Location = New System.Drawing.Point(224, 200)
        DivideButton.Location = New System.Drawing.Point(224, 240)
        AllClearButton.Location = New System.Drawing.Point(136, 120)
        ClearButton.Location = New System.Drawing.Point(176, 120)
        ReciprocalButton.Location = New System.Drawing.Point(136, 160)
        PlusMinusButton.Location = New System.Drawing.Point(176, 160)
        PreviousAnswerButton.Location = New System.Drawing.Point(136, 200)
        EqualsButton.Location = New System.Drawing.Point(136, 240)
        PiButton.Location = New System.Drawing.Point(88, 240)
        PointButton.Location = New System.Drawing.Point(48, 240)
        Digit0Button.Location = New System.Drawing.Point(8, 240)
        Digit3Button.Location = New System.Drawing.Point(88, 200)
        Digit2Button.Location = New System.Drawing.Point(48, 200)
        Digit1Button.Location = New System.Drawing.Point(8, 200)
        Digit6Button.Location = New System.Drawing.Point(88, 160)
        Digit5Button.Location = New System.Drawing.Point(48, 160)
        Digit4Button.Location = New System.Drawing.Point(8, 160)
        Digit9Button.Location = New System.Drawing.Point(88, 120)
        Digit8Button.Location = New System.Drawing.Point(48, 120)
        Digit7Button.Location = New System.Drawing.Point(8, 120)

        ' The display spans x 8 to 224 (8 + 216), leaving room for Backspace at 232.
        BackspaceButton.Location = New System.Drawing.Point(232, 82)
        DisplayLabel.Location = New System.Drawing.Point(8, 82)
        DisplayLabel.Width = 216
        HistoryBox.Visible = True
        LockWindow(Me.Handle, False)
        Me.ResumeLayout()
    End Sub


    ''' <summary>
    ''' Mini mode uses the same compact layout as Standard mode and differs only in which menu item
    ''' is checked.
    ''' </summary>
    Private Sub OnMiniModeSelected(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FunctionMiniModeMenuItem.Click
        FunctionMiniModeMenuItem.Checked = True
        ScientificModeMenuItem.Checked = False
        StandardModeMenuItem.Checked = False
        FullModeMenuItem.Checked = False
        ShowBasicLayout()

    End Sub


    ''' <summary>
    ''' Win32 LockWindowUpdate: passing a window handle stops that window from redrawing, and
    ''' passing IntPtr.Zero releases the lock.
    ''' </summary>
    Public Declare Function LockWindowUpdate Lib "user32" (ByVal hWnd As IntPtr) As Long

    ''' <summary>
    ''' Used by both layout methods: True locks hWnd and False unlocks, so every True call must be
    ''' paired with a False call, or the window stays unpainted.
    ''' </summary>
    Sub LockWindow(ByVal hWnd As IntPtr, ByVal blnValue As Boolean)
        If blnValue = False Then
            LockWindowUpdate(System.IntPtr.Zero)
        Else
            LockWindowUpdate(hWnd)
        End If
    End Sub


    ''' <summary>
    ''' Alternates the banner between the 'Banner' and 'AdBanner' resources, building a new
    ''' ResourceManager on every tick; GetObject returns Nothing for a name it lacks, which would
    ''' leave the banner empty.
    ''' </summary>
    Private Sub OnBannerTimerTick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshTimer.Tick

        Dim [assembly] As System.Reflection.Assembly = Me.GetType().Assembly
        Dim rm As System.Resources.ResourceManager
        Dim bannerImage As Image

        'Construct a ResourceManager to manage the resources...
        rm = New System.Resources.ResourceManager("Calculator_Project_V2.CalcResources", [assembly])


        If _isAdShown = True Then
            bannerImage = CType(rm.GetObject("Banner"), System.Drawing.Image)
            _isAdShown = False
        Else
            bannerImage = CType(rm.GetObject("AdBanner"), System.Drawing.Image)
            _isAdShown = True
        End If


        Banner.Image = bannerImage


    End Sub



    ''' <summary>
    ''' Any exception raised while starting the link is shown in a message box instead of ending the
    ''' program.
    ''' </summary>
    Private Sub OnOpenWebsiteClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Banner.DoubleClick
        Try
            OpenWebsite()
        Catch Y As Exception
            MessageBox.Show("Unable to open link.")
        End Try
    End Sub

    ''' <summary>
    ''' Exceptions from Process.Start here are caught by OnOpenWebsiteClick.
    ''' </summary>
    Sub OpenWebsite()
        System.Diagnostics.Process.Start("http://www.calculator-home.example")
    End Sub

    ''' <summary>
    ''' Clears only the history text; the memories and the engine state stay as they were.
    ''' </summary>
    Private Sub OnClearHistoryClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearHistoryMenuItem.Click
        HistoryBox.Text = ""
    End Sub

    ''' <summary>
    ''' The two memory registers hold Doubles parsed with Val and stay 0 until their In button is
    ''' pressed.
    ''' </summary>
    Private _memory1 As Double
    Private _memory2 As Double

    ''' <summary>
    ''' Filtering runs once here, and the banner first changes one RefreshTimer interval after load.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ApplyButtonImageFilter()
        RefreshTimer.Start()
    End Sub

    ''' <summary>
    ''' A Bitmap copy of the image with its corner colour made transparent, so the button's own
    ''' BackColor shows through. No image gives Nothing.
    ''' </summary>
    Private Function FilterButtonImage(ByVal image As Image, ByVal button As Button) As Bitmap
        If image Is Nothing Then Return Nothing
        Dim filtered As New Bitmap(image)
        ' The top-left pixel is taken as the background colour, so any other pixel of exactly that
        ' colour inside the picture also turns transparent.
        filtered.MakeTransparent(filtered.GetPixel(0, 0))
        Return filtered
    End Function

    ''' <summary>
    ''' The appended digit is the button's own Text, so each digit button's caption must be exactly
    ''' its digit.
    ''' </summary>
    Private Sub OnDigitClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Digit0Button.Click, Digit1Button.Click, Digit2Button.Click, Digit3Button.Click, Digit4Button.Click, Digit5Button.Click, Digit6Button.Click, Digit7Button.Click, Digit8Button.Click, Digit9Button.Click
        ' As MainForm_KeyPress: the first digit after a finished result starts a new entry.
        If CalculatorEngine.ClearOnInput = True Then
            DisplayLabel.Text = ""
            CalculatorEngine.ClearOnInput = False
        End If
        CalculatorEngine.ResultShown = False
        DisplayLabel.Text = DisplayLabel.Text & CType(eventSender, Button).Text
    End Sub

    ''' <summary>
    ''' Each operator handler passes one symbol to SetOperator, and MainForm_KeyPress sends the same
    ''' five symbols from the keyboard.
    ''' </summary>
    Private Sub OnAddClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AddButton.Click
        CalculatorEngine.SetOperator("+")
    End Sub

    Private Sub OnSubtractClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SubtractButton.Click
        CalculatorEngine.SetOperator("-")
    End Sub

    Private Sub OnMultiplyClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MultiplyButton.Click
        CalculatorEngine.SetOperator("*")
    End Sub

    Private Sub OnDivideClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DivideButton.Click
        CalculatorEngine.SetOperator("/")
    End Sub

    Private Sub OnPowerClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PowerButton.Click
        CalculatorEngine.SetOperator("^")
    End Sub

    ''' <summary>
    ''' The Equals button, the '=' key and the Enter key all end in Evaluate.
    ''' </summary>
    Private Sub OnEqualsClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EqualsButton.Click
        CalculatorEngine.Evaluate()
    End Sub

    ''' <summary>
    ''' Gives e^x of the entry; an empty or lone '-' entry reads as 0 through Val, so it shows 1.
    ''' </summary>
    Private Sub OnExponentClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ExponentButton.Click
        CalculatorEngine.ShowResult(Math.Exp(Val(DisplayLabel.Text)))
    End Sub

    ''' <summary>
    ''' One handler covers the unary functions: it reads the entry once with Val, picks the formula
    ''' by which button raised the event, and passes the value to ShowResult. Only the three trig
    ''' buttons honour InverseActive and the degree setting. For example, the cube root of -8
    ''' computes -1 × 8^(1/3) = -2.
    ''' </summary>
    Private Sub OnFunctionClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SinButton.Click, CosButton.Click, TanButton.Click, SinhButton.Click, CoshButton.Click, TanhButton.Click, SquaredButton.Click, CubedButton.Click, SquareRootButton.Click, CubeRootButton.Click, NaturalLogButton.Click
        Dim x As Double = Val(DisplayLabel.Text)
        ' The trig buttons take and give degrees while Options > Degrees (MenuOption1) is checked.
        Dim radiansPerUnit As Double = 1
        ' In degrees, radiansPerUnit is pi/180: sin of 30 computes Math.Sin(30 × 0.01745…), about
        ' 0.5, and inverse sin of 0.5 gives Math.Asin(0.5) / 0.01745…, about 30.
        If MenuOption1.Checked Then radiansPerUnit = Math.PI / 180
        Dim inverse As Boolean = CalculatorEngine.InverseActive
        Dim result As Double
        Select Case True
            ' Out-of-range input yields NaN rather than an exception: Asin or Acos of 2 gives NaN,
            ' as do Sqrt or Log of a negative entry, while Log of 0 gives negative infinity.
            Case eventSender Is SinButton : result = If(inverse, Math.Asin(x) / radiansPerUnit, Math.Sin(x * radiansPerUnit))
            Case eventSender Is CosButton : result = If(inverse, Math.Acos(x) / radiansPerUnit, Math.Cos(x * radiansPerUnit))
            Case eventSender Is TanButton : result = If(inverse, Math.Atan(x) / radiansPerUnit, Math.Tan(x * radiansPerUnit))
            Case eventSender Is SinhButton : result = Math.Sinh(x)
            Case eventSender Is CoshButton : result = Math.Cosh(x)
            Case eventSender Is TanhButton : result = Math.Tanh(x)
            Case eventSender Is SquaredButton : result = x ^ 2
            Case eventSender Is CubedButton : result = x ^ 3
            Case eventSender Is SquareRootButton : result = Math.Sqrt(x)
            ' A negative base to the power 1/3 gives NaN, so the sign is taken out first.
            Case eventSender Is CubeRootButton : result = Math.Sign(x) * Math.Abs(x) ^ (1 / 3)
            Case eventSender Is NaturalLogButton : result = Math.Log(x)
        End Select
        CalculatorEngine.ShowResult(result)
    End Sub

    ''' <summary>
    ''' Chooses the constant by comparing the sender with each button; every button in the Handles
    ''' list has a Case, so constant is never left at 0.
    ''' </summary>
    Private Sub OnConstantClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BohrButton.Click, GravitationButton.Click, Mu0Button.Click, AtomicMassButton.Click, AvogadroButton.Click, Epsilon0Button.Click, ElectronChargeButton.Click, HBarButton.Click, BoltzmannButton.Click, LightSpeedButton.Click, FineStructureButton.Click, RydbergButton.Click
        ' CODATA 2002 values; the unified mass unit is the figure UnitConverter uses.
        Dim constant As Double
        Select Case True
            Case eventSender Is BohrButton : constant = 9.27400949E-24
            Case eventSender Is GravitationButton : constant = 6.6742E-11
            Case eventSender Is Mu0Button : constant = 0.0000012566370614
            Case eventSender Is AtomicMassButton : constant = 1.66043E-27
            Case eventSender Is AvogadroButton : constant = 6.0221415E+23
            Case eventSender Is Epsilon0Button : constant = 0.000000000008854187817
            Case eventSender Is ElectronChargeButton : constant = 1.60217653E-19
            Case eventSender Is HBarButton : constant = 1.05457168E-34
            Case eventSender Is BoltzmannButton : constant = 1.3806505E-23
            Case eventSender Is LightSpeedButton : constant = 299792458
            Case eventSender Is FineStructureButton : constant = 0.007297352568
            Case eventSender Is RydbergButton : constant = 10973731.568525
        End Select
        ' As OnPiClicked: the entry times the constant, and an empty entry gives the constant.
        CalculatorEngine.ResultShown = False
        ' Unlike OnPiClicked, ClearOnInput is not reset to False here, but it is set True again
        ' below either way, so the result is the same; with 2 shown, LightSpeed gives 599584916.
        If CalculatorEngine.ClearOnInput = True Then DisplayLabel.Text = ""
        If DisplayLabel.Text = "-" Then DisplayLabel.Text = "-1"
        If DisplayLabel.Text = "" Then DisplayLabel.Text = "1"
        DisplayLabel.Text = (Val(DisplayLabel.Text) * constant).ToString(CultureInfo.InvariantCulture)
        CalculatorEngine.ClearOnInput = True
    End Sub

    ''' <summary>
    ''' In stores the Val of the entry (0 when it is empty) and echoes it in the matching small
    ''' display; Recall overwrites the entry without changing ClearOnInput or ResultShown.
    ''' </summary>
    Private Sub OnMemoryClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Memory1InButton.Click, Memory1RecallButton.Click, Memory2InButton.Click, Memory2RecallButton.Click
        Select Case True
            Case eventSender Is Memory1InButton
                _memory1 = Val(DisplayLabel.Text)
                Mem1Display.Text = CStr(_memory1)
            Case eventSender Is Memory2InButton
                _memory2 = Val(DisplayLabel.Text)
                Mem2Display.Text = CStr(_memory2)
            Case eventSender Is Memory1RecallButton
                DisplayLabel.Text = _memory1.ToString(CultureInfo.InvariantCulture)
            Case eventSender Is Memory2RecallButton
                DisplayLabel.Text = _memory2.ToString(CultureInfo.InvariantCulture)
        End Select
    End Sub

    ''' <summary>
    ''' Standard and Scientific share this handler; each Checked value comes from the sender's
    ''' identity, so exactly one of the four mode items ends up checked.
    ''' </summary>
    Private Sub OnModeSelected(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StandardModeMenuItem.Click, ScientificModeMenuItem.Click
        FunctionMiniModeMenuItem.Checked = False
        StandardModeMenuItem.Checked = sender Is StandardModeMenuItem
        ScientificModeMenuItem.Checked = sender Is ScientificModeMenuItem
        FullModeMenuItem.Checked = False
        If sender Is StandardModeMenuItem Then
            ShowBasicLayout()
        Else
            ShowScientificLayout()
            ' ShowBasicLayout shrinks the window; this gives back the designer's size.
            Me.ClientSize = New System.Drawing.Size(562, 281)
        End If
    End Sub

    ''' <summary>
    ''' The two options work as a radio pair, checking the clicked item and clearing the other;
    ''' OnFunctionClick reads only MenuOption1.
    ''' </summary>
    Private Sub OnAngleUnitClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuOption1.Click, MenuOption2.Click
        MenuOption1.Checked = sender Is MenuOption1
        MenuOption2.Checked = sender Is MenuOption2
    End Sub

    ''' <summary>
    ''' File > Menu and the Application items hand over as MenuForm does: this window's flag off,
    ''' the chosen window's flag on, LoopAgain, then Hide.
    ''' </summary>
    Private Sub OnOpenWindowClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuFileMenu.Click, MenuApplicationConversions.Click, MenuApplicationLinear.Click, MenuApplicationQuadratic.Click
        ' The sender matches exactly one menu item, so exactly one Show flag becomes True, and all
        ' flags are set before Hide so the choice is complete once this window is hidden.
        Startup.ShowCalculator = False
        Startup.ShowMainDialog = sender Is MenuFileMenu
        Startup.ShowConfigDialog = sender Is MenuApplicationConversions
        Startup.ShowHelpDialog = sender Is MenuApplicationLinear
        Startup.ShowLoginDialog = sender Is MenuApplicationQuadratic
        Startup.LoopAgain = True
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Closes this window outright, unlike OnOpenWindowClick, which hides it and leaves LoopAgain
    ''' set.
    ''' </summary>
    Private Sub OnExitClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuFileQuit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The Contents and Index items both open the help file named in HelpProvider.HelpNamespace, at
    ''' its start and at its index respectively.
    ''' </summary>
    Private Sub OnHelpClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuHelpAbout.Click, HelpVersionMenuItem.Click, HelpContentsMenuItem.Click, HelpIndexMenuItem.Click
        Select Case True
            Case sender Is MenuHelpAbout
                Startup.AboutBoxInstance.ShowDialog(Me)
                ' The About box closes by hiding, and Mono then leaves its owner disabled.
                Me.Enabled = True
            Case sender Is HelpVersionMenuItem : Startup.VersionFormInstance.ShowDialog(Me)
            Case sender Is HelpContentsMenuItem : Help.ShowHelp(Me, HelpProvider.HelpNamespace)
            Case sender Is HelpIndexMenuItem : Help.ShowHelpIndex(Me, HelpProvider.HelpNamespace)
        End Select
    End Sub
End Class
