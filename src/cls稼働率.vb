Option Compare Text

''' <summary>
''' Yearly growth and occupancy rates of one checked 営業収入, 営業支出 or 租税公課 row, in percent. Both lists
''' are indexed by year 1 to P_計算年数; index 0 is not used.
''' </summary>
Public Class cls稼働率

    ''' <summary>
    ''' Growth in percent: 100 until 開始年, then multiplied by (1 + 上昇率/100) every 更新年 years.
    ''' </summary>
    Public m_lst上昇率 As List(Of Double)
    ''' <summary>
    ''' Occupancy in percent: 1年度, 2年度 and 3年度 (a blank carries the last one), then 稼働率k from 変更年k on.
    ''' </summary>
    Public m_lst稼働率 As List(Of Double)

    Public Sub New()
        m_lst上昇率 = New List(Of Double)
        m_lst稼働率 = New List(Of Double)
    End Sub

    '****************************************************************
    ' 機能説明  : 検査済の行から年度毎の上昇率・稼働率を作成する
    ' 引数      : prm区分 : 営業収入 / 営業支出 / 租税公課 (どの表も同じ列名なので計算には使わない)
    '             prmDr : 検査DSの行
    '****************************************************************
    Public Sub 稼働率Dr2Cls(ByVal prm区分 As String, ByVal prmDr As DataRow)
        Dim int計算年数 As Integer = G_検査済データ.P_計算年数
        Dim int開始年 As Integer = DB2Int(prmDr("開始年"))
        Dim int更新年 As Integer = DB2Int(prmDr("更新年"))
        Dim dbl上昇率 As Double = DB2Dbl(prmDr("上昇率"))
        Dim dbl稼働率 As Double = DB2Dbl(prmDr("1年度稼働率"))
        Dim int年 As Integer

        m_lst上昇率 = New List(Of Double)
        m_lst稼働率 = New List(Of Double)

        ' 0年目(未使用)
        m_lst上昇率.Add(100)
        m_lst稼働率.Add(0)

        For int年 = 1 To int計算年数
            '上昇率
            If int年 < int開始年 OrElse int更新年 <= 0 Then
                m_lst上昇率.Add(100)
            Else
                m_lst上昇率.Add(100 * Math.Pow(1 + dbl上昇率 / 100, (int年 - int開始年) \ int更新年))
            End If

            '稼働率 2年度・3年度は空白なら前年度を引き継ぐ
            If int年 = 2 AndAlso Not IsDBNull(prmDr("2年度稼働率")) Then
                dbl稼働率 = DB2Dbl(prmDr("2年度稼働率"))
            ElseIf int年 = 3 AndAlso Not IsDBNull(prmDr("3年度稼働率")) Then
                dbl稼働率 = DB2Dbl(prmDr("3年度稼働率"))
            End If
            '変更年以降は変更後の稼働率
            For k As Integer = 1 To 3
                If 0 < DB2Int(prmDr("変更年" & k)) AndAlso DB2Int(prmDr("変更年" & k)) = int年 Then
                    dbl稼働率 = DB2Dbl(prmDr("稼働率" & k))
                End If
            Next
            m_lst稼働率.Add(dbl稼働率)
        Next

    End Sub

End Class
