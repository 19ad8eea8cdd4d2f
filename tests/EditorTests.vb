Imports クイズゲーム.My

Public Class EditorTests

    'Test の 問題作成 ボタンから問題作成を開く
    Private Function Open() As クイズゲーム.問題作成
        MyProject.Forms.Test.Show()
        MyProject.Forms.Test.Button1.PerformClick()
        Return MyProject.Forms.問題作成
    End Function

    Private Function Cell(ByVal editor As クイズゲーム.問題作成, ByVal row As Integer, ByVal column As String) As String
        Return editor.DataSet1.問題用紙.Rows(row)(column).ToString
    End Function

    <Fact>
    Public Sub 開くと1ページ目の1問目()
        Ui.Run(Sub()
                   Dim editor As クイズゲーム.問題作成 = Open()
                   Assert.True(editor.Visible)
                   Assert.False(MyProject.Forms.Test.Visible)
                   Assert.Equal({"00001", "00002"}, editor.DataSet1.問題用紙.Select(Function(r) r.No_))
                   Assert.Equal({"1", "/ 1"}, {editor.T17.Text, editor.Label19.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub 入力は共通項目と表示中の問題の行に入る()
        Ui.Run(Sub()
                   Dim editor As クイズゲーム.問題作成 = Open()
                   editor.T0.Text = "タイトル"
                   editor.T18.Text = "10"
                   editor.T19.Text = "7問以上"
                   editor.T1.Text = "問1"
                   editor.T2.SelectedIndex = 0
                   editor.T3.Text = "問題文"
                   editor.T4.Text = "選択肢ア"
                   editor.T8.Text = "オ"
                   editor.T9.Text = "ヒント"
                   editor.T10.Text = "解説"
                   editor.T11.Text = "3"
                   editor.T20.Text = "90"
                   editor.T12.Text = "30"
                   Assert.Equal({"タイトル", "10", "7問以上"}, {Cell(editor, 0, "問題ラベル"), Cell(editor, 0, "問題形式"), Cell(editor, 0, "問題文")})
                   Assert.Equal({"問1", "セレクト", "問題文", "選択肢ア", "オ", "ヒント", "解説", "3", "90"},
                                {"問題ラベル", "問題形式", "問題文", "選択肢1", "選択肢5", "ヒント", "解説文", "解答肢", "制限時間"}.Select(Function(c) Cell(editor, 1, c)))
                   Assert.True(editor.henkou)
               End Sub)
    End Sub

    <Fact>
    Public Sub ページ送りと最後のページでの問題追加()
        Ui.Run(Sub()
                   Dim editor As クイズゲーム.問題作成 = Open()
                   editor.Button7.PerformClick()
                   Assert.Equal(2, editor.DataSet1.問題用紙.Count)
                   editor.T1.Text = "問1"
                   editor.Button7.PerformClick()
                   Assert.Equal({"2", "/  2", "00003"}, {editor.T17.Text, editor.Label19.Text, Cell(editor, 2, "No_")})
                   editor.T1.Text = "問2"
                   editor.Button7.PerformClick()
                   Assert.Equal(4, editor.DataSet1.問題用紙.Count)
                   editor.Button5.PerformClick()
                   Assert.Equal({"1", "問1"}, {editor.T17.Text, editor.T1.Text})
                   editor.Button8.PerformClick()
                   Assert.Equal({"3", ""}, {editor.T17.Text, editor.T1.Text})
                   editor.Button6.PerformClick()
                   Assert.Equal({"2", "問2"}, {editor.T17.Text, editor.T1.Text})
                   editor.T17.Text = "1"
                   Assert.Equal("問1", editor.T1.Text)
                   editor.Button7.PerformClick()
                   Assert.Equal({"2", "問2"}, {editor.T17.Text, editor.T1.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub 最初のページで前へを押しても最初のページのまま()
        Ui.Run(Sub()
                   Dim editor As クイズゲーム.問題作成 = Open()
                   editor.T1.Text = "問1"
                   editor.Button6.PerformClick()
                   Assert.Equal({"1", "問1"}, {editor.T17.Text, editor.T1.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub ページ番号が数字でないか最後より後なら直す()
        Ui.Run(Sub()
                   Dim editor As クイズゲーム.問題作成 = Open()
                   editor.T1.Text = "問1"
                   editor.Button7.PerformClick()
                   editor.T1.Text = "問2"
                   For Each typed As String In {"", "a"}
                       editor.T17.Text = typed
                       Assert.Equal({"1", "問1"}, {editor.T17.Text, editor.T1.Text})
                   Next
                   editor.T17.Text = "9"
                   Assert.Equal({"2", "問2"}, {editor.T17.Text, editor.T1.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub 消した入力は消え1文字の入力はページを移っても残る()
        Ui.Run(Sub()
                   Dim editor As クイズゲーム.問題作成 = Open()
                   editor.T1.Text = "問1"
                   editor.T11.Text = "3"
                   editor.T1.Text = ""
                   editor.T11.Text = ""
                   Assert.Equal({"", ""}, {Cell(editor, 1, "問題ラベル"), Cell(editor, 1, "解答肢")})
                   editor.T4.Text = "ア"
                   editor.T12.Text = "5"
                   editor.Button7.PerformClick()
                   editor.Button5.PerformClick()
                   Assert.Equal({"ア", "5"}, {editor.T4.Text, editor.T12.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub 特殊素材の参照で選んだファイルが入る()
        Ui.Run(Sub()
                   Dim editor As クイズゲーム.問題作成 = Open()
                   Dim buttons As Button() = {editor.Button1, editor.Button2, editor.Button3, editor.Button4}
                   Dim dialogs As OpenFileDialog() = {editor.OFD1, editor.OFD2, editor.OFD3, editor.OFD4}
                   Dim files As String() = {"表.csv", "音楽.wav", "画像.bmp", "動画.avi"}.Select(Function(f) IO.Path.Combine(IO.Path.GetTempPath(), f)).ToArray
                   For i As Integer = 0 To 3
                       IO.File.WriteAllText(files(i), "素材")
                       Ui.Answer(dialogs(i), files(i))
                       buttons(i).PerformClick()
                   Next
                   Assert.Equal(files, {editor.T13.Text, editor.T14.Text, editor.T15.Text, editor.T16.Text})
                   Assert.Equal(files, {"表ファイル", "音楽ファイル", "画像ファイル", "動画ファイル"}.Select(Function(c) Cell(editor, 1, c)))
               End Sub)
    End Sub

    <Theory>
    <InlineData(DialogResult.Yes)>
    <InlineData(DialogResult.No)>
    Public Sub リセットは確認してから表示中の問題を消す(ByVal answer As DialogResult)
        Ui.Run(Sub()
                   Dim editor As クイズゲーム.問題作成 = Open()
                   editor.T1.Text = "問1"
                   editor.T11.Text = "3"
                   Ui.Answer(answer)
                   editor.Button9.PerformClick()
                   Dim kept As String() = If(answer = DialogResult.Yes, {"", "", "", ""}, {"問1", "3", "問1", "3"})
                   Assert.Equal(kept, {editor.T1.Text, editor.T11.Text, Cell(editor, 1, "問題ラベル"), Cell(editor, 1, "解答肢")})
               End Sub)
    End Sub

    <Fact>
    Public Sub 削除は確認してから表示中の問題の行を消す()
        Ui.Run(Sub()
                   Dim editor As クイズゲーム.問題作成 = Open()
                   editor.T1.Text = "問1"
                   editor.Button7.PerformClick()
                   editor.T1.Text = "問2"
                   Ui.Answer(DialogResult.Yes)
                   editor.Button11.PerformClick()
                   Assert.Equal({"00001", "00002"}, editor.DataSet1.問題用紙.Select(Function(r) r.No_))
                   Assert.Equal("問1", Cell(editor, 1, "問題ラベル"))
               End Sub)
    End Sub

    <Fact>
    Public Sub フォント設定で選んだフォントが入力欄に入る()
        Ui.Run(Sub()
                   Dim editor As クイズゲーム.問題作成 = Open()
                   Ui.Answer(Sub(dialog)
                                 Dim sizes As ListBox = Ui.Field(Of ListBox)(editor.FD1, "fontsizeListBox")
                                 sizes.SelectedIndex = sizes.FindStringExact("20")
                                 Ui.Field(Of Button)(editor.FD1, "okButton").PerformClick()
                             End Sub)
                   editor.ToolStripMenuItem1.PerformClick()
                   Assert.Equal({20.0F, 20.0F, 20.0F}, {editor.T0.Font.Size, editor.T12.Font.Size, editor.T20.Font.Size})
               End Sub)
    End Sub

    Private Const SaveKey As String = "SAVE_FILE_KEY_PLACEHOLDER"
    Private Const QuestionKey As String = "QUESTION_FILE_KEY_PLACEHOLDER"

    Private Function Folder() As String
        Return IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
    End Function

    '共通項目と1問目を書いた DataSet1 の XML ファイル
    Private Function SetFile(ByVal path As String) As String
        Dim data As New クイズゲーム.DataSet1
        data.問題用紙.Rows.Add("00001", "タイトル", "10", "7問以上")
        data.問題用紙.Rows.Add("00002", "問1", "セレクト", "問題文", "選択肢ア")
        data.WriteXml(path, XmlWriteMode.WriteSchema)
        Return path
    End Function

    Private Function Titles(ByVal file As String) As String()
        Dim data As New クイズゲーム.DataSet1
        data.ReadXml(file)
        Return data.問題用紙.Select(Function(r) r("問題ラベル").ToString).ToArray
    End Function

    '開く: 1 は問題ファイル(*.aqst)、2 は圧縮ファイル(*.bch)
    Private Sub OpenFile(ByVal editor As クイズゲーム.問題作成, ByVal filter As Integer, ByVal file As String)
        editor.OFD.FilterIndex = filter
        Ui.Answer(editor.OFD, file)
        editor.開くOToolStripMenuItem.PerformClick()
    End Sub

    '名前を付けて保存: 1 は保存ファイル(.bch)、2 は問題ファイル(.bcm)、3 は管理(.aqst)
    Private Sub SaveAs(ByVal editor As クイズゲーム.問題作成, ByVal filter As Integer, ByVal name As String)
        editor.SFD.FilterIndex = filter
        Ui.Answer(editor.SFD, name)
        editor.名前を付けて保存AToolStripMenuItem.PerformClick()
    End Sub

    <Theory>
    <InlineData(1, "")>
    <InlineData(2, ".bch")>
    Public Sub 開くと共通項目も問題も入る(ByVal filter As Integer, ByVal extension As String)
        Ui.Run(Sub()
                   Dim file As String = SetFile(IO.Path.Combine(Folder(), "set.aqst"))
                   If extension = ".bch" Then
                       クイズゲーム.問題作成.EncryptFile(file, SaveKey)
                       IO.File.Delete(file)
                   End If
                   Dim editor As クイズゲーム.問題作成 = Open()
                   OpenFile(editor, filter, file & extension)
                   Assert.Equal({"タイトル", "10", "7問以上", "問1", "セレクト", "問題文", "選択肢ア"},
                                {editor.T0.Text, editor.T18.Text, editor.T19.Text, editor.T1.Text, editor.T2.Text, editor.T3.Text, editor.T4.Text})
                   Assert.False(editor.henkou)
                   Assert.True(editor.上書き保存SToolStripMenuItem.Enabled)
                   Assert.Equal(If(extension = ".bch", {"set.aqst.bch"}, {"set.aqst"}), IO.Directory.GetFiles(IO.Path.GetDirectoryName(file)).Select(AddressOf IO.Path.GetFileName))
               End Sub)
    End Sub

    <Fact>
    Public Sub 名前を付けて保存した3種類のファイルが同じ内容で開ける()
        Ui.Run(Sub()
                   Dim dir As String = Folder()
                   Dim editor As クイズゲーム.問題作成 = Open()
                   editor.T0.Text = "タイトル"
                   editor.T1.Text = "問1"
                   editor.T4.Text = "選択肢ア"
                   For filter As Integer = 1 To 3
                       SaveAs(editor, filter, IO.Path.Combine(dir, "set"))
                       Assert.False(editor.henkou)
                   Next
                   Assert.Equal({"set.aqst", "set.bch", "set.bcm"}, IO.Directory.GetFiles(dir).Select(AddressOf IO.Path.GetFileName).OrderBy(Function(f) f))
                   クイズゲーム.問題作成.DecryptFile1(IO.Path.Combine(dir, "set.bcm"), QuestionKey)
                   Assert.Equal({"タイトル", "問1"}, Titles(IO.Path.Combine(dir, "set")))
                   For Each opened As String In {"set.bch", "set.aqst"}
                       editor.新規作成NToolStripMenuItem.PerformClick()
                       Assert.Equal("", editor.T1.Text)
                       OpenFile(editor, If(opened = "set.bch", 2, 1), IO.Path.Combine(dir, opened))
                       Assert.Equal({"タイトル", "問1", "選択肢ア"}, {editor.T0.Text, editor.T1.Text, editor.T4.Text})
                   Next
               End Sub)
    End Sub

    <Theory>
    <InlineData(2, "set.bch", "set.bch")>
    <InlineData(1, "set.aqst", "set.aqst,set.bch")>
    Public Sub 開いたファイルの上書き保存はその名前の保存ファイルに書く(ByVal filter As Integer, ByVal opened As String, ByVal files As String)
        Ui.Run(Sub()
                   Dim dir As String = Folder()
                   Dim editor As クイズゲーム.問題作成 = Open()
                   editor.T1.Text = "問1"
                   editor.T4.Text = "選択肢ア"
                   SaveAs(editor, If(filter = 2, 1, 3), IO.Path.Combine(dir, "set"))
                   editor.新規作成NToolStripMenuItem.PerformClick()
                   OpenFile(editor, filter, IO.Path.Combine(dir, opened))
                   editor.T1.Text = "問1改"
                   editor.上書き保存SToolStripMenuItem.PerformClick()
                   Assert.Equal(files.Split(","c), IO.Directory.GetFiles(dir).Select(AddressOf IO.Path.GetFileName).OrderBy(Function(f) f))
                   クイズゲーム.問題作成.DecryptFile(IO.Path.Combine(dir, "set.bch"), SaveKey)
                   Assert.Equal({"", "問1改"}, Titles(IO.Path.Combine(dir, "set")))
               End Sub)
    End Sub

    <Fact>
    Public Sub 保存の前に空の最後の問題を除く()
        Ui.Run(Sub()
                   Dim dir As String = Folder()
                   Dim editor As クイズゲーム.問題作成 = Open()
                   editor.T1.Text = "問1"
                   editor.T4.Text = "選択肢ア"
                   editor.Button7.PerformClick()
                   editor.T1.Text = "問2"
                   SaveAs(editor, 3, IO.Path.Combine(dir, "set"))
                   Assert.Equal({"", "問1"}, Titles(IO.Path.Combine(dir, "set.aqst")))
                   Assert.Equal({"1", "/  1"}, {editor.T17.Text, editor.Label19.Text})
               End Sub)
    End Sub

    <Theory>
    <InlineData(DialogResult.Yes)>
    <InlineData(DialogResult.No)>
    Public Sub 新規作成は保存していない変更があれば確認する(ByVal answer As DialogResult)
        Ui.Run(Sub()
                   Dim editor As クイズゲーム.問題作成 = Open()
                   editor.T0.Text = "タイトル"
                   editor.T1.Text = "問1"
                   editor.Button7.PerformClick()
                   Ui.Answer(answer)
                   editor.新規作成NToolStripMenuItem.PerformClick()
                   Assert.Equal("ファイルが保存されていません。" & vbCrLf & "新規作成を行いますか？", Ui.Messages.Single())
                   If answer = DialogResult.Yes Then
                       Assert.Equal({"", "", "1", "/ 1"}, {editor.T0.Text, editor.T1.Text, editor.T17.Text, editor.Label19.Text})
                       Assert.Equal({"00001", "00002"}, editor.DataSet1.問題用紙.Select(Function(r) r.No_))
                   Else
                       Assert.Equal({"タイトル", "2"}, {editor.T0.Text, editor.T17.Text})
                       Assert.Equal(3, editor.DataSet1.問題用紙.Count)
                   End If
               End Sub)
    End Sub

    <Fact>
    Public Sub 終了は保存していない変更があれば確認してからTestに戻る()
        Ui.Run(Sub()
                   Dim editor As クイズゲーム.問題作成 = Open()
                   editor.T1.Text = "問1"
                   Ui.Answer(DialogResult.No)
                   editor.終了XToolStripMenuItem.PerformClick()
                   Assert.True(editor.Visible)
                   Ui.Answer(DialogResult.Yes)
                   editor.終了XToolStripMenuItem.PerformClick()
                   Assert.Equal(2, Ui.Messages.Count)
                   Assert.True(editor.IsDisposed)
                   Assert.True(MyProject.Forms.Test.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ヘルプは内容とバージョン情報を開く()
        Ui.Run(Sub()
                   Dim editor As クイズゲーム.問題作成 = Open()
                   Dim page As String = Ui.Output(Sub() editor.内容CToolStripMenuItem.PerformClick())
                   Assert.Equal("iexplore: " & IO.Path.Combine(クイズゲーム.問題作成.GetAppPath(), "manual.htm"), page)
                   editor.バージョン情報AToolStripMenuItem.PerformClick()
                   Assert.True(MyProject.Forms.AboutBox1.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub 出力は問題ファイルを書き特殊素材を暗号化して添える()
        Ui.Run(Sub()
                   Dim dir As String = Folder()
                   Dim table As String = IO.Path.Combine(Folder(), "表.csv")
                   IO.File.WriteAllText(table, "1,2,3")
                   Dim missing As String = IO.Path.Combine(dir, "ない.wav")
                   Dim editor As クイズゲーム.問題作成 = Open()
                   editor.T4.Text = "選択肢ア"
                   editor.T13.Text = table
                   editor.T14.Text = missing
                   editor.FBD.SelectedPath = dir
                   Ui.Answer(Sub(form) Ui.Field(Of Button)(editor.FBD, "okButton").PerformClick())
                   editor.Button14.PerformClick()
                   Assert.Equal(dir, editor.TextBox4.Text)
                   editor.TextBox1.Text = "mondai"
                   '同じ名前でもう一度出力すると前の出力に置き換わる
                   For Each title As String In {"前のタイトル", "タイトル"}
                       editor.T0.Text = title
                       Ui.Answer(DialogResult.OK)
                       editor.Button13.PerformClick()
                   Next
                   Dim message As String = vbCrLf & missing & vbCrLf & "が見つかりません"
                   Assert.Equal({message, message}, Ui.Messages)
                   Dim output As String = IO.Path.Combine(dir, "mondai")
                   クイズゲーム.問題作成.DecryptFile1(IO.Path.Combine(output, "mondai.bcm"), QuestionKey)
                   Assert.Equal({"タイトル", ""}, Titles(IO.Path.Combine(output, "mondai")))
                   クイズゲーム.問題作成.DecryptFile1(IO.Path.Combine(output, "特殊ファイル", "1A.csv.bcm"), QuestionKey)
                   Assert.Equal("1,2,3", IO.File.ReadAllText(IO.Path.Combine(output, "特殊ファイル", "1A.csv")))
               End Sub)
    End Sub

    <Fact>
    Public Sub 特殊素材がなければ出力は問題ファイルだけを書く()
        Ui.Run(Sub()
                   Dim dir As String = Folder()
                   Dim editor As クイズゲーム.問題作成 = Open()
                   editor.T1.Text = "問1"
                   editor.T4.Text = "選択肢ア"
                   editor.TextBox4.Text = dir
                   editor.TextBox1.Text = "mondai"
                   editor.Button13.PerformClick()
                   Assert.Equal({"mondai.bcm"}, IO.Directory.GetFileSystemEntries(dir).Select(AddressOf IO.Path.GetFileName))
                   クイズゲーム.問題作成.DecryptFile1(IO.Path.Combine(dir, "mondai.bcm"), QuestionKey)
                   Assert.Equal({"", "問1"}, Titles(IO.Path.Combine(dir, "mondai")))
               End Sub)
    End Sub

    <Theory>
    <InlineData(True, "", "出題ファイル名が指定されていません。")>
    <InlineData(False, "mondai", "出力先が指定されていません。")>
    Public Sub 出力先かファイル名がなければ知らせる(ByVal exists As Boolean, ByVal name As String, ByVal message As String)
        Ui.Run(Sub()
                   Dim dir As String = Folder()
                   Dim editor As クイズゲーム.問題作成 = Open()
                   editor.TextBox4.Text = If(exists, dir, IO.Path.Combine(dir, "ない"))
                   editor.TextBox1.Text = name
                   Ui.Answer(DialogResult.OK)
                   editor.Button13.PerformClick()
                   Assert.Equal(message, Ui.Messages.Single())
                   Assert.Empty(IO.Directory.GetFileSystemEntries(dir))
               End Sub)
    End Sub

    <Theory>
    <InlineData(".bch")>
    <InlineData(".bcm")>
    Public Sub 暗号化したファイルは同じキーで元に戻る(ByVal extension As String)
        Dim file As String = IO.Path.Combine(Folder(), "data.xml")
        Dim data As Byte() = Text.Encoding.UTF8.GetBytes("<問題用紙>元のデータ</問題用紙>")
        IO.File.WriteAllBytes(file, data)
        If extension = ".bch" Then
            クイズゲーム.問題作成.EncryptFile(file, SaveKey)
        Else
            クイズゲーム.問題作成.EncryptFile1(file, QuestionKey)
        End If
        IO.File.Delete(file)
        Assert.NotEqual(data, IO.File.ReadAllBytes(file & extension))
        If extension = ".bch" Then
            クイズゲーム.問題作成.DecryptFile(file & extension, SaveKey)
        Else
            クイズゲーム.問題作成.DecryptFile1(file & extension, QuestionKey)
        End If
        Assert.Equal(data, IO.File.ReadAllBytes(file))
    End Sub
End Class
