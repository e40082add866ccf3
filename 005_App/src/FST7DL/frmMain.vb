' Launcher form: on load it reads per-user settings from a registry key, finds the product
' executables, and lists the data files and subfolders of a chosen folder so they can be opened in
' the matching program, copied, moved, renamed, deleted or browsed. SearchFiles fills three
' parallel ArrayLists (type code, file name, time stamp) from the current folder strExDir.
' InitExList turns those lists into ListView rows whose image index is the type code minus one,
' and the commands acting on selected rows read that index back to pick the executable and
' extension. Most commands that change the current folder's contents call SearchFiles again
' afterwards so the lists and the view stay in step. Settings written back to the same key
' (auto-refresh flag, default folder, user folder, first-run flag) are read again on the next
' load.
Option Explicit On

Imports System.IO
Imports Microsoft.Win32
Imports System.Collections

Namespace FST7DL
Public Class frmMain
    ''' <summary>
    ''' Per-user registry key under HKEY_CURRENT_USER holding the settings this form reads and
    ''' writes; frmMain_Load creates it when missing, and the later writes open it expecting it to
    ''' exist.
    ''' </summary>
    Const KEY_START = "Software\Structure\FreeStructure7\Startup"
    Const PATH_CHAR = "\"

    Const ERR_MSG1 = "項目を選択してください"
    Const ERR_MSG2 = "ファイルが見つかりません"


    ''' <summary>
    ''' Value names under KEY_START; the Path value, when present, replaces the executable's own
    ''' folder as the place where product programs, help and documents are looked up.
    ''' </summary>
    Const VAL_DIR = "Dir"
    Const VAL_PATH = "Path"
    Const VAL_FOLDER = "ShowFolder"
    Const VAL_DEFAULT_FOLDER = "DefFolder"
    Const VAL_USER_PATH = "UserFile"
    Const VAL_AUTO_UPDATE = "Auto"

    ''' <summary>
    ''' Appended to the Documents folder to give the user-file folder used when the registry names
    ''' no existing folder for VAL_USER_PATH.
    ''' </summary>
    Const DEFAULT_USER_PATH = PATH_CHAR + "FreeStructure7"


    ''' <summary>
    ''' Folder entries use this type code.
    ''' </summary>
    Const FOLDER_INDEX = 5

    ''' <summary>
    ''' The three arrays are indexed by product type code 1 to 4, with element 0 an empty filler so
    ''' the code indexes directly: executable name, display title, and extension without the dot.
    ''' The same code minus one is the row's image index in ListViewEx.
    ''' </summary>
    Dim EXE_NAME() As String = {"", "FST7_2D.Exe", "FST7_3D.Exe", "FST7_BLD.Exe", "FST7_FEM.Exe"}
    Dim EXE_TITLE() As String = {"", "平面骨組", "立体骨組", "建築骨組", "平面版"}
    Dim EXT_NAME() As String = {"", "fst", "fs3", "fsb", "fsp"}
    ''' <summary>
    ''' Looked up under strProgramPath at load; strHelp stays empty when the file is absent.
    ''' </summary>
    Const HELP_FILE = "FST7.CHM"

    Const DIR_TOOLS = "Tools\"
    Const DIR_DOCS = "Docs\"
    Const DIR_SAMPLES = "Samples\"

    ''' <summary>
    ''' Folder of the running executable, always ending in a separator; the updater and the helper
    ''' started by GetNRInfo are looked up here rather than in strProgramPath.
    ''' </summary>
    Dim strApp As String
    Dim strHelp As String
    Dim strDefaultDir As String
    ''' <summary>
    ''' Folder of the product executables and documents: the registry Path value with a separator
    ''' added if needed, or strApp; either way it ends in a separator, so names are appended
    ''' directly.
    ''' </summary>
    Dim strProgramPath As String

    Dim strUserPath As String
    Dim strMyDoc As String
    ''' <summary>
    ''' strExDir is the folder currently listed, kept without a trailing separator because names are
    ''' joined with PATH_CHAR, and empty when no folder is shown. strDefaultExDir is listed at
    ''' startup when bDefaultExDir is True.
    ''' </summary>
    Dim strExDir As String
    Dim strDefaultExDir As String

    ''' <summary>
    ''' Parallel lists filled by SearchFile and SearchFolder: element i of each describes one entry
    ''' (type code as text, file name with extension, last-write time as text). strExSel holds the
    ''' names chosen by SetExSel for copy, move and delete.
    ''' </summary>
    Dim strExIndex As New ArrayList
    Dim strExName As New ArrayList
    Dim strExTime As New ArrayList
    Dim strExSel As New ArrayList

    Dim ColumnSort As Integer

    ''' <summary>
    ''' SortContents 0 lists entries in scan order and 1 in reverse. SortName and SortTime start at
    ''' -1, so the first click on their column gives (-1 + 1) Mod 2 = 0, and each later click
    ''' alternates 1, 0.
    ''' </summary>
    Dim SortContents As Integer
    Dim SortName As Integer
    Dim SortTime As Integer

    ''' <summary>
    ''' bShowFolder makes SearchFiles list subfolders as well; frmMain_Load sets it True.
    ''' nShowActivate mirrors the registry first-run flag checked in frmMain_Paint.
    ''' </summary>
    Dim bShowFolder As Boolean
    Dim bDefaultExDir As Boolean
    Dim nShowActivate As Integer = 0

    Const VAL_ACTIVATE = "ShowActivate"

    ''' <summary>
    ''' When greater than zero, the title bar text changes, LinkActivate is hidden and LinkUpdate
    ''' refuses to start the updater.
    ''' </summary>
    Dim nTrial As Integer = 1


