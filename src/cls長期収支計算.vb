Option Compare Text

Imports FarPoint.Win.Spread

''' <summary>
''' Long-term income and expense calculation. 全計算 checks the input, builds the row layout and computes
''' every row into GLB.計算値; 再計算 reuses the last layout and takes the values the user typed into
''' 半自動 rows. Column 1 of 計算値 is 工期中 and column 1 + n is n年度. Amounts are in thousands of yen.
''' </summary>
Public Class cls長期収支計算

    Private Const 工期中列 As Integer = 1
    ''' <summary>
    ''' 罫線設定 resets rows 0 to 100 to white, so the sheet keeps at least that many rows while it runs.
    ''' </summary>
    Private Const 罫線設定行数 As Integer = 101

    Private m_frmMain As frmMain
    Private m_ShtMain As SheetView
    ''' <summary>
    ''' One instance for the life of this class: 自動計算部クリア and 半自動値取込 work on the layout that
    ''' 項目名設定 built on the same instance.
    ''' </summary>
    Private m_出力書式 As cls出力書式設定
    Private m_税金計算 As New cls税金計算
    Private m_SB As New clsStringBuilder

    ''' <summary>
    ''' True once 全計算 has built a layout; 再計算 falls back to 全計算 until then.
    ''' </summary>
    Private m_書式作成済 As Boolean = False
    Private m_計算物件番号 As Integer

    '列毎に次の列へ持ち越す値 (添字は計算値の列、0 は工期中の前で常に 0)
    '行が表示されない設定でも計算には必要なので、行とは別に持つ
    Private m_剰余金累計() As Double
    Private m_短期資金残() As Double
    Private m_当期事業税() As Double
    Private m_欠損金() As Double        'その列で生じ、まだ控除されていない欠損金
    Private m_当期利益累計 As Double
    Private m_キャッシュ累計 As Double

    Public Sub New(ByVal prmFrmMain As frmMain)
        m_frmMain = prmFrmMain
        m_ShtMain = prmFrmMain.FpSpdMain.Sheets(0)
        m_出力書式 = New cls出力書式設定(prmFrmMain)
    End Sub

    '****************************************************************
    ' 機能説明  : 入力データを検査し、帳票の書式を作成して全項目を計算する
    '****************************************************************
    Public Sub 全計算()
        Dim curOld As Cursor = m_frmMain.Cursor

        Try
            m_frmMain.Cursor = Cursors.WaitCursor
            m_書式作成済 = False

            If データ検査() = False Then
                Exit Sub
            End If

            '帳票の行構成 (計算値もここで確保される)
            m_出力書式.項目名設定()
            m_書式作成済 = True
            m_計算物件番号 = G_物件データ.P_物件番号

            Call ClearEx(m_ShtMain, False)
            書式描画()

            If 計算実行() Then
                計算終了()
            End If

        Catch ex As Exception
            Trace.WriteLine(ex.Message)
            SystemAbort("長期収支計算 : 全計算 : " & ex.Message)
        Finally
            m_frmMain.Cursor = curOld
        End Try

    End Sub

    '****************************************************************
    ' 機能説明  : 前回の全計算の書式と検査済データで再計算する
    '             半自動行は利用者が入力した値を使う
    '****************************************************************
    Public Sub 再計算()
        ' A plan loaded or saved under another number since the last 全計算 invalidates the checked
        ' data, so the whole calculation runs instead.
        If m_書式作成済 = False OrElse GLB.項目MaxIdx <= 0 OrElse m_計算物件番号 <> G_物件データ.P_物件番号 Then
            全計算()
            Exit Sub
        End If

        Dim curOld As Cursor = m_frmMain.Cursor

        Try
            m_frmMain.Cursor = Cursors.WaitCursor

            If 半自動値検査() = False Then
                Exit Sub
            End If

            m_出力書式.自動計算部クリア()
            m_出力書式.半自動値取込()
            '計算結果クリア後でも項目名と罫線が戻るように書式を描き直す
            書式描画()

            If 計算実行() Then
                計算終了()
            End If

        Catch ex As Exception
            Trace.WriteLine(ex.Message)
            SystemAbort("長期収支計算 : 再計算 : " & ex.Message)
        Finally
            m_frmMain.Cursor = curOld
        End Try

    End Sub

#Region "検査・書式"

    ''' <summary>
    ''' Runs the input check. clsデータ検査 shows only the plan overview's message, so the messages
    ''' of the other sheets are shown here.
    ''' </summary>
    Private Function データ検査() As Boolean
        Dim strMsg As String

        If G_検査済データ.データ検査() Then
            Return True
        End If

        strMsg = G_検査済データ.P_ErrMsg
        If strMsg = "" Then
            '計画概要のエラーはステータスバーに表示済み
            strMsg = G_frm計画概要.P_エラーMSG.ToString
        Else
            StatusMessage(strMsg.Replace(ControlChars.CrLf, " "), MessageBoxIcon.Error)
        End If

        MyMessageBox(m_frmMain, strMsg, "入力データの検査", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Return False
    End Function

    ''' <summary>
    ''' Every non-empty cell of a 半自動 row must be a number. Checked before anything is cleared, so
    ''' a bad entry leaves the sheet as it is.
    ''' </summary>
    Private Function 半自動値検査() As Boolean
        Dim dblWork As Double

        For Each 書式 As cls行書式 In G_Spd行書式.Values
            If 書式.処理区分 <> "半自動" Then
                Continue For
            End If
            For col As Integer = 工期中列 To 1 + G_検査済データ.P_計算年数
                Dim strText As String = m_ShtMain.Cells(書式.行番号, col).Text
                If strText <> "" AndAlso Double.TryParse(strText, dblWork) = False Then
                    m_SB.Reset(100)
                    m_SB.ConcFormat("{0}行目「{1}」の半自動データを修正してください。", 書式.行番号 + 1, 書式.項目名.Trim("　"c, " "c))
                    m_SB.Conc("ここには数字の入力のみ受け付けます。", False)
                    StatusMessage(m_SB.ToString.Replace(ControlChars.CrLf, " "), MessageBoxIcon.Stop)
                    Return False
                End If
            Next
        Next

        Return True
    End Function

    ''' <summary>
    ''' Labels, colours and year headings (罫線設定), then the rows' lines as cell borders. The sheet
    ''' ends with rows 0 to 項目MaxIdx and columns 0 to 計算年数 + 1.
    ''' </summary>
    Private Sub 書式描画()
        m_ShtMain.RowCount = Math.Max(GLB.項目MaxIdx + 1, 罫線設定行数)
        m_ShtMain.ColumnCount = G_検査済データ.P_計算年数 + 2

        m_出力書式.罫線設定()

        m_ShtMain.RowCount = GLB.項目MaxIdx + 1

        For Each 書式 As cls行書式 In G_Spd行書式.Values
            m_ShtMain.Cells(書式.行番号, 0, 書式.行番号, G_検査済データ.P_計算年数 + 1).Border =
                New FarPoint.Win.ComplexBorder(罫線(cls出力書式設定.線種.無), 罫線(書式.上線種), 罫線(cls出力書式設定.線種.無), 罫線(書式.下線種))
        Next
    End Sub

    Private Function 罫線(ByVal prm線種 As Integer) As FarPoint.Win.ComplexBorderSide
        Select Case prm線種
            Case cls出力書式設定.線種.中実
                Return New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.MediumLine)
            Case cls出力書式設定.線種.細実
                Return New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
            Case cls出力書式設定.線種.細点
                Return New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Dotted)
            Case Else
                Return New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        End Select
    End Function

#End Region

#Region "計算"

    ''' <summary>
    ''' Item rows first (事業費, 営業収支, 不定期収支, 減価償却, 事業資金, 稼働率), then the formula rows column by
    ''' column, because each column needs balances and taxes of the one before it.
    ''' </summary>
    Private Function 計算実行() As Boolean
        Dim int最終列 As Integer = 1 + G_検査済データ.P_計算年数
        Dim cls営業収支 As New cls営業収支計算

        '事業費は工期中に計上
        値設定(E_項目名.土地取得費等, 工期中列, G_検査済データ.P_土地取得費等)
        値設定(E_項目名.建築工事費等, 工期中列, G_検査済データ.P_直接工事費)
        値設定(E_項目名.開業費等, 工期中列, G_検査済データ.P_間接工事費)
        値設定(E_項目名.その他, 工期中列, G_検査済データ.P_その他)
        値設定(E_項目名.投資合計, 工期中列, G_検査済データ.P_事業費合計)

        cls営業収支.SetForm(G_frm営業収入)
        If 計算結果確認(cls営業収支.営業収支計算(), "営業収入", cls営業収支.P_エラーMSG.ToString) = False Then Return False
        cls営業収支.SetForm(G_frm営業支出)
        If 計算結果確認(cls営業収支.営業収支計算(), "営業支出", cls営業収支.P_エラーMSG.ToString) = False Then Return False
        cls営業収支.SetForm(G_frm租税公課)
        If 計算結果確認(cls営業収支.営業収支計算(), "租税公課", cls営業収支.P_エラーMSG.ToString) = False Then Return False

        If 計算結果確認(G_frm不定期収支.不定期収支計算(), "不定期収支", G_frm不定期収支.P_エラーMSG) = False Then Return False

        If 計算結果確認(cls減価償却計算.GetInstance.減価償却計算(), "減価償却", cls減価償却計算.GetInstance.P_エラーMSG.ToString) = False Then Return False

        If 計算結果確認(cls事業資金計算.GetInstance.事業資金計算(), "事業資金", cls事業資金計算.GetInstance.P_エラーMSG.ToString) = False Then Return False

        稼働率設定()

        '列毎の持ち越し値
        ReDim m_剰余金累計(int最終列)
        ReDim m_短期資金残(int最終列)
        ReDim m_当期事業税(int最終列)
        ReDim m_欠損金(int最終列)
        m_当期利益累計 = 0
        m_キャッシュ累計 = 0

        For col As Integer = 工期中列 To int最終列
            列計算(col)
        Next

        Return True
    End Function

    Private Function 計算結果確認(ByVal prm結果 As Boolean, ByVal prm計算名 As String, ByVal prmMsg As String) As Boolean
        If prm結果 Then
            Return True
        End If

        m_SB.Reset(100)
        m_SB.ConcFormat("{0}の計算中にエラーが発生しました。", prm計算名)
        If prmMsg <> "" Then
            m_SB.Conc(prmMsg, False)
        End If
        StatusMessage(m_SB.ToString.Replace(ControlChars.CrLf, " "), MessageBoxIcon.Error)
        MyMessageBox(m_frmMain, m_SB.ToString, "長期収支計算", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Return False
    End Function

    ''' <summary>
    ''' The 稼働率 row shows, for each year, the occupancy of the frm稼働率等 row marked 表示.
    ''' </summary>
    Private Sub 稼働率設定()
        Dim idx As Integer = 行番号(E_項目名.稼働率)
        If idx < 0 Then
            Exit Sub
        End If

        Dim sht As SheetView = G_frm稼働率等.FpSpd稼働率等_Sheet1
        Dim int表示列 As Integer = G_frm稼働率等.Sht列名2IDX("表示")
        Dim int表示行 As Integer = G_frm稼働率等.表示行取得()
        If int表示行 < 0 Then
            Exit Sub
        End If

        For n As Integer = 1 To G_検査済データ.P_計算年数
            GLB.計算値(idx, 工期中列 + n) = DB2Dbl(sht.GetValue(int表示行, int表示列 + n))
        Next
    End Sub

    ''' <summary>
    ''' Formula rows of one column, in the order the values depend on each other.
    ''' </summary>
    Private Sub 列計算(ByVal col As Integer)
        Dim 前列 As Integer = col - 1
        Dim int年度 As Integer = col - 工期中列
        Dim dbl営業収入合計, dbl営業支出合計, dbl償却前利益, dbl減価償却合計, dbl営業利益 As Double
        Dim dbl受取利息, dbl短期支払利息, dbl営業外収支, dbl経常利益, dbl課税対象額 As Double
        Dim dbl法人税等, dbl当期事業税, dbl消費税, dbl税引後利益, dbl還付金等, dbl当期キャッシュ As Double
        Dim dbl投資合計, dbl返済留保金計, dbl所要資金合計, dbl調達資金合計, dbl差引剰余金 As Double
        Dim dbl剰余金, dbl短期資金借入, dbl短期資金返済 As Double

        '----------------
        '　損益計算書
        '----------------
        '前期事業税(初年度0)
        値設定(E_項目名.前期事業税, col, m_当期事業税(前列))

        dbl営業収入合計 = 範囲合計(E_項目名.損益計算書, E_項目名.営業収入合計, col)
        値設定(E_項目名.営業収入合計, col, dbl営業収入合計)
        dbl営業支出合計 = 範囲合計(E_項目名.営業収入合計, E_項目名.営業支出合計, col)
        値設定(E_項目名.営業支出合計, col, dbl営業支出合計)
        dbl償却前利益 = dbl営業収入合計 - dbl営業支出合計
        値設定(E_項目名.償却前利益, col, dbl償却前利益)

        dbl減価償却合計 = 範囲合計(E_項目名.償却前利益, E_項目名.減価償却合計, col)
        値設定(E_項目名.減価償却合計, col, dbl減価償却合計)
        dbl営業利益 = dbl償却前利益 - dbl減価償却合計
        値設定(E_項目名.営業利益, col, dbl営業利益)

        '受取利息・短期支払利息は前の列の残高から
        dbl受取利息 = G_検査済データ.P_短期預金利息 * Math.Max(0, m_剰余金累計(前列))
        値設定(E_項目名.短期預金利息, col, dbl受取利息)
        dbl短期支払利息 = G_検査済データ.P_短期借入利息 * m_短期資金残(前列)
        値設定(E_項目名.短期支払利息, col, dbl短期支払利息)

        dbl営業外収支 = 値(E_項目名.短期預金利息, col) + 項目合計(E_項目名.不定期_営業外収入, col) _
                      - 項目合計(E_項目名.長期支払利息, col) - 値(E_項目名.短期支払利息, col) - 項目合計(E_項目名.不定期_営業外支出, col)
        値設定(E_項目名.営業外収支, col, dbl営業外収支)
        dbl経常利益 = dbl営業利益 + dbl営業外収支
        値設定(E_項目名.経常利益, col, dbl経常利益)
        m_当期利益累計 += dbl経常利益
        値設定(E_項目名.当期利益累計, col, m_当期利益累計)

        '税金
        dbl課税対象額 = 課税対象額計算(col, dbl経常利益 + 項目合計(E_項目名.その他課税所得, col))
        値設定(E_項目名.課税対象額, col, dbl課税対象額)

        If 0 < dbl課税対象額 Then
            dbl法人税等 = m_税金計算.所得税計算(dbl課税対象額)
        End If
        値設定(E_項目名.法人税等, col, dbl法人税等)

        If G_検査済データ.P_事業税計算 Then
            dbl当期事業税 = m_税金計算.事業税計算(int年度, dbl課税対象額)
        End If
        m_当期事業税(col) = dbl当期事業税
        値設定(E_項目名.当期事業税, col, dbl当期事業税)

        If G_検査済データ.P_消費税計算 Then
            If G_検査済データ.P_消費税_原則課税 Then
                dbl消費税 = m_税金計算.消費税原則課税計算(col)
            Else
                dbl消費税 = m_税金計算.消費税簡易課税計算(col)
            End If
        End If
        値設定(E_項目名.消費税, col, dbl消費税)

        dbl税引後利益 = dbl経常利益 - dbl法人税等 - dbl当期事業税 - dbl消費税
        値設定(E_項目名.税引後利益, col, dbl税引後利益)

        '還付消費税は1年度のみ
        If int年度 = 1 Then
            dbl還付金等 = G_検査済データ.P_還付消費税
        End If
        値設定(E_項目名.還付金等, col, dbl還付金等)

        dbl当期キャッシュ = 値(E_項目名.前期事業税, col) + dbl減価償却合計 + dbl税引後利益 + dbl還付金等
        値設定(E_項目名.当期キャッシュ, col, dbl当期キャッシュ)
        m_キャッシュ累計 += dbl当期キャッシュ
        値設定(E_項目名.当期キャッシュ累計, col, m_キャッシュ累計)

        '投資利回率は年度の列のみ
        dbl投資合計 = 値(E_項目名.投資合計, 工期中列)
        If 工期中列 < col AndAlso dbl投資合計 <> 0 Then
            値設定(E_項目名.グロス投資利回率, col, dbl償却前利益 / dbl投資合計 * 100)
        End If

        '----------------
        '　資金計画
        '----------------
        dbl返済留保金計 = 範囲合計(E_項目名.投資合計, E_項目名.返済留保金計, col)
        値設定(E_項目名.返済留保金計, col, dbl返済留保金計)
        dbl所要資金合計 = 値(E_項目名.投資合計, col) + dbl返済留保金計
        値設定(E_項目名.所要資金合計, col, dbl所要資金合計)

        値設定(E_項目名.当期キャッシュ2, col, dbl当期キャッシュ)
        dbl調達資金合計 = 範囲合計(E_項目名.所要資金合計, E_項目名.調達資金合計, col)
        値設定(E_項目名.調達資金合計, col, dbl調達資金合計)
        dbl差引剰余金 = dbl調達資金合計 - dbl所要資金合計
        値設定(E_項目名.差引剰余金, col, dbl差引剰余金)

        '短期運転資金: 不足は借入、余剰は借入残の返済に充てる
        dbl剰余金 = m_剰余金累計(前列) + dbl差引剰余金
        If dbl剰余金 < 0 Then
            dbl短期資金借入 = -dbl剰余金
        ElseIf 0 < dbl剰余金 AndAlso 0 < m_短期資金残(前列) Then
            dbl短期資金返済 = Math.Min(dbl剰余金, m_短期資金残(前列))
        End If
        m_短期資金残(col) = m_短期資金残(前列) + dbl短期資金借入 - dbl短期資金返済
        m_剰余金累計(col) = dbl剰余金 + dbl短期資金借入 - dbl短期資金返済

        値設定(E_項目名.剰余金累計, col, m_剰余金累計(col))
        値設定(E_項目名.短期資金借入, col, dbl短期資金借入)
        値設定(E_項目名.短期資金返済, col, dbl短期資金返済)
        値設定(E_項目名.短期資金残, col, m_短期資金残(col))

        '債務残合計 (短期資金残・長期借入金残・建設協力金残・敷金残)
        値設定(E_項目名.債務残合計, col, 範囲合計(E_項目名.短期資金返済, E_項目名.債務残合計, col))

    End Sub

    ''' <summary>
    ''' 経常利益 + その他課税所得 less the losses of earlier columns still within the carry-forward
    ''' period, oldest first, never below 0. A loss of this column is kept for later columns.
    ''' </summary>
    Private Function 課税対象額計算(ByVal col As Integer, ByVal prm所得 As Double) As Double
        Dim int繰越期間 As Integer
        Dim dbl控除 As Double

        m_欠損金(col) = 0
        If prm所得 <= 0 Then
            m_欠損金(col) = -prm所得
            Return 0
        End If

        If G_検査済データ.P_施主区分 = "法人" Then
            int繰越期間 = G_検査済データ.P_法人繰越欠損期間
        Else
            int繰越期間 = G_検査済データ.P_個人繰越欠損期間
        End If

        For 欠損列 As Integer = Math.Max(工期中列, col - int繰越期間) To col - 1
            dbl控除 = Math.Min(m_欠損金(欠損列), prm所得)
            m_欠損金(欠損列) -= dbl控除
            prm所得 -= dbl控除
        Next

        Return prm所得
    End Function

#End Region

#Region "結果の表示"

    ''' <summary>
    ''' Writes 計算値 to FpSpdMain: amounts with thousands separators, rates with two decimals. Header
    ''' and 空白行 rows keep their text; only the 稼働率 row among them holds values.
    ''' </summary>
    Private Sub 計算終了()
        Dim int最終列 As Integer = 1 + G_検査済データ.P_計算年数

        For Each 書式 As cls行書式 In G_Spd行書式.Values
            Dim bln率 As Boolean = (書式.項目識別子 = E_項目名.稼働率.ToString OrElse 書式.項目識別子 = E_項目名.グロス投資利回率.ToString)
            If 書式.処理区分 = "空白行" AndAlso Not bln率 Then
                Continue For
            End If

            '率は年度の列のみ (工期中は空欄)
            Dim int開始列 As Integer = 工期中列
            If bln率 Then
                int開始列 = 工期中列 + 1
                m_ShtMain.Cells(書式.行番号, int開始列, 書式.行番号, int最終列).CellType = Spread共通.cellTypeCalc
            Else
                m_ShtMain.Cells(書式.行番号, int開始列, 書式.行番号, int最終列).CellType = Spread共通.cellTypeCom
            End If
            For col As Integer = int開始列 To int最終列
                m_ShtMain.SetValue(書式.行番号, col, GLB.計算値(書式.行番号, col))
            Next
        Next

        GLB.計算年 = G_検査済データ.P_計算年数
        StatusMessage("長期収支の計算が終了しました。", MessageBoxIcon.Information)
    End Sub

#End Region

#Region "計算値の読み書き"

    ''' <summary>
    ''' Layout row of an item, or -1 when the current layout has no such row.
    ''' </summary>
    Private Function 行番号(ByVal prm項目 As E_項目名) As Integer
        Dim idx As Integer
        If G_項目名2行番号.TryGetValue(prm項目.ToString, idx) Then
            Return idx
        End If
        Return -1
    End Function

    Private Function 値(ByVal prm項目 As E_項目名, ByVal col As Integer) As Double
        Dim idx As Integer = 行番号(prm項目)
        If idx < 0 Then
            Return 0
        End If
        Return GLB.計算値(idx, col)
    End Function

    ''' <summary>
    ''' Rows missing from the layout (switched off in the plan) are skipped.
    ''' </summary>
    Private Sub 値設定(ByVal prm項目 As E_項目名, ByVal col As Integer, ByVal prm値 As Double)
        Dim idx As Integer = 行番号(prm項目)
        If 0 <= idx Then
            GLB.計算値(idx, col) = prm値
        End If
    End Sub

    ''' <summary>
    ''' Sum of the rows strictly between two layout rows, 半自動 rows included and 空白行 rows (such as
    ''' 稼働率) left out.
    ''' </summary>
    Private Function 範囲合計(ByVal prm前行 As E_項目名, ByVal prm合計行 As E_項目名, ByVal col As Integer) As Double
        Dim dbl合計 As Double = 0
        For idx As Integer = 行番号(prm前行) + 1 To 行番号(prm合計行) - 1
            If G_Spd行書式(idx).処理区分 <> "空白行" Then
                dbl合計 += GLB.計算値(idx, col)
            End If
        Next
        Return dbl合計
    End Function

    ''' <summary>
    ''' Sum of an item's rows: the one summary row, or every "項目-i" row when shown per record.
    ''' </summary>
    Private Function 項目合計(ByVal prm項目 As E_項目名, ByVal col As Integer) As Double
        Dim dbl合計 As Double = 0
        Dim str項目 As String = prm項目.ToString
        For Each 書式 As cls行書式 In G_Spd行書式.Values
            If 書式.処理区分 <> "空白行" AndAlso 書式.項目識別子.Split("-"c)(0) = str項目 Then
                dbl合計 += GLB.計算値(書式.行番号, col)
            End If
        Next
        Return dbl合計
    End Function

#End Region

End Class
