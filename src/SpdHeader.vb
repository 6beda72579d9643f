Imports FarPoint.Win.Spread.CellType
''' <summary>
''' One column definition: caption, width, Spread cell type and a calc flag.
''' </summary>
Public Class SpdHeader
    Public m_colName As String
    Public m_Width As Integer
    Public m_SpdCellType As ICellType
    Public m_blnCalc As Boolean
    ''' <summary>
    ''' clltyp is an Integer compared against DT members, so callers pass a DT value; blnCalc is
    ''' False whenever the argument is omitted.
    ''' </summary>
    Public Sub New(ByVal colName As String, ByVal width As Integer, ByVal clltyp As Integer, Optional ByVal blnCalc As Boolean = False)
        ' Caption and width are stored as given, with no check of range or emptiness.
        m_colName = colName : m_Width = width
        ' A clltyp value not listed below leaves m_SpdCellType as Nothing.
        Select Case clltyp
            ' Select Case takes only the first matching branch, so if two DT members shared a
            ' value, only the earlier cell type would be assigned.
            Case DT.汎用 : m_SpdCellType = cellTypeGen
            Case DT.文字 : m_SpdCellType = cellTypeStr
            Case DT.数値 : m_SpdCellType = cellTypeInt
            Case DT.金額 : m_SpdCellType = cellTypeCom
            Case DT.少数 : m_SpdCellType = cellTypeDbl
            Case DT.有無 : m_SpdCellType = cellTypeBol
            Case DT.ｵﾌﾟｼｮﾝ : m_SpdCellType = cellTypeOpt
            Case DT.ボタン : m_SpdCellType = cellTypeBtn
            Case DT.事業費区分 : m_SpdCellType = cellType事業費区分
            Case DT.事業資金処理区分 : m_SpdCellType = cellType事業資金処理区分
            Case DT.消費税処理区分 : m_SpdCellType = cellType消費税処理区分
            Case DT.営業費処理区分 : m_SpdCellType = cellType営業費処理区分
            Case DT.不定期収支区分 : m_SpdCellType = cellType不定期収支区分
            Case DT.返済方法 : m_SpdCellType = cellType返済方法
            Case DT.減価償却方法 : m_SpdCellType = cellType減価償却方法
        End Select
        ' Set after the Select, so the calc flag is stored whether or not clltyp matched a case.
        m_blnCalc = blnCalc
    End Sub

End Class
