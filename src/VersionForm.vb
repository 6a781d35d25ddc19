' Loads the form's background and close-button images from the assembly's embedded resource set
' when it opens, and closes the form when that button is clicked.
Option Strict Off
Option Explicit On 
Public Class VersionForm
    Inherits System.Windows.Forms.Form

    Private Sub VersionForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim MyAssembly As System.Reflection.Assembly = Me.GetType().Assembly
        Dim resources As New System.Resources.ResourceManager("Calculator_Project_V2.CalcResources", MyAssembly)
        ' GetObject returns Object, so assigning it to Image depends on Option Strict Off; a
        ' missing entry yields Nothing, leaving no background.
        Dim image1 As System.Drawing.Image = resources.GetObject("Background Pic")
        Me.BackgroundImage = image1
        Dim image2 As System.Drawing.Image = resources.GetObject("Large LSB Icon")
        CloseButton.BackgroundImage = image2
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

End Class
