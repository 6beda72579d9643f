Option Compare Text

Imports FarPoint.Win.Spread

''' <summary>
''' Checks the four funding grids of frm事業資金 (自己資金, 敷金保証金, 長期借入金, 建設協力金), copies their valid
''' rows into the checked-data tables, and writes the funding schedules into 計算値. 処理区分 is stored as an
''' 営業費処理区分 code, because the result layout decodes every table with that list.
''' </summary>
Public Class cls事業資金計算

    Private Const 行最大 As Integer = 14      '検査する最後の行 (15行)
    Private Const 年数上限 As Integer = 100

    Private m_SBMsg As clsStringBuilder
    ''' <summary>
    ''' 敷金営業収入稼働率連動 of the plan overview, taken at the check so that 再計算 uses the checked state.
    ''' </summary>
    Private m_敷金稼働率連動 As Boolean

    Public Property P_エラーMSG() As clsStringBuilder
        Get
            Return m_SBMsg
        End Get
        Set(ByVal value As clsStringBuilder)
            m_SBMsg = value
        End Set
    End Property

    Private Shared m_事業資金計算 As New cls事業資金計算
    Public Shared Function GetInstance() As cls事業資金計算
        Return m_事業資金計算
    End Function

    ''' <summary>
    ''' G_frm事業資金 is read at each check rather than kept, so the instance may be built before the form.
    ''' </summary>
    Private Sub New()
        m_SBMsg = New clsStringBuilder
    End Sub

#Region "データ検査"

    '****************************************************************
    ' 返り値    : True:検査OK   False:検査NG
    ' 機能説明  : 事業資金(自己資金・敷金保証金・長期借入金・建設協力金)のデータ検査を行う
    '****************************************************************
    Public Function データ検査() As Boolean
        Dim frm As frm事業資金 = G_frm事業資金

        m_SBMsg.Reset(100)
        データ検査 = True

        m_敷金稼働率連動 = G_frm計画概要.chk敷金営業収入稼働率連動.Checked

        With G_検査済データ.検査DS
            If シート検査("自己資金", frm.Sht自己資金, frm.D2S自己資金, .tbl自己資金) = False Then
                データ検査 = False
            End If
            If シート検査("敷金保証金", frm.Sht敷金保証金, frm.D2S敷金保証金, .tbl敷金保証金) = False Then
                データ検査 = False
            End If
            If シート検査("長期借入金", frm.Sht長期借入金, frm.D2S長期借入金, .tbl長期借入金) = False Then
                データ検査 = False
            End If
            If シート検査("建設協力金", frm.Sht建設協力金, frm.D2S建設協力金, .tbl建設協力金) = False Then
                データ検査 = False
            End If
        End With
    End Function

    '****************************************************************
    ' 機能説明  : 事業資金シート1枚の検査。正しい行を検査済データテーブルへ追加する
    ' 引数      : prm区分 : メッセージの見出し兼シートの種類, prmShtData : シート,
    '             prmD2S : シートとテーブルの対応, prmDtble : 検査済データテーブル
    ' 戻り値    : True:検査OK   False:検査NG
    '****************************************************************
    Private Function シート検査(ByVal prm区分 As String, ByVal prmShtData As clsShtData, ByVal prmD2S As BindDb2Spd, ByVal prmDtble As DataTable) As Boolean
        Dim dic As Dictionary(Of String, Integer) = prmShtData.P_列名2IDX
        Dim ColsAddKey As Integer() = New Integer() {dic("物件番号"), dic("行番号")}
        Dim Dic検査対象列 As Dictionary(Of String, Boolean) = 検査対象列取得(prm区分)
        Dim r2m As String = prm区分 & "："
        Dim strWork As String
        Dim strErr As String
        Dim bln As Boolean
        Dim drNew As DataRow

        シート検査 = True

        Try
            With prmShtData.P_SheetView
                RowHeaderColorClearEx(prmShtData.P_SheetView, 行最大)

                For intIdx As Integer = 0 To 行最大
                    '1行データが皆無の場合は検査対象としない
                    If 行データは皆無かEx(prmShtData.P_SheetView, intIdx, 0, .ColumnCount - 1, ColsAddKey) Then Continue For

                    bln = False
                    strWork = .GetText(intIdx, dic("処理区分"))
                    Select Case strWork
                        Case "無処理"
                            Continue For

                        Case "自動"
                            If prmShtData.入力検査(intIdx, Dic検査対象列) = False Then
                                m_SBMsg.ConcFormat("{0}{1} 行目のデータに誤りがあります。", r2m, intIdx + 1)
                                m_SBMsg.AppendFormat("　{0}", prmShtData.P_ErrorMsg)
                            Else
                                strErr = 個別検査(prm区分, prmShtData.P_SheetView, dic, intIdx)
                                If strErr <> "" Then
                                    m_SBMsg.ConcFormat("{0}{1} 行目 {2}", r2m, intIdx + 1, strErr)
                                Else
                                    drNew = prmDtble.NewRow
                                    prmD2S.ShtRow2DbRow(prmShtData.P_SheetView, intIdx, drNew, New String() {"物件番号", "行番号"})
                                    行追加(prmDtble, drNew, intIdx, strWork)
                                    bln = True
                                End If
                            End If

                        ' Stored without amounts: the user types this row's values on the result sheet.
                        Case "半自動"
                            If .GetText(intIdx, dic("項目名")) = "" Then
                                m_SBMsg.ConcFormat("{0}{1} 行目の「項目名」を入力してください。", r2m, intIdx + 1)
                            Else
                                drNew = prmDtble.NewRow
                                drNew("名称") = .GetText(intIdx, dic("項目名"))
                                行追加(prmDtble, drNew, intIdx, strWork)
                                bln = True
                            End If

                        Case ""
                            m_SBMsg.ConcFormat("{0}{1} 行目の「処理区分」を選択してください。", r2m, intIdx + 1)

                        Case Else
                            m_SBMsg.ConcFormat("{0}{1} 行目の「処理区分」が不正です。", r2m, intIdx + 1)
                    End Select

                    If Not bln Then
                        .RowHeader.Rows(intIdx).BackColor = Color.Aqua
                        シート検査 = False
                    End If
                Next
            End With

        Catch ex As Exception
            Trace.WriteLine("事業資金データ検査 " & ex.Message)
            m_SBMsg.ConcFormat("システムエラー　{0}データ検査 : {1}", r2m, ex.Message)
            シート検査 = False
        End Try

    End Function

    Private Sub 行追加(ByVal prmDtble As DataTable, ByVal prmDr As DataRow, ByVal prm行 As Integer, ByVal prm処理区分 As String)
        prmDr("処理区分") = GetCd(PF.営業費処理区分, prm処理区分)
        prmDr("物件番号") = G_物件データ.P_物件番号
        prmDr("行番号") = prm行
        prmDtble.Rows.Add(prmDr)
    End Sub

    ''' <summary>
    ''' Columns checked by 入力検査 for a 自動 row (True: required), by caption.
    ''' </summary>
    Private Function 検査対象列取得(ByVal prm区分 As String) As Dictionary(Of String, Boolean)
        Dim dic As New Dictionary(Of String, Boolean) From {
            {"項目名", True},
            {"金額", True},
            {"導入年", True}
        }
        Select Case prm区分
            Case "敷金保証金"
                dic.Add("連動行", False)
                dic.Add("工事年稼働率", False)
            Case "長期借入金"
                dic.Add("年利", True)
                dic.Add("返済期間", True)
                dic.Add("返済方法", True)
                dic.Add("元金据置", False)
                dic.Add("利子据置", False)
                For k As Integer = 1 To 5
                    dic.Add(金利変更見出し("変更年", k), False)
                    dic.Add(金利変更見出し("変更金利", k), False)
                Next
            Case "建設協力金"
                For Each strCol As String In {"返却金額", "返却据置期間", "返却期間", "賃料連動行", "賃料相殺総額", "年間相殺金額", "相殺開示時期"}
                    dic.Add(strCol, False)
                Next
        End Select
        Return dic
    End Function

    ''' <summary>
    ''' The five 変更年 / 変更金利 captions repeat, so the column dictionary names them 変更年, 変更年_2 … 変更年_5.
    ''' </summary>
    Private Function 金利変更見出し(ByVal prm見出し As String, ByVal k As Integer) As String
        If k = 1 Then
            Return prm見出し
        End If
        Return prm見出し & "_" & k
    End Function

    ''' <summary>
    ''' Range checks of a 自動 row after 入力検査. Returns the message, or "" when the row is valid.
    ''' </summary>
    Private Function 個別検査(ByVal prm区分 As String, ByVal prmSheet As SheetView, ByVal dic As Dictionary(Of String, Integer), ByVal prm行 As Integer) As String
        Dim int計算年数 As Integer = G_検査済データ.P_計算年数
        Dim int導入年 As Integer = DB2Int(prmSheet.Cells(prm行, dic("導入年")).Value)

        If DB2Dbl(prmSheet.Cells(prm行, dic("金額")).Value) < 0 Then
            Return "[金額]は0以上の金額を入力してください。"
        End If
        If int導入年 < 0 OrElse int計算年数 < int導入年 Then
            Return String.Format("[導入年]は0(工期中)から計算年数 {0} までにしてください。", int計算年数)
        End If

        Select Case prm区分
            Case "敷金保証金"
                If DB2Int(prmSheet.Cells(prm行, dic("連動行")).Value) < 0 Then
                    Return "[連動行]のデータに不正があります。"
                End If
                If 範囲外(prmSheet.Cells(prm行, dic("工事年稼働率")).Value, 0, 100) Then
                    Return "[工事年稼働率]は、0～100％の数字です。"
                End If

            Case "長期借入金"
                Dim int返済期間 As Integer = DB2Int(prmSheet.Cells(prm行, dic("返済期間")).Value)
                If 範囲外(prmSheet.Cells(prm行, dic("年利")).Value, 0, 100) Then
                    Return "[年利]は、0～100％の数字です。"
                End If
                If int返済期間 < 1 OrElse 年数上限 < int返済期間 Then
                    Return "[返済期間]は1年以上にしてください。"
                End If
                For Each strCol As String In {"元金据置", "利子据置"}
                    Dim int据置 As Integer = DB2Int(prmSheet.Cells(prm行, dic(strCol)).Value)
                    If int据置 < 0 OrElse int返済期間 <= int据置 Then
                        Return String.Format("[{0}]は0以上、返済期間未満にしてください。", strCol)
                    End If
                Next
                If Not CheckCd(PF.返済方法, prmSheet.Cells(prm行, dic("返済方法")).Text) Then
                    Return "[返済方法]が不正です。"
                End If
                For k As Integer = 1 To 5
                    Dim str変更年 As String = prmSheet.Cells(prm行, dic(金利変更見出し("変更年", k))).Text
                    Dim str変更金利 As String = prmSheet.Cells(prm行, dic(金利変更見出し("変更金利", k))).Text
                    If str変更年 = "" AndAlso str変更金利 = "" Then
                        Continue For
                    End If
                    If str変更年 = "" OrElse str変更金利 = "" Then
                        Return String.Format("[変更年]と[変更金利]は組で入力してください。({0}番目)", k)
                    End If
                    Dim int変更年 As Integer = DB2Int(prmSheet.Cells(prm行, dic(金利変更見出し("変更年", k))).Value)
                    If int変更年 <= int導入年 OrElse 年数上限 < int変更年 Then
                        Return String.Format("[変更年]は導入年より後の年度にしてください。({0}番目)", k)
                    End If
                    If 範囲外(prmSheet.Cells(prm行, dic(金利変更見出し("変更金利", k))).Value, 0, 100) Then
                        Return String.Format("[変更金利]は、0～100％の数字です。({0}番目)", k)
                    End If
                Next

            Case "建設協力金"
                For Each strCol As String In {"返却金額", "返却据置期間", "返却期間", "賃料相殺総額", "年間相殺金額"}
                    If DB2Dbl(prmSheet.Cells(prm行, dic(strCol)).Value) < 0 Then
                        Return String.Format("[{0}]は0以上にしてください。", strCol)
                    End If
                Next
        End Select

        Return ""
    End Function

    Private Function 範囲外(ByVal prm値 As Object, ByVal prm下限 As Double, ByVal prm上限 As Double) As Boolean
        Dim dbl As Double = DB2Dbl(prm値)
        Return dbl < prm下限 OrElse prm上限 < dbl
    End Function

