Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.新規作成1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ファイルを開く1 = New System.Windows.Forms.ToolStripMenuItem
        Me.閉じる1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.上書保存1 = New System.Windows.Forms.ToolStripMenuItem
        Me.名前保存1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.終了1 = New System.Windows.Forms.ToolStripMenuItem
        Me.印刷Menu = New System.Windows.Forms.ToolStripMenuItem
        Me.印刷1 = New System.Windows.Forms.ToolStripMenuItem
        Me.印刷プレビュー1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ページ設定1 = New System.Windows.Forms.ToolStripMenuItem
        Me.データ入力Menu = New System.Windows.Forms.ToolStripMenuItem
        Me.データ入力1 = New System.Windows.Forms.ToolStripMenuItem
        Me.管理図表示Menu = New System.Windows.Forms.ToolStripMenuItem
        Me.管理図11 = New System.Windows.Forms.ToolStripMenuItem
        Me.管理図21 = New System.Windows.Forms.ToolStripMenuItem
        Me.管理図31 = New System.Windows.Forms.ToolStripMenuItem
        Me.表示Menu = New System.Windows.Forms.ToolStripMenuItem
        Me.ツールバー1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ステータスﾊﾞｰ1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ウインドウMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.重ね表示1 = New System.Windows.Forms.ToolStripMenuItem
        Me.上下表示1 = New System.Windows.Forms.ToolStripMenuItem
        Me.左右表示1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ライセンス認証Menu = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプファイル1 = New System.Windows.Forms.ToolStripMenuItem
        Me.サポート1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.パスワードの確認1 = New System.Windows.Forms.ToolStripMenuItem
        Me.バージョン1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ライセンス期限1 = New System.Windows.Forms.ToolStripMenuItem
        Me.操作説明1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.TSB新規 = New System.Windows.Forms.ToolStripButton
        Me.TSB開く = New System.Windows.Forms.ToolStripButton
        Me.TSB保存 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.TSB印刷 = New System.Windows.Forms.ToolStripButton
        Me.TSBビュー = New System.Windows.Forms.ToolStripButton
        Me.TSBページ設定 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.TSB入力 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.TSBバージョン = New System.Windows.Forms.ToolStripButton
        Me.TSBヘルプ = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.TSL申請書 = New System.Windows.Forms.ToolStripLabel
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.StatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Toolbar図番1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.TB最前へ1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.TB前へ1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.TB番号1 = New System.Windows.Forms.ToolStripTextBox
        Me.TB工事名1 = New System.Windows.Forms.ToolStripTextBox
        Me.TB工事名2 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel
        Me.L図面数1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.TB次へ1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.TB最終へ1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.GBox管理図 = New System.Windows.Forms.GroupBox
        Me.Radio管理図3 = New System.Windows.Forms.RadioButton
        Me.Radio管理図2 = New System.Windows.Forms.RadioButton
        Me.Radio管理図1 = New System.Windows.Forms.RadioButton
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.Toolbar図番1.SuspendLayout()
        Me.GBox管理図.SuspendLayout()
        Me.SuspendLayout()
        '
        'PageSetupDialog1
        '
        Me.PageSetupDialog1.Document = Me.PrintDocument1
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "doc1"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.White
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.ImageList1.Images.SetKeyName(3, "")
        Me.ImageList1.Images.SetKeyName(4, "")
        Me.ImageList1.Images.SetKeyName(5, "")
        Me.ImageList1.Images.SetKeyName(6, "")
        Me.ImageList1.Images.SetKeyName(7, "")
        Me.ImageList1.Images.SetKeyName(8, "")
        Me.ImageList1.Images.SetKeyName(9, "")
        Me.ImageList1.Images.SetKeyName(10, "")
        Me.ImageList1.Images.SetKeyName(11, "")
        Me.ImageList1.Images.SetKeyName(12, "")
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "C:\Windows\OBRATOR HELP\huruiwake.chm"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.印刷Menu, Me.データ入力Menu, Me.管理図表示Menu, Me.表示Menu, Me.ウインドウMenu, Me.ライセンス認証Menu, Me.ヘルプMenu})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(900, 24)
        Me.MenuStrip1.TabIndex = 16
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新規作成1, Me.ファイルを開く1, Me.閉じる1, Me.ToolStripSeparator1, Me.上書保存1, Me.名前保存1, Me.ToolStripSeparator2, Me.終了1})
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        '新規作成1
        '
        Me.新規作成1.Image = CType(resources.GetObject("新規作成1.Image"), System.Drawing.Image)
        Me.新規作成1.Name = "新規作成1"
        Me.新規作成1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.新規作成1.Size = New System.Drawing.Size(218, 22)
        Me.新規作成1.Text = "新規作成(&N)"
        '
        'ファイルを開く1
        '
        Me.ファイルを開く1.Image = CType(resources.GetObject("ファイルを開く1.Image"), System.Drawing.Image)
        Me.ファイルを開く1.Name = "ファイルを開く1"
        Me.ファイルを開く1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.ファイルを開く1.Size = New System.Drawing.Size(218, 22)
        Me.ファイルを開く1.Text = "ファイルを開く(&O)"
        '
        '閉じる1
        '
        Me.閉じる1.Image = CType(resources.GetObject("閉じる1.Image"), System.Drawing.Image)
        Me.閉じる1.Name = "閉じる1"
        Me.閉じる1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.閉じる1.Size = New System.Drawing.Size(218, 22)
        Me.閉じる1.Text = "ファイルを閉じる(&C)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(215, 6)
        '
        '上書保存1
        '
        Me.上書保存1.Image = CType(resources.GetObject("上書保存1.Image"), System.Drawing.Image)
        Me.上書保存1.Name = "上書保存1"
        Me.上書保存1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.上書保存1.Size = New System.Drawing.Size(218, 22)
        Me.上書保存1.Text = "上書き保存(&S)"
        '
        '名前保存1
        '
        Me.名前保存1.Image = CType(resources.GetObject("名前保存1.Image"), System.Drawing.Image)
        Me.名前保存1.Name = "名前保存1"
        Me.名前保存1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.名前保存1.Size = New System.Drawing.Size(218, 22)
        Me.名前保存1.Text = "名前を付けて保存(&A)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(215, 6)
        '
        '終了1
        '
        Me.終了1.Image = CType(resources.GetObject("終了1.Image"), System.Drawing.Image)
        Me.終了1.Name = "終了1"
        Me.終了1.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.終了1.Size = New System.Drawing.Size(218, 22)
        Me.終了1.Text = "終了(&X)"
        '
        '印刷Menu
        '
        Me.印刷Menu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.印刷1, Me.印刷プレビュー1, Me.ページ設定1})
        Me.印刷Menu.Name = "印刷Menu"
        Me.印刷Menu.Size = New System.Drawing.Size(58, 20)
        Me.印刷Menu.Text = "印刷(&P)"
        '
        '印刷1
        '
        Me.印刷1.Image = CType(resources.GetObject("印刷1.Image"), System.Drawing.Image)
        Me.印刷1.Name = "印刷1"
        Me.印刷1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.印刷1.Size = New System.Drawing.Size(195, 22)
        Me.印刷1.Text = "印刷(&P)"
        '
        '印刷プレビュー1
        '
        Me.印刷プレビュー1.Image = CType(resources.GetObject("印刷プレビュー1.Image"), System.Drawing.Image)
        Me.印刷プレビュー1.Name = "印刷プレビュー1"
        Me.印刷プレビュー1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.印刷プレビュー1.Size = New System.Drawing.Size(195, 22)
        Me.印刷プレビュー1.Text = "印刷プレビュー(&V)"
        '
        'ページ設定1
        '
        Me.ページ設定1.Image = CType(resources.GetObject("ページ設定1.Image"), System.Drawing.Image)
        Me.ページ設定1.Name = "ページ設定1"
        Me.ページ設定1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.J), System.Windows.Forms.Keys)
        Me.ページ設定1.Size = New System.Drawing.Size(195, 22)
        Me.ページ設定1.Text = "ページ設定(&J)"
        '
        'データ入力Menu
        '
        Me.データ入力Menu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.データ入力1})
        Me.データ入力Menu.Name = "データ入力Menu"
        Me.データ入力Menu.Size = New System.Drawing.Size(85, 20)
        Me.データ入力Menu.Text = "データ入力(&D)"
        '
        'データ入力1
        '
        Me.データ入力1.Image = CType(resources.GetObject("データ入力1.Image"), System.Drawing.Image)
        Me.データ入力1.Name = "データ入力1"
        Me.データ入力1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.データ入力1.Size = New System.Drawing.Size(181, 22)
        Me.データ入力1.Text = "データ入力(&D)"
        '
        '管理図表示Menu
        '
        Me.管理図表示Menu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.管理図11, Me.管理図21, Me.管理図31})
        Me.管理図表示Menu.Name = "管理図表示Menu"
        Me.管理図表示Menu.Size = New System.Drawing.Size(94, 20)
        Me.管理図表示Menu.Text = "管理図表示(&Z)"
        '
        '管理図11
        '
        Me.管理図11.Image = CType(resources.GetObject("管理図11.Image"), System.Drawing.Image)
        Me.管理図11.Name = "管理図11"
        Me.管理図11.Size = New System.Drawing.Size(204, 22)
        Me.管理図11.Text = "温度管理図（１）の表示"
        '
        '管理図21
        '
        Me.管理図21.Image = CType(resources.GetObject("管理図21.Image"), System.Drawing.Image)
        Me.管理図21.Name = "管理図21"
        Me.管理図21.Size = New System.Drawing.Size(204, 22)
        Me.管理図21.Text = "温度管理図（２）の表示"
        '
        '管理図31
        '
        Me.管理図31.Image = CType(resources.GetObject("管理図31.Image"), System.Drawing.Image)
        Me.管理図31.Name = "管理図31"
        Me.管理図31.Size = New System.Drawing.Size(204, 22)
        Me.管理図31.Text = "温度管理図（３）の表示"
        '
        '表示Menu
        '
        Me.表示Menu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ツールバー1, Me.ステータスﾊﾞｰ1})
        Me.表示Menu.Name = "表示Menu"
        Me.表示Menu.Size = New System.Drawing.Size(58, 20)
        Me.表示Menu.Text = "表示(&V)"
        '
        'ツールバー1
        '
        Me.ツールバー1.Name = "ツールバー1"
        Me.ツールバー1.Size = New System.Drawing.Size(151, 22)
        Me.ツールバー1.Text = "ツールバー(&T)"
        '
        'ステータスﾊﾞｰ1
        '
        Me.ステータスﾊﾞｰ1.Name = "ステータスﾊﾞｰ1"
        Me.ステータスﾊﾞｰ1.Size = New System.Drawing.Size(151, 22)
        Me.ステータスﾊﾞｰ1.Text = "ステータスﾊﾞｰ(&B)"
        '
        'ウインドウMenu
        '
        Me.ウインドウMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.重ね表示1, Me.上下表示1, Me.左右表示1})
        Me.ウインドウMenu.Name = "ウインドウMenu"
        Me.ウインドウMenu.Size = New System.Drawing.Size(78, 20)
        Me.ウインドウMenu.Text = "ウインドウ(&W"
        '
        '重ね表示1
        '
        Me.重ね表示1.Image = CType(resources.GetObject("重ね表示1.Image"), System.Drawing.Image)
        Me.重ね表示1.Name = "重ね表示1"
        Me.重ね表示1.Size = New System.Drawing.Size(162, 22)
        Me.重ね表示1.Text = "重ねて表示"
        '
        '上下表示1
        '
        Me.上下表示1.Image = CType(resources.GetObject("上下表示1.Image"), System.Drawing.Image)
        Me.上下表示1.Name = "上下表示1"
        Me.上下表示1.Size = New System.Drawing.Size(162, 22)
        Me.上下表示1.Text = "上下に並べて表示"
        '
        '左右表示1
        '
        Me.左右表示1.Image = CType(resources.GetObject("左右表示1.Image"), System.Drawing.Image)
        Me.左右表示1.Name = "左右表示1"
        Me.左右表示1.Size = New System.Drawing.Size(162, 22)
        Me.左右表示1.Text = "左右に並べて表示"
        '
        'ライセンス認証Menu
        '
        Me.ライセンス認証Menu.Name = "ライセンス認証Menu"
        Me.ライセンス認証Menu.Size = New System.Drawing.Size(103, 20)
        Me.ライセンス認証Menu.Text = "ライセンス認証(&R)"
        '
        'ヘルプMenu
        '
        Me.ヘルプMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ヘルプファイル1, Me.サポート1, Me.ToolStripSeparator4, Me.パスワードの確認1, Me.バージョン1, Me.ToolStripSeparator5, Me.ライセンス期限1, Me.操作説明1})
        Me.ヘルプMenu.Name = "ヘルプMenu"
        Me.ヘルプMenu.Size = New System.Drawing.Size(65, 20)
        Me.ヘルプMenu.Text = "ヘルプ(&H)"
        '
        'ヘルプファイル1
        '
        Me.ヘルプファイル1.Image = CType(resources.GetObject("ヘルプファイル1.Image"), System.Drawing.Image)
        Me.ヘルプファイル1.Name = "ヘルプファイル1"
        Me.ヘルプファイル1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.ヘルプファイル1.Size = New System.Drawing.Size(224, 22)
        Me.ヘルプファイル1.Text = "ヘルプファイルを開く(&H)"
        '
        'サポート1
        '
        Me.サポート1.Image = CType(resources.GetObject("サポート1.Image"), System.Drawing.Image)
        Me.サポート1.Name = "サポート1"
        Me.サポート1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.サポート1.Size = New System.Drawing.Size(224, 22)
        Me.サポート1.Text = "ユーザーサポート(&U)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(221, 6)
        '
        'パスワードの確認1
        '
        Me.パスワードの確認1.Image = CType(resources.GetObject("パスワードの確認1.Image"), System.Drawing.Image)
        Me.パスワードの確認1.Name = "パスワードの確認1"
        Me.パスワードの確認1.Size = New System.Drawing.Size(224, 22)
        Me.パスワードの確認1.Text = "パスワードの確認"
        '
        'バージョン1
        '
        Me.バージョン1.Image = CType(resources.GetObject("バージョン1.Image"), System.Drawing.Image)
        Me.バージョン1.Name = "バージョン1"
        Me.バージョン1.Size = New System.Drawing.Size(224, 22)
        Me.バージョン1.Text = "バージョン情報"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(221, 6)
        '
        'ライセンス期限1
        '
        Me.ライセンス期限1.Image = CType(resources.GetObject("ライセンス期限1.Image"), System.Drawing.Image)
        Me.ライセンス期限1.Name = "ライセンス期限1"
        Me.ライセンス期限1.Size = New System.Drawing.Size(224, 22)
        Me.ライセンス期限1.Text = "ライセンス有効期限"
        '
        '操作説明1
        '
        Me.操作説明1.Image = CType(resources.GetObject("操作説明1.Image"), System.Drawing.Image)
        Me.操作説明1.Name = "操作説明1"
        Me.操作説明1.Size = New System.Drawing.Size(224, 22)
        Me.操作説明1.Text = "操作説明"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator3, Me.TSB新規, Me.TSB開く, Me.TSB保存, Me.ToolStripSeparator6, Me.TSB印刷, Me.TSBビュー, Me.TSBページ設定, Me.ToolStripSeparator7, Me.TSB入力, Me.ToolStripSeparator8, Me.TSBバージョン, Me.TSBヘルプ, Me.ToolStripSeparator10, Me.ToolStripLabel1, Me.ToolStripLabel2, Me.TSL申請書})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(900, 41)
        Me.ToolStrip1.TabIndex = 18
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 41)
        '
        'TSB新規
        '
        Me.TSB新規.AutoSize = False
        Me.TSB新規.Image = CType(resources.GetObject("TSB新規.Image"), System.Drawing.Image)
        Me.TSB新規.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSB新規.Name = "TSB新規"
        Me.TSB新規.Size = New System.Drawing.Size(40, 38)
        Me.TSB新規.Text = "新規"
        Me.TSB新規.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSB新規.ToolTipText = "新規ファイルを開く"
        '
        'TSB開く
        '
        Me.TSB開く.AutoSize = False
        Me.TSB開く.Image = CType(resources.GetObject("TSB開く.Image"), System.Drawing.Image)
        Me.TSB開く.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSB開く.Name = "TSB開く"
        Me.TSB開く.Size = New System.Drawing.Size(40, 38)
        Me.TSB開く.Text = "開く"
        Me.TSB開く.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSB開く.ToolTipText = "既存ファイルを開く"
        '
        'TSB保存
        '
        Me.TSB保存.AutoSize = False
        Me.TSB保存.Image = CType(resources.GetObject("TSB保存.Image"), System.Drawing.Image)
        Me.TSB保存.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSB保存.Name = "TSB保存"
        Me.TSB保存.Size = New System.Drawing.Size(40, 38)
        Me.TSB保存.Text = "保存"
        Me.TSB保存.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSB保存.ToolTipText = "上書き保存する"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 41)
        '
        'TSB印刷
        '
        Me.TSB印刷.AutoSize = False
        Me.TSB印刷.Image = CType(resources.GetObject("TSB印刷.Image"), System.Drawing.Image)
        Me.TSB印刷.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSB印刷.Name = "TSB印刷"
        Me.TSB印刷.Size = New System.Drawing.Size(40, 38)
        Me.TSB印刷.Text = "印刷"
        Me.TSB印刷.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSB印刷.ToolTipText = "印刷・プリンター設定"
        '
        'TSBビュー
        '
        Me.TSBビュー.AutoSize = False
        Me.TSBビュー.Image = CType(resources.GetObject("TSBビュー.Image"), System.Drawing.Image)
        Me.TSBビュー.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBビュー.Name = "TSBビュー"
        Me.TSBビュー.Size = New System.Drawing.Size(40, 38)
        Me.TSBビュー.Text = "View"
        Me.TSBビュー.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSBビュー.ToolTipText = "印刷プレビュー"
        '
        'TSBページ設定
        '
        Me.TSBページ設定.AutoSize = False
        Me.TSBページ設定.Image = CType(resources.GetObject("TSBページ設定.Image"), System.Drawing.Image)
        Me.TSBページ設定.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBページ設定.Name = "TSBページ設定"
        Me.TSBページ設定.Size = New System.Drawing.Size(40, 38)
        Me.TSBページ設定.Text = "用紙"
        Me.TSBページ設定.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSBページ設定.ToolTipText = "印刷ページ設定"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 41)
        '
        'TSB入力
        '
        Me.TSB入力.AutoSize = False
        Me.TSB入力.Image = CType(resources.GetObject("TSB入力.Image"), System.Drawing.Image)
        Me.TSB入力.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSB入力.Name = "TSB入力"
        Me.TSB入力.Size = New System.Drawing.Size(40, 38)
        Me.TSB入力.Text = "入力"
        Me.TSB入力.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSB入力.ToolTipText = "データ入力"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 41)
        '
        'TSBバージョン
        '
        Me.TSBバージョン.AutoSize = False
        Me.TSBバージョン.Image = CType(resources.GetObject("TSBバージョン.Image"), System.Drawing.Image)
        Me.TSBバージョン.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBバージョン.Name = "TSBバージョン"
        Me.TSBバージョン.Size = New System.Drawing.Size(40, 38)
        Me.TSBバージョン.Text = "Ver"
        Me.TSBバージョン.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSBバージョン.ToolTipText = "バージョン情報"
        '
        'TSBヘルプ
        '
        Me.TSBヘルプ.AutoSize = False
        Me.TSBヘルプ.Image = CType(resources.GetObject("TSBヘルプ.Image"), System.Drawing.Image)
        Me.TSBヘルプ.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBヘルプ.Name = "TSBヘルプ"
        Me.TSBヘルプ.Size = New System.Drawing.Size(40, 38)
        Me.TSBヘルプ.Text = "ヘルプ"
        Me.TSBヘルプ.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSBヘルプ.ToolTipText = "ヘルプファイルを開く"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 41)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Blue
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(52, 38)
        Me.ToolStripLabel1.Text = "ライセンス"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.ForeColor = System.Drawing.Color.Blue
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(43, 38)
        Me.ToolStripLabel2.Text = "残日数"
        '
        'TSL申請書
        '
        Me.TSL申請書.Name = "TSL申請書"
        Me.TSL申請書.Size = New System.Drawing.Size(13, 38)
        Me.TSL申請書.Text = "0"
        Me.TSL申請書.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusLabel1, Me.StatusLabel2, Me.StatusLabel3})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 404)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(900, 24)
        Me.StatusStrip1.TabIndex = 20
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'StatusLabel1
        '
        Me.StatusLabel1.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.StatusLabel1.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.StatusLabel1.Name = "StatusLabel1"
        Me.StatusLabel1.Size = New System.Drawing.Size(123, 19)
        Me.StatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'StatusLabel2
        '
        Me.StatusLabel2.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.StatusLabel2.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.StatusLabel2.Name = "StatusLabel2"
        Me.StatusLabel2.Size = New System.Drawing.Size(123, 19)
        Me.StatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'StatusLabel3
        '
        Me.StatusLabel3.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.StatusLabel3.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.StatusLabel3.Name = "StatusLabel3"
        Me.StatusLabel3.Size = New System.Drawing.Size(123, 19)
        Me.StatusLabel3.Text = "ToolStripStatusLabel3"
        '
        'Toolbar図番1
        '
        Me.Toolbar図番1.AutoSize = False
        Me.Toolbar図番1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Toolbar図番1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator11, Me.TB最前へ1, Me.ToolStripSeparator12, Me.TB前へ1, Me.ToolStripSeparator14, Me.TB番号1, Me.TB工事名1, Me.TB工事名2, Me.ToolStripLabel4, Me.L図面数1, Me.ToolStripSeparator15, Me.TB次へ1, Me.ToolStripSeparator16, Me.TB最終へ1, Me.ToolStripSeparator17})
        Me.Toolbar図番1.Location = New System.Drawing.Point(0, 65)
        Me.Toolbar図番1.Name = "Toolbar図番1"
        Me.Toolbar図番1.Size = New System.Drawing.Size(900, 41)
        Me.Toolbar図番1.TabIndex = 22
        Me.Toolbar図番1.Text = "ToolStrip2"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 41)
        '
        'TB最前へ1
        '
        Me.TB最前へ1.AutoSize = False
        Me.TB最前へ1.Image = CType(resources.GetObject("TB最前へ1.Image"), System.Drawing.Image)
        Me.TB最前へ1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TB最前へ1.Name = "TB最前へ1"
        Me.TB最前へ1.Size = New System.Drawing.Size(45, 38)
        Me.TB最前へ1.Text = "最前へ"
        Me.TB最前へ1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 41)
        '
        'TB前へ1
        '
        Me.TB前へ1.AutoSize = False
        Me.TB前へ1.Image = CType(resources.GetObject("TB前へ1.Image"), System.Drawing.Image)
        Me.TB前へ1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TB前へ1.Name = "TB前へ1"
        Me.TB前へ1.Size = New System.Drawing.Size(45, 38)
        Me.TB前へ1.Text = "前へ"
        Me.TB前へ1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 41)
        '
        'TB番号1
        '
        Me.TB番号1.AutoSize = False
        Me.TB番号1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB番号1.Name = "TB番号1"
        Me.TB番号1.Size = New System.Drawing.Size(20, 23)
        Me.TB番号1.TextBox.MinimumSize = Me.TB番号1.Size
        '
        'TB工事名1
        '
        Me.TB工事名1.AutoSize = False
        Me.TB工事名1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB工事名1.Name = "TB工事名1"
        Me.TB工事名1.Size = New System.Drawing.Size(150, 23)
        Me.TB工事名1.TextBox.MinimumSize = Me.TB工事名1.Size
        '
        'TB工事名2
        '
        Me.TB工事名2.AutoSize = False
        Me.TB工事名2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB工事名2.Name = "TB工事名2"
        Me.TB工事名2.Size = New System.Drawing.Size(150, 23)
        Me.TB工事名2.TextBox.MinimumSize = Me.TB工事名2.Size
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(19, 38)
        Me.ToolStripLabel4.Text = "／"
        '
        'L図面数1
        '
        Me.L図面数1.Name = "L図面数1"
        Me.L図面数1.Size = New System.Drawing.Size(13, 38)
        Me.L図面数1.Text = "1"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 41)
        '
        'TB次へ1
        '
        Me.TB次へ1.AutoSize = False
        Me.TB次へ1.Image = CType(resources.GetObject("TB次へ1.Image"), System.Drawing.Image)
        Me.TB次へ1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TB次へ1.Name = "TB次へ1"
        Me.TB次へ1.Size = New System.Drawing.Size(45, 38)
        Me.TB次へ1.Text = "次へ"
        Me.TB次へ1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(6, 41)
        '
        'TB最終へ1
        '
        Me.TB最終へ1.AutoSize = False
        Me.TB最終へ1.Image = CType(resources.GetObject("TB最終へ1.Image"), System.Drawing.Image)
        Me.TB最終へ1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TB最終へ1.Name = "TB最終へ1"
        Me.TB最終へ1.Size = New System.Drawing.Size(45, 38)
        Me.TB最終へ1.Text = "最終へ"
        Me.TB最終へ1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(6, 41)
        '
        'GBox管理図
        '
        Me.GBox管理図.BackColor = System.Drawing.SystemColors.Control
        Me.GBox管理図.Controls.Add(Me.Radio管理図3)
        Me.GBox管理図.Controls.Add(Me.Radio管理図2)
        Me.GBox管理図.Controls.Add(Me.Radio管理図1)
        Me.GBox管理図.Location = New System.Drawing.Point(582, 68)
        Me.GBox管理図.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.GBox管理図.Name = "GBox管理図"
        Me.GBox管理図.Size = New System.Drawing.Size(250, 38)
        Me.GBox管理図.TabIndex = 171
        Me.GBox管理図.TabStop = False
        '
        'Radio管理図3
        '
        Me.Radio管理図3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Radio管理図3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Radio管理図3.Location = New System.Drawing.Point(164, 8)
        Me.Radio管理図3.Name = "Radio管理図3"
        Me.Radio管理図3.Size = New System.Drawing.Size(80, 26)
        Me.Radio管理図3.TabIndex = 39
        Me.Radio管理図3.Text = "管理図（３）"
        Me.Radio管理図3.UseVisualStyleBackColor = False
        '
        'Radio管理図2
        '
        Me.Radio管理図2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Radio管理図2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Radio管理図2.Location = New System.Drawing.Point(84, 8)
        Me.Radio管理図2.Name = "Radio管理図2"
        Me.Radio管理図2.Size = New System.Drawing.Size(80, 26)
        Me.Radio管理図2.TabIndex = 38
        Me.Radio管理図2.Text = "管理図（２）"
        Me.Radio管理図2.UseVisualStyleBackColor = False
        '
        'Radio管理図1
        '
        Me.Radio管理図1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Radio管理図1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Radio管理図1.Location = New System.Drawing.Point(4, 8)
        Me.Radio管理図1.Name = "Radio管理図1"
        Me.Radio管理図1.Size = New System.Drawing.Size(80, 26)
        Me.Radio管理図1.TabIndex = 37
        Me.Radio管理図1.Text = "管理図（１）"
        Me.Radio管理図1.UseVisualStyleBackColor = False
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(900, 428)
        Me.Controls.Add(Me.GBox管理図)
        Me.Controls.Add(Me.Toolbar図番1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Toolbar図番1.ResumeLayout(False)
        Me.Toolbar図番1.PerformLayout()
        Me.GBox管理図.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