#Region "初期化・終了処理"

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strDir As String
        Dim nAuto As Integer

        ' Directory of the executable plus a trailing separator, e.g. a program in C:\App gives
        ' C:\App\.
        strApp = Application.ExecutablePath
        strApp = Path.GetDirectoryName(strApp)
        If Microsoft.VisualBasic.Right(strApp, 1) <> PATH_CHAR Then strApp = strApp + PATH_CHAR


        Try
            ' OpenSubKey returns Nothing when the key does not exist, so Close throws and the
            ' Catch creates the key; after this block the key exists for the writable open below.
            Dim rkKey = Registry.CurrentUser.OpenSubKey(KEY_START, True)
            rkKey.Close()
        Catch
            Dim rkKey = Registry.CurrentUser.CreateSubKey(KEY_START)
            rkKey.Close()
        End Try


        Dim rkReg = Registry.CurrentUser.OpenSubKey(KEY_START, True)
        ' GetValue returns the given default 0 for a missing value, so a fresh key means
        ' auto-refresh off and a shortcut prompt on the first paint.
        nAuto = rkReg.GetValue(VAL_AUTO_UPDATE, 0)
        nShowActivate = rkReg.GetValue(VAL_ACTIVATE, 0)

        strDir = rkReg.GetValue(VAL_PATH, "")
        If strDir <> "" Then
            If Microsoft.VisualBasic.Right(strDir, 1) <> PATH_CHAR Then strDir = strDir + PATH_CHAR
            strProgramPath = strDir
        Else
            strProgramPath = strApp
        End If
        strDefaultDir = rkReg.GetValue(VAL_DIR, "")

        strMyDoc = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        ' Start from the default user folder; the registry choice replaces it only when that
        ' folder still exists.
        strUserPath = strMyDoc + DEFAULT_USER_PATH

        strDir = rkReg.GetValue(VAL_USER_PATH, "")
        If (strDir <> "") And Directory.Exists(strDir) Then
            strUserPath = strDir
        End If
        txtUserPath.Text = strUserPath

        strHelp = strProgramPath + HELP_FILE
        If File.Exists(strHelp) = False Then strHelp = ""

        bShowFolder = True
        bDefaultExDir = False
        ' A stored default folder is used only if it still exists; otherwise bDefaultExDir stays
        ' False and nothing is listed at startup.
        strDir = rkReg.GetValue(VAL_DEFAULT_FOLDER, "")
        If (strDir <> "") And Directory.Exists(strDir) Then
            strDefaultExDir = strDir
            bDefaultExDir = True
        End If

        rkReg.Close()

        SortContents = 0
        SortName = -1
        SortTime = -1
        If bDefaultExDir Then
            strExDir = strDefaultExDir
            SearchFiles()   '' 既定フォルダ内を検索
        End If

        ' Each label shows the file version of the executable for type code 1 to 4, or "-" when
        ' that executable is missing.
        LabelVer2D.Text = GetVerInfo(1)
        LabelVer3D.Text = GetVerInfo(2)
        LabelVerBld.Text = GetVerInfo(3)
        LabelVerPlate.Text = GetVerInfo(4)

        ' A stored value above zero ticks the checkbox and loads the information page at once;
        ' frmMain_FormClosed writes the checkbox state back.
        If nAuto > 0 Then
            ChkAutoUpdate.Checked = True    ' 自動更新設定
            UpdateBrowser()
        End If

        If nTrial > 0 Then
            Me.Text = "FreeStructure7 体験版"
            LinkActivate.Visible = False
        End If

    End Sub

    Private Sub frmMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim nAuto As Integer
        ' Saves the auto-refresh checkbox as 1 or 0 so the next frmMain_Load can restore it.
        Dim rkReg = Registry.CurrentUser.OpenSubKey(KEY_START, True)
        nAuto = 0
        If ChkAutoUpdate.Checked = True Then nAuto = 1
        rkReg.SetValue(VAL_AUTO_UPDATE, nAuto)
        rkReg.Close()

    End Sub


    ''' <summary>
    ''' Builds "Ver." followed by the four file-version fields read with FileVersionInfo from the
    ''' product executable under strProgramPath; a file version a.b.c.d gives "Ver.a.b.c.d", and a
    ''' missing file gives "-".
    ''' </summary>
    Private Function GetVerInfo(ByVal nProduct As Integer) As String
        Dim strVer As String
        Dim strVerInfo As String
        Dim strPath As String

        strVer = "-"
        strPath = strProgramPath + EXE_NAME(nProduct)
        If File.Exists(strPath) = True Then
            Dim pFileInfo As FileVersionInfo
            pFileInfo = FileVersionInfo.GetVersionInfo(strPath)
            strVerInfo = pFileInfo.FileMajorPart & "." & pFileInfo.FileMinorPart
            strVer = "Ver." & strVerInfo & "." & pFileInfo.FileBuildPart & "." & pFileInfo.FilePrivatePart
        End If

        Return strVer
    End Function

#End Region

#Region "既定フォルダの設定と表示"

    ''' <summary>
    ''' Rebuilds the lists and the view for strExDir. If the folder no longer exists everything is
    ''' cleared and strExDir becomes "", which LinkUpperFolder and LinkUpdateData treat as no folder
    ''' shown.
    ''' </summary>
    Private Sub SearchFiles()
        Dim nIndex As Integer

        If Directory.Exists(strExDir) = False Then
            strExDir = ""
            Me.txtExDir.Text = ""
            strExIndex.Clear()
            strExName.Clear()
            strExTime.Clear()
            ListViewEx.Items.Clear()
            Exit Sub
        End If


        txtExDir.Text = strExDir

        ' Scanning type codes 1 to 4 in turn groups entries by product in EXT_NAME order, with
        ' folders appended last; resetting SortContents makes the fresh list show exactly that
        ' order.
        strExIndex.Clear()
        strExName.Clear()
        strExTime.Clear()
        nIndex = 1
        Do While nIndex <= 4
            SearchFile(EXT_NAME(nIndex), nIndex)
            nIndex = nIndex + 1
        Loop
        If bShowFolder Then
            SearchFolder(FOLDER_INDEX)
        End If

        SortContents = 0
        InitExList()

    End Sub  '' SearchFiles

    ''' <summary>
    ''' Adds one entry per file directly in strExDir (subfolders are not searched) whose extension
    ''' is exactly strExt, tagged with type code nIndex; e.g. "beam.fst" with nIndex 1 adds "1",
    ''' "beam.fst" and its write time.
    ''' </summary>
    Private Sub SearchFile(ByVal strExt As String, ByVal nIndex As Integer)
        Dim strFiles() As String
        Dim strSearch As String
        Dim strFullPath As String
        Dim strFileTime As DateTime

        strSearch = "*." & strExt
        strFiles = Directory.GetFiles(strExDir, strSearch)
        For Each strFullPath In strFiles
            ' "*.fst" also finds longer extensions such as ".fstbak" on Windows; those are no product's file.
            If String.Compare(Path.GetExtension(strFullPath), "." & strExt, True) <> 0 Then Continue For
            strExIndex.Add(CStr(nIndex))
            strExName.Add(Path.GetFileName(strFullPath))
            strFileTime = File.GetLastWriteTime(strFullPath)
            ' The time is stored as text by CStr and read back by CDate in InitExList, so both
            ' conversions go through the same current culture.
            strExTime.Add(CStr(strFileTime))
        Next

    End Sub '' SearchFile

    ''' <summary>
    ''' Adds each subfolder of strExDir with type code nIndex (FOLDER_INDEX at the only call); the
    ''' stored name is the folder's last path part, with its time stamp.
    ''' </summary>
    Private Sub SearchFolder(ByVal nIndex As Integer)
        Dim strFolders() As String
        Dim strFullPath As String
        Dim strFileTime As DateTime

        strFolders = Directory.GetDirectories(strExDir)
        For Each strFullPath In strFolders
            strExIndex.Add(CStr(nIndex))
            strExName.Add(Path.GetFileName(strFullPath))
            strFileTime = File.GetLastWriteTime(strFullPath)
            strExTime.Add(CStr(strFileTime))
        Next

    End Sub '' SearchFolder

    '' リストビューの表示
    Private Sub InitExList()
        Dim strTitle As String
        Dim strDate As Date
        Dim strTime As String
        Dim nIndex As Integer

        ' Removing the sorter first keeps rows in insertion order, so the scan order or its
        ' reverse chosen by SortContents is what appears after a type-column click.
        ListViewEx.ListViewItemSorter = Nothing
        ListViewEx.Items.Clear()
        Dim pItem As ListViewItem

        For i As Integer = 0 To strExName.Count - 1

            Dim nID As Integer
            If SortContents = 0 Then
                nID = i
            Else
                ' Reverse order: with 3 entries, row 0 takes element 2, row 1 element 1 and row 2
                ' element 0.
                nID = strExName.Count - 1 - i
            End If

            nIndex = CInt(strExIndex(nID))
            ' Folders (type 5) have no product title; files show EXE_TITLE for their type.
            If nIndex < FOLDER_INDEX Then
                strTitle = EXE_TITLE(nIndex)
            Else
                strTitle = ""
            End If
            strDate = CDate(strExTime(nID))
            strTime = Format$(strDate, "yyyy/MM/dd HH:mm")

            ' The image index is the type code minus one (0 to 4); RunFromEx, SetExSel and
            ' LinkRename add one back, so the image index is the only place a row keeps its type.
            pItem = New ListViewItem(strTitle, nIndex - 1)
            ListViewEx.Items.Add(pItem)
            ' A file shows its name without extension; commands rebuild the file name by adding
            ' EXT_NAME for the item's type. A folder shows its whole name.
            pItem.SubItems.Add(If(nIndex < FOLDER_INDEX, Path.GetFileNameWithoutExtension(strExName(nID)), CStr(strExName(nID))))
            pItem.SubItems.Add(strTime)
        Next

        ' Row order was just rebuilt, so the next name or date click starts again from 0.
        SortName = -1
        SortTime = -1

    End Sub '' InitExList

    ''' <summary>
    ''' Replaces the Documents folder prefix with its first three characters plus "..."; e.g. with
    ''' strMyDoc "C:\Docs", "C:\Docs\Work" becomes "C:\...\Work", while strMyDoc itself and paths
    ''' outside it come back unchanged.
    ''' </summary>
    Private Function GetShortPath(ByVal PathName As String) As String
        Dim strShortPath As String
        Dim strAccess As String

        If PathName.StartsWith(strMyDoc) Then
            If PathName = strMyDoc Then
                strShortPath = PathName
            Else
                strAccess = strMyDoc.Substring(0, 3) + "..."
                strShortPath = PathName.Replace(strMyDoc, strAccess)
            End If
        Else
            strShortPath = PathName
        End If

        Return strShortPath
    End Function

