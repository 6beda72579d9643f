' Validates one of three operating grids (revenue, expenses, or taxes and dues) row by row, copies
' accepted rows into the matching checked-data table, and then turns the automatic rows of that
' table into yearly amounts. A SetForm overload must run first, because it fixes the table, the
' sheet, the sheet-to-row binder and the category text that データ検査 and 営業収支計算 both read. データ検査
' fills r_DataTable and collects messages in m_SBMsg. 営業収支計算 reads those rows back, combines each
' with rise and operating rates, and writes the results into 計算値 under keys built from the
' category and row position.
Option Compare Text

Public Class cls営業収支計算

    ''' <summary>
    ''' Accumulated messages; データ検査 and 営業収支計算 each reset it at their start, so it holds only the
    ''' latest run's text.
    ''' </summary>
    Private m_SBMsg As clsStringBuilder
    Private r_DataTable As Data.DataTable
    Private r_ShtData As clsShtData
    Private r_D2S営業収支 As BindDb2Spd
    ''' <summary>
    ''' Category text set by SetForm; it chooses the checked-column set, prefixes every message, and
    ''' forms the "category-index" keys passed to G_項目名2行番号 and the category passed to 稼働率行取得.
    ''' </summary>
    Private m_区分 As String

    Public ReadOnly Property P_エラーMSG() As clsStringBuilder
        Get
            Return (m_SBMsg)
        End Get
    End Property

    Public Sub New()
        m_SBMsg = New clsStringBuilder
    End Sub


    ''' <summary>
    ''' Each overload binds the same four fields to a different form and table, so whichever
    ''' overload ran last decides what the next validation or calculation works on.
    ''' </summary>
    Public Sub SetForm(ByRef prmFrm As frm営業収入)
        r_DataTable = G_検査済データ.検査DS.tbl営業収入
        r_ShtData = prmFrm.Sht営業収入
        r_D2S営業収支 = prmFrm.D2S営業収入
        m_区分 = "営業収入"
    End Sub


    Public Sub SetForm(ByRef prmFrm As frm営業支出)
        r_DataTable = G_検査済データ.検査DS.tbl営業支出
        r_ShtData = prmFrm.Sht営業支出
        r_D2S営業収支 = prmFrm.D2S営業支出
        m_区分 = "営業支出"
    End Sub

    Public Sub SetForm(ByRef prmFrm As frm租税公課)
        r_DataTable = G_検査済データ.検査DS.tbl税金
        r_ShtData = prmFrm.Sht租税公課
        r_D2S営業収支 = prmFrm.D2S租税公課
        m_区分 = "租税公課"
    End Sub

    ''' <summary>
    ''' Checks grid rows 0 to 14 by their 処理区分 text and appends accepted rows to r_DataTable.
    ''' Returns False if any automatic row fails or an exception occurs. A failed row gets an Aqua
    ''' row header and a message, and the loop goes on, so every bad row is reported in one pass.
    ''' </summary>
    Public Function データ検査() As Boolean
        Dim dic As Dictionary(Of String, Integer) = r_ShtData.P_列名2IDX
        Dim bln As Boolean
        Dim r2m As String
        Dim intIdx As Integer
        Dim idxWork As Integer
        Dim UseDB列名() As String = {"物件番号", "行番号"}
        Dim intWARU_TEKI As Integer
        Dim strWork As String
        Dim dblWork As Double
        Dim drWork As Data.DataRow
        Dim Dic検査対象列 As New Dictionary(Of String, Boolean)

        データ検査 = True
        r2m = m_区分 & "："
        ' Only the revenue and expense grids carry a consumption-tax column, so the tax-and-dues
        ' set leaves out 消費税; the 半自動 branch below checks for that key to decide whether to fill
        ' the tax code.
        If m_区分 = "営業収入" OrElse m_区分 = "営業支出" Then
            Dic検査対象列 = New Dictionary(Of String, Boolean) From {
                {"項目名", True},
                {"金額", True},
                {"消費税", True},
                {"導入年", True},
                {"更新年", True},
                {"上昇率", True},
                {"1年度", False},
                {"2年度", False},
                {"3年度", False},
                {"変更年", False},
                {"稼働率", False},
                {"変更年_2", False},
                {"稼働率_2", False},
                {"変更年_3", False},
                {"稼働率_3", False},
                {"処理区分", False}
            }
        Else
            Dic検査対象列 = New Dictionary(Of String, Boolean) From {
                {"項目名", True},
                {"金額", True},
                {"導入年", True},
                {"更新年", True},
                {"上昇率", True},
                {"1年度", False},
                {"2年度", False},
                {"3年度", False},
                {"変更年", False},
                {"稼働率", False},
                {"変更年_2", False},
                {"稼働率_2", False},
                {"変更年_3", False},
                {"稼働率_3", False},
                {"処理区分", False}
            }
        End If


        m_SBMsg.Reset(100)

        Try
            With r_ShtData.P_SheetView
                ' Header colors are cleared before the loop so that the Aqua marks set at its end
                ' reflect only this run.
                RowHeaderColorClearEx(r_ShtData.P_SheetView, 14)

                For intIdx = 0 To 14
                    bln = True
                    strWork = .GetText(intIdx, dic("処理区分"))
                    Select Case strWork
                        ' 無処理 rows fall through with bln still True, so they are neither stored
                        ' nor flagged.
                        Case "無処理"

                        Case ""

                            Continue For 'データなし ただし、行間空白行指定なら継続！

                        Case "自動"

                            ' bln stays False until the row passes every check; each GoTo below
                            ' lands on the label with it still False, which flags the row.
                            bln = False
                            If Not r_ShtData.入力検査(intIdx, Dic検査対象列) Then
                                m_SBMsg.ConcFormat("{0}{1} 行目のデータに誤りがあります。", r2m, intIdx + 1)
                                m_SBMsg.AppendFormat("　{0}", r_ShtData.P_ErrorMsg)
                                GoTo Continue_行ループ
                            End If

                            If .Cells(intIdx, dic("金額")).Value < 0 Then
                                m_SBMsg.ConcFormat("{0}：　{1}行 [金額]のデータに不正があります。", r2m, intIdx + 1)
                                GoTo Continue_行ループ
                            End If
                            ' 導入年 must lie in 1 to 100; 更新年 gets only the upper bound, in the loop
                            ' below.
                            If .Cells(intIdx, dic("導入年")).Value < 1 OrElse 100 < .Cells(intIdx, dic("導入年")).Value Then
                                m_SBMsg.ConcFormat("{0}：　{1}行 [導入年]のデータに不正があります。導入年は1年以上計算年数未満にしてください", r2m, intIdx + 1)
                                GoTo Continue_行ループ
                            End If

                            For Each idxWork In {dic("導入年"), dic("更新年")}
                                If 100 < .Cells(intIdx, idxWork).Value Then
                                    m_SBMsg.ConcFormat("{0}：　{1}行 [導入年]あるいは[更新年]のデータに不正があります。", r2m, intIdx + 1)
                                    GoTo Continue_行ループ
                                End If
                            Next

                            ' 上昇率 only has to parse as a number; no range is enforced on it.
                            If Not Double.TryParse(.GetText(intIdx, dic("上昇率")), dblWork) Then
                                m_SBMsg.ConcFormat("{0}：　{1}行 [上昇率]のデータに不正があります。", r2m, intIdx + 1)
                                GoTo Continue_行ループ
                            End If

                            '<稼働率チェック>
                            '●[稼働率]は数字　0-100
                            '●[稼働率]が入ってたら[変更年]　必須
                            For intWARU_TEKI = dic("1年度") To dic("3年度")
                                ' The loop walks column indexes from 1年度 to 3年度, so those columns
                                ' must sit next to each other in the sheet. The first year is
                                ' required. For later years the first blank ends the check, so a
                                ' blank 2年度 leaves 3年度 unchecked. Each filled value must parse and
                                ' lie in 0 to 100.
                                If intWARU_TEKI = dic("1年度") Then
                                    If .GetText(intIdx, intWARU_TEKI) = "" Then
                                        m_SBMsg.ConcFormat("{0}：　{1}行 " & "1年目稼働率が必要です。" & "[稼働率]は、0～100％の数字です。", r2m, intIdx + 1)
                                        GoTo Continue_行ループ
                                    End If
                                Else
                                    If .GetText(intIdx, intWARU_TEKI) = "" Then
                                        Exit For
                                    End If
                                End If

                                If Not Double.TryParse(.GetText(intIdx, intWARU_TEKI), dblWork) Then
                                    m_SBMsg.ConcFormat("{0}：　{1}行 [稼働率]は、0～100％の数字です。", r2m, intIdx + 1)
                                    GoTo Continue_行ループ
                                End If

                                If dblWork < 0 OrElse 100 < dblWork Then
                                    m_SBMsg.ConcFormat("{0}：　{1}行 [稼働率]は、0～100％の数字です。", r2m, intIdx + 1)
                                    GoTo Continue_行ループ
                                End If
                            Next

                            ' Each 変更年 column is read together with the column right after it as
                            ' its rate, and a pair that is blank in both cells ends the check.
                            ' Otherwise the year and rate must both be nonzero, the year must be 4
                            ' to 100 and the rate 0 to 100. For example, 変更年 3 with 稼働率 80 is
                            ' rejected because 3 is below 4.
                            For Each idxWork In {dic("変更年"), dic("変更年_2"), dic("変更年_3")}

                                If .GetText(intIdx, idxWork) = "" AndAlso .GetText(intIdx, idxWork + 1) = "" Then
                                    Exit For
                                End If

                                If .GetValue(intIdx, idxWork) = 0 AndAlso 0 < .GetValue(intIdx, idxWork + 1) Then
                                    m_SBMsg.ConcFormat("{0}：　{1}行 [変更年]の入力がありません。", r2m, intIdx + 1)
                                    GoTo Continue_行ループ
                                End If

                                If 0 < .GetValue(intIdx, idxWork) AndAlso .GetValue(intIdx, idxWork + 1) = 0 Then
                                    m_SBMsg.ConcFormat("{0}：　{1}行 [稼働率]の入力がありません。", r2m, intIdx + 1)
                                    GoTo Continue_行ループ
                                End If

                                If DB2Int(.GetValue(intIdx, idxWork)) < 4 OrElse 100 < .GetValue(intIdx, idxWork) Then
                                    m_SBMsg.ConcFormat("{0}：　{1}行 [稼働率変更年]は、4から計算年までのデータにしてください。", r2m, intIdx + 1)
                                    GoTo Continue_行ループ
                                End If

                                If DB2Dbl(.GetValue(intIdx, idxWork + 1)) < 0 OrElse 100 < .GetValue(intIdx, idxWork + 1) Then
                                    m_SBMsg.ConcFormat("{0}：　{1}行 [稼働率]は、0～100％の数字にしてください。", r2m, intIdx + 1)
                                    GoTo Continue_行ループ
                                End If
                            Next

                            'この行のデータは検査ＯＫ
                            drWork = r_DataTable.NewRow
                            ' 物件番号 and 行番号 are passed to the binder in UseDB列名 and are then set
                            ' here from the current property number and the zero-based grid row
                            ' index.
                            r_D2S営業収支.ShtRow2DbRow(r_ShtData.P_SheetView, intIdx, drWork, UseDB列名)
                            drWork("物件番号") = G_物件データ.P_物件番号
                            drWork("行番号") = intIdx
                            r_DataTable.Rows.Add(drWork)
                            bln = True


                        ' Stored without validation, with only the name and codes. The
                        ' consumption-tax code, in the grids that have it, is always 無.
                        Case "半自動", "空白行"
                            drWork = r_DataTable.NewRow
                            drWork("名称") = .Cells(intIdx, dic("項目名")).Text
                            drWork("処理区分") = GetCd(PF.営業費処理区分, strWork)
                            If Dic検査対象列.ContainsKey("消費税") Then drWork("消費税処理区分") = GetCd(PF.消費税処理区分, "無")
                            drWork("物件番号") = G_物件データ.P_物件番号
                            drWork("行番号") = intIdx
                            r_DataTable.Rows.Add(drWork)
                            bln = True

                        Case Else
                            ' Any other 処理区分 text wipes the whole grid row, and bln stays True, so
                            ' the row is not flagged.
                            .ClearRange(intIdx, 0, 1, .ColumnCount, True)
                            bln = True
                    End Select

Continue_行ループ:

                    If Not bln Then
                        .RowHeader.Rows(intIdx).BackColor = Color.Aqua
                        データ検査 = False
                    End If
                Next

            End With

        Catch ex As Exception
            ' An exception ends the whole loop; rows already added stay in r_DataTable.
            Trace.WriteLine("営業データ検査" & ex.Message)
            m_SBMsg.ConcFormat("システムエラー　営業データ検査 : {0}", ex.Message)
            データ検査 = False
        End Try

    End Function

    ''' <summary>
    ''' For every 自動 row with an amount of at least 0.000001, writes one value per calculation year,
    ''' from 開始年 onward, into 計算値. Each value is amount × rise rate/100 × operating rate/100, times
    ''' (1 + consumption-tax rate) when the row's format has tax code 1. For example, amount
    ''' 1,000,000 with rise 102 and operating 90 gives 918,000, which becomes 1,009,800 at a 0.1 tax
    ''' rate. Returns True with nothing written when the table is missing or empty, and False on an
    ''' exception.
    ''' </summary>
    Public Function 営業収支計算() As Boolean

        Const 消費税処理区分_有 As Integer = 1

        If r_DataTable Is Nothing OrElse r_DataTable.Rows.Count = 0 Then
            Return True
        End If

        Dim shtRsv As FarPoint.Win.Spread.SheetView = G_frm稼働率等.FpSpd稼働率等_Sheet1

        Dim int稼働率Start As Integer = r_DataTable.Columns.Item("1年度稼働率").Ordinal
        Dim dbl消費税率 As Double

        Dim s稼働率 As cls稼働率
        Dim dbl計算値 As Double

        Dim v率制御 As frm稼働率等.strct稼働率
        Dim int表示列 As Integer = G_frm稼働率等.Sht列名2IDX("表示")

        Dim strZEIMEI As String
        Dim dblWork As Double
        Dim intWork As Integer
        Dim intWork2 As Integer
        Dim intIndex As Integer

        Dim dblGKSDD上昇率 As Double
        Dim dblIJKGHJGs As Double
        Dim GKSDDS As Double
        Dim Kari上昇率 As Double
        Dim Kari稼働率 As Double

        Const 計算値_1年度目 As Integer = 1

        営業収支計算 = True
        ' Turns the tax rate into a multiplier; for example, 0.1 becomes 1.1.
        dbl消費税率 = 1 + G_検査済データ.P_消費税率
        m_SBMsg.Reset(100)

        Try

            shtRsv = G_frm稼働率等.FpSpd稼働率等_Sheet1
            ' PP is applied to intIndex before any skip, so every table row goes through it,
            ' including skipped ones; the resulting index forms the "category-index" key for the
            ' result row.
            intIndex = -1
            For Each dr As Data.DataRow In r_DataTable.Rows
                PP(intIndex)
                If GetName(PF.営業費処理区分, DB2Int(dr("処理区分"))) <> "自動" Then
                    Continue For
                End If

                dblWork = DB2Dbl(dr("金額"))
                If dblWork < 0.000001 Then
                    Continue For
                End If

                strZEIMEI = DB2Str(dr("名称"))
                intWork = DB2Int(dr("開始年"))
                intWork2 = DB2Int(dr("更新年"))
                dblGKSDD上昇率 = DB2Dbl(dr("上昇率"))

                ' By category and item name, the shared rate form decides whether the rise and
                ' operating rates come from its table rows or from the data row itself. cls稼働率 is
                ' rebuilt from the row only when at least one of the two rates needs it.
                v率制御 = G_frm稼働率等.稼働率行取得(m_区分, strZEIMEI)

                If Not v率制御.bln上昇率表データを使う OrElse Not v率制御.bln稼働率表データを使う Then
                    s稼働率 = New cls稼働率
                    s稼働率.稼働率Dr2Cls(m_区分, dr)
                End If

                For 今回の計算年 = 1 To G_検査済データ.P_計算年数
                    ' Years before 開始年 are left unwritten; 更新年, read above, does not affect this
                    ' loop.
                    If intWork <= 今回の計算年 Then
                        dblIJKGHJGs = dblWork
                        If v率制御.bln上昇率表データを使う Then
                            ' The table column for a year is 表示 plus the year, so year 1 sits just
                            ' right of 表示. A blank cell converts to 0, and the sheet cell is then
                            ' set to 0.0.
                            Kari上昇率 = CDbl(shtRsv.GetValue(v率制御.上昇率表RowIdx, int表示列 + 今回の計算年))
                            If shtRsv.Cells(v率制御.上昇率表RowIdx, int表示列 + 今回の計算年).Text = "" Then
                                shtRsv.SetValue(v率制御.上昇率表RowIdx, int表示列 + 今回の計算年, 0.0)
                            End If
                            dblIJKGHJGs = dblWork * (Kari上昇率 / 100)
                        Else
                            dblIJKGHJGs = dblWork * s稼働率.m_lst上昇率(今回の計算年) / 100   '今回の計算年
                        End If
                        If v率制御.bln稼働率表データを使う Then
                            Kari稼働率 = CDbl(shtRsv.GetValue(v率制御.稼働率表RowIdx, int表示列 + 今回の計算年))
                            If shtRsv.Cells(v率制御.稼働率表RowIdx, int表示列 + 今回の計算年).Text = "" Then
                                shtRsv.SetValue(v率制御.稼働率表RowIdx, int表示列 + 今回の計算年, 0.0)
                            End If

                            GKSDDS = Kari稼働率 / 100
                        Else
                            GKSDDS = s稼働率.m_lst稼働率(今回の計算年) / 100
                        End If

                        dbl計算値 = dblIJKGHJGs * GKSDDS

                        ' Both the row format and the result row are found through the
                        ' "category-index" key, so intIndex has to match the layout's numbering of
                        ' this category's rows.
                        If G_Spd行書式(G_項目名2行番号(String.Format("{0}-{1}", m_区分, intIndex))).消費税処理区分 = 消費税処理区分_有 Then
                            dbl計算値 *= dbl消費税率
                        End If
                        計算値(G_項目名2行番号(String.Format("{0}-{1}", m_区分, intIndex)), 計算値_1年度目 + 今回の計算年) = dbl計算値

                    End If

                Next
            Next

            営業収支計算 = True

        Catch ex As Exception
            ' On failure only the trace receives the message; m_SBMsg stays empty after the reset
            ' above.
            Trace.WriteLine(ex.Message)
            営業収支計算 = False
        End Try
    End Function


End Class
