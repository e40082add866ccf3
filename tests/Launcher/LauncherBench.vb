Imports System.Drawing
Imports System.Reflection
Imports Microsoft.Win32

''' <summary>
''' Sets up a run of the launcher: a program folder in the temp folder holding the host stand-in
''' under the four program names, the registry value Path pointing at it, and BROWSER set so that
''' xdg-open opens nothing. Dispose closes the form, ends every process started on the folder and
''' puts the registry key back as it was.
''' </summary>
Public Class LauncherBench
    Implements IDisposable

    Public Const KEY_START = "Software\Structure\FreeStructure7\Startup"
    Public Shared ReadOnly ExeNames() As String = {"FST7_2D.Exe", "FST7_3D.Exe", "FST7_BLD.Exe", "FST7_FEM.Exe"}

    Public ReadOnly ProgDir As String = Path.Combine(Path.GetTempPath(), "fst7dl-" & Guid.NewGuid().ToString("N")) & "/"
    ''' <summary>The program folder as the registry holds it, without the last separator.</summary>
    Public ReadOnly RegDir As String = ProgDir.TrimEnd("/"c)
    Public Form As Form
    Private ReadOnly m_Saved As New Dictionary(Of String, Object)
    Private ReadOnly m_HadKey As Boolean
    Private ReadOnly m_Browser As String = Environment.GetEnvironmentVariable("BROWSER")

    Public Sub New(Optional ByVal nShowActivate As Integer = 1)
        Directory.CreateDirectory(ProgDir)
        For Each strName In ExeNames
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "HostStandIn.exe"), ProgDir & strName)
        Next
        Dim rk = Registry.CurrentUser.OpenSubKey(KEY_START)
        m_HadKey = rk IsNot Nothing
        If m_HadKey Then
            For Each strName In rk.GetValueNames()
                m_Saved(strName) = rk.GetValue(strName)
            Next
            rk.Close()
        End If
        Registry.CurrentUser.DeleteSubKeyTree(KEY_START, False)
        rk = Registry.CurrentUser.CreateSubKey(KEY_START)
        rk.SetValue("Path", RegDir)
        rk.SetValue("ShowActivate", nShowActivate)
        rk.Close()
        Environment.SetEnvironmentVariable("BROWSER", "/bin/true")
    End Sub

    ''' <summary>Makes and shows the launcher's main form, so that Load runs.</summary>
    Public Function Open() As Form
        Form = New FST7DL.frmMain()
        Form.Show()
        Ctl(Of TabControl)("TabControl1").SelectedTab = Ctl(Of TabPage)("TabPage2")
        Application.DoEvents()
        Return Form
    End Function

    Public Function Value(ByVal strName As String) As Object
        Using rk = Registry.CurrentUser.OpenSubKey(KEY_START)
            Return If(rk Is Nothing, Nothing, rk.GetValue(strName))
        End Using
    End Function

    Public Sub SetValue(ByVal strName As String, ByVal objValue As Object)
        Using rk = Registry.CurrentUser.OpenSubKey(KEY_START, True)
            rk.SetValue(strName, objValue)
        End Using
    End Sub

    ''' <summary>A control or component of a form by its designer name.</summary>
    Public Shared Function Ctl(Of T)(ByVal frm As Object, ByVal strName As String) As T
        Return CType(frm.GetType().GetProperty(strName, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(frm), T)
    End Function

    Public Function Ctl(Of T)(ByVal strName As String) As T
        Return Ctl(Of T)(Form, strName)
    End Function

    ''' <summary>Clicks a link of the form as the user would, through its own event.</summary>
    Public Sub Click(ByVal strName As String)
        Dim lnk = Ctl(Of LinkLabel)(strName)
        If strName Like "Link2D" OrElse strName Like "Link3D" OrElse strName Like "LinkBld" OrElse strName Like "LinkFem" Then
            Invoke(lnk, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
        Else
            Invoke(lnk, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(New LinkLabel.Link()))
        End If
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Clicks a link with the mouse as the user does: the left button goes down and up on the
    ''' middle of the link's text where the label aligns it, sent to its window procedure as the
    ''' system delivers them. The text must be painted there first, in both its halves.
    ''' </summary>
    Public Sub MouseClick(ByVal strName As String)
        Dim lnk = Ctl(Of LinkLabel)(strName)
        Dim sz = TextRenderer.MeasureText(lnk.Text, lnk.Font)
        ' TextAlign is 2 ^ (4 * row + column), row and column 0 to 2 from the top left.
        Dim n = CInt(Math.Log(lnk.TextAlign, 2))
        Dim x = (lnk.Width - sz.Width) * (n Mod 4) \ 2, y = (lnk.Height - sz.Height) * (n \ 4) \ 2
        Using bmp As New Bitmap(lnk.Width, lnk.Height)
            lnk.DrawToBitmap(bmp, New Rectangle(0, 0, lnk.Width, lnk.Height))
            For Each x0 In {x, x + sz.Width \ 2}
                Assert.True(Enumerable.Range(x0, sz.Width \ 2).Any(Function(px) Enumerable.Range(y, sz.Height).Any(Function(py) px < bmp.Width AndAlso py < bmp.Height AndAlso bmp.GetPixel(px, py).GetBrightness() < 0.4)), strName & " is not painted")
            Next
        End Using
        Dim pos As New IntPtr((y + sz.Height \ 2) << 16 Or (x + sz.Width \ 2))
        ' WM_LBUTTONDOWN with the left button held, then WM_LBUTTONUP.
        For Each m In {Message.Create(lnk.Handle, &H201, New IntPtr(1), pos), Message.Create(lnk.Handle, &H202, IntPtr.Zero, pos)}
            lnk.GetType().GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(lnk, {m})
        Next
        Application.DoEvents()
    End Sub

    Public Shared Sub Invoke(ByVal obj As Object, ByVal strMethod As String, ByVal arg As Object)
        obj.GetType().GetMethod(strMethod, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {arg.GetType()}, Nothing).Invoke(obj, {arg})
    End Sub

    ''' <summary>The list rows as "type|name".</summary>
    Public Function Rows() As List(Of String)
        Return Ctl(Of ListView)("ListViewEx").Items.Cast(Of ListViewItem)().Select(Function(it) it.Text & "|" & it.SubItems(1).Text).ToList()
    End Function

    Public Sub SelectRows(ParamArray strNames() As String)
        For Each it As ListViewItem In Ctl(Of ListView)("ListViewEx").Items
            it.Selected = strNames.Contains(it.SubItems(1).Text)
        Next
    End Sub

    ''' <summary>Answers a folder browser with the given folder; other dialogs get OK.</summary>
    Public Function ChooseFolder(ByVal strDir As String) As Func(Of Form, DialogResult)
        Return Function(f)
                   Ctl(Of FolderBrowserDialog)("FolderBrowserDialog1").SelectedPath = strDir
                   Return DialogResult.OK
               End Function
    End Function

    ''' <summary>Ids of the running processes whose command line holds the text.</summary>
    Public Shared Function Started(ByVal strText As String) As List(Of Integer)
        Dim lst As New List(Of Integer)
        For Each strProc In Directory.GetDirectories("/proc")
            Dim nId As Integer
            If Not Integer.TryParse(Path.GetFileName(strProc), nId) OrElse nId = Process.GetCurrentProcess().Id Then Continue For
            Try
                If File.ReadAllText(strProc & "/cmdline").Replace(ChrW(0), " ").Contains(strText) Then lst.Add(nId)
            Catch
            End Try
        Next
        Return lst
    End Function

    ''' <summary>Waits until a process whose command line holds the text runs; gives its command line.</summary>
    Public Shared Function WaitStarted(ByVal strText As String) As String
        For i = 1 To 300
            For Each nId In Started(strText)
                Try
                    Return File.ReadAllText("/proc/" & nId & "/cmdline").Replace(ChrW(0), " ")
                Catch
                End Try
            Next
            Threading.Thread.Sleep(10)
        Next
        Return ""
    End Function

    Public Shared Sub KillStarted(ByVal strText As String)
        For Each nId In Started(strText)
            Try
                Process.GetProcessById(nId).Kill()
            Catch
            End Try
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Form IsNot Nothing Then Form.Dispose()
        KillStarted(RegDir)
        Try
            Directory.Delete(ProgDir, True)
        Catch
        End Try
        Registry.CurrentUser.DeleteSubKeyTree(KEY_START, False)
        If m_HadKey Then
            Using rk = Registry.CurrentUser.CreateSubKey(KEY_START)
                For Each kv In m_Saved
                    rk.SetValue(kv.Key, kv.Value)
                Next
            End Using
        End If
        Environment.SetEnvironmentVariable("BROWSER", m_Browser)
    End Sub
End Class
