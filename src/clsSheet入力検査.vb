' Validates one row of a spread sheet. For each listed column, an empty cell fails only if the
' column is marked required, and a filled cell is checked against the data type mapped from that
' column's header cell type. Checking stops at the first failing column and writes a message into
' the shared string builder, which is read through P_ErrorMsg. The row-only overload relies on the
' ErrorProvider and column table stored by 検査項目設定, so that call must come first. Type checks need
' headers, which only the clsShtData constructor supplies.
Option Compare Text

Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Public Class clsSheet入力検査
    Private m_SheetData As clsShtData
    Private m_Spread As FarPoint.Win.Spread.FpSpread
    Private m_Sheet As FarPoint.Win.Spread.SheetView

    ''' <summary>
    ''' The validation methods reset iSB before writing their message; a Set hands the value to
    ''' iSB.Conc instead of replacing the builder.
    ''' </summary>
    Public Property P_ErrorMsg As String
        Get
            Return iSB.ToString
        End Get
        Set(value As String)
            iSB.Conc(value, False)
        End Set
    End Property
    Private m_Heading As New List(Of SpdHeader)
    Private m_EP As ErrorProvider
    ''' <summary>
    ''' One row per column to check: (i,0) is the column index and (i,1) is the required flag, as
    ''' read by 入力検査.
    ''' </summary>
    Private m_検査列 As Object(,)
    Private iSB As New clsStringBuilder
    ''' <summary>Spreadにエラーアイコン表示する場合に設定</summary>
    Public Property EP() As ErrorProvider
        Get
            Return m_EP
        End Get
        Set(ByVal value As ErrorProvider)
            m_EP = value
        End Set
    End Property
    Public Sub New(ByRef Sheet As SheetView)
        m_Sheet = Sheet
    End Sub
    Public Sub New(ByRef prmSheetData As clsShtData)
        m_SheetData = prmSheetData
        m_Spread = prmSheetData.P_FpSpread
        m_Sheet = prmSheetData.P_SheetView
        m_Heading = prmSheetData.P_Heading
    End Sub
    Public Sub EPClose()

    End Sub
    Public Sub 検査項目設定(ByVal prmEp As ErrorProvider, ByVal prm検査列(,) As Object)
        m_EP = prmEp
        m_検査列 = prm検査列
    End Sub
    Public Function 入力検査(ByVal prmRow As Integer) As Boolean

        ' Needs m_EP to be set beforehand; clearing removes error marks left by the previous row.
        m_EP.Clear()
        Return 入力検査(prmRow, m_検査列)

    End Function

    ''' <summary>
    ''' 検査対象列を配列で指定
    ''' クラス内部で列の有無をチェック
    ''' </summary>
    Public Function 入力検査(ByVal prmRow As Integer, ByVal prmColdat(,) As Object) As Boolean

        ' Row and column are zero-based here, but messages show them one-based; row 2, column 4 is
        ' reported as 3行 5列目.
        Dim blnColNullCheck As Boolean
        Dim intColPos As Integer
        Dim blnRtn As Boolean = True : 入力検査 = True

        For ii As Integer = 0 To prmColdat.GetUpperBound(0)

            intColPos = prmColdat(ii, 0)
            blnColNullCheck = prmColdat(ii, 1)

            blnRtn = 有無検査(prmRow, intColPos)

            ' An empty cell in a column that is not required passes without a type check.
            If blnRtn = False Then
                If blnColNullCheck Then
                    iSB.Reset(100)
                    iSB.ConcFormat("{0}行　{1}列目にデータが必要です。", prmRow + 1, intColPos + 1)
                    入力検査 = False
                    Exit For
                End If
            Else
                blnRtn = 型検査(prmRow, intColPos)
                If blnRtn = False Then
                    iSB.Reset(100)
                    iSB.ConcFormat("{0}行　{1}列目のデータは不正です。", prmRow + 1, intColPos + 1)
                    入力検査 = False
                    Exit For
                End If
            End If
        Next

    End Function
    Public Function 入力検査(ByVal prmRow As Integer, ByVal prmColdat As Dictionary(Of String, Boolean), ByVal ColIdx As Dictionary(Of String, Integer)) As Boolean

        Dim blnColNullCheck As Boolean
        Dim intColPos As Integer
        Dim blnRtn As Boolean = True : 入力検査 = True

        For Each kvp As KeyValuePair(Of String, Boolean) In prmColdat
            ' Every key in prmColdat must exist in ColIdx, or Item throws KeyNotFoundException.
            intColPos = ColIdx.Item(kvp.Key)
            blnColNullCheck = kvp.Value
            blnRtn = 有無検査(prmRow, intColPos)
            If blnRtn = False Then
                If blnColNullCheck Then
                    iSB.Reset(100)
                    iSB.ConcFormat("{0}行　{1}列目にデータが必要です。", prmRow + 1, intColPos + 1)
                    入力検査 = False
                    Exit For
                End If
            Else
                blnRtn = 型検査(prmRow, intColPos)
                If blnRtn = False Then
                    iSB.Reset(100)
                    iSB.ConcFormat("{0}行　{1}列目のデータは不正です。", prmRow + 1, intColPos + 1)
                    入力検査 = False
                    Exit For
                End If
            End If
        Next

    End Function
    Public Function 有無検査(ByVal prmRow As Integer, ByVal prmCol As Integer) As Boolean
        ' A cell counts as filled whenever its displayed text is non-empty, so text of only spaces
        ' passes this check.
        If m_Sheet.GetText(prmRow, prmCol) <> "" Then Return True
        Return False
    End Function
    Public Function 型検査(ByVal prmRow As Integer, ByVal prmCol As Integer) As Boolean
        ' Reads the header at the same column index, maps its cell type through G_CellType2DT, and
        ' leaves the judgement of the text to Text型検査.
        Return Text型検査(m_Sheet.GetText(prmRow, prmCol), G_CellType2DT.Item(m_Heading(prmCol).m_SpdCellType))
    End Function
End Class
