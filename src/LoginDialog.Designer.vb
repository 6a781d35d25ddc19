<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoginDialog
	Inherits System.Windows.Forms.Form

	Friend WithEvents EquationLabel As System.Windows.Forms.Label
	Friend WithEvents ALabel As System.Windows.Forms.Label
	Friend WithEvents ABox As System.Windows.Forms.TextBox
	Friend WithEvents BLabel As System.Windows.Forms.Label
	Friend WithEvents BBox As System.Windows.Forms.TextBox
	Friend WithEvents CLabel As System.Windows.Forms.Label
	Friend WithEvents CBox As System.Windows.Forms.TextBox
	Friend WithEvents SolveButton As System.Windows.Forms.Button
	Friend WithEvents MenuButton As System.Windows.Forms.Button
	Friend WithEvents Root1Label As System.Windows.Forms.Label
	Friend WithEvents Root2Label As System.Windows.Forms.Label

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
		Me.EquationLabel = New System.Windows.Forms.Label()
		Me.ALabel = New System.Windows.Forms.Label()
		Me.ABox = New System.Windows.Forms.TextBox()
		Me.BLabel = New System.Windows.Forms.Label()
		Me.BBox = New System.Windows.Forms.TextBox()
		Me.CLabel = New System.Windows.Forms.Label()
		Me.CBox = New System.Windows.Forms.TextBox()
		Me.SolveButton = New System.Windows.Forms.Button()
		Me.MenuButton = New System.Windows.Forms.Button()
		Me.Root1Label = New System.Windows.Forms.Label()
		Me.Root2Label = New System.Windows.Forms.Label()
		Me.SuspendLayout()
		'
		'EquationLabel
		'
		Me.EquationLabel.Font = New System.Drawing.Font("Verdana", 11.5!, System.Drawing.FontStyle.Bold)
		Me.EquationLabel.Location = New System.Drawing.Point(16, 12)
		Me.EquationLabel.Name = "EquationLabel"
		Me.EquationLabel.Size = New System.Drawing.Size(368, 24)
		Me.EquationLabel.Text = "ax² + bx + c = 0"
		Me.EquationLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'ALabel
		'
		Me.ALabel.Location = New System.Drawing.Point(16, 52)
		Me.ALabel.Name = "ALabel"
		Me.ALabel.Size = New System.Drawing.Size(24, 20)
		Me.ALabel.Text = "a"
		'
		'ABox
		'
		Me.ABox.Location = New System.Drawing.Point(40, 48)
		Me.ABox.Name = "ABox"
		Me.ABox.Size = New System.Drawing.Size(88, 22)
		Me.ABox.TabIndex = 0
		Me.ABox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'BLabel
		'
		Me.BLabel.Location = New System.Drawing.Point(144, 52)
		Me.BLabel.Name = "BLabel"
		Me.BLabel.Size = New System.Drawing.Size(24, 20)
		Me.BLabel.Text = "b"
		'
		'BBox
		'
		Me.BBox.Location = New System.Drawing.Point(168, 48)
		Me.BBox.Name = "BBox"
		Me.BBox.Size = New System.Drawing.Size(88, 22)
		Me.BBox.TabIndex = 1
		Me.BBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'CLabel
		'
		Me.CLabel.Location = New System.Drawing.Point(272, 52)
		Me.CLabel.Name = "CLabel"
		Me.CLabel.Size = New System.Drawing.Size(24, 20)
		Me.CLabel.Text = "c"
		'
		'CBox
		'
		Me.CBox.Location = New System.Drawing.Point(296, 48)
		Me.CBox.Name = "CBox"
		Me.CBox.Size = New System.Drawing.Size(88, 22)
		Me.CBox.TabIndex = 2
		Me.CBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'SolveButton
		'
		Me.SolveButton.BackColor = System.Drawing.Color.LightSteelBlue
		Me.SolveButton.Location = New System.Drawing.Point(40, 88)
		Me.SolveButton.Name = "SolveBtn"
		Me.SolveButton.Size = New System.Drawing.Size(168, 32)
		Me.SolveButton.TabIndex = 3
		Me.SolveButton.Text = "Solve"
		'
		'MenuButton
		'
		Me.MenuButton.BackColor = System.Drawing.Color.LightSteelBlue
		Me.MenuButton.Location = New System.Drawing.Point(216, 88)
		Me.MenuButton.Name = "MenuBtn"
		Me.MenuButton.Size = New System.Drawing.Size(168, 32)
		Me.MenuButton.TabIndex = 4
		Me.MenuButton.Text = "Menu"
		'
		'Root1Label
		'
		Me.Root1Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(250, Byte), Integer))
		Me.Root1Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Root1Label.Font = New System.Drawing.Font("Arial", 12.0!)
		Me.Root1Label.Location = New System.Drawing.Point(16, 136)
		Me.Root1Label.Name = "Root1Label"
		Me.Root1Label.Size = New System.Drawing.Size(368, 25)
		'
		'Root2Label
		'
		Me.Root2Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(250, Byte), Integer))
		Me.Root2Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Root2Label.Font = New System.Drawing.Font("Arial", 12.0!)
		Me.Root2Label.Location = New System.Drawing.Point(16, 168)
		Me.Root2Label.Name = "Root2Label"
		Me.Root2Label.Size = New System.Drawing.Size(368, 25)
		'
		'LoginDialog
		'
		Me.AutoScale = False
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(402, 210)
		Me.Controls.Add(Me.EquationLabel)
		Me.Controls.Add(Me.ALabel)
		Me.Controls.Add(Me.ABox)
		Me.Controls.Add(Me.BLabel)
		Me.Controls.Add(Me.BBox)
		Me.Controls.Add(Me.CLabel)
		Me.Controls.Add(Me.CBox)
		Me.Controls.Add(Me.SolveButton)
		Me.Controls.Add(Me.MenuButton)
		Me.Controls.Add(Me.Root1Label)
		Me.Controls.Add(Me.Root2Label)
		Me.Font = New System.Drawing.Font("Verdana", 9.75!)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(100, 100)
		Me.MaximizeBox = False
		Me.Name = "LoginDialog"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Quadratic Equation Solver"
		Me.ResumeLayout(False)

	End Sub

End Class
