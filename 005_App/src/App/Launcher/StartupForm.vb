' Defines the launcher's startup form: fixed settings keys, folder names, messages and per-program
' lookup tables, plus the mutable folder and file state the form keeps. The constructor builds the
' designer controls and then attaches handlers for form load, paint and close, for double-clicks
' and column clicks in the file list, and for each link on the form.
Namespace App.Launcher
Partial Public Class StartupForm
    ''' <summary>
    ''' Registry-style path under the current user's software tree; the _St constants below look
    ''' like value names kept under it.
    ''' </summary>
    Const _RegPath As String = "Software\Structure\FreeStructure7\Startup"
    Const _ListSeparator As String = "\"
    ''' <summary>
    ''' Messages shown to the user: "please select an item" and "file not found".
    ''' </summary>
    Const _ErrMsg1 As String = "項目を選択してください"
    Const _ErrMsg2 As String = "ファイルが見つかりません"
    Const _ExDir As String = "Dir"
    Const _ExPath As String = "Path"
    Const _StShowFolder As String = "ShowFolder"
    Const _StDefFolder As String = "DefFolder"
    Const _StUserFile As String = "UserFile"
    Const _StAuto As String = "Auto"
    ''' <summary>
    ''' Starts with a backslash, so it is appended directly to a parent path without adding a
    ''' separator.
    ''' </summary>
    Const _StFolder As String = "\FreeStructure7"
    Const _SortNumber As Integer = 5
    ''' <summary>
    ''' Parallel arrays indexed together, with slot 0 left empty so that types 1 to 4 line up. For
    ''' example, index 2 pairs FST7_3D.Exe with its display name and the extension "fs3".
    ''' </summary>
    Dim _GType() As String = {"", "FST7_2D.Exe", "FST7_3D.Exe", "FST7_BLD.Exe", "FST7_FEM.Exe"}
    Dim _GTName() As String = {"", "平面骨組", "立体骨組", "建築骨組", "平面版"}
    Dim _GTScr() As String = {"", "fst", "fs3", "fsb", "fsp"}
    Const _HelpName As String = "FST7.CHM"
    ''' <summary>
    ''' Each ends in a backslash, so a file name can be appended directly, giving Tools\name.
    ''' </summary>
    Const _ToolsDir As String = "Tools\"
    Const _DocsDir As String = "Docs\"
    Const _SamplesDir As String = "Samples\"
    Dim _Home As String
    Dim _Data As String
    Dim _Tools As String
    Dim _Docs As String
    Dim _Samples As String
    Dim _OriginalDir As String
    Dim _ExplorerDir As String
    Dim _ExplorerPath As String

    ''' <summary>
    ''' Growable lists of untyped entries, so callers must cast each item they read back.
    ''' </summary>
    Dim _AllDir As System.Collections.ArrayList = New System.Collections.ArrayList
    Dim _AllFolder As System.Collections.ArrayList = New System.Collections.ArrayList
    Dim _AllFile As System.Collections.ArrayList = New System.Collections.ArrayList
    Dim _AllPath As System.Collections.ArrayList = New System.Collections.ArrayList
    Dim _GType2 As Integer
    Dim _GType3 As Integer
    Dim _GTypeB As Integer
    Dim _GTypeP As Integer
    Dim _fRedo As Boolean
    Dim _fClearData As Boolean
    Dim _SortOrder As Integer = 0

    Const _StShowActivate As String = "ShowActivate"
    Dim _StartMode As Integer = 0

    Public Sub New()
        InitializeComponent()
        AddHandler Me.Load, AddressOf StartupForm_Load
        AddHandler Me.Paint, AddressOf StartupForm_Paint
        AddHandler Me.FormClosed, AddressOf StartupForm_FormClosed
        ' The four launch links use MouseClick, which fires only for mouse clicks; the other links
        ' use LinkClicked, which the keyboard can also raise.
        AddHandler LaunchFemLink.MouseClick, AddressOf LaunchFemLink_MouseClick
        AddHandler LaunchBldLink.MouseClick, AddressOf LaunchBldLink_MouseClick
        AddHandler Launch3DLink.MouseClick, AddressOf Launch3DLink_MouseClick
        AddHandler Launch2DLink.MouseClick, AddressOf Launch2DLink_MouseClick
        AddHandler FileListView.DoubleClick, AddressOf FileListView_DoubleClick
        AddHandler FileListView.ColumnClick, AddressOf FileListView_ColumnClick
        AddHandler UpdateDataLink.LinkClicked, AddressOf UpdateDataLink_LinkClicked
        AddHandler ViewOptionsLink.LinkClicked, AddressOf ViewOptionsLink_LinkClicked
        AddHandler UpFolderLink.LinkClicked, AddressOf UpFolderLink_LinkClicked
        AddHandler NewFolderLink.LinkClicked, AddressOf NewFolderLink_LinkClicked
        AddHandler MakeDirLink.LinkClicked, AddressOf MakeDirLink_LinkClicked
        AddHandler DeleteLink.LinkClicked, AddressOf DeleteLink_LinkClicked
        AddHandler MoveLink.LinkClicked, AddressOf MoveLink_LinkClicked
        AddHandler CopyLink.LinkClicked, AddressOf CopyLink_LinkClicked
        AddHandler RenameLink.LinkClicked, AddressOf RenameLink_LinkClicked
        AddHandler RunLink.LinkClicked, AddressOf RunLink_LinkClicked
        AddHandler UserPathLink.LinkClicked, AddressOf UserPathLink_LinkClicked
        AddHandler CloseLink.LinkClicked, AddressOf CloseLink_LinkClicked
        AddHandler Tutorial2DLink.LinkClicked, AddressOf Tutorial2DLink_LinkClicked
        AddHandler TutorialBldLink.LinkClicked, AddressOf TutorialBldLink_LinkClicked
        AddHandler Tutorial3DLink.LinkClicked, AddressOf Tutorial3DLink_LinkClicked
        AddHandler TutorialFemLink.LinkClicked, AddressOf TutorialFemLink_LinkClicked
        AddHandler UpdateInfoLink.LinkClicked, AddressOf UpdateInfoLink_LinkClicked
        AddHandler HelpLink.LinkClicked, AddressOf HelpLink_LinkClicked
        AddHandler UpdateLink.LinkClicked, AddressOf UpdateLink_LinkClicked
        AddHandler ManualLink.LinkClicked, AddressOf ManualLink_LinkClicked
        AddHandler HistoryLink.LinkClicked, AddressOf HistoryLink_LinkClicked
        AddHandler AboutLink.LinkClicked, AddressOf AboutLink_LinkClicked
        AddHandler ActivateLink.LinkClicked, AddressOf ActivateLink_LinkClicked
    End Sub
End Class
End Namespace
