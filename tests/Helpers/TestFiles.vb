Imports System.Reflection

''' <summary>What the tests of several parts share: the repository's files, fresh temp names and the forms' own members.</summary>
Public Module TestFiles

    ''' <summary>A file of the repository, found upward from the tests' folder.</summary>
    Public Function RepoFile(ParamArray parts() As String) As String
        Dim strRel As String = Path.Combine(parts)
        Dim d As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(d, strRel))
            d = Path.GetDirectoryName(d.TrimEnd("/"c))
        Loop
        Return Path.Combine(d, strRel)
    End Function

    Public Function TempName(strPrefix As String, strExt As String) As String
        Return Path.Combine(Path.GetTempPath(), strPrefix & Guid.NewGuid().ToString("N") & strExt)
    End Function

    ''' <summary>Calls a private method of the object, as its own handlers do.</summary>
    Public Function CallPrivate(obj As Object, strName As String, ParamArray args() As Object) As Object
        Return obj.GetType().GetMethod(strName, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(obj, args)
    End Function
End Module
