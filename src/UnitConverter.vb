Option Strict Off
Option Explicit On
''' <summary>
''' Every conversion goes input unit, then base unit, then output unit, so each unit needs only one
''' factor instead of one per pair. All state lives in the module-level fields below, which every
''' Convert function shares, so two conversions must not run at the same time.
''' </summary>
Module UnitConverter
	''' <summary>
	''' Holds the last result. If the output unit matches no branch of the From routine, this keeps
	''' the previous conversion's value, and the Convert function returns it.
	''' </summary>
	Dim convertedValue As Double
	''' <summary>
	''' Holds the value in the family's base unit between the To and From steps. If the input unit
	''' matches no branch, the base value from the previous conversion is used.
	''' </summary>
	Dim baseValue As Double
	Dim inputUnit As String
	Dim outputUnit As String
	''' <summary>
	''' Under Option Strict Off the Object argument is converted to Double on assignment. A
	''' non-numeric string throws InvalidCastException, and Nothing becomes 0.
	''' </summary>
	Dim originalValue As Double
	
	
	''' <summary>
	''' With the same input and output unit, the original value comes back up to rounding. For
	''' example, 1 foot gives 0.3048 m, and 0.3048 × 39.37007874 = 12 inches.
	''' </summary>
	Function ConvertLength(ByVal FnInput As Object, ByVal FnOutput As Object, ByVal FnOriginal As Object) As Object
		'This function contains the formulae that calculates all the Length conversions.
		'INPUTS: 3 Strings, the first are the text values of the input and output unit wanted, the last is a value to assign the original number to convert.
		'OUTPUTS: Any conversion units.
		inputUnit = FnInput
		outputUnit = FnOutput
		originalValue = FnOriginal
		' Must run before FromMetres, which reads only baseValue and never originalValue.
		ToMetres()
		FromMetres()
		ConvertLength = convertedValue
	End Function
	
	Private Sub ToMetres()
		' Unit names are compared as exact text, so they must match the entries the caller passes
		' in. Each If is tested in turn with no ElseIf, and since the names differ, at most one
		' branch sets baseValue.
		If inputUnit = "angstrom" Then
			baseValue = originalValue / 10000000000#
		End If
		If inputUnit = "nanometre" Then
			baseValue = originalValue / 1000000000#
		End If
		If inputUnit = "micrometre" Then
			baseValue = originalValue / 1000000#
		End If
		If inputUnit = "millimetre" Then
			baseValue = originalValue / 1000
		End If
		If inputUnit = "centimetre" Then
			baseValue = originalValue / 100
		End If
		If inputUnit = "metre" Then
			baseValue = originalValue
		End If
		If inputUnit = "kilometre" Then
			baseValue = originalValue * 1000
		End If
		
		If inputUnit = "inch" Then
			' Inch, foot and yard store units per metre, so they divide here and multiply in
			' FromMetres. 39.37007874 per metre means 1 inch = 0.0254 m.
			baseValue = originalValue / 39.37007874
		End If
		
		If inputUnit = "foot" Then
			baseValue = originalValue / 3.280839895
		End If
		
		If inputUnit = "yard" Then
			baseValue = originalValue / 1.093613298338#
		End If
		
		' Mile and nautical mile store metres per unit, so they multiply here and divide in
		' FromMetres.
		If inputUnit = "mile" Then
			baseValue = originalValue * 1609.344
		End If
		
		
		
		If inputUnit = "nautical mile" Then
			baseValue = originalValue * 1852
		End If
	End Sub
	
	
	Private Sub FromMetres()
		If outputUnit = "angstrom" Then
			convertedValue = baseValue * 10000000000#
		End If
		If outputUnit = "nanometre" Then
			convertedValue = baseValue * 1000000000#
		End If
		If outputUnit = "micrometre" Then
			convertedValue = baseValue * 1000000#
		End If
		If outputUnit = "millimetre" Then
			convertedValue = baseValue * 1000
		End If
		If outputUnit = "centimetre" Then
			convertedValue = baseValue * 100
		End If
		If outputUnit = "metre" Then
			convertedValue = baseValue
		End If
		If outputUnit = "kilometre" Then
			convertedValue = baseValue / 1000
		End If
		
		If outputUnit = "inch" Then
			convertedValue = baseValue * 39.37007874
		End If
		
		If outputUnit = "foot" Then
			convertedValue = baseValue * 3.280839895
		End If
		
		If outputUnit = "yard" Then
			convertedValue = baseValue * 1.093613298338#
		End If
		
		If outputUnit = "mile" Then
			convertedValue = baseValue / 1609.344
		End If
		
		
		
		If outputUnit = "nautical mile" Then
			convertedValue = baseValue / 1852
		End If
	End Sub
	
	''' <summary>
	''' Same shape as ConvertLength. Return gives the same result as assigning to the function name.
	''' </summary>
	Function ConvertTime(ByVal FnInput As Object, ByVal FnOutput As Object, ByVal FnOriginal As Object) As Object
		'This function contains the formulae that calculates all the Time conversions.
		'INPUTS: 3 Strings, the first are the text values of the input and output unit wanted, the last is a value to assign the original number to convert.
		'OUTPUTS: Any conversion units.
		inputUnit = FnInput
		outputUnit = FnOutput
		originalValue = FnOriginal
		ToSeconds()
        FromSeconds()
        Return convertedValue
	End Function
	
	Private Sub ToSeconds()
		
		
		If inputUnit = "milliseconds" Then
			baseValue = originalValue / 1000
		End If
		If inputUnit = "seconds" Then
			baseValue = originalValue
		End If
		If inputUnit = "minutes" Then
			baseValue = originalValue * 60
		End If
		If inputUnit = "hours" Then
			baseValue = originalValue * 3600
		End If
		If inputUnit = "days" Then
			baseValue = originalValue * 86400
		End If
		If inputUnit = "weeks" Then
			' A week is 7 × 86400 s.
			baseValue = originalValue * 604800
		End If
		If inputUnit = "years" Then
			' A year is fixed at 365 days, 365 × 86400 = 31536000 s, so leap days are not counted.
			baseValue = originalValue * 31536000
		End If
	End Sub
	
	
	Private Sub FromSeconds()
		
		If outputUnit = "milliseconds" Then
			convertedValue = baseValue * 1000
		End If
		If outputUnit = "seconds" Then
			convertedValue = baseValue
		End If
		If outputUnit = "minutes" Then
			convertedValue = baseValue / 60
		End If
		If outputUnit = "hours" Then
			convertedValue = baseValue / 3600
		End If
		If outputUnit = "days" Then
			convertedValue = baseValue / 86400
		End If
		If outputUnit = "weeks" Then
			convertedValue = baseValue / 604800
		End If
		If outputUnit = "years" Then
			convertedValue = baseValue / 31536000
		End If
	End Sub
	
	Function ConvertTemperature(ByVal FnInput As Object, ByVal FnOutput As Object, ByVal FnOriginal As Object) As Object
		'This function contains the formulae that calculates all the Temperature conversions.
		'INPUTS: 3 Strings, the first are the text values of the input and output unit wanted, the last is a value to assign the original number to convert.
		'OUTPUTS: Any conversion units.
		inputUnit = FnInput
		outputUnit = FnOutput
		originalValue = FnOriginal
		ToKelvin()
		FromKelvin()
		ConvertTemperature = convertedValue
	End Function
	
	''' <summary>
	''' Temperature scales have offsets, so one ratio cannot convert them. Kelvin is the absolute
	''' base, and each branch applies a shift and a scale.
	''' </summary>
	Private Sub ToKelvin()
		
		' These names contain runs of spaces, so a branch fires only if the passed text has the
		' same spacing.
		If inputUnit = "kelvin (K)" Then
			baseValue = originalValue
		End If
		If inputUnit = "celsius       (°C)" Then
			baseValue = originalValue + 273.15
		End If
		If inputUnit = "fahrenheit  (°F)" Then
			' For example, 32°F gives (32 + 459.67) / 1.8 = 273.15 K.
			baseValue = (originalValue + 459.67) / 1.8
		End If
		If inputUnit = "rankine      (°R)" Then
			baseValue = originalValue / 1.8
		End If
		If inputUnit = "newton      (°N)" Then
			' The Newton scale has 33°N per 100°C and the same zero as Celsius, so 33°N gives 100
			' + 273.15 = 373.15 K.
			baseValue = originalValue * 100 / 33 + 273.15
		End If
	End Sub
	
	
	Private Sub FromKelvin()
		
		If outputUnit = "kelvin (K)" Then
			convertedValue = baseValue
		End If
		If outputUnit = "celsius       (°C)" Then
			convertedValue = baseValue - 273.15
		End If
		If outputUnit = "fahrenheit  (°F)" Then
			' For example, 373.15 K gives 373.15 × 1.8 − 459.67 = 212°F, so 100°C reaches 212°F
			' through the base.
			convertedValue = baseValue * 1.8 - 459.67
		End If
		If outputUnit = "rankine      (°R)" Then
			convertedValue = baseValue * 1.8
		End If
		If outputUnit = "newton      (°N)" Then
			convertedValue = (baseValue - 273.15) * 33 / 100
		End If
	End Sub
	
	Function ConvertPressure(ByVal FnInput As Object, ByVal FnOutput As Object, ByVal FnOriginal As Object) As Object
		'This function contains the formulae that calculates all the Pressure and Stress conversions.
		'INPUTS: 3 Strings, the first are the text values of the input and output unit wanted, the last is a value to assign the original number to convert.
		'OUTPUTS: Any conversion units.
		inputUnit = FnInput
		outputUnit = FnOutput
		originalValue = FnOriginal
		ToPascals()
		FromPascals()
		ConvertPressure = convertedValue
	End Function
	
	Private Sub ToPascals()
		
		If inputUnit = "pascal" Then
			baseValue = originalValue
		End If
		If inputUnit = "megapascal" Then
			baseValue = originalValue * 1000000
		End If
		If inputUnit = "torr" Then
			' 133.3224 Pa per torr, close to 101325 / 760.
			baseValue = originalValue * 133.3224
		End If
		If inputUnit = "millibar" Then
			baseValue = originalValue * 100
		End If
		If inputUnit = "bar" Then
			baseValue = originalValue * 100000
		End If
		If inputUnit = "atmosphere" Then
			baseValue = originalValue * 101325
		End If
		If inputUnit = "PSI" Then
			baseValue = originalValue * 6894.757
		End If
	End Sub
	
	
	Private Sub FromPascals()
		
		If outputUnit = "pascal" Then
			convertedValue = baseValue
		End If
		If outputUnit = "megapascal" Then
			convertedValue = baseValue / 1000000
		End If
		If outputUnit = "torr" Then
			convertedValue = baseValue / 133.3224
		End If
		If outputUnit = "millibar" Then
			convertedValue = baseValue / 100
		End If
		If outputUnit = "bar" Then
			convertedValue = baseValue / 100000
		End If
		If outputUnit = "atmosphere" Then
			convertedValue = baseValue / 101325
		End If
		If outputUnit = "PSI" Then
			convertedValue = baseValue / 6894.757
		End If
	End Sub
	
	Function ConvertVolume(ByVal FnInput As Object, ByVal FnOutput As Object, ByVal FnOriginal As Object) As Object
		'This function contains the formulae that calculates all the Volume conversions.
		'INPUTS: 3 Strings, the first are the text values of the input and output unit wanted, the last is a value to assign the original number to convert.
		'OUTPUTS: Any conversion units.
		inputUnit = FnInput
		outputUnit = FnOutput
		originalValue = FnOriginal
		ToLitres()
		FromLitres()
		ConvertVolume = convertedValue
	End Function
	
	''' <summary>
	''' The base here is the litre, not the cubic metre. For example, 1 cubic centimetre = 0.001 L =
	''' 1 mL.
	''' </summary>
	Private Sub ToLitres()
		
		If inputUnit = "cubic metre" Then
			baseValue = originalValue * 1000
		End If
		If inputUnit = "cubic centimetre" Then
			baseValue = originalValue / 1000
		End If
		If inputUnit = "cubic millimetre" Then
			baseValue = originalValue / 1000000
		End If
		If inputUnit = "cubic inch" Then
			baseValue = originalValue * 0.01638706
		End If
		If inputUnit = "cubic foot" Then
			baseValue = originalValue * 28.31685
		End If
		If inputUnit = "cubic yard" Then
			baseValue = originalValue * 764.5549
		End If
		If inputUnit = "litre" Then
			baseValue = originalValue
		End If
		If inputUnit = "pint" Then
			baseValue = originalValue * 0.568261
		End If
		If inputUnit = "pint (US)" Then
			baseValue = originalValue * 0.4731765
		End If
		If inputUnit = "gallon" Then
			baseValue = originalValue * 4.546092
		End If
		If inputUnit = "gallon (US)" Then
			baseValue = originalValue * 3.785412
		End If
		
		
		' Spoons and cup use fixed metric sizes: 5 mL, 15 mL and 250 mL.
		If inputUnit = "teaspoon" Then
			baseValue = originalValue * 0.005
		End If
		If inputUnit = "tablespoon" Then
			baseValue = originalValue * 0.015
		End If
		If inputUnit = "cup" Then
			baseValue = originalValue * 0.25
		End If
	End Sub
	
	
	Private Sub FromLitres()
		
		If outputUnit = "cubic metre" Then
			convertedValue = baseValue / 1000
		End If
		If outputUnit = "cubic centimetre" Then
			convertedValue = baseValue * 1000
		End If
		If outputUnit = "cubic millimetre" Then
			convertedValue = baseValue * 1000000
		End If
		If outputUnit = "cubic inch" Then
			convertedValue = baseValue / 0.01638706
		End If
		If outputUnit = "cubic foot" Then
			convertedValue = baseValue / 28.31685
		End If
		If outputUnit = "cubic yard" Then
			convertedValue = baseValue / 764.5549
		End If
		If outputUnit = "litre" Then
			convertedValue = baseValue
		End If
		If outputUnit = "pint" Then
			convertedValue = baseValue / 0.568261
		End If
		If outputUnit = "pint (US)" Then
			convertedValue = baseValue / 0.4731765
		End If
		If outputUnit = "gallon" Then
			convertedValue = baseValue / 4.546092
		End If
		If outputUnit = "gallon (US)" Then
			convertedValue = baseValue / 3.785412
		End If
		
		
		If outputUnit = "teaspoon" Then
			convertedValue = baseValue / 0.005
		End If
		If outputUnit = "tablespoon" Then
			convertedValue = baseValue / 0.015
		End If
		If outputUnit = "cup" Then
			convertedValue = baseValue / 0.25
		End If
	End Sub
	
	Function ConvertMass(ByVal FnInput As Object, ByVal FnOutput As Object, ByVal FnOriginal As Object) As Object
		'This function contains the formulae that calculates all the Mass conversions.
		'INPUTS: 3 Strings, the first are the text values of the input and output unit wanted, the last is a value to assign the original number to convert.
		'OUTPUTS: Any conversion units.
		inputUnit = FnInput
		outputUnit = FnOutput
		originalValue = FnOriginal
		ToKilograms()
		FromKilograms()
		ConvertMass = convertedValue
	End Function
	
	Private Sub ToKilograms()
		
		If inputUnit = "kilogram" Then
			baseValue = originalValue
		End If
		If inputUnit = "gram" Then
			baseValue = originalValue * 0.001
		End If
		If inputUnit = "tonne" Then
			baseValue = originalValue * 1000
		End If
		If inputUnit = "ounce" Then
			baseValue = originalValue * 0.02834952
		End If
		If inputUnit = "pound" Then
			baseValue = originalValue * 0.4535924
		End If
		If inputUnit = "stone" Then
			baseValue = originalValue * 6.350293
		End If
		' The ton is 2000 × 0.4535924 ≈ 907.1847 kg. It is kept apart from the tonne of 1000 kg.
		If inputUnit = "ton" Then
			baseValue = originalValue * 907.1847
		End If
		If inputUnit = "unified mass unit" Then
			' Outputs in this unit divide by 1.66043E-27, so 1 kg gives about 6.02E26.
			baseValue = originalValue * 1.66043E-27
		End If
	End Sub
	
	
	Private Sub FromKilograms()
		
		If outputUnit = "kilogram" Then
			convertedValue = baseValue
		End If
		If outputUnit = "gram" Then
			convertedValue = baseValue / 0.001
		End If
		If outputUnit = "tonne" Then
			convertedValue = baseValue / 1000
		End If
		If outputUnit = "ounce" Then
			convertedValue = baseValue / 0.02834952
		End If
		If outputUnit = "pound" Then
			convertedValue = baseValue / 0.4535924
		End If
		If outputUnit = "stone" Then
			convertedValue = baseValue / 6.350293
		End If
		If outputUnit = "ton" Then
			convertedValue = baseValue / 907.1847
		End If
		If outputUnit = "unified mass unit" Then
			convertedValue = baseValue / 1.66043E-27
		End If
	End Sub
	
	Function ConvertDensity(ByVal FnInput As Object, ByVal FnOutput As Object, ByVal FnOriginal As Object) As Object
		'This function contains the formulae that calculates all the Density conversions.
		'INPUTS: 3 Strings, the first are the text values of the input and output unit wanted, the last is a value to assign the original number to convert.
		'OUTPUTS: Any conversion units.
		inputUnit = FnInput
		outputUnit = FnOutput
		originalValue = FnOriginal
		ToKgPerCubicMetre()
		FromKgPerCubicMetre()
		ConvertDensity = convertedValue
	End Function
	
	
	Private Sub ToKgPerCubicMetre()
		
		If inputUnit = "kg/m³" Then
			baseValue = originalValue
		End If
		If inputUnit = "kg/cm³" Then
			baseValue = originalValue * 1000000
		End If
		If inputUnit = "g/m³" Then
			baseValue = originalValue * 0.001
		End If
		If inputUnit = "g/cm³" Then
			baseValue = originalValue * 1000
		End If
		If inputUnit = "pound/foot³" Then
			baseValue = originalValue * 16.01846
		End If
		If inputUnit = "pound/inch³" Then
			' 27679.9 ≈ 16.01846 × 1728, the number of cubic inches in a cubic foot.
			baseValue = originalValue * 27679.9
		End If
		If inputUnit = "ton/yard³" Then
			baseValue = originalValue * 693.5925
		End If
	End Sub
	
	
	Private Sub FromKgPerCubicMetre()
		
		If outputUnit = "kg/m³" Then
			convertedValue = baseValue
		End If
		If outputUnit = "kg/cm³" Then
			convertedValue = baseValue / 1000000
		End If
		If outputUnit = "g/m³" Then
			convertedValue = baseValue / 0.001
		End If
		If outputUnit = "g/cm³" Then
			convertedValue = baseValue / 1000
		End If
		If outputUnit = "pound/foot³" Then
			convertedValue = baseValue / 16.01846
		End If
		If outputUnit = "pound/inch³" Then
			convertedValue = baseValue / 27679.9
		End If
		If outputUnit = "ton/yard³" Then
			convertedValue = baseValue / 693.5925
		End If
	End Sub
	
	Function ConvertEnergy(ByVal FnInput As Object, ByVal FnOutput As Object, ByVal FnOriginal As Object) As Object
		'This function contains the formulae that calculates all the Energy conversions.
		'INPUTS: 3 Strings, the first are the text values of the input and output unit wanted, the last is a value to assign the original number to convert.
		'OUTPUTS: Any conversion units.
		inputUnit = FnInput
		outputUnit = FnOutput
		originalValue = FnOriginal
		ToJoules()
		FromJoules()
		ConvertEnergy = convertedValue
	End Function
	
	
	Private Sub ToJoules()
		
		If inputUnit = "joule" Then
			baseValue = originalValue
		End If
		If inputUnit = "calorie" Then
			baseValue = originalValue * 4.1868
		End If
		If inputUnit = "BTU" Then
			baseValue = originalValue * 1055.056
		End If
		If inputUnit = "erg" Then
			baseValue = originalValue * 0.0000001
		End If
		If inputUnit = "electronvolt" Then
			baseValue = originalValue * 1.60217653E-19
		End If
		If inputUnit = "therm" Then
			' 105505600 = 100000 × 1055.056, one hundred thousand BTU.
			baseValue = originalValue * 105505600
		End If
		If inputUnit = "kilowatt-hour" Then
			baseValue = originalValue * 3600000
		End If
		If inputUnit = "ton of oil (TOE)" Then
			' 41868000000 = 1E10 × 4.1868, ten billion calories. The TNT factor below is 4.184E9
			' J.
			baseValue = originalValue * 41868000000.0#
		End If
		If inputUnit = "ton of TNT (tTNT)" Then
			baseValue = originalValue * 4184000000.0#
		End If
	End Sub
	
	
	Private Sub FromJoules()
		
		If outputUnit = "joule" Then
			convertedValue = baseValue
		End If
		If outputUnit = "calorie" Then
			convertedValue = baseValue / 4.1868
		End If
		If outputUnit = "BTU" Then
			convertedValue = baseValue / 1055.056
		End If
		If outputUnit = "erg" Then
			convertedValue = baseValue / 0.0000001
		End If
		If outputUnit = "electronvolt" Then
			' Double arithmetic does not throw here. Dividing by 1.60217653E-19 makes large joule
			' values grow fast, and anything beyond about 1.8E308 becomes Infinity.
			convertedValue = baseValue / 1.60217653E-19
		End If
		If outputUnit = "therm" Then
			convertedValue = baseValue / 105505600
		End If
		If outputUnit = "kilowatt-hour" Then
			convertedValue = baseValue / 3600000
		End If
		If outputUnit = "ton of oil (TOE)" Then
			convertedValue = baseValue / 41868000000.0#
		End If
		If outputUnit = "ton of TNT (tTNT)" Then
			convertedValue = baseValue / 4184000000.0#
		End If
	End Sub
	
	Function ConvertPower(ByVal FnInput As Object, ByVal FnOutput As Object, ByVal FnOriginal As Object) As Object
		'This function contains the formulae that calculates all the Power conversions.
		'INPUTS: 3 Strings, the first are the text values of the input and output unit wanted, the last is a value to assign the original number to convert.
		'OUTPUTS: Any conversion units.
		inputUnit = FnInput
		outputUnit = FnOutput
		originalValue = FnOriginal
		ToWatts()
		FromWatts()
		ConvertPower = convertedValue
	End Function
	
	Private Sub ToWatts()
		
		If inputUnit = "watt" Then
			baseValue = originalValue
		End If
		If inputUnit = "kilowatt" Then
			baseValue = originalValue * 1000
		End If
		If inputUnit = "megawatt" Then
			baseValue = originalValue * 1000000
		End If
		If inputUnit = "mechanical horsepower" Then
			baseValue = originalValue * 745.69987
		End If
		If inputUnit = "metric horsepower (PS)" Then
			' 735.49875 = 75 × 9.80665.
			baseValue = originalValue * 735.49875
		End If
		If inputUnit = "BTU per hour" Then
			' 0.29307111 ≈ 1055.056 / 3600, one BTU an hour.
			baseValue = originalValue * 0.29307111
		End If
		If inputUnit = "foot-pound per second" Then
			' One foot-pound is 1.35581795 J, the lbf·ft factor of the torque units.
			baseValue = originalValue * 1.35581795
		End If
	End Sub
	
	
	Private Sub FromWatts()
		
		If outputUnit = "watt" Then
			convertedValue = baseValue
		End If
		If outputUnit = "kilowatt" Then
			convertedValue = baseValue / 1000
		End If
		If outputUnit = "megawatt" Then
			convertedValue = baseValue / 1000000
		End If
		If outputUnit = "mechanical horsepower" Then
			convertedValue = baseValue / 745.69987
		End If
		If outputUnit = "metric horsepower (PS)" Then
			convertedValue = baseValue / 735.49875
		End If
		If outputUnit = "BTU per hour" Then
			convertedValue = baseValue / 0.29307111
		End If
		If outputUnit = "foot-pound per second" Then
			convertedValue = baseValue / 1.35581795
		End If
	End Sub
	
	
	Function ConvertForce(ByVal FnInput As Object, ByVal FnOutput As Object, ByVal FnOriginal As Object) As Object
		'This function contains the formulae that calculates all the Force conversions.
		'INPUTS: 3 Strings, the first are the text values of the input and output unit wanted, the last is a value to assign the original number to convert.
		'OUTPUTS: Any conversion units.
		inputUnit = FnInput
		outputUnit = FnOutput
		originalValue = FnOriginal
		ToNewtons()
		FromNewtons()
		ConvertForce = convertedValue
	End Function
	
	Private Sub ToNewtons()
		
		If inputUnit = "newton" Then
			baseValue = originalValue
		End If
		If inputUnit = "dyne" Then
			baseValue = originalValue * 0.00001
		End If
		If inputUnit = "pound force (lbf)" Then
			baseValue = originalValue * 4.448222
		End If
		If inputUnit = "poundal" Then
			' 0.138255 ≈ 0.4535924 × 0.3048, one pound of mass at one foot per second squared.
			baseValue = originalValue * 0.138255
		End If
		If inputUnit = "kilopond" Then
			' One kilopond is 9.80665 N, the same figure used for the kilopond metre in torque.
			baseValue = originalValue * 9.80665
		End If
	End Sub
	
	
	Private Sub FromNewtons()
		
		If outputUnit = "newton" Then
			convertedValue = baseValue
		End If
		If outputUnit = "dyne" Then
			convertedValue = baseValue / 0.00001
		End If
		If outputUnit = "pound force (lbf)" Then
			convertedValue = baseValue / 4.448222
		End If
		If outputUnit = "poundal" Then
			convertedValue = baseValue / 0.138255
		End If
		If outputUnit = "kilopond" Then
			convertedValue = baseValue / 9.80665
		End If
	End Sub
	
	Function ConvertTorque(ByVal FnInput As Object, ByVal FnOutput As Object, ByVal FnOriginal As Object) As Object
		'This function contains the formulae that calculates all the Torque conversions.
		'INPUTS: 3 Strings, the first are the text values of the input and output unit wanted, the last is a value to assign the original number to convert.
		'OUTPUTS: Any conversion units.
		inputUnit = FnInput
		outputUnit = FnOutput
		originalValue = FnOriginal
		ToNewtonMetres()
		FromNewtonMetres()
		ConvertTorque = convertedValue
	End Function
	
	Private Sub ToNewtonMetres()
		
		If inputUnit = "newton metre (N·m)" Then
			baseValue = originalValue
		End If
		
		
		If inputUnit = "pound-force foot (lbf·ft)" Then
			' 1.35581795 ≈ 4.448222 × 0.3048. The lbf·in factor below is this divided by 12.
			baseValue = originalValue * 1.35581795
		End If
		If inputUnit = "dyne centimetre (dyn·cm)" Then
			' 1E-5 N × 0.01 m = 1E-7 N·m.
			baseValue = originalValue * 0.0000001
		End If
		If inputUnit = "kilopond metre (kpm)" Then
			baseValue = originalValue * 9.80665
		End If
		If inputUnit = "pound-force inch (lbf·in)" Then
			baseValue = originalValue * 0.11298483
		End If
	End Sub
	
	Private Sub FromNewtonMetres()
		
		If outputUnit = "newton metre (N·m)" Then
			convertedValue = baseValue
		End If
		
		
		If outputUnit = "pound-force foot (lbf·ft)" Then
			convertedValue = baseValue / 1.35581795
		End If
		If outputUnit = "dyne centimetre (dyn·cm)" Then
			convertedValue = baseValue / 0.0000001
		End If
		If outputUnit = "kilopond metre (kpm)" Then
			convertedValue = baseValue / 9.80665
		End If
		If outputUnit = "pound-force inch (lbf·in)" Then
			convertedValue = baseValue / 0.11298483
		End If
	End Sub
	
	Function ConvertVelocity(ByVal FnInput As Object, ByVal FnOutput As Object, ByVal FnOriginal As Object) As Object
		'This function contains the formulae that calculates all the Velocity conversions.
		'INPUTS: 3 Strings, the first are the text values of the input and output unit wanted, the last is a value to assign the original number to convert.
		'OUTPUTS: Any conversion units.
		inputUnit = FnInput
		outputUnit = FnOutput
		originalValue = FnOriginal
		ToMetresPerSecond()
		FromMetresPerSecond()
		ConvertVelocity = convertedValue
	End Function
	
	Private Sub ToMetresPerSecond()
		
		If inputUnit = "metre per second (m/s)" Then
			baseValue = originalValue
		End If
		If inputUnit = "kilometre per hour (km/h)" Then
			' 0.2777777778 is 1/3.6, that is 1000 m over 3600 s. It is rounded, so km/h round
			' trips can differ in the last digits.
			baseValue = originalValue * 0.2777777778
		End If
		If inputUnit = "mile per hour (mph)" Then
			baseValue = originalValue * 0.44704
		End If
		If inputUnit = "Mach" Then
			' Mach 1 is fixed at 331.46 m/s and does not change with temperature or altitude.
			baseValue = originalValue * 331.46
		End If
		If inputUnit = "knot" Then
			' 0.5144444 ≈ 1852 / 3600, one nautical mile per hour.
			baseValue = originalValue * 0.5144444
		End If
	End Sub
	
	
	Private Sub FromMetresPerSecond()
		
		If outputUnit = "metre per second (m/s)" Then
			convertedValue = baseValue
		End If
		If outputUnit = "kilometre per hour (km/h)" Then
			convertedValue = baseValue / 0.2777777778
		End If
		If outputUnit = "mile per hour (mph)" Then
			convertedValue = baseValue / 0.44704
		End If
		If outputUnit = "Mach" Then
			convertedValue = baseValue / 331.46
		End If
		If outputUnit = "knot" Then
			convertedValue = baseValue / 0.5144444
		End If
	End Sub
	
	Function ConvertAcceleration(ByVal FnInput As Object, ByVal FnOutput As Object, ByVal FnOriginal As Object) As Object
		'This function contains the formulae that calculates all the Acceleration conversions.
		'INPUTS: 3 Strings, the first are the text values of the input and output unit wanted, the last is a value to assign the original number to convert.
		'OUTPUTS: Any conversion units.
		inputUnit = FnInput
		outputUnit = FnOutput
		originalValue = FnOriginal
		ToMetresPerSecondSquared()
		FromMetresPerSecondSquared()
		ConvertAcceleration = convertedValue
	End Function
	
	Private Sub ToMetresPerSecondSquared()
		
		If inputUnit = "metre per second squared" Then
			baseValue = originalValue
		End If
		If inputUnit = "kilometre per hour per second" Then
			' These reuse the velocity factors. The per-second part is the same on both sides, so
			' only the speed part is converted.
			baseValue = originalValue * 0.2777777778
		End If
		If inputUnit = "mile per hour per second" Then
			baseValue = originalValue * 0.44704
		End If
		If inputUnit = "foot per second squared" Then
			baseValue = originalValue * 0.3048
		End If
	End Sub
	
	
	Private Sub FromMetresPerSecondSquared()
		
		If outputUnit = "metre per second squared" Then
			convertedValue = baseValue
		End If
		If outputUnit = "kilometre per hour per second" Then
			convertedValue = baseValue / 0.2777777778
		End If
		If outputUnit = "mile per hour per second" Then
			convertedValue = baseValue / 0.44704
		End If
		If outputUnit = "foot per second squared" Then
			convertedValue = baseValue / 0.3048
		End If
	End Sub
	
	Function ConvertArea(ByVal FnInput As Object, ByVal FnOutput As Object, ByVal FnOriginal As Object) As Object
		'This function contains the formulae that calculates all the Area conversions.
		'INPUTS: 3 Strings, the first are the text values of the input and output unit wanted, the last is a value to assign the original number to convert.
		'OUTPUTS: Any conversion units.
		inputUnit = FnInput
		outputUnit = FnOutput
		originalValue = FnOriginal
		ToSquareMetres()
		FromSquareMetres()
		ConvertArea = convertedValue
	End Function
	
	Private Sub ToSquareMetres()
		
		If inputUnit = "square metre" Then
			baseValue = originalValue
		End If
		If inputUnit = "square millimetre" Then
			baseValue = originalValue * 0.000001
		End If
		If inputUnit = "square kilometre" Then
			baseValue = originalValue * 1000000
		End If
		If inputUnit = "square inch" Then
			baseValue = originalValue * 0.00064516
		End If
		If inputUnit = "square foot" Then
			' Area factors are squared length factors: 0.0254² = 0.00064516, 0.3048² = 0.09290304
			' and 0.9144² = 0.83612736.
			baseValue = originalValue * 0.09290304
		End If
		If inputUnit = "square yard" Then
			baseValue = originalValue * 0.83612736
		End If
		If inputUnit = "square mile" Then
			' 1609.344² ≈ 2589988.11.
			baseValue = originalValue * 2589988.11
		End If
		If inputUnit = "hectare" Then
			baseValue = originalValue * 10000
		End If
		If inputUnit = "acre" Then
			baseValue = originalValue * 4046.856422
		End If
	End Sub
	
	
	Private Sub FromSquareMetres()
		
		If outputUnit = "square metre" Then
			convertedValue = baseValue
		End If
		If outputUnit = "square millimetre" Then
			convertedValue = baseValue / 0.000001
		End If
		If outputUnit = "square kilometre" Then
			convertedValue = baseValue / 1000000
		End If
		If outputUnit = "square inch" Then
			convertedValue = baseValue / 0.00064516
		End If
		If outputUnit = "square foot" Then
			convertedValue = baseValue / 0.09290304
		End If
		If outputUnit = "square yard" Then
			convertedValue = baseValue / 0.83612736
		End If
		If outputUnit = "square mile" Then
			convertedValue = baseValue / 2589988.11
		End If
		If outputUnit = "hectare" Then
			convertedValue = baseValue / 10000
		End If
		If outputUnit = "acre" Then
			convertedValue = baseValue / 4046.856422
		End If
	End Sub
End Module
