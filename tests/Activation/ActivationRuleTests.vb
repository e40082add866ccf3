Imports FST7NR

''' <summary>The rules the activation jobs rest on: the product key check and the error texts.</summary>
Public Class ActivationRuleTests

    <Fact>
    Public Sub ActivationKeyOfNineteenCharsWithLetterIsRefused()
        Using frm As frmActivate = ActivationJobTests.OpenActivate()
            Using c As New DialogCloser()
                ' Nineteen characters including spaces, but the last one is a letter. The check
                ' therefore looks at the digits themselves, not only the length.
                ActivationJobTests.ClickNext(frm, "1234 5678 9012 3456 78A")
                Assert.Equal(1, c.Seen.Count)
                Assert.Contains("プロダクトキーが19桁の数字になっていません", c.Seen(0))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ActivationErrorMessages()
        ' Codes 0 and 500 give empty text, while a code the helper does not know gives 不明なエラー.
        Assert.Equal("", ActivationHelper.GetAPIErrorMessage(0))
        Assert.Equal("", ActivationHelper.GetAPIErrorMessage(500))
        Assert.Equal("不明なエラー", ActivationHelper.GetAPIErrorMessage(9999))
    End Sub
End Class
