' Records the menu choice in shared Startup flags and hides the form so the code that shows it can
' act on them. Each choice sets one Show flag and LoopAgain, and clears ShowMainDialog and, except
' for the converter, ShowConfigDialog. Exit closes the form instead. Hovering near the top edge
' shows the control box, and moving away hides it, with redrawing locked during each switch.
Imports System.Drawing.Text


Friend Class MenuForm
	Public Sub New()
		InitializeComponent()
		' These three handlers are wired here, not by Handles clauses; adding Handles as well
		' would run each one twice per click.
		AddHandler ConvertButton.Click, AddressOf ConvertButton_Click
		AddHandler CalcButton.Click, AddressOf SelectCalculator
		AddHandler LinearButton.Click, AddressOf LinearButton_Click
	End Sub

	Private Sub SelectCalculator(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

		Startup.ShowCalculator = True
		Startup.LoopAgain = True
		Startup.ShowConfigDialog = False
		Startup.ShowMainDialog = False

		Me.Hide()
	End Sub
	'***************************QUADRATIC EQUATION SOLVER BUTTON**************************
	Private Sub QuadraticButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles QuadraticButton.Click

		' As SelectCalculator, but with ShowLoginDialog; Hide keeps this instance for reuse.
		Startup.ShowLoginDialog = True
		Startup.LoopAgain = True
		Startup.ShowConfigDialog = False
		Startup.ShowMainDialog = False

		Me.Hide()
	End Sub
	'***************************UNIT CONVERTER BUTTON**************************************
	Private Sub ConvertButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

		' ShowConfigDialog is the flag this button turns on, so it is the one not cleared here.
		Startup.ShowConfigDialog = True
		Startup.LoopAgain = True
		Startup.ShowMainDialog = False

		Me.Hide()
	End Sub
	'***************************LINEAR EQUATION SOLVER BUTTON******************************
	Private Sub LinearButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

		Startup.ShowHelpDialog = True
		Startup.LoopAgain = True
		Startup.ShowConfigDialog = False
		Startup.ShowMainDialog = False

		Me.Hide()
	End Sub
	'**************************EXIT BUTTON*********************************************
	Private Sub ExitButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitButton.Click
		Me.Close()
	End Sub
	'********************Show Control Box***********************************************************
	Private Sub MenuForm_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove

		' The band is strictly inside the form's width and less than 10 pixels above or below the
		' top edge; e.Y = 4 shows the box, while e.Y = 12 hides it.
		If (e.X > 0 And e.X < Me.Width) AndAlso (e.Y < 10 And e.Y > -10) Then
			If Me.ControlBox = False Then
				LockWindow(Me.Handle, True)
				' The 28-pixel up and 2-pixel left shift is undone in the hide branch; the two
				' must match or the window drifts on each toggle.
				Me.Top = Me.Top - 28
				Me.Left = Me.Left - 2
				Me.ControlBox = True
				Me.Refresh()
				LockWindow(Me.Handle, False)
			End If
		Else
			If Me.ControlBox = True Then
				LockWindow(Me.Handle, True)
				Me.Top = Me.Top + 28
				Me.Left = Me.Left + 2
				Me.ControlBox = False
				Me.ResumeLayout()
				Me.Refresh()
				LockWindow(Me.Handle, False)
			End If

		End If


	End Sub
	Public Declare Function LockWindowUpdate Lib "user32" (ByVal hWnd As IntPtr) As Long

	Public Sub LockWindow(ByVal hWnd As IntPtr, ByVal blnValue As Boolean)
		If blnValue Then
			Call LockWindowUpdate(hWnd)
		Else
			' A zero handle releases the lock so the window can repaint.
			Call LockWindowUpdate(IntPtr.Zero)
		End If
	End Sub
End Class
