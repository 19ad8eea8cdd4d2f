Public Class Title

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        受付.Show()
    End Sub
End Class
