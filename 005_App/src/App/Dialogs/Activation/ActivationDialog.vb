' Public fields carry a license key and a form width that defaults to 712.
Namespace App.Dialogs.Activation
Public Class ActivationDialog

    ' Fields
    Public LicenseKey As String
    Public FormWidth As Integer = 712

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
