''' <summary>
''' The calculator's state between presses: the flags MainForm reads, the last answer, and the
''' operation waiting for its second number. It works on the calculator window that Startup
''' creates.
''' </summary>
Module CalculatorEngine
    Public ResultShown, ClearOnInput, InverseActive As Boolean
    Public LastAnswer As Double
    Dim pendingValue As Double
    ''' <summary>
    ''' "+", "-", "*", "/" or "^"; empty when no operation is waiting.
    ''' </summary>
    Dim pendingOperator As String = ""

    ''' <summary>
    ''' AC: empties the display and forgets the pending operation.
    ''' </summary>
    Sub ClearAll()
        Startup.CalculatorInstance.DisplayLabel.Text = ""
        pendingOperator = ""
        ClearOnInput = False
        ResultShown = False
    End Sub

    ''' <summary>
    ''' Keeps the display's value and the operator until =. One already pending is worked out first,
    ''' so 2 + 3 * shows 5 and waits to multiply it.
    ''' </summary>
    Sub SetOperator(ByVal operatorSymbol As String)
        If pendingOperator <> "" Then Evaluate()
        pendingValue = Val(Startup.CalculatorInstance.DisplayLabel.Text)
        pendingOperator = operatorSymbol
        ' The next digit starts the second number.
        ClearOnInput = True
    End Sub

    ''' <summary>
    ''' = and Enter: works out the pending operation, shows it, keeps it for Ans and writes
    ''' "a op b = result" in the history. With nothing pending it does nothing.
    ''' </summary>
    Sub Evaluate()
        If pendingOperator = "" Then Exit Sub
        Dim calculator As MainForm = Startup.CalculatorInstance
        Dim operand As Double = Val(calculator.DisplayLabel.Text)
        Dim result As Double
        Select Case pendingOperator
            Case "+" : result = pendingValue + operand
            Case "-" : result = pendingValue - operand
            Case "*" : result = pendingValue * operand
            Case "/" : result = pendingValue / operand
            Case "^" : result = pendingValue ^ operand
        End Select
        calculator.HistoryBox.AppendText(CStr(pendingValue) & " " & pendingOperator & " " & CStr(operand) & " = " & CStr(result) & vbCrLf)
        LastAnswer = result
        pendingOperator = ""
        ShowResult(result)
    End Sub

    ''' <summary>
    ''' 10x: ten to the power of the display.
    ''' </summary>
    Sub PowerOfTen()
        ShowResult(10 ^ Val(Startup.CalculatorInstance.DisplayLabel.Text))
    End Sub

    ''' <summary>
    ''' Shows a finished value, as OnReciprocalClick does, so the next digit starts a new entry.
    ''' </summary>
    Sub ShowResult(ByVal value As Double)
        Startup.CalculatorInstance.DisplayLabel.Text = value.ToString(CultureInfo.InvariantCulture)
        ClearOnInput = True
        ResultShown = True
    End Sub
End Module
