Option Compare Text

''' <summary>
''' Load and save of the plan grids whose sheet row index is kept in the table as 行番号 (営業収入,
''' 営業支出, 租税公課, 減価償却, 事業資金, 事業費; the load of the 計画概要 grid).
''' </summary>
Module mdlシート行

    ''' <summary>
    ''' Clears the sheet and shows the rows of prmTbl that prmFilter selects, each at its 行番号. Rows
    ''' beyond the sheet are not shown.
    ''' </summary>
    Public Sub 行番号順表示(ByVal prmSht As clsShtDataDB, ByVal prmD2S As BindDb2Spd, ByVal prmTbl As DataTable, ByVal prmFilter As String)
        With prmSht.P_SheetView
            Spread共通.ClearEx(prmSht.P_SheetView, True)
            If prmTbl Is Nothing Then Exit Sub
            For Each dr As DataRow In prmTbl.Select(prmFilter, "行番号", DataViewRowState.CurrentRows)
                Dim row As Integer = DB2Int(dr("行番号"))
                If row < 0 OrElse .RowCount <= row Then Continue For
                prmD2S.DB2SheetRow(prmSht.P_SheetView, dr, row, False)
            Next
        End With
    End Sub

    ''' <summary>
    ''' Appends the sheet rows to prmTbl under prm物件番号 (行番号順追加), after removing the rows left over
    ''' under that number from an earlier failed save.
    ''' </summary>
    Public Sub 行番号順保存(ByVal prmSht As clsShtDataDB, ByVal prmD2S As BindDb2Spd, ByVal prmTbl As DataTable, ByVal prm物件番号 As Integer)
        追加行削除(prmTbl, prm物件番号)
        行番号順追加(prmSht, prmD2S, prmTbl, {"物件番号"}, {prm物件番号})
    End Sub

    ''' <summary>
    ''' Removes the rows left over under prm物件番号 from an earlier failed save (added, not accepted).
    ''' </summary>
    Public Sub 追加行削除(ByVal prmTbl As DataTable, ByVal prm物件番号 As Integer)
        For Each dr As DataRow In prmTbl.Select("物件番号=" & prm物件番号, "", DataViewRowState.Added)
            prmTbl.Rows.Remove(dr)
        Next
    End Sub

    ''' <summary>
    ''' Appends one row per non-empty sheet row to prmTbl, with the key fields prmKeys set to prmValues
    ''' and 行番号 = sheet row. The key columns do not count as data.
    ''' </summary>
    Public Sub 行番号順追加(ByVal prmSht As clsShtDataDB, ByVal prmD2S As BindDb2Spd, ByVal prmTbl As DataTable, ByVal prmKeys As String(), ByVal prmValues As Object())
        Dim keys As String() = prmKeys.Concat({"行番号"}).ToArray()
        Dim ColsAddKey As Integer() = keys.Select(Function(k) prmSht.P_列名2IDX(k)).ToArray()
        Dim drNew As DataRow

        With prmSht.P_SheetView
            For row As Integer = 0 To .GetLastNonEmptyRow(FarPoint.Win.Spread.NonEmptyItemFlag.Data)
                If 行データは皆無かEx(prmSht.P_SheetView, row, 0, .ColumnCount - 1, ColsAddKey) = True Then
                    Continue For
                End If
                drNew = prmTbl.NewRow
                prmD2S.ShtRow2DbRow(prmSht.P_SheetView, row, drNew, keys)
                For i As Integer = 0 To prmKeys.Length - 1
                    drNew(prmKeys(i)) = prmValues(i)
                Next
                drNew("行番号") = row
                prmTbl.Rows.Add(drNew)
            Next
        End With
    End Sub

End Module
