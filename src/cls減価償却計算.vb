' Validates the depreciation grid, copies accepted rows into the checked depreciation table, and
' then writes yearly depreciation amounts into 計算値 using the straight-line or declining-balance
' method. A single shared instance is created with the class and handed out by GetInstance; its
' constructor takes the depreciation form and makes a connection for reading the statutory-rate
' table. データ検査 must fill tbl減価償却 before 減価償却計算 reads it, and 減価償却計算 passes each usable row to 定額
' or 定率.
Option Compare Text

Public Class cls減価償却計算

    '処理区分に注意！

    Private r_Frm減価償却 As frm減価償却
    '減価償却計算用接続文字列
    Private m_syscon As Common.DbConnection

    Private m_SB減価償却 As clsStringBuilder

    ''' <summary>
    ''' Built when the class is first used, so G_frm減価償却 and the access settings are read at that
    ''' moment.
    ''' </summary>
    Private Shared m_減価償却計算 As cls減価償却計算 = New cls減価償却計算()

    Public Property P_エラーMSG() As Object
        Get
            Return m_SB減価償却
        End Get
        Set(ByVal value As Object)
            m_SB減価償却 = value
        End Set
    End Property

    Public Shared Function GetInstance() As cls減価償却計算
        Return m_減価償却計算
    End Function

    Public Sub New()
        r_Frm減価償却 = G_frm減価償却

        '減価償却テーブルからの計算用
        m_syscon = MakeConnection(clsAccessInfo.GetInstance.P_SysConnectionString)

        m_SB減価償却 = New clsStringBuilder
    End Sub


    ''' <summary>
    ''' Checks grid rows 0 to 14 by their 処理区分 text. 自動 rows are fully checked and stored, 半自動 and
    ''' 空白行 rows keep only the name and codes, blank and 無処理 rows are skipped, and any other text
    ''' clears the row. A failure turns the row header Aqua and makes the result False; an exception
    ''' goes to SystemAbort.
    ''' </summary>
    Public Function データ検査() As Boolean
        Dim dic As Dictionary(Of String, Integer) = r_Frm減価償却.Sht列名2IDX
        Dim bln As Boolean
        Dim UseDB列名() As String
        Dim intIdx As Integer
        Dim strWork As String

        Dim Dic検査対象列 As New Dictionary(Of String, Boolean)

        Dic検査対象列.Add("項目名", True)
        Dic検査対象列.Add("金額", True)
        Dic検査対象列.Add("導入年", True)
        Dic検査対象列.Add("償却年数", True)

        UseDB列名 = New String() {"物件番号", "行番号"}

        データ検査 = True
        Dim row As Data.DataRow
        Dim r As Data.DataRow

        m_SB減価償却.Reset(100)
        Try
            With r_Frm減価償却.Sht減価償却.P_SheetView
                RowHeaderColorClearEx(r_Frm減価償却.Sht減価償却.P_SheetView, 14)

                For intIdx = 0 To 14
                    bln = True
                    strWork = .GetText(intIdx, dic("処理区分"))

                    Select Case strWork
                        Case "無処理"
                            Continue For

                        Case ""
                            Continue For 'データなし ただし、行間空白行指定なら継続！

                        Case "自動"

                            bln = False
                            If Not r_Frm減価償却.Sht減価償却.入力検査(intIdx, Dic検査対象列) Then
                                m_SB減価償却.ConcFormat("減価償却 {0} 行目のデータに誤りがあります。", intIdx + 1)
                                m_SB減価償却.AppendFormat("　{0}", r_Frm減価償却.Sht減価償却.P_ErrorMsg)
                                GoTo Continue_行ループ
                            End If

                            ' Besides the shared input check, 償却方法 must not be blank, 金額 must not
                            ' be negative, and 導入年 and 償却年数 must lie in 0 to 100.
                            If .Cells(intIdx, dic("償却方法")).Text = "" Then
                                m_SB減価償却.ConcFormat("減価償却 {0} 行目の「償却方法」は空白ではいけません。", intIdx + 1)
                                GoTo Continue_行ループ
                            End If

                            If .Cells(intIdx, dic("金額")).Value < 0 Then
                                m_SB減価償却.ConcFormat("減価償却： {0}行 [金額]データに不正があります。", intIdx + 1)
                                GoTo Continue_行ループ
                            End If
                            If .Cells(intIdx, dic("導入年")).Value < 0 OrElse 100 < .Cells(intIdx, dic("導入年")).Value Then
                                m_SB減価償却.ConcFormat("減価償却： {0}行 [導入年]データに不正があります。", intIdx + 1)
                                GoTo Continue_行ループ
                            End If
                            If .Cells(intIdx, dic("償却年数")).Value < 0 OrElse 100 < .Cells(intIdx, dic("償却年数")).Value Then
                                m_SB減価償却.ConcFormat("減価償却： {0}行 [償却年数]データに不正があります。", intIdx + 1)
                                GoTo Continue_行ループ
                            End If

                            '正常なデータ
                            row = G_検査済データ.検査DS.tbl減価償却.NewRow
                            r_Frm減価償却.D2S減価償却.ShtRow2DbRow(G_frm減価償却.FpSpd減価償却_Sheet1, intIdx, row, UseDB列名)
                            row.Item("物件番号") = G_物件データ.P_物件番号
                            row.Item("行番号") = intIdx
                            G_検査済データ.検査DS.tbl減価償却.Rows.Add(row)
                            bln = True

                        Case "半自動", "空白行"
                            r = G_検査済データ.検査DS.tbl減価償却.NewRow
                            '名称。
                            r.Item("名称") = .Cells(intIdx, dic("項目名")).Text '★「計」や「合計」等があったら、もう一考。
                            r.Item("処理区分") = GetCd(PF.営業費処理区分, strWork)

                            r.Item("物件番号") = G_物件データ.P_物件番号
                            r.Item("行番号") = intIdx
                            G_検査済データ.検査DS.tbl減価償却.Rows.Add(r)
                            bln = True

                        Case Else
                            .ClearRange(intIdx, 0, 1, .ColumnCount, True)

                    End Select

