Imports System.Diagnostics
Imports System.Reflection

''' <summary>
''' Two views, sponsor and maker, switched by clicking SponsorLabel or RenvetoLabel; the 3D border
''' marks the label for the view not shown.
''' </summary>
Public Class AboutBox
	'*************************CLOSE BUTTON*******************************************
	Private Sub CloseButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click
		' Load runs only on first show, so a hidden box reopens in whichever view it was left.
		Me.Hide()
	End Sub
	'*************************SPONSOR RESOURCES*************************************
	Private Sub AboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

		Dim Sponsor As Image
		Dim assembly As System.Reflection.Assembly
		assembly = Me.GetType.Assembly
		' The base name must match the embedded resource name, or GetObject throws
		' MissingManifestResourceException.
		Dim man As System.Resources.ResourceManager = New System.Resources.ResourceManager("Calculator_Project_V2.CalcResources", assembly)
		Sponsor = CType(man.GetObject("Sponsor About"), Image)
		Me.BackgroundImage = Sponsor

		Dim Button As Image
		Button = CType(man.GetObject("Large LSB Icon"), Image)
		Me.CloseButton.BackgroundImage = Button

		' These five maker controls are repeated in both label click handlers; keep the lists in
		' step.
		Me.RenvetoLink.Visible = False
		Me.CorporateEditionLabel.Visible = False
		Me.CopyrightLabel.Visible = False
		Me.LogoBox.Visible = False
		Me.CustomSoftwareLabel.Visible = False

		Me.RenvetoLabel.BorderStyle = BorderStyle.Fixed3D
		Me.SponsorLabel.BorderStyle = BorderStyle.None


	End Sub

	'*************************HYPERLINK BUTTON TO RENVETO WEBSITE********************
	Private Sub RenvetoLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles RenvetoLink.LinkClicked

		' Process.Start throws if no handler opens the URL, so the error is shown as a message
		' instead.
		Try
			OpenRenvetoSite()
		Catch ex As Exception
			MessageBox.Show("Unable to open link.")
		End Try


	End Sub
	Public Sub OpenRenvetoSite()
		RenvetoLink.LinkVisited = True
		System.Diagnostics.Process.Start("http://www.calcsoftware.example")
	End Sub
	'****************************SPONSOR LABEL COLLAPSIBLE BUTTON********************
	Private Sub SponsorLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SponsorLabel.Click
		Dim Sponsor As Image
		Dim assembly As System.Reflection.Assembly
		assembly = Me.GetType.Assembly
		Dim man As System.Resources.ResourceManager = New System.Resources.ResourceManager("Calculator_Project_V2.CalcResources", assembly)
		Sponsor = CType(man.GetObject("Sponsor About"), Image)

		' The view loaded before is let go, so switching back and forth holds one picture.
		If Me.BackgroundImage IsNot Nothing Then Me.BackgroundImage.Dispose()
		Me.BackgroundImage = Sponsor

		Me.RenvetoLink.Visible = False
		Me.CorporateEditionLabel.Visible = False
		Me.CopyrightLabel.Visible = False
		Me.LogoBox.Visible = False
		Me.CustomSoftwareLabel.Visible = False

		Me.RenvetoLabel.BorderStyle = BorderStyle.Fixed3D
		Me.SponsorLabel.BorderStyle = BorderStyle.None
	End Sub
	'**************************RENVETO ABOUT COLLAPSIBLE BUTTON*********************
	Private Sub RenvetoLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RenvetoLabel.Click
		Me.SponsorLink.Visible = False
		Me.Refresh()

		Dim Back As Image
		Dim assembly As System.Reflection.Assembly
		assembly = Me.GetType.Assembly
		Dim man As System.Resources.ResourceManager = New System.Resources.ResourceManager("Calculator_Project_V2.CalcResources", assembly)
		Back = CType(man.GetObject("Background Pic"), Image)
		' The view loaded before is let go, so switching back and forth holds one picture.
		If Me.BackgroundImage IsNot Nothing Then Me.BackgroundImage.Dispose()
		Me.BackgroundImage = Back

		Me.RenvetoLink.Visible = True
		Me.CorporateEditionLabel.Visible = True
		Me.CopyrightLabel.Visible = True
		Me.LogoBox.Visible = True
		Me.CustomSoftwareLabel.Visible = True

		Me.RenvetoLabel.BorderStyle = BorderStyle.None
		Me.SponsorLabel.BorderStyle = BorderStyle.Fixed3D

	End Sub


End Class