#End Region

#Region "プログラムの実行"
    ''' <summary>
    ''' Starts product nProduct from strProgramPath through the shell with the "runas" verb, which
    ''' asks Windows for elevation, and passes strParam as one quoted argument so a path with spaces
    ''' stays whole; an empty strParam starts it without an argument. A missing executable or a
    ''' failed start, such as a declined elevation prompt, only shows a message.
    ''' </summary>
    Private Sub RunExe(ByVal nProduct As Integer, ByVal strParam As String)
        Dim strExe As String
        Dim strCommand As String
        Dim psi As ProcessStartInfo

        strCommand = ""
        strExe = strProgramPath + EXE_NAME(nProduct)
        If File.Exists(strExe) = False Then
            MsgBox(EXE_NAME(nProduct) & " が見つかりません", MsgBoxStyle.Critical, "エラー")
            Exit Sub
        End If

        psi = New ProcessStartInfo()
        psi.UseShellExecute = True
        psi.FileName = strExe
        psi.Verb = "runas"
        If strParam <> "" Then
            strParam = """" + strParam + """"
        End If
        psi.Arguments = strParam

        ' When the form has a parent form, the shell's own error dialog is owned by that form's
        ' window.
        If Not ParentForm Is Nothing Then
            psi.ErrorDialog = True
            psi.ErrorDialogParentHandle = ParentForm.Handle
        End If

        Try
            Process.Start(psi)
        Catch
            MsgBox("プログラムの起動に失敗しました", MsgBoxStyle.Critical, "エラー")
            Exit Sub
        End Try

    End Sub

    '' 既定フォルダからプログラムを実行する
    Private Sub RunFromEx()
        Dim nIndex As Integer
        Dim nSel As Integer
        Dim nProduct As Integer
        Dim strExe As String

        ' GetSelIndex has already warned when not exactly one row is selected.
        nSel = GetSelIndex()
        If nSel = -1 Then Exit Sub

        strExe = ListViewEx.Items(nSel).SubItems(1).Text
        ' Type code recovered from the image index set in InitExList.
        nProduct = ListViewEx.Items(nSel).ImageIndex + 1

        If nProduct < FOLDER_INDEX Then
            nIndex = nProduct  '' ListViewItemIndex = EXT_NAME Index
            Dim strFile As String
            ' The list shows file names without extension, so the path is rebuilt from strExDir,
            ' the shown name and the type's extension, e.g. "beam" of type 1 becomes
            ' strExDir\beam.fst.
            strFile = strExDir + PATH_CHAR + strExe + "." + EXT_NAME(nIndex)
            RunExe(nIndex, strFile)
        ElseIf nProduct = FOLDER_INDEX Then
            ' A folder row opens that folder in the list instead of launching anything.
            strExDir = strExDir + PATH_CHAR + strExe
            SearchFiles()
        End If
        ListViewEx.SelectedItems.Clear()

    End Sub '' RunFromEx

