Imports zenvatro
Imports zenvatro.Global変数
Imports FarPoint.Win.Spread

''' <summary>
''' 全計算, 再計算 and クリア of the 計算 menu (cls長期収支計算, cls事業資金計算, cls稼働率) and the rules they rest on.
''' Plans are made as a user makes them: ファイル > 新規作成 of a sample, then rows typed into the input screens.
''' </summary>
Public Class CalcTests

    ' ---- private helpers of this file ----

    ''' <summary>Opens an input screen (open runs on the UI thread), then types one row into its grid:
    ''' pairs of column caption and text.</summary>
    Private Shared Sub 画面入力(open As Action, spd As FpSpread, sht As clsShtData, r As Integer, ParamArray 列と値() As String)
        UI.Run(open)
        UI.Run(Sub()
                   For i = 0 To 列と値.Length - 1 Step 2
                       入力(spd, r, sht.P_列名2IDX(列と値(i)), 列と値(i + 1))
                   Next
               End Sub)
    End Sub

    Private Shared Sub 事業資金入力(tab As TabPage, spd As FpSpread, sht As clsShtData, r As Integer, ParamArray 列と値() As String)
        画面入力(Sub()
                 UI.Main.tsmi事業資金.PerformClick()
                 G_frm事業資金.TabControl1.SelectedTab = tab
             End Sub, spd, sht, r, 列と値)
    End Sub

    Private Shared Sub 営業収入入力(r As Integer, ParamArray 列と値() As String)
        画面入力(Sub() UI.Main.tsmi営業収入.PerformClick(), G_frm営業収入.FpSpd営業収入, G_frm営業収入.Sht営業収入, r, 列と値)
    End Sub

    Private Shared Sub 営業支出入力(r As Integer, ParamArray 列と値() As String)
        画面入力(Sub() UI.Main.tsmi営業支出.PerformClick(), G_frm営業支出.FpSpd営業支出, G_frm営業支出.Sht営業支出, r, 列と値)
    End Sub

    ''' <summary>
    ''' 新規作成 of サンプル賃貸マンション with every input grid emptied (as select all + Delete), 計算年 set and,
    ''' unless asked otherwise, the plan's short-term interest rates set to 0, so a test types only the rows
    ''' it needs.
    ''' </summary>
    Private Shared Sub 空の計画(計算年 As String, Optional 短期金利0 As Boolean = True)
        新規作成("計算テスト")
        UI.Run(Sub()
                   Dim shts As New List(Of clsShtData)(G_frm事業費.Sht事業費)
                   shts.AddRange({G_frm事業資金.Sht自己資金, G_frm事業資金.Sht敷金保証金, G_frm事業資金.Sht長期借入金, G_frm事業資金.Sht建設協力金,
                                  G_frm営業収入.Sht営業収入, G_frm営業支出.Sht営業支出, G_frm租税公課.Sht租税公課, G_frm不定期収支.Sht不定期収支, G_frm減価償却.Sht減価償却})
                   For Each s In shts
                       s.P_SheetView.ClearRange(0, 0, s.P_SheetView.RowCount, s.P_SheetView.ColumnCount, True)
                   Next
                   UI.Main.tsmi計画概要.PerformClick()
               End Sub)
        UI.Run(Sub()
                   G_frm計画概要.txtEx計算年.Text = 計算年
                   If 短期金利0 Then
                       入力(G_frm計画概要.FpSpd係数, 0, 1, "0")
                       入力(G_frm計画概要.FpSpd係数, 1, 1, "0")
                   End If
               End Sub)
    End Sub

    Private Shared Sub 全計算()
        UI.Run(Sub() UI.Main.tsmi全計算.PerformClick())
    End Sub

    ''' <summary>計算値 of a layout row in a year (0 = 工期中), read on the UI thread.</summary>
    Private Shared Function 値(key As String, 年 As Integer) As Double
        Dim v As Double
        UI.Run(Sub() v = GLB.計算値(G_項目名2行番号(key), 1 + 年))
        Return v
    End Function

    Private Shared Function 年値(key As String, ParamArray 年() As Integer) As Double()
        Return 年.Select(Function(y) Math.Round(値(key, y), 3)).ToArray()
    End Function

    ' ---- jobs ----

    <Fact>
    Public Sub 全計算はサンプルの全行を年度列付きで結果表に出す()
        UI.Reset()
        Dim m = UI.Main
        新規作成("計算テスト")
        全計算()
        UI.Run(Sub()
                   Dim s = m.FpSpdMain.Sheets(0)
                   Assert.Equal(30, GLB.計算年)
                   Assert.Equal(GLB.項目MaxIdx + 1, s.RowCount)
                   Assert.Equal(32, s.ColumnCount)
                   For r = 0 To GLB.項目MaxIdx
                       Assert.Equal(G_Spd行書式(r).項目名, s.GetText(r, 0))
                   Next
                   For Each key In {"営業収入-4", "減価償却-3", "長期支払利息-0", "建設協力金残", "敷金残", "債務残合計"}
                       Assert.True(G_項目名2行番号.ContainsKey(key), key)
                   Next
                   Dim 見出し = G_項目名2行番号("資金計画書")
                   Assert.Equal({"工期中", "1年度", "30年度"}, {s.GetText(見出し, 1), s.GetText(見出し, 2), s.GetText(見出し, 31)})
                   Assert.Equal("678,600", s.GetText(G_項目名2行番号("投資合計"), 1))
                   Assert.Equal("30,780", s.GetText(G_項目名2行番号("営業収入-0"), 2))
                   Assert.Equal("9,484", s.GetText(G_項目名2行番号("長期支払利息-0"), 2))
                   Assert.Equal("4.26", s.GetText(G_項目名2行番号("グロス投資利回率"), 2))
                   Assert.Equal("", s.GetText(G_項目名2行番号("グロス投資利回率"), 1))
                   Assert.Contains("計算が終了", m.StStatusLbl.Text)
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    ''' <summary>
    ''' Rent 600, expenses 100, depreciation 100 (定額 10 years of 1,000) and a loan of 1,000 at 10 % repaid in
    ''' two equal parts; 個人, short-term rates 0.1 % and 2.5 %. Year 1: 経常利益 400 − 100 = 300, tax 5 % + 10 %
    ''' = 45, cash 100 + 255 = 355 against a repayment of 500, so 145 is borrowed short-term; year 2 borrows
    ''' 105.58 more at 2.5 % interest on 145; year 3 repays the 250.58.
    ''' </summary>
    <Fact>
    Public Sub 全計算は手計算した小さな計画と同じ値を出す()
        UI.Reset()
        Dim m = UI.Main
        空の計画("3", False)
        画面入力(Sub()
                 m.tsmi事業費.PerformClick()
                 G_frm事業費.TabControl1.SelectedTab = G_frm事業費.TabPage施設建設
             End Sub, G_frm事業費.FpSpd施設建設, G_frm事業費.Sht事業費(1), 0, "項目名", "建築工事", "処理区分", "直", "金額", "1000")
        事業資金入力(G_frm事業資金.TabPage長期借入金, G_frm事業資金.FpSpd長期借入金, G_frm事業資金.Sht長期借入金, 0, "項目名", "借入", "処理区分", "自動",
                 "金額", "1000", "年利", "10", "導入年", "0", "元金据置", "0", "利子据置", "0", "返済期間", "2", "返済方法", "元金均等")
        営業収入入力(0, "項目名", "家賃", "処理区分", "自動", "消費税", "無", "金額", "600", "導入年", "1", "更新年", "1", "上昇率", "0", "1年度", "100")
        営業支出入力(0, "項目名", "管理費", "処理区分", "自動", "消費税", "無", "金額", "100", "導入年", "1", "更新年", "1", "上昇率", "0", "1年度", "100")
        画面入力(Sub() m.tsmi減価償却.PerformClick(), G_frm減価償却.FpSpd減価償却, G_frm減価償却.Sht減価償却, 0,
             "項目名", "建物", "処理区分", "自動", "金額", "1000", "導入年", "1", "償却年数", "10", "償却方法", "定額法")
        全計算()

        Assert.Equal({1000.0, 0, 0, 0}, 年値("投資合計", 0, 1, 2, 3))
        Assert.Equal({0.0, 500, 500, 500}, 年値("償却前利益", 0, 1, 2, 3))
        Assert.Equal({0.0, 100, 50, 0}, 年値("長期支払利息-0", 0, 1, 2, 3))
        Assert.Equal({0.0, 0, 3.625, 6.265}, 年値("短期支払利息", 0, 1, 2, 3))
        Assert.Equal({0.0, 300, 346.375, 393.735}, 年値("経常利益", 0, 1, 2, 3))
        Assert.Equal({0.0, 45, 51.956, 59.06}, 年値("法人税等", 0, 1, 2, 3))
        Assert.Equal({0.0, 355, 394.419, 434.675}, 年値("当期キャッシュ", 0, 1, 2, 3))
        Assert.Equal({1000.0, 500, 500, 0}, 年値("所要資金合計", 0, 1, 2, 3))
        Assert.Equal({1000.0, 355, 394.419, 434.675}, 年値("調達資金合計", 0, 1, 2, 3))
        Assert.Equal({0.0, 145, 105.581, 0}, 年値("短期資金借入", 0, 1, 2, 3))
        Assert.Equal({0.0, 0, 0, 250.581}, 年値("短期資金返済", 0, 1, 2, 3))
        Assert.Equal({0.0, 0, 0, 184.094}, 年値("剰余金累計", 0, 1, 2, 3))
        Assert.Equal({1000.0, 645, 250.581, 0}, 年値("債務残合計", 0, 1, 2, 3))
        UI.Run(Sub() Assert.Equal("300", m.FpSpdMain.Sheets(0).GetText(G_項目名2行番号("経常利益"), 2)))
        Assert.Empty(UI.Unexpected)
    End Sub

    ''' <summary>An expense row, a 租税公課 row and an irregular expense row made 半自動 (and a 租税公課 row 空白行);
    ''' the user types 500, 7 and 40 into year 1.</summary>
    <Fact>
    Public Sub 再計算は半自動行に打ち込んだ値を合計に含める()
        UI.Reset()
        Dim m = UI.Main
        新規作成("計算テスト")
        営業支出入力(2, "処理区分", "半自動")
        画面入力(Sub() m.tsmi租税公課.PerformClick(), G_frm租税公課.FpSpd租税公課, G_frm租税公課.Sht租税公課, 1, "処理区分", "半自動")
        画面入力(Sub() m.tsmi租税公課.PerformClick(), G_frm租税公課.FpSpd租税公課, G_frm租税公課.Sht租税公課, 2, "処理区分", "空白行")
        UI.Run(Sub() m.tsmi不定期収支.PerformClick())
        UI.Run(Sub() 入力(G_frm不定期収支.FpSpd不定期収支, 1, G_frm不定期収支.Sht列名2IDX("処理区分"), "半自動"))
        全計算()
        Dim 合計 = 値("営業支出合計", 1)
        Dim 行 As Integer
        UI.Run(Sub()
                   行 = G_項目名2行番号("営業支出-2")
                   Assert.Equal("半自動", G_Spd行書式(行).処理区分)
                   Assert.Equal("半自動", G_Spd行書式(G_項目名2行番号("租税公課-1")).処理区分)
                   入力(m.FpSpdMain, 行, 2, "500")
                   入力(m.FpSpdMain, G_項目名2行番号("租税公課-1"), 2, "7")
                   入力(m.FpSpdMain, G_項目名2行番号("不定期_営業支出-1"), 2, "40")
                   ' Ctrl+Z in a cell being edited is the editor's undo, not 全計算 (which would empty the typed cells)
                   Dim g As DataGridView = m.FpSpdMain.Controls.OfType(Of DataGridView)().First()
                   g.CurrentCell = g(2, 行)
                   g.BeginEdit(True)
                   Dim msg = Message.Create(g.EditingControl.Handle, &H100, New IntPtr(Keys.Z), IntPtr.Zero)
                   GetType(Control).GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g.EditingControl, {msg, Keys.Control Or Keys.Z})
                   g.EndEdit()
                   Assert.Equal("40", m.FpSpdMain.Sheets(0).GetText(G_項目名2行番号("不定期_営業支出-1"), 2))
                   m.tsmi再計算.PerformClick()
               End Sub)
        Assert.Equal(合計 + 547, 値("営業支出合計", 1), 6)
        UI.Run(Sub() Assert.Equal("500", m.FpSpdMain.Sheets(0).GetText(行, 2)))
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub クリアは結果表を空にし結果の出力を止める()
        UI.Reset()
        Dim m = UI.Main
        新規作成("計算テスト")
        全計算()
        UI.Run(Sub()
                   ' Ctrl+C in the plan's name box copies and leaves the results
                   Dim msg = Message.Create(m.txt事業名.Handle, &H100, New IntPtr(Keys.C), IntPtr.Zero)
                   GetType(Control).GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(m.txt事業名, {msg, Keys.Control Or Keys.C})
                   Assert.NotEqual("", m.FpSpdMain.Sheets(0).GetText(0, 0))
               End Sub)
        UI.Run(Sub() m.tsmiクリア.PerformClick())
        UI.Run(Sub()
                   Dim s = m.FpSpdMain.Sheets(0)
                   For r = 0 To s.RowCount - 1
                       For c = 0 To s.ColumnCount - 1
                           Assert.Equal("", s.GetText(r, c))
                       Next
                   Next
                   m.tsmi印刷.PerformClick()
                   Assert.Contains("最初に物件の収支計算をしてください", m.StStatusLbl.Text)
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub 全計算は誤った入力行を名指しして何も計算しない()
        UI.Reset()
        Dim m = UI.Main
        新規作成("計算テスト")
        営業収入入力(2, "1年度", "150")
        ' a 還付消費税 row with an amount in year 1 and one in year 3 fails too
        画面入力(Sub() m.tsmi不定期収支.PerformClick(), G_frm不定期収支.FpSpd不定期収支, G_frm不定期収支.Sht不定期収支, 10,
                 "項目名", "還付", "収支区分", "還付消費税", "処理区分", "自動", "消費税", "無")
        UI.Run(Sub()
                   Dim 年1 = G_frm不定期収支.Sht列名2IDX("消費税") + 2
                   入力(G_frm不定期収支.FpSpd不定期収支, 10, 年1, "100")
                   入力(G_frm不定期収支.FpSpd不定期収支, 10, 年1 + 2, "50")
               End Sub)
        Dim seen As New List(Of String)
        UI.AnswerMessage("OK", seen)
        全計算()
        Assert.Single(seen)
        Assert.Contains("営業収入", seen(0))
        Assert.Contains("3行 [稼働率]", seen(0))
        Assert.Contains("不定期収支　11 行目のデータに誤りがあります。", seen(0))
        Assert.Contains("還付消費税は事業年1年目のみ適用されます", seen(0))
        UI.Run(Sub()
                   Assert.Contains("3行 [稼働率]", m.StStatusLbl.Text)
                   Assert.Equal("", m.FpSpdMain.Sheets(0).GetText(0, 0))
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    ' ---- rules ----

    ''' <summary>
    ''' Loan A: 元金均等 over 3 years with one year of 元金据置 (interest only). Loan B: 元利均等 over 4 years with
    ''' one year of 利子据置 (nothing paid), then 3 equal payments of 402.11 at 10 %, until the rate changes to
    ''' 20 % in year 3, where the payment is worked out again over the 2 years left.
    ''' </summary>
    <Fact>
    Public Sub 長期借入金は据置と返済方法と金利変更に従って返す()
        UI.Reset()
        空の計画("5")
        Dim tab = G_frm事業資金.TabPage長期借入金, spd = G_frm事業資金.FpSpd長期借入金, sht = G_frm事業資金.Sht長期借入金
        事業資金入力(tab, spd, sht, 0, "項目名", "A", "処理区分", "自動", "金額", "1000", "年利", "10", "導入年", "0",
                 "元金据置", "1", "利子据置", "0", "返済期間", "3", "返済方法", "元金均等")
        事業資金入力(tab, spd, sht, 1, "項目名", "B", "処理区分", "自動", "金額", "1000", "年利", "10", "導入年", "0",
                 "元金据置", "0", "利子据置", "1", "返済期間", "4", "返済方法", "元利均等", "変更年", "3", "変更金利", "20")
        全計算()
        Assert.Equal({1000.0, 0, 0, 0, 0}, 年値("長期借入金-0", 0, 1, 2, 3, 4))
        Assert.Equal({0.0, 100, 100, 50, 0}, 年値("長期支払利息-0", 0, 1, 2, 3, 4))
        Assert.Equal({0.0, 0, 500, 500, 0}, 年値("長期借入金返済-0", 0, 1, 2, 3, 4))
        Assert.Equal({1000.0, 1000, 500, 0, 0}, 年値("長期借入金残-0", 0, 1, 2, 3, 4))
        Assert.Equal({0.0, 0, 100, 139.577, 76.133}, 年値("長期支払利息-1", 0, 1, 2, 3, 4))
        Assert.Equal({0.0, 0, 302.115, 317.221, 380.665}, 年値("長期借入金返済-1", 0, 1, 2, 3, 4))
        Assert.Equal({1000.0, 1000, 697.885, 380.665, 0}, 年値("長期借入金残-1", 0, 1, 2, 3, 4))
        Assert.Empty(UI.Unexpected)
    End Sub

    ''' <summary>
    ''' Rent 100 a year and a one-off expense of 1,000 in year 1: a loss of 900, set off against the profits of
    ''' the following years for 3 years (個人) or 10 years (法人).
    ''' </summary>
    <Fact>
    Public Sub 欠損金は繰越期間の間だけ課税対象額から差し引く()
        UI.Reset()
        Dim m = UI.Main
        空の計画("5")
        営業収入入力(0, "項目名", "家賃", "処理区分", "自動", "消費税", "無", "金額", "100", "導入年", "1", "更新年", "1", "上昇率", "0", "1年度", "100")
        UI.Run(Sub() m.tsmi不定期収支.PerformClick())
        UI.Run(Sub()
                   Dim idx = G_frm不定期収支.Sht列名2IDX
                   Dim spd = G_frm不定期収支.FpSpd不定期収支
                   入力(spd, 0, idx("項目名"), "修繕")
                   入力(spd, 0, idx("収支区分"), "不定期_営業支出")
                   入力(spd, 0, idx("処理区分"), "自動")
                   入力(spd, 0, idx("消費税"), "無")
                   入力(spd, 0, idx("消費税") + 2, "1000")
               End Sub)
        全計算()
        Assert.Equal({-900.0, 100, 100, 100, 100}, 年値("経常利益", 1, 2, 3, 4, 5))
        Assert.Equal({0.0, 0, 0, 0, 100}, 年値("課税対象額", 1, 2, 3, 4, 5))
        Assert.Equal(15, 値("法人税等", 5), 6)

        UI.Run(Sub()
                   m.tsmi計画概要.PerformClick()
                   G_frm計画概要.opt法人.Checked = True
               End Sub)
        全計算()
        Assert.Equal({0.0, 0, 0, 0, 0}, 年値("課税対象額", 1, 2, 3, 4, 5))
        Assert.Empty(UI.Unexpected)
    End Sub

    ''' <summary>
    ''' 法人 with 事業税計算: year 1 earns 1,000, so 法人税等 = 15 % + 1.6 % = 166 and 当期事業税 = 3.5 % = 35;
    ''' year 2 pays those 35 as 前期事業税 among the expenses and adds them back to the cash.
    ''' </summary>
    <Fact>
    Public Sub 当期事業税は翌年度の前期事業税になる()
        UI.Reset()
        Dim m = UI.Main
        空の計画("3")
        UI.Run(Sub()
                   G_frm計画概要.opt法人.Checked = True
                   G_frm計画概要.chk事業税計算.Checked = True
               End Sub)
        営業収入入力(0, "項目名", "家賃", "処理区分", "自動", "消費税", "無", "金額", "1000", "導入年", "1", "更新年", "1", "上昇率", "0", "1年度", "100")
        全計算()
        Assert.Equal({0.0, 0, 35, 33.775}, 年値("前期事業税", 0, 1, 2, 3))
        Assert.Equal({0.0, 35, 33.775, 33.818}, 年値("当期事業税", 0, 1, 2, 3))
        Assert.Equal({0.0, 166, 160.19, 160.393}, 年値("法人税等", 0, 1, 2, 3))
        Assert.Equal({0.0, 799, 806.035, 805.789}, 年値("当期キャッシュ", 0, 1, 2, 3))
        Assert.Empty(UI.Unexpected)
    End Sub

    ''' <summary>
    ''' Rent 1,000 and expenses 200, both plus 10 % tax: 原則課税 pays (1,100 − 220) × 10/110 = 80, 簡易課税 with
    ''' a deemed purchase rate of 40 % pays 1,100 × 60 % × 10/110 = 60.
    ''' </summary>
    <Fact>
    Public Sub 消費税は原則課税と簡易課税で計算する()
        UI.Reset()
        Dim m = UI.Main
        空の計画("2")
        UI.Run(Sub() G_frm計画概要.chk消費税計算.Checked = True)
        営業収入入力(0, "項目名", "家賃", "処理区分", "自動", "消費税", "有", "金額", "1000", "導入年", "1", "更新年", "1", "上昇率", "0", "1年度", "100")
        営業支出入力(0, "項目名", "管理費", "処理区分", "自動", "消費税", "有", "金額", "200", "導入年", "1", "更新年", "1", "上昇率", "0", "1年度", "100")
        UI.Run(Sub()
                   m.tsmi計画概要.PerformClick()
                   G_frm計画概要.rb原則課税.Checked = True
               End Sub)
        全計算()
        Assert.Equal({1100.0, 220, 80}, {Math.Round(値("営業収入-0", 1), 6), Math.Round(値("営業支出-0", 1), 6), Math.Round(値("消費税", 1), 6)})
        UI.Run(Sub()
                   m.tsmi計画概要.PerformClick()
                   G_frm計画概要.rb簡易課税.Checked = True
               End Sub)
        全計算()
        Assert.Equal(60, 値("消費税", 1), 6)
        Assert.Equal(1100 - 220 - 60, 値("税引後利益", 1) + 値("法人税等", 1), 6)
        Assert.Empty(UI.Unexpected)
    End Sub

    ''' <summary>
    ''' 1,000 over 10 years 定額 (0.100 a year); 1,000 over 5 years 定率 (0.400, 改定償却率 0.500, 保証率 0.108):
    ''' 400, 240, 144, then 86.4 falls below the guarantee of 108, so 216 × 0.5 = 108 in year 4 and the rest
    ''' less the 1 (thousandth) memorandum value in year 5. A row of 0 years, which the input check lets
    ''' through, is left out.
    ''' </summary>
    <Fact>
    Public Sub 減価償却は定額法と定率法で償却する()
        UI.Reset()
        Dim m = UI.Main
        空の計画("6")
        For Each 行 In {New String() {"0", "定額", "10", "定額法"}, New String() {"1", "定率", "5", "定率法"}, New String() {"2", "零年", "0", "定額法"}}
            画面入力(Sub() m.tsmi減価償却.PerformClick(), G_frm減価償却.FpSpd減価償却, G_frm減価償却.Sht減価償却, CInt(行(0)),
                 "項目名", 行(1), "処理区分", "自動", "金額", "1000", "導入年", "1", "償却年数", 行(2), "償却方法", 行(3))
        Next
        全計算()
        Assert.Equal({0.0, 100, 100, 100, 100, 100, 100}, 年値("減価償却-0", 0, 1, 2, 3, 4, 5, 6))
        Assert.Equal({0.0, 400, 240, 144, 108, 107.999, 0}, 年値("減価償却-1", 0, 1, 2, 3, 4, 5, 6))
        Assert.Equal({0.0, 0}, 年値("減価償却-2", 0, 1))
        Assert.Equal(207.999, Math.Round(値("減価償却合計", 5), 3))
        Assert.Empty(UI.Unexpected)
    End Sub

    ''' <summary>
    ''' 1,000 a year from year 1, +10 % every 2 years; occupancy 50 % in year 1, year 2 blank (stays 50 %), 80 %
    ''' from year 3 and 100 % from year 5. The 稼働率 row shows the occupancy.
    ''' </summary>
    <Fact>
    Public Sub 営業収入は年度毎の稼働率と上昇率で計算する()
        UI.Reset()
        空の計画("6")
        営業収入入力(0, "項目名", "家賃", "処理区分", "自動", "消費税", "無", "金額", "1000", "導入年", "1", "更新年", "2", "上昇率", "10",
                  "1年度", "50", "3年度", "80", "変更年", "5", "稼働率", "100")
        全計算()
        Assert.Equal({0.0, 500, 500, 880, 880, 1210, 1210}, 年値("営業収入-0", 0, 1, 2, 3, 4, 5, 6))
        Assert.Equal({50.0, 50, 80, 80, 100, 100}, 年値("稼働率", 1, 2, 3, 4, 5, 6))
        Assert.Empty(UI.Unexpected)
    End Sub

    ''' <summary>
    ''' A 無処理 row of a funding grid is passed over, and a bad row is named. The deposit of 1,000 follows the
    ''' occupancy of 営業収入 row 1 (工期中 60 %, then 50 %, 80 %); the construction money of 600 is returned
    ''' 200 a year after one year's grace.
    ''' </summary>
    <Fact>
    Public Sub 事業資金は検査を通った行から敷金と建設協力金の予定を作る()
        UI.Reset()
        空の計画("4")
        UI.Run(Sub() G_frm計画概要.chk敷金営業収入稼働率連動.Checked = True)
        営業収入入力(0, "項目名", "家賃", "処理区分", "自動", "消費税", "無", "金額", "1000", "導入年", "1", "更新年", "1", "上昇率", "0",
                  "1年度", "50", "2年度", "80")
        Dim tab = G_frm事業資金.TabPage敷金保証金, spd = G_frm事業資金.FpSpd敷金保証金, sht = G_frm事業資金.Sht敷金保証金
        事業資金入力(tab, spd, sht, 0, "項目名", "使わない", "処理区分", "無処理", "金額", "99", "導入年", "0")
        事業資金入力(tab, spd, sht, 1, "項目名", "敷金", "処理区分", "自動", "金額", "1000", "導入年", "0", "連動行", "1", "工事年稼働率", "60")
        事業資金入力(G_frm事業資金.TabPage建設協力金, G_frm事業資金.FpSpd建設協力金, G_frm事業資金.Sht建設協力金, 0, "項目名", "協力金", "処理区分", "自動",
                 "金額", "600", "導入年", "0", "返却金額", "200", "返却据置期間", "1", "返却期間", "3")
        全計算()
        Assert.Equal({600.0, 0, 300, 0, 0}, 年値("敷金", 0, 1, 2, 3, 4))
        Assert.Equal({0.0, 100, 0, 0, 0}, 年値("敷金返済", 0, 1, 2, 3, 4))
        Assert.Equal({600.0, 500, 800, 800, 800}, 年値("敷金残", 0, 1, 2, 3, 4))
        Assert.Equal({0.0, 0, 200, 200, 200}, 年値("建設協力金返済", 0, 1, 2, 3, 4))
        Assert.Equal({600.0, 600, 400, 200, 0}, 年値("建設協力金残", 0, 1, 2, 3, 4))

        Dim seen As New List(Of String)
        事業資金入力(G_frm事業資金.TabPage長期借入金, G_frm事業資金.FpSpd長期借入金, G_frm事業資金.Sht長期借入金, 0, "項目名", "借入", "処理区分", "自動",
                 "金額", "1000", "年利", "2", "導入年", "0", "元金据置", "0", "利子据置", "0", "返済期間", "0", "返済方法", "元金均等")
        UI.AnswerMessage("OK", seen)
        全計算()
        Assert.Single(seen)
        Assert.Contains("長期借入金：1 行目 [返済期間]", seen(0))
        Assert.Empty(UI.Unexpected)
    End Sub
End Class
