''' <summary>
''' The quadratic equation solver: the roots of ax² + bx + c = 0, real or complex.
''' </summary>
Public Class LoginDialog
	'*************************SOLVE BUTTON*******************************************
	Private Sub SolveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SolveButton.Click
		If Not (IsNumeric(ABox.Text) And IsNumeric(BBox.Text) And IsNumeric(CBox.Text)) Then
			MessageBox.Show("Please enter a number for each of a, b and c.")
			Exit Sub
		End If
		Dim a As Double = CDbl(ABox.Text)
		Dim b As Double = CDbl(BBox.Text)
		Dim c As Double = CDbl(CBox.Text)
		If a = 0 Then
			MessageBox.Show("a must not be 0, or the equation is not quadratic.")
			Exit Sub
		End If
		Dim discriminant As Double = b * b - 4 * a * c
		If discriminant >= 0 Then
			Root1Label.Text = "x1 = " & CStr((-b + Math.Sqrt(discriminant)) / (2 * a))
			Root2Label.Text = "x2 = " & CStr((-b - Math.Sqrt(discriminant)) / (2 * a))
		Else
			' A negative discriminant gives the complex pair p + qi and p - qi.
			Dim p As Double = -b / (2 * a)
			Dim q As Double = Math.Abs(Math.Sqrt(-discriminant) / (2 * a))
			Root1Label.Text = "x1 = " & CStr(p) & " + " & CStr(q) & "i"
			Root2Label.Text = "x2 = " & CStr(p) & " - " & CStr(q) & "i"
		End If
	End Sub
	'*************************MENU BUTTON********************************************
	Private Sub MenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton.Click
		Startup.ShowLoginDialog = False
		Startup.ShowMainDialog = True
		Startup.LoopAgain = True

		Me.Hide()
	End Sub
End Class
