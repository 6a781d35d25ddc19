<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MenuForm
	Inherits System.Windows.Forms.Form

	Friend WithEvents ConvertButton As System.Windows.Forms.Button
	Public WithEvents QuadraticButton As System.Windows.Forms.Button
	Public WithEvents CalcButton As System.Windows.Forms.Button
	Friend WithEvents LinearButton As System.Windows.Forms.Button
	Friend WithEvents ExitButton As System.Windows.Forms.Button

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
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MenuForm))
		Me.QuadraticButton = New System.Windows.Forms.Button()
		Me.CalcButton = New System.Windows.Forms.Button()
		Me.LinearButton = New System.Windows.Forms.Button()
		Me.ExitButton = New System.Windows.Forms.Button()
		Me.ConvertButton = New System.Windows.Forms.Button()
		Me.SuspendLayout()
		'
		'QuadraticButton
		'
		Me.QuadraticButton.BackColor = System.Drawing.Color.DimGray
		Me.QuadraticButton.Cursor = System.Windows.Forms.Cursors.Default
		Me.QuadraticButton.Font = New System.Drawing.Font("Verdana", 11.5!, System.Drawing.FontStyle.Bold)
		Me.QuadraticButton.ForeColor = System.Drawing.SystemColors.ControlText
		Me.QuadraticButton.Image = CType(resources.GetObject("QuadraticBtn.Image"), System.Drawing.Image)
		Me.QuadraticButton.Location = New System.Drawing.Point(214, 224)
		Me.QuadraticButton.Name = "QuadraticBtn"
		Me.QuadraticButton.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.QuadraticButton.Size = New System.Drawing.Size(150, 40)
		Me.QuadraticButton.TabIndex = 3
		'
		'CalcButton
		'
		Me.CalcButton.BackColor = System.Drawing.Color.DimGray
		Me.CalcButton.Cursor = System.Windows.Forms.Cursors.Default
		Me.CalcButton.Font = New System.Drawing.Font("Verdana", 11.5!, System.Drawing.FontStyle.Bold)
		Me.CalcButton.ForeColor = System.Drawing.Color.Black
		Me.CalcButton.Image = CType(resources.GetObject("CalcBtn.Image"), System.Drawing.Image)
		Me.CalcButton.Location = New System.Drawing.Point(40, 168)
		Me.CalcButton.Name = "CalcBtn"
		Me.CalcButton.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CalcButton.Size = New System.Drawing.Size(150, 40)
		Me.CalcButton.TabIndex = 0
		'
		'LinearButton
		'
		Me.LinearButton.BackColor = System.Drawing.Color.DimGray
		Me.LinearButton.Font = New System.Drawing.Font("Verdana", 11.5!, System.Drawing.FontStyle.Bold)
		Me.LinearButton.Image = CType(resources.GetObject("LinearBtn.Image"), System.Drawing.Image)
		Me.LinearButton.Location = New System.Drawing.Point(214, 168)
		Me.LinearButton.Name = "LinearBtn"
		Me.LinearButton.Size = New System.Drawing.Size(150, 40)
		Me.LinearButton.TabIndex = 2
		'
		'ExitButton
		'
		Me.ExitButton.BackColor = System.Drawing.Color.DimGray
		Me.ExitButton.Font = New System.Drawing.Font("Verdana", 11.5!, System.Drawing.FontStyle.Bold)
		Me.ExitButton.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ExitButton.Image = CType(resources.GetObject("ExitBtn.Image"), System.Drawing.Image)
		Me.ExitButton.Location = New System.Drawing.Point(126, 288)
		Me.ExitButton.Name = "ExitBtn"
		Me.ExitButton.Size = New System.Drawing.Size(150, 40)
		Me.ExitButton.TabIndex = 4
		'
		'ConvertButton
		'
		Me.ConvertButton.BackColor = System.Drawing.Color.DimGray
		Me.ConvertButton.Font = New System.Drawing.Font("Verdana", 11.5!, System.Drawing.FontStyle.Bold)
		Me.ConvertButton.Image = CType(resources.GetObject("ConvertBtn.Image"), System.Drawing.Image)
		Me.ConvertButton.Location = New System.Drawing.Point(40, 224)
		Me.ConvertButton.Name = "ConvertBtn"
		Me.ConvertButton.Size = New System.Drawing.Size(150, 40)
		Me.ConvertButton.TabIndex = 1
		'
		'MenuForm
		'
		Me.AutoScale = False
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.ActiveBorder
		Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
		Me.ClientSize = New System.Drawing.Size(402, 350)
		Me.ControlBox = False
		Me.Controls.Add(Me.ConvertButton)
		Me.Controls.Add(Me.LinearButton)
		Me.Controls.Add(Me.ExitButton)
		Me.Controls.Add(Me.QuadraticButton)
		Me.Controls.Add(Me.CalcButton)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(100, 100)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "MenuForm"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.ResumeLayout(False)

	End Sub

End Class
