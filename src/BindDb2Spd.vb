Option Compare Text
Option Strict Off
Option Explicit On
Imports FarPoint.Win.Spread

''' -----------------------------------------------------------------------------
''' <summary>
''' DB項目とSpread列のバインド
''' </summary>
''' <remarks>
''' The Spread counterpart of BindDb2Ctrl: each binding ties a column index to a DB field and a
''' type code. Code-list columns (PF codes) show the name on the sheet and store the code.
''' </remarks>
''' -----------------------------------------------------------------------------
Public Class BindDb2Spd
    Private m_lst As New List(Of D2S_Col)

    Private Class D2S_Col
        Public 列 As Integer
        Public 列名 As String
        Public データ型 As Integer
    End Class

    Public Sub Bind(ByVal prmCol As Integer, ByVal prmColName As String, ByVal prmDataType As Integer)
        m_lst.Add(New D2S_Col With {.列 = prmCol, .列名 = prmColName, .データ型 = prmDataType})
    End Sub

    ''' <summary>
    ''' DB to Sheet: one table row per sheet row from row 0. True clears the sheet data first.
    ''' </summary>
    Public Sub Db2Sheet(ByVal prmSheet As SheetView, ByVal prmTable As DataTable, Optional ByVal prmClear As Boolean = False)
        Db2Sheet(prmSheet, prmTable.DefaultView, prmClear)
    End Sub

    Public Sub Db2Sheet(ByVal prmSheet As SheetView, ByVal prmView As DataView, Optional ByVal prmClear As Boolean = False)
        If prmClear Then prmSheet.ClearRange(0, 0, prmSheet.RowCount, prmSheet.ColumnCount, True)
        If prmSheet.RowCount < prmView.Count Then prmSheet.RowCount = prmView.Count
        For r As Integer = 0 To prmView.Count - 1
            DB2SheetRow(prmSheet, prmView(r).Row, r, False)
        Next
    End Sub

    ''' <summary>
    ''' DB to Sheet for one row. True clears the sheet row first. Fields the row lacks are skipped.
    ''' </summary>
    Public Sub DB2SheetRow(ByVal prmSheet As SheetView, ByVal prmDataRow As DataRow, ByVal prmRow As Integer, Optional ByVal prmClear As Boolean = False)
        If prmClear Then prmSheet.ClearRange(prmRow, 0, 1, prmSheet.ColumnCount, True)
        For Each c As D2S_Col In m_lst
            If Not prmDataRow.Table.Columns.Contains(c.列名) Then Continue For
            Dim v As Object = prmDataRow(c.列名)
            If IsDBNull(v) Then
                prmSheet.SetValue(prmRow, c.列, Nothing)
            ElseIf c.データ型 >= PF.建物用途区分 Then
                prmSheet.SetValue(prmRow, c.列, GetName(c.データ型, DB2Int(v)))
            Else
                prmSheet.SetValue(prmRow, c.列, v)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Sheet to DB for one row. Fields in prmSkip (may be Nothing) and fields the row lacks are
    ''' left alone; empty cells become DBNull.
    ''' </summary>
    Public Sub ShtRow2DbRow(ByVal prmSheet As SheetView, ByVal prmRow As Integer, ByVal prmDataRow As DataRow, ByVal prmSkip() As String)
        For Each c As D2S_Col In m_lst
            If prmSkip IsNot Nothing AndAlso Array.IndexOf(prmSkip, c.列名) >= 0 Then Continue For
            If Not prmDataRow.Table.Columns.Contains(c.列名) Then Continue For
            Dim v As Object
            If c.データ型 >= PF.建物用途区分 Then
                Dim t As String = prmSheet.GetText(prmRow, c.列)
                v = If(t = "", Nothing, CObj(GetCd(c.データ型, t)))
            Else
                v = prmSheet.GetValue(prmRow, c.列)
            End If
            prmDataRow(c.列名) = DB値変換(v, prmDataRow.Table.Columns(c.列名))
        Next
    End Sub

End Class
