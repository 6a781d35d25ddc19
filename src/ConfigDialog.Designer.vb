<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfigDialog
	Inherits System.Windows.Forms.Form

	Friend WithEvents QuantityLabel As System.Windows.Forms.Label
	Friend WithEvents QuantityList As System.Windows.Forms.ComboBox
	Friend WithEvents FromLabel As System.Windows.Forms.Label
	Friend WithEvents FromList As System.Windows.Forms.ComboBox
	Friend WithEvents ToLabel As System.Windows.Forms.Label
	Friend WithEvents ToList As System.Windows.Forms.ComboBox
	Friend WithEvents ValueLabel As System.Windows.Forms.Label
	Friend WithEvents ValueBox As System.Windows.Forms.TextBox
	Friend WithEvents ResultCaptionLabel As System.Windows.Forms.Label
	Friend WithEvents ResultLabel As System.Windows.Forms.Label
	Friend WithEvents ConvertButton As System.Windows.Forms.Button
	Friend WithEvents MenuButton As System.Windows.Forms.Button

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	Private components As System.ComponentModel.IContainer
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.QuantityLabel = New System.Windows.Forms.Label()
		Me.QuantityList = New System.Windows.Forms.ComboBox()
		Me.FromLabel = New System.Windows.Forms.Label()
		Me.FromList = New System.Windows.Forms.ComboBox()
		Me.ToLabel = New System.Windows.Forms.Label()
		Me.ToList = New System.Windows.Forms.ComboBox()
		Me.ValueLabel = New System.Windows.Forms.Label()
		Me.ValueBox = New System.Windows.Forms.TextBox()
		Me.ResultCaptionLabel = New System.Windows.Forms.Label()
		Me.ResultLabel = New System.Windows.Forms.Label()
		Me.ConvertButton = New System.Windows.Forms.Button()
		Me.MenuButton = New System.Windows.Forms.Button()
		Me.SuspendLayout()
		'
		'QuantityLabel
		'
		Me.QuantityLabel.Location = New System.Drawing.Point(16, 20)
		Me.QuantityLabel.Name = "QuantityLabel"
		Me.QuantityLabel.Size = New System.Drawing.Size(80, 20)
		Me.QuantityLabel.Text = "Quantity"
		'
		'QuantityList
		'
		Me.QuantityList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.QuantityList.Items.AddRange(New Object() {"Length", "Time", "Temperature", "Pressure", "Volume", "Mass", "Density", "Energy", "Power", "Force", "Torque", "Velocity", "Acceleration", "Area"})
		Me.QuantityList.Location = New System.Drawing.Point(104, 16)
		Me.QuantityList.MaxDropDownItems = 14
		Me.QuantityList.Name = "QuantityList"
		Me.QuantityList.Size = New System.Drawing.Size(280, 22)
		Me.QuantityList.TabIndex = 0
		'
		'FromLabel
		'
		Me.FromLabel.Location = New System.Drawing.Point(16, 56)
		Me.FromLabel.Name = "FromLabel"
		Me.FromLabel.Size = New System.Drawing.Size(80, 20)
		Me.FromLabel.Text = "From"
		'
		'FromList
		'
		Me.FromList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.FromList.Location = New System.Drawing.Point(104, 52)
		Me.FromList.MaxDropDownItems = 14
		Me.FromList.Name = "FromList"
		Me.FromList.Size = New System.Drawing.Size(280, 22)
		Me.FromList.TabIndex = 1
		'
		'ToLabel
		'
		Me.ToLabel.Location = New System.Drawing.Point(16, 92)
		Me.ToLabel.Name = "ToLabel"
		Me.ToLabel.Size = New System.Drawing.Size(80, 20)
		Me.ToLabel.Text = "To"
		'
		'ToList
		'
		Me.ToList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ToList.Location = New System.Drawing.Point(104, 88)
		Me.ToList.MaxDropDownItems = 14
		Me.ToList.Name = "ToList"
		Me.ToList.Size = New System.Drawing.Size(280, 22)
		Me.ToList.TabIndex = 2
		'
		'ValueLabel
		'
		Me.ValueLabel.Location = New System.Drawing.Point(16, 128)
		Me.ValueLabel.Name = "ValueLabel"
		Me.ValueLabel.Size = New System.Drawing.Size(80, 20)
		Me.ValueLabel.Text = "Value"
		'
		'ValueBox
		'
		Me.ValueBox.Location = New System.Drawing.Point(104, 124)
		Me.ValueBox.Name = "ValueBox"
		Me.ValueBox.Size = New System.Drawing.Size(280, 22)
		Me.ValueBox.TabIndex = 3
		'
		'ConvertButton
		'
		Me.ConvertButton.BackColor = System.Drawing.Color.LightSteelBlue
		Me.ConvertButton.Location = New System.Drawing.Point(104, 160)
		Me.ConvertButton.Name = "ConvertBtn"
		Me.ConvertButton.Size = New System.Drawing.Size(130, 32)
		Me.ConvertButton.TabIndex = 4
		Me.ConvertButton.Text = "Convert"
		'
		'MenuButton
		'
		Me.MenuButton.BackColor = System.Drawing.Color.LightSteelBlue
		Me.MenuButton.Location = New System.Drawing.Point(254, 160)
		Me.MenuButton.Name = "MenuBtn"
		Me.MenuButton.Size = New System.Drawing.Size(130, 32)
		Me.MenuButton.TabIndex = 5
		Me.MenuButton.Text = "Menu"
		'
		'ResultCaptionLabel
		'
		Me.ResultCaptionLabel.Location = New System.Drawing.Point(16, 212)
		Me.ResultCaptionLabel.Name = "ResultCaptionLabel"
		Me.ResultCaptionLabel.Size = New System.Drawing.Size(80, 20)
		Me.ResultCaptionLabel.Text = "Result"
		'
		'ResultLabel
		'
		Me.ResultLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(250, Byte), Integer))
		Me.ResultLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ResultLabel.Font = New System.Drawing.Font("Arial", 12.0!)
		Me.ResultLabel.Location = New System.Drawing.Point(104, 208)
		Me.ResultLabel.Name = "ResultLabel"
		Me.ResultLabel.Size = New System.Drawing.Size(280, 25)
		'
		'ConfigDialog
		'
		Me.AutoScale = False
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(402, 250)
		Me.Controls.Add(Me.QuantityLabel)
		Me.Controls.Add(Me.QuantityList)
		Me.Controls.Add(Me.FromLabel)
		Me.Controls.Add(Me.FromList)
		Me.Controls.Add(Me.ToLabel)
		Me.Controls.Add(Me.ToList)
		Me.Controls.Add(Me.ValueLabel)
		Me.Controls.Add(Me.ValueBox)
		Me.Controls.Add(Me.ConvertButton)
		Me.Controls.Add(Me.MenuButton)
		Me.Controls.Add(Me.ResultCaptionLabel)
		Me.Controls.Add(Me.ResultLabel)
		Me.Font = New System.Drawing.Font("Verdana", 9.75!)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(100, 100)
		Me.MaximizeBox = False
		Me.Name = "ConfigDialog"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Unit Converter"
		Me.ResumeLayout(False)

	End Sub

End Class