#End Region

#Region "メインフォーム表示"

    '' 選択項目のインデックスを取得する
    Private Function GetSelIndex() As Integer
        Dim nCount As Integer
        Dim nIndex As Integer

        ' Returns the row index only when exactly one row is selected; zero or several selected
        ' rows give a warning and -1.
        nCount = ListViewEx.SelectedItems.Count

        If nCount = 0 Then
            ShowWarning(ERR_MSG1)
            nIndex = -1
        ElseIf nCount <> 1 Then
            ShowWarning("項目を一つだけ選択してください")
            nIndex = -1
        Else
            nIndex = ListViewEx.SelectedIndices(0)
        End If

        Return nIndex
    End Function


    '' メインフォームの選択情報をセットする
    Private Function SetExSel() As Boolean

        Dim i As Integer
        Dim nCount As Integer
        Dim nSelItem As Integer
        Dim nIndex As Integer
        Dim strFile As String

        Dim strTitle As String
        Dim strPathName As String
        Dim nIconIndex As Integer
        Dim nProject As Integer

        ' Returns True when at least one selected row is a file, skipping folder rows. strExSel is
        ' cleared and refilled only past the empty-selection check, holding names with extension,
        ' e.g. row "beam" of type 1 gives "beam.fst".
        nCount = ListViewEx.SelectedItems.Count
        If nCount = 0 Then
            ShowWarning(ERR_MSG1)
            SetExSel = False
            Exit Function
        End If

        nProject = 0
        strExSel.Clear()
        For i = 0 To nCount - 1
            nSelItem = ListViewEx.SelectedItems(i).Index
            nIndex = ListViewEx.Items(nSelItem).ImageIndex + 1
            If nIndex < FOLDER_INDEX Then
                strFile = strExDir + PATH_CHAR + ListViewEx.Items(nSelItem).SubItems(1).Text + "." + EXT_NAME(nIndex)
                '' 選択情報をセット
                strExSel.Add(Path.GetFileName(strFile))
                nProject = nProject + 1   ' プロジェクトファイルの数
            End If
        Next

        If nProject > 0 Then
            SetExSel = True
        Else
            SetExSel = False
        End If

    End Function

    '' 警告メッセージを表示する
    Private Sub ShowWarning(ByVal strMessage As String)

        MsgBox(strMessage, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "警告")

    End Sub

    Private Sub ShowError()

        MsgBox("操作に失敗しました", MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "致命的エラー")

    End Sub

    ''' <summary>
    ''' Points WebBrowser1 at the fixed information page; any exception from the Uri or the control
    ''' is ignored, leaving the browser as it was.
    ''' </summary>
    Private Sub UpdateBrowser()
        Dim strURL As String

        strURL = "http://www.vendor.example/fst7_info.html"

        Try
            WebBrowser1.Url = New Uri(strURL)
        Catch ex As Exception
        End Try

    End Sub
