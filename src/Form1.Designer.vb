<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 受付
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
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("平成20年度試験")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("平成19年度試験")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("宅地建物取引主任者試験", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2})
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("平成20年度")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("平成19年度")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("宅建業法", New System.Windows.Forms.TreeNode() {TreeNode4, TreeNode5})
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("平成20年度")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("平成19年度")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("権利関係", New System.Windows.Forms.TreeNode() {TreeNode7, TreeNode8})
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("平成20年度")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("平成19年度")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("税法・その他", New System.Windows.Forms.TreeNode() {TreeNode10, TreeNode11})
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("平成20年度")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("平成19年度")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("法令上の制限", New System.Windows.Forms.TreeNode() {TreeNode13, TreeNode14})
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("宅地建物取引主任者試験", New System.Windows.Forms.TreeNode() {TreeNode6, TreeNode9, TreeNode12, TreeNode15})
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(受付))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TreeView2 = New System.Windows.Forms.TreeView()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.MS1 = New System.Windows.Forms.MenuStrip()
        Me.ファイルFToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.タイトルへTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.受付へToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.終了QToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.フォントToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ユーザー設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新規作成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ユーザー変更ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.名前変更ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ユーザー削除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヘルプHToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.目次CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.バージョン情報AToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MS1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.TreeView2)
        Me.Panel1.Controls.Add(Me.TreeView1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(792, 542)
        Me.Panel1.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Location = New System.Drawing.Point(285, 130)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(235, 42)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "受講する課題をクリックして下さいね。"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.PaleGreen
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(551, 79)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(200, 18)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "模 擬 試 験"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TreeView2
        '
        Me.TreeView2.BackColor = System.Drawing.SystemColors.Window
        Me.TreeView2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TreeView2.Location = New System.Drawing.Point(551, 96)
        Me.TreeView2.Name = "TreeView2"
        TreeNode1.Name = "1"
        TreeNode1.Text = "平成20年度試験"
        TreeNode2.Name = "2"
        TreeNode2.Text = "平成19年度試験"
        TreeNode3.Name = "ノード0"
        TreeNode3.Text = "宅地建物取引主任者試験"
        Me.TreeView2.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode3})
        Me.TreeView2.Size = New System.Drawing.Size(200, 300)
        Me.TreeView2.TabIndex = 2
        '
        'TreeView1
        '
        Me.TreeView1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TreeView1.Location = New System.Drawing.Point(60, 96)
        Me.TreeView1.Name = "TreeView1"
        TreeNode4.Name = "A1"
        TreeNode4.Text = "平成20年度"
        TreeNode5.Name = "A2"
        TreeNode5.Text = "平成19年度"
        TreeNode6.Name = "T1"
        TreeNode6.Text = "宅建業法"
        TreeNode7.Name = "B1"
        TreeNode7.Text = "平成20年度"
        TreeNode8.Name = "B2"
        TreeNode8.Text = "平成19年度"
        TreeNode9.Name = "T2"
        TreeNode9.Text = "権利関係"
        TreeNode10.Name = "C1"
        TreeNode10.Text = "平成20年度"
        TreeNode11.Name = "C2"
        TreeNode11.Text = "平成19年度"
        TreeNode12.Name = "T3"
        TreeNode12.Text = "税法・その他"
        TreeNode13.Name = "D1"
        TreeNode13.Text = "平成20年度"
        TreeNode14.Name = "D2"
        TreeNode14.Text = "平成19年度"
        TreeNode15.Name = "T4"
        TreeNode15.Text = "法令上の制限"
        TreeNode16.Name = "ノード0"
        TreeNode16.Text = "宅地建物取引主任者試験"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode16})
        Me.TreeView1.Size = New System.Drawing.Size(200, 294)
        Me.TreeView1.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.PaleGreen
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(60, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 18)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "練 習 課 題"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(792, 542)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 1500
        '
        'MS1
        '
        Me.MS1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem1, Me.設定ToolStripMenuItem, Me.ヘルプHToolStripMenuItem1})
        Me.MS1.Location = New System.Drawing.Point(0, 0)
        Me.MS1.Name = "MS1"
        Me.MS1.Size = New System.Drawing.Size(792, 24)
        Me.MS1.TabIndex = 12
        Me.MS1.Text = "MenuStrip1"
        '
        'ファイルFToolStripMenuItem1
        '
        Me.ファイルFToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.タイトルへTToolStripMenuItem, Me.ToolStripSeparator6, Me.受付へToolStripMenuItem, Me.ToolStripSeparator7, Me.終了QToolStripMenuItem})
        Me.ファイルFToolStripMenuItem1.Name = "ファイルFToolStripMenuItem1"
        Me.ファイルFToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.ファイルFToolStripMenuItem1.Size = New System.Drawing.Size(66, 20)
        Me.ファイルFToolStripMenuItem1.Text = "ファイル(&F)"
        '
        'タイトルへTToolStripMenuItem
        '
        Me.タイトルへTToolStripMenuItem.Name = "タイトルへTToolStripMenuItem"
        Me.タイトルへTToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.タイトルへTToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.タイトルへTToolStripMenuItem.Text = "タイトルへ(&T)"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(164, 6)
        '
        '受付へToolStripMenuItem
        '
        Me.受付へToolStripMenuItem.Enabled = False
        Me.受付へToolStripMenuItem.Name = "受付へToolStripMenuItem"
        Me.受付へToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.受付へToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.受付へToolStripMenuItem.Text = "受付へ(&R)"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(164, 6)
        '
        '終了QToolStripMenuItem
        '
        Me.終了QToolStripMenuItem.Name = "終了QToolStripMenuItem"
        Me.終了QToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.終了QToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.終了QToolStripMenuItem.Text = "終了(&X)"
        '
        '設定ToolStripMenuItem
        '
        Me.設定ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.フォントToolStripMenuItem, Me.ToolStripSeparator8, Me.ユーザー設定ToolStripMenuItem})
        Me.設定ToolStripMenuItem.Name = "設定ToolStripMenuItem"
        Me.設定ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.設定ToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.設定ToolStripMenuItem.Text = "設定（&M）"
        '
        'フォントToolStripMenuItem
        '
        Me.フォントToolStripMenuItem.Enabled = False
        Me.フォントToolStripMenuItem.Name = "フォントToolStripMenuItem"
        Me.フォントToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.フォントToolStripMenuItem.Text = "フォント(&F)"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(131, 6)
        '
        'ユーザー設定ToolStripMenuItem
        '
        Me.ユーザー設定ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新規作成ToolStripMenuItem, Me.ユーザー変更ToolStripMenuItem, Me.名前変更ToolStripMenuItem, Me.ユーザー削除ToolStripMenuItem})
        Me.ユーザー設定ToolStripMenuItem.Name = "ユーザー設定ToolStripMenuItem"
        Me.ユーザー設定ToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.ユーザー設定ToolStripMenuItem.Text = "ユーザー設定"
        '
        '新規作成ToolStripMenuItem
        '
        Me.新規作成ToolStripMenuItem.Name = "新規作成ToolStripMenuItem"
        Me.新規作成ToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.新規作成ToolStripMenuItem.Text = "新規作成"
        '
        'ユーザー変更ToolStripMenuItem
        '
        Me.ユーザー変更ToolStripMenuItem.Name = "ユーザー変更ToolStripMenuItem"
        Me.ユーザー変更ToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.ユーザー変更ToolStripMenuItem.Text = "ユーザー変更"
        '
        '名前変更ToolStripMenuItem
        '
        Me.名前変更ToolStripMenuItem.Name = "名前変更ToolStripMenuItem"
        Me.名前変更ToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.名前変更ToolStripMenuItem.Text = "名前変更"
        '
        'ユーザー削除ToolStripMenuItem
        '
        Me.ユーザー削除ToolStripMenuItem.Name = "ユーザー削除ToolStripMenuItem"
        Me.ユーザー削除ToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.ユーザー削除ToolStripMenuItem.Text = "ユーザー削除"
        '
        'ヘルプHToolStripMenuItem1
        '
        Me.ヘルプHToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.目次CToolStripMenuItem, Me.ToolStripSeparator9, Me.バージョン情報AToolStripMenuItem1})
        Me.ヘルプHToolStripMenuItem1.Name = "ヘルプHToolStripMenuItem1"
        Me.ヘルプHToolStripMenuItem1.Size = New System.Drawing.Size(62, 20)
        Me.ヘルプHToolStripMenuItem1.Text = "ヘルプ(&H)"
        '
        '目次CToolStripMenuItem
        '
        Me.目次CToolStripMenuItem.Name = "目次CToolStripMenuItem"
        Me.目次CToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.目次CToolStripMenuItem.Text = "目次(&C)"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(152, 6)
        '
        'バージョン情報AToolStripMenuItem1
        '
        Me.バージョン情報AToolStripMenuItem1.Name = "バージョン情報AToolStripMenuItem1"
        Me.バージョン情報AToolStripMenuItem1.Size = New System.Drawing.Size(155, 22)
        Me.バージョン情報AToolStripMenuItem1.Text = "バージョン情報(&A)"
        '
        '受付
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MS1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "受付"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Beginner College"
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MS1.ResumeLayout(False)
        Me.MS1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TreeView2 As System.Windows.Forms.TreeView
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents MS1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ファイルFToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents タイトルへTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 受付へToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 終了QToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 設定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents フォントToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ユーザー設定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新規作成ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ユーザー変更ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 名前変更ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ユーザー削除ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプHToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 目次CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents バージョン情報AToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
End Class
