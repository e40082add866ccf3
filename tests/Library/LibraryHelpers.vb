Imports System.Reflection

''' <summary>Drives the library's forms in a test: link clicks, modal runs and the print-style registry key.</summary>
Public Module LibraryHelpers

    Public Sub ClickLink(ByVal l As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic) _
            .Invoke(l, New Object() {New LinkLabelLinkClickedEventArgs(l.Links(0))})
    End Sub

    ''' <summary>Raises Activated as a window manager would; Xvfb has none, so Mono never activates a window.</summary>
    Public Sub Activate(ByVal f As Form)
        GetType(Form).GetMethod("OnActivated", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Brings f to the front, as a click on its window does, and types keys (SendKeys syntax)
    ''' into its focused control once the window manager has made it the active window.</summary>
    Public Sub TypeKeys(ByVal f As Form, ByVal strKeys As String)
        f.Activate()
        Dim t = Date.Now
        While Form.ActiveForm IsNot f AndAlso (Date.Now - t).TotalSeconds < 10
            Application.DoEvents()
        End While
        SendKeys.SendWait(strKeys)
    End Sub

    ''' <summary>Puts splash.png (shipped beside the test assembly) beside the library's shadow copy, where
    ''' AboutForm looks for it.</summary>
    Public Sub PlaceSplash()
        Dim strTo = Path.Combine(Path.GetDirectoryName(GetType(Global.Dialogs.AboutForm).Assembly.Location), "splash.png")
        If Not File.Exists(strTo) Then File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "splash.png"), strTo)
    End Sub

    ''' <summary>Shows f modally, runs act once it is shown, and returns what ShowDialog answered.
    ''' DialogCloser answers Cancel if act leaves the dialog open.</summary>
    Public Function RunModal(ByVal f As Form, ByVal act As Action) As DialogResult
        AddHandler f.Shown, Sub(s, e)
                                Activate(f)
                                act()
                            End Sub
        Using New DialogCloser(Function(x) DialogResult.Cancel)
            Return f.ShowDialog()
        End Using
    End Function

    ''' <summary>Saves the print-style key, deletes it for the test, and puts it back on Dispose.</summary>
    Public Class SavedPrnStyle
        Implements IDisposable
        Private ReadOnly m_Saved As New Dictionary(Of String, Object)
        Private ReadOnly m_Had As Boolean

        Public Sub New()
            Using k = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(Configuration.PrinterKeyPath)
                m_Had = k IsNot Nothing
                If m_Had Then
                    For Each n In k.GetValueNames()
                        m_Saved(n) = k.GetValue(n)
                    Next
                End If
            End Using
            Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(Configuration.PrinterKeyPath, False)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(Configuration.PrinterKeyPath, False)
            If m_Had Then
                Using k = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(Configuration.PrinterKeyPath)
                    For Each p In m_Saved
                        k.SetValue(p.Key, p.Value)
                    Next
                End Using
            End If
        End Sub
    End Class
End Module
