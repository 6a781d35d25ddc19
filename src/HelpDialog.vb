''' <summary>
''' The linear equation solver: two or three equations in two or three unknowns, each row holding
''' the coefficients of x, y (and z) and the constant after the equals sign.
''' </summary>
Public Class HelpDialog
	'*************************TWO OR THREE UNKNOWNS**********************************
	Private Sub ShowUnknowns(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load, ThreeUnknownsOption.CheckedChanged
		Dim three As Boolean = ThreeUnknownsOption.Checked
		ZHeaderLabel.Visible = three
		Z1Box.Visible = three
		Z2Box.Visible = three
		X3Box.Visible = three
		Y3Box.Visible = three
		Z3Box.Visible = three
		C3Box.Visible = three
		ResultLabel.Text = ""
	End Sub
	'*************************SOLVE BUTTON*******************************************
	Private Sub SolveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SolveButton.Click
		Dim boxes As TextBox(,) = {{X1Box, Y1Box, Z1Box, C1Box}, {X2Box, Y2Box, Z2Box, C2Box}, {X3Box, Y3Box, Z3Box, C3Box}}
		Dim unknowns As Integer = 2
		If ThreeUnknownsOption.Checked Then unknowns = 3
		' Each row of the matrix holds the coefficients, then the constant from the fourth box.
		Dim matrix(unknowns - 1, unknowns) As Double
		For row As Integer = 0 To unknowns - 1
			For column As Integer = 0 To unknowns
				Dim box As TextBox = boxes(row, If(column = unknowns, 3, column))
				If Not IsNumeric(box.Text) Then
					MessageBox.Show("Please enter a number in every box.")
					Exit Sub
				End If
				matrix(row, column) = CDbl(box.Text)
			Next
		Next
		Dim solution As Double() = Solve(matrix, unknowns)
		If solution Is Nothing Then
			MessageBox.Show("These equations have no unique solution.")
			Exit Sub
		End If
		Dim names As String() = {"x", "y", "z"}
		Dim text As String = ""
		For unknown As Integer = 0 To unknowns - 1
			text = text & names(unknown) & " = " & CStr(solution(unknown)) & "   "
		Next
		ResultLabel.Text = text.TrimEnd()
	End Sub

	''' <summary>
	''' Gaussian elimination with partial pivoting on the augmented matrix. Returns Nothing when
	''' a pivot is (next to) zero, that is when the system has no unique solution.
	''' </summary>
	Private Function Solve(ByVal matrix(,) As Double, ByVal unknowns As Integer) As Double()
		For pivot As Integer = 0 To unknowns - 1
			Dim best As Integer = pivot
			For row As Integer = pivot + 1 To unknowns - 1
				If Math.Abs(matrix(row, pivot)) > Math.Abs(matrix(best, pivot)) Then best = row
			Next
			If Math.Abs(matrix(best, pivot)) < 0.0000000001 Then Return Nothing
			For column As Integer = 0 To unknowns
				Dim swap As Double = matrix(pivot, column)
				matrix(pivot, column) = matrix(best, column)
				matrix(best, column) = swap
			Next
			For row As Integer = pivot + 1 To unknowns - 1
				Dim factor As Double = matrix(row, pivot) / matrix(pivot, pivot)
				For column As Integer = pivot To unknowns
					matrix(row, column) = matrix(row, column) - factor * matrix(pivot, column)
				Next
			Next
		Next
		Dim solution(unknowns - 1) As Double
		For row As Integer = unknowns - 1 To 0 Step -1
			Dim sum As Double = matrix(row, unknowns)
			For column As Integer = row + 1 To unknowns - 1
				sum = sum - matrix(row, column) * solution(column)
			Next
			solution(row) = sum / matrix(row, row)
		Next
		Return solution
	End Function
	'*************************MENU BUTTON********************************************
	Private Sub MenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton.Click
		Startup.ShowHelpDialog = False
		Startup.ShowMainDialog = True
		Startup.LoopAgain = True

		Me.Hide()
	End Sub
End Class
