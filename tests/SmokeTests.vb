Public Class SmokeTests
    <Fact>
    Public Sub MsgBoxIsClosed()
        Using closer As New DialogCloser()
            Dim r = MsgBox("本文です", MsgBoxStyle.YesNo, "題名")
            Assert.Equal(MsgBoxResult.Ok, r)
            Assert.Contains("本文です", closer.Seen(0))
        End Using
    End Sub
End Class
