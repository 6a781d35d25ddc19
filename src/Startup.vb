''' <summary>
''' Runs the program as a loop of modal windows steered by shared Boolean flags. Main first sets the
''' flags so only the menu window shows. Each pass then shows, in a fixed order, every window whose
''' flag is set, reusing the instances created once as module fields. The loop repeats only while a
''' window sets LoopAgain before it closes.
''' </summary>
Friend Module Startup
    Public Started, ShowCalculator, ShowConfigDialog, ShowLoginDialog, ShowMainDialog, ShowHelpDialog, LoopAgain As Boolean
    Public LoginDialogInstance As New LoginDialog
    Public CalculatorInstance As New MainForm
    Public AboutBoxInstance As New AboutBox
    Public VersionFormInstance As New VersionForm
    Public MainDialogInstance As New MenuForm
    Public ConfigDialogInstance As New ConfigDialog
    Public HelpDialogInstance As New HelpDialog
    Function GetBaseDirectory() As String
        Return AppDomain.CurrentDomain.BaseDirectory
    End Function
    ''' <summary>
    ''' Windows Forms dialogs need the single-threaded apartment this attribute sets up.
    ''' </summary>
    <STAThread()> Sub Main()
        ShowMainDialog = True
        ShowConfigDialog = False
        ShowCalculator = False
        ShowLoginDialog = False
        LoopAgain = False
        Started = True
        ShowHelpDialog = False
        Do
            ' Cleared every pass and before each window it shows, so the loop ends unless the
            ' window shown last sets LoopAgain again before closing.
            LoopAgain = False
            ' ShowDialog blocks until the window closes, so if the menu sets ShowCalculator, the
            ' calculator opens right after the menu in the same pass.
            If ShowMainDialog = True Then MainDialogInstance.ShowDialog()
            If ShowCalculator = True Then LoopAgain = False : CalculatorInstance.ShowDialog()
            If ShowConfigDialog = True Then LoopAgain = False : ConfigDialogInstance.ShowDialog()
            If ShowLoginDialog = True Then LoopAgain = False : LoginDialogInstance.ShowDialog()
            If ShowHelpDialog = True Then LoopAgain = False : HelpDialogInstance.ShowDialog()
        Loop Until LoopAgain = False
    End Sub
End Module
