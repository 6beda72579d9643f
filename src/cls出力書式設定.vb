' Builds the row layout of the main plan spreadsheet and then fills in, clears or reads its cells.
' 項目名設定 calls 行書式設定 in a fixed order, which appends each row to the global dictionaries G_Spd行書式
' (row number to format) and G_項目名2行番号 (identifier to row number). Along the way, 項目記号作成 gives
' each total row a letter so that later labels can show formulas such as "(A-B)". 罫線設定 and 年度表示
' draw labels, colours and year headers from those dictionaries, while 自動計算部クリア and 半自動値取込 use
' them to zero or load GLB.計算値. That array is sized only at the end of 項目名設定, so that method must
' run before the others. Option Compare Text makes string tests such as = "自動" and Select Case
' ignore case.
Option Compare Text

Imports FarPoint.Win.Spread

Public Class cls出力書式設定

    ''' <summary>
    ''' Used as the last row index whitened in 罫線設定 (rows 0 to 100, so 101 rows) and as the value
    ''' passed to m_SB.Reset.
    ''' </summary>
    Private Const 仮行数 As Integer = 100

    ''' <summary>
    ''' Each value except 無 is mapped to a GLB colour in 罫線設定; 無 leaves the row white.
    ''' </summary>
    Public Enum 色
        無
        灰
        青
        黄
        緑
        桃
    End Enum

    ''' <summary>
    ''' Stored as the upper and lower line of each row format; this class only records them and
    ''' never draws them.
    ''' </summary>
    Public Enum 線種
        中実
        細実
        細点
        無
    End Enum

    Private m_frmMain As frmMain
    Private m_ShtMain As SheetView

    ''' <summary>
    ''' Index of the last row handed out, or -1 before any row exists; 行書式設定 raises it by one per
    ''' row.
    ''' </summary>
    Private m_項目MaxRow As Integer
    ''' <summary>
    ''' Number of letters handed out so far; 0 gives "A".
    ''' </summary>
    Private m_NewNum As Integer
    ''' <summary>
    ''' Maps an identifier to its letter so that later labels can refer to earlier totals; it is
    ''' filled only by 項目記号作成.
    ''' </summary>
    Private m_項目名2記号 As Dictionary(Of String, String)

    ''' <summary>
    ''' Shared builder, used only for the error text in 半自動値取込.
    ''' </summary>
    Dim m_SB As New clsStringBuilder '初期化も必要

    Public Sub New(ByVal prmFrmMain As frmMain)

        m_frmMain = prmFrmMain
        m_ShtMain = prmFrmMain.FpSpdMain.Sheets(0)

    End Sub

    Public Sub 項目名設定()

        Dim S As New clsStringBuilder

        ' Kept at -1 while the layout is rebuilt and set to the real last index only after GLB.計算値
        ' has been resized.
        GLB.項目MaxIdx = -1

        'グローバル変数初期化
        G_項目名2行番号 = New Dictionary(Of String, Integer)
        ' New dictionaries, together with the counters reset below, let a second call rebuild the
        ' layout from row 0 without duplicate-key errors from Add.
        G_Spd行書式 = New Dictionary(Of Integer, cls行書式)

        m_項目名2記号 = New Dictionary(Of String, String)

        'ローカル変数初期化
        m_項目MaxRow = -1
        m_NewNum = 0

        ' The tax row label depends on the client category; any value other than "法人" gets the
        ' income-tax label.
        Dim Act計算書 As String
        If G_検査済データ.P_施主区分 = "法人" Then
            Act計算書 = SP("法人税+住民税")
        Else
            Act計算書 = SP("所得税+住民税")
        End If

        行書式設定(E_項目名.損益計算書.ToString, "収　支　計　画", "空白行", 色.黄, 線種.無, 線種.中実)

        ' Optional rows shift every later row number, so other code must look rows up by
        ' identifier, not by a fixed index.
        If G_検査済データ.P_稼働率表示 Then
            行書式設定(E_項目名.稼働率.ToString, SP("稼働率 ％"), "空白行", 色.灰, 線種.無, 線種.細点)
        End If

        '----------------
        '　営業収入計算部
        '----------------
        テーブル設定(20)                                        '営業収入
        テーブル設定(21)                                        '不定期営業収入

        '営業収入計
        行書式設定(E_項目名.営業収入合計.ToString, 項目記号作成(E_項目名.営業収入合計.ToString) & "　営業収入合計", "自動", 色.灰, 線種.中実, 線種.中実)

        '----------------
        '　営業支出支払部
        '---------------
        テーブル設定(30)   '営業支出
        テーブル設定(31)   '不定期営業支出
        テーブル設定(32)   '租税公課

        ' The 前期事業税 letter exists only when this flag is set, and the 当期キャッシュ label checks the
        ' same flag before reading it, because the Dictionary indexer throws on a missing key.
        If G_検査済データ.P_事業税計算 Then
            '前期事業税(初年度0)
            行書式設定(E_項目名.前期事業税.ToString, 項目記号作成(E_項目名.前期事業税.ToString) & "　前期事業税", "自動", 色.灰, 線種.無, 線種.細点)
        End If

        '営業支出合計
        行書式設定(E_項目名.営業支出合計.ToString, 項目記号作成(E_項目名.営業支出合計.ToString) & "　営業支出合計", "自動", 色.灰, 線種.中実, 線種.中実)
        '償却前利益
        行書式設定(E_項目名.償却前利益.ToString, 項目記号作成(E_項目名.償却前利益.ToString) & "　償却前利益 (" & m_項目名2記号(E_項目名.営業収入合計.ToString) & "-" & m_項目名2記号(E_項目名.営業支出合計.ToString) & ")", "自動", 色.灰, 線種.無, 線種.中実)

        '----------------
        '　減価償却計算部
        '----------------
        テーブル設定(E_項目名.減価償却)  '減価償却

        '減価償却費合計
        行書式設定(E_項目名.減価償却合計.ToString, 項目記号作成(E_項目名.減価償却合計.ToString) & "　減価償却費合計", "自動", 色.灰, 線種.中実, 線種.中実)
        '営業利益
        行書式設定(E_項目名.営業利益.ToString, 項目記号作成(E_項目名.営業利益.ToString) & "　営業利益 (" & m_項目名2記号(E_項目名.償却前利益.ToString) & "-" & m_項目名2記号(E_項目名.減価償却合計.ToString) & ")", "自動", 色.灰, 線種.無, 線種.中実)


        '営業外収支
        行書式設定(E_項目名.短期預金利息.ToString, SP("受取利息"), "自動", 色.無, 線種.無, 線種.細点)
        複数データ処理(G_検査済データ.P_不定期_営業外収入数, G_検査済データ.P_不定期_営業外収入個別表示, E_項目名.不定期_営業外収入)

        '長期借入金利息表示
        複数データ処理(G_検査済データ.P_長期借入金数, G_検査済データ.P_長期借入個別表示, E_項目名.長期支払利息)
        '短期支払利息(ﾌﾟﾛｸﾞﾗﾑ上項目が必要なので表示する)
        行書式設定(E_項目名.短期支払利息.ToString, SP("短期支払利息"), "自動", 色.無, 線種.無, 線種.細点)

        複数データ処理(G_検査済データ.P_不定期_営業外支出数, G_検査済データ.P_不定期_営業外支出個別表示, E_項目名.不定期_営業外支出)

        '営業外収支計
        行書式設定(E_項目名.営業外収支.ToString, 項目記号作成(E_項目名.営業外収支.ToString) & "　営業外損益", "自動", 色.灰, 線種.中実, 線種.中実)

        '経常利益
        行書式設定(E_項目名.経常利益.ToString, 項目記号作成(E_項目名.経常利益.ToString) & "　経常利益 (" & m_項目名2記号(E_項目名.営業利益.ToString) & "+" & m_項目名2記号(E_項目名.営業外収支.ToString) & ")", "自動", 色.灰, 線種.無, 線種.中実)
        ' The cumulative ordinary-profit row is stored under the identifier 当期利益累計.
        If G_検査済データ.P_経常利益累計計算 Then
            '経常利益累計
            行書式設定(E_項目名.当期利益累計.ToString, SP("経常利益累計"), "自動", 色.灰, 線種.無, 線種.中実)
        End If

        複数データ処理(G_検査済データ.P_不定期_その他課税所得数, G_検査済データ.P_その他課税所得個別表示, E_項目名.その他課税所得)

        '課税対象額
        行書式設定(E_項目名.課税対象額.ToString, 項目記号作成(E_項目名.課税対象額.ToString) & "　課税対象額", "自動", 色.灰, 線種.無, 線種.中実)

        '法人税＋住民税
        行書式設定(E_項目名.法人税等.ToString, Act計算書, "自動", 色.灰, 線種.無, 線種.中実)
        '当期事業税
        If G_検査済データ.P_事業税計算 Then
            行書式設定(E_項目名.当期事業税.ToString, SP("当期事業税"), "自動", 色.灰, 線種.無, 線種.中実)
        End If
        '消費税
        If G_検査済データ.P_消費税計算 Then
            行書式設定(E_項目名.消費税.ToString, SP("消費税"), "自動", 色.灰, 線種.無, 線種.中実)
        End If

        '税引後利益(１期目から表示）
        行書式設定(E_項目名.税引後利益.ToString, 項目記号作成(E_項目名.税引後利益.ToString) & "　税引後利益", "自動", 色.灰, 線種.無, 線種.中実)
        '消費税還付合計
        If G_検査済データ.P_還付消費税 > 0 Then
            行書式設定(E_項目名.還付金等.ToString, 項目記号作成(E_項目名.還付金等.ToString) & "　還付消費税", "自動", 色.灰, 線種.無, 線種.細点)
        End If
        '単年度キャッシュ
        S.Append("当期ｷｬｯｼｭ (", True)
        ' Example with 事業税 on and no refund: the letters run A 営業収入合計, B 前期事業税, C 営業支出合計, D 償却前利益,
        ' E 減価償却合計, F 営業利益, G 営業外収支, H 経常利益, I 課税対象額, J 税引後利益, so the label becomes "当期ｷｬｯｼｭ
        ' (B+E+J)" and 当期キャッシュ itself gets K.
        If G_検査済データ.P_事業税計算 Then
            S.AppendFormat("{0}+", m_項目名2記号(E_項目名.前期事業税.ToString))
        End If
        S.AppendFormat("{0}+{1}", m_項目名2記号(E_項目名.減価償却合計.ToString), m_項目名2記号(E_項目名.税引後利益.ToString))
        ' Uses the same condition that created the 還付金等 row, so the letter is always present when
        ' it is read.
        If G_検査済データ.P_還付消費税 > 0 Then
            S.AppendFormat("+{0}", m_項目名2記号(E_項目名.還付金等.ToString))
        End If
        S.Append(")", False)
        行書式設定(E_項目名.当期キャッシュ.ToString, 項目記号作成(E_項目名.当期キャッシュ.ToString) & "　" & S.ToString, "自動", 色.灰, 線種.無, 線種.中実)
        '累計キャッシュ
        行書式設定(E_項目名.当期キャッシュ累計.ToString, SP("キャッシュ累計"), "自動", 色.灰, 線種.無, 線種.中実)

        行書式設定(E_項目名.グロス投資利回率.ToString, SP("投資利回率 "), "自動", 色.灰, 線種.無, 線種.中実)
        '----------------
        '　資金計画
        '----------------

        行書式設定(E_項目名.資金計画書.ToString, "資　金　計　画", "空白行", 色.黄, 線種.中実, 線種.中実)

        ' The four investment row labels are taken from column 1, rows 0 to 3, of the first sheet
        ' of the 事業費 form's item grid; each row appears only when its amount is positive.
        Dim ShtFpJigyohiName As SheetView = G_frm事業費.FpSpd項目名.Sheets(0)

        If G_検査済データ.P_土地取得費等 > 0 Then
            行書式設定(E_項目名.土地取得費等.ToString, SP(ShtFpJigyohiName.Cells(0, 1).Text), "自動", 色.無, 線種.無, 線種.細点)
        End If

        If G_検査済データ.P_直接工事費 > 0 Then
            行書式設定(E_項目名.建築工事費等.ToString, SP(ShtFpJigyohiName.Cells(1, 1).Text), "自動", 色.無, 線種.無, 線種.細点)
        End If

        If G_検査済データ.P_間接工事費 > 0 Then
            行書式設定(E_項目名.開業費等.ToString, SP(ShtFpJigyohiName.Cells(2, 1).Text), "自動", 色.無, 線種.無, 線種.細点)
        End If

        If G_検査済データ.P_その他 > 0 Then
            行書式設定(E_項目名.その他.ToString, SP(ShtFpJigyohiName.Cells(3, 1).Text), "自動", 色.無, 線種.無, 線種.細点)
        End If

        '事業費合計
        行書式設定(E_項目名.投資合計.ToString, 項目記号作成(E_項目名.投資合計.ToString) & "　事業費合計", "自動", 色.灰, 線種.中実, 線種.中実)
        If G_検査済データ.P_建設協力金数 > 0 Then
            行書式設定(E_項目名.建設協力金返済.ToString, SP("建設協力金返済"), "自動", 色.無, 線種.無, 線種.細点)
        End If
        '敷金保証金返済
        複数データ処理(G_検査済データ.P_敷金数, G_検査済データ.P_敷金個別表示, E_項目名.敷金返済)

        複数データ処理(G_検査済データ.P_長期借入金数, G_検査済データ.P_長期借入個別表示, E_項目名.長期借入金返済)

        If bln土地購入借入 Then
            行書式設定(E_項目名.土地分借入利息.ToString, SP("土地分借入利息"), "自動", 色.無, 線種.無, 線種.細点)
        End If

        複数データ処理(G_検査済データ.P_不定期_手持資金数, G_検査済データ.P_手元資金個別表示, E_項目名.手元資金)

        ' When any 手元資金 record exists, the subtotal label also names retained funds; otherwise it
        ' names repayments only.
        If 0 < G_検査済データ.P_不定期_手持資金数 Then
            行書式設定(E_項目名.返済留保金計.ToString, 項目記号作成(E_項目名.返済留保金計.ToString) & "　返済・留保金 計", "自動", 色.灰, 線種.中実, 線種.中実)
        Else
            行書式設定(E_項目名.返済留保金計.ToString, 項目記号作成(E_項目名.返済留保金計.ToString) & "　返済金合計", "自動", 色.灰, 線種.中実, 線種.中実)
        End If

        '所要資金合計
        行書式設定(E_項目名.所要資金合計.ToString, 項目記号作成(E_項目名.所要資金合計.ToString) & "　所要資金合計 (" & m_項目名2記号(E_項目名.投資合計.ToString) & "+" & m_項目名2記号(E_項目名.返済留保金計.ToString) & ")", "自動", 色.灰, 線種.中実, 線種.中実)

        行書式設定(E_項目名.当期キャッシュ2.ToString, SP("当期ｷｬｯｼｭ ") & "(" & m_項目名2記号(E_項目名.当期キャッシュ.ToString) & ")", "自動", 色.灰, 線種.無, 線種.中実)
        If G_検査済データ.P_自己資金数 > 0 Then
            行書式設定(E_項目名.自己資金.ToString, SP("自己資金"), "自動", 色.無, 線種.無, 線種.細点)
        End If

        If G_検査済データ.P_建設協力金数 > 0 Then
            行書式設定(E_項目名.建設協力金.ToString, SP("建設協力金"), "自動", 色.無, 線種.無, 線種.細点)
        End If

        複数データ処理(G_検査済データ.P_敷金数, G_検査済データ.P_敷金個別表示, E_項目名.敷金)
        複数データ処理(G_検査済データ.P_長期借入金数, G_検査済データ.P_長期借入個別表示, E_項目名.長期借入金)

        '調達資金合計
        行書式設定(E_項目名.調達資金合計.ToString, 項目記号作成(E_項目名.調達資金合計.ToString) & "　調達資金合計", "自動", 色.灰, 線種.中実, 線種.中実)
        行書式設定(E_項目名.差引剰余金.ToString, SP("当期剰余金 (" & m_項目名2記号(E_項目名.調達資金合計.ToString) & "-" & m_項目名2記号(E_項目名.所要資金合計.ToString) & ")"), "自動", 色.灰, 線種.無, 線種.中実)

        If G_検査済データ.P_剰余金累計計算 Then
            行書式設定(E_項目名.剰余金累計.ToString, SP("剰余金累計"), "自動", 色.灰, 線種.無, 線種.中実)
        End If

        行書式設定(E_項目名.短期資金借入.ToString, SP("短期運転資金借入"), "自動", 色.灰, 線種.無, 線種.細点)
        行書式設定(E_項目名.短期資金返済.ToString, SP("短期運転資金返済"), "自動", 色.灰, 線種.無, 線種.中実)
        行書式設定(E_項目名.短期資金残.ToString, SP("短期借入金残高"), "自動", 色.無, 線種.無, 線種.細点)

        複数データ処理(G_検査済データ.P_長期借入金数, G_検査済データ.P_長期借入個別表示, E_項目名.長期借入金残)

        If G_検査済データ.P_建設協力金数 > 0 Then
            行書式設定(E_項目名.建設協力金残.ToString, SP("建設協力金残高"), "自動", 色.無, 線種.無, 線種.細点)
        End If

        複数データ処理(G_検査済データ.P_敷金数, G_検査済データ.P_敷金個別表示, E_項目名.敷金残)

        行書式設定(E_項目名.債務残合計.ToString, SP("債務残合計"), "自動", 色.灰, 線種.中実, 線種.中実)

        ' Rewrites the yield row's label after the fact, because the 投資合計 letter is created only
        ' after that row was added. With the letters traced at the 当期キャッシュ label, 投資合計 is L and
        ' the label reads "(D/L)％".
        G_Spd行書式(G_項目名2行番号(E_項目名.グロス投資利回率.ToString)).項目名 = String.Format("{0}({1}/{2})％", SP("投資利回率 "), m_項目名2記号(E_項目名.償却前利益.ToString), m_項目名2記号(E_項目名.投資合計.ToString))

        '計算部初期化
        ReDim GLB.計算値(m_項目MaxRow, G_検査済データ.P_計算年数 + 2)  '投資利回り対応
        ' The ReDim just above gives GLB.計算値 rows 0 to m_項目MaxRow and columns 0 to 計算年数+2, one
        ' more column than the sheet's year columns, for the investment yield.
        GLB.項目MaxIdx = m_項目MaxRow

    End Sub

    ''' <summary>
    ''' With zero records no row is added. With individual display, テーブル設定 adds one row per record.
    ''' Otherwise a single summary row is added under the bare enum name, labelled by 一括項目表示名称取得.
    ''' </summary>
    Private Sub 複数データ処理(ByVal prmレコード数 As Integer, ByVal prm個別表示 As Boolean, ByVal prm帳票表示項目名 As Integer)

        If 0 < prmレコード数 AndAlso prm個別表示 Then
            テーブル設定(prm帳票表示項目名)
        ElseIf 0 < prmレコード数 Then
            行書式設定(System.Enum.GetName(GetType(E_項目名), prm帳票表示項目名), 一括項目表示名称取得(prm帳票表示項目名), "自動", 色.無, 線種.無, 線種.細点)
        End If

    End Sub

    ''' <summary>
    ''' Casts the integer to E_項目名 and passes the matching DataTable rows to テーブル項目設定. Irregular
    ''' items share tbl不定期収支, filtered by the category code from GetCd. The three loan variants and
    ''' 長期支払利息 all read tbl長期借入金, and values with no Case add nothing.
    ''' </summary>
    Public Sub テーブル設定(ByVal prm項目名 As Integer)
        Select Case CType(prm項目名, E_項目名)
            Case E_項目名.営業収入
                テーブル項目設定(prm項目名, G_検査済データ.検査DS.tbl営業収入.Select)     '営業収入
            Case E_項目名.営業支出
                テーブル項目設定(prm項目名, G_検査済データ.検査DS.tbl営業支出.Select)     '営業支出
            Case E_項目名.租税公課
                テーブル項目設定(prm項目名, G_検査済データ.検査DS.tbl税金.Select)        '租税公課
            Case E_項目名.減価償却
                テーブル項目設定(prm項目名, G_検査済データ.検査DS.tbl減価償却.Select)    '減価償却
            Case E_項目名.不定期_営業収入
                テーブル項目設定(prm項目名, G_検査済データ.検査DS.tbl不定期収支.Select("不定期収支区分=" & GetCd(PF.不定期収支区分, "不定期_営業収入")))
            Case E_項目名.不定期_営業支出
                テーブル項目設定(prm項目名, G_検査済データ.検査DS.tbl不定期収支.Select("不定期収支区分=" & GetCd(PF.不定期収支区分, "不定期_営業支出")))
            Case E_項目名.不定期_営業外収入
                テーブル項目設定(prm項目名, G_検査済データ.検査DS.tbl不定期収支.Select("不定期収支区分=" & GetCd(PF.不定期収支区分, "不定期_営業外収入")))
            Case E_項目名.不定期_営業外支出
                テーブル項目設定(prm項目名, G_検査済データ.検査DS.tbl不定期収支.Select("不定期収支区分=" & GetCd(PF.不定期収支区分, "不定期_営業外支出")))
            Case E_項目名.その他課税所得
                テーブル項目設定(prm項目名, G_検査済データ.検査DS.tbl不定期収支.Select("不定期収支区分=" & GetCd(PF.不定期収支区分, "その他課税所得")))
            Case E_項目名.手元資金
                テーブル項目設定(prm項目名, G_検査済データ.検査DS.tbl不定期収支.Select("不定期収支区分=" & GetCd(PF.不定期収支区分, "手元資金")))
            Case E_項目名.自己資金
                テーブル項目設定(prm項目名, G_検査済データ.検査DS.tbl自己資金.Select)    '自己資金
            Case E_項目名.敷金, E_項目名.敷金返済, E_項目名.敷金残
                テーブル項目設定(prm項目名, G_検査済データ.検査DS.tbl敷金保証金.Select)
            Case E_項目名.長期借入金, E_項目名.長期借入金返済, E_項目名.長期借入金残
                テーブル項目設定(prm項目名, G_検査済データ.検査DS.tbl長期借入金.Select)
            Case E_項目名.長期支払利息
                テーブル項目設定(prm項目名, G_検査済データ.検査DS.tbl長期借入金.Select)
        End Select
    End Sub

    ''' <summary>
    ''' Adds one row per DataRow with the identifier "&lt;enum name&gt;-&lt;Cnt&gt;", so records
    ''' become distinct rows such as 長期借入金返済-0. An empty array adds nothing. Colour follows the
    ''' record's processing category, so 半自動 records turn green. An exception is only written to
    ''' Trace; rows added before it remain and later records are skipped.
    ''' </summary>
    Public Sub テーブル項目設定(ByVal prm項目名 As Integer, ByVal prmDrs() As DataRow)

        If prmDrs.Length = 0 Then Exit Sub

        ' PP(Cnt) runs after each record, and Cnt's value then forms the identifier suffix of the
        ' next row.
        Dim Cnt As String = CStr(0) 'インクリメントのため値を設定している
        Try
            For Each R As DataRow In prmDrs
                ' The numeric 処理区分 column is turned into its name, such as "自動" or "半自動". Later
                ' clearing and importing act on that name.
                Dim 処理区分 As String = GetName(PF.営業費処理区分, CInt(R("処理区分")))
                Dim NameColor As 色 = 色取得(処理区分)
                Dim ItemName As String = SP(R("名称"))
                Dim Syohizei As Integer = 0

                Dim T As E_項目名 = prm項目名
                Select Case T
                    Case E_項目名.長期支払利息
                        ItemName = ItemName & " 支払利息"
                    Case E_項目名.営業収入, E_項目名.営業支出
                        Syohizei = DB2Int(R("消費税処理区分"))
                    ' For irregular records the consumption-tax class is kept only for category
                    ' codes 0 and 1; any other code keeps 0.
                    Case E_項目名.不定期_営業収入, E_項目名.不定期_営業支出
                        If DB2Int(R("不定期収支区分")) = 0 OrElse DB2Int(R("不定期収支区分")) = 1 Then  '0,1は営業収支
                            Syohizei = DB2Int(R("消費税処理区分"))
                        End If
                    Case E_項目名.敷金返済, E_項目名.長期借入金返済, E_項目名.建設協力金返済
                        ItemName = ItemName & "返済"
                    Case E_項目名.敷金残, E_項目名.長期借入金残, E_項目名.建設協力金残
                        ItemName = ItemName & "残高"
                    Case Else
                End Select

                行書式設定(String.Format("{0}-{1}", System.Enum.GetName(GetType(E_項目名), prm項目名), Cnt), ItemName, 処理区分, NameColor, 線種.無, 線種.細点, Syohizei)

                PP(Cnt)
            Next
        Catch ex As Exception
            Trace.WriteLine(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' "半自動" maps to green and "空白行" to pink; "自動" and any other text get no colour.
    ''' </summary>
    Private Function 色取得(ByVal 処理区分 As String) As 色
        Select Case 処理区分
            Case "自動"
                Return 色.無
            Case "半自動"
                Return 色.緑
            Case "空白行"
                Return 色.桃
            Case Else
                Return 色.無
        End Select

    End Function

    ''' <summary>
    ''' Takes the next row number and registers the format under both that number and the
    ''' identifier. Identifiers must be unique within one build; a repeat makes the second Add throw
    ''' ArgumentException, which is logged and rethrown, after m_項目MaxRow has already advanced and
    ''' G_Spd行書式 already holds the row.
    ''' </summary>
    Public Sub 行書式設定(ByVal prm項目識別子 As String, ByVal prm項目名 As String, ByVal prm処理区分 As String, ByVal prm色 As 色, ByVal prm上線種 As 線種, ByVal prm下線種 As 線種, Optional ByVal prm消費税処理区分 As Integer = 0)
        Try
            m_項目MaxRow += 1
            Dim Row書式 As New cls行書式

            With Row書式
                .項目識別子 = prm項目識別子
                .項目名 = prm項目名
                .行番号 = m_項目MaxRow
                .処理区分 = prm処理区分
                .消費税処理区分 = prm消費税処理区分
                .色 = prm色
                .上線種 = prm上線種
                .下線種 = prm下線種
            End With

            G_Spd行書式.Add(m_項目MaxRow, Row書式)
            G_項目名2行番号.Add(prm項目識別子, m_項目MaxRow)

        Catch ex As Exception
            Trace.WriteLine(ex.Message)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Label for summary rows: the text typed on the 計画概要 form when it is not empty, otherwise a
    ''' fixed default. Loan and deposit variants add 返済, 残高 or 支払利息 to the same base text. An
    ''' unlisted item falls back to its number as text, and the result is indented by SP.
    ''' </summary>
    Private Function 一括項目表示名称取得(ByVal prm項目名 As Integer) As String
        Dim FliterName As String = ""

        Select Case prm項目名
            Case E_項目名.不定期_営業収入
                If G_frm計画概要.txt不定期_営業収入.Text <> "" Then
                    FliterName = G_frm計画概要.txt不定期_営業収入.Text
                Else
                    FliterName = "その他営業収入"
                End If
            Case E_項目名.不定期_営業支出
                If G_frm計画概要.txt不定期_営業支出.Text <> "" Then
                    FliterName = G_frm計画概要.txt不定期_営業支出.Text
                Else
                    FliterName = "その他営業支出"
                End If
            Case E_項目名.不定期_営業外収入
                If G_frm計画概要.txt不定期_営業外収入.Text <> "" Then
                    FliterName = G_frm計画概要.txt不定期_営業外収入.Text
                Else
                    FliterName = "その他営業外収入"
                End If
            Case E_項目名.不定期_営業外支出
                If G_frm計画概要.txt不定期_営業外支出.Text <> "" Then
                    FliterName = G_frm計画概要.txt不定期_営業外支出.Text
                Else
                    FliterName = "その他営業外支出"
                End If
            Case E_項目名.その他課税所得
                If G_frm計画概要.txtその他課税所得.Text <> "" Then
                    FliterName = G_frm計画概要.txtその他課税所得.Text
                Else
                    FliterName = "その他課税所得"
                End If
            Case E_項目名.手元資金
                If G_frm計画概要.txt手元資金.Text <> "" Then
                    FliterName = G_frm計画概要.txt手元資金.Text
                Else
                    FliterName = "手元資金"
                End If

            Case E_項目名.長期借入金
                If G_frm計画概要.txt長期借入金.Text <> "" Then
                    FliterName = G_frm計画概要.txt長期借入金.Text
                Else
                    FliterName = "長期借入金"
                End If
            Case E_項目名.長期借入金返済
                If G_frm計画概要.txt長期借入金.Text <> "" Then
                    FliterName = G_frm計画概要.txt長期借入金.Text & "返済"
                Else
                    FliterName = "長期借入金返済"
                End If
            Case E_項目名.長期借入金残
                If G_frm計画概要.txt長期借入金.Text <> "" Then
                    FliterName = G_frm計画概要.txt長期借入金.Text & "残高"
                Else
                    FliterName = "長期借入金残高"
                End If
            Case E_項目名.長期支払利息
                If G_frm計画概要.txt長期借入金.Text <> "" Then
                    FliterName = G_frm計画概要.txt長期借入金.Text & "支払利息"
                Else
                    FliterName = "長期借入金支払利息"
                End If
            Case E_項目名.敷金
                If G_frm計画概要.txt敷金保証金.Text <> "" Then
                    FliterName = G_frm計画概要.txt敷金保証金.Text
                Else
                    FliterName = "敷金・保証金"
                End If
            Case E_項目名.敷金返済
                If G_frm計画概要.txt敷金保証金.Text <> "" Then
                    FliterName = G_frm計画概要.txt敷金保証金.Text & "返済"
                Else
                    FliterName = "敷金・保証金返済"
                End If
            Case E_項目名.敷金残
                If G_frm計画概要.txt敷金保証金.Text <> "" Then
                    FliterName = G_frm計画概要.txt敷金保証金.Text & "残高"
                Else
                    FliterName = "敷金・保証金残高"
                End If
            Case Else
                FliterName = CStr(prm項目名)
        End Select

        Return SP(FliterName)

    End Function

    Private Function SP(ByVal prm項目 As String) As String
        ' Two full-width spaces indent detail rows under the unindented section headers such as
        ' 収支計画.
        Return String.Format("　　{0}", prm項目)

    End Function

    ''' <summary>
    ''' Letters follow call order: the first call returns "A" (Chr(65)), the second "B". An
    ''' identifier can get a letter only once, since Add throws on a repeat, and a 27th call would
    ''' return Chr(91), which is not a letter.
    ''' </summary>
    Public Function 項目記号作成(ByVal prm項目識別子 As String) As String
        Dim RetName As String = Chr(65 + m_NewNum)
        m_項目名2記号.Add(prm項目識別子, RetName)
        m_NewNum += 1
        Return RetName
    End Function

    ''' <summary>
    ''' Writes each row's label into column 0, then resets rows 0 to 仮行数 to white across every used
    ''' column before colouring each layout row by its 色. The white pass clears colours left over
    ''' from an earlier, longer layout.
    ''' </summary>
    Public Sub 罫線設定()

        '罫線設定

        With m_ShtMain
            For Cnt As Integer = 0 To m_項目MaxRow
                If Not G_Spd行書式(Cnt) Is Nothing Then
                    '項目名設定
                    .Cells(Cnt, 0).Text = G_Spd行書式(Cnt).項目名

                End If

            Next

            '色設定
            Dim StartColNo As Integer = 0
            ' Column 0 holds labels, column 1 the construction period and columns 2 onward the
            ' years; with 計算年数 = 10 this is columns 0 to 11.
            Dim EndColNo As Integer = G_検査済データ.P_計算年数 + 1
            For CntWhite As Integer = 0 To 仮行数
                .Cells(CntWhite, StartColNo, CntWhite, EndColNo).BackColor = Color.White
            Next

            For Cnt As Integer = 0 To m_項目MaxRow
                Dim Cell色 As FarPoint.Win.Spread.Cell = .Cells(Cnt, StartColNo, Cnt, EndColNo)
                Select Case G_Spd行書式(Cnt).色
                    Case 色.灰
                        Cell色.BackColor = GLB.COLOR_GREY
                    Case 色.青
                        Cell色.BackColor = GLB.COLOR_BLUE
                    Case 色.黄
                        Cell色.BackColor = GLB.COLOR_YELLOW
                    Case 色.緑
                        Cell色.BackColor = GLB.COLOR_GREEN
                    Case 色.桃
                        Cell色.BackColor = GLB.COLOR_PINK
                End Select

            Next

        End With
        '年度表示
        年度表示()

    End Sub

    ''' <summary>
    ''' Fills both section header rows, found by identifier: column 1 gets "工期中" and columns 2 to
    ''' 計算年数+1 get "1年度", "2年度" and so on. With 計算年数 = 3, columns 2 to 4 read 1年度 to 3年度.
    ''' </summary>
    Public Sub 年度表示()


        Dim RowNo2 As Integer = G_項目名2行番号(E_項目名.損益計算書.ToString)
        Dim RowNo3 As Integer = G_項目名2行番号(E_項目名.資金計画書.ToString)

        For Each RowNo As Integer In {RowNo2, RowNo3}
            m_ShtMain.Cells(RowNo, 1).CellType = Spread共通.cellTypeStr
            m_ShtMain.Cells(RowNo, 1).Text = "工期中"
            For Cnt As Integer = 1 To G_検査済データ.P_計算年数
                m_ShtMain.Cells(RowNo, 1 + Cnt).CellType = Spread共通.cellTypeStr
                m_ShtMain.Cells(RowNo, 1 + Cnt).Text = String.Format("{0}年度", Cnt)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Clears the sheet data of 自動 rows and zeros GLB.計算値 columns 1 to 計算年数+1 for both 自動 and 半自動
    ''' rows. 半自動 cells on the sheet are left in place so that 半自動値取込 can reload them. Any exception
    ''' is swallowed with no message.
    ''' </summary>
    Public Sub 自動計算部クリア()
        Try
            For CntRow As Integer = 0 To m_項目MaxRow
                ' ClearRange runs from column 1 across a count of one less than the last data
                ' column, on one row, with dataOnly set to True.
                If G_Spd行書式(CntRow).処理区分 = "自動" Then
                    '脱プレプリ脱プレプリ
                    m_ShtMain.ClearRange(CntRow, 1, 1, m_ShtMain.GetLastNonEmptyColumn(NonEmptyItemFlag.Data) - 1, True)
                End If

                Select Case G_Spd行書式(CntRow).処理区分
                    Case "自動", "半自動"
                        For Cnt As Integer = 1 To 1 + G_検査済データ.P_計算年数
                            ' The identifier lookup returns CntRow itself, because each row format
                            ' is stored under its own row number.
                            GLB.計算値(G_項目名2行番号(G_Spd行書式(CntRow).項目識別子), Cnt) = 0
                        Next
                End Select
            Next
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Copies user-entered 半自動 cells into GLB.計算値. Blank cells keep their current value, which is 0
    ''' after 自動計算部クリア. The first non-numeric cell ends the whole import with a status message, and
    ''' cells already copied stay copied.
    ''' </summary>
    Public Sub 半自動値取込()

        Try
            ' The last layout row is not visited by this loop.
            For CntRow As Integer = 0 To m_項目MaxRow - 1

                Select Case G_Spd行書式(CntRow).処理区分
                    Case "自動"
                        Continue For
                    Case "半自動"
                        For Cnt As Integer = 1 To 1 + G_検査済データ.P_計算年数
                            If m_ShtMain.Cells(CntRow, Cnt).Text <> "" Then
                                Dim Test As Double
                                'クリア時にここは数値変換しているので、数字以外は受付られない
                                If Double.TryParse(m_ShtMain.Cells(CntRow, Cnt).Text, Test) Then
                                    ' TryParse only checks that the text is a number; the value
                                    ' stored is the cell's own value from GetValue.
                                    GLB.計算値(CntRow, Cnt) = m_ShtMain.GetValue(CntRow, Cnt)
                                Else
                                    m_SB.Reset(仮行数)
                                    ' The row reported is the zero-based sheet row index CntRow.
                                    m_SB.ConcFormat("{0}行目の半自動データを修正してください。", CntRow)
                                    m_SB.Conc("ここには数字の入力のみ受け付けます。", False)
                                    StatusMessage(m_SB.ToString, MessageBoxIcon.Stop)
                                    Exit Sub
                                End If
                            End If
                        Next
                End Select
            Next
        Catch ex As Exception
        End Try

    End Sub

End Class
