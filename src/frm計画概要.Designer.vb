<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm計画概要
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
        Me.components = New System.ComponentModel.Container
        Me.grp建築概要 = New System.Windows.Forms.GroupBox
        Me.FpSpd計画概要1 = New FarPoint.Win.Spread.FpSpread
        Me.FpSpd計画概要1_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.grp建築条件 = New System.Windows.Forms.GroupBox
        Me.lbl建築構造 = New System.Windows.Forms.Label
        Me.cmb建築構造 = New System.Windows.Forms.ComboBox
        Me.lbl用途地域 = New System.Windows.Forms.Label
        Me.cmb地域指定 = New System.Windows.Forms.ComboBox
        Me.lbl防火区分 = New System.Windows.Forms.Label
        Me.cmb防火区分 = New System.Windows.Forms.ComboBox
        Me.lbl地区 = New System.Windows.Forms.Label
        Me.lst地区 = New System.Windows.Forms.ListBox
        Me.FpSpd計画概要2 = New FarPoint.Win.Spread.FpSpread
        Me.FpSpd計画概要2_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.grp計算条件 = New System.Windows.Forms.GroupBox
        Me.lbl計算年 = New System.Windows.Forms.Label
        Me.txtEx計算年 = New CustomControls.TextBoxEx
        Me.lbl年 = New System.Windows.Forms.Label
        Me.grp施主区分 = New System.Windows.Forms.GroupBox
        Me.opt法人 = New System.Windows.Forms.RadioButton
        Me.opt個人 = New System.Windows.Forms.RadioButton
        Me.grp消費税 = New System.Windows.Forms.GroupBox
        Me.chk消費税計算 = New System.Windows.Forms.CheckBox
        Me.chk消費税税込入力 = New System.Windows.Forms.CheckBox
        Me.rb原則課税 = New System.Windows.Forms.RadioButton
        Me.rb簡易課税 = New System.Windows.Forms.RadioButton
        Me.chk事業税計算 = New System.Windows.Forms.CheckBox
        Me.chk経常利益累計 = New System.Windows.Forms.CheckBox
        Me.chk剰余金累計 = New System.Windows.Forms.CheckBox
        Me.chk稼働率表示 = New System.Windows.Forms.CheckBox
        Me.chk法人税率設定値使用 = New System.Windows.Forms.CheckBox
        Me.chk敷金営業収入稼働率連動 = New System.Windows.Forms.CheckBox
        Me.grp個別表示 = New System.Windows.Forms.GroupBox
        Me.chk営業外収入個別表示 = New System.Windows.Forms.CheckBox
        Me.chk営業外支出個別表示 = New System.Windows.Forms.CheckBox
        Me.chkその他課税所得個別表示 = New System.Windows.Forms.CheckBox
        Me.chk手元資金個別表示 = New System.Windows.Forms.CheckBox
        Me.chk敷金個別表示 = New System.Windows.Forms.CheckBox
        Me.chk長期借入金個別表示 = New System.Windows.Forms.CheckBox
        Me.chk営業収入個別表示 = New System.Windows.Forms.CheckBox
        Me.chk営業支出個別表示 = New System.Windows.Forms.CheckBox
        Me.grp表示名称 = New System.Windows.Forms.GroupBox
        Me.lbl不定期_営業収入 = New System.Windows.Forms.Label
        Me.txt不定期_営業収入 = New System.Windows.Forms.TextBox
        Me.lbl不定期_営業支出 = New System.Windows.Forms.Label
        Me.txt不定期_営業支出 = New System.Windows.Forms.TextBox
        Me.lbl不定期_営業外収入 = New System.Windows.Forms.Label
        Me.txt不定期_営業外収入 = New System.Windows.Forms.TextBox
        Me.lbl不定期_営業外支出 = New System.Windows.Forms.Label
        Me.txt不定期_営業外支出 = New System.Windows.Forms.TextBox
        Me.lblその他課税所得 = New System.Windows.Forms.Label
        Me.txtその他課税所得 = New System.Windows.Forms.TextBox
        Me.lbl手元資金 = New System.Windows.Forms.Label
        Me.txt手元資金 = New System.Windows.Forms.TextBox
        Me.lbl長期借入金 = New System.Windows.Forms.Label
        Me.txt長期借入金 = New System.Windows.Forms.TextBox
        Me.lbl敷金保証金 = New System.Windows.Forms.Label
        Me.txt敷金保証金 = New System.Windows.Forms.TextBox
        Me.lbl係数 = New System.Windows.Forms.Label
        Me.FpSpd係数 = New FarPoint.Win.Spread.FpSpread
        Me.FpSpd係数_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.lblパラメータ = New System.Windows.Forms.Label
        Me.FpSpdパラメータ = New FarPoint.Win.Spread.FpSpread
        Me.FpSpdパラメータ_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.lbl表題 = New System.Windows.Forms.Label
        Me.FpSpd表題 = New FarPoint.Win.Spread.FpSpread
        Me.FpSpd表題_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.EP計画概要 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.btn終了 = New System.Windows.Forms.Button
        CType(Me.FpSpd計画概要1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd計画概要1_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd計画概要2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd計画概要2_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd係数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd係数_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpdパラメータ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpdパラメータ_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd表題, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd表題_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EP計画概要, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp建築概要.SuspendLayout()
        Me.grp建築条件.SuspendLayout()
        Me.grp計算条件.SuspendLayout()
        Me.grp施主区分.SuspendLayout()
        Me.grp消費税.SuspendLayout()
        Me.grp個別表示.SuspendLayout()
        Me.grp表示名称.SuspendLayout()
        Me.SuspendLayout()
        '
        'grp建築概要
        '
        Me.grp建築概要.Controls.Add(Me.FpSpd計画概要1)
        Me.grp建築概要.Name = "grp建築概要"
        Me.grp建築概要.Location = New System.Drawing.Point(12, 8)
        Me.grp建築概要.Size = New System.Drawing.Size(460, 240)
        Me.grp建築概要.Text = "建築概要"
        '
        'FpSpd計画概要1
        '
        Me.FpSpd計画概要1.AccessibleDescription = "FpSpd計画概要1, Sheet1, Row 0, Column 0, "
        Me.FpSpd計画概要1.BackColor = System.Drawing.SystemColors.Control
        Me.FpSpd計画概要1.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.FpSpd計画概要1.Name = "FpSpd計画概要1"
        Me.FpSpd計画概要1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpd計画概要1_Sheet1})
        Me.FpSpd計画概要1.Location = New System.Drawing.Point(10, 22)
        Me.FpSpd計画概要1.Size = New System.Drawing.Size(440, 208)
        Me.FpSpd計画概要1.TabIndex = 0
        '
        'FpSpd計画概要1_Sheet1
        '
        Me.FpSpd計画概要1_Sheet1.Reset()
        Me.FpSpd計画概要1_Sheet1.SheetName = "Sheet1"
        Me.FpSpd計画概要1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpd計画概要1_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        '
        'grp建築条件
        '
        Me.grp建築条件.Controls.Add(Me.lbl建築構造)
        Me.grp建築条件.Controls.Add(Me.cmb建築構造)
        Me.grp建築条件.Controls.Add(Me.lbl用途地域)
        Me.grp建築条件.Controls.Add(Me.cmb地域指定)
        Me.grp建築条件.Controls.Add(Me.lbl防火区分)
        Me.grp建築条件.Controls.Add(Me.cmb防火区分)
        Me.grp建築条件.Controls.Add(Me.lbl地区)
        Me.grp建築条件.Controls.Add(Me.lst地区)
        Me.grp建築条件.Controls.Add(Me.FpSpd計画概要2)
        Me.grp建築条件.Name = "grp建築条件"
        Me.grp建築条件.Location = New System.Drawing.Point(12, 252)
        Me.grp建築条件.Size = New System.Drawing.Size(460, 348)
        Me.grp建築条件.Text = "建築条件"
        '
        'lbl建築構造
        '
        Me.lbl建築構造.Name = "lbl建築構造"
        Me.lbl建築構造.AutoSize = True
        Me.lbl建築構造.Location = New System.Drawing.Point(10, 26)
        Me.lbl建築構造.Text = "建築構造"
        '
        'cmb建築構造
        '
        Me.cmb建築構造.Name = "cmb建築構造"
        Me.cmb建築構造.FormattingEnabled = True
        Me.cmb建築構造.Location = New System.Drawing.Point(100, 22)
        Me.cmb建築構造.Size = New System.Drawing.Size(340, 23)
        Me.cmb建築構造.TabIndex = 0
        '
        'lbl用途地域
        '
        Me.lbl用途地域.Name = "lbl用途地域"
        Me.lbl用途地域.AutoSize = True
        Me.lbl用途地域.Location = New System.Drawing.Point(10, 56)
        Me.lbl用途地域.Text = "用途地域"
        '
        'cmb地域指定
        '
        Me.cmb地域指定.Name = "cmb地域指定"
        Me.cmb地域指定.FormattingEnabled = True
        Me.cmb地域指定.Location = New System.Drawing.Point(100, 52)
        Me.cmb地域指定.Size = New System.Drawing.Size(340, 23)
        Me.cmb地域指定.TabIndex = 1
        '
        'lbl防火区分
        '
        Me.lbl防火区分.Name = "lbl防火区分"
        Me.lbl防火区分.AutoSize = True
        Me.lbl防火区分.Location = New System.Drawing.Point(10, 86)
        Me.lbl防火区分.Text = "防火区分"
        '
        'cmb防火区分
        '
        Me.cmb防火区分.Name = "cmb防火区分"
        Me.cmb防火区分.FormattingEnabled = True
        Me.cmb防火区分.Location = New System.Drawing.Point(100, 82)
        Me.cmb防火区分.Size = New System.Drawing.Size(340, 23)
        Me.cmb防火区分.TabIndex = 2
        '
        'lbl地区
        '
        Me.lbl地区.Name = "lbl地区"
        Me.lbl地区.AutoSize = True
        Me.lbl地区.Location = New System.Drawing.Point(10, 116)
        Me.lbl地区.Text = "地区"
        '
        'lst地区
        '
        Me.lst地区.Name = "lst地区"
        Me.lst地区.FormattingEnabled = True
        Me.lst地区.ItemHeight = 15
        Me.lst地区.Location = New System.Drawing.Point(100, 112)
        Me.lst地区.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lst地区.Size = New System.Drawing.Size(340, 70)
        Me.lst地区.TabIndex = 3
        '
        'FpSpd計画概要2
        '
        Me.FpSpd計画概要2.AccessibleDescription = "FpSpd計画概要2, Sheet1, Row 0, Column 0, "
        Me.FpSpd計画概要2.BackColor = System.Drawing.SystemColors.Control
        Me.FpSpd計画概要2.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.FpSpd計画概要2.Name = "FpSpd計画概要2"
        Me.FpSpd計画概要2.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpd計画概要2_Sheet1})
        Me.FpSpd計画概要2.Location = New System.Drawing.Point(10, 188)
        Me.FpSpd計画概要2.Size = New System.Drawing.Size(440, 150)
        Me.FpSpd計画概要2.TabIndex = 0
        '
        'FpSpd計画概要2_Sheet1
        '
        Me.FpSpd計画概要2_Sheet1.Reset()
        Me.FpSpd計画概要2_Sheet1.SheetName = "Sheet1"
        Me.FpSpd計画概要2_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpd計画概要2_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        '
        'grp計算条件
        '
        Me.grp計算条件.Controls.Add(Me.lbl計算年)
        Me.grp計算条件.Controls.Add(Me.txtEx計算年)
        Me.grp計算条件.Controls.Add(Me.lbl年)
        Me.grp計算条件.Controls.Add(Me.grp施主区分)
        Me.grp計算条件.Controls.Add(Me.grp消費税)
        Me.grp計算条件.Controls.Add(Me.chk事業税計算)
        Me.grp計算条件.Controls.Add(Me.chk経常利益累計)
        Me.grp計算条件.Controls.Add(Me.chk剰余金累計)
        Me.grp計算条件.Controls.Add(Me.chk稼働率表示)
        Me.grp計算条件.Controls.Add(Me.chk法人税率設定値使用)
        Me.grp計算条件.Controls.Add(Me.chk敷金営業収入稼働率連動)
        Me.grp計算条件.Name = "grp計算条件"
        Me.grp計算条件.Location = New System.Drawing.Point(484, 8)
        Me.grp計算条件.Size = New System.Drawing.Size(320, 364)
        Me.grp計算条件.Text = "計算条件"
        '
        'lbl計算年
        '
        Me.lbl計算年.Name = "lbl計算年"
        Me.lbl計算年.AutoSize = True
        Me.lbl計算年.Location = New System.Drawing.Point(16, 28)
        Me.lbl計算年.Text = "計算年数"
        '
        'txtEx計算年
        '
        Me.txtEx計算年.Name = "txtEx計算年"
        Me.txtEx計算年.Location = New System.Drawing.Point(100, 24)
        Me.txtEx計算年.Size = New System.Drawing.Size(50, 22)
        Me.txtEx計算年.TabIndex = 0
        Me.txtEx計算年.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtEx計算年.ValidType = CustomControls.TextBoxEx.ValidTypes.整数のみ
        Me.txtEx計算年.DisplayControl = Nothing
        Me.txtEx計算年.ErrorMessage = ""
        Me.txtEx計算年.ErrorProvider = Nothing
        Me.txtEx計算年.IsRequired = False
        Me.txtEx計算年.ValidateRegex = Nothing
        '
        'lbl年
        '
        Me.lbl年.Name = "lbl年"
        Me.lbl年.AutoSize = True
        Me.lbl年.Location = New System.Drawing.Point(156, 28)
        Me.lbl年.Text = "年"
        '
        'grp施主区分
        '
        Me.grp施主区分.Controls.Add(Me.opt法人)
        Me.grp施主区分.Controls.Add(Me.opt個人)
        Me.grp施主区分.Name = "grp施主区分"
        Me.grp施主区分.Location = New System.Drawing.Point(12, 56)
        Me.grp施主区分.Size = New System.Drawing.Size(296, 50)
        Me.grp施主区分.Text = "施主区分"
        '
        'opt法人
        '
        Me.opt法人.Name = "opt法人"
        Me.opt法人.AutoSize = True
        Me.opt法人.Location = New System.Drawing.Point(16, 20)
        Me.opt法人.Text = "法人"
        Me.opt法人.UseVisualStyleBackColor = True
        '
        'opt個人
        '
        Me.opt個人.Name = "opt個人"
        Me.opt個人.AutoSize = True
        Me.opt個人.Location = New System.Drawing.Point(120, 20)
        Me.opt個人.Text = "個人"
        Me.opt個人.Checked = True
        Me.opt個人.UseVisualStyleBackColor = True
        '
        'grp消費税
        '
        Me.grp消費税.Controls.Add(Me.chk消費税計算)
        Me.grp消費税.Controls.Add(Me.chk消費税税込入力)
        Me.grp消費税.Controls.Add(Me.rb原則課税)
        Me.grp消費税.Controls.Add(Me.rb簡易課税)
        Me.grp消費税.Name = "grp消費税"
        Me.grp消費税.Location = New System.Drawing.Point(12, 110)
        Me.grp消費税.Size = New System.Drawing.Size(296, 80)
        Me.grp消費税.Text = "消費税"
        '
        'chk消費税計算
        '
        Me.chk消費税計算.Name = "chk消費税計算"
        Me.chk消費税計算.AutoSize = True
        Me.chk消費税計算.Location = New System.Drawing.Point(16, 22)
        Me.chk消費税計算.Text = "消費税計算"
        Me.chk消費税計算.UseVisualStyleBackColor = True
        '
        'chk消費税税込入力
        '
        Me.chk消費税税込入力.Name = "chk消費税税込入力"
        Me.chk消費税税込入力.AutoSize = True
        Me.chk消費税税込入力.Location = New System.Drawing.Point(150, 22)
        Me.chk消費税税込入力.Text = "税込入力"
        Me.chk消費税税込入力.UseVisualStyleBackColor = True
        '
        'rb原則課税
        '
        Me.rb原則課税.Name = "rb原則課税"
        Me.rb原則課税.AutoSize = True
        Me.rb原則課税.Location = New System.Drawing.Point(16, 50)
        Me.rb原則課税.Text = "原則課税"
        Me.rb原則課税.Checked = True
        Me.rb原則課税.UseVisualStyleBackColor = True
        '
        'rb簡易課税
        '
        Me.rb簡易課税.Name = "rb簡易課税"
        Me.rb簡易課税.AutoSize = True
        Me.rb簡易課税.Location = New System.Drawing.Point(150, 50)
        Me.rb簡易課税.Text = "簡易課税"
        Me.rb簡易課税.UseVisualStyleBackColor = True
        '
        'chk事業税計算
        '
        Me.chk事業税計算.Name = "chk事業税計算"
        Me.chk事業税計算.AutoSize = True
        Me.chk事業税計算.Location = New System.Drawing.Point(16, 200)
        Me.chk事業税計算.Text = "事業税計算"
        Me.chk事業税計算.UseVisualStyleBackColor = True
        '
        'chk経常利益累計
        '
        Me.chk経常利益累計.Name = "chk経常利益累計"
        Me.chk経常利益累計.AutoSize = True
        Me.chk経常利益累計.Location = New System.Drawing.Point(16, 226)
        Me.chk経常利益累計.Text = "当期利益累計"
        Me.chk経常利益累計.UseVisualStyleBackColor = True
        '
        'chk剰余金累計
        '
        Me.chk剰余金累計.Name = "chk剰余金累計"
        Me.chk剰余金累計.AutoSize = True
        Me.chk剰余金累計.Location = New System.Drawing.Point(16, 252)
        Me.chk剰余金累計.Text = "留保金累計"
        Me.chk剰余金累計.UseVisualStyleBackColor = True
        '
        'chk稼働率表示
        '
        Me.chk稼働率表示.Name = "chk稼働率表示"
        Me.chk稼働率表示.AutoSize = True
        Me.chk稼働率表示.Location = New System.Drawing.Point(16, 278)
        Me.chk稼働率表示.Text = "稼働率表示"
        Me.chk稼働率表示.UseVisualStyleBackColor = True
        '
        'chk法人税率設定値使用
        '
        Me.chk法人税率設定値使用.Name = "chk法人税率設定値使用"
        Me.chk法人税率設定値使用.AutoSize = True
        Me.chk法人税率設定値使用.Location = New System.Drawing.Point(16, 304)
        Me.chk法人税率設定値使用.Text = "法人税率・法人住民税率に設定値を使用"
        Me.chk法人税率設定値使用.UseVisualStyleBackColor = True
        '
        'chk敷金営業収入稼働率連動
        '
        Me.chk敷金営業収入稼働率連動.Name = "chk敷金営業収入稼働率連動"
        Me.chk敷金営業収入稼働率連動.AutoSize = True
        Me.chk敷金営業収入稼働率連動.Location = New System.Drawing.Point(16, 330)
        Me.chk敷金営業収入稼働率連動.Text = "敷金を営業収入の稼働率に連動"
        Me.chk敷金営業収入稼働率連動.UseVisualStyleBackColor = True
        '
        'grp個別表示
        '
        Me.grp個別表示.Controls.Add(Me.chk営業外収入個別表示)
        Me.grp個別表示.Controls.Add(Me.chk営業外支出個別表示)
        Me.grp個別表示.Controls.Add(Me.chkその他課税所得個別表示)
        Me.grp個別表示.Controls.Add(Me.chk手元資金個別表示)
        Me.grp個別表示.Controls.Add(Me.chk敷金個別表示)
        Me.grp個別表示.Controls.Add(Me.chk長期借入金個別表示)
        Me.grp個別表示.Controls.Add(Me.chk営業収入個別表示)
        Me.grp個別表示.Controls.Add(Me.chk営業支出個別表示)
        Me.grp個別表示.Name = "grp個別表示"
        Me.grp個別表示.Location = New System.Drawing.Point(484, 380)
        Me.grp個別表示.Size = New System.Drawing.Size(320, 136)
        Me.grp個別表示.Text = "個別に表示する"
        '
        'chk営業外収入個別表示
        '
        Me.chk営業外収入個別表示.Name = "chk営業外収入個別表示"
        Me.chk営業外収入個別表示.AutoSize = True
        Me.chk営業外収入個別表示.Location = New System.Drawing.Point(16, 24)
        Me.chk営業外収入個別表示.Text = "不定期_営業外収入"
        Me.chk営業外収入個別表示.UseVisualStyleBackColor = True
        '
        'chk営業外支出個別表示
        '
        Me.chk営業外支出個別表示.Name = "chk営業外支出個別表示"
        Me.chk営業外支出個別表示.AutoSize = True
        Me.chk営業外支出個別表示.Location = New System.Drawing.Point(16, 50)
        Me.chk営業外支出個別表示.Text = "不定期_営業外支出"
        Me.chk営業外支出個別表示.UseVisualStyleBackColor = True
        '
        'chkその他課税所得個別表示
        '
        Me.chkその他課税所得個別表示.Name = "chkその他課税所得個別表示"
        Me.chkその他課税所得個別表示.AutoSize = True
        Me.chkその他課税所得個別表示.Location = New System.Drawing.Point(16, 76)
        Me.chkその他課税所得個別表示.Text = "その他課税所得"
        Me.chkその他課税所得個別表示.UseVisualStyleBackColor = True
        '
        'chk手元資金個別表示
        '
        Me.chk手元資金個別表示.Name = "chk手元資金個別表示"
        Me.chk手元資金個別表示.AutoSize = True
        Me.chk手元資金個別表示.Location = New System.Drawing.Point(16, 102)
        Me.chk手元資金個別表示.Text = "手元資金"
        Me.chk手元資金個別表示.UseVisualStyleBackColor = True
        '
        'chk敷金個別表示
        '
        Me.chk敷金個別表示.Name = "chk敷金個別表示"
        Me.chk敷金個別表示.AutoSize = True
        Me.chk敷金個別表示.Location = New System.Drawing.Point(180, 24)
        Me.chk敷金個別表示.Text = "敷金・保証金"
        Me.chk敷金個別表示.UseVisualStyleBackColor = True
        '
        'chk長期借入金個別表示
        '
        Me.chk長期借入金個別表示.Name = "chk長期借入金個別表示"
        Me.chk長期借入金個別表示.AutoSize = True
        Me.chk長期借入金個別表示.Location = New System.Drawing.Point(180, 50)
        Me.chk長期借入金個別表示.Text = "長期借入金"
        Me.chk長期借入金個別表示.UseVisualStyleBackColor = True
        '
        'chk営業収入個別表示
        '
        Me.chk営業収入個別表示.Name = "chk営業収入個別表示"
        Me.chk営業収入個別表示.AutoSize = True
        Me.chk営業収入個別表示.Location = New System.Drawing.Point(180, 76)
        Me.chk営業収入個別表示.Text = "不定期_営業収入"
        Me.chk営業収入個別表示.Visible = False
        Me.chk営業収入個別表示.UseVisualStyleBackColor = True
        '
        'chk営業支出個別表示
        '
        Me.chk営業支出個別表示.Name = "chk営業支出個別表示"
        Me.chk営業支出個別表示.AutoSize = True
        Me.chk営業支出個別表示.Location = New System.Drawing.Point(180, 102)
        Me.chk営業支出個別表示.Text = "不定期_営業支出"
        Me.chk営業支出個別表示.Visible = False
        Me.chk営業支出個別表示.UseVisualStyleBackColor = True
        '
        'grp表示名称
        '
        Me.grp表示名称.Controls.Add(Me.lbl不定期_営業収入)
        Me.grp表示名称.Controls.Add(Me.txt不定期_営業収入)
        Me.grp表示名称.Controls.Add(Me.lbl不定期_営業支出)
        Me.grp表示名称.Controls.Add(Me.txt不定期_営業支出)
        Me.grp表示名称.Controls.Add(Me.lbl不定期_営業外収入)
        Me.grp表示名称.Controls.Add(Me.txt不定期_営業外収入)
        Me.grp表示名称.Controls.Add(Me.lbl不定期_営業外支出)
        Me.grp表示名称.Controls.Add(Me.txt不定期_営業外支出)
        Me.grp表示名称.Controls.Add(Me.lblその他課税所得)
        Me.grp表示名称.Controls.Add(Me.txtその他課税所得)
        Me.grp表示名称.Controls.Add(Me.lbl手元資金)
        Me.grp表示名称.Controls.Add(Me.txt手元資金)
        Me.grp表示名称.Controls.Add(Me.lbl長期借入金)
        Me.grp表示名称.Controls.Add(Me.txt長期借入金)
        Me.grp表示名称.Controls.Add(Me.lbl敷金保証金)
        Me.grp表示名称.Controls.Add(Me.txt敷金保証金)
        Me.grp表示名称.Name = "grp表示名称"
        Me.grp表示名称.Location = New System.Drawing.Point(816, 8)
        Me.grp表示名称.Size = New System.Drawing.Size(264, 252)
        Me.grp表示名称.Text = "表示名称"
        '
        'lbl不定期_営業収入
        '
        Me.lbl不定期_営業収入.Name = "lbl不定期_営業収入"
        Me.lbl不定期_営業収入.AutoSize = True
        Me.lbl不定期_営業収入.Location = New System.Drawing.Point(10, 28)
        Me.lbl不定期_営業収入.Text = "不定期_営業収入"
        '
        'txt不定期_営業収入
        '
        Me.txt不定期_営業収入.Name = "txt不定期_営業収入"
        Me.txt不定期_営業収入.Location = New System.Drawing.Point(140, 24)
        Me.txt不定期_営業収入.Size = New System.Drawing.Size(114, 22)
        Me.txt不定期_営業収入.TabIndex = 0
        '
        'lbl不定期_営業支出
        '
        Me.lbl不定期_営業支出.Name = "lbl不定期_営業支出"
        Me.lbl不定期_営業支出.AutoSize = True
        Me.lbl不定期_営業支出.Location = New System.Drawing.Point(10, 56)
        Me.lbl不定期_営業支出.Text = "不定期_営業支出"
        '
        'txt不定期_営業支出
        '
        Me.txt不定期_営業支出.Name = "txt不定期_営業支出"
        Me.txt不定期_営業支出.Location = New System.Drawing.Point(140, 52)
        Me.txt不定期_営業支出.Size = New System.Drawing.Size(114, 22)
        Me.txt不定期_営業支出.TabIndex = 1
        '
        'lbl不定期_営業外収入
        '
        Me.lbl不定期_営業外収入.Name = "lbl不定期_営業外収入"
        Me.lbl不定期_営業外収入.AutoSize = True
        Me.lbl不定期_営業外収入.Location = New System.Drawing.Point(10, 84)
        Me.lbl不定期_営業外収入.Text = "不定期_営業外収入"
        '
        'txt不定期_営業外収入
        '
        Me.txt不定期_営業外収入.Name = "txt不定期_営業外収入"
        Me.txt不定期_営業外収入.Location = New System.Drawing.Point(140, 80)
        Me.txt不定期_営業外収入.Size = New System.Drawing.Size(114, 22)
        Me.txt不定期_営業外収入.TabIndex = 2
        '
        'lbl不定期_営業外支出
        '
        Me.lbl不定期_営業外支出.Name = "lbl不定期_営業外支出"
        Me.lbl不定期_営業外支出.AutoSize = True
        Me.lbl不定期_営業外支出.Location = New System.Drawing.Point(10, 112)
        Me.lbl不定期_営業外支出.Text = "不定期_営業外支出"
        '
        'txt不定期_営業外支出
        '
        Me.txt不定期_営業外支出.Name = "txt不定期_営業外支出"
        Me.txt不定期_営業外支出.Location = New System.Drawing.Point(140, 108)
        Me.txt不定期_営業外支出.Size = New System.Drawing.Size(114, 22)
        Me.txt不定期_営業外支出.TabIndex = 3
        '
        'lblその他課税所得
        '
        Me.lblその他課税所得.Name = "lblその他課税所得"
        Me.lblその他課税所得.AutoSize = True
        Me.lblその他課税所得.Location = New System.Drawing.Point(10, 140)
        Me.lblその他課税所得.Text = "その他課税所得"
        '
        'txtその他課税所得
        '
        Me.txtその他課税所得.Name = "txtその他課税所得"
        Me.txtその他課税所得.Location = New System.Drawing.Point(140, 136)
        Me.txtその他課税所得.Size = New System.Drawing.Size(114, 22)
        Me.txtその他課税所得.TabIndex = 4
        '
        'lbl手元資金
        '
        Me.lbl手元資金.Name = "lbl手元資金"
        Me.lbl手元資金.AutoSize = True
        Me.lbl手元資金.Location = New System.Drawing.Point(10, 168)
        Me.lbl手元資金.Text = "手元資金"
        '
        'txt手元資金
        '
        Me.txt手元資金.Name = "txt手元資金"
        Me.txt手元資金.Location = New System.Drawing.Point(140, 164)
        Me.txt手元資金.Size = New System.Drawing.Size(114, 22)
        Me.txt手元資金.TabIndex = 5
        '
        'lbl長期借入金
        '
        Me.lbl長期借入金.Name = "lbl長期借入金"
        Me.lbl長期借入金.AutoSize = True
        Me.lbl長期借入金.Location = New System.Drawing.Point(10, 196)
        Me.lbl長期借入金.Text = "長期借入金"
        '
        'txt長期借入金
        '
        Me.txt長期借入金.Name = "txt長期借入金"
        Me.txt長期借入金.Location = New System.Drawing.Point(140, 192)
        Me.txt長期借入金.Size = New System.Drawing.Size(114, 22)
        Me.txt長期借入金.TabIndex = 6
        '
        'lbl敷金保証金
        '
        Me.lbl敷金保証金.Name = "lbl敷金保証金"
        Me.lbl敷金保証金.AutoSize = True
        Me.lbl敷金保証金.Location = New System.Drawing.Point(10, 224)
        Me.lbl敷金保証金.Text = "敷金・保証金"
        '
        'txt敷金保証金
        '
        Me.txt敷金保証金.Name = "txt敷金保証金"
        Me.txt敷金保証金.Location = New System.Drawing.Point(140, 220)
        Me.txt敷金保証金.Size = New System.Drawing.Size(114, 22)
        Me.txt敷金保証金.TabIndex = 7
        '
        'lbl係数
        '
        Me.lbl係数.Name = "lbl係数"
        Me.lbl係数.AutoSize = True
        Me.lbl係数.Location = New System.Drawing.Point(816, 264)
        Me.lbl係数.Text = "税率等（％）"
        '
        'FpSpd係数
        '
        Me.FpSpd係数.AccessibleDescription = "FpSpd係数, Sheet1, Row 0, Column 0, "
        Me.FpSpd係数.BackColor = System.Drawing.SystemColors.Control
        Me.FpSpd係数.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.FpSpd係数.Name = "FpSpd係数"
        Me.FpSpd係数.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpd係数_Sheet1})
        Me.FpSpd係数.Location = New System.Drawing.Point(816, 284)
        Me.FpSpd係数.Size = New System.Drawing.Size(264, 170)
        Me.FpSpd係数.TabIndex = 0
        '
        'FpSpd係数_Sheet1
        '
        Me.FpSpd係数_Sheet1.Reset()
        Me.FpSpd係数_Sheet1.SheetName = "Sheet1"
        Me.FpSpd係数_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpd係数_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        '
        'lblパラメータ
        '
        Me.lblパラメータ.Name = "lblパラメータ"
        Me.lblパラメータ.AutoSize = True
        Me.lblパラメータ.Location = New System.Drawing.Point(816, 460)
        Me.lblパラメータ.Text = "参考値（システム設定）"
        '
        'FpSpdパラメータ
        '
        Me.FpSpdパラメータ.AccessibleDescription = "FpSpdパラメータ, Sheet1, Row 0, Column 0, "
        Me.FpSpdパラメータ.BackColor = System.Drawing.SystemColors.Control
        Me.FpSpdパラメータ.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.FpSpdパラメータ.Name = "FpSpdパラメータ"
        Me.FpSpdパラメータ.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpdパラメータ_Sheet1})
        Me.FpSpdパラメータ.Location = New System.Drawing.Point(816, 480)
        Me.FpSpdパラメータ.Size = New System.Drawing.Size(264, 180)
        Me.FpSpdパラメータ.TabIndex = 0
        '
        'FpSpdパラメータ_Sheet1
        '
        Me.FpSpdパラメータ_Sheet1.Reset()
        Me.FpSpdパラメータ_Sheet1.SheetName = "Sheet1"
        Me.FpSpdパラメータ_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpdパラメータ_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        '
        'lbl表題
        '
        Me.lbl表題.Name = "lbl表題"
        Me.lbl表題.AutoSize = True
        Me.lbl表題.Location = New System.Drawing.Point(12, 606)
        Me.lbl表題.Text = "帳票・グラフの表題"
        '
        'FpSpd表題
        '
        Me.FpSpd表題.AccessibleDescription = "FpSpd表題, Sheet1, Row 0, Column 0, "
        Me.FpSpd表題.BackColor = System.Drawing.SystemColors.Control
        Me.FpSpd表題.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.FpSpd表題.Name = "FpSpd表題"
        Me.FpSpd表題.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpd表題_Sheet1})
        Me.FpSpd表題.Location = New System.Drawing.Point(12, 626)
        Me.FpSpd表題.Size = New System.Drawing.Size(760, 68)
        Me.FpSpd表題.TabIndex = 0
        '
        'FpSpd表題_Sheet1
        '
        Me.FpSpd表題_Sheet1.Reset()
        Me.FpSpd表題_Sheet1.SheetName = "Sheet1"
        Me.FpSpd表題_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpd表題_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        '
        'EP計画概要
        '
        Me.EP計画概要.ContainerControl = Me
        '
        'btn終了
        '
        Me.btn終了.Name = "btn終了"
        Me.btn終了.Location = New System.Drawing.Point(1002, 666)
        Me.btn終了.Size = New System.Drawing.Size(78, 30)
        Me.btn終了.Text = "閉じる"
        Me.btn終了.TabIndex = 20
        Me.btn終了.UseVisualStyleBackColor = True
        '
        'frm計画概要
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1092, 702)
        Me.Controls.Add(Me.btn終了)
        Me.Controls.Add(Me.FpSpd表題)
        Me.Controls.Add(Me.lbl表題)
        Me.Controls.Add(Me.FpSpdパラメータ)
        Me.Controls.Add(Me.lblパラメータ)
        Me.Controls.Add(Me.FpSpd係数)
        Me.Controls.Add(Me.lbl係数)
        Me.Controls.Add(Me.grp表示名称)
        Me.Controls.Add(Me.grp個別表示)
        Me.Controls.Add(Me.grp計算条件)
        Me.Controls.Add(Me.grp建築条件)
        Me.Controls.Add(Me.grp建築概要)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frm計画概要"
        Me.Text = "計画概要"
        CType(Me.FpSpd計画概要1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd計画概要1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd計画概要2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd計画概要2_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd係数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd係数_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpdパラメータ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpdパラメータ_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd表題, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd表題_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EP計画概要, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp建築概要.ResumeLayout(False)
        Me.grp建築概要.PerformLayout()
        Me.grp建築条件.ResumeLayout(False)
        Me.grp建築条件.PerformLayout()
        Me.grp計算条件.ResumeLayout(False)
        Me.grp計算条件.PerformLayout()
        Me.grp施主区分.ResumeLayout(False)
        Me.grp施主区分.PerformLayout()
        Me.grp消費税.ResumeLayout(False)
        Me.grp消費税.PerformLayout()
        Me.grp個別表示.ResumeLayout(False)
        Me.grp個別表示.PerformLayout()
        Me.grp表示名称.ResumeLayout(False)
        Me.grp表示名称.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grp建築概要 As System.Windows.Forms.GroupBox
    Friend WithEvents FpSpd計画概要1 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpd計画概要1_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents grp建築条件 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl建築構造 As System.Windows.Forms.Label
    Friend WithEvents cmb建築構造 As System.Windows.Forms.ComboBox
    Friend WithEvents lbl用途地域 As System.Windows.Forms.Label
    Friend WithEvents cmb地域指定 As System.Windows.Forms.ComboBox
    Friend WithEvents lbl防火区分 As System.Windows.Forms.Label
    Friend WithEvents cmb防火区分 As System.Windows.Forms.ComboBox
    Friend WithEvents lbl地区 As System.Windows.Forms.Label
    Friend WithEvents lst地区 As System.Windows.Forms.ListBox
    Friend WithEvents FpSpd計画概要2 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpd計画概要2_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents grp計算条件 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl計算年 As System.Windows.Forms.Label
    Friend WithEvents txtEx計算年 As CustomControls.TextBoxEx
    Friend WithEvents lbl年 As System.Windows.Forms.Label
    Friend WithEvents grp施主区分 As System.Windows.Forms.GroupBox
    Friend WithEvents opt法人 As System.Windows.Forms.RadioButton
    Friend WithEvents opt個人 As System.Windows.Forms.RadioButton
    Friend WithEvents grp消費税 As System.Windows.Forms.GroupBox
    Friend WithEvents chk消費税計算 As System.Windows.Forms.CheckBox
    Friend WithEvents chk消費税税込入力 As System.Windows.Forms.CheckBox
    Friend WithEvents rb原則課税 As System.Windows.Forms.RadioButton
    Friend WithEvents rb簡易課税 As System.Windows.Forms.RadioButton
    Friend WithEvents chk事業税計算 As System.Windows.Forms.CheckBox
    Friend WithEvents chk経常利益累計 As System.Windows.Forms.CheckBox
    Friend WithEvents chk剰余金累計 As System.Windows.Forms.CheckBox
    Friend WithEvents chk稼働率表示 As System.Windows.Forms.CheckBox
    Friend WithEvents chk法人税率設定値使用 As System.Windows.Forms.CheckBox
    Friend WithEvents chk敷金営業収入稼働率連動 As System.Windows.Forms.CheckBox
    Friend WithEvents grp個別表示 As System.Windows.Forms.GroupBox
    Friend WithEvents chk営業外収入個別表示 As System.Windows.Forms.CheckBox
    Friend WithEvents chk営業外支出個別表示 As System.Windows.Forms.CheckBox
    Friend WithEvents chkその他課税所得個別表示 As System.Windows.Forms.CheckBox
    Friend WithEvents chk手元資金個別表示 As System.Windows.Forms.CheckBox
    Friend WithEvents chk敷金個別表示 As System.Windows.Forms.CheckBox
    Friend WithEvents chk長期借入金個別表示 As System.Windows.Forms.CheckBox
    Friend WithEvents chk営業収入個別表示 As System.Windows.Forms.CheckBox
    Friend WithEvents chk営業支出個別表示 As System.Windows.Forms.CheckBox
    Friend WithEvents grp表示名称 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl不定期_営業収入 As System.Windows.Forms.Label
    Friend WithEvents txt不定期_営業収入 As System.Windows.Forms.TextBox
    Friend WithEvents lbl不定期_営業支出 As System.Windows.Forms.Label
    Friend WithEvents txt不定期_営業支出 As System.Windows.Forms.TextBox
    Friend WithEvents lbl不定期_営業外収入 As System.Windows.Forms.Label
    Friend WithEvents txt不定期_営業外収入 As System.Windows.Forms.TextBox
    Friend WithEvents lbl不定期_営業外支出 As System.Windows.Forms.Label
    Friend WithEvents txt不定期_営業外支出 As System.Windows.Forms.TextBox
    Friend WithEvents lblその他課税所得 As System.Windows.Forms.Label
    Friend WithEvents txtその他課税所得 As System.Windows.Forms.TextBox
    Friend WithEvents lbl手元資金 As System.Windows.Forms.Label
    Friend WithEvents txt手元資金 As System.Windows.Forms.TextBox
    Friend WithEvents lbl長期借入金 As System.Windows.Forms.Label
    Friend WithEvents txt長期借入金 As System.Windows.Forms.TextBox
    Friend WithEvents lbl敷金保証金 As System.Windows.Forms.Label
    Friend WithEvents txt敷金保証金 As System.Windows.Forms.TextBox
    Friend WithEvents lbl係数 As System.Windows.Forms.Label
    Friend WithEvents FpSpd係数 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpd係数_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents lblパラメータ As System.Windows.Forms.Label
    Friend WithEvents FpSpdパラメータ As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpdパラメータ_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents lbl表題 As System.Windows.Forms.Label
    Friend WithEvents FpSpd表題 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpd表題_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents EP計画概要 As System.Windows.Forms.ErrorProvider
    Friend WithEvents btn終了 As System.Windows.Forms.Button
End Class
