Option Explicit On
Namespace Dialogs
Public Class AboutForm

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub FormShowImage_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ImageFullFilePath As String
        Me.ProductLabel.Text = g_strProjectName
        Me.VersionLabel.Text = "Version : " + My.Application.Info.Version.ToString
        ImageFullFilePath = IO.Path.Combine(My.Application.Info.DirectoryPath, "splash.png")
        ' Image.FromFile throws if splash.png is missing beside the executable, and keeps the file
        ' locked while the image is in use.
        Me.LogoBox.Image = Image.FromFile(ImageFullFilePath)
    End Sub
End Class
End Namespace
