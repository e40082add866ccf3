Imports App.ColumnDesign.Forms

''' <summary>
''' Starts the column tool's ColumnDesignForm as the program does (a file on its command line) and
''' reaches its own members.
''' </summary>
Friend Module ColumnHelpers

    Friend Function ColumnStart(strPath As String) As ColumnDesignForm
        RCS8.CmdLineArgs = {"SCol2.exe", strPath}
        Dim f As New ColumnDesignForm
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Runs a handler of the form with an empty event.</summary>
    Friend Sub ColumnClick(f As ColumnDesignForm, strName As String, Optional sender As Object = Nothing)
        CallPrivate(f, strName, sender, EventArgs.Empty)
        Application.DoEvents()
    End Sub

    ''' <summary>The example file that ships with the tool.</summary>
    Friend Function ColumnExample() As String
        Return RepoFile("003_App", "example", "columns.xml")
    End Function

    ''' <summary>
    ''' Answers the library's title selection with record n checked, through its own OK button.
    ''' </summary>
    Friend Sub ColumnChoose(d As Form, n As Integer)
        CType(ColumnList(d), CheckedListBox).SetItemChecked(n, True)
        CType(d.Controls.Find("OkButton", True)(0), Button).PerformClick()
    End Sub

    ''' <summary>The title list of a library dialog, filled as on its first activation.</summary>
    Friend Function ColumnList(d As Form) As ListBox
        Dim list As ListBox = CType(d.Controls.Find("TitleList", True)(0), ListBox)
        If list.Items.Count = 0 Then Activate(d)
        Return list
    End Function

    ''' <summary>
    ''' Answers a file dialog through its own Save or Open button, which keeps the FileName set
    ''' before; other dialogs (the question whether to overwrite) get Yes.
    ''' </summary>
    Friend Function ColumnFileAnswer(d As Form) As DialogResult
        For Each b As Button In d.Controls.OfType(Of Button)()
            If b.Text = "Save" Or b.Text = "Open" Then
                b.PerformClick()
                Return DialogResult.None
            End If
        Next
        Return DialogResult.Yes
    End Function

    ''' <summary>Closes the form, answering No to the question about changes.</summary>
    Friend Sub ColumnClose(f As ColumnDesignForm)
        Using New DialogCloser(Function(d) DialogResult.No)
            f.Close()
        End Using
        f.Dispose()
    End Sub

End Module
