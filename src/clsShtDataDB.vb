' Extends clsShtData so that each added column is also bound to a database field. SetBindDB must
' be called before AddHead, because AddHead forwards to the stored BindDb2Spd.
Imports FarPoint.Win.Spread

Public Class clsShtDataDB : Inherits clsShtData
    Private m_BindDb2Spd As BindDb2Spd
    Public Sub New(ByRef Spd As FpSpread, ByVal SheetIndex As Integer, ByVal blnSpd基本設定 As Boolean, Optional ByVal bln合計有無 As Boolean = True, Optional ByVal int行数 As Integer = -1)
        MyBase.New(Spd, SheetIndex, blnSpd基本設定, bln合計有無, int行数)

    End Sub
    Public Sub SetBindDB(ByRef prmBindDb2Spd As BindDb2Spd)
        m_BindDb2Spd = prmBindDb2Spd
    End Sub
    Public Sub AddHead(ByVal prmFieldName As String, ByVal prmSpdColCaption As String, ByVal width As Integer, ByVal spdcelltype As Integer, Optional ByVal blnCalc As Boolean = False)
        MyBase.P_Heading.Add(New SpdHeader(prmSpdColCaption, width, spdcelltype, blnCalc))
        ' After Add, Count - 1 is the new column's index, so the third header added is bound as
        ' column 2 and header and binding indexes stay aligned.
        m_BindDb2Spd.Bind(MyBase.P_Heading.Count - 1, prmFieldName, spdcelltype)
    End Sub
End Class