Continue_行ループ:

                    If Not bln Then
                        .RowHeader.Rows(intIdx).BackColor = Color.Aqua
                        データ検査 = False
                    End If

                Next
            End With
        Catch ex As Exception
            データ検査 = False
            SystemAbort("減価償却計算 : データ検査 : " & ex.Message)
        End Try
    End Function

    Public Function 減価償却計算() As Boolean
        Dim intIndex As Integer
        Dim r As RendarenDS.tbl減価償却Row
        Dim ht As Hashtable
        Dim rowidx As Integer
        Dim str償却方法 As String

        減価償却計算 = True  '戻り値初期化

        ' When P_減価償却数 is zero or less, nothing is written and the result is True.
        If G_検査済データ.P_減価償却数 <= 0 Then  '計算結果はゼロで良し
            Return True
        End If
        Try
            intIndex = -1
            For Each r In G_検査済データ.検査DS.tbl減価償却.Rows
                PP(intIndex)
                If GetName(PF.営業費処理区分, r.処理区分) <> "自動" Then
                    Continue For
                End If
                With r
                    ' Validation allows 償却年数 to be 0, but such rows, and any outside 1 to 100, are
                    ' skipped here before the rate lookup.
                    If .償却年数 < 1 OrElse 100 < .償却年数 Then
                        Continue For
                    End If

                    ' Rates for the row's useful life come from tbl法定減価償却率 through the system
                    ' connection. 定率法 uses 定率法償却率, 改定償却率 and 保証率, while 定額法 uses only 定額法償却率.
                    ht = 行値取得Hash(m_syscon, "SELECT * FROM tbl法定減価償却率 where 年 = " & .償却年数)
                    rowidx = G_項目名2行番号(E_項目名.減価償却.ToString & "-" & intIndex)
                    str償却方法 = GetName(PF.減価償却方法, .償却方法)

                    ' A method name other than 定額法 or 定率法 writes nothing for the row.
                    If str償却方法 = "定額法" Then
                        定額(rowidx, .金額, .導入年, .償却年数, DB2Dbl(ht.Item("定額法償却率")))
                    ElseIf str償却方法 = "定率法" Then
                        定率(rowidx, CDbl(.金額), CInt(.導入年), CInt(.償却年数), DB2Dbl(ht.Item("定率法償却率")), DB2Dbl(ht.Item("改定償却率")), DB2Dbl(ht.Item("保証率")))
                    End If
                End With
            Next

            減価償却計算 = True

        Catch ex As Exception
            SystemAbort("減価償却計算 : " & ex.Message)
        End Try
    End Function


    ''' <summary>
    ''' Declining balance from 開始年 to the end year (start + years − 1, capped at 計算年数), with year n
    ''' written to column n + 1. Each year charges remaining × 定率法償却率 while that is at least cost ×
    ''' 保証率. In the first year it falls below, the charge becomes remaining × 改定償却率 and stays fixed
    ''' after that. For example, cost 1,000,000 at rate 0.4 with 保証率 0.1 charges 400,000, 240,000
    ''' and 144,000, and then 86,400 &lt; 100,000 switches to the revised charge.
    ''' </summary>
    Sub 定率(ByVal prmRow As Integer, ByVal prm償却対象額 As Double, ByVal prm開始年 As Integer, ByVal prm償却年数 As Integer, _
            ByVal prm定率法償却率 As Double, ByVal prm改定償却率 As Double, ByVal prm保証率 As Double)

        Dim 償却額 As Double
        Dim 残額 As Double
        Dim intLoop As Integer
        Dim dbl償却前帳簿価格 As Double
        Dim 満了年 As Integer
        Dim blnFirst As Boolean
        Dim 保証額 As Double
        Dim wk As Double

        '満了年
        満了年 = prm開始年 + prm償却年数 - 1  '満了年に償却する
        If G_検査済データ.P_計算年数 < 満了年 Then
            満了年 = G_検査済データ.P_計算年数 '計算期間の最終年に償却する
        End If

        blnFirst = True
        保証額 = prm償却対象額 * prm保証率
        残額 = prm償却対象額
        For intLoop = prm開始年 To 満了年
            dbl償却前帳簿価格 = 残額 * prm定率法償却率
            '比較して大きい数とする
            If 保証額 <= dbl償却前帳簿価格 Then
                償却額 = dbl償却前帳簿価格
            ElseIf blnFirst Then
                wk = 残額
                償却額 = wk * prm改定償却率
                blnFirst = False
            End If

            ' Once the charge is not below the remaining value, that year gets remaining − 0.001
            ' and the schedule stops.
            If 償却額 < 残額 Then
                計算値(prmRow, 1 + intLoop) = 償却額
            Else
                計算値(prmRow, 1 + intLoop) = 残額 - 0.001
                Exit For
            End If

            残額 = 残額 - 償却額
        Next


    End Sub

    ''' <summary>
    ''' Straight line over the same year range: a fixed charge of cost × 償却率 each year until it
    ''' would reach the remaining value. For example, cost 1,000,000 at rate 0.2 over five years
    ''' from year 1 writes 200,000 for years 1 to 4. In year 5 the remaining 200,000 is not greater
    ''' than the charge, so 199,999.999 is written and the loop ends.
    ''' </summary>
    Sub 定額(ByVal prmRow As Integer, ByVal prm償却対象額 As Double, ByVal prm開始年 As Integer, ByVal prm償却年数 As Integer, ByVal prm償却率 As Double)

        Dim 残額 As Double
        Dim 償却額 As Double
        Dim intLoop As Integer
        Dim 満了年 As Integer

        満了年 = prm開始年 + prm償却年数 - 1  '満了年に償却する
        If G_検査済データ.P_計算年数 < 満了年 Then
            満了年 = G_検査済データ.P_計算年数 '計算期間の最終年に償却する
        End If

        残額 = prm償却対象額
        償却額 = prm償却対象額 * prm償却率
        For intLoop = prm開始年 To 満了年
            If 償却額 < 残額 Then
                計算値(prmRow, 1 + intLoop) = 償却額
            Else
                計算値(prmRow, 1 + intLoop) = 残額 - 0.001
                Exit For
            End If
            残額 = 残額 - 償却額
        Next
    End Sub

End Class
