Namespace App.Launcher
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StartupForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents ProgramsTab As System.Windows.Forms.TabPage
    Friend WithEvents LaunchFemLink As System.Windows.Forms.LinkLabel
    Friend WithEvents LaunchBldLink As System.Windows.Forms.LinkLabel
    Friend WithEvents Launch3DLink As System.Windows.Forms.LinkLabel
    Friend WithEvents Launch2DLink As System.Windows.Forms.LinkLabel
    Friend WithEvents FilesTab As System.Windows.Forms.TabPage
    Friend WithEvents FileListView As System.Windows.Forms.ListView
    Friend WithEvents FirstColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents SecondColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents ThirdColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents UpdateDataLink As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolImages As System.Windows.Forms.ImageList
    Friend WithEvents ViewOptionsLink As System.Windows.Forms.LinkLabel
    Friend WithEvents UpFolderLink As System.Windows.Forms.LinkLabel
    Friend WithEvents NewFolderLink As System.Windows.Forms.LinkLabel
    Friend WithEvents FileInfoLabel As System.Windows.Forms.Label
    Friend WithEvents MakeDirLink As System.Windows.Forms.LinkLabel
    Friend WithEvents DeleteLink As System.Windows.Forms.LinkLabel
    Friend WithEvents MoveLink As System.Windows.Forms.LinkLabel
    Friend WithEvents CopyLink As System.Windows.Forms.LinkLabel
    Friend WithEvents RenameLink As System.Windows.Forms.LinkLabel
    Friend WithEvents RunLink As System.Windows.Forms.LinkLabel
    Friend WithEvents UpdatesTab As System.Windows.Forms.TabPage
    Friend WithEvents PlateVersionLabel As System.Windows.Forms.Label
    Friend WithEvents BuildVersionLabel As System.Windows.Forms.Label
    Friend WithEvents Version3DLabel As System.Windows.Forms.Label
    Friend WithEvents Version2DLabel As System.Windows.Forms.Label
    Friend WithEvents PlateInfoLabel As System.Windows.Forms.Label
    Friend WithEvents ToolInfoLabel As System.Windows.Forms.Label
    Friend WithEvents PathInfoLabel As System.Windows.Forms.Label
    Friend WithEvents FolderInfoLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents UserPathLink As System.Windows.Forms.LinkLabel
    Friend WithEvents UserPathBox As System.Windows.Forms.TextBox
    Friend WithEvents UserPathCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents SmallImages As System.Windows.Forms.ImageList
    Friend WithEvents FolderPicker As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents CloseLink As System.Windows.Forms.LinkLabel
    Friend WithEvents Tutorial2DLink As System.Windows.Forms.LinkLabel
    Friend WithEvents SubtitleLabel As System.Windows.Forms.Label
    Friend WithEvents FooterLabel As System.Windows.Forms.Label
    Friend WithEvents TutorialBldLink As System.Windows.Forms.LinkLabel
    Friend WithEvents Tutorial3DLink As System.Windows.Forms.LinkLabel
    Friend WithEvents TutorialFemLink As System.Windows.Forms.LinkLabel
    Friend WithEvents AutoUpdateCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ReleaseBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents BrowserLabel As System.Windows.Forms.Label
    Friend WithEvents UpdateInfoLink As System.Windows.Forms.LinkLabel
    Friend WithEvents HelpLink As System.Windows.Forms.LinkLabel
    Friend WithEvents UpdateLink As System.Windows.Forms.LinkLabel
    Friend WithEvents ManualLink As System.Windows.Forms.LinkLabel
    Friend WithEvents HistoryLink As System.Windows.Forms.LinkLabel
    Friend WithEvents AboutLink As System.Windows.Forms.LinkLabel
    Friend WithEvents AboutLabel As System.Windows.Forms.Label
    Friend WithEvents ButtonPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents MainLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ExtDirLabel As System.Windows.Forms.Label
    Friend WithEvents SecondaryPathLabel As System.Windows.Forms.Label
    Friend WithEvents ExtDirBox As System.Windows.Forms.TextBox
    Friend WithEvents ActivateLink As System.Windows.Forms.LinkLabel
End Class
End Namespace
