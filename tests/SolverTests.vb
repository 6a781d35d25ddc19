''' <summary>
''' The unit converter, the linear solver and the quadratic solver, through the windows Startup
''' creates.
''' </summary>
Public Class SolverTests
    ''' <summary>
    ''' The quantity is set before the units because choosing a quantity fills FromList with that
    ''' quantity's units. The unit names must match list items exactly, spacing included.
    ''' </summary>
    Private Shared Sub Convert(ByVal converter As ConfigDialog, ByVal quantity As String, ByVal fromUnit As String, ByVal toUnit As String, ByVal value As String)
        converter.QuantityList.SelectedItem = quantity
        converter.FromList.SelectedItem = fromUnit
        converter.ToList.SelectedItem = toUnit
        converter.ValueBox.Text = value
        converter.ConvertButton.PerformClick()
    End Sub

    <Fact>
    Public Sub ConverterConvertsAValueFromOneUnitToAnother()
        Ui.Shown(Startup.ConfigDialogInstance,
                 Sub(converter)
                     ' 100 C is 212 F, and a mile is exactly 1.609344 km.
                     Convert(converter, "Temperature", "celsius       (°C)", "fahrenheit  (°F)", "100")
                     Assert.Equal("212", converter.ResultLabel.Text)
                     Convert(converter, "Length", "mile", "kilometre", "1")
                     Assert.Equal("1.609344", converter.ResultLabel.Text)
                     Convert(converter, "Power", "BTU per hour", "watt", "3600")
                     ' 3600 BTU per hour is about 1055.056 W, so it is compared at three decimals
                     ' rather than as exact text.
                     Assert.Equal(1055.056, CDbl(converter.ResultLabel.Text), 3)
                 End Sub)
    End Sub

    ''' <summary>
    ''' Every listed unit is one the module knows: a name it did not match would leave the
    ''' previous conversion's value in place of this one.
    ''' </summary>
    <Fact>
    Public Sub EveryListedUnitConvertsToItself()
        Ui.Shown(Startup.ConfigDialogInstance,
                 Sub(converter)
                     ' 14 quantities are listed.
                     Assert.Equal(14, converter.QuantityList.Items.Count)
                     ' Each unit converts a different value, starting at 2 and rising by one. A
                     ' result left over from the unit before would be one less and fail the check.
                     Dim value As Integer = 1
                     For Each quantity As String In converter.QuantityList.Items
                         converter.QuantityList.SelectedItem = quantity
                         ' The units are copied to an array first, so the loop does not enumerate
                         ' FromList while Convert sets selections on it.
                         For Each unit As String In converter.FromList.Items.Cast(Of String)().ToArray()
                             value += 1
                             Convert(converter, quantity, unit, unit, CStr(value))
                             Assert.Equal(value, CDbl(converter.ResultLabel.Text), 6)
                         Next
                     Next
                 End Sub)
    End Sub

    <Fact>
    Public Sub ConverterRefusesAValueThatIsNotANumber()
        Ui.Shown(Startup.ConfigDialogInstance,
                 Sub(converter)
                     ' Converting 3 kg to grams gives a known result of 3000. Both an empty value
                     ' and a word are then refused with a message, and "3000" stays in the label.
                     Convert(converter, "Mass", "kilogram", "gram", "3")
                     For Each bad As String In {"", "three"}
                         Assert.Equal("Please enter a number to convert.", Ui.MessageFrom(Sub() Convert(converter, "Mass", "kilogram", "gram", bad)))
                         Assert.Equal("3000", converter.ResultLabel.Text)
                     Next
                 End Sub)
    End Sub

    ''' <summary>
    ''' Fills the twelve boxes row by row (x, y, z and constant for each of three equations) from
    ''' space-separated rows; boxes past the given values are emptied. Two rows give eight values,
    ''' so the third row is left blank.
    ''' </summary>
    Private Shared Sub Solve(ByVal solver As HelpDialog, ByVal ParamArray rows As String())
        Dim boxes As TextBox() = {solver.X1Box, solver.Y1Box, solver.Z1Box, solver.C1Box, solver.X2Box, solver.Y2Box, solver.Z2Box, solver.C2Box, solver.X3Box, solver.Y3Box, solver.Z3Box, solver.C3Box}
        Dim values As String() = String.Join(" ", rows).Split(" "c)
        For index As Integer = 0 To boxes.Length - 1
            boxes(index).Text = If(index < values.Length, values(index), "")
        Next
        solver.SolveButton.PerformClick()
    End Sub

    <Fact>
    Public Sub LinearSolverSolvesTwoAndThreeUnknowns()
        Ui.Shown(Startup.HelpDialogInstance,
                 Sub(solver)
                     solver.TwoUnknownsOption.Checked = True
                     ' With two unknowns the z boxes are hidden and not read.
                     Solve(solver, "2 1 junk 5", "1 -1 junk 1")
                     Assert.Equal("x = 2   y = 1", solver.ResultLabel.Text)
                     solver.ThreeUnknownsOption.Checked = True
                     ' Checking x = 5, y = 3, z = -2: 5 + 3 - 2 = 6, 6 - 10 = -4, and 10 + 15 + 2
                     ' = 27.
                     Solve(solver, "1 1 1 6", "0 2 5 -4", "2 5 -1 27")
                     Assert.Equal("x = 5   y = 3   z = -2", solver.ResultLabel.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub LinearSolverPivotsPastAZeroCoefficient()
        Ui.Shown(Startup.HelpDialogInstance,
                 Sub(solver)
                     solver.TwoUnknownsOption.Checked = True
                     ' The first equation has 0 for x, so it cannot serve as the first pivot. y =
                     ' 3 and 4x = 8 give x = 2.
                     Solve(solver, "0 1 0 3", "4 0 0 8")
                     Assert.Equal("x = 2   y = 3", solver.ResultLabel.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub LinearSolverRefusesASingularSystemAndABadBox()
        Ui.Shown(Startup.HelpDialogInstance,
                 Sub(solver)
                     solver.TwoUnknownsOption.Checked = True
                     ' This first solve gives x = 1, y = 1. The singular system, whose second row
                     ' is twice the first, and the box holding "x" are both refused without
                     ' changing that result.
                     Solve(solver, "1 1 0 2", "1 -1 0 0")
                     Assert.Equal("These equations have no unique solution.", Ui.MessageFrom(Sub() Solve(solver, "1 1 0 2", "2 2 0 4")))
                     Assert.Equal("Please enter a number in every box.", Ui.MessageFrom(Sub() Solve(solver, "1 1 0 2", "2 x 0 4")))
                     Assert.Equal("x = 1   y = 1", solver.ResultLabel.Text)
                 End Sub)
    End Sub

    ''' <summary>
    ''' Overload for the quadratic window: fills a, b and c of ax^2 + bx + c = 0 and presses Solve.
    ''' </summary>
    Private Shared Sub Solve(ByVal solver As LoginDialog, ByVal a As String, ByVal b As String, ByVal c As String)
        solver.ABox.Text = a
        solver.BBox.Text = b
        solver.CBox.Text = c
        solver.SolveButton.PerformClick()
    End Sub

    <Fact>
    Public Sub QuadraticSolverGivesTheRealRoots()
        Ui.Shown(Startup.LoginDialogInstance,
                 Sub(solver)
                     ' x^2 - 3x + 2 = (x - 2)(x - 1). The larger root, (3 + 1) / 2, is x1.
                     Solve(solver, "1", "-3", "2")
                     Assert.Equal("x1 = 2", solver.Root1Label.Text)
                     Assert.Equal("x2 = 1", solver.Root2Label.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub QuadraticSolverGivesTheComplexPairForANegativeDiscriminant()
        Ui.Shown(Startup.LoginDialogInstance,
                 Sub(solver)
                     ' The discriminant is 4 - 20 = -16, giving a real part of -2 / 2 = -1 and an
                     ' imaginary part of 4 / 2 = 2.
                     Solve(solver, "1", "2", "5")
                     Assert.Equal("x1 = -1 + 2i", solver.Root1Label.Text)
                     Assert.Equal("x2 = -1 - 2i", solver.Root2Label.Text)
                     ' With a = -1 the real part is -2 / -2 = 1, and x1 still shows the positive
                     ' imaginary part, 2.
                     Solve(solver, "-1", "2", "-5")
                     Assert.Equal("x1 = 1 + 2i", solver.Root1Label.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub QuadraticSolverRefusesAZeroAAndABadBox()
        Ui.Shown(Startup.LoginDialogInstance,
                 Sub(solver)
                     Solve(solver, "1", "-3", "2")
                     ' a = 0 and an empty b are both refused, and the roots of x^2 - 3x + 2 stay
                     ' shown.
                     Assert.Equal("a must not be 0, or the equation is not quadratic.", Ui.MessageFrom(Sub() Solve(solver, "0", "2", "1")))
                     Assert.Equal("Please enter a number for each of a, b and c.", Ui.MessageFrom(Sub() Solve(solver, "1", "", "1")))
                     Assert.Equal("x1 = 2", solver.Root1Label.Text)
                 End Sub)
    End Sub
End Class