#End Region

#Region "資金計画の計算"

    '****************************************************************
    ' 機能説明  : 自己資金・長期借入金・敷金・建設協力金の各年の金額を計算値へ書く
    '             自動の行だけを計算し、個別表示でなければ1行に合算する
    ' 戻り値    : True:正常   False:エラー (P_エラーMSG)
    '****************************************************************
    Public Function 事業資金計算() As Boolean
        m_SBMsg.Reset(100)
        Try
            自己資金計算()
            長期借入金計算()
            敷金計算()
            建設協力金計算()
            Return True
        Catch ex As Exception
            Trace.WriteLine(ex.Message)
            m_SBMsg.ConcFormat("システムエラー　事業資金計算 : {0}", ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' 金額 in the column of 導入年.
    ''' </summary>
    Private Sub 自己資金計算()
        For Each dr As DataRow In G_検査済データ.検査DS.tbl自己資金.Rows
            If 自動行(dr) Then
                加算(行番号(E_項目名.自己資金), DB2Int(dr("導入年")), DB2Dbl(dr("金額")))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Drawn in 導入年. Each later year: no interest during 利子据置期間, interest only during 元金据置期間,
    ''' then the principal is repaid over the rest of 返済期間, by equal principal (元金均等) or by equal
    ''' yearly payments at the rate in force (元利均等). Interest is on the opening balance of the year.
    ''' </summary>
    Private Sub 長期借入金計算()
        Dim bln個別 As Boolean = G_検査済データ.P_長期借入個別表示
        Dim intIndex As Integer = -1

        For Each dr As DataRow In G_検査済データ.検査DS.tbl長期借入金.Rows
            PP(intIndex)
            If Not 自動行(dr) Then
                Continue For
            End If

            Dim row借入 As Integer = 行番号(E_項目名.長期借入金, intIndex, bln個別)
            Dim row利息 As Integer = 行番号(E_項目名.長期支払利息, intIndex, bln個別)
            Dim row返済 As Integer = 行番号(E_項目名.長期借入金返済, intIndex, bln個別)
            Dim row残 As Integer = 行番号(E_項目名.長期借入金残, intIndex, bln個別)

            Dim int導入年 As Integer = DB2Int(dr("導入年"))
            Dim int利子据置 As Integer = DB2Int(dr("利子据置期間"))
            Dim int据置 As Integer = Math.Max(DB2Int(dr("元金据置期間")), int利子据置)
            Dim int返済年数 As Integer = Math.Max(1, DB2Int(dr("返済期間")) - int据置)
            Dim bln元金均等 As Boolean = (GetName(PF.返済方法, DB2Int(dr("返済方法"))) = "元金均等")
            Dim dbl残高 As Double = DB2Dbl(dr("金額"))
            Dim dbl元金均等額 As Double = dbl残高 / int返済年数

            加算(row借入, int導入年, dbl残高)
            加算(row残, int導入年, dbl残高)

            For int年 As Integer = int導入年 + 1 To G_検査済データ.P_計算年数
                If dbl残高 <= 0 Then
                    Exit For
                End If

                Dim int経過 As Integer = int年 - int導入年
                Dim dbl金利 As Double = 金利取得(dr, int年) / 100
                Dim dbl利息 As Double = 0
                Dim dbl元金 As Double = 0

                If int利子据置 < int経過 Then
                    dbl利息 = dbl残高 * dbl金利
                End If

                If int据置 < int経過 Then
                    '今年を含めた残りの返済回数
                    Dim int残回数 As Integer = int返済年数 - (int経過 - int据置) + 1
                    If int残回数 <= 1 Then
                        dbl元金 = dbl残高
                    ElseIf bln元金均等 Then
                        dbl元金 = Math.Min(dbl元金均等額, dbl残高)
                    Else
                        dbl元金 = 元利均等返済額(dbl残高, dbl金利, int残回数) - dbl利息
                    End If
                End If

                dbl残高 -= dbl元金
                加算(row利息, int年, dbl利息)
                加算(row返済, int年, dbl元金)
                加算(row残, int年, dbl残高)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Rate in percent for a year: 利子, or 変更金利k from 変更年k (a plan year) on; the latest change that
    ''' has started wins.
    ''' </summary>
    Private Function 金利取得(ByVal dr As DataRow, ByVal prm年 As Integer) As Double
        Dim dbl金利 As Double = DB2Dbl(dr("利子"))
        Dim int適用年 As Integer = 0
        For k As Integer = 1 To 5
            Dim int変更年 As Integer = DB2Int(dr("変更年" & k))
            If 0 < int変更年 AndAlso int変更年 <= prm年 AndAlso int適用年 <= int変更年 Then
                dbl金利 = DB2Dbl(dr("変更金利" & k))
                int適用年 = int変更年
            End If
        Next
        Return dbl金利
    End Function

    ''' <summary>
    ''' Equal yearly payment (principal + interest) that repays prm残高 in prm回数 years at prm金利.
    ''' </summary>
    Private Function 元利均等返済額(ByVal prm残高 As Double, ByVal prm金利 As Double, ByVal prm回数 As Integer) As Double
        If prm金利 = 0 Then
            Return prm残高 / prm回数
        End If
        Return prm残高 * prm金利 / (1 - Math.Pow(1 + prm金利, -prm回数))
    End Function

    ''' <summary>
    ''' Received in 導入年 and held. When the plan links deposits to occupancy and 連動行 names a 自動 row
    ''' of the 営業収入 grid (1-based row number), the balance is 金額 × that row's occupancy of the year
    ''' (工事年稼働率 in the 工期中 column): rises are 敷金, falls 敷金返済.
    ''' </summary>
    Private Sub 敷金計算()
        Dim bln個別 As Boolean = G_検査済データ.P_敷金個別表示
        Dim intIndex As Integer = -1

        For Each dr As DataRow In G_検査済データ.検査DS.tbl敷金保証金.Rows
            PP(intIndex)
            If Not 自動行(dr) Then
                Continue For
            End If

            Dim row敷金 As Integer = 行番号(E_項目名.敷金, intIndex, bln個別)
            Dim row返済 As Integer = 行番号(E_項目名.敷金返済, intIndex, bln個別)
            Dim row残 As Integer = 行番号(E_項目名.敷金残, intIndex, bln個別)
            Dim int導入年 As Integer = DB2Int(dr("導入年"))
            Dim dbl金額 As Double = DB2Dbl(dr("金額"))
            Dim 稼働率() As Double = Nothing

            If m_敷金稼働率連動 Then
                稼働率 = 連動稼働率取得(DB2Int(dr("連動行")))
            End If

            If 稼働率 Is Nothing Then
                加算(row敷金, int導入年, dbl金額)
                For int年 As Integer = int導入年 To G_検査済データ.P_計算年数
                    加算(row残, int年, dbl金額)
                Next
            Else
                稼働率(0) = DB2Dbl(dr("工事年稼働率"))
                Dim dbl前残高 As Double = 0
                For int年 As Integer = int導入年 To G_検査済データ.P_計算年数
                    Dim dbl残高 As Double = dbl金額 * 稼働率(int年) / 100
                    If dbl前残高 < dbl残高 Then
                        加算(row敷金, int年, dbl残高 - dbl前残高)
                    Else
                        加算(row返済, int年, dbl前残高 - dbl残高)
                    End If
                    加算(row残, int年, dbl残高)
                    dbl前残高 = dbl残高
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Occupancy in percent by year (index 1 to 計算年数) of the 営業収入 item on the given 1-based grid row,
    ''' from the occupancy table when it lists the item, else from the item's own parameters. Nothing
    ''' when the row is not a checked 自動 item.
    ''' </summary>
    Private Function 連動稼働率取得(ByVal prm連動行 As Integer) As Double()
        If prm連動行 <= 0 Then
            Return Nothing
        End If

        Dim drs() As DataRow = G_検査済データ.検査DS.tbl営業収入.Select("行番号=" & (prm連動行 - 1))
        If drs.Length = 0 OrElse Not 自動行(drs(0)) Then
            Return Nothing
        End If

        Dim int計算年数 As Integer = G_検査済データ.P_計算年数
        Dim 稼働率(int計算年数) As Double
        Dim v率制御 As frm稼働率等.strct稼働率 = G_frm稼働率等.稼働率行取得("営業収入", DB2Str(drs(0)("名称")))
        Dim int表示列 As Integer = G_frm稼働率等.Sht列名2IDX("表示")
        Dim s稼働率 As cls稼働率 = Nothing

        If Not v率制御.bln稼働率表データを使う Then
            s稼働率 = New cls稼働率
            s稼働率.稼働率Dr2Cls("営業収入", drs(0))
        End If

        For int年 As Integer = 1 To int計算年数
            If v率制御.bln稼働率表データを使う Then
                稼働率(int年) = DB2Dbl(G_frm稼働率等.FpSpd稼働率等_Sheet1.GetValue(v率制御.稼働率表RowIdx, int表示列 + int年))
            Else
                稼働率(int年) = s稼働率.m_lst稼働率(int年)
            End If
        Next

        Return 稼働率
    End Function

    ''' <summary>
    ''' Received in 導入年. After 返却据置期間 it is returned 返却金額 a year (金額 / 返却期間 when 返却金額 is
    ''' blank) over 返却期間; where it is set off against rent, 年間相殺金額 a year up to 賃料相殺総額. A 返却期間
    ''' of 0 means until the balance is gone.
    ''' </summary>
    Private Sub 建設協力金計算()
        If G_検査済データ.検査DS.tbl建設協力金.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim row受入 As Integer = 行番号(E_項目名.建設協力金)
        Dim row返済 As Integer = 行番号(E_項目名.建設協力金返済)
        Dim row残 As Integer = 行番号(E_項目名.建設協力金残)

        For Each dr As DataRow In G_検査済データ.検査DS.tbl建設協力金.Rows
            If Not 自動行(dr) Then
                Continue For
            End If

            Dim int導入年 As Integer = DB2Int(dr("導入年"))
            Dim int据置 As Integer = DB2Int(dr("返却据置期間"))
            Dim int返却期間 As Integer = DB2Int(dr("返却期間"))
            Dim dbl残高 As Double = DB2Dbl(dr("金額"))
            Dim dbl年返却額 As Double = DB2Dbl(dr("返却金額"))
            Dim dbl返却上限 As Double = dbl残高
            Dim dbl返却累計 As Double = 0

            If 0 < DB2Dbl(dr("年間相殺金額")) Then
                dbl年返却額 = DB2Dbl(dr("年間相殺金額"))
                If 0 < DB2Dbl(dr("賃料相殺総額")) Then
                    dbl返却上限 = Math.Min(dbl残高, DB2Dbl(dr("賃料相殺総額")))
                End If
            ElseIf dbl年返却額 = 0 AndAlso 0 < int返却期間 Then
                dbl年返却額 = dbl残高 / int返却期間
            End If

            加算(row受入, int導入年, dbl残高)
            加算(row残, int導入年, dbl残高)

            For int年 As Integer = int導入年 + 1 To G_検査済データ.P_計算年数
                Dim int経過 As Integer = int年 - int導入年
                Dim dbl返却 As Double = 0
                If int据置 < int経過 AndAlso (int返却期間 <= 0 OrElse int経過 <= int据置 + int返却期間) Then
                    dbl返却 = Math.Max(0, Math.Min(dbl年返却額, dbl返却上限 - dbl返却累計))
                End If
                dbl返却累計 += dbl返却
                dbl残高 -= dbl返却
                加算(row返済, int年, dbl返却)
                加算(row残, int年, dbl残高)
            Next
        Next
    End Sub

    Private Function 自動行(ByVal dr As DataRow) As Boolean
        Return GetName(PF.営業費処理区分, DB2Int(dr("処理区分"))) = "自動"
    End Function

    ''' <summary>
    ''' Layout row of an item: "項目-i" when shown per record, else the one summary row.
    ''' </summary>
    Private Function 行番号(ByVal prm項目 As E_項目名, Optional ByVal prmIndex As Integer = 0, Optional ByVal prm個別表示 As Boolean = False) As Integer
        If prm個別表示 Then
            Return G_項目名2行番号(String.Format("{0}-{1}", prm項目.ToString, prmIndex))
        End If
        Return G_項目名2行番号(prm項目.ToString)
    End Function

    ''' <summary>
    ''' Adds to year prm年 (0 = 工期中, in column 1 + 年); years past the plan are dropped. Several records
    ''' can share one summed row.
    ''' </summary>
    Private Sub 加算(ByVal prmRow As Integer, ByVal prm年 As Integer, ByVal prm金額 As Double)
        If 0 <= prm年 AndAlso prm年 <= G_検査済データ.P_計算年数 Then
            GLB.計算値(prmRow, 1 + prm年) += prm金額
        End If
    End Sub

#End Region

End Class
