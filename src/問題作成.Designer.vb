<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 問題作成
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム  デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(問題作成))
        Me.MS1 = New System.Windows.Forms.MenuStrip()
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新規作成NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.開くOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.上書き保存SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.名前を付けて保存AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.終了XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ツールTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.内容CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.バージョン情報AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FD1 = New System.Windows.Forms.FontDialog()
        Me.T0 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.T20 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.T19 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.T18 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.T1 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.T12 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.T11 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.T10 = New System.Windows.Forms.TextBox()
        Me.T9 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.T8 = New System.Windows.Forms.TextBox()
        Me.T7 = New System.Windows.Forms.TextBox()
        Me.T6 = New System.Windows.Forms.TextBox()
        Me.T5 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T4 = New System.Windows.Forms.TextBox()
        Me.T3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T2 = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.T16 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.T15 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.T14 = New System.Windows.Forms.TextBox()
        Me.T13 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.DGV1 = New System.Windows.Forms.DataGridView()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.T17 = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.SFD = New System.Windows.Forms.SaveFileDialog()
        Me.OFD1 = New System.Windows.Forms.OpenFileDialog()
        Me.OFD2 = New System.Windows.Forms.OpenFileDialog()
        Me.OFD3 = New System.Windows.Forms.OpenFileDialog()
        Me.OFD4 = New System.Windows.Forms.OpenFileDialog()
        Me.OFD = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.FBD = New System.Windows.Forms.FolderBrowserDialog()
        Me.NoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.問題ラベルDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.問題形式DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.問題文DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.選択肢1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.選択肢2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.選択肢3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.選択肢4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.選択肢5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ヒントDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.解説文DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.解答肢DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.制限時間DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.表ファイルDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.音楽ファイルDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.画像ファイルDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.動画ファイルDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.問題用紙BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New クイズゲーム.DataSet1()
        Me.問題用紙TableAdapter = New クイズゲーム.DataSet1TableAdapters.問題用紙TableAdapter()
        Me.MS1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.問題用紙BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MS1
        '
        Me.MS1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.ツールTToolStripMenuItem, Me.ヘルプHToolStripMenuItem})
        Me.MS1.Location = New System.Drawing.Point(0, 0)
        Me.MS1.Name = "MS1"
        Me.MS1.Size = New System.Drawing.Size(792, 24)
        Me.MS1.TabIndex = 0
        Me.MS1.Text = "MenuStrip1"
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新規作成NToolStripMenuItem, Me.開くOToolStripMenuItem, Me.toolStripSeparator, Me.上書き保存SToolStripMenuItem, Me.名前を付けて保存AToolStripMenuItem, Me.toolStripSeparator1, Me.終了XToolStripMenuItem})
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        '新規作成NToolStripMenuItem
        '
        Me.新規作成NToolStripMenuItem.Image = CType(resources.GetObject("新規作成NToolStripMenuItem.Image"), System.Drawing.Image)
        Me.新規作成NToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.新規作成NToolStripMenuItem.Name = "新規作成NToolStripMenuItem"
        Me.新規作成NToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.新規作成NToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.新規作成NToolStripMenuItem.Text = "新規作成(&N)"
        '
        '開くOToolStripMenuItem
        '
        Me.開くOToolStripMenuItem.Image = CType(resources.GetObject("開くOToolStripMenuItem.Image"), System.Drawing.Image)
        Me.開くOToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.開くOToolStripMenuItem.Name = "開くOToolStripMenuItem"
        Me.開くOToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.開くOToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.開くOToolStripMenuItem.Text = "開く(&O)"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(176, 6)
        '
        '上書き保存SToolStripMenuItem
        '
        Me.上書き保存SToolStripMenuItem.Enabled = False
        Me.上書き保存SToolStripMenuItem.Image = CType(resources.GetObject("上書き保存SToolStripMenuItem.Image"), System.Drawing.Image)
        Me.上書き保存SToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.上書き保存SToolStripMenuItem.Name = "上書き保存SToolStripMenuItem"
        Me.上書き保存SToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.上書き保存SToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.上書き保存SToolStripMenuItem.Text = "上書き保存(&S)"
        '
        '名前を付けて保存AToolStripMenuItem
        '
        Me.名前を付けて保存AToolStripMenuItem.Name = "名前を付けて保存AToolStripMenuItem"
        Me.名前を付けて保存AToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.名前を付けて保存AToolStripMenuItem.Text = "名前を付けて保存(&A)"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(176, 6)
        '
        '終了XToolStripMenuItem
        '
        Me.終了XToolStripMenuItem.Name = "終了XToolStripMenuItem"
        Me.終了XToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.終了XToolStripMenuItem.Text = "終了(&X)"
        '
        'ツールTToolStripMenuItem
        '
        Me.ツールTToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.ツールTToolStripMenuItem.Name = "ツールTToolStripMenuItem"
        Me.ツールTToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.ツールTToolStripMenuItem.Text = "ツール(&T)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem1.ShowShortcutKeys = False
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(137, 22)
        Me.ToolStripMenuItem1.Text = "フォント設定(&F)"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.内容CToolStripMenuItem, Me.toolStripSeparator5, Me.バージョン情報AToolStripMenuItem})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        '内容CToolStripMenuItem
        '
        Me.内容CToolStripMenuItem.Name = "内容CToolStripMenuItem"
        Me.内容CToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.内容CToolStripMenuItem.Text = "内容(&C)"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(158, 6)
        '
        'バージョン情報AToolStripMenuItem
        '
        Me.バージョン情報AToolStripMenuItem.Name = "バージョン情報AToolStripMenuItem"
        Me.バージョン情報AToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.バージョン情報AToolStripMenuItem.Text = "バージョン情報(&A)..."
        '
        'T0
        '
        Me.T0.Location = New System.Drawing.Point(83, 16)
        Me.T0.Multiline = True
        Me.T0.Name = "T0"
        Me.T0.Size = New System.Drawing.Size(183, 19)
        Me.T0.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "問題タイトル"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.T20)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.T19)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.T18)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.T0)
        Me.GroupBox1.Location = New System.Drawing.Point(172, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(608, 45)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "共通項目"
        '
        'T20
        '
        Me.T20.Location = New System.Drawing.Point(529, 16)
        Me.T20.Multiline = True
        Me.T20.Name = "T20"
        Me.T20.Size = New System.Drawing.Size(40, 19)
        Me.T20.TabIndex = 10
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(490, 19)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(33, 13)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "時間"
        '
        'T19
        '
        Me.T19.Location = New System.Drawing.Point(444, 16)
        Me.T19.Multiline = True
        Me.T19.Name = "T19"
        Me.T19.Size = New System.Drawing.Size(40, 19)
        Me.T19.TabIndex = 8
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(379, 19)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(59, 13)
        Me.Label23.TabIndex = 7
        Me.Label23.Text = "合格規準"
        '
        'T18
        '
        Me.T18.Location = New System.Drawing.Point(333, 16)
        Me.T18.Multiline = True
        Me.T18.Name = "T18"
        Me.T18.Size = New System.Drawing.Size(40, 19)
        Me.T18.TabIndex = 5
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(281, 19)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(46, 13)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "出題数"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.T1)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.T12)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.T11)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.T10)
        Me.GroupBox2.Controls.Add(Me.T9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.T8)
        Me.GroupBox2.Controls.Add(Me.T7)
        Me.GroupBox2.Controls.Add(Me.T6)
        Me.GroupBox2.Controls.Add(Me.T5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.T4)
        Me.GroupBox2.Controls.Add(Me.T3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.T2)
        Me.GroupBox2.Location = New System.Drawing.Point(172, 78)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(608, 315)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "問題登録"
        '
        'T1
        '
        Me.T1.Location = New System.Drawing.Point(83, 19)
        Me.T1.Name = "T1"
        Me.T1.Size = New System.Drawing.Size(183, 19)
        Me.T1.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 47)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(59, 13)
        Me.Label18.TabIndex = 28
        Me.Label18.Text = "問題形式"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(246, 292)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 13)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "秒"
        '
        'T12
        '
        Me.T12.Location = New System.Drawing.Point(83, 290)
        Me.T12.Name = "T12"
        Me.T12.Size = New System.Drawing.Size(157, 19)
        Me.T12.TabIndex = 7
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 296)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(59, 13)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "制限時間"
        '
        'T11
        '
        Me.T11.Location = New System.Drawing.Point(83, 265)
        Me.T11.Name = "T11"
        Me.T11.Size = New System.Drawing.Size(183, 19)
        Me.T11.TabIndex = 6
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(281, 265)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(46, 13)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "解説文"
        '
        'T10
        '
        Me.T10.Location = New System.Drawing.Point(333, 263)
        Me.T10.Multiline = True
        Me.T10.Name = "T10"
        Me.T10.Size = New System.Drawing.Size(269, 42)
        Me.T10.TabIndex = 13
        '
        'T9
        '
        Me.T9.Location = New System.Drawing.Point(83, 213)
        Me.T9.Multiline = True
        Me.T9.Name = "T9"
        Me.T9.Size = New System.Drawing.Size(183, 46)
        Me.T9.TabIndex = 5
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 215)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(34, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "ヒント"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 269)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "解答肢"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(272, 217)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "選択肢５"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(272, 169)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "選択肢４"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(272, 121)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "選択肢３"
        '
        'T8
        '
        Me.T8.Location = New System.Drawing.Point(333, 215)
        Me.T8.Multiline = True
        Me.T8.Name = "T8"
        Me.T8.Size = New System.Drawing.Size(269, 42)
        Me.T8.TabIndex = 12
        '
        'T7
        '
        Me.T7.Location = New System.Drawing.Point(333, 167)
        Me.T7.Multiline = True
        Me.T7.Name = "T7"
        Me.T7.Size = New System.Drawing.Size(269, 42)
        Me.T7.TabIndex = 11
        '
        'T6
        '
        Me.T6.Location = New System.Drawing.Point(333, 119)
        Me.T6.Multiline = True
        Me.T6.Name = "T6"
        Me.T6.Size = New System.Drawing.Size(269, 42)
        Me.T6.TabIndex = 10
        '
        'T5
        '
        Me.T5.Location = New System.Drawing.Point(333, 71)
        Me.T5.Multiline = True
        Me.T5.Name = "T5"
        Me.T5.Size = New System.Drawing.Size(269, 42)
        Me.T5.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(272, 73)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "選択肢２"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(272, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "選択肢１"
        '
        'T4
        '
        Me.T4.Location = New System.Drawing.Point(333, 23)
        Me.T4.Multiline = True
        Me.T4.Name = "T4"
        Me.T4.Size = New System.Drawing.Size(269, 42)
        Me.T4.TabIndex = 8
        '
        'T3
        '
        Me.T3.Location = New System.Drawing.Point(9, 86)
        Me.T3.Multiline = True
        Me.T3.Name = "T3"
        Me.T3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.T3.Size = New System.Drawing.Size(257, 121)
        Me.T3.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "問題文"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "問題ラベル"
        '
        'T2
        '
        Me.T2.FormattingEnabled = True
        Me.T2.Items.AddRange(New Object() {"セレクト", "マルチ"})
        Me.T2.Location = New System.Drawing.Point(83, 44)
        Me.T2.Name = "T2"
        Me.T2.Size = New System.Drawing.Size(183, 20)
        Me.T2.TabIndex = 3
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.T16)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.T15)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.T14)
        Me.GroupBox3.Controls.Add(Me.T13)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Location = New System.Drawing.Point(172, 399)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(343, 123)
        Me.GroupBox3.TabIndex = 28
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "特殊素材"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(275, 95)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(52, 23)
        Me.Button4.TabIndex = 21
        Me.Button4.Text = "参照"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(275, 70)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(52, 23)
        Me.Button3.TabIndex = 19
        Me.Button3.Text = "参照"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(275, 45)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(52, 23)
        Me.Button2.TabIndex = 17
        Me.Button2.Text = "参照"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(275, 20)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(52, 23)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "参照"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'T16
        '
        Me.T16.Location = New System.Drawing.Point(83, 97)
        Me.T16.Name = "T16"
        Me.T16.Size = New System.Drawing.Size(183, 19)
        Me.T16.TabIndex = 20
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 100)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(70, 13)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "動画ファイル"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 75)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(70, 13)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "画像ファイル"
        '
        'T15
        '
        Me.T15.Location = New System.Drawing.Point(83, 72)
        Me.T15.Name = "T15"
        Me.T15.Size = New System.Drawing.Size(183, 19)
        Me.T15.TabIndex = 18
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 50)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(70, 13)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "音楽ファイル"
        '
        'T14
        '
        Me.T14.Location = New System.Drawing.Point(83, 47)
        Me.T14.Name = "T14"
        Me.T14.Size = New System.Drawing.Size(183, 19)
        Me.T14.TabIndex = 16
        '
        'T13
        '
        Me.T13.Location = New System.Drawing.Point(83, 22)
        Me.T13.Name = "T13"
        Me.T13.Size = New System.Drawing.Size(183, 19)
        Me.T13.TabIndex = 14
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 25)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(57, 13)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "表ファイル"
        '
        'DGV1
        '
        Me.DGV1.AllowUserToAddRows = False
        Me.DGV1.AutoGenerateColumns = False
        Me.DGV1.BackgroundColor = System.Drawing.Color.White
        Me.DGV1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NoDataGridViewTextBoxColumn, Me.問題ラベルDataGridViewTextBoxColumn, Me.問題形式DataGridViewTextBoxColumn, Me.問題文DataGridViewTextBoxColumn, Me.選択肢1DataGridViewTextBoxColumn, Me.選択肢2DataGridViewTextBoxColumn, Me.選択肢3DataGridViewTextBoxColumn, Me.選択肢4DataGridViewTextBoxColumn, Me.選択肢5DataGridViewTextBoxColumn, Me.ヒントDataGridViewTextBoxColumn, Me.解説文DataGridViewTextBoxColumn, Me.解答肢DataGridViewTextBoxColumn, Me.制限時間DataGridViewTextBoxColumn, Me.表ファイルDataGridViewTextBoxColumn, Me.音楽ファイルDataGridViewTextBoxColumn, Me.画像ファイルDataGridViewTextBoxColumn, Me.動画ファイルDataGridViewTextBoxColumn})
        Me.DGV1.DataSource = Me.問題用紙BindingSource
        Me.DGV1.Location = New System.Drawing.Point(8, 27)
        Me.DGV1.Name = "DGV1"
        Me.DGV1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.DGV1.RowTemplate.Height = 21
        Me.DGV1.Size = New System.Drawing.Size(158, 527)
        Me.DGV1.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Button11)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.Button9)
        Me.GroupBox4.Controls.Add(Me.T17)
        Me.GroupBox4.Controls.Add(Me.Button8)
        Me.GroupBox4.Controls.Add(Me.Button7)
        Me.GroupBox4.Controls.Add(Me.Button6)
        Me.GroupBox4.Controls.Add(Me.Button5)
        Me.GroupBox4.Location = New System.Drawing.Point(172, 528)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(608, 36)
        Me.GroupBox4.TabIndex = 30
        Me.GroupBox4.TabStop = False
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(527, 10)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 23)
        Me.Button11.TabIndex = 40
        Me.Button11.Text = "削除"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(305, 15)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(21, 12)
        Me.Label19.TabIndex = 39
        Me.Label19.Text = "/ 1"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(446, 10)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 0
        Me.Button9.Text = "リセット"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'T17
        '
        Me.T17.Location = New System.Drawing.Point(268, 12)
        Me.T17.Name = "T17"
        Me.T17.Size = New System.Drawing.Size(32, 19)
        Me.T17.TabIndex = 34
        Me.T17.Text = "1"
        Me.T17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(376, 10)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(30, 23)
        Me.Button8.TabIndex = 0
        Me.Button8.Text = ">>"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(340, 10)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(30, 23)
        Me.Button7.TabIndex = 0
        Me.Button7.Text = ">"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(232, 10)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(30, 23)
        Me.Button6.TabIndex = 0
        Me.Button6.Text = "<"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(196, 10)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(30, 23)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = "<<"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'SFD
        '
        Me.SFD.AddExtension = False
        Me.SFD.Filter = "保存ファイル(*.bch)|*.bch|問題ファイル(*.bcm)|*.bcm|管理|*.aqst"
        '
        'OFD1
        '
        Me.OFD1.Filter = "表ファイル(*.csv)|*.csv"
        Me.OFD1.Title = "表ファイル選択"
        '
        'OFD2
        '
        Me.OFD2.Filter = "音楽ファイル(*.wav;*.mp3)|*.wav;*.mp3"
        '
        'OFD3
        '
        Me.OFD3.Filter = "画像ファイル(*.bmp;*.jpg;*.jpeg)|*.bmp;*.jpg;*.jpeg"
        '
        'OFD4
        '
        Me.OFD4.Filter = "動画ファイル(*.avi;*.mpg)|*.avi;*.mpg"
        '
        'OFD
        '
        Me.OFD.Filter = "問題ファイル(*.aqst)|*.aqst|圧縮ファイル(.bch)|*.bch"
        Me.OFD.Title = "問題ファイルダイアログ"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.TextBox1)
        Me.GroupBox5.Controls.Add(Me.Button13)
        Me.GroupBox5.Controls.Add(Me.Button14)
        Me.GroupBox5.Controls.Add(Me.TextBox4)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Location = New System.Drawing.Point(520, 399)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(259, 123)
        Me.GroupBox5.TabIndex = 31
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "問題出力"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(6, 75)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(57, 13)
        Me.Label22.TabIndex = 28
        Me.Label22.Text = "ファイル名"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(6, 97)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(183, 19)
        Me.TextBox1.TabIndex = 27
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(195, 96)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(52, 23)
        Me.Button13.TabIndex = 17
        Me.Button13.Text = "出力"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(195, 45)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(52, 23)
        Me.Button14.TabIndex = 15
        Me.Button14.Text = "参照"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(6, 47)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(183, 19)
        Me.TextBox4.TabIndex = 14
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(6, 25)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(109, 13)
        Me.Label26.TabIndex = 26
        Me.Label26.Text = "出題ファイル保存先"
        '
        'NoDataGridViewTextBoxColumn
        '
        Me.NoDataGridViewTextBoxColumn.DataPropertyName = "No_"
        Me.NoDataGridViewTextBoxColumn.HeaderText = "No_"
        Me.NoDataGridViewTextBoxColumn.Name = "NoDataGridViewTextBoxColumn"
        '
        '問題ラベルDataGridViewTextBoxColumn
        '
        Me.問題ラベルDataGridViewTextBoxColumn.DataPropertyName = "問題ラベル"
        Me.問題ラベルDataGridViewTextBoxColumn.HeaderText = "問題ラベル"
        Me.問題ラベルDataGridViewTextBoxColumn.Name = "問題ラベルDataGridViewTextBoxColumn"
        '
        '問題形式DataGridViewTextBoxColumn
        '
        Me.問題形式DataGridViewTextBoxColumn.DataPropertyName = "問題形式"
        Me.問題形式DataGridViewTextBoxColumn.HeaderText = "問題形式"
        Me.問題形式DataGridViewTextBoxColumn.Name = "問題形式DataGridViewTextBoxColumn"
        '
        '問題文DataGridViewTextBoxColumn
        '
        Me.問題文DataGridViewTextBoxColumn.DataPropertyName = "問題文"
        Me.問題文DataGridViewTextBoxColumn.HeaderText = "問題文"
        Me.問題文DataGridViewTextBoxColumn.Name = "問題文DataGridViewTextBoxColumn"
        '
        '選択肢1DataGridViewTextBoxColumn
        '
        Me.選択肢1DataGridViewTextBoxColumn.DataPropertyName = "選択肢1"
        Me.選択肢1DataGridViewTextBoxColumn.HeaderText = "選択肢1"
        Me.選択肢1DataGridViewTextBoxColumn.Name = "選択肢1DataGridViewTextBoxColumn"
        '
        '選択肢2DataGridViewTextBoxColumn
        '
        Me.選択肢2DataGridViewTextBoxColumn.DataPropertyName = "選択肢2"
        Me.選択肢2DataGridViewTextBoxColumn.HeaderText = "選択肢2"
        Me.選択肢2DataGridViewTextBoxColumn.Name = "選択肢2DataGridViewTextBoxColumn"
        '
        '選択肢3DataGridViewTextBoxColumn
        '
        Me.選択肢3DataGridViewTextBoxColumn.DataPropertyName = "選択肢3"
        Me.選択肢3DataGridViewTextBoxColumn.HeaderText = "選択肢3"
        Me.選択肢3DataGridViewTextBoxColumn.Name = "選択肢3DataGridViewTextBoxColumn"
        '
        '選択肢4DataGridViewTextBoxColumn
        '
        Me.選択肢4DataGridViewTextBoxColumn.DataPropertyName = "選択肢4"
        Me.選択肢4DataGridViewTextBoxColumn.HeaderText = "選択肢4"
        Me.選択肢4DataGridViewTextBoxColumn.Name = "選択肢4DataGridViewTextBoxColumn"
        '
        '選択肢5DataGridViewTextBoxColumn
        '
        Me.選択肢5DataGridViewTextBoxColumn.DataPropertyName = "選択肢5"
        Me.選択肢5DataGridViewTextBoxColumn.HeaderText = "選択肢5"
        Me.選択肢5DataGridViewTextBoxColumn.Name = "選択肢5DataGridViewTextBoxColumn"
        '
        'ヒントDataGridViewTextBoxColumn
        '
        Me.ヒントDataGridViewTextBoxColumn.DataPropertyName = "ヒント"
        Me.ヒントDataGridViewTextBoxColumn.HeaderText = "ヒント"
        Me.ヒントDataGridViewTextBoxColumn.Name = "ヒントDataGridViewTextBoxColumn"
        '
        '解説文DataGridViewTextBoxColumn
        '
        Me.解説文DataGridViewTextBoxColumn.DataPropertyName = "解説文"
        Me.解説文DataGridViewTextBoxColumn.HeaderText = "解説文"
        Me.解説文DataGridViewTextBoxColumn.Name = "解説文DataGridViewTextBoxColumn"
        '
        '解答肢DataGridViewTextBoxColumn
        '
        Me.解答肢DataGridViewTextBoxColumn.DataPropertyName = "解答肢"
        Me.解答肢DataGridViewTextBoxColumn.HeaderText = "解答肢"
        Me.解答肢DataGridViewTextBoxColumn.Name = "解答肢DataGridViewTextBoxColumn"
        '
        '制限時間DataGridViewTextBoxColumn
        '
        Me.制限時間DataGridViewTextBoxColumn.DataPropertyName = "制限時間"
        Me.制限時間DataGridViewTextBoxColumn.HeaderText = "制限時間"
        Me.制限時間DataGridViewTextBoxColumn.Name = "制限時間DataGridViewTextBoxColumn"
        '
        '表ファイルDataGridViewTextBoxColumn
        '
        Me.表ファイルDataGridViewTextBoxColumn.DataPropertyName = "表ファイル"
        Me.表ファイルDataGridViewTextBoxColumn.HeaderText = "表ファイル"
        Me.表ファイルDataGridViewTextBoxColumn.Name = "表ファイルDataGridViewTextBoxColumn"
        '
        '音楽ファイルDataGridViewTextBoxColumn
        '
        Me.音楽ファイルDataGridViewTextBoxColumn.DataPropertyName = "音楽ファイル"
        Me.音楽ファイルDataGridViewTextBoxColumn.HeaderText = "音楽ファイル"
        Me.音楽ファイルDataGridViewTextBoxColumn.Name = "音楽ファイルDataGridViewTextBoxColumn"
        '
        '画像ファイルDataGridViewTextBoxColumn
        '
        Me.画像ファイルDataGridViewTextBoxColumn.DataPropertyName = "画像ファイル"
        Me.画像ファイルDataGridViewTextBoxColumn.HeaderText = "画像ファイル"
        Me.画像ファイルDataGridViewTextBoxColumn.Name = "画像ファイルDataGridViewTextBoxColumn"
        '
        '動画ファイルDataGridViewTextBoxColumn
        '
        Me.動画ファイルDataGridViewTextBoxColumn.DataPropertyName = "動画ファイル"
        Me.動画ファイルDataGridViewTextBoxColumn.HeaderText = "動画ファイル"
        Me.動画ファイルDataGridViewTextBoxColumn.Name = "動画ファイルDataGridViewTextBoxColumn"
        '
        '問題用紙BindingSource
        '
        Me.問題用紙BindingSource.DataMember = "問題用紙"
        Me.問題用紙BindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        '問題用紙TableAdapter
        '
        Me.問題用紙TableAdapter.ClearBeforeFill = True
        '
        '問題作成
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.DGV1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MS1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MS1
        Me.MaximizeBox = False
        Me.Name = "問題作成"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "問題作成ダイアログ"
        Me.MS1.ResumeLayout(False)
        Me.MS1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.問題用紙BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MS1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ファイルFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新規作成NToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 開くOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 上書き保存SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 名前を付けて保存AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 終了XToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ツールTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 内容CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents バージョン情報AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FD1 As System.Windows.Forms.FontDialog
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents T0 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T2 As System.Windows.Forms.ComboBox
    Friend WithEvents T8 As System.Windows.Forms.TextBox
    Friend WithEvents T7 As System.Windows.Forms.TextBox
    Friend WithEvents T6 As System.Windows.Forms.TextBox
    Friend WithEvents T5 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents T4 As System.Windows.Forms.TextBox
    Friend WithEvents T3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents T10 As System.Windows.Forms.TextBox
    Friend WithEvents T9 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents T12 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents T11 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents T14 As System.Windows.Forms.TextBox
    Friend WithEvents T13 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents T16 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents T15 As System.Windows.Forms.TextBox
    Friend WithEvents DGV1 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents T17 As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents T1 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents SFD As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OFD1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OFD2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OFD3 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OFD4 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents OFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents T18 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents T19 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents T20 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FBD As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents DataSet1 As クイズゲーム.DataSet1
    Friend WithEvents 問題用紙BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 問題用紙TableAdapter As クイズゲーム.DataSet1TableAdapters.問題用紙TableAdapter
    Friend WithEvents NoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 問題ラベルDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 問題形式DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 問題文DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 選択肢1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 選択肢2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 選択肢3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 選択肢4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 選択肢5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ヒントDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 解説文DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 解答肢DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 制限時間DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 表ファイルDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 音楽ファイルDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 画像ファイルDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 動画ファイルDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
