' Public fields carry a title, a prompt and a default name, and the constructor calls
' InitializeComponent.
Namespace App.Dialogs.Name
Public Class NameDialog

    ' Fields
    Public Title As String
    Public Prompt As String
    Public DefaultName As String

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
