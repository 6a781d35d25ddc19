<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutBox
	Inherits System.Windows.Forms.Form

	Friend WithEvents RenvetoLink As System.Windows.Forms.LinkLabel
	Friend WithEvents CloseButton As System.Windows.Forms.Button
	Friend WithEvents CopyrightLabel As System.Windows.Forms.Label
	Friend WithEvents SponsorLink As System.Windows.Forms.LinkLabel
	Friend WithEvents LogoBox As System.Windows.Forms.PictureBox
	Friend WithEvents RenvetoLabel As System.Windows.Forms.Label
	Friend WithEvents CustomSoftwareLabel As System.Windows.Forms.Label
	Friend WithEvents SponsorLabel As System.Windows.Forms.Label
	Friend WithEvents CorporateEditionLabel As System.Windows.Forms.Label

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AboutBox))
        Me.RenvetoLink = New System.Windows.Forms.LinkLabel
        Me.LogoBox = New System.Windows.Forms.PictureBox
        Me.CopyrightLabel = New System.Windows.Forms.Label
        Me.CloseButton = New System.Windows.Forms.Button
        Me.SponsorLink = New System.Windows.Forms.LinkLabel
        Me.SponsorLabel = New System.Windows.Forms.Label
        Me.RenvetoLabel = New System.Windows.Forms.Label
        Me.CustomSoftwareLabel = New System.Windows.Forms.Label
        Me.CorporateEditionLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'RenvetoLink
        '
        Me.RenvetoLink.BackColor = System.Drawing.Color.Transparent
        Me.RenvetoLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RenvetoLink.Location = New System.Drawing.Point(122, 236)
        Me.RenvetoLink.Name = "RenvetoLink"
        Me.RenvetoLink.Size = New System.Drawing.Size(120, 24)
        Me.RenvetoLink.TabIndex = 14
        Me.RenvetoLink.TabStop = True
        Me.RenvetoLink.Text = "www.calcsoftware.example"
        Me.RenvetoLink.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LogoBox
        '
        Me.LogoBox.Image = CType(resources.GetObject("ILogoBox.Image"), System.Drawing.Image)
        Me.LogoBox.Location = New System.Drawing.Point(72, 32)
        Me.LogoBox.Name = "ILogoBox"
        Me.LogoBox.Size = New System.Drawing.Size(220, 90)
        Me.LogoBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoBox.TabIndex = 13
        Me.LogoBox.TabStop = False
        '
        'CopyrightLabel
        '
        Me.CopyrightLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.CopyrightLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyrightLabel.Location = New System.Drawing.Point(28, 148)
        Me.CopyrightLabel.Name = "CopyrightLbl"
        Me.CopyrightLabel.Size = New System.Drawing.Size(308, 16)
        Me.CopyrightLabel.TabIndex = 11
        Me.CopyrightLabel.Text = "Interested in your own company branded Maths Suite?"
        Me.CopyrightLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CloseButton.Location = New System.Drawing.Point(132, 264)
        Me.CloseButton.Name = "CloseBtn"
        Me.CloseButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton.TabIndex = 10
        Me.CloseButton.Text = "Close"
        '
        'SponsorLink
        '
        Me.SponsorLink.BackColor = System.Drawing.Color.White
        Me.SponsorLink.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(143, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.SponsorLink.Font = New System.Drawing.Font("Verdana", 11.0!)
        Me.SponsorLink.Location = New System.Drawing.Point(122, 184)
        Me.SponsorLink.Name = "SponsorLink"
        Me.SponsorLink.Size = New System.Drawing.Size(120, 24)
        Me.SponsorLink.TabIndex = 17
        Me.SponsorLink.TabStop = True
        Me.SponsorLink.Text = "www.sponsor.example"
        Me.SponsorLink.Visible = False
        '
        'SponsorLabel
        '
        Me.SponsorLabel.BackColor = System.Drawing.Color.White
        Me.SponsorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SponsorLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SponsorLabel.Location = New System.Drawing.Point(0, 0)
        Me.SponsorLabel.Name = "SponsorLbl"
        Me.SponsorLabel.Size = New System.Drawing.Size(184, 26)
        Me.SponsorLabel.TabIndex = 18
        Me.SponsorLabel.Text = "Your Company?"
        Me.SponsorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RenvetoLabel
        '
        Me.RenvetoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RenvetoLabel.Image = CType(resources.GetObject("RenvetoLbl.Image"), System.Drawing.Image)
        Me.RenvetoLabel.Location = New System.Drawing.Point(184, 0)
        Me.RenvetoLabel.Name = "RenvetoLbl"
        Me.RenvetoLabel.Size = New System.Drawing.Size(184, 26)
        Me.RenvetoLabel.TabIndex = 19
        Me.RenvetoLabel.Text = "About Renveto"
        Me.RenvetoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CustomSoftwareLabel
        '
        Me.CustomSoftwareLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.CustomSoftwareLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomSoftwareLabel.Location = New System.Drawing.Point(58, 128)
        Me.CustomSoftwareLabel.Name = "ILbl1"
        Me.CustomSoftwareLabel.Size = New System.Drawing.Size(248, 16)
        Me.CustomSoftwareLabel.TabIndex = 20
        Me.CustomSoftwareLabel.Text = "Custom Scientific and Engineering Software"
        Me.CustomSoftwareLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CorporateEditionLabel
        '
        Me.CorporateEditionLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.CorporateEditionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CorporateEditionLabel.Location = New System.Drawing.Point(28, 170)
        Me.CorporateEditionLabel.Name = "IMSLbl"
        Me.CorporateEditionLabel.Size = New System.Drawing.Size(308, 58)
        Me.CorporateEditionLabel.TabIndex = 21
        Me.CorporateEditionLabel.Text = "The Corporate Edition contains extra features including Graph, Custom Conversions " & _
            "and Linear Solver for up to 6 unknowns. The Corporate Edition is also fully cust" & _
            "omized for your company"
        Me.CorporateEditionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AboutBox
        '
        Me.AutoScale = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(365, 304)
        Me.Controls.Add(Me.CorporateEditionLabel)
        Me.Controls.Add(Me.CustomSoftwareLabel)
        Me.Controls.Add(Me.RenvetoLabel)
        Me.Controls.Add(Me.SponsorLabel)
        Me.Controls.Add(Me.RenvetoLink)
        Me.Controls.Add(Me.LogoBox)
        Me.Controls.Add(Me.CopyrightLabel)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.SponsorLink)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutBox"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)

    End Sub

End Class
