<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HelpDialog
	Inherits System.Windows.Forms.Form

	Friend WithEvents TwoUnknownsOption As System.Windows.Forms.RadioButton
	Friend WithEvents ThreeUnknownsOption As System.Windows.Forms.RadioButton
	Friend WithEvents XHeaderLabel As System.Windows.Forms.Label
	Friend WithEvents YHeaderLabel As System.Windows.Forms.Label
	Friend WithEvents ZHeaderLabel As System.Windows.Forms.Label
	Friend WithEvents ConstantHeaderLabel As System.Windows.Forms.Label
	Friend WithEvents X1Box As System.Windows.Forms.TextBox
	Friend WithEvents Y1Box As System.Windows.Forms.TextBox
	Friend WithEvents Z1Box As System.Windows.Forms.TextBox
	Friend WithEvents C1Box As System.Windows.Forms.TextBox
	Friend WithEvents X2Box As System.Windows.Forms.TextBox
	Friend WithEvents Y2Box As System.Windows.Forms.TextBox
	Friend WithEvents Z2Box As System.Windows.Forms.TextBox
	Friend WithEvents C2Box As System.Windows.Forms.TextBox
	Friend WithEvents X3Box As System.Windows.Forms.TextBox
	Friend WithEvents Y3Box As System.Windows.Forms.TextBox
	Friend WithEvents Z3Box As System.Windows.Forms.TextBox
	Friend WithEvents C3Box As System.Windows.Forms.TextBox
	Friend WithEvents SolveButton As System.Windows.Forms.Button
	Friend WithEvents MenuButton As System.Windows.Forms.Button
	Friend WithEvents ResultLabel As System.Windows.Forms.Label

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
		Me.TwoUnknownsOption = New System.Windows.Forms.RadioButton()
		Me.ThreeUnknownsOption = New System.Windows.Forms.RadioButton()
		Me.XHeaderLabel = New System.Windows.Forms.Label()
		Me.YHeaderLabel = New System.Windows.Forms.Label()
		Me.ZHeaderLabel = New System.Windows.Forms.Label()
		Me.ConstantHeaderLabel = New System.Windows.Forms.Label()
		Me.X1Box = New System.Windows.Forms.TextBox()
		Me.Y1Box = New System.Windows.Forms.TextBox()
		Me.Z1Box = New System.Windows.Forms.TextBox()
		Me.C1Box = New System.Windows.Forms.TextBox()
		Me.X2Box = New System.Windows.Forms.TextBox()
		Me.Y2Box = New System.Windows.Forms.TextBox()
		Me.Z2Box = New System.Windows.Forms.TextBox()
		Me.C2Box = New System.Windows.Forms.TextBox()
		Me.X3Box = New System.Windows.Forms.TextBox()
		Me.Y3Box = New System.Windows.Forms.TextBox()
		Me.Z3Box = New System.Windows.Forms.TextBox()
		Me.C3Box = New System.Windows.Forms.TextBox()
		Me.SolveButton = New System.Windows.Forms.Button()
		Me.MenuButton = New System.Windows.Forms.Button()
		Me.ResultLabel = New System.Windows.Forms.Label()
		Me.SuspendLayout()
		'
		'TwoUnknownsOption
		'
		Me.TwoUnknownsOption.Checked = True
		Me.TwoUnknownsOption.Location = New System.Drawing.Point(16, 12)
		Me.TwoUnknownsOption.Name = "TwoUnknownsOption"
		Me.TwoUnknownsOption.Size = New System.Drawing.Size(190, 24)
		Me.TwoUnknownsOption.Text = "2 unknowns: x, y"
		'
		'ThreeUnknownsOption
		'
		Me.ThreeUnknownsOption.Location = New System.Drawing.Point(216, 12)
		Me.ThreeUnknownsOption.Name = "ThreeUnknownsOption"
		Me.ThreeUnknownsOption.Size = New System.Drawing.Size(190, 24)
		Me.ThreeUnknownsOption.Text = "3 unknowns: x, y, z"
		'
		'XHeaderLabel
		'
		Me.XHeaderLabel.Location = New System.Drawing.Point(40, 48)
		Me.XHeaderLabel.Name = "XHeaderLabel"
		Me.XHeaderLabel.Size = New System.Drawing.Size(80, 20)
		Me.XHeaderLabel.Text = "x"
		Me.XHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'YHeaderLabel
		'
		Me.YHeaderLabel.Location = New System.Drawing.Point(128, 48)
		Me.YHeaderLabel.Name = "YHeaderLabel"
		Me.YHeaderLabel.Size = New System.Drawing.Size(80, 20)
		Me.YHeaderLabel.Text = "y"
		Me.YHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'ZHeaderLabel
		'
		Me.ZHeaderLabel.Location = New System.Drawing.Point(216, 48)
		Me.ZHeaderLabel.Name = "ZHeaderLabel"
		Me.ZHeaderLabel.Size = New System.Drawing.Size(80, 20)
		Me.ZHeaderLabel.Text = "z"
		Me.ZHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'ConstantHeaderLabel
		'
		Me.ConstantHeaderLabel.Location = New System.Drawing.Point(304, 48)
		Me.ConstantHeaderLabel.Name = "ConstantHeaderLabel"
		Me.ConstantHeaderLabel.Size = New System.Drawing.Size(80, 20)
		Me.ConstantHeaderLabel.Text = "="
		Me.ConstantHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'X1Box
		'
		Me.X1Box.Location = New System.Drawing.Point(40, 72)
		Me.X1Box.Name = "X1Box"
		Me.X1Box.Size = New System.Drawing.Size(80, 22)
		Me.X1Box.TabIndex = 0
		Me.X1Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Y1Box
		'
		Me.Y1Box.Location = New System.Drawing.Point(128, 72)
		Me.Y1Box.Name = "Y1Box"
		Me.Y1Box.Size = New System.Drawing.Size(80, 22)
		Me.Y1Box.TabIndex = 1
		Me.Y1Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Z1Box
		'
		Me.Z1Box.Location = New System.Drawing.Point(216, 72)
		Me.Z1Box.Name = "Z1Box"
		Me.Z1Box.Size = New System.Drawing.Size(80, 22)
		Me.Z1Box.TabIndex = 2
		Me.Z1Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'C1Box
		'
		Me.C1Box.Location = New System.Drawing.Point(304, 72)
		Me.C1Box.Name = "C1Box"
		Me.C1Box.Size = New System.Drawing.Size(80, 22)
		Me.C1Box.TabIndex = 3
		Me.C1Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'X2Box
		'
		Me.X2Box.Location = New System.Drawing.Point(40, 104)
		Me.X2Box.Name = "X2Box"
		Me.X2Box.Size = New System.Drawing.Size(80, 22)
		Me.X2Box.TabIndex = 4
		Me.X2Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Y2Box
		'
		Me.Y2Box.Location = New System.Drawing.Point(128, 104)
		Me.Y2Box.Name = "Y2Box"
		Me.Y2Box.Size = New System.Drawing.Size(80, 22)
		Me.Y2Box.TabIndex = 5
		Me.Y2Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Z2Box
		'
		Me.Z2Box.Location = New System.Drawing.Point(216, 104)
		Me.Z2Box.Name = "Z2Box"
		Me.Z2Box.Size = New System.Drawing.Size(80, 22)
		Me.Z2Box.TabIndex = 6
		Me.Z2Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'C2Box
		'
		Me.C2Box.Location = New System.Drawing.Point(304, 104)
		Me.C2Box.Name = "C2Box"
		Me.C2Box.Size = New System.Drawing.Size(80, 22)
		Me.C2Box.TabIndex = 7
		Me.C2Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'X3Box
		'
		Me.X3Box.Location = New System.Drawing.Point(40, 136)
		Me.X3Box.Name = "X3Box"
		Me.X3Box.Size = New System.Drawing.Size(80, 22)
		Me.X3Box.TabIndex = 8
		Me.X3Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Y3Box
		'
		Me.Y3Box.Location = New System.Drawing.Point(128, 136)
		Me.Y3Box.Name = "Y3Box"
		Me.Y3Box.Size = New System.Drawing.Size(80, 22)
		Me.Y3Box.TabIndex = 9
		Me.Y3Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Z3Box
		'
		Me.Z3Box.Location = New System.Drawing.Point(216, 136)
		Me.Z3Box.Name = "Z3Box"
		Me.Z3Box.Size = New System.Drawing.Size(80, 22)
		Me.Z3Box.TabIndex = 10
		Me.Z3Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'C3Box
		'
		Me.C3Box.Location = New System.Drawing.Point(304, 136)
		Me.C3Box.Name = "C3Box"
		Me.C3Box.Size = New System.Drawing.Size(80, 22)
		Me.C3Box.TabIndex = 11
		Me.C3Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'SolveButton
		'
		Me.SolveButton.BackColor = System.Drawing.Color.LightSteelBlue
		Me.SolveButton.Location = New System.Drawing.Point(40, 176)
		Me.SolveButton.Name = "SolveBtn"
		Me.SolveButton.Size = New System.Drawing.Size(168, 32)
		Me.SolveButton.TabIndex = 12
		Me.SolveButton.Text = "Solve"
		'
		'MenuButton
		'
		Me.MenuButton.BackColor = System.Drawing.Color.LightSteelBlue
		Me.MenuButton.Location = New System.Drawing.Point(216, 176)
		Me.MenuButton.Name = "MenuBtn"
		Me.MenuButton.Size = New System.Drawing.Size(168, 32)
		Me.MenuButton.TabIndex = 13
		Me.MenuButton.Text = "Menu"
		'
		'ResultLabel
		'
		Me.ResultLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(250, Byte), Integer))
		Me.ResultLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ResultLabel.Font = New System.Drawing.Font("Arial", 12.0!)
		Me.ResultLabel.Location = New System.Drawing.Point(16, 224)
		Me.ResultLabel.Name = "ResultLabel"
		Me.ResultLabel.Size = New System.Drawing.Size(368, 25)
		'
		'HelpDialog
		'
		Me.AutoScale = False
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(402, 266)
		Me.Controls.Add(Me.TwoUnknownsOption)
		Me.Controls.Add(Me.ThreeUnknownsOption)
		Me.Controls.Add(Me.XHeaderLabel)
		Me.Controls.Add(Me.YHeaderLabel)
		Me.Controls.Add(Me.ZHeaderLabel)
		Me.Controls.Add(Me.ConstantHeaderLabel)
		Me.Controls.Add(Me.X1Box)
		Me.Controls.Add(Me.Y1Box)
		Me.Controls.Add(Me.Z1Box)
		Me.Controls.Add(Me.C1Box)
		Me.Controls.Add(Me.X2Box)
		Me.Controls.Add(Me.Y2Box)
		Me.Controls.Add(Me.Z2Box)
		Me.Controls.Add(Me.C2Box)
		Me.Controls.Add(Me.X3Box)
		Me.Controls.Add(Me.Y3Box)
		Me.Controls.Add(Me.Z3Box)
		Me.Controls.Add(Me.C3Box)
		Me.Controls.Add(Me.SolveButton)
		Me.Controls.Add(Me.MenuButton)
		Me.Controls.Add(Me.ResultLabel)
		Me.Font = New System.Drawing.Font("Verdana", 9.75!)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(100, 100)
		Me.MaximizeBox = False
		Me.Name = "HelpDialog"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Linear Equation Solver"
		Me.ResumeLayout(False)

	End Sub

End Class