#End Region

#Region "補助関数"
    ''' <summary>
    ''' Uses the WScript.Shell COM object through late binding to save a desktop shortcut whose
    ''' target is this launcher's file name under strProgramPath, which can differ from the running
    ''' copy's folder when the registry Path value is set.
    ''' </summary>
    Private Sub MakeShortcut()
        Dim objShell As Object
        Dim objShortcut As Object
        Dim strDesktop As String

        objShell = CreateObject("WScript.Shell")
        strDesktop = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        objShortcut = objShell.CreateShortcut(strDesktop + "\FreeStructure7.lnk")

        With objShortcut
            .targetpath = strProgramPath + Path.GetFileName(Application.ExecutablePath)
            .description = "FreeStructure7"
            .save()
        End With

    End Sub

    ''' <summary>
    ''' Opens a document or address with the program the system gives for it. Mono does not hand
    ''' it on to the desktop itself, so there xdg-open is started with the path.
    ''' </summary>
    Private Sub OpenDocument(ByVal strFile As String)
        Try
            ' Only a Win32Exception leads to the fallback; any other exception from Process.Start,
            ' or any from the fallback itself, reaches the caller.
            Process.Start(strFile)
        Catch ex As System.ComponentModel.Win32Exception
            Process.Start("xdg-open", """" + strFile.Replace(PATH_CHAR, Path.DirectorySeparatorChar) + """")
        End Try
    End Sub

    ''' <summary>
    ''' Runs the helper beside this executable, elevated with the "-a" argument, and blocks the form
    ''' until it exits; a missing helper or a failed start shows a message instead.
    ''' </summary>
    Private Sub GetNRInfo()
        Dim strExe As String
        Dim psi As ProcessStartInfo

        strExe = strApp + "FST7NR.exe"
        If File.Exists(strExe) = False Then
            MsgBox("認証情報ファイルが見つかりません", MsgBoxStyle.Critical, "エラー")
            Exit Sub
        End If

        psi = New ProcessStartInfo()
        psi.UseShellExecute = True
        psi.FileName = strExe
        psi.Verb = "runas"
        psi.Arguments = "-a"

        If Not ParentForm Is Nothing Then
            psi.ErrorDialog = True
            psi.ErrorDialogParentHandle = ParentForm.Handle
        End If

        Try
            Dim p As Process = Process.Start(psi)
            p.WaitForExit()
        Catch
            MsgBox("認証情報ファイルの起動に失敗しました", MsgBoxStyle.Critical, "エラー")
            Exit Sub
        End Try

    End Sub
#End Region

#Region "メニュー処理"
    '' リストビューのファイルを管理する
    Private Sub LinkNewFolder_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkNewFolder.LinkClicked
        Dim strFolder As String
        FolderBrowserDialog1.Description = "表示するフォルダを選択してください"
        ' The dialog opens on the current folder; the chosen folder replaces strExDir and the list
        ' is rebuilt.
        FolderBrowserDialog1.SelectedPath = strExDir
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        strFolder = FolderBrowserDialog1.SelectedPath
        If Microsoft.VisualBasic.Right(strFolder, 1) = PATH_CHAR Then
        End If

        strExDir = strFolder
        SearchFiles()
    End Sub

    Private Sub LinkUpperFolder_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkUpperFolder.LinkClicked
        Dim strPath As String

        If strExDir = "" Then Exit Sub

        strPath = Path.GetDirectoryName(strExDir)
        ' Path.GetDirectoryName of "C:\Work" gives "C:\", three characters, so the list never
        ' moves up to a drive root; for a root itself it gives Nothing, which VB compares equal to
        ' "".
        If (strPath = "") OrElse strPath.Length <= 3 Then
            ShowWarning("上位のフォルダを表示できません")
            Exit Sub
        End If

        strExDir = strPath
        SearchFiles()
    End Sub
    Private Sub LinkViewOpt_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkViewOpt.LinkClicked
        Dim dlgViewOpt As ViewOptDlg
        dlgViewOpt = New ViewOptDlg()
        ' The dialog receives the current settings and, on OK, returns the default folder and its
        ' on/off flag; the registry stores "" when the flag is off, which frmMain_Load treats as
        ' no default folder. The folder now listed is left as it is.
        dlgViewOpt.m_strDefaultExDir = strDefaultExDir
        dlgViewOpt.m_strExDir = strExDir
        dlgViewOpt.m_bDefaultExDir = bDefaultExDir
        dlgViewOpt.SetData()


        If dlgViewOpt.ShowDialog() = Windows.Forms.DialogResult.OK Then
            strDefaultExDir = dlgViewOpt.m_strDefaultExDir
            bDefaultExDir = dlgViewOpt.m_bDefaultExDir

            Dim rkReg = Registry.CurrentUser.OpenSubKey(KEY_START, True)
            rkReg.SetValue(VAL_DEFAULT_FOLDER, If(bDefaultExDir, strDefaultExDir, ""))
            rkReg.Close()
        End If
        dlgViewOpt.Dispose()
    End Sub

    Private Sub LinkUpdateData_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkUpdateData.LinkClicked
        If strExDir <> "" Then
            SearchFiles()   '' ファイルリストの更新
        End If
    End Sub

    ''' <summary>
    ''' Column 0 toggles SortContents and rebuilds the rows in scan order or its reverse; columns 1
    ''' and 2 toggle their own flag and give the column index and that flag to ListViewItemComparer
    ''' as the new sorter.
    ''' </summary>
    Private Sub ListViewEx_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles ListViewEx.ColumnClick
        Dim i As Integer
        i = e.Column

        If i = 0 Then
            '' タイプでソート
            '' 並び順の逆転
            ListViewEx.ListViewItemSorter = Nothing
            SortContents = (SortContents + 1) Mod 2
            InitExList()
        ElseIf i = 1 Then
            '' 名前でソート
            SortName = (SortName + 1) Mod 2
            Dim sorter As New ListViewItemComparer(i, SortName)
            ListViewEx.ListViewItemSorter = sorter
        ElseIf i = 2 Then
            '' 日付でソート
            SortTime = (SortTime + 1) Mod 2
            Dim sorter As New ListViewItemComparer(i, SortTime)
            ListViewEx.ListViewItemSorter = sorter
        End If
    End Sub

    ''' <summary>
    ''' Double-click and LinkRun share RunFromEx, so both launch a file or enter a folder.
    ''' </summary>
    Private Sub ListViewEx_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListViewEx.DoubleClick
        RunFromEx()
    End Sub

    Private Sub LinkRun_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkRun.LinkClicked
        RunFromEx()
    End Sub

    Private Sub LinkCopy_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkCopy.LinkClicked
        Dim i As Integer
        Dim bSel As Boolean
        Dim strSrcFile As String
        Dim strDstFile As String
        Dim strDstDir As String

        ' At least one selected file is needed; SetExSel ignores folder rows.
        bSel = SetExSel()
        If bSel = False Then
            ListViewEx.SelectedItems.Clear()
            Exit Sub
        End If

        strSrcFile = ""
        strDstFile = ""
        strDstDir = ""

        FolderBrowserDialog1.Description = "コピー先のフォルダを指定してください"
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            ListViewEx.SelectedItems.Clear()
            Exit Sub
        End If
        strDstDir = FolderBrowserDialog1.SelectedPath
        If strDstDir = strExDir Then
            ShowWarning("コピー先とコピー元が同じになっています")
            ListViewEx.SelectedItems.Clear()
            Exit Sub
        End If


        Try
            ' CopyFile overwrites existing targets; the first failure ends the loop, leaving
            ' earlier files copied and later ones untried. The current folder is unchanged, so no
            ' rescan follows.
            For i = 0 To strExSel.Count - 1
                strSrcFile = strExDir + PATH_CHAR & strExSel(i)
                strDstFile = strDstDir + PATH_CHAR & strExSel(i)
                My.Computer.FileSystem.CopyFile(strSrcFile, strDstFile, True)
            Next

        Catch ex As Exception
            ShowWarning("ファイルのコピーに失敗しました")
        End Try

        ListViewEx.SelectedItems.Clear()

    End Sub

    Private Sub LinkMove_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkMove.LinkClicked
        Dim i As Integer
        Dim bSel As Boolean
        Dim strSrcFile As String
        Dim strDstFile As String
        Dim strDstDir As String

        bSel = SetExSel()
        If bSel = False Then
            ListViewEx.SelectedItems.Clear()
            SearchFiles()
            Exit Sub
        End If

        strSrcFile = ""
        strDstFile = ""
        strDstDir = ""

        FolderBrowserDialog1.Description = "移動先のフォルダを指定してください"
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            ListViewEx.SelectedItems.Clear()
            SearchFiles()
            Exit Sub
        End If
        strDstDir = FolderBrowserDialog1.SelectedPath
        If strDstDir = strExDir Then
            ShowWarning("移動先と移動元が同じになっています")
            ListViewEx.SelectedItems.Clear()
            Exit Sub
        End If
        strDstDir = FolderBrowserDialog1.SelectedPath
        If strDstDir = strExDir Then
            ShowWarning("コピー先とコピー元が同じになっています")
            ListViewEx.SelectedItems.Clear()
            Exit Sub
        End If

        ' Moved files leave strExDir, so the list is rescanned afterwards; a failure stops the
        ' loop with earlier files already moved.
        Try
            For i = 0 To strExSel.Count - 1
                strSrcFile = strExDir + PATH_CHAR & strExSel(i)
                strDstFile = strDstDir + PATH_CHAR & strExSel(i)
                My.Computer.FileSystem.MoveFile(strSrcFile, strDstFile, True)
            Next
        Catch ex As Exception
            ShowWarning("ファイルの移動に失敗しました")
        End Try

        ListViewEx.SelectedItems.Clear()
        SearchFiles()

    End Sub

    ''' <summary>
    ''' Renames one file while keeping its type's extension, so the user types only the base name;
    ''' folder rows are refused. File.Move throws when the new name exists or is invalid, ending the
    ''' handler with a warning before any rescan; an unchanged name moves nothing.
    ''' </summary>
    Private Sub LinkRename_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkRename.LinkClicked
        Dim nSel As Integer
        Dim nIndex As Integer
        Dim dlgName As InpNameDlg
        Dim strNewName As String
        Dim strNewFile As String
        Dim strSrcFile As String
        Dim strExt As String

        nSel = GetSelIndex()
        If nSel = -1 Then Exit Sub

        nIndex = ListViewEx.Items(nSel).ImageIndex + 1
        If nIndex = FOLDER_INDEX Then
            ShowWarning("フォルダの名前を変更することはできません")
            ListViewEx.SelectedItems.Clear()
            Exit Sub
        End If
        strSrcFile = strExDir + PATH_CHAR + ListViewEx.Items(nSel).SubItems(1).Text + "." + EXT_NAME(nIndex)

        dlgName = New InpNameDlg()
        dlgName.m_Info1 = "新しいファイル名を入力してください"
        dlgName.m_Info2 = "注） 拡張子の入力は不要です"
        dlgName.m_Name = ListViewEx.Items(nSel).SubItems(1).Text
        dlgName.SetData()
        If dlgName.ShowDialog() = Windows.Forms.DialogResult.OK Then
            strNewName = dlgName.m_Name
            strExt = "." + EXT_NAME(nIndex)
            strNewFile = strExDir + PATH_CHAR + strNewName + strExt

            If strNewFile <> strSrcFile Then
                Try
                    File.Move(strSrcFile, strNewFile)
                    ListViewEx.Items(nSel).SubItems(1).Text = strNewName
                Catch ex As Exception
                    ShowWarning("ファイル名の変更に失敗しました")
                    dlgName.Dispose()
                    Exit Sub
                End Try
            End If
        End If

        dlgName.Dispose()
        ListViewEx.SelectedItems.Clear()
        SearchFiles()

    End Sub

    ''' <summary>
    ''' Creates a subfolder of strExDir from the entered name; the list is rescanned only when
    ''' bShowFolder is True, since folders are not listed otherwise.
    ''' </summary>
    Private Sub LinkMakeDir_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkMakeDir.LinkClicked
        Dim dlgName As InpNameDlg
        Dim strPath As String
        Dim strName As String

        If strExDir = "" Then
            ShowWarning("現在のフォルダが指定されていません")
            Exit Sub
        End If

        dlgName = New InpNameDlg()
        dlgName.m_Info1 = "現在のフォルダ内に新しいフォルダを作成します"
        dlgName.m_Info2 = "新しいフォルダ名を入力してください"
        dlgName.m_Name = ""
        dlgName.SetData()

        If dlgName.ShowDialog() = Windows.Forms.DialogResult.OK Then
            strPath = strExDir + PATH_CHAR + dlgName.m_Name

            If Directory.Exists(strPath) = True Then
                ShowWarning("同名のフォルダがすでに存在します")
            Else

                Try
                    Directory.CreateDirectory(strPath)
                Catch ex As Exception
                    ShowWarning("フォルダの作成に失敗しました")
                End Try
            End If
        End If

        dlgName.Dispose()

        If bShowFolder Then
            SearchFiles()
        End If

    End Sub

    Private Sub LinkDelete_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkDelete.LinkClicked
        Dim i As Integer
        Dim bSel As Boolean
        Dim strFile As String

        bSel = SetExSel()
        If bSel = False Then
            ListViewEx.SelectedItems.Clear()
            SearchFiles()
            Exit Sub
        End If

        strFile = ""
        Try
            For i = 0 To strExSel.Count - 1
                strFile = strExDir + PATH_CHAR & strExSel(i)
                ' Each file goes to the Recycle Bin; with UICancelOption.ThrowException a cancel
                ' in the system dialog throws, and the empty Catch then skips the remaining files.
                ' The list is rescanned in every case.
                My.Computer.FileSystem.DeleteFile(strFile, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.SendToRecycleBin, FileIO.UICancelOption.ThrowException)
            Next
        Catch ex As Exception
        End Try

        ListViewEx.SelectedItems.Clear()
        SearchFiles()

    End Sub

    '' ユーザー定義ファイルの格納先
    Private Sub LinkUserPath_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkUserPath.LinkClicked
        ' The chosen folder is shown and stored under VAL_USER_PATH; frmMain_Load uses it on the
        ' next start only if it still exists.
        FolderBrowserDialog1.Description = "ユーザー定義ファイルの格納先を選択してください"
        If Directory.Exists(strUserPath) = True Then
            FolderBrowserDialog1.SelectedPath = strUserPath
        End If
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        strUserPath = FolderBrowserDialog1.SelectedPath
        txtUserPath.Text = strUserPath

        Dim rkReg = Registry.CurrentUser.OpenSubKey(KEY_START, True)
        rkReg.SetValue(VAL_USER_PATH, strUserPath)
        rkReg.Close()
    End Sub

    Private Sub LinkClose_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkClose.LinkClicked
        Me.Close()
    End Sub

    Private Sub LinkTutrial_2D_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkTutrial_2D.LinkClicked
        Dim strFile As String

        ' Each tutorial link opens a PDF from Docs under strProgramPath, checking first that it
        ' exists so a missing file gives a message rather than a failed start.
        strFile = strProgramPath + "Docs\Tutrial_2D.pdf"
        If File.Exists(strFile) = False Then
            MsgBox(ERR_MSG2, MsgBoxStyle.Critical, "エラー")
            Exit Sub
        End If
        OpenDocument(strFile)

    End Sub

    Private Sub LinkTutrial_3D_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkTutrial_3D.LinkClicked
        Dim strFile As String

        strFile = strProgramPath + "Docs\Tutrial_3D.pdf"
        If File.Exists(strFile) = False Then
            MsgBox(ERR_MSG2, MsgBoxStyle.Critical, "エラー")
            Exit Sub
        End If
        OpenDocument(strFile)

    End Sub

    Private Sub LinkTutrial_Bld_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkTutrial_Bld.LinkClicked
        Dim strFile As String

        strFile = strProgramPath + "Docs\Tutrial_Bld.pdf"
        If File.Exists(strFile) = False Then
            MsgBox(ERR_MSG2, MsgBoxStyle.Critical, "エラー")
            Exit Sub
        End If
        OpenDocument(strFile)

    End Sub

    Private Sub LinkTutrial_Fem_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkTutrial_Fem.LinkClicked
        Dim strFile As String

        strFile = strProgramPath + "Docs\Tutrial_Fem.pdf"
        If File.Exists(strFile) = False Then
            MsgBox(ERR_MSG2, MsgBoxStyle.Critical, "エラー")
            Exit Sub
        End If
        OpenDocument(strFile)

    End Sub

    ''' <summary>
    ''' Type codes 1 to 4 select the executable from EXE_NAME; the empty parameter starts it without
    ''' a file.
    ''' </summary>
    Private Sub Link2D_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Link2D.MouseClick
        RunExe(1, "")
    End Sub

    Private Sub Link3D_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Link3D.MouseClick
        RunExe(2, "")
    End Sub

    Private Sub LinkBld_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LinkBld.MouseClick
        RunExe(3, "")
    End Sub

    Private Sub LinkFem_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LinkFem.MouseClick
        RunExe(4, "")
    End Sub

    '' 情報の更新
    Private Sub LinkUpdateInfo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkUpdateInfo.LinkClicked
        UpdateBrowser()
    End Sub

    '' プログラムの更新
    Private Sub LinkUpdate_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkUpdate.LinkClicked
        Dim strFile As String

        ' Refused when nTrial is above zero; otherwise the updater beside this executable is
        ' started with Process.Start, without the runas verb used by RunExe.
        If nTrial > 0 Then
            MsgBox("体験版ではこの機能は使えません", MsgBoxStyle.Exclamation, "警告")
            Exit Sub
        End If

        strFile = strApp + "wiseupdt.exe"
        If File.Exists(strFile) = False Then
            MsgBox("wiseupdt.exe が見つかりません", MsgBoxStyle.Critical, "エラー")
            Exit Sub
        End If
        Process.Start(strFile)
    End Sub

    Private Sub LinkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkHelp.LinkClicked
        ' strHelp was cleared at load when the help file was missing, so no new existence check is
        ' made here.
        If strHelp <> "" Then
            OpenDocument(strHelp)
        Else
            MsgBox("FST7.chm が見つかりません", MsgBoxStyle.Critical, "エラー")
        End If
    End Sub

    '' historyをブラウザで表示する
    Private Sub LinkHistory_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkHistory.LinkClicked
        Dim strFile As String

        ' As with the tutorial links, the page is checked in Docs under strProgramPath before it
        ' is opened.
        strFile = strProgramPath + "Docs\history.htm"
        If File.Exists(strFile) = False Then
            MsgBox("history.htm が見つかりません", MsgBoxStyle.Critical, "エラー")
            Exit Sub
        End If
        OpenDocument(strFile)

    End Sub

    Private Sub LinkAbout_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkAbout.LinkClicked
        Dim strFile As String

        strFile = strProgramPath + "Docs\about.htm"
        If File.Exists(strFile) = False Then
            MsgBox("about.htm が見つかりません", MsgBoxStyle.Critical, "エラー")
            Exit Sub
        End If
        OpenDocument(strFile)

    End Sub

    Private Sub LinkManual_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkManual.LinkClicked
        ' OpenDocument hands a web address to the system's default handler the same way as a file
        ' path.
        OpenDocument("http://www.vendor.example/manual.html")
    End Sub

    Private Sub LinkActivate_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkActivate.LinkClicked
        GetNRInfo()
    End Sub
#End Region

    Private Sub frmMain_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim nRet As MsgBoxResult
        Dim strMsg As String
        Dim rkReg As RegistryKey

        ' Paint runs many times and the message box itself causes repaints, so the flag is set to
        ' 1 before asking; the prompt thus appears at most once per run, and the stored nonzero
        ' value keeps it from returning on later starts.
        If nShowActivate = 0 Then
            nShowActivate = 1
            strMsg = "デスクトップにプログラムのショートカットを作成しますか?"
            nRet = MsgBox(strMsg, MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "確認")
            If nRet = MsgBoxResult.Yes Then
                MakeShortcut()
            End If

            '' レジストリにデータを書き込む
            rkReg = Registry.CurrentUser.OpenSubKey(KEY_START, True)
            rkReg.SetValue(VAL_ACTIVATE, nShowActivate)
            rkReg.Close()
        End If

    End Sub
End Class

End Namespace
