Public Class Test

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        問題作成.Show()
        Me.Hide()
    End Sub
End Class
