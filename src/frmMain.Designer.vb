<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ファイルToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmi新規作成 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmi開く = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmi上書保存 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmi名前をつけて保存 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmi削除 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiマスタ管理 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmi物件管理 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiパラメーター = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmi税率表 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiページ設定 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmi終了 = New System.Windows.Forms.ToolStripMenuItem()
        Me.条件入力ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmi計画概要 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmi事業費 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmi事業資金 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmi営業収入 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmi営業支出 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmi租税公課 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmi不定期収支 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmi減価償却 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmi稼働率設定 = New System.Windows.Forms.ToolStripMenuItem()
        Me.計算ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmi全計算 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmi再計算 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiクリア = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmi計算シート = New System.Windows.Forms.ToolStripMenuItem()
        Me.表示ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmi印刷 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiExcel出力 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiグラフ = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiWord出力 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm条件印刷 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmi計算条件Excel出力 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヘルプToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmsiバージョン = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmi目次 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmi検索 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FpSpdMain = New FarPoint.Win.Spread.FpSpread()
        Me.FpSpdMain_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.txt事業名 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsb新規物件 = New System.Windows.Forms.ToolStripButton()
        Me.tsb開く = New System.Windows.Forms.ToolStripButton()
        Me.tsb上書き保存 = New System.Windows.Forms.ToolStripButton()
        Me.tsb削除 = New System.Windows.Forms.ToolStripButton()
        Me.tsb計算 = New System.Windows.Forms.ToolStripButton()
        Me.tsb再計算 = New System.Windows.Forms.ToolStripButton()
        Me.tsb印刷 = New System.Windows.Forms.ToolStripButton()
        Me.tsb計算機 = New System.Windows.Forms.ToolStripButton()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtEx計算年 = New CustomControls.TextBoxEx()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.FpSpdWork = New FarPoint.Win.Spread.FpSpread()
        Me.FpSpdWork_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.StStripMain = New System.Windows.Forms.StatusStrip()
        Me.StStatusLbl = New System.Windows.Forms.ToolStripStatusLabel()
        Me.NUD計算値列幅 = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NUD項目名幅 = New System.Windows.Forms.NumericUpDown()
        Me.btn列幅 = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.FpSpdMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpdMain_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.FpSpdWork, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpdWork_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StStripMain.SuspendLayout()
        CType(Me.NUD計算値列幅, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD項目名幅, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルToolStripMenuItem, Me.条件入力ToolStripMenuItem, Me.計算ToolStripMenuItem, Me.表示ToolStripMenuItem, Me.ヘルプToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1262, 26)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ファイルToolStripMenuItem
        '
        Me.ファイルToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmi新規作成, Me.tsmi開く, Me.ToolStripSeparator1, Me.tsmi上書保存, Me.tsmi名前をつけて保存, Me.ToolStripSeparator2, Me.tsmi削除, Me.tsmiマスタ管理, Me.ToolStripSeparator4, Me.tsmiページ設定, Me.ToolStripSeparator3, Me.tsmi終了})
        Me.ファイルToolStripMenuItem.Name = "ファイルToolStripMenuItem"
        Me.ファイルToolStripMenuItem.Size = New System.Drawing.Size(85, 22)
        Me.ファイルToolStripMenuItem.Text = "ファイル(&F)"
        '
        'tsmi新規作成
        '
        Me.tsmi新規作成.Name = "tsmi新規作成"
        Me.tsmi新規作成.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.tsmi新規作成.Size = New System.Drawing.Size(191, 22)
        Me.tsmi新規作成.Text = "新規作成(&N)"
        '
        'tsmi開く
        '
        Me.tsmi開く.Name = "tsmi開く"
        Me.tsmi開く.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.tsmi開く.Size = New System.Drawing.Size(191, 22)
        Me.tsmi開く.Text = "開く(&O)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(188, 6)
        '
        'tsmi上書保存
        '
        Me.tsmi上書保存.Name = "tsmi上書保存"
        Me.tsmi上書保存.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.tsmi上書保存.Size = New System.Drawing.Size(191, 22)
        Me.tsmi上書保存.Text = "上書保存(&S)"
        '
        'tsmi名前をつけて保存
        '
        Me.tsmi名前をつけて保存.Name = "tsmi名前をつけて保存"
        Me.tsmi名前をつけて保存.Size = New System.Drawing.Size(191, 22)
        Me.tsmi名前をつけて保存.Text = "名前をつけて保存(&E)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(188, 6)
        '
        'tsmi削除
        '
        Me.tsmi削除.Name = "tsmi削除"
        Me.tsmi削除.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Delete), System.Windows.Forms.Keys)
        Me.tsmi削除.Size = New System.Drawing.Size(191, 22)
        Me.tsmi削除.Text = "削除"
        '
        'tsmiマスタ管理
        '
        Me.tsmiマスタ管理.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmi物件管理, Me.ToolStripMenuItem1, Me.tsmiパラメーター, Me.tsmi税率表})
        Me.tsmiマスタ管理.Name = "tsmiマスタ管理"
        Me.tsmiマスタ管理.Size = New System.Drawing.Size(191, 22)
        Me.tsmiマスタ管理.Text = "マスタ管理(&M)"
        '
        'tsmi物件管理
        '
        Me.tsmi物件管理.Name = "tsmi物件管理"
        Me.tsmi物件管理.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.tsmi物件管理.Size = New System.Drawing.Size(171, 22)
        Me.tsmi物件管理.Text = "物件管理"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(168, 6)
        '
        'tsmiパラメーター
        '
        Me.tsmiパラメーター.Name = "tsmiパラメーター"
        Me.tsmiパラメーター.Size = New System.Drawing.Size(171, 22)
        Me.tsmiパラメーター.Text = "参考計算値"
        '
        'tsmi税率表
        '
        Me.tsmi税率表.Name = "tsmi税率表"
        Me.tsmi税率表.Size = New System.Drawing.Size(171, 22)
        Me.tsmi税率表.Text = "税率表"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(188, 6)
        Me.ToolStripSeparator4.Visible = False
        '
        'tsmiページ設定
        '
        Me.tsmiページ設定.Name = "tsmiページ設定"
        Me.tsmiページ設定.Size = New System.Drawing.Size(191, 22)
        Me.tsmiページ設定.Text = "ページ設定(&T)"
        Me.tsmiページ設定.Visible = False
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(188, 6)
        '
        'tsmi終了
        '
        Me.tsmi終了.Name = "tsmi終了"
        Me.tsmi終了.Size = New System.Drawing.Size(191, 22)
        Me.tsmi終了.Text = "終了(&X)"
        '
        '条件入力ToolStripMenuItem
        '
        Me.条件入力ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmi計画概要, Me.tsmi事業費, Me.tsmi事業資金, Me.tsmi営業収入, Me.tsmi営業支出, Me.tsmi租税公課, Me.tsmi不定期収支, Me.ToolStripSeparator8, Me.tsmi減価償却, Me.ToolStripSeparator5, Me.tsmi稼働率設定})
        Me.条件入力ToolStripMenuItem.Name = "条件入力ToolStripMenuItem"
        Me.条件入力ToolStripMenuItem.Size = New System.Drawing.Size(83, 22)
        Me.条件入力ToolStripMenuItem.Text = "条件入力(&J)"
        '
        'tsmi計画概要
        '
        Me.tsmi計画概要.Name = "tsmi計画概要"
        Me.tsmi計画概要.Size = New System.Drawing.Size(154, 22)
        Me.tsmi計画概要.Text = "計画概要(&P)"
        '
        'tsmi事業費
        '
        Me.tsmi事業費.Name = "tsmi事業費"
        Me.tsmi事業費.Size = New System.Drawing.Size(154, 22)
        Me.tsmi事業費.Text = "事業費(&H)"
        '
        'tsmi事業資金
        '
        Me.tsmi事業資金.Name = "tsmi事業資金"
        Me.tsmi事業資金.Size = New System.Drawing.Size(154, 22)
        Me.tsmi事業資金.Text = "事業資金(&S)"
        '
        'tsmi営業収入
        '
        Me.tsmi営業収入.Name = "tsmi営業収入"
        Me.tsmi営業収入.Size = New System.Drawing.Size(154, 22)
        Me.tsmi営業収入.Text = "営業収入(&I)"
        '
        'tsmi営業支出
        '
        Me.tsmi営業支出.Name = "tsmi営業支出"
        Me.tsmi営業支出.Size = New System.Drawing.Size(154, 22)
        Me.tsmi営業支出.Text = "営業支出(&O)"
        '
        'tsmi租税公課
        '
        Me.tsmi租税公課.Name = "tsmi租税公課"
        Me.tsmi租税公課.Size = New System.Drawing.Size(154, 22)
        Me.tsmi租税公課.Text = "租税公課(&T)"
        '
        'tsmi不定期収支
        '
        Me.tsmi不定期収支.Name = "tsmi不定期収支"
        Me.tsmi不定期収支.Size = New System.Drawing.Size(154, 22)
        Me.tsmi不定期収支.Text = "不定期収支"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(151, 6)
        '
        'tsmi減価償却
        '
        Me.tsmi減価償却.Name = "tsmi減価償却"
        Me.tsmi減価償却.Size = New System.Drawing.Size(154, 22)
        Me.tsmi減価償却.Text = "減価償却(&G)"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(151, 6)
        '
        'tsmi稼働率設定
        '
        Me.tsmi稼働率設定.Name = "tsmi稼働率設定"
        Me.tsmi稼働率設定.Size = New System.Drawing.Size(154, 22)
        Me.tsmi稼働率設定.Text = "稼働率設定(&K)"
        '
        '計算ToolStripMenuItem
        '
        Me.計算ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmi全計算, Me.tsmi再計算, Me.ToolStripSeparator6, Me.tsmiクリア, Me.ToolStripSeparator9, Me.tsmi計算シート})
        Me.計算ToolStripMenuItem.Name = "計算ToolStripMenuItem"
        Me.計算ToolStripMenuItem.Size = New System.Drawing.Size(62, 22)
        Me.計算ToolStripMenuItem.Text = "計算(&C)"
        '
        'tsmi全計算
        '
        Me.tsmi全計算.Name = "tsmi全計算"
        Me.tsmi全計算.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.tsmi全計算.Size = New System.Drawing.Size(177, 22)
        Me.tsmi全計算.Text = "全計算(&Z)"
        '
        'tsmi再計算
        '
        Me.tsmi再計算.Name = "tsmi再計算"
        Me.tsmi再計算.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.tsmi再計算.Size = New System.Drawing.Size(177, 22)
        Me.tsmi再計算.Text = "再計算(&R)"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(174, 6)
        '
        'tsmiクリア
        '
        Me.tsmiクリア.Name = "tsmiクリア"
        Me.tsmiクリア.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.tsmiクリア.Size = New System.Drawing.Size(177, 22)
        Me.tsmiクリア.Text = "クリア(&C)"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(174, 6)
        '
        'tsmi計算シート
        '
        Me.tsmi計算シート.Name = "tsmi計算シート"
        Me.tsmi計算シート.Size = New System.Drawing.Size(177, 22)
        Me.tsmi計算シート.Text = "計算シート"
        '
        '表示ToolStripMenuItem
        '
        Me.表示ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmi印刷, Me.tsmiExcel出力, Me.tsmiグラフ, Me.ToolStripSeparator7, Me.tsmiWord出力, Me.tsm条件印刷, Me.tsmi計算条件Excel出力})
        Me.表示ToolStripMenuItem.Name = "表示ToolStripMenuItem"
        Me.表示ToolStripMenuItem.Size = New System.Drawing.Size(86, 22)
        Me.表示ToolStripMenuItem.Text = "書き出し(&V)"
        '
        'tsmi印刷
        '
        Me.tsmi印刷.Name = "tsmi印刷"
        Me.tsmi印刷.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.tsmi印刷.Size = New System.Drawing.Size(251, 22)
        Me.tsmi印刷.Text = "計算結果印刷(&P)"
        '
        'tsmiExcel出力
        '
        Me.tsmiExcel出力.Name = "tsmiExcel出力"
        Me.tsmiExcel出力.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.tsmiExcel出力.Size = New System.Drawing.Size(251, 22)
        Me.tsmiExcel出力.Text = "計算結果Excel出力(&E)"
        '
        'tsmiグラフ
        '
        Me.tsmiグラフ.Name = "tsmiグラフ"
        Me.tsmiグラフ.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.tsmiグラフ.Size = New System.Drawing.Size(251, 22)
        Me.tsmiグラフ.Text = "計算結果グラフ(&G)"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(248, 6)
        '
        'tsmiWord出力
        '
        Me.tsmiWord出力.Name = "tsmiWord出力"
        Me.tsmiWord出力.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.tsmiWord出力.Size = New System.Drawing.Size(251, 22)
        Me.tsmiWord出力.Text = "計画条件Word出力(&W)"
        '
        'tsm条件印刷
        '
        Me.tsm条件印刷.Name = "tsm条件印刷"
        Me.tsm条件印刷.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.J), System.Windows.Forms.Keys)
        Me.tsm条件印刷.Size = New System.Drawing.Size(251, 22)
        Me.tsm条件印刷.Text = "計算条件印刷(&A)"
        '
        'tsmi計算条件Excel出力
        '
        Me.tsmi計算条件Excel出力.Name = "tsmi計算条件Excel出力"
        Me.tsmi計算条件Excel出力.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.tsmi計算条件Excel出力.Size = New System.Drawing.Size(251, 22)
        Me.tsmi計算条件Excel出力.Text = "計算条件Excel出力(&O)"
        '
        'ヘルプToolStripMenuItem
        '
        Me.ヘルプToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tmsiバージョン, Me.tsmi目次, Me.tsmi検索})
        Me.ヘルプToolStripMenuItem.Name = "ヘルプToolStripMenuItem"
        Me.ヘルプToolStripMenuItem.Size = New System.Drawing.Size(75, 22)
        Me.ヘルプToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'tmsiバージョン
        '
        Me.tmsiバージョン.Name = "tmsiバージョン"
        Me.tmsiバージョン.Size = New System.Drawing.Size(154, 22)
        Me.tmsiバージョン.Text = "バージョン(&V)"
        '
        'tsmi目次
        '
        Me.tsmi目次.Name = "tsmi目次"
        Me.tsmi目次.Size = New System.Drawing.Size(154, 22)
        Me.tsmi目次.Text = "目次(&C)"
        Me.tsmi目次.Visible = False
        '
        'tsmi検索
        '
        Me.tsmi検索.Name = "tsmi検索"
        Me.tsmi検索.Size = New System.Drawing.Size(154, 22)
        Me.tsmi検索.Text = "検索(&S)"
        Me.tsmi検索.Visible = False
        '
        'FpSpdMain
        '
        Me.FpSpdMain.AccessibleDescription = "FpSpdMain, Sheet1, Row 0, Column 0, "
        Me.FpSpdMain.BackColor = System.Drawing.SystemColors.Control
        Me.FpSpdMain.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FpSpdMain.Location = New System.Drawing.Point(12, 55)
        Me.FpSpdMain.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.FpSpdMain.Name = "FpSpdMain"
        Me.FpSpdMain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FpSpdMain.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpdMain_Sheet1})
        Me.FpSpdMain.Size = New System.Drawing.Size(1220, 502)
        Me.FpSpdMain.TabIndex = 1
        '
        'FpSpdMain_Sheet1
        '
        Me.FpSpdMain_Sheet1.Reset()
        Me.FpSpdMain_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.FpSpdMain_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpdMain_Sheet1.Columns.Get(0).Width = 200.0!
        Me.FpSpdMain_Sheet1.DisplayZero = False
        Me.FpSpdMain_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.FpSpdMain_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'txt事業名
        '
        Me.txt事業名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt事業名.Location = New System.Drawing.Point(254, 3)
        Me.txt事業名.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txt事業名.Name = "txt事業名"
        Me.txt事業名.ReadOnly = True
        Me.txt事業名.Size = New System.Drawing.Size(357, 20)
        Me.txt事業名.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(619, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "計算年"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Font = New System.Drawing.Font("メイリオ", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsb新規物件, Me.tsb開く, Me.tsb上書き保存, Me.tsb削除, Me.tsb計算, Me.tsb再計算, Me.tsb印刷, Me.tsb計算機})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(196, 24)
        Me.ToolStrip1.TabIndex = 4
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsb新規物件
        '
        Me.tsb新規物件.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsb新規物件.Image = CType(resources.GetObject("tsb新規物件.Image"), System.Drawing.Image)
        Me.tsb新規物件.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsb新規物件.Name = "tsb新規物件"
        Me.tsb新規物件.Size = New System.Drawing.Size(23, 21)
        Me.tsb新規物件.Text = "新規物件作成"
        '
        'tsb開く
        '
        Me.tsb開く.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsb開く.Image = CType(resources.GetObject("tsb開く.Image"), System.Drawing.Image)
        Me.tsb開く.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsb開く.Name = "tsb開く"
        Me.tsb開く.Size = New System.Drawing.Size(23, 21)
        Me.tsb開く.Text = "物件を開く"
        '
        'tsb上書き保存
        '
        Me.tsb上書き保存.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsb上書き保存.Image = CType(resources.GetObject("tsb上書き保存.Image"), System.Drawing.Image)
        Me.tsb上書き保存.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsb上書き保存.Name = "tsb上書き保存"
        Me.tsb上書き保存.Size = New System.Drawing.Size(23, 21)
        Me.tsb上書き保存.Text = "上書き保存"
        '
        'tsb削除
        '
        Me.tsb削除.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsb削除.Image = CType(resources.GetObject("tsb削除.Image"), System.Drawing.Image)
        Me.tsb削除.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsb削除.Name = "tsb削除"
        Me.tsb削除.Size = New System.Drawing.Size(23, 21)
        Me.tsb削除.Text = "物件削除"
        '
        'tsb計算
        '
        Me.tsb計算.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsb計算.Image = CType(resources.GetObject("tsb計算.Image"), System.Drawing.Image)
        Me.tsb計算.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsb計算.Name = "tsb計算"
        Me.tsb計算.Size = New System.Drawing.Size(23, 21)
        Me.tsb計算.Text = "計算実行"
        '
        'tsb再計算
        '
        Me.tsb再計算.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsb再計算.Image = CType(resources.GetObject("tsb再計算.Image"), System.Drawing.Image)
        Me.tsb再計算.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsb再計算.Name = "tsb再計算"
        Me.tsb再計算.Size = New System.Drawing.Size(23, 21)
        Me.tsb再計算.Text = "再計算"
        '
        'tsb印刷
        '
        Me.tsb印刷.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsb印刷.Image = CType(resources.GetObject("tsb印刷.Image"), System.Drawing.Image)
        Me.tsb印刷.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsb印刷.Name = "tsb印刷"
        Me.tsb印刷.Size = New System.Drawing.Size(23, 21)
        Me.tsb印刷.Text = "計算結果印刷"
        '
        'tsb計算機
        '
        Me.tsb計算機.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsb計算機.Image = CType(resources.GetObject("tsb計算機.Image"), System.Drawing.Image)
        Me.tsb計算機.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsb計算機.Name = "tsb計算機"
        Me.tsb計算機.Size = New System.Drawing.Size(23, 21)
        Me.tsb計算機.Text = "Excel計算表"
        Me.tsb計算機.ToolTipText = "表計算"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 250.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.ToolStrip1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txt事業名, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtEx計算年, 5, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 26)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1262, 24)
        Me.TableLayoutPanel1.TabIndex = 7
        '
        'txtEx計算年
        '
        Me.txtEx計算年.DisplayControl = Nothing
        Me.txtEx計算年.ErrorMessage = ""
        Me.txtEx計算年.ErrorProvider = Nothing
        Me.txtEx計算年.IsRequired = False
        Me.txtEx計算年.Location = New System.Drawing.Point(672, 3)
        Me.txtEx計算年.Name = "txtEx計算年"
        Me.txtEx計算年.Size = New System.Drawing.Size(36, 20)
        Me.txtEx計算年.TabIndex = 13
        Me.txtEx計算年.ValidateRegex = Nothing
        Me.txtEx計算年.ValidType = CustomControls.TextBoxEx.ValidTypes.整数のみ
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = New System.Drawing.Printing.PrinterSettings
        Me.PrintForm1.PrintFileName = Nothing
        '
        'FpSpdWork
        '
        Me.FpSpdWork.AccessibleDescription = ""
        Me.FpSpdWork.Location = New System.Drawing.Point(225, 504)
        Me.FpSpdWork.Name = "FpSpdWork"
        Me.FpSpdWork.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpdWork_Sheet1})
        Me.FpSpdWork.Size = New System.Drawing.Size(140, 73)
        Me.FpSpdWork.TabIndex = 8
        Me.FpSpdWork.Visible = False
        '
        'FpSpdWork_Sheet1
        '
        Me.FpSpdWork_Sheet1.Reset()
        Me.FpSpdWork_Sheet1.SheetName = "Sheet1"
        '
        'StStripMain
        '
        Me.StStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StStatusLbl})
        Me.StStripMain.Location = New System.Drawing.Point(0, 611)
        Me.StStripMain.Name = "StStripMain"
        Me.StStripMain.Size = New System.Drawing.Size(1262, 23)
        Me.StStripMain.TabIndex = 9
        Me.StStripMain.Text = "StatusStrip1"
        '
        'StStatusLbl
        '
        Me.StStatusLbl.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.StStatusLbl.Name = "StStatusLbl"
        Me.StStatusLbl.Size = New System.Drawing.Size(1247, 18)
        Me.StStatusLbl.Spring = True
        Me.StStatusLbl.Text = "ToolStripStatusLabel1"
        Me.StStatusLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NUD計算値列幅
        '
        Me.NUD計算値列幅.Location = New System.Drawing.Point(778, 5)
        Me.NUD計算値列幅.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NUD計算値列幅.Name = "NUD計算値列幅"
        Me.NUD計算値列幅.Size = New System.Drawing.Size(49, 20)
        Me.NUD計算値列幅.TabIndex = 10
        Me.NUD計算値列幅.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(700, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "計算値列幅"
        Me.Label2.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(562, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "項目名幅"
        Me.Label3.Visible = False
        '
        'NUD項目名幅
        '
        Me.NUD項目名幅.Location = New System.Drawing.Point(623, 5)
        Me.NUD項目名幅.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NUD項目名幅.Name = "NUD項目名幅"
        Me.NUD項目名幅.Size = New System.Drawing.Size(56, 20)
        Me.NUD項目名幅.TabIndex = 13
        Me.NUD項目名幅.Visible = False
        '
        'btn列幅
        '
        Me.btn列幅.Location = New System.Drawing.Point(883, 0)
        Me.btn列幅.Name = "btn列幅"
        Me.btn列幅.Size = New System.Drawing.Size(70, 24)
        Me.btn列幅.TabIndex = 14
        Me.btn列幅.Text = "規定値"
        Me.btn列幅.UseVisualStyleBackColor = True
        Me.btn列幅.Visible = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1262, 634)
        Me.Controls.Add(Me.btn列幅)
        Me.Controls.Add(Me.NUD項目名幅)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NUD計算値列幅)
        Me.Controls.Add(Me.StStripMain)
        Me.Controls.Add(Me.FpSpdWork)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.FpSpdMain)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "frmMain"
        Me.Text = "事業収支計算システム「収支君」2012"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.FpSpdMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpdMain_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.FpSpdWork, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpdWork_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StStripMain.ResumeLayout(False)
        Me.StStripMain.PerformLayout()
        CType(Me.NUD計算値列幅, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD項目名幅, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ファイルToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi新規作成 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi開く As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi上書保存 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi名前をつけて保存 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 表示ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 条件入力ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 計算ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi削除 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiマスタ管理 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiページ設定 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi終了 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiグラフ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiExcel出力 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiWord出力 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi計画概要 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi事業費 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi事業資金 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi営業収入 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi営業支出 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi租税公課 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi減価償却 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi稼働率設定 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi全計算 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi再計算 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiクリア As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi目次 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi検索 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FpSpdMain As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpdMain_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents txt事業名 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsb新規物件 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsb開く As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsb上書き保存 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsb削除 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsb計算 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsb再計算 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsb印刷 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsb計算機 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tsmi物件管理 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents tsmiパラメーター As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi税率表 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents tsm条件印刷 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents tmsiバージョン As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FpSpdWork As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpdWork_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents tsmi印刷 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi計算条件Excel出力 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi不定期収支 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents StStripMain As System.Windows.Forms.StatusStrip
    Friend WithEvents StStatusLbl As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtEx計算年 As CustomControls.TextBoxEx
    Friend WithEvents NUD計算値列幅 As NumericUpDown
    Friend WithEvents btn列幅 As Button
    Friend WithEvents NUD項目名幅 As NumericUpDown
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmi計算シート As System.Windows.Forms.ToolStripMenuItem
End Class
