''' <summary>
''' Runs the reception screen that greets the user, shows quiz choices and opens the user and help
''' windows. On load it expands both trees, sets the background image and checks whether user.ini
''' exists. If it exists, Timer1 steps the label through greeting messages; if not, Timer2 steps to
''' a registration prompt and then opens User in mode 1. Once the form is shown, the image fades in
''' over PictureBox1, which is then hidden. Picking a tree node loads an embedded XML quiz into
''' Test.DataSet1 and shows Test and Mode, and the menu items navigate, exit or open User with modes
''' 1 to 4.
''' </summary>
Public Class 受付
    ''' <summary>
    ''' Resolved once from the assembly's folder; the contents menu item passes it to Internet
    ''' Explorer.
    ''' </summary>
    Public path As String = GetAppPath() + "\manual.htm"

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TreeView1.ExpandAll()
        TreeView2.ExpandAll()
        PictureBox1.BackgroundImage = My.Resources.受付
        Panel1.BackgroundImage = My.Resources.受付
        userini()
        ' userini may already have started Timer1, so this sets the period of the two-message
        ' greeting to 2000 ms; Timer2's interval is not set here.
        Timer1.Interval = 2000
    End Sub

    ' The fade runs once the form is on screen, so its frames can be seen.
    Private Sub Form1_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' After the fade, PictureBox1 is hidden; Panel1 holds the same image, set in Form1_Load.
        inimage2()
        PictureBox1.Visible = False
    End Sub

    '起動時にユーザーの有無を読み込み該当する文字を表示させる
    Private Sub userini()
        'ユーザー用のフォルダを作っておく
        System.IO.Directory.CreateDirectory(GetAppPath() + "\user\fa")

        'user.iniの確認
        If System.IO.File.Exists(GetAppPath() & "\user.ini") Then
            ' Only whether user.ini exists is checked, not its contents; that alone chooses which
            ' timer runs.
            Label1.Text = "お疲れ様です。"
            Timer1.Start()
        Else
            Label1.Text = "Beginner Collegeへようこそ。"
            Timer2.Start()

        End If
    End Sub

    ''' <summary>
    ''' Shared, so the field initializer for path can call it; it returns the folder of the running
    ''' assembly, without a trailing backslash.
    ''' </summary>
    Public Shared Function GetAppPath() As String
        Return System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
    End Function

    'Formの描画 Static メソッド
    Public Shared Sub DrawFadedImage(ByVal g As Graphics, ByVal img As Image, ByVal alpha As Single)
        ' The image is first composed onto a black bitmap of the same size, so a partly
        ' transparent frame shows black behind it rather than whatever was drawn before.
        Dim bmp As New Bitmap(img.Width, img.Height)
        Dim g2 As Graphics = Graphics.FromImage(bmp)
        g2.Clear(Color.Black)

        'ColorMatrix オブジェクトを作成
        Dim clrMatrix As New Imaging.ColorMatrix
        clrMatrix.Matrix00 = 1
        clrMatrix.Matrix11 = 1
        clrMatrix.Matrix22 = 1
        ' Only the alpha channel is scaled; with alpha 0.25, an opaque pixel draws at 25% over the
        ' black, so the frame looks 75% darkened.
        clrMatrix.Matrix33 = alpha
        clrMatrix.Matrix44 = 1

        'ImageAttributes オブジェクトを作成する
        Dim imgAttrs As New Imaging.ImageAttributes

        'ImageAttributes に ColorMatrix を設定
        imgAttrs.SetColorMatrix(clrMatrix)

        'Graphics オブジェクトの DrawImage メソッドを呼び出して描画
        g2.DrawImage(img, New Rectangle(0, 0, img.Width, img.Height), 0, 0, img.Width, img.Height, GraphicsUnit.Pixel, imgAttrs)
        ' Drawn at the origin at the image's own size, with no scaling to the target.
        g.DrawImage(bmp, 0, 0)
        g2.Dispose()
        bmp.Dispose()
        imgAttrs.Dispose()
    End Sub

    '受付背景2回目フェイル
    Private Sub inimage2()
        Dim xImage As Image = My.Resources.受付
        ' Drawing through CreateGraphics is not kept, so a later repaint of PictureBox1 replaces
        ' these frames.
        Dim g As Graphics = PictureBox1.CreateGraphics

        ' x runs 1 to 20, giving alpha 0.05, 0.10, … 1.00 in 20 frames, about 50 ms apart.
        Dim x As Integer = 1
        Do
            Console.WriteLine(x * 0.05F)
            ' The loop blocks the UI thread, so DoEvents lets pending messages run between frames.
            Application.DoEvents()
            DrawFadedImage(g, xImage, x * 0.05F)
            System.Threading.Thread.Sleep(50)
            x = x + 1
        Loop Until x > 20
        xImage.Dispose()
        g.Dispose()
    End Sub

    'Formの消去
    Private Sub outimage2()
        Dim xImage As Image = My.Resources.受付
        Dim g As Graphics = PictureBox1.CreateGraphics

        ' Counting down from 20 to 0 gives 21 frames, alpha 1.00 down to 0.00, so the last frame
        ' is plain black.
        Dim x As Integer = 20
        Do
            Console.WriteLine(x * 0.05F)
            Application.DoEvents()
            DrawFadedImage(g, xImage, x * 0.05F)
            System.Threading.Thread.Sleep(50)
            x = x - 1
        Loop Until x < 0
        xImage.Dispose()
        g.Dispose()
    End Sub

    ''' <summary>
    ''' Both backgrounds switch to the open image before the fade, while outimage2 still fades the
    ''' 受付 image on PictureBox1.
    ''' </summary>
    Private Sub change()
        Panel1.BackgroundImage = My.Resources.open
        PictureBox1.BackgroundImage = My.Resources.open
        outimage2()
    End Sub

    'PictureBox1マウスオブジェクト
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseHover
        Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        Cursor = Cursors.Hand
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Two-tick sequence: the first tick shows the first message, and the next tick sees it,
        ' shows the instruction and stops the timer.
        If Label1.Text = "本日の受講内容はこちらです。" Then
            Label1.Text = "受講する課題を" + vbCrLf + "クリックして下さいね。"
            Timer1.Stop()
        Else
            Label1.Text = "本日の受講内容はこちらです。"
        End If
    End Sub

    'ツリーの内容
    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        Dim xml As String = ""

        ' Names A–D are the four categories, with 1 for H20 and 2 for H19; any other node, such as
        ' a parent, leaves xml empty and exits.
        Select Case Me.TreeView1.SelectedNode.Name
            Case "A1"
                xml = "クイズゲーム.H20宅建業法.xml"
            Case "B1"
                xml = "クイズゲーム.H20権利関係.xml"
            Case "C1"
                xml = "クイズゲーム.H20税法その他.xml"
            Case "D1"
                xml = "クイズゲーム.H20法令上の制限.xml"
            Case "A2"
                xml = "クイズゲーム.H19宅建業法.xml"
            Case "B2"
                xml = "クイズゲーム.H19権利関係.xml"
            Case "C2"
                xml = "クイズゲーム.H19税法その他.xml"
            Case "D2"
                xml = "クイズゲーム.H19法令上の制限.xml"
        End Select
        If xml = "" Then
            Exit Sub
        End If

        Dim readxml As System.IO.StreamReader
        ' Resource names carry the root namespace prefix; an unknown name makes
        ' GetManifestResourceStream return Nothing, and the StreamReader constructor then throws.
        readxml = New System.IO.StreamReader(System.Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream(xml), System.Text.Encoding.UTF8)
        Test.Show()
        ' ReadXml adds to whatever the DataSet already holds, so clearing first keeps an earlier
        ' quiz's rows from mixing in.
        Test.DataSet1.Clear()
        Test.DataSet1.ReadXml(readxml)
        readxml.Close()
        Mode.Show()
    End Sub

    Private Sub TreeView2_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView2.AfterSelect
        Dim xml As String = ""
        ' Node names 1 and 2 pick the full-set quizzes, loaded the same way as in
        ' TreeView1_AfterSelect.
        Select Case Me.TreeView2.SelectedNode.Name
            Case "1"
                xml = "クイズゲーム.H20全問.xml"
            Case "2"
                xml = "クイズゲーム.H19全問.xml"
        End Select
        If xml = "" Then
            Exit Sub
        End If

        Dim readxml As System.IO.StreamReader
        readxml = New System.IO.StreamReader(System.Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream(xml), System.Text.Encoding.UTF8)
        Test.Show()
        Test.DataSet1.Clear()
        Test.DataSet1.ReadXml(readxml)
        readxml.Close()
        Mode.Show()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Same two-tick pattern: the first tick sets the prompt, and the next tick sees it, opens
        ' User in mode 1 and stops.
        Select Case Label1.Text
        Case "受講される前に、ユーザー設定の登録をお願いします。"
            User.UserMode = 1
            User.Show()
            Timer2.Stop()
        Case Else
            Label1.Text = "受講される前に、ユーザー設定の登録をお願いします。"
        End Select
    End Sub

#Region ""

    Private Sub タイトルへTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles タイトルへTToolStripMenuItem.Click
        Dim ans As DialogResult
        'ダイアログボックスを表示する
        ans = MessageBox.Show("問題を終了しタイトルへ戻りますか？", _
            "", _
            MessageBoxButtons.YesNo)
        '戻り値を判定する
        If (ans = DialogResult.Yes) Then
            ' Title is shown before this form closes.
            Title.Show()
            Me.Close()
        End If
    End Sub
    Private Sub 終了QToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了QToolStripMenuItem.Click
        Dim ans As DialogResult
        'ダイアログボックスを表示する
        ans = MessageBox.Show("終了してもよろしいですか？", _
            "", _
            MessageBoxButtons.YesNo)
        '戻り値を判定する
        If (ans = DialogResult.Yes) Then
            Application.Exit()
        End If

    End Sub

    Private Sub 目次CToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 目次CToolStripMenuItem.Click
        Dim strExePath As String = System.Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)
        ' Each path is wrapped in quotes so spaces under Program Files or the app folder do not
        ' split the command line.
        Shell("""" & strExePath & "\Internet Explorer\iexplore.exe"" """ & path & """", AppWinStyle.MinimizedFocus)

    End Sub
    Private Sub バージョン情報AToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報AToolStripMenuItem1.Click
        AboutBox1.Show()
    End Sub

    Private Sub 新規作成ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新規作成ToolStripMenuItem.Click
        ' Each user menu item writes its mode number to User.UserMode before showing User; mode 1
        ' is also what Timer2 uses for first registration.
        User.UserMode = 1
        User.Show()

    End Sub

    Private Sub ユーザー変更ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ユーザー変更ToolStripMenuItem.Click
        User.UserMode = 2
        User.Show()


    End Sub

    Private Sub 名前変更ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 名前変更ToolStripMenuItem.Click
        User.UserMode = 3
        User.Show()

    End Sub

    Private Sub ユーザー削除ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ユーザー削除ToolStripMenuItem.Click
        User.UserMode = 4
        User.Show()

    End Sub

#End Region
End Class
