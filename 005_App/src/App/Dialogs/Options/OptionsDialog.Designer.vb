Namespace App.Dialogs.Options
Partial Class OptionsDialog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DefaultDirCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BrowseDirLink As System.Windows.Forms.LinkLabel
    Friend WithEvents CurrentDirLink As System.Windows.Forms.LinkLabel
    Friend WithEvents DirLabel As System.Windows.Forms.Label
    Friend WithEvents DefaultDirTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents FolderBrowser As System.Windows.Forms.FolderBrowserDialog
End Class
End Namespace
