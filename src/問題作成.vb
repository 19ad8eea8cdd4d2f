Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Public Class 問題作成
    ''' <summary>
    ''' Full path of manual.htm in the executable's folder, built from GetAppPath when the form
    ''' instance is created; the 内容C menu item opens it.
    ''' </summary>
    Public path As String = GetAppPath() & "\manual.htm"   'マニュアルファイルのパス
    ''' <summary>
    ''' Returns the directory of the running assembly's file, without a trailing backslash, so
    ''' callers add "\" before a file name.
    ''' </summary>
    Public Shared Function GetAppPath() As String   '実行ファイルのあるディレクトリを返す
        Return IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
    End Function
    ''' <summary>
    ''' Path of the current question file; the open and save handlers set it. After opening, its
    ''' extension is removed, so the overwrite save writes XML to the bare name and EncryptFile then
    ''' adds ".bch".
    ''' </summary>
    Public fpath As String
    ''' <summary>
    ''' lastpage is True when the shown question is the last grid row, so Button7 appends a row
    ''' instead of advancing. henkou is set by any grid cell change and cleared after opening or
    ''' saving. resetting is True only while reset runs.
    ''' </summary>
    Public lastpage, henkou, resetting As Boolean
    ''' <summary>
    ''' Fills the table, then adds two rows keyed "00001" and "00002". Row 0 holds the header values
    ''' written by T0, T18 and T19 into columns 1 to 3. Questions live in rows 1 to Rows.Count - 1,
    ''' so the first question is index 1.
    ''' </summary>
    Private Sub 問題作成_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        問題用紙TableAdapter.Fill(DataSet1.問題用紙)
        Me.DataSet1.問題用紙.Rows.Add("00001")
        Me.DataSet1.問題用紙.Rows.Add("00002")
    End Sub

    Private Sub 内容CToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 内容CToolStripMenuItem.Click
        Dim strExePath As String
        strExePath = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)
        ' Both the program path and the manual path are wrapped in double quotes so the command
        ' line stays intact when either contains spaces.
        Shell("""" & strExePath & "\Internet Explorer\iexplore.exe"" """ & path & """")
    End Sub

    Private Sub バージョン情報AToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles バージョン情報AToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    Private Sub 終了XToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 終了XToolStripMenuItem.Click
        Dim ans As DialogResult
        ' Asks for confirmation only when a cell changed since the last open or save; on No the
        ' form stays open.
        If henkou = True Then
            ans = MessageBox.Show("ファイルが保存されていません。" & vbCrLf & "終了してもよろしいですか？", "", MessageBoxButtons.YesNo)
            If ans = Windows.Forms.DialogResult.Yes Then
                ' Test is shown before this form closes, whichever way the user confirms.
                Test.Show()
                Me.Close()
            Else
                Exit Sub
            End If
        Else
            Test.Show()
            Me.Close()
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        Dim ans As DialogResult
        ' Each .Font assignment below replaces the previous one, so the dialog opens with the font
        ' of T20, the last one assigned.
        With FD1
            '［カラーの選択］ボックスを表示しない
            .ShowColor = False

            'ダイアログを表示する前に現在選択されているフォントを設定する
            .Font = T0.Font
            .Font = T1.Font
            .Font = T2.Font
            .Font = T3.Font
            .Font = T4.Font
            .Font = T5.Font
            .Font = T6.Font
            .Font = T7.Font
            .Font = T8.Font
            .Font = T9.Font
            .Font = T10.Font
            .Font = T11.Font
            .Font = T12.Font

            .Font = T18.Font
            .Font = T19.Font
            .Font = T20.Font
            'ダイアログを表示する
            ans = .ShowDialog()
            'OKボタンがクリックされたとき、選択されたフォントを表示する
            If ans = DialogResult.OK Then
                ' The chosen font goes to T0 to T12 and T18 to T20; T13 to T17 keep their own
                ' font.
                T0.Font = .Font
                T1.Font = .Font
                T2.Font = .Font
                T3.Font = .Font
                T4.Font = .Font
                T5.Font = .Font
                T6.Font = .Font
                T7.Font = .Font
                T8.Font = .Font
                T9.Font = .Font
                T10.Font = .Font
                T11.Font = .Font
                T12.Font = .Font
                T18.Font = .Font
                T19.Font = .Font
                T20.Font = .Font
            End If
        End With
    End Sub

    ''' <summary>
    ''' Setting T13.Text raises T13_TextChanged, which stores the chosen path in column 13 of the
    ''' current row; Button2 to Button4 do the same for T14 to T16 and columns 14 to 16.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim ans As DialogResult
        ans = OFD1.ShowDialog()
        If ans = Windows.Forms.DialogResult.OK Then
            T13.Text = OFD1.FileName
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim ans As DialogResult
        ans = OFD2.ShowDialog()
        If ans = Windows.Forms.DialogResult.OK Then
            T14.Text = OFD2.FileName
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim ans As DialogResult
        ans = OFD3.ShowDialog()
        If ans = Windows.Forms.DialogResult.OK Then
            T15.Text = OFD3.FileName
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim ans As DialogResult
        ans = OFD4.ShowDialog()
        If ans = Windows.Forms.DialogResult.OK Then
            T16.Text = OFD4.FileName
        End If
    End Sub
    ''' <summary>
    ''' Clears T1 to T16 before another row is loaded. While resetting is True, the TextChanged
    ''' handlers skip writing the emptied text back, so the grid row being left keeps its stored
    ''' values.
    ''' </summary>
    Private Sub reset()
        resetting = True
        T1.Text = ""
        T2.Text = ""
        T3.Text = ""
        T4.Text = ""
        T5.Text = ""
        T6.Text = ""
        T7.Text = ""
        T8.Text = ""
        T9.Text = ""
        T10.Text = ""
        T11.Text = ""
        T12.Text = ""
        T13.Text = ""
        T14.Text = ""
        T15.Text = ""
        T16.Text = ""
        resetting = False
    End Sub
    ''' <summary>
    ''' Central navigation handler: every change of T17 loads that row's columns 1 to 16 into T1 to
    ''' T16. Other methods move between questions only by setting T17.Text, which re-enters this
    ''' handler.
    ''' </summary>
    Private Sub T17_TextChanged(sender As Object, e As EventArgs) Handles T17.TextChanged
        Dim mondai_no As Integer
        ' Text that is not numeric leaves mondai_no at 0, which sends control to the correcting
        ' branch below. CInt rounds, so "1.1" gives 1.
        If IsNumeric(T17.Text) Then mondai_no = CInt(T17.Text)
        If mondai_no > 0 Then
            reset()
            ' More than one row means at least one question row exists besides the header row 0.
            If DGV1.Rows.Count > 1 Then
                ' Out-of-range numbers are clamped. With 4 rows (header plus 3 questions), typing
                ' 5 sets T17 to "3"; that re-enters this handler, which loads row 3, so this call
                ' exits at once.
                If mondai_no > DGV1.Rows.Count - 1 Then
                    T17.Text = CStr(DGV1.Rows.Count - 1)
                    Exit Sub
                End If
                ' Empty cells are skipped, so the matching field stays blank from reset.
                If DGV1.Item(1, mondai_no).Value.ToString = "" Then
                Else
                    T1.Text = DGV1.Item(1, mondai_no).Value
                End If
                If DGV1.Item(2, mondai_no).Value.ToString = "" Then
                Else
                    T2.Text = DGV1.Item(2, mondai_no).Value
                End If
                If DGV1.Item(3, mondai_no).Value.ToString = "" Then
                Else
                    T3.Text = DGV1.Item(3, mondai_no).Value
                End If
                If DGV1.Item(4, mondai_no).Value.ToString = "" Then
                Else
                    T4.Text = DGV1.Item(4, mondai_no).Value
                End If
                If DGV1.Item(5, mondai_no).Value.ToString = "" Then
                Else
                    T5.Text = DGV1.Item(5, mondai_no).Value
                End If
                If DGV1.Item(6, mondai_no).Value.ToString = "" Then
                Else
                    T6.Text = DGV1.Item(6, mondai_no).Value
                End If
                If DGV1.Item(7, mondai_no).Value.ToString = "" Then
                Else
                    T7.Text = DGV1.Item(7, mondai_no).Value
                End If
                If DGV1.Item(8, mondai_no).Value.ToString = "" Then
                Else
                    T8.Text = DGV1.Item(8, mondai_no).Value
                End If
                If DGV1.Item(9, mondai_no).Value.ToString = "" Then
                Else
                    T9.Text = DGV1.Item(9, mondai_no).Value
                End If
                If DGV1.Item(10, mondai_no).Value.ToString = "" Then
                Else
                    T10.Text = DGV1.Item(10, mondai_no).Value
                End If
                If DGV1.Item(11, mondai_no).Value.ToString = "" Then
                Else
                    T11.Text = DGV1.Item(11, mondai_no).Value
                End If
                If DGV1.Item(12, mondai_no).Value.ToString = "" Then
                Else
                    T12.Text = DGV1.Item(12, mondai_no).Value
                End If
                If DGV1.Item(13, mondai_no).Value.ToString = "" Then
                Else
                    T13.Text = DGV1.Item(13, mondai_no).Value
                End If
                If DGV1.Item(14, mondai_no).Value.ToString = "" Then
                Else
                    T14.Text = DGV1.Item(14, mondai_no).Value
                End If
                If DGV1.Item(15, mondai_no).Value.ToString = "" Then
                Else
                    T15.Text = DGV1.Item(15, mondai_no).Value
                End If
                If DGV1.Item(16, mondai_no).Value.ToString = "" Then
                Else
                    T16.Text = DGV1.Item(16, mondai_no).Value
                End If
                ' Str puts a leading space before a positive number, so 3 questions shows "/  3".
                Label19.Text = "/ " & Str(DGV1.Rows.Count - 1)
                ' This is the only place besides last() and tuika that updates lastpage. Button7
                ' depends on it to append instead of advance.
                If mondai_no = DGV1.Rows.Count - 1 Then
                    lastpage = True
                Else
                    lastpage = False
                End If
            End If
        Else
            ' Zero, negative and non-numeric input all end at question 1, and setting "1"
            ' re-enters the handler. For "0.4", IsNumeric is True but CInt gives 0 while Val gives
            ' 0.4, so it reaches the Contains check. For "3a", IsNumeric is False but Val gives 3.
            If Val(T17.Text) <= 0 Then
                T17.Text = "1"
            Else
                If T17.Text.Contains(".") Then
                    T17.Text = "1"
                Else
                    T17.Text = "1"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Jumps to the first question through T17_TextChanged.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        T17.Text = "1"
    End Sub

    ''' <summary>
    ''' Moves back one question when at least one question row exists. From question 1 the text
    ''' becomes "0", and T17_TextChanged turns that back into "1".
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim mondai_no As Integer
        mondai_no = DGV1.RowCount - 1
        If mondai_no >= 1 Then
            T17.Text = CStr(CDbl(T17.Text) - 1)
        End If
    End Sub
    ''' <summary>
    ''' Appends a new question row with a five-digit zero-padded key equal to the row count plus
    ''' one, then shows it.
    ''' </summary>
    Private Sub tuika()
        Dim mondai_no As String
        mondai_no = CStr(DataSet1.問題用紙.Rows.Count + 1)
        ' Count here is the number of characters in the key string. With 3 rows, "4" has length 1,
        ' so Case 0 gives "00004". Keys of five or more digits are left unpadded.
        Select Case (mondai_no.Count - 1)
            Case 0
                mondai_no = "0000" & mondai_no
            Case 1
                mondai_no = "000" & mondai_no
            Case 2
                mondai_no = "00" & mondai_no
            Case 3
                mondai_no = "0" & mondai_no
        End Select
        Me.DataSet1.問題用紙.Rows.Add(mondai_no)
        lastpage = False
        ' Row index equals key minus one, because key 00001 is the header row 0. Key "00004" is at
        ' index 3, so T17 becomes "3" and T17_TextChanged loads the empty new row.
        T17.Text = CStr(CDbl(mondai_no) - 1)

        Label19.Text = "/ " & Str(DGV1.Rows.Count - 1)
    End Sub
    ''' <summary>
    ''' Next button: on the last page it appends through tuika; otherwise it advances only while
    ''' below the last row index.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If lastpage = True Then
            tuika()
        Else
            If CDbl(T17.Text) < (DGV1.Rows.Count - 1) Then
                T17.Text = CStr(CDbl(T17.Text) + 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Jumps to the last question row, whose index is RowCount - 1.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        T17.Text = CStr(DGV1.RowCount - 1)
    End Sub

    ''' <summary>
    ''' After confirmation, empties the fields and sets columns 1 to 16 of the current row to
    ''' Nothing; the key in column 0 is kept.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Dim ans As DialogResult
        Dim i As Integer
        ans = MessageBox.Show("入力項目を消去しますがよろしいですか？", "", MessageBoxButtons.YesNo)
        If ans = Windows.Forms.DialogResult.Yes Then
            i = CInt(T17.Text)
            reset()
            ' reset runs first with resetting set, so clearing the fields does not write into the
            ' grid. These lines then clear the cells directly.
            DGV1.Item(1, i).Value = Nothing
            DGV1.Item(2, i).Value = Nothing
            DGV1.Item(3, i).Value = Nothing
            DGV1.Item(4, i).Value = Nothing
            DGV1.Item(5, i).Value = Nothing
            DGV1.Item(6, i).Value = Nothing
            DGV1.Item(7, i).Value = Nothing
            DGV1.Item(8, i).Value = Nothing
            DGV1.Item(9, i).Value = Nothing
            DGV1.Item(10, i).Value = Nothing
            DGV1.Item(11, i).Value = Nothing
            DGV1.Item(12, i).Value = Nothing
            DGV1.Item(13, i).Value = Nothing
            DGV1.Item(14, i).Value = Nothing
            DGV1.Item(15, i).Value = Nothing
            DGV1.Item(16, i).Value = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Restores the same two-row starting state as Load, for a new file.
    ''' </summary>
    Private Sub sinki()
        Me.DataSet1.問題用紙.Clear()
        Me.DataSet1.問題用紙.Rows.Add("00001")
        Me.DataSet1.問題用紙.Rows.Add("00002")
        上書き保存SToolStripMenuItem.Enabled = True
        ' Setting "1.1" first guarantees a change, because assigning "1" when T17 already shows
        ' "1" raises no TextChanged. "1.1" itself loads row 1 through CInt rounding, and "1" loads
        ' it again.
        T17.Text = "1.1"
        T17.Text = "1"

        ' Clearing these fields writes empty strings into row 0 columns 1 to 3 through their
        ' TextChanged handlers.
        T0.Text = ""
        T18.Text = ""
        T19.Text = ""
        Label19.Text = "/ 1"
        ' With fpath empty, the overwrite-save item is left disabled until a file is opened or
        ' saved with a name.
        fpath = ""
        上書き保存SToolStripMenuItem.Enabled = False
    End Sub

    ''' <summary>
    ''' FilterIndex 1 reads a plain XML file. FilterIndex 2 decrypts a ".bch" file to a sibling
    ''' file, reads it, then deletes that plain copy.
    ''' </summary>
    Private Sub 開くOToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 開くOToolStripMenuItem.Click
        Dim ans As DialogResult
        ' This local variable hides the form's path field for the rest of the method.
        Dim path As String
        ans = OFD.ShowDialog()
        If ans = Windows.Forms.DialogResult.OK Then
            fpath = OFD.FileName
            Select Case OFD.FilterIndex

                Case 1
                    ' Clearing the whole data set before ReadXml keeps rows from the previous file
                    ' from merging with the loaded ones.
                    Me.DataSet1.Clear()
                    Me.DataSet1.ReadXml(fpath)
                    T17.Text = "1.1"
                    T17.Text = "1"
                    上書き保存SToolStripMenuItem.Enabled = True
                    If DGV1.Item(1, 0).Value.ToString = "" Then
                    Else
                        T0.Text = DGV1.Item(1, 0).Value.ToString
                    End If
                    If DGV1.Item(2, 0).Value.ToString = "" Then
                    Else
                        T18.Text = DGV1.Item(2, 0).Value.ToString
                    End If
                    If DGV1.Item(3, 0).Value.ToString = "" Then
                    Else
                        T19.Text = DGV1.Item(3, 0).Value.ToString
                    End If
                    ' Filling T0, T18 and T19 changes grid cells and sets henkou through
                    ' DGV1_CellValueChanged, so the flag is cleared only after that.
                    henkou = False
                Case 2
                    ' The same key string is passed to EncryptFile by both save handlers, so those
                    ' files round-trip through this call.
                    DecryptFile(fpath, "SAVE_FILE_KEY_PLACEHOLDER")
                    ' For "q.bch" this builds "dir\q", the name DecryptFile writes when it strips
                    ' ".bch".
                    path = IO.Path.GetDirectoryName(fpath) & "\" & IO.Path.GetFileNameWithoutExtension(fpath)
                    Me.DataSet1.Clear()
                    Me.DataSet1.ReadXml(path)
                    ' The decrypted XML is removed once loaded; only the encrypted file stays on
                    ' disk.
                    File.Delete(path)
                    T17.Text = "1.1"
                    T17.Text = "1"
                    上書き保存SToolStripMenuItem.Enabled = True
                    If DGV1.Item(1, 0).Value.ToString = "" Then
                    Else
                        T0.Text = DGV1.Item(1, 0).Value.ToString
                    End If
                    If DGV1.Item(2, 0).Value.ToString = "" Then
                    Else
                        T18.Text = DGV1.Item(2, 0).Value.ToString
                    End If
                    If DGV1.Item(3, 0).Value.ToString = "" Then
                    Else
                        T19.Text = DGV1.Item(3, 0).Value.ToString
                    End If
                    henkou = False
            End Select
            ' For "dir\q.bch" this leaves "dir\q". A later overwrite save writes XML there and
            ' EncryptFile produces "dir\q.bch" again.
            fpath = IO.Path.ChangeExtension(fpath, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Confirms discarding changes when henkou is set; then reset and sinki rebuild an empty
    ''' two-row file.
    ''' </summary>
    Private Sub 新規作成NToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 新規作成NToolStripMenuItem.Click
        Dim ans As DialogResult
        If henkou = True Then
            ans = MessageBox.Show("ファイルが保存されていません。" & vbCrLf & "新規作成を行いますか？", "", MessageBoxButtons.YesNo)

            If ans = Windows.Forms.DialogResult.Yes Then
                reset()
                sinki()

            Else
                Exit Sub
            End If
        Else
            reset()
            sinki()
        End If
    End Sub
    ''' <summary>
    ''' Removes the last row when its column 4 is empty, but never the only question row. At most
    ''' one row is removed per call. With rows 0 to 3 and row 3 column 4 empty, row 3 is removed,
    ''' the label shows "/  2" and T17 becomes "2".
    ''' </summary>
    Private Sub sakujo()
        Dim mondai_no As Integer
        mondai_no = DGV1.Rows.Count - 1
        ' Column 4 being empty is the only test for a blank trailing row; other columns are not
        ' checked.
        If DGV1.Item(4, mondai_no).Value.ToString = "" Then
            If mondai_no > 1 Then
                DataSet1.問題用紙.Rows.RemoveAt(mondai_no)
                Label19.Text = "/ " & Str(mondai_no - 1)
                T17.Text = CStr(mondai_no - 1)
            Else
                Exit Sub
            End If
        End If
    End Sub
    ''' <summary>
    ''' Overwrite save: writes the data set with its schema to fpath, encrypts it to fpath &amp;
    ''' ".bch", then deletes the plain XML. The order matters, because EncryptFile reads the file
    ''' that WriteXml produced.
    ''' </summary>
    Private Sub 上書き保存SToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 上書き保存SToolStripMenuItem.Click
        sakujo()
        DataSet1.WriteXml(fpath, XmlWriteMode.WriteSchema)
        ' Uses the same key string as the FilterIndex 2 branch of the open handler.
        EncryptFile(fpath, "SAVE_FILE_KEY_PLACEHOLDER")
        上書き保存SToolStripMenuItem.Enabled = True
        henkou = False
        ' Only the plain XML at fpath is deleted; the ".bch" output stays.
        File.Delete(fpath)
    End Sub

    ''' <summary>
    ''' FilterIndex 1 saves the same ".bch" form as overwrite save. FilterIndex 2 writes a ".bcm"
    ''' file with the other key through EncryptFile1. FilterIndex 3 writes plain XML with ".aqst"
    ''' appended to the chosen name.
    ''' </summary>
    Private Sub 名前を付けて保存AToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 名前を付けて保存AToolStripMenuItem.Click
        Dim ans As DialogResult
        ans = SFD.ShowDialog()
        If ans = DialogResult.OK Then
            Select Case SFD.FilterIndex
                Case 1
                    ' fpath is updated before saving, so later overwrite saves go to this name.
                    fpath = SFD.FileName
                    sakujo()
                    DataSet1.WriteXml(fpath, XmlWriteMode.WriteSchema)
                    EncryptFile(fpath, "SAVE_FILE_KEY_PLACEHOLDER")
                    上書き保存SToolStripMenuItem.Enabled = True
                    henkou = False
                    File.Delete(fpath)
                Case 2
                    fpath = SFD.FileName
                    sakujo()
                    DataSet1.WriteXml(fpath, XmlWriteMode.WriteSchema)
                    ' EncryptFile1 uses a different key string and output extension from
                    ' EncryptFile, so this output cannot be opened through the FilterIndex 2
                    ' branch of the open handler.
                    EncryptFile1(fpath, "QUESTION_FILE_KEY_PLACEHOLDER")
                    File.Delete(fpath)
                    上書き保存SToolStripMenuItem.Enabled = True
                    henkou = False
                Case 3
                    fpath = SFD.FileName
                    sakujo()
                    ' Only the written file gets ".aqst"; fpath keeps the chosen name, so a
                    ' following overwrite save writes the ".bch" form next to it.
                    DataSet1.WriteXml(fpath & ".aqst", XmlWriteMode.WriteSchema)
                    上書き保存SToolStripMenuItem.Enabled = True
                    henkou = False
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Encrypts a whole file with DES into fileName &amp; ".bch" and leaves the input in place for
    ''' the caller to delete. Key and IV are both derived from the same key bytes.
    ''' </summary>
    Public Shared Sub EncryptFile(fileName As String, key As String)
        Dim fFile As New FileStream(fileName, FileMode.Open, FileAccess.Read)
        ' ファイルの内容をすべて読み込む
        Dim fileData(CType(fFile.Length - 1, Integer)) As Byte
        fFile.Read(fileData, 0, fileData.Length)
        fFile.Close()
        Dim des As New DESCryptoServiceProvider()
        ' UTF-8 形式の文字列をバイト型配列に変換する
        Dim bKey As Byte() = System.Text.Encoding.UTF8.GetBytes(key)
        ' DES keys and IVs are 8 bytes, and both are derived from the same bytes, so they end up
        ' equal. The provider's default mode and padding apply.
        des.Key = ResizeBytesArray(bKey, des.Key.Length)
        des.IV = ResizeBytesArray(bKey, des.IV.Length)

        ' 暗号化されたデータの出力先ストリーム
        Dim output_file_name As String = fileName & ".bch"
        ' FileMode.Create overwrites an existing ".bch" of the same name.
        Dim encStream As New FileStream(output_file_name, FileMode.Create, FileAccess.Write)

        ' 暗号化してデータを書き込むためのCryptoStream
        Dim encryptor As ICryptoTransform = des.CreateEncryptor()
        Dim cs As New CryptoStream(encStream, encryptor, CryptoStreamMode.Write)

        'DESマネージクラスで暗号化する
        cs.Write(fileData, 0, fileData.Length)
        ' Closing the CryptoStream writes the final padded block; without it, the output would be
        ' truncated and could not be decrypted.
        cs.Close()
        encStream.Close()
    End Sub
    ''' <summary>
    ''' Reverses EncryptFile. The output name drops a ".bch" suffix, matched case-insensitively, or
    ''' otherwise appends ".dec". Data is copied in 256-byte chunks until Read returns 0.
    ''' </summary>
    Public Shared Sub DecryptFile(fileName As String, key As String)
        'DES暗号サービスプロバイダを作成
        Dim des As New DESCryptoServiceProvider()

        'UTF-8形式の文字列をバイト型配列に変換
        Dim bKey As Byte() = System.Text.Encoding.UTF8.GetBytes(key)

        '共通キーと初期化ベクトルを決定する
        des.Key = ResizeBytesArray(bKey, des.Key.Length)
        des.IV = ResizeBytesArray(bKey, des.IV.Length)

        ' 復号するファイルを開く
        Dim encStream As New FileStream(fileName, FileMode.Open, FileAccess.Read)

        ' 復号用のCryptoStreamを作成する
        Dim decryptor As ICryptoTransform = des.CreateDecryptor()
        Dim cs As New CryptoStream(encStream, decryptor, CryptoStreamMode.Read)

        'ファイルを開く
        Dim output_file_name As String
        ' ToLower makes "Q.BCH" match as well. The Substring removes exactly the four characters
        ' of ".bch".
        If fileName.ToLower().EndsWith(".bch") Then
            '拡張子「.bch」を取り除く
            output_file_name = fileName.Substring(0, fileName.Length - 4)
        Else
            '拡張子「.dec」を付ける
            output_file_name = fileName & ".dec"
        End If
        Dim outFile As New FileStream(output_file_name, FileMode.Create, FileAccess.Write)
        ' Any buffer size works here; the loop writes only the size bytes each Read returns.
        Dim data(255) As Byte
        Dim size As Integer
        Try
            Do
                '読み込む
                size = cs.Read(data, 0, data.Length)
                If size > 0 Then
                    '書き込む
                    outFile.Write(data, 0, size)
                End If
            Loop While size > 0
            ' The Finally block closes both file streams even if reading fails, for example when
            ' the key does not match and the padding check throws.
            cs.Close()
        Finally
            encStream.Close()
            outFile.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Fits key bytes into newSize bytes. A shorter or equal input is copied and the rest stays
    ''' zero. A longer one is folded in cyclically with XOR. For 10 bytes into 8, slot 0 is b0 Xor
    ''' b8, slot 1 is b1 Xor b9, and slots 2 to 7 are b2 to b7.
    ''' </summary>
    Private Shared Function ResizeBytesArray(bytes As Byte(), newSize As Integer) As Byte()
        Dim newBytes As Byte() = New Byte(newSize - 1) {}
        ' The new array starts zeroed, so the first pass of the XOR loop just copies, and only
        ' wrapped bytes change values.
        If bytes.Length <= newSize Then
            ' 指定された配列サイズが元の配列サイズ以上なので、そのままコピー
            For i As Integer = 0 To bytes.Length - 1
                newBytes(i) = bytes(i)
            Next
        Else
            ' 指定された配列サイズは元の配列よりも小さいため、XORしながらコピー
            Dim j As Integer = 0
            ' j wraps to 0 after the last slot, so input byte i lands in slot i Mod newSize.
            For i As Integer = 0 To bytes.Length - 1
                newBytes(j) = CByte(newBytes(j) Xor bytes(i))
                j += 1
                If j >= newBytes.Length Then
                    j = 0
                End If
            Next
        End If
        Return newBytes
    End Function
    ''' <summary>
    ''' Same steps as EncryptFile, but it derives the key through ResizeBytesArray1 and writes
    ''' fileName &amp; ".bcm".
    ''' </summary>
    Public Shared Sub EncryptFile1(fileName As String, key As String)
        Dim fFile As New FileStream(fileName, FileMode.Open, FileAccess.Read)
        ' ファイルの内容をすべて読み込む
        Dim fileData(CType(fFile.Length - 1, Integer)) As Byte
        fFile.Read(fileData, 0, fileData.Length)
        fFile.Close()
        Dim des As New DESCryptoServiceProvider()
        ' UTF-8 形式の文字列をバイト型配列に変換する
        Dim bKey As Byte() = System.Text.Encoding.UTF8.GetBytes(key)
        des.Key = ResizeBytesArray1(bKey, des.Key.Length)
        des.IV = ResizeBytesArray1(bKey, des.IV.Length)

        ' 暗号化されたデータの出力先ストリーム
        Dim output_file_name As String = fileName & ".bcm"
        Dim encStream As New FileStream(output_file_name, FileMode.Create, FileAccess.Write)

        ' 暗号化してデータを書き込むためのCryptoStream
        Dim encryptor As ICryptoTransform = des.CreateEncryptor()
        Dim cs As New CryptoStream(encStream, encryptor, CryptoStreamMode.Write)

        'DESマネージクラスで暗号化する
        cs.Write(fileData, 0, fileData.Length)
        cs.Close()
        encStream.Close()
    End Sub
    ''' <summary>
    ''' Mirror of DecryptFile for ".bcm" files, using ResizeBytesArray1 for key and IV.
    ''' </summary>
    Public Shared Sub DecryptFile1(fileName As String, key As String)
        'DES暗号サービスプロバイダを作成
        Dim des As New DESCryptoServiceProvider()

        'UTF-8形式の文字列をバイト型配列に変換
        Dim bKey As Byte() = System.Text.Encoding.UTF8.GetBytes(key)

        '共通キーと初期化ベクトルを決定する
        des.Key = ResizeBytesArray1(bKey, des.Key.Length)
        des.IV = ResizeBytesArray1(bKey, des.IV.Length)

        ' 復号するファイルを開く
        Dim encStream As New FileStream(fileName, FileMode.Open, FileAccess.Read)

        ' 復号用のCryptoStreamを作成する
        Dim decryptor As ICryptoTransform = des.CreateDecryptor()
        Dim cs As New CryptoStream(encStream, decryptor, CryptoStreamMode.Read)

        'ファイルを開く
        Dim output_file_name As String
        If fileName.ToLower().EndsWith(".bcm") Then
            '拡張子「.bcm」を取り除く
            output_file_name = fileName.Substring(0, fileName.Length - 4)
        Else
            '拡張子「.dec」を付ける
            output_file_name = fileName & ".dec"
        End If
        Dim outFile As New FileStream(output_file_name, FileMode.Create, FileAccess.Write)
        Dim data(255) As Byte
        Dim size As Integer
        Try
            Do
                '読み込む
                size = cs.Read(data, 0, data.Length)
                If size > 0 Then
                    '書き込む
                    outFile.Write(data, 0, size)
                End If
            Loop While size > 0
            cs.Close()
        Finally
            encStream.Close()
            outFile.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Same folding as ResizeBytesArray, so the same key string gives the same key and IV with
    ''' either function.
    ''' </summary>
    Private Shared Function ResizeBytesArray1(bytes As Byte(), newSize As Integer) As Byte()
        Dim newBytes As Byte() = New Byte(newSize - 1) {}
        If bytes.Length <= newSize Then
            ' 指定された配列サイズが元の配列サイズ以上なので、そのままコピー
            For i As Integer = 0 To bytes.Length - 1
                newBytes(i) = bytes(i)
            Next
        Else
            ' 指定された配列サイズは元の配列よりも小さいため、XORしながらコピー
            Dim j As Integer = 0
            For i As Integer = 0 To bytes.Length - 1
                newBytes(j) = CByte(newBytes(j) Xor bytes(i))
                j += 1
                If j >= newBytes.Length Then
                    j = 0
                End If
            Next
        End If
        Return newBytes
    End Function
    ''' <summary>
    ''' Sets lastpage by comparing the number in T17 with the last row index.
    ''' </summary>
    Private Sub last()
        If CDbl(T17.Text) = (DGV1.Rows.Count) - 1 Then
            lastpage = True
        Else
            lastpage = False
        End If

    End Sub
    ''' <summary>
    ''' T1 and T3 to T16 share this pattern: the field text is written to the matching column of the
    ''' row given by T17. Empty text is written only outside reset, so a field cleared by hand
    ''' blanks its cell, while reset leaves the cell alone.
    ''' </summary>
    Private Sub T1_TextChanged(sender As Object, e As EventArgs) Handles T1.TextChanged
        Dim mondai_no As Integer
        mondai_no = CInt(T17.Text)
        ' The empty branch exits before last(), so lastpage is refreshed only when non-empty text
        ' is stored.
        If T1.Text = "" Then
            If Not resetting Then
                DGV1.Item(1, mondai_no).Value = T1.Text
            End If
            Exit Sub
        End If
        last()
        DGV1.Item(1, mondai_no).Value = T1.Text
    End Sub

    ''' <summary>
    ''' T2 is handled on SelectedIndexChanged rather than TextChanged, and its empty case does not
    ''' check resetting.
    ''' </summary>
    Private Sub T2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles T2.SelectedIndexChanged
        Dim mondai_no As Integer
        mondai_no = CInt(T17.Text)
        If T2.Text = "" Then
            ' Empty text overwrites the stored value only when that value has at most one
            ' character; longer stored values are kept.
            If DGV1.Item(2, mondai_no).Value.ToString.Length <= 1 Then
                DGV1.Item(2, mondai_no).Value = T2.Text
            End If
            Exit Sub
        End If
        last()
        DGV1.Item(2, mondai_no).Value = T2.Text
    End Sub

    Private Sub T3_TextChanged(sender As Object, e As EventArgs) Handles T3.TextChanged
        Dim mondai_no As Integer
        mondai_no = CInt(T17.Text)
        If T3.Text = "" Then
            If Not resetting Then
                DGV1.Item(3, mondai_no).Value = T3.Text
            End If
            Exit Sub
        End If
        last()
        DGV1.Item(3, mondai_no).Value = T3.Text
    End Sub

    Private Sub T4_TextChanged(sender As Object, e As EventArgs) Handles T4.TextChanged
        Dim mondai_no As Integer
        mondai_no = CInt(T17.Text)
        If T4.Text = "" Then
            If Not resetting Then
                DGV1.Item(4, mondai_no).Value = T4.Text
            End If
            Exit Sub
        End If
        last()
        DGV1.Item(4, mondai_no).Value = T4.Text
    End Sub

    Private Sub T5_TextChanged(sender As Object, e As EventArgs) Handles T5.TextChanged
        Dim mondai_no As Integer
        mondai_no = CInt(T17.Text)
        If T5.Text = "" Then
            If Not resetting Then
                DGV1.Item(5, mondai_no).Value = T5.Text
            End If
            Exit Sub
        End If
        last()
        DGV1.Item(5, mondai_no).Value = T5.Text
    End Sub

    Private Sub T6_TextChanged(sender As Object, e As EventArgs) Handles T6.TextChanged
        Dim mondai_no As Integer
        mondai_no = CInt(T17.Text)
        If T6.Text = "" Then
            If Not resetting Then
                DGV1.Item(6, mondai_no).Value = T6.Text
            End If
            Exit Sub
        End If
        last()
        DGV1.Item(6, mondai_no).Value = T6.Text
    End Sub

    Private Sub T7_TextChanged(sender As Object, e As EventArgs) Handles T7.TextChanged
        Dim mondai_no As Integer
        mondai_no = CInt(T17.Text)
        If T7.Text = "" Then
            If Not resetting Then
                DGV1.Item(7, mondai_no).Value = T7.Text
            End If
            Exit Sub
        End If
        last()
        DGV1.Item(7, mondai_no).Value = T7.Text
    End Sub

    Private Sub T8_TextChanged(sender As Object, e As EventArgs) Handles T8.TextChanged
        Dim mondai_no As Integer
        mondai_no = CInt(T17.Text)
        If T8.Text = "" Then
            If Not resetting Then
                DGV1.Item(8, mondai_no).Value = T8.Text
            End If
            Exit Sub
        End If
        last()
        DGV1.Item(8, mondai_no).Value = T8.Text
    End Sub

    Private Sub T9_TextChanged(sender As Object, e As EventArgs) Handles T9.TextChanged
        Dim mondai_no As Integer
        mondai_no = CInt(T17.Text)
        If T9.Text = "" Then
            If Not resetting Then
                DGV1.Item(9, mondai_no).Value = T9.Text
            End If
            Exit Sub
        End If
        last()
        DGV1.Item(9, mondai_no).Value = T9.Text
    End Sub

    Private Sub T10_TextChanged(sender As Object, e As EventArgs) Handles T10.TextChanged
        Dim mondai_no As Integer
        mondai_no = CInt(T17.Text)
        If T10.Text = "" Then
            If Not resetting Then
                DGV1.Item(10, mondai_no).Value = T10.Text
            End If
            Exit Sub
        End If
        last()
        DGV1.Item(10, mondai_no).Value = T10.Text
    End Sub

    Private Sub T11_TextChanged(sender As Object, e As EventArgs) Handles T11.TextChanged
        Dim mondai_no As Integer
        mondai_no = CInt(T17.Text)
        If T11.Text = "" Then
            If Not resetting Then
                DGV1.Item(11, mondai_no).Value = T11.Text
            End If
            Exit Sub
        End If
        last()
        DGV1.Item(11, mondai_no).Value = T11.Text
    End Sub

    ''' <summary>
    ''' When T20 has text, it replaces T12's text. That assignment re-raises this handler once, and
    ''' the nested call finds T12 already equal to T20. Both calls then store T20's text in column
    ''' 12.
    ''' </summary>
    Private Sub T12_TextChanged(sender As Object, e As EventArgs) Handles T12.TextChanged
        Dim mondai_no As Integer
        mondai_no = CInt(T17.Text)
        ' With T20 set to "x", typing "a" into T12 ends with "x" both in T12 and in column 12.
        If T20.Text = "" Then
        Else
            T12.Text = T20.Text
        End If
        If T12.Text = "" Then
            If Not resetting Then
                DGV1.Item(12, mondai_no).Value = T12.Text
            End If
            Exit Sub
        End If
        last()
        DGV1.Item(12, mondai_no).Value = T12.Text
    End Sub

    Private Sub T13_TextChanged(sender As Object, e As EventArgs) Handles T13.TextChanged
        Dim mondai_no As Integer
        mondai_no = CInt(T17.Text)
        If T13.Text = "" Then
            If Not resetting Then
                DGV1.Item(13, mondai_no).Value = T13.Text
            End If
            Exit Sub
        End If
        last()
        DGV1.Item(13, mondai_no).Value = T13.Text
    End Sub

    Private Sub T14_TextChanged(sender As Object, e As EventArgs) Handles T14.TextChanged
        Dim mondai_no As Integer
        mondai_no = CInt(T17.Text)
        If T14.Text = "" Then
            If Not resetting Then
                DGV1.Item(14, mondai_no).Value = T14.Text
            End If
            Exit Sub
        End If
        last()
        DGV1.Item(14, mondai_no).Value = T14.Text
    End Sub

    Private Sub T15_TextChanged(sender As Object, e As EventArgs) Handles T15.TextChanged
        Dim mondai_no As Integer
        mondai_no = CInt(T17.Text)
        If T15.Text = "" Then
            If Not resetting Then
                DGV1.Item(15, mondai_no).Value = T15.Text
            End If
            Exit Sub
        End If
        last()
        DGV1.Item(15, mondai_no).Value = T15.Text
    End Sub

    Private Sub T16_TextChanged(sender As Object, e As EventArgs) Handles T16.TextChanged
        Dim mondai_no As Integer
        mondai_no = CInt(T17.Text)
        If T16.Text = "" Then
            If Not resetting Then
                DGV1.Item(16, mondai_no).Value = T16.Text
            End If
            Exit Sub
        End If
        last()
        DGV1.Item(16, mondai_no).Value = T16.Text
    End Sub

    ''' <summary>
    ''' T0, T18 and T19 always write to header row 0, columns 3, 2 and 1, whatever question is
    ''' shown, and even when the text is empty.
    ''' </summary>
    Private Sub T19_TextChanged(sender As Object, e As EventArgs) Handles T19.TextChanged
        DGV1.Item(3, 0).Value = T19.Text
    End Sub

    Private Sub T18_TextChanged(sender As Object, e As EventArgs) Handles T18.TextChanged
        DGV1.Item(2, 0).Value = T18.Text
    End Sub

    Private Sub T0_TextChanged(sender As Object, e As EventArgs) Handles T0.TextChanged
        DGV1.Item(1, 0).Value = T0.Text
    End Sub
    ''' <summary>
    ''' Fires for programmatic changes too, so loading a file sets henkou; the open handler clears
    ''' it afterwards.
    ''' </summary>
    Private Sub DGV1_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DGV1.CellValueChanged
        henkou = True
    End Sub

    ''' <summary>
    ''' Deletes the row at the index shown in T17. The remaining rows keep their keys, which are not
    ''' renumbered.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Dim ans As DialogResult
        Dim no As Integer
        ans = MessageBox.Show("現在表示されている問題を削除しますか？。", "", MessageBoxButtons.YesNo)
        If ans = Windows.Forms.DialogResult.Yes Then
            no = CInt(T17.Text)
            ' Index 0 is the header row, so removing it drops the values that T0, T18 and T19
            ' write.
            Me.DataSet1.問題用紙.Rows.RemoveAt(no)
        End If
    End Sub

    ''' <summary>
    ''' The chosen folder becomes the export base that Button13 checks before doing anything.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Dim ans As DialogResult
        ans = FBD.ShowDialog()
        If ans = Windows.Forms.DialogResult.OK Then
            TextBox4.Text = FBD.SelectedPath
        End If
    End Sub
    ''' <summary>
    ''' Same as EncryptFile1, but the output is named fileName &amp; ".tmp".
    ''' </summary>
    Public Shared Sub EncryptFile2(fileName As String, key As String)
        'ファイルを開く
        Dim fFile As New FileStream(fileName, FileMode.Open, FileAccess.Read)
        ' ファイルの内容をすべて読み込む
        Dim fileData(CType(fFile.Length - 1, Integer)) As Byte
        fFile.Read(fileData, 0, fileData.Length)
        fFile.Close()
        Dim des As New DESCryptoServiceProvider()
        ' UTF-8 形式の文字列をバイト型配列に変換する
        Dim bKey As Byte() = System.Text.Encoding.UTF8.GetBytes(key)
        des.Key = ResizeBytesArray1(bKey, des.Key.Length)
        des.IV = ResizeBytesArray1(bKey, des.IV.Length)

        ' 暗号化されたデータの出力先ストリーム
        Dim output_file_name As String = fileName & ".tmp"
        Dim encStream As New FileStream(output_file_name, FileMode.Create, FileAccess.Write)

        ' 暗号化してデータを書き込むためのCryptoStream
        Dim encryptor As ICryptoTransform = des.CreateEncryptor()
        Dim cs As New CryptoStream(encStream, encryptor, CryptoStreamMode.Write)

        'DESマネージクラスで暗号化する
        cs.Write(fileData, 0, fileData.Length)
        cs.Close()
        encStream.Close()
    End Sub
    ''' <summary>
    ''' Exports for distribution. It builds the folder saki from TextBox4 and TextBox1, encrypts the
    ''' question data to saki &amp; ".bcm", and encrypts each question's files from columns 13 to 16
    ''' into its 特殊ファイル subfolder. Missing source files are listed at the end.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        If System.IO.Directory.Exists(TextBox4.Text) Then
            Dim saki, houkou As String
            Dim i, num As Integer
            Dim extra1, extra2, extra3, extra4 As String
            Dim notfound As String
            Dim file1, file2, file3, file4 As String
            ' With TextBox4 "C:\out" and TextBox1 "quiz", saki is "C:\out\quiz" and houkou is
            ' "C:\out\quiz\特殊ファイル".
            saki = TextBox4.Text + "\" + TextBox1.Text
            houkou = saki + "\特殊ファイル"
            notfound = ""
            If TextBox1.Text = "" Then
                MessageBox.Show("出題ファイル名が指定されていません。")
            Else
                '前回の出力で作ったフォルダは、中の問題ファイルと特殊ファイルを消して作り直す
                If System.IO.Directory.Exists(saki) Then
                    ' Removes the ".bcm" moved into the folder by a previous export; File.Delete
                    ' does nothing when the file is absent.
                    System.IO.File.Delete(saki + "\" + TextBox1.Text + ".bcm")
                    If System.IO.Directory.Exists(houkou) Then
                        System.IO.Directory.Delete(houkou, True)
                    End If
                    ' The non-recursive Delete needs saki to be empty by now, because the next
                    ' step writes a file under the same path.
                    System.IO.Directory.Delete(saki)
                End If
                sakujo()
                ' The XML is written to a file named saki, beside the export folder; it is
                ' encrypted to saki & ".bcm" and then deleted.
                DataSet1.WriteXml(saki, XmlWriteMode.WriteSchema)
                EncryptFile1(saki, "QUESTION_FILE_KEY_PLACEHOLDER")
                System.IO.File.Delete(saki)
                ' Rows 1 to num - 1 are the question rows; the header row 0 is skipped.
                num = DGV1.Rows.Count
                For i = 1 To num - 1
                    '表ファイル処理
                    If DGV1.Item(13, i).Value.ToString = "" Then
                    Else
                        file1 = DGV1.Item(13, i).Value
                        If System.IO.File.Exists(file1) Then
                            ' File.Exists returns False for a directory, so CreateDirectory runs
                            ' each time; it does nothing when the folder exists and also creates
                            ' saki above it.
                            If System.IO.File.Exists(houkou) Then
                            Else
                                System.IO.Directory.CreateDirectory(houkou)
                            End If
                            ' Names the copy by row index and a letter per column, A to D for
                            ' columns 13 to 16, keeping the original extension. Row 2 with
                            ' "pic.png" in column 15 gives "2C.png", encrypted to "2C.png.bcm".
                            extra1 = houkou & "\" & i.ToString & "A" & System.IO.Path.GetExtension(file1)
                            System.IO.File.Copy(file1, extra1)
                            ' Only the encrypted ".bcm" copy stays; the plain copy is deleted on
                            ' the next line.
                            EncryptFile1(extra1, "QUESTION_FILE_KEY_PLACEHOLDER")
                            System.IO.File.Delete(extra1)
                        Else
                            notfound = notfound & vbCrLf & file1
                        End If

                    End If
                    '音楽ファイル処理
                    If DGV1.Item(14, i).Value.ToString = "" Then
                    Else
                        file2 = DGV1.Item(14, i).Value
                        If System.IO.File.Exists(file2) Then
                            If System.IO.File.Exists(houkou) Then
                            Else
                                System.IO.Directory.CreateDirectory(houkou)
                            End If
                            extra2 = houkou & "\" & i.ToString & "B" & System.IO.Path.GetExtension(file2)
                            System.IO.File.Copy(file2, extra2)
                            EncryptFile1(extra2, "QUESTION_FILE_KEY_PLACEHOLDER")
                            System.IO.File.Delete(extra2)
                        Else
                            notfound = notfound & vbCrLf & file2
                        End If
                    End If
                    '画像ファイル処理
                    If DGV1.Item(15, i).Value.ToString = "" Then
                    Else
                        file3 = DGV1.Item(15, i).Value
                        If System.IO.File.Exists(file3) Then
                            If System.IO.File.Exists(houkou) Then
                            Else
                                System.IO.Directory.CreateDirectory(houkou)
                            End If
                            extra3 = houkou & "\" & i.ToString & "C" & System.IO.Path.GetExtension(file3)
                            System.IO.File.Copy(file3, extra3)
                            EncryptFile1(extra3, "QUESTION_FILE_KEY_PLACEHOLDER")
                            System.IO.File.Delete(extra3)
                        Else
                            notfound = notfound & vbCrLf & file3
                        End If
                    End If
                    '動画ファイル処理
                    If DGV1.Item(16, i).Value.ToString = "" Then
                    Else
                        file4 = DGV1.Item(16, i).Value
                        If System.IO.File.Exists(file4) Then
                            If System.IO.File.Exists(houkou) Then
                            Else
                                System.IO.Directory.CreateDirectory(houkou)
                            End If
                            extra4 = houkou & "\" & i.ToString & "D" & System.IO.Path.GetExtension(file4)
                            System.IO.File.Copy(file4, extra4)
                            EncryptFile1(extra4, "QUESTION_FILE_KEY_PLACEHOLDER")
                            System.IO.File.Delete(extra4)
                        Else
                            notfound = notfound & vbCrLf & file4
                        End If
                    End If

                Next
            End If
            ' The ".bcm" file is moved into saki only when the 特殊ファイル folder was created.
            ' Otherwise it stays beside the folder as saki & ".bcm".
            If System.IO.Directory.Exists(houkou) Then
                System.IO.File.Move(saki + ".bcm", saki + "\" + TextBox1.Text + ".bcm")
            End If
            If notfound = "" Then
            Else
                MessageBox.Show(notfound & vbCrLf & "が見つかりません")
            End If
        Else
            MessageBox.Show("出力先が指定されていません。")
        End If
    End Sub
End Class
