Public Class Mode

    '読み込んだ問題の共通項目(1行目)と問題数を表示する
    Private Sub Mode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mondai As DataTable = Test.DataSet1.問題用紙
        Label1.Text = mondai.Rows(0).Item("問題ラベル").ToString
        Label2.Text = "出題数：" & mondai.Rows(0).Item("問題形式").ToString
        Label3.Text = "合格規準：" & mondai.Rows(0).Item("問題文").ToString
        Label4.Text = "問題数：" & (mondai.Rows.Count - 1).ToString
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
