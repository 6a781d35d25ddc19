''' <summary>
''' The unit converter: a window over the UnitConverter module. The unit names are listed exactly
''' as the module compares them, runs of spaces included.
''' </summary>
Public Class ConfigDialog
	Private Sub ConfigDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' Setting the index raises QuantityList_SelectedIndexChanged, so both unit lists are
		' filled and a unit is selected on each side before the first Convert.
		QuantityList.SelectedIndex = 0
	End Sub
	'*************************UNIT LISTS FOR THE CHOSEN QUANTITY*********************
	Private Sub QuantityList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuantityList.SelectedIndexChanged
		Dim units As String()
		' Any item not named here falls to the area units in Case Else, and ConvertButton_Click's
		' Case Else sends it to ConvertArea, so the two Select blocks must keep the same quantity
		' names.
		Select Case CStr(QuantityList.SelectedItem)
			Case "Length" : units = New String() {"angstrom", "nanometre", "micrometre", "millimetre", "centimetre", "metre", "kilometre", "inch", "foot", "yard", "mile", "nautical mile"}
			Case "Time" : units = New String() {"milliseconds", "seconds", "minutes", "hours", "days", "weeks", "years"}
			' The spaces inside these names are part of the strings passed to ConvertTemperature,
			' so changing them changes what that module receives.
			Case "Temperature" : units = New String() {"kelvin (K)", "celsius       (°C)", "fahrenheit  (°F)", "rankine      (°R)", "newton      (°N)"}
			Case "Pressure" : units = New String() {"pascal", "megapascal", "torr", "millibar", "bar", "atmosphere", "PSI"}
			Case "Volume" : units = New String() {"cubic metre", "cubic centimetre", "cubic millimetre", "cubic inch", "cubic foot", "cubic yard", "litre", "pint", "pint (US)", "gallon", "gallon (US)", "teaspoon", "tablespoon", "cup"}
			Case "Mass" : units = New String() {"kilogram", "gram", "tonne", "ounce", "pound", "stone", "ton", "unified mass unit"}
			Case "Density" : units = New String() {"kg/m³", "kg/cm³", "g/m³", "g/cm³", "pound/foot³", "pound/inch³", "ton/yard³"}
			Case "Energy" : units = New String() {"joule", "calorie", "BTU", "erg", "electronvolt", "therm", "kilowatt-hour", "ton of oil (TOE)", "ton of TNT (tTNT)"}
			Case "Power" : units = New String() {"watt", "kilowatt", "megawatt", "mechanical horsepower", "metric horsepower (PS)", "BTU per hour", "foot-pound per second"}
			Case "Force" : units = New String() {"newton", "dyne", "pound force (lbf)", "poundal", "kilopond"}
			Case "Torque" : units = New String() {"newton metre (N·m)", "pound-force foot (lbf·ft)", "dyne centimetre (dyn·cm)", "kilopond metre (kpm)", "pound-force inch (lbf·in)"}
			Case "Velocity" : units = New String() {"metre per second (m/s)", "kilometre per hour (km/h)", "mile per hour (mph)", "Mach", "knot"}
			Case "Acceleration" : units = New String() {"metre per second squared", "kilometre per hour per second", "mile per hour per second", "foot per second squared"}
			Case Else : units = New String() {"square metre", "square millimetre", "square kilometre", "square inch", "square foot", "square yard", "square mile", "hectare", "acre"}
		End Select
		' Both lists are emptied first because AddRange appends, and would otherwise mix the units
		' of the old and new quantity.
		FromList.Items.Clear()
		ToList.Items.Clear()
		' Both lists get the same array, so nothing here stops From and To being the same unit.
		FromList.Items.AddRange(units)
		ToList.Items.AddRange(units)
		' Index 0 is valid because every array above holds at least one name.
		FromList.SelectedIndex = 0
		ToList.SelectedIndex = 0
		' Clearing the result keeps an answer in the old quantity's units from staying on screen.
		ResultLabel.Text = ""
	End Sub
	'*************************CONVERT BUTTON*****************************************
	Private Sub ConvertButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConvertButton.Click
		' The module turns the value into a Double and would throw InvalidCastException on text
		' that is not a number.
		If Not IsNumeric(ValueBox.Text) Then
			MessageBox.Show("Please enter a number to convert.")
			Exit Sub
		End If
		' The selected items are the strings from the arrays above, so these are the exact unit
		' names the converter functions compare.
		Dim fromUnit As String = CStr(FromList.SelectedItem)
		Dim toUnit As String = CStr(ToList.SelectedItem)
		Dim value As Double = CDbl(ValueBox.Text)
		' The converter's return value is kept as Object and turned into text by CStr below, which
		' formats a number with the current culture.
		Dim result As Object
		' Must name the same quantities as QuantityList_SelectedIndexChanged, or the units listed
		' and the converter called would not match.
		Select Case CStr(QuantityList.SelectedItem)
			Case "Length" : result = ConvertLength(fromUnit, toUnit, value)
			Case "Time" : result = ConvertTime(fromUnit, toUnit, value)
			Case "Temperature" : result = ConvertTemperature(fromUnit, toUnit, value)
			Case "Pressure" : result = ConvertPressure(fromUnit, toUnit, value)
			Case "Volume" : result = ConvertVolume(fromUnit, toUnit, value)
			Case "Mass" : result = ConvertMass(fromUnit, toUnit, value)
			Case "Density" : result = ConvertDensity(fromUnit, toUnit, value)
			Case "Energy" : result = ConvertEnergy(fromUnit, toUnit, value)
			Case "Power" : result = ConvertPower(fromUnit, toUnit, value)
			Case "Force" : result = ConvertForce(fromUnit, toUnit, value)
			Case "Torque" : result = ConvertTorque(fromUnit, toUnit, value)
			Case "Velocity" : result = ConvertVelocity(fromUnit, toUnit, value)
			Case "Acceleration" : result = ConvertAcceleration(fromUnit, toUnit, value)
			Case Else : result = ConvertArea(fromUnit, toUnit, value)
		End Select
		ResultLabel.Text = CStr(result)
	End Sub
	'*************************MENU BUTTON********************************************
	Private Sub MenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton.Click
		' This window's flag goes off and the main menu's goes on, with LoopAgain set, the same
		' hand-over MainForm's OnOpenWindowClick uses.
		Startup.ShowConfigDialog = False
		Startup.ShowMainDialog = True
		Startup.LoopAgain = True

		' Hide rather than Close keeps this form object and its list choices alive.
		Me.Hide()
	End Sub
End Class
