Imports クイズゲーム.My

Public Class ReceptionTests
    Private ReadOnly ini As String = IO.Path.Combine(クイズゲーム.受付.GetAppPath(), "user.ini")

    <Theory>
    <InlineData("TreeView1", "A1", "平成20年度 宅建業法")>
    <InlineData("TreeView2", "2", "平成19年度試験")>
    Public Sub 年度を選ぶと問題をTestに読み込みModeを開く(ByVal tree As String, ByVal node As String, ByVal title As String)
        Ui.Run(Sub()
                   Dim reception As クイズゲーム.受付 = MyProject.Forms.受付
                   reception.Show()
                   Dim view As TreeView = CType(reception.Panel1.Controls(tree), TreeView)
                   view.SelectedNode = view.Nodes.Find(node, True)(0)
                   Dim table As DataTable = MyProject.Forms.Test.DataSet1.問題用紙
                   Assert.True(MyProject.Forms.Test.Visible)
                   Assert.Equal(3, table.Rows.Count)
                   Assert.Equal(title, table.Rows(0)("問題ラベル"))
                   Dim mode As クイズゲーム.Mode = MyProject.Forms.Mode
                   Assert.True(mode.Visible)
                   Assert.Equal({title, "出題数：2", "合格規準：1問以上正解で合格", "問題数：2"},
                                {mode.Label1.Text, mode.Label2.Text, mode.Label3.Text, mode.Label4.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub 親ノードは何も読み込まない()
        Ui.Run(Sub()
                   MyProject.Forms.受付.Show()
                   MyProject.Forms.受付.TreeView1.SelectedNode = MyProject.Forms.受付.TreeView1.Nodes.Find("T1", True)(0)
                   Assert.Empty(Application.OpenForms.OfType(Of クイズゲーム.Test))
                   Assert.Empty(Application.OpenForms.OfType(Of クイズゲーム.Mode))
               End Sub)
    End Sub

    <Fact>
    Public Sub 初めてのユーザーには登録を頼みユーザー設定を開く()
        Ui.Run(Sub()
                   IO.File.Delete(ini)
                   Dim reception As クイズゲーム.受付 = MyProject.Forms.受付
                   reception.Show()
                   Assert.Equal("Beginner Collegeへようこそ。", reception.Label1.Text)
                   reception.Timer2.Interval = 50
                   Ui.Pump(300)
                   Assert.Equal("受講される前に、ユーザー設定の登録をお願いします。", reception.Label1.Text)
                   Assert.True(MyProject.Forms.User.Visible)
                   Assert.Equal(1, MyProject.Forms.User.UserMode)
               End Sub)
    End Sub

    <Fact>
    Public Sub 登録済みのユーザーには受講内容を案内する()
        Ui.Run(Sub()
                   IO.File.WriteAllText(ini, "太郎")
                   Try
                       Dim reception As クイズゲーム.受付 = MyProject.Forms.受付
                       reception.Show()
                       Assert.Equal("お疲れ様です。", reception.Label1.Text)
                       reception.Timer1.Interval = 50
                       Ui.Pump(300)
                       Assert.Equal("受講する課題を" & vbCrLf & "クリックして下さいね。", reception.Label1.Text)
                       Assert.Empty(Application.OpenForms.OfType(Of クイズゲーム.User))
                   Finally
                       IO.File.Delete(ini)
                   End Try
               End Sub)
    End Sub

    <Theory>
    <InlineData(DialogResult.Yes)>
    <InlineData(DialogResult.No)>
    Public Sub タイトルへは確認してから戻る(ByVal answer As DialogResult)
        Ui.Run(Sub()
                   Dim reception As クイズゲーム.受付 = MyProject.Forms.受付
                   reception.Show()
                   Ui.Answer(answer)
                   reception.タイトルへTToolStripMenuItem.PerformClick()
                   Assert.Equal("問題を終了しタイトルへ戻りますか？", Ui.Messages.Single())
                   Assert.Equal(answer = DialogResult.No, reception.Visible)
                   Assert.Equal(answer = DialogResult.Yes, Application.OpenForms.OfType(Of クイズゲーム.Title).Any())
               End Sub)
    End Sub

    <Fact>
    Public Sub 目次はブラウザーでマニュアルを開く()
        Ui.Run(Sub()
                   MyProject.Forms.受付.Show()
                   Dim page As String = Ui.Output(Sub() MyProject.Forms.受付.目次CToolStripMenuItem.PerformClick())
                   Dim manual As String = IO.Path.Combine(クイズゲーム.受付.GetAppPath(), "manual.htm")
                   Assert.True(IO.File.Exists(manual))
                   Assert.Equal("iexplore: " & manual, page)
               End Sub)
    End Sub

    <Fact>
    Public Sub バージョン情報はバージョンを表示する()
        Ui.Run(Sub()
                   MyProject.Forms.受付.Show()
                   MyProject.Forms.受付.バージョン情報AToolStripMenuItem1.PerformClick()
                   Dim about As クイズゲーム.AboutBox1 = MyProject.Forms.AboutBox1
                   Assert.True(about.Visible)
                   Assert.Equal({"Beginner College", "バージョン 1.0.0.0"}, {about.LabelTitle.Text, about.LabelVersion.Text})
               End Sub)
    End Sub
End Class
