Namespace RCS8
''' <summary>
''' 各ツールが共有する変数。
''' </summary>
Public Module Globals
    'ツールの表題(各ツールが起動時に設定し、バージョン情報に表示する)
    Public g_strProjectName As String
End Module
End Namespace
