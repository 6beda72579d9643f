' Computes income, business and consumption tax amounts, choosing corporate or individual rules
' from the owner category in G_検査済データ. Bracket taxes walk rate tables in G_システムデータ, where table
' amounts are divided by 1000 before use and rates are percents. Consumption tax first sums the
' taxable, auto-calculated rows of G_Spd行書式 between row numbers found by item name, then applies
' either the principle method (sales minus expenses) or the simplified method (deemed purchase
' ratio). Option Compare Text makes literal comparisons such as "法人" and "自動" use text comparison.
Option Compare Text
Public Class cls税金計算


    Public Function 所得税計算(ByVal prm課税対象 As Double) As Double

        所得税計算 = 0


        ' Any category other than "法人" is treated as individual and gets income tax plus resident
        ' tax.
        If G_検査済データ.P_施主区分 = "法人" Then
            所得税計算 = 法人税計算(prm課税対象)
        Else

            所得税計算 = 個人所得税計算(prm課税対象) + 個人住民税計算(prm課税対象)

        End If

    End Function

    ''' <summary>
    ''' [サブ-法人税計算]
    ''' </summary>
    ''' <param name="prm課税対象額">[in]課税対象額</param>
    ''' <returns>所得税額</returns>
    Public Function 法人税計算(ByVal prm課税対象額 As Double) As Double
        Dim wk住民税 As Double
        Dim wk対象額 As Double

        法人税計算 = 0.0        '    // 法人税額
        wk住民税 = 0.0         '      // 法人住民税

        '    // 法人税率テーブル参照
        If G_検査済データ.P_法人税率設定値使用 = False Then
            ' Resident tax is taken on the full amount here because the loop below keeps lowering
            ' prm課税対象額.
            wk住民税 = prm課税対象額 * G_検査済データ.P_法人住民税率

            ' Progressive walk that assumes rows run from the highest threshold down. For each
            ' threshold below the remaining amount, the excess is taxed at that row's rate and the
            ' remaining amount drops to the threshold. Example: amount 10000 with rows 8000 at 20
            ' and 0 at 10 gives 2000*0.2 + 8000*0.1 = 1200.
            For Each R As DataRow In G_システムデータ.P_法人税率表.Rows

                wk対象額 = DB2Dbl(R("金額")) / 1000

                If wk対象額 < prm課税対象額 Then
                    法人税計算 += (prm課税対象額 - wk対象額) * DB2Dbl(R("税率")) / 100
                    prm課税対象額 = wk対象額
                End If

            Next R
            '   // 法人税（本税）＋　法人住民税
            法人税計算 += wk住民税

        Else    '　// 設定値使用ならば
            ' Flat setting rates are used as fractions, unlike the percent rates in the tables.
            wk住民税 = prm課税対象額 * G_検査済データ.P_法人住民税率
            法人税計算 = prm課税対象額 * G_検査済データ.P_法人税率 + wk住民税

        End If
    End Function

    Public Function 個人所得税計算(ByVal prm課税対象 As Double) As Double

        個人所得税計算 = 0.0

        Dim R As DataRow
        Dim wk対象額 As Double

        Try
            ' The first row whose threshold is below the amount is used, so rows must list the
            ' highest bracket first. Example: amount 5000 against threshold 4000, rate 20 and
            ' deduction 800000 gives 5000*0.2 - 800 = 200. If no row matches, the result stays 0.
            For Each R In G_システムデータ.P_個人所得税率表.Select
                wk対象額 = DB2Dbl(R("金額")) / 1000

                If wk対象額 < prm課税対象 Then
                    個人所得税計算 = prm課税対象 * (DB2Dbl(R("税率")) / 100) - DB2Dbl(R("控除")) / 1000
                    Exit For
                End If
            Next R
        Catch ex As Exception
            ' The error is traced and then rethrown unchanged.
            Trace.WriteLine(ex.Message)
            Throw

        End Try

    End Function

    '[サブ-住民税計算]
    Public Function 個人住民税計算(ByVal prm課税対象 As Double) As Double

        個人住民税計算 = prm課税対象 * (DB2Dbl(G_システムデータ.P_個人住民税率表.Rows(0)("税率")) / 100)

    End Function

    Public Function 事業税計算(ByVal prm年度 As Integer, ByVal prm課税対象額 As Double) As Double


        事業税計算 = 0.0


        ' A zero or negative amount returns 0 without reading any table.
        If 0 < prm課税対象額 Then

            ' Here only "個人" counts as individual, so any other value takes the corporate path.
            If G_検査済データ.P_施主区分 = "個人" Then    ' // 個人
                事業税計算 = 個人事業税計算(prm課税対象額)

            Else
                事業税計算 = 法人事業税計算(prm課税対象額)
            End If
        End If

    End Function


    Public Function 個人事業税計算(ByVal prm課税対象 As Double) As Double
        Dim wk対象額 As Double

        ' Only the first row is read, and tax applies only to the part above the deduction.
        wk対象額 = G_システムデータ.P_個人事業税率表.Rows(0)("控除") / 1000

        If wk対象額 < prm課税対象 Then '    // 税率適用
            個人事業税計算 = ((prm課税対象 - wk対象額) * G_システムデータ.P_個人事業税率表.Rows(0)("税率") / 100)
        Else
            個人事業税計算 = 0.0
        End If

    End Function
    '[サブ-法人事業税計算] 2011.02.25
    Public Function 法人事業税計算(ByVal prm課税対象額 As Double) As Double
        Dim wk対象額 As Double

        法人事業税計算 = 0.0    '     // 法人事業税額
        wk対象額 = 0.0              ' // 対象金額
        ' This uses the same descending bracket walk as 法人税計算, but adds no resident tax.
        For Each R As DataRow In G_システムデータ.P_法人事業税率表.Rows

            wk対象額 = DB2Dbl(R("金額")) / 1000

            If wk対象額 < prm課税対象額 Then
                法人事業税計算 += (prm課税対象額 - wk対象額) * DB2Dbl(R("税率")) / 100
                prm課税対象額 = wk対象額
            End If

        Next R

    End Function
    ' // ======================================== 消費税計算
    ' 消費税原則計算式を求める

    ' [サブ-消費税原則計算]　2011.02.25
    Public Function 消費税原則課税計算(ByVal prmCol As Integer) As Double
        Dim wk経費 As Double
        Dim wk課税 As Double

        消費税原則課税計算 = 0.0

        wk課税 = 課税売上集計(prmCol)
        wk経費 = 課税経費集計(prmCol)

        ' A net of zero or less (expenses at or above sales) yields 0.
        If 0.0 < (wk課税 - wk経費) Then
            消費税原則課税計算 = (wk課税 - wk経費) * G_検査済データ.P_消費税計算式
        End If

    End Function

    ' [サブ-消費税簡易課税計算]　2011.02.25
    ' 消費税簡易課税計算式を求める
    Public Function 消費税簡易課税計算(ByVal prm年 As Integer) As Double
        消費税簡易課税計算 = 0.0

        ' [課税売上]
        If 0.0 < 課税売上集計(prm年) Then
            消費税簡易課税計算 = 課税売上集計(prm年) * (1 - G_検査済データ.P_みなし仕入率) * _
                G_検査済データ.P_消費税計算式
        End If
    End Function

    '[関数-消費税の課税売上集計]　2011.02.26
    Public Function 課税売上集計(ByVal prmCol As Integer) As Double

        課税売上集計 = 0.0

        '   // 営業収入
        If G_検査済データ.P_営業収入数 > 0 Then
            '集計
            課税売上集計 = 消費税課税対象金額取得(True, prmCol, _
                                    G_項目名2行番号(E_項目名.営業収入.ToString & "-0"), _
                                    G_項目名2行番号(E_項目名.営業収入合計.ToString) - 1)

        ElseIf G_検査済データ.P_不定期_営業収入数 > 0 Then   '         // 営業収入
            ' 集計
            課税売上集計 = 消費税課税対象金額取得(True, prmCol, _
                                    G_項目名2行番号(E_項目名.不定期_営業収入.ToString & "-0"), _
                                    G_項目名2行番号(E_項目名.営業収入合計.ToString) - 1)

        End If


        ' Regular sales rows take priority over irregular ones. Both branches scan from the first
        ' item row through the row just before the sales total.
        Return 課税売上集計

    End Function

    '[関数-消費税の課税経費集計]　2011.02.26
    Public Function 課税経費集計(ByVal prmCol As Integer) As Double

        課税経費集計 = 0.0

        '   // 営業支出
        If G_検査済データ.P_営業支出数 > 0 Then

            '   // 集計
            課税経費集計 = 消費税課税対象金額取得(False, prmCol, _
                                    G_項目名2行番号(E_項目名.営業支出.ToString & "-0"), _
                                    G_項目名2行番号(E_項目名.営業支出合計.ToString) - 1)
        ElseIf G_検査済データ.P_不定期_営業支出数 > 0 Then
            ' // 営業支出
            課税経費集計 = 消費税課税対象金額取得(False, prmCol, _
                        G_項目名2行番号(E_項目名.不定期_営業支出.ToString & "-0"), _
                        G_項目名2行番号(E_項目名.営業支出合計.ToString) - 1)

        End If


        Return 課税経費集計

    End Function
    '[関数-消費税の課税対象金額取得]　2011.02.26
    Public Function 消費税課税対象金額取得(ByVal prm収支区分 As Boolean, ByVal prmCol As Integer, ByVal prmFrom As Integer, ByVal prmTo As Integer) As Double
        消費税課税対象金額取得 = 0.0

        Dim i As Integer
        Dim sz As String
        Dim wkFlg As Boolean

        ' The range is inclusive. If prmFrom exceeds prmTo, nothing is summed.
        For i = prmFrom To prmTo
            sz = G_Spd行書式(i).処理区分    ' // 項目の処理区分
            ' Only rows marked "自動" count. A row is added when its identifier matches the sales or
            ' expense pattern for prm収支区分 and its consumption tax category is 1 or 2.
            If "自動" = sz Then         ' // 自動計算
                wkFlg = False           '  // 判定フラグリセット
                If prm収支区分 = True Then            ' // 収入
                    If RegExMatch(G_Spd行書式(i).項目識別子, "営業収入") Then
                        '//判定OK
                        wkFlg = True
                    End If
                ElseIf prm収支区分 = False Then     '  // 支出
                    If RegExMatch(G_Spd行書式(i).項目識別子, "営業支出") Then
                        ' //判定OK
                        wkFlg = True
                    End If
                End If

                '// 対象区分==課税
                If wkFlg = True AndAlso (G_Spd行書式(i).消費税処理区分 = 1 _
                                        OrElse G_Spd行書式(i).消費税処理区分 = 2) Then
                    消費税課税対象金額取得 = 消費税課税対象金額取得 + 計算値(i, prmCol)
                End If
            End If
        Next

    End Function


End Class
