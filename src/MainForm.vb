Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' WithEvents lets handlers attach through Handles clauses. Assigning a different Button to any
    ''' of these fields moves those handlers to the new instance and detaches the old one, so
    ''' controls should be replaced only through the field.
    ''' </summary>
    Public WithEvents SinButton As System.Windows.Forms.Button
    ''' <summary>
    ''' Every Button field here is Nothing until something assigns it, and a Handles clause on it
    ''' does nothing until that assignment happens.
    ''' </summary>
    Public WithEvents PiButton As System.Windows.Forms.Button
    Public WithEvents PointButton As System.Windows.Forms.Button
    Public WithEvents DivideButton As System.Windows.Forms.Button
    Public WithEvents MultiplyButton As System.Windows.Forms.Button
    Public WithEvents SubtractButton As System.Windows.Forms.Button
    Public WithEvents ClearButton As System.Windows.Forms.Button
    Public WithEvents PowerTenButton As System.Windows.Forms.Button
    Public WithEvents PowerButton As System.Windows.Forms.Button
    Public WithEvents NaturalLogButton As System.Windows.Forms.Button
    Public WithEvents ExponentButton As System.Windows.Forms.Button
    ''' <summary>
    ''' MenuItem is hosted by a MainMenu or ContextMenu, not a MenuStrip, so ToolStrip items cannot
    ''' be swapped in without changing this type.
    ''' </summary>
    Friend WithEvents FunctionMiniModeMenuItem As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Button fields are Public while most menu and helper fields are Friend, so code outside this
    ''' assembly can reach and replace these buttons but not the menu items.
    ''' </summary>
    Public WithEvents BackspaceButton As System.Windows.Forms.Button
    Public WithEvents AllClearButton As System.Windows.Forms.Button
    Public WithEvents ReciprocalButton As System.Windows.Forms.Button
    Public WithEvents PlusMinusButton As System.Windows.Forms.Button
    Public WithEvents PreviousAnswerButton As System.Windows.Forms.Button
    Public WithEvents EqualsButton As System.Windows.Forms.Button
    ''' <summary>
    ''' This and the other help menu items follow the same MenuItem rule noted above, so they can
    ''' only be placed in the same MainMenu or ContextMenu tree.
    ''' </summary>
    Friend WithEvents HelpContentsMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents HelpIndexMenuItem As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A HelpProvider is an extender component that attaches help strings or a help file to
    ''' individual controls, and it is shown when F1 is pressed on a control that has such help.
    ''' </summary>
    Friend WithEvents HelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents Banner As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread through the message loop, so its handler
    ''' may touch controls directly, but ticks are delayed while that thread is busy.
    ''' </summary>
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' Because this is declared WithEvents, a handler for its Click can attach through a Handles
    ''' clause, like the other menu items.
    ''' </summary>
    Friend WithEvents HelpVersionMenuItem As System.Windows.Forms.MenuItem
    Public WithEvents CubeRootButton As System.Windows.Forms.Button
    Public WithEvents CubedButton As System.Windows.Forms.Button
    Public WithEvents SquaredButton As System.Windows.Forms.Button
    Public WithEvents SquareRootButton As System.Windows.Forms.Button
    Public WithEvents InverseButton As System.Windows.Forms.Button
    ''' <summary>
    ''' Memory fields come in numbered pairs, a recall and an in button for 1 and 2, which line up
    ''' with the Mem1Display and Mem2Display labels declared below.
    ''' </summary>
    Public WithEvents Memory2RecallButton As System.Windows.Forms.Button
    Public WithEvents Memory1RecallButton As System.Windows.Forms.Button
    Public WithEvents Memory2InButton As System.Windows.Forms.Button
    Public WithEvents Memory1InButton As System.Windows.Forms.Button
    ''' <summary>
    ''' Each of these buttons is a separate WithEvents field, so each can carry its own Handles
    ''' clause, and one handler can also list several of them.
    ''' </summary>
    Public WithEvents Epsilon0Button As System.Windows.Forms.Button
    Public WithEvents BohrButton As System.Windows.Forms.Button
    Public WithEvents GravitationButton As System.Windows.Forms.Button
    Public WithEvents Mu0Button As System.Windows.Forms.Button
    Public WithEvents AtomicMassButton As System.Windows.Forms.Button
    Public WithEvents AvogadroButton As System.Windows.Forms.Button
    Public WithEvents ElectronChargeButton As System.Windows.Forms.Button
    Public WithEvents HBarButton As System.Windows.Forms.Button
    Public WithEvents BoltzmannButton As System.Windows.Forms.Button
    Public WithEvents LightSpeedButton As System.Windows.Forms.Button
    Public WithEvents FineStructureButton As System.Windows.Forms.Button
    Public WithEvents RydbergButton As System.Windows.Forms.Button
    Friend WithEvents ClearHistoryMenuItem As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' An IContainer disposes every component added to it when the container itself is disposed,
    ''' and it is declared without WithEvents because it raises no events used here.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' ToolTip1 lacks WithEvents, so no Handles clause can bind to its events, and any handler
    ''' would need AddHandler.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents HistoryBox As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' DisplayLabel, Mem1Display and Mem2Display are Labels rather than text boxes, so the user
    ''' cannot type into them and their Text changes only through code.
    ''' </summary>
    Public WithEvents DisplayLabel As System.Windows.Forms.Label
    Public WithEvents Mem1Display As System.Windows.Forms.Label
    Public WithEvents Mem2Display As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The ten digit buttons are separate fields rather than an array, so any loop over them has to
    ''' name each field.
    ''' </summary>
    Public WithEvents Digit0Button As System.Windows.Forms.Button
    Public WithEvents Digit1Button As System.Windows.Forms.Button
    Public WithEvents Digit2Button As System.Windows.Forms.Button
    Public WithEvents Digit3Button As System.Windows.Forms.Button
    Public WithEvents Digit4Button As System.Windows.Forms.Button
    Public WithEvents Digit5Button As System.Windows.Forms.Button
    Public WithEvents Digit6Button As System.Windows.Forms.Button
    Public WithEvents Digit7Button As System.Windows.Forms.Button
    Public WithEvents Digit8Button As System.Windows.Forms.Button
    Public WithEvents Digit9Button As System.Windows.Forms.Button
    Public WithEvents AddButton As System.Windows.Forms.Button
    Public WithEvents CosButton As System.Windows.Forms.Button
    Public WithEvents TanButton As System.Windows.Forms.Button
    Public WithEvents SinhButton As System.Windows.Forms.Button
    Public WithEvents CoshButton As System.Windows.Forms.Button
    Public WithEvents TanhButton As System.Windows.Forms.Button
    ''' <summary>
    ''' Any control added to this Panel's Controls collection is hidden, shown and moved together
    ''' with it.
    ''' </summary>
    Friend WithEvents ScientificPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' A MainMenu appears only after it is assigned to a form's Menu property, and a form shows at
    ''' most one at a time.
    ''' </summary>
    Friend WithEvents CalcMainMenu As System.Windows.Forms.MainMenu
    Friend WithEvents MenuFile As System.Windows.Forms.MenuItem
    Friend WithEvents MenuFileMenu As System.Windows.Forms.MenuItem
    Friend WithEvents MenuFileQuit As System.Windows.Forms.MenuItem
    Friend WithEvents MenuApplication As System.Windows.Forms.MenuItem
    Friend WithEvents MenuApplicationConversions As System.Windows.Forms.MenuItem
    Friend WithEvents MenuApplicationLinear As System.Windows.Forms.MenuItem
    Friend WithEvents MenuApplicationQuadratic As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The three mode items are plain MenuItems, and nothing in their declarations makes choosing
    ''' one uncheck the others.
    ''' </summary>
    Friend WithEvents MenuMode As System.Windows.Forms.MenuItem
    Friend WithEvents StandardModeMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents FullModeMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents ScientificModeMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents MenuOptions As System.Windows.Forms.MenuItem
    Friend WithEvents MenuOption1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuOption2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents MenuHelpAbout As System.Windows.Forms.MenuItem
    Friend WithEvents _MenuItem As System.Windows.Forms.MenuItem

    ''' <summary>
    ''' InitializeComponent is the first statement, and any code added to the constructor must
    ''' follow it, because every control field above is Nothing before that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
#End Region

End Class
