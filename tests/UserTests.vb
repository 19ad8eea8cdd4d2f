Imports クイズゲーム.My

Public Class UserTests
    ''' <summary>
    ''' Each test rewrites this user file before it runs and deletes it afterwards.
    ''' </summary>
    Private ReadOnly ini As String = IO.Path.Combine(クイズゲーム.受付.GetAppPath(), "user.ini")

    'before と after は user.ini の行 (カンマ区切り、"" はファイルなし)
    <Theory>
    <InlineData(1, "", "花子", "花子")>
    <InlineData(2, "太郎,花子", "花子", "花子,太郎")>
    <InlineData(3, "太郎,花子", "次郎", "次郎,花子")>
    <InlineData(4, "太郎,花子", "花子", "太郎")>
    <InlineData(4, "太郎", "太郎", "")>
    Public Sub メニューから開いたユーザー設定がuser_iniを書き換える(ByVal mode As Integer, ByVal before As String, ByVal name As String, ByVal after As String)
        ' Traced through the cases: mode 2 with 太郎,花子 and 花子 moves 花子 to the first line; mode 3
        ' replaces the first line 太郎 with 次郎; mode 4 removes the chosen name, and removing the
        ' only name leaves no lines.
        Ui.Run(Sub()
                   Write(before)
                   Try
                       Dim reception As クイズゲーム.受付 = MyProject.Forms.受付
                       reception.Show()
                       Dim menu As ToolStripMenuItem() = {reception.新規作成ToolStripMenuItem, reception.ユーザー変更ToolStripMenuItem,
                                                          reception.名前変更ToolStripMenuItem, reception.ユーザー削除ToolStripMenuItem}
                       ' mode picks a menu item by its zero-based position, so 1 to 4 follow the
                       ' order of the array.
                       menu(mode - 1).PerformClick()
                       Dim user As クイズゲーム.User = MyProject.Forms.User
                       Assert.Equal(mode, user.UserMode)
                       ' A DropDownList box accepts only one of its items, so the name is selected
                       ' there and typed into the other styles.
                       If user.ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList Then
                           user.ComboBox1.SelectedItem = name
                       Else
                           user.ComboBox1.Text = name
                       End If
                       user.Button1.PerformClick()
                       Assert.False(user.Visible)
                       Assert.Equal(after, Read())
                   Finally
                       ' The file is deleted in Finally so that a failed assertion does not leave
                       ' it behind for the next test.
                       IO.File.Delete(ini)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub 名前が空なら知らせて何も変えない()
        Ui.Run(Sub()
                   Write("太郎")
                   Try
                       MyProject.Forms.受付.Show()
                       MyProject.Forms.受付.新規作成ToolStripMenuItem.PerformClick()
                       ' This is registered before the click because the warning box is modal, and
                       ' the click returns only after the timer answers it.
                       Ui.Answer(DialogResult.OK)
                       MyProject.Forms.User.Button1.PerformClick()
                       Assert.Equal("ユーザー名を入力してください。", Ui.Messages.Single())
                       Assert.True(MyProject.Forms.User.Visible)
                       Assert.Equal("太郎", Read())
                   Finally
                       IO.File.Delete(ini)
                   End Try
               End Sub)
    End Sub

    Private Sub Write(ByVal names As String)
        IO.File.Delete(ini)
        ' An empty string means no file; otherwise the file gets one name per line.
        If names <> "" Then IO.File.WriteAllLines(ini, names.Split(","c))
    End Sub

    Private Function Read() As String
        If Not IO.File.Exists(ini) Then Return ""
        ' A missing file and an empty file both read back as the empty string.
        Return String.Join(",", IO.File.ReadAllLines(ini))
    End Function
End Class
