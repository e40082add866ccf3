' 001_App (RCS8.dll) の使用例: どのプログラムも開かない 2 つのフォームを開く。
' 参照: 001_App/src/App.vbproj (System.Windows.Forms)
Module ShowForms
    Sub Main()
        RCS8.g_strProjectName = "小梁の設計"
        Dim f As New JointCalc.Forms.MainForm()
        f.Show()
        Dim p As New ShapeForms.ParameterForm()
        ' ShowDialog(f) opens the parameter form modally over the main form, and ShapeName is
        ' printed only when OK closes it.
        If p.ShowDialog(f) = System.Windows.Forms.DialogResult.OK Then
            System.Console.WriteLine(p.ShapeName)
        End If
        System.Windows.Forms.Application.Run(f)
    End Sub
End Module
