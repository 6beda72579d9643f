' Validates the six project-cost sheets on the frm事業費 form and copies each accepted row into the
' checked-data table. When every sheet passes, it totals the amounts by processing category onto
' the summary grid and then copies those totals into the checked-data object. データ検査 drives the
' order: it resets m_SBMsg, checks sheets 0 to 5, and then runs 事業費集計 before 事業費取得, because 事業費取得
' reads the summary cells that 事業費集計 writes. Option Compare Text makes the string comparisons
' here, such as the 土/直/間/他 tests, compare in text mode rather than binary mode.
Option Compare Text

Public Class cls事業費計算
    ''' <summary>
    ''' Taken from G_frm事業費 in the constructor. The shared instance is created on first use of the
    ''' type, so it keeps the form reference that existed at that moment.
    ''' </summary>
    Private r_Frm事業費 As frm事業費
    ''' <summary>
    ''' Reset at the start of each データ検査 and filled by 事業費検査. clsデータ検査 reads it through P_エラーMSG.
    ''' </summary>
    Private m_SBMsg As clsStringBuilder

    Public Property P_エラーMSG() As clsStringBuilder
        Get
            Return m_SBMsg
        End Get
        Set(ByVal value As clsStringBuilder)
            m_SBMsg = value
        End Set
    End Property
    ''' <summary>
    ''' Shared instance used by clsデータ検査. Because New is public, other instances can also exist,
    ''' each with its own form reference and message buffer.
    ''' </summary>
    Private Shared m_事業費計算 As New cls事業費計算
    Public Shared Function GetInstance() As cls事業費計算
        Return m_事業費計算
    End Function
    Public Sub New()
        r_Frm事業費 = G_frm事業費
        m_SBMsg = New clsStringBuilder
    End Sub

    '****************************************************************
    ' 返り値    : True:検査OK   False:検査NG
    ' 機能説明  : 事業費のデータ検査を行う
    '****************************************************************
    Public Function データ検査() As Boolean
        Dim i As Integer
        '--------------------------------------------------------------------
        m_SBMsg.Reset(100)

        データ検査 = True

        '事業費のデータチェック
        For i = 0 To 5  ' 事業費シートの数
            ' Every sheet is checked even after one fails, so all error messages are collected and
            ' all bad rows are highlighted in a single run.
            If 事業費検査(r_Frm事業費.Sht事業費(i), Global変数.G_検査済データ.検査DS.tbl事業費) = False Then
                データ検査 = False
            End If
        Next i

        ' Totals are written only when all six sheets passed.
        If データ検査 = True Then
            事業費集計() 'frm事業費の中で使っているので処理順を入れ替え 2010/08/31
            事業費取得() 'frm事業費の中で使っているので処理順を入れ替え 2010/08/31
        End If
    End Function
    '****************************************************************
    ' 機能説明  : 事業費シートの検査メソッド
    ' 引数      : prmShtData () : 各事業費シートへの参照, prmDtble () : 検査済データテーブルへの参照
    ' 戻り値    : True:検査OK   False:検査NG
    '****************************************************************
    Private Function 事業費検査(ByVal prmShtData As clsShtData, _
                                ByRef prmDtble As DataTable) As Boolean

        Dim lngTableno As Integer   'テーブル番号
        ' Column-name to column-index map. It must contain 処理区分 and 金額, or the lookups below throw
        ' KeyNotFoundException before the Try block.
        Dim mP_列名2IDX As Dictionary(Of String, Integer) = prmShtData.P_列名2IDX
        Dim Dic入力規則 As New Dictionary(Of String, Boolean)
        Dim mDic必須入力 As Dictionary(Of String, Boolean)
        Dim aryIntColIdx() As Integer

        Dim str As String
        Dim fp As FarPoint.Win.Spread.SheetView
        Dim blnRow As Boolean
        Dim drNew As DataRow

        '--------------------------------------------------------------------

        Dic入力規則.Add("項目名", True) '必須入力:True 任意入力:False
        Dic入力規則.Add("金額", False)
        mDic必須入力 = Dic入力規則

        aryIntColIdx = New Integer() {mP_列名2IDX("処理区分")}

        事業費検査 = True

        fp = prmShtData.P_SheetView

        Dim str事業費区分名 As String = Nothing
        ' The sheet is identified by reference against the form's six sheets. Any sheet other than
        ' indexes 0 to 4 is treated as その他.
        If prmShtData Is r_Frm事業費.Sht事業費(0) Then
            str事業費区分名 = "土地取得費"
        ElseIf prmShtData Is r_Frm事業費.Sht事業費(1) Then
            str事業費区分名 = "施設建設費"
        ElseIf prmShtData Is r_Frm事業費.Sht事業費(2) Then
            str事業費区分名 = "什器備品費"
        ElseIf prmShtData Is r_Frm事業費.Sht事業費(3) Then
            str事業費区分名 = "設計料"
        ElseIf prmShtData Is r_Frm事業費.Sht事業費(4) Then
            str事業費区分名 = "開業費"
        Else
            str事業費区分名 = "その他"
        End If
        lngTableno = GetCd(PF.事業費表, str事業費区分名)
        ' The full-width colon is appended after the GetCd lookup, so the lookup uses the bare
        ' name while messages start with, for example, "設計料：".
        str事業費区分名 &= "："

        Try
            With fp

                ' The row-header colors are cleared first, so that only rows failing this run end
                ' up marked Aqua at the bottom of the loop.
                RowHeaderColorClearEx(fp, 19)

                ' Only the first 20 rows, indexes 0 to 19, are examined. Rows below them are never
                ' checked or copied.
                For dblRowIdx As Integer = 0 To 19
                    blnRow = True
                    ' Column 1 drives the filter. A row whose text is "無" or empty is skipped
                    ' without checking or copying.
                    str = .GetText(dblRowIdx, 1)

                    '金額のデータ有の場合処理
                    If str <> "無" Then

                        '例外入力のチェック(金額以外)
                        If str = "" Then
                            Continue For
                        End If

                        '1行データが皆無の場合は検査対象としない。
                        If 行データは皆無かEx(fp, dblRowIdx, 0, mP_列名2IDX("金額"), aryIntColIdx) Then Continue For

                        '共通検査
                        If prmShtData.入力検査(dblRowIdx, mDic必須入力) = False Then
                            'エラーメッセージ版
                            m_SBMsg.ConcFormat("{0}{1} 行目のデータに誤りがあります。", str事業費区分名, dblRowIdx + 1)
                            ' The sheet's own error detail is appended after the row message. For
                            ' row index 2 on the first sheet, the message starts "土地取得費：3
                            ' 行目のデータに誤りがあります。".
                            m_SBMsg.AppendFormat("　{0}", prmShtData.P_ErrorMsg)
                            blnRow = False
                        End If

                        ' This runs even if 入力検査 already failed, so a single row can produce both
                        ' messages.
                        If Not CheckCd(PF.事業費区分, fp.Cells(dblRowIdx, mP_列名2IDX("処理区分")).Text) Then
                            m_SBMsg.ConcFormat("{0}{1} 行目の「処理区分」が不正です。", str事業費区分名, dblRowIdx + 1)
                            blnRow = False
                        End If

                        If blnRow = True Then
                            '個別の検査

                            '金額が0未満の場合はエラーに(マイナス値不可)
                            If blnRow = True Then
                                ' Reached only when both earlier checks passed. A value of -1
                                ' fails, while 0 is accepted.
                                If fp.Cells(dblRowIdx, mP_列名2IDX("金額")).Value < 0 Then
                                    m_SBMsg.ConcFormat("{0}{1}番目:金額は0以上の金額を入力してください。", str事業費区分名, dblRowIdx + 1)
                                    blnRow = False
                                End If
                            End If
                        End If

                        If blnRow = True Then
                            'チェック済みデータテーブルへの設定
                            '検査済データテーブルは入力セルではなく項目単位に保存
                            drNew = prmDtble.NewRow
                            ' The sheet row is converted to a data row and then tagged with the
                            ' property number, this sheet's table number and the zero-based row
                            ' index, so rows from different sheets stay distinguishable in the one
                            ' table.
                            r_Frm事業費.D2S事業費.ShtRow2DbRow(fp, dblRowIdx, drNew, Nothing)
                            drNew("物件番号") = G_物件データ.P_物件番号
                            drNew("テーブル番号") = lngTableno
                            drNew("行番号") = dblRowIdx
                            prmDtble.Rows.Add(drNew)
                        Else
                            fp.RowHeader.Rows(dblRowIdx).BackColor = Color.Aqua
                            事業費検査 = False
                        End If

                    End If
                Next dblRowIdx
            End With
            fp = Nothing
        Catch ex As Exception
            ' An exception fails the sheet but only traces the message. m_SBMsg gets no text for
            ' it, so the check can return False with no message.
            Trace.WriteLine(ex.Message)
            事業費検査 = False
        End Try

    End Function
    '****************************************************************
    ' 機能説明  : 事業費の集計を行う
    ' 備考      : 2010/8/30 byRef var as type 追加
    '****************************************************************
    Public Sub 事業費集計()
        ' All four running totals are Integer. A sum beyond the Integer range raises
        ' OverflowException, which the Catch below rethrows.
        Dim dbl土地 As Integer = 0
        Dim dbl直接 As Integer = 0
        Dim dbl間接 As Integer = 0
        Dim dblその他 As Integer = 0
        Dim dbl合計 As Integer
        Dim lngMoney As Integer
        Dim bufSheets() As FarPoint.Win.Spread.SheetView
        Dim bufSheet As FarPoint.Win.Spread.SheetView
        Dim i As Integer
        Dim str As String
        Dim fp As FarPoint.Win.Spread.SheetView

        '--------------------------------------------------------------------
        ' 各シートのデータから集計処理
        Try

            ' The same six sheets are taken directly from the spread controls, in the same order
            ' as Sht事業費.
            ReDim bufSheets(5)
            bufSheets(0) = r_Frm事業費.FpSpd土地取得費.Sheets(0)
            bufSheets(1) = r_Frm事業費.FpSpd施設建設.Sheets(0)
            bufSheets(2) = r_Frm事業費.FpSpd什器備品.Sheets(0)
            bufSheets(3) = r_Frm事業費.FpSpd設計料.Sheets(0)
            bufSheets(4) = r_Frm事業費.FpSpd開業費.Sheets(0)
            bufSheets(5) = r_Frm事業費.FpSpdその他.Sheets(0)
            For Each bufSheet In bufSheets

                fp = bufSheet

                With fp
                    For i = 0 To GetUsedLastRowEx(fp, FarPoint.Win.Spread.NonEmptyItemFlag.Data, True, r_Frm事業費.列名2IDX事業費("項目名"), r_Frm事業費.列名2IDX事業費("金額"))
                        lngMoney = Str2Int(.GetText(i, r_Frm事業費.列名2IDX事業費("金額")))
                        str = .GetText(i, r_Frm事業費.列名2IDX事業費("処理区分"))

                        ' Only 土, 直, 間 and 他 add to a total; rows with any other category are
                        ' ignored. For example, rows 土 1000, 直 500 and 直 300 give 土地 1000, 直接 800
                        ' and 合計 1800.
                        If str = "土" Then
                            '土地取得費
                            dbl土地 = dbl土地 + lngMoney
                        ElseIf str = "直" Then
                            '直接工事費
                            dbl直接 = dbl直接 + lngMoney
                        ElseIf str = "間" Then
                            '間接工事費
                            dbl間接 = dbl間接 + lngMoney
                        ElseIf str = "他" Then
                            'その他
                            dblその他 = dblその他 + lngMoney
                        End If
                    Next i
                End With
            Next bufSheet

            ' 事業費 合計
            dbl合計 = dbl土地 + dbl直接 + dbl間接 + dblその他

            ' 各金額の設定
            With r_Frm事業費.FpSp事業費集計.Sheets(0)
                ' Summary rows 0 to 4 of column 1 hold land, direct, indirect, other and the grand
                ' total. 事業費取得 reads back these exact cells.
                .SetValue(0, 1, dbl土地)
                .SetValue(1, 1, dbl直接)
                .SetValue(2, 1, dbl間接)
                .SetValue(3, 1, dblその他)
                .SetValue(4, 1, dbl合計)
            End With
        Catch ex As Exception
            ' Rethrows the original exception to the caller without adding anything.
            Throw
        End Try

    End Sub
    '****************************************************************
    ' 機能説明  : 事業費の集計値を取得する
    '****************************************************************
    Public Sub 事業費取得()
        Dim chkD As clsデータ検査

        'フォーム上にある部門毎の集計を構造体へ代入
        chkD = G_検査済データ
        ' Converts the cells written by 事業費集計 back to Integer, so 事業費集計 must run first for these
        ' values to be current.
        chkD.P_土地取得費等 = CType(r_Frm事業費.FpSp事業費集計.Sheets(0).Cells(0, 1).Value, Integer)
        chkD.P_直接工事費 = CType(r_Frm事業費.FpSp事業費集計.Sheets(0).Cells(1, 1).Value, Integer)
        chkD.P_間接工事費 = CType(r_Frm事業費.FpSp事業費集計.Sheets(0).Cells(2, 1).Value, Integer)
        chkD.P_その他 = CType(r_Frm事業費.FpSp事業費集計.Sheets(0).Cells(3, 1).Value, Integer)
        chkD.P_事業費合計 = CType(r_Frm事業費.FpSp事業費集計.Sheets(0).Cells(4, 1).Value, Integer)
        chkD = Nothing
    End Sub

End Class
