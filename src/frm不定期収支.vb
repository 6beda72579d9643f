' Edits a property's irregular income and expense items in a spreadsheet and turns them into
' stored rows, checked rows and per-year totals. 初期化 lays out six header columns through Sht不定期収支,
' and every column after the 消費税 column holds one year's amount, starting at year 0. データ設定 fills
' the sheet from G_物件データ, データ保存 writes it back as one header row plus one detail row per nonzero
' year, and データ検査 copies accepted rows into G_検査済データ.検査DS, which 不定期収支計算 then reads to add amounts
' into 計算値. These methods use the sheet row index as 行番号, and m_SBMsg holds the messages of the
' last check or calculation. Option Compare Text makes the string comparisons in this file textual
' rather than binary.
Option Compare Text

Public Class frm不定期収支
    ''' <summary>
    ''' Per-category result arrays indexed (item, year); 不定期収支計算 re-allocates each one with a row
    ''' per item of its category and columns 0 to P_計算年数.
    ''' </summary>
    Public 不定期_営業収入(,) As Double
    Public 不定期_営業支出(,) As Double
    Public 不定期_営業外収入(,) As Double
    Public 不定期_営業外支出(,) As Double
    Public その他課税所得(,) As Double
    Public 手持資金(,) As Double

    Private m_CMS不定期収支 As clsContextMenuStrip
    Public Sht不定期収支 As clsShtDataDB
    ''' <summary>
    ''' Maps sheet column names to column indexes as returned by 画面設定; the year columns start at the
    ''' index of 消費税 plus 1.
    ''' </summary>
    Public Sht列名2IDX As Dictionary(Of String, Integer)

    ''' <summary>
    ''' Column binding between DB rows and sheet rows, used by DB2SheetRow when loading and by
    ''' ShtRow2DbRow when saving.
    ''' </summary>
    Public D2S不定期収支 As New BindDb2Spd

    Private m_SBMsg As New clsStringBuilder
    Private m_区分 As String

    ''' <summary>
    ''' Reading returns all the text collected so far. Assigning does not reset the builder; the
    ''' value is handed to Conc, so callers add text rather than replace it.
    ''' </summary>
    Public Property P_エラーMSG() As String
        Get
            Return m_SBMsg.ToString()
        End Get
        Set(ByVal value As String)
            m_SBMsg.Conc(value, False)
        End Set
    End Property

    ''' <summary>
    ''' InitializeComponent has to run first because 初期化 uses the designer controls FpSpd不定期収支 and
    ''' EP不定期収支.
    ''' </summary>
    Public Sub New()

        InitializeComponent()

        初期化()

    End Sub

    Public Sub 初期化()
        'spd不定期収支
        Sht不定期収支 = New clsShtDataDB(FpSpd不定期収支, 0, True, False, 15)
        With Sht不定期収支
            'dbフィールド名, シート写像名, 
            Dim colNODB As String() = New String() {"物件番号", "行番号"}
            .SetBindDB(D2S不定期収支)
            .AddHead("物件番号", "物件番号", 70, FpSpread型.整数_型, False)
            .AddHead("行番号", "行番号", 70, FpSpread型.整数_型, False)
            .AddHead("名称", "項目名", 180, FpSpread型.非固定サイズ, False)
            .AddHead("不定期収支区分", "収支区分", 130, DT.不定期収支区分, False)
            .AddHead("処理区分", "処理区分", 80, DT.営業費処理区分, False)
            .AddHead("消費税処理区分", "消費税", 80, DT.消費税処理区分, False)
            ' Later lookups use sheet names such as 項目名, 収支区分 and 消費税, so the returned map is
            ' keyed by the second AddHead argument.
            Sht列名2IDX = .画面設定(Nothing, colNODB, False, 0, 0)
            .入力検査設定(EP不定期収支)
            .Frozen設定(-1, 6)
        End With

        'FpSpd不定期収支
        m_CMS不定期収支 = New clsContextMenuStrip(FpSpd不定期収支, 0)
        ' P_Init stays False here and is set to True only by データ設定 after it has loaded rows.
        m_CMS不定期収支.SetEvent(G_不定期収支データ変更)
        m_CMS不定期収支.P_Init = False
    End Sub

    Public Sub 表示クリア()
        Sht不定期収支.クリア()
    End Sub

    ''' <summary>
    ''' Rebuilds the sheet from G_物件データ: it clears the sheet, sizes the year columns, then writes
    ''' each header row at its 行番号 and each amount in the column of its 年. If the property has not
    ''' finished loading, it only resets P_Init.
    ''' </summary>
    Public Sub データ設定()
        m_CMS不定期収支.P_Init = False

        If G_物件データ.P_物件読込完了 = False Then
            Exit Sub
        End If

        Dim idx, col As Integer
        Dim dv As DataView
        Dim row, select_行番号 As Integer
        Dim rowview As DataRowView

        With FpSpd不定期収支.Sheets
            Spread共通.ClearEx(.Item(0), True)

            ' First year column, so year n sits at col + n. For example, if 消費税 is column 5, year
            ' 0 is column 6 and year 3 is column 9.
            col = Sht列名2IDX("消費税") + 1

            txtEx不定期収支最大年.Text = IIf(DB2Int(G_物件データ.P_不定期収支計算年 < G_物件データ.P_dr物件基本情報("計算年")), G_物件データ.P_dr物件基本情報("計算年"), G_物件データ.P_不定期収支計算年)
            ' At least ten years are always shown, so a computed maximum of 7 becomes 10.
            If txtEx不定期収支最大年.Text < 10 Then
                txtEx不定期収支最大年.Text = 10
            End If

            ' Gives one column per year from 0 to the maximum after the header columns. With col =
            ' 6 and a maximum of 10 the sheet gets 17 columns, and index 16 holds year 10.
            FpSpd不定期収支.Sheets(0).Columns.Count = txtEx不定期収支最大年.Text + col + 1

            ' Labels each year column with the year number itself, from 0 to the maximum.
            For idx = 0 To Str2Int(txtEx不定期収支最大年.Text)
                FpSpd不定期収支.Sheets(0).Columns(col + idx).Label = idx
            Next

            If G_物件データ.tbl不定期収支 Is Nothing = False Then
                ' With no rows the sheet stays empty and P_Init is left False.
                If G_物件データ.tbl不定期収支.Rows.Count = 0 Then
                Else
                    For row = 0 To G_物件データ.tbl不定期収支.Rows.Count - 1

                        select_行番号 = G_物件データ.tbl不定期収支.Rows(row)("行番号")
                        D2S不定期収支.DB2SheetRow(FpSpd不定期収支.Sheets(0), G_物件データ.tbl不定期収支.Rows(row), select_行番号, False)

                        '詳細
                        dv = New DataView(G_物件データ.tbl不定期収支_詳細, String.Format("物件番号={0} And 行番号={1}", G_物件データ.P_物件番号, select_行番号), "年", DataViewRowState.CurrentRows)

                        ' Detail rows are matched on the current 物件番号 and this 行番号 and sorted by
                        ' 年, and each amount is converted with DB2Int before it is written.
                        For Each rowview In dv
                            ' Amounts go to sheet row 行番号, as the header does. データ保存 stores the
                            ' sheet row as 行番号.
                            FpSpd不定期収支.Sheets(0).Cells(select_行番号, col + DB2Int(rowview("年"))).Value = DB2Int(rowview("金額"))
                        Next

                    Next
                    ' Set only after every stored row has been loaded.
                    m_CMS不定期収支.P_Init = True
                End If
            End If
        End With

    End Sub

    ''' <summary>
    ''' Replaces this property's rows in tbl不定期収支 and tbl不定期収支_詳細 with the sheet's content. 追加行削除
    ''' runs on both tables first, so a save does not add to rows left by an earlier save.
    ''' </summary>
    Public Function データ保存(ByVal prm物件番号 As Integer) As Boolean
        Dim ColsAddKey As Integer() = New Integer() {Sht列名2IDX("物件番号"), Sht列名2IDX("行番号")}

        Try
            追加行削除(G_物件データ.tbl不定期収支, prm物件番号)
            追加行削除(G_物件データ.tbl不定期収支_詳細, prm物件番号)
            'Spd不定期収支の行番号を使用しているため


            Dim col_row, col_col As Integer
            Dim drNew, rowDB As DataRow
            With Sht不定期収支.P_SheetView
                '中身のチェック
                For col_row = 0 To .GetLastNonEmptyRow(FarPoint.Win.Spread.NonEmptyItemFlag.Data)
                    ' Rows judged empty by 行データは皆無かEx over columns 0 to 収支区分, with the 物件番号 and
                    ' 行番号 columns passed as ColsAddKey, are not saved. The rows that are saved
                    ' still keep the sheet row as 行番号.
                    If 行データは皆無かEx(Sht不定期収支.P_SheetView, col_row, 0, Sht列名2IDX("収支区分"), ColsAddKey) = True Then
                        Continue For
                    End If

                    drNew = G_物件データ.tbl不定期収支.NewRow
                    D2S不定期収支.ShtRow2DbRow(Sht不定期収支.P_SheetView, col_row, drNew, New String() {})
                    drNew("物件番号") = prm物件番号
                    ' The key is the passed 物件番号 and the sheet row, overwriting whatever
                    ' ShtRow2DbRow copied, so データ設定 puts the row back in the same place.
                    drNew("行番号") = col_row
                    G_物件データ.tbl不定期収支.Rows.Add(drNew)

                    ' Walks years 0 to the shown maximum. Each header row is added before its
                    ' detail rows.
                    For col_col = 0 To CInt(txtEx不定期収支最大年.Text)
                        Dim col, cellvalue As Integer
                        col = Sht列名2IDX("消費税") + 1 + col_col
                        ' The value is stored in an Integer, so an empty cell reads as 0 and a
                        ' fractional amount is rounded; a year that reads as zero gets no detail
                        ' row.
                        cellvalue = .GetValue(col_row, col)
                        If cellvalue <> 0 Then
                            rowDB = G_物件データ.tbl不定期収支_詳細.NewRow()
                            rowDB("物件番号") = prm物件番号
                            rowDB("行番号") = col_row
                            rowDB("年") = col_col
                            rowDB("金額") = cellvalue
                            G_物件データ.tbl不定期収支_詳細.Rows.Add(rowDB)
                        End If
                    Next
                Next

            End With

            Return True
        Catch ex As Exception
            Trace.WriteLine("データ保存 " & ex.Message)
            データ保存 = False
            ' The exception is rethrown after logging. Rows added before the failure are removed by
            ' the next save.
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Checks sheet rows 0 to 14 by their 処理区分 and copies each accepted row into G_検査済データ.検査DS; an
    ''' 自動 row also gets one detail row per filled year cell. A row that fails gets an aqua row
    ''' header and makes the result False, and its message is added to m_SBMsg. P_還付消費税 is rebuilt
    ''' from zero on each call.
    ''' </summary>
    Public Function データ検査() As Boolean
        データ検査 = True

        ' Handed to 入力検査 for every row that is checked, naming the 項目名, 収支区分 and 消費税 columns.
        Dim 項目検査 As Dictionary(Of String, Boolean)
        項目検査 = New Dictionary(Of String, Boolean) From {   _
                                        {"項目名", True}, _
                                        {"収支区分", False}, _
                                        {"消費税", False} _
                                    }

        G_検査済データ.P_還付消費税 = 0

        m_SBMsg.Reset(100)

        Try
            With Sht不定期収支.P_SheetView
                Spread共通.RowHeaderColorClearEx(Sht不定期収支.P_SheetView, 14)

                For row As Integer = 0 To 14
                    Dim ok As Boolean = True

                    Dim 処理 = .GetText(row, Sht列名2IDX("処理区分"))
                    Select Case 処理
                        ' Rows whose 処理区分 is 無処理 or blank are neither copied nor flagged.
                        Case "無処理"
                            Continue For
                        Case ""
                            Continue For
                        ' An 自動 row starts as failed and becomes ok only once a year amount has
                        ' been taken from it.
                        Case "自動"
                            ok = False
                            If Sht不定期収支.入力検査(row, 項目検査) = False Then
                                m_SBMsg.ConcFormat("不定期収支　{0} 行目のデータに誤りがあります。", row + 1)
                                m_SBMsg.AppendFormat("　{0}", Sht不定期収支.P_ErrorMsg)
                                GoTo items_hosei
                            End If

                            ' A 還付消費税 row needs 消費税 set to 無 and may hold an amount only in year
                            ' 1. For example, 500 in year 1 adds a detail row and raises P_還付消費税
                            ' by 500, while an amount in year 0 or 2 fails the row.
                            If .GetText(row, Sht列名2IDX("収支区分")) = "還付消費税" Then
                                If .GetText(row, Sht列名2IDX("消費税")) = "無" Then
                                    ' Only years 0 to P_計算年数 are read, so cells beyond that are
                                    ' ignored. A cell whose value is Nothing compares equal to ""
                                    ' in VB, so empty cells are skipped.
                                    For col As Integer = 0 To G_検査済データ.P_計算年数
                                        Dim CellValue As String = .GetValue(row, Sht列名2IDX("消費税") + 1 + col)
                                        If CellValue <> "" Then
                                            If col = 1 Then
                                                Dim rowWork As DataRow
                                                rowWork = G_検査済データ.検査DS.tbl不定期収支_詳細.NewRow()
                                                rowWork("物件番号") = G_物件データ.P_物件番号
                                                rowWork("行番号") = row
                                                rowWork("年") = col
                                                rowWork("金額") = Str2Int(CellValue)
                                                G_検査済データ.検査DS.tbl不定期収支_詳細.Rows.Add(rowWork)

                                                G_検査済データ.P_還付消費税 += Str2Int(CellValue)
                                                ok = True
                                            Else
                                                ok = False
                                                m_SBMsg.ConcFormat("不定期収支　{0} 行目のデータに誤りがあります。", row + 1)
                                                m_SBMsg.Append("　還付消費税は事業年1年目のみ適用されます", False)
                                                GoTo items_hosei
                                            End If
                                        End If
                                    Next
                                Else
                                    m_SBMsg.ConcFormat("不定期収支　{0} 行目のデータに誤りがあります。", row + 1)
                                    m_SBMsg.Append("　還付消費税の消費税は「無」にしてください。", False)
                                    GoTo items_hosei
                                End If
                            Else
                                ' Every filled year becomes a detail row. A row with no filled
                                ' year keeps ok = False and is flagged.
                                For col As Integer = 0 To G_検査済データ.P_計算年数
                                    Dim CellValue As String = .GetValue(row, Sht列名2IDX("消費税") + 1 + col)
                                    If CellValue <> "" Then
                                        Dim rowWork As DataRow
                                        rowWork = G_検査済データ.検査DS.tbl不定期収支_詳細.NewRow()
                                        rowWork("物件番号") = G_物件データ.P_物件番号
                                        rowWork("行番号") = row
                                        rowWork("年") = col
                                        rowWork("金額") = Str2Int(CellValue)
                                        G_検査済データ.検査DS.tbl不定期収支_詳細.Rows.Add(rowWork)
                                        ok = True
                                    End If
                                Next

                                If ok = False Then
                                    m_SBMsg.ConcFormat("不定期収支　{0} 行目のデータに誤りがあります。", row + 1)
                                    m_SBMsg.Append("　不定期収支が発生する年度に金額を入力してください。", False)
                                    GoTo items_hosei
                                End If

                            End If


                            ' The header row is added only after its year amounts were accepted.
                            ' Its codes are looked up from the shown text with GetCd.
                            If ok = True Then
                                Dim rowWork As DataRow
                                rowWork = G_検査済データ.検査DS.tbl不定期収支.NewRow()
                                rowWork("名称") = .Cells(row, Sht列名2IDX("項目名")).Text
                                rowWork("不定期収支区分") = GetCd(PF.不定期収支区分, .GetValue(row, Sht列名2IDX("収支区分")))
                                rowWork("処理区分") = GetCd(PF.営業費処理区分, 処理)
                                rowWork("消費税処理区分") = GetCd(PF.消費税処理区分, .GetValue(row, Sht列名2IDX("消費税")))
                                rowWork("物件番号") = G_物件データ.P_物件番号
                                rowWork("行番号") = row
                                G_検査済データ.検査DS.tbl不定期収支.Rows.Add(rowWork)
                            End If
                        ' 半自動 and 空白行 rows only need to pass 入力検査. Their header row is copied
                        ' without any year amounts.
                        Case "半自動", "空白行"
                            If Sht不定期収支.入力検査(row, 項目検査) = False Then
                                m_SBMsg.ConcFormat("不定期収支　{0} 行目のデータに誤りがあります。", row + 1)
                                m_SBMsg.AppendFormat("　{0}", Sht不定期収支.P_ErrorMsg)
                                GoTo items_hosei
                            End If
                            Dim rowWork As DataRow
                            rowWork = G_検査済データ.検査DS.tbl不定期収支.NewRow()
                            rowWork("名称") = .Cells(row, Sht列名2IDX("項目名")).Text
                            rowWork("不定期収支区分") = GetCd(PF.不定期収支区分, .GetValue(row, Sht列名2IDX("収支区分")))
                            rowWork("処理区分") = GetCd(PF.営業費処理区分, 処理)
                            rowWork("消費税処理区分") = GetCd(PF.消費税処理区分, .GetValue(row, Sht列名2IDX("消費税")))
                            rowWork("物件番号") = G_物件データ.P_物件番号
                            rowWork("行番号") = row
                            G_検査済データ.検査DS.tbl不定期収支.Rows.Add(rowWork)
                        ' Any other 処理区分 text clears the row's data, and the row counts as ok.
                        Case Else
                            .ClearRange(row, 0, 1, .ColumnCount, True)
                            ok = True
                    End Select
' Every failed check jumps here and leaves any nested year loop, so each row is flagged at most
' once before checking moves on to the next row.
items_hosei:
                    If ok = False Then
                        .RowHeader.Rows(row).BackColor = Color.Aqua
                        データ検査 = False
                    End If
                Next

            End With

        Catch ex As Exception
            Trace.WriteLine("不定期収支 : データ検査 " & ex.Message)
            m_SBMsg.ConcFormat("システムエラー　不定期収支 : データ検査 : {0}", ex.Message)
            ' The refund total is reset so that no partial sum remains after an error.
            G_検査済データ.P_還付消費税 = 0
            データ検査 = False
        End Try


    End Function

    ''' <summary>
    ''' Runs the six categories in a fixed order and stops at the first one that fails. Each
    ''' category call resets m_SBMsg itself, so only the failing category's message remains.
    ''' </summary>
    Public Function 不定期収支計算() As Boolean

        m_SBMsg.Reset(100)

        If 不定期収支計算("不定期_営業収入") = False Then
            Return False
        End If

        If 不定期収支計算("不定期_営業支出") = False Then
            Return False
        End If

        If 不定期収支計算("不定期_営業外収入") = False Then
            Return False
        End If

        If 不定期収支計算("不定期_営業外支出") = False Then
            Return False
        End If

        If 不定期収支計算("その他課税所得") = False Then
            Return False
        End If

        If 不定期収支計算("手元資金") = False Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Allocates the result array for one category, sized from the counts in G_検査済データ, then adds
    ''' the yearly amounts of that category's 自動 rows into 計算値. A category whose count is 0 returns
    ''' True at once, and its array is not re-allocated.
    ''' </summary>
    Private Function 不定期収支計算(ByVal str区分 As String) As Boolean
        Dim 個別表示, OK As Boolean
        Dim col_max As Integer
        Dim cls(,) As Double

        '配列の「領域を確保」するため
        Select Case str区分
            Case "不定期_営業収入"
                col_max = G_検査済データ.P_不定期_営業収入数
                If col_max = 0 Then
                    Return True
                Else
                    ReDim 不定期_営業収入(col_max - 1, G_検査済データ.P_計算年数)
                End If

                cls = 不定期_営業収入

                個別表示 = True
            Case "不定期_営業支出"
                col_max = G_検査済データ.P_不定期_営業支出数
                If col_max = 0 Then
                    Return True
                Else
                    ReDim 不定期_営業支出(col_max - 1, G_検査済データ.P_計算年数)
                End If

                cls = 不定期_営業支出

                個別表示 = True
            Case "不定期_営業外収入"
                col_max = G_検査済データ.P_不定期_営業外収入数
                If col_max = 0 Then
                    Return True
                Else
                    ReDim 不定期_営業外収入(col_max - 1, G_検査済データ.P_計算年数)
                End If

                cls = 不定期_営業外収入

                個別表示 = G_検査済データ.P_不定期_営業外収入個別表示
            Case "不定期_営業外支出"
                col_max = G_検査済データ.P_不定期_営業外支出数
                If col_max = 0 Then
                    Return True
                Else
                    ReDim 不定期_営業外支出(col_max - 1, G_検査済データ.P_計算年数)
                End If

                cls = 不定期_営業外支出

                個別表示 = G_検査済データ.P_不定期_営業外支出個別表示
            Case "その他課税所得"
                col_max = G_検査済データ.P_不定期_その他課税所得数
                If col_max = 0 Then
                    Return True
                Else
                    ReDim その他課税所得(col_max - 1, G_検査済データ.P_計算年数)
                End If

                cls = その他課税所得
                個別表示 = G_検査済データ.P_その他課税所得個別表示
            ' The key 手元資金 selects the 手持資金 array and the P_不定期_手持資金数 count.
            Case "手元資金"
                col_max = G_検査済データ.P_不定期_手持資金数
                If col_max = 0 Then
                    Return True
                Else
                    ReDim 手持資金(col_max - 1, G_検査済データ.P_計算年数)
                End If

                cls = 手持資金
                個別表示 = G_検査済データ.P_手元資金個別表示

        End Select

        OK = True

        m_SBMsg.Reset(100)

        Dim cnt As Integer, f_Consumption_rate As Double, amount As Double, select_row As Integer

        ' Multiplier that includes tax: a rate of 0.1 gives 1.1, which turns an amount of 1000
        ' into 1100.
        f_Consumption_rate = 1 + G_検査済データ.P_消費税率
        Dim drork As DataRow

        Try

            cnt = -1

            '▼不定期収支// iniファイル使用なし
            For Each drork In G_検査済データ.検査DS.tbl不定期収支.Select("不定期収支区分=" & GetCd(PF.不定期収支区分, str区分))

                ' Header rows are selected by the 不定期収支区分 code of str区分, so each category key is
                ' also a 不定期収支区分 name. Only 自動 rows add amounts.
                PP(cnt)
                If GetName(PF.営業費処理区分, DB2Int(drork("処理区分"))) = "自動" Then
                    Dim dv As New DataView(G_検査済データ.検査DS.tbl不定期収支_詳細, String.Format("物件番号={0} And 行番号={1}", G_物件データ.P_物件番号, drork("行番号")), "年", DataViewRowState.CurrentRows)

                    If 0 < dv.Count Then
                        Dim drv As DataRowView
                        For Each drv In dv

                            amount = DB2Dbl(drv("金額"))

                            ' With 個別表示 each item goes to its own row keyed 区分-cnt, for example
                            ' 不定期_営業収入-0 when cnt is 0. Otherwise every item of the category adds
                            ' into the single row keyed by the category name.
                            If 個別表示 = True Then
                                select_row = G_項目名2行番号(String.Format("{0}-{1}", str区分, cnt))
                            Else
                                select_row = G_項目名2行番号(String.Format("{0}", str区分))
                            End If

                            ' Tax is added only for 営業収入 and 営業支出, and only when tax calculation
                            ' is on and the target row's format (not the header row) has 消費税処理区分
                            ' 1. Year n is then added to column n + 1, so year 0 lands in column
                            ' 1.
                            If G_検査済データ.P_消費税計算 = True Then
                                If str区分 = "不定期_営業収入" OrElse str区分 = "不定期_営業支出" Then
                                    If G_Spd行書式(select_row).消費税処理区分 = 1 Then
                                        amount = amount * f_Consumption_rate
                                    End If
                                End If
                            End If

                            計算値(select_row, CInt(1 + drv("年"))) += amount
                        Next
                    End If

                End If

            Next

            OK = True

        Catch ex As Exception
            ' Errors are logged and reported as False, with the message left in m_SBMsg.
            Trace.WriteLine(ex.Message)
            m_SBMsg.Conc("不定期収支 : 不定期収支計算 " & ex.Message, False)
            OK = False
        End Try

        Return OK
    End Function

    Private Sub frm不定期収支_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Keeps this form above other windows.
        Me.TopMost = True
    End Sub

    ''' <summary>
    ''' Hides the form rather than closing it, so the sheet and the result arrays remain available
    ''' the next time it is shown.
    ''' </summary>
    Private Sub btn終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn終了.Click
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Each 個別表示 box copies its state onto the matching box of G_frm計画概要; these handlers copy in
    ''' that direction only.
    ''' </summary>
    Private Sub chk営業収入個別表示_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk営業収入個別表示.CheckedChanged
        G_frm計画概要.chk営業収入個別表示.Checked = chk営業収入個別表示.Checked
    End Sub

    Private Sub chk営業支出個別表示_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk営業支出個別表示.CheckedChanged
        G_frm計画概要.chk営業支出個別表示.Checked = chk営業支出個別表示.Checked
    End Sub

    Private Sub chk営業外収入個別表示_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk営業外収入個別表示.CheckedChanged
        G_frm計画概要.chk営業外収入個別表示.Checked = chk営業外収入個別表示.Checked
    End Sub

    Private Sub chk営業外支出個別表示_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk営業外支出個別表示.CheckedChanged
        G_frm計画概要.chk営業外支出個別表示.Checked = chk営業外支出個別表示.Checked
    End Sub

    Private Sub chkその他課税所得個別表示_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkその他課税所得個別表示.CheckedChanged
        G_frm計画概要.chkその他課税所得個別表示.Checked = chkその他課税所得個別表示.Checked
    End Sub

    Private Sub chk手元資金個別表示_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk手元資金個別表示.CheckedChanged
        G_frm計画概要.chk手元資金個別表示.Checked = chk手元資金個別表示.Checked
    End Sub
End Class
