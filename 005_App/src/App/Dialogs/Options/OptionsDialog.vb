' Public fields carry a default and a current directory, plus flags for using the default and
' remembering the choice.
Namespace App.Dialogs.Options
Public Class OptionsDialog

    ' Fields
    Public DefaultDir As String
    Public CurrentDir As String
    Public UseDefaultDir As Boolean
    Public RememberChoice As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
