Option Compare Text

''' <summary>
''' Conversions between database values, control and cell text. DBNull, Nothing and text that is
''' not a number read as 0 or "". Type codes are DT values, or PF codes (100 and over) for
''' columns whose text is a code-list name.
''' </summary>
Module mdlデータ変換

    Public Function DB2Int(ByVal prmValue As Object) As Integer
        If prmValue Is Nothing OrElse IsDBNull(prmValue) OrElse Not IsNumeric(prmValue) Then Return 0
        Return CInt(prmValue)
    End Function

    Public Function DB2Dbl(ByVal prmValue As Object) As Double
        If prmValue Is Nothing OrElse IsDBNull(prmValue) OrElse Not IsNumeric(prmValue) Then Return 0
        Return CDbl(prmValue)
    End Function

    Public Function DB2Str(ByVal prmValue As Object) As String
        If prmValue Is Nothing OrElse IsDBNull(prmValue) Then Return ""
        Return CStr(prmValue)
    End Function

    Public Function Str2Int(ByVal prmStr As String) As Integer
        Return DB2Int(prmStr)
    End Function

    ''' <summary>
    ''' True when the text can be stored as the type. Empty text passes; presence is checked
    ''' separately.
    ''' </summary>
    Public Function Text型検査(ByVal prmText As String, ByVal prmデータ型 As Integer) As Boolean
        If prmText = "" Then Return True
        Select Case prmデータ型
            Case DT.Int, DT.Com, DT.Dbl
                Return IsNumeric(prmText)
            Case DT.ID
                Return RegExMatch(prmText, DT.ID)
            Case DT.Dte
                Return IsDate(prmText)
            Case DT.Bol
                Return Boolean.TryParse(prmText, Nothing) OrElse IsNumeric(prmText)
            Case Is >= PF.建物用途区分
                Return CheckCd(CType(prmデータ型, PF), prmText)
        End Select
        Return True
    End Function

    ''' <summary>
    ''' Converts a control or cell value to the column's type. Empty text becomes DBNull.
    ''' </summary>
    Friend Function DB値変換(ByVal prmValue As Object, ByVal prmColumn As DataColumn) As Object
        If prmValue Is Nothing OrElse IsDBNull(prmValue) OrElse CStr(prmValue) = "" Then Return DBNull.Value
        Select Case Type.GetTypeCode(prmColumn.DataType)
            Case TypeCode.String
                Return CStr(prmValue)
            Case TypeCode.Boolean
                Return CBool(prmValue)
            Case TypeCode.DateTime
                Return CDate(prmValue)
            Case TypeCode.Byte, TypeCode.Int16, TypeCode.Int32, TypeCode.Int64, TypeCode.Single, TypeCode.Double, TypeCode.Decimal
                Return Convert.ChangeType(CDbl(prmValue), prmColumn.DataType)
        End Select
        Return prmValue
    End Function

    ''' <summary>
    ''' DB to コントロール. A code-list column shows its name; a bound list selects by code.
    ''' </summary>
    Public Sub DB2CtrlEx(ByVal prmCtrl As Control, ByVal prmDataRow As DataRow, ByVal prm列名 As String, ByVal prmデータ型 As Integer)
        Dim v As Object = prmDataRow(prm列名)
        If TypeOf prmCtrl Is CheckBox Then
            CType(prmCtrl, CheckBox).Checked = Not IsDBNull(v) AndAlso CBool(v)
        ElseIf TypeOf prmCtrl Is RadioButton Then
            CType(prmCtrl, RadioButton).Checked = Not IsDBNull(v) AndAlso CBool(v)
        ElseIf TypeOf prmCtrl Is NumericUpDown Then
            CType(prmCtrl, NumericUpDown).Value = CDec(DB2Dbl(v))
        ElseIf prmデータ型 >= PF.建物用途区分 Then
            If TypeOf prmCtrl Is ListControl AndAlso CType(prmCtrl, ListControl).ValueMember <> "" Then
                If IsDBNull(v) Then
                    CType(prmCtrl, ListControl).SelectedIndex = -1
                Else
                    CType(prmCtrl, ListControl).SelectedValue = DB2Int(v)
                End If
            Else
                prmCtrl.Text = If(IsDBNull(v), "", GetName(CType(prmデータ型, PF), DB2Int(v)))
            End If
        Else
            prmCtrl.Text = DB2Str(v)
        End If
    End Sub

    ''' <summary>
    ''' コントロール to DB. Returns True when the stored value changed.
    ''' </summary>
    Public Function Ctrl2DBEx(ByVal prmDataRow As DataRow, ByVal prmCtrl As Control, ByVal prm列名 As String, ByVal prmデータ型 As Integer) As Boolean
        Dim v As Object
        If TypeOf prmCtrl Is CheckBox Then
            v = CType(prmCtrl, CheckBox).Checked
        ElseIf TypeOf prmCtrl Is RadioButton Then
            v = CType(prmCtrl, RadioButton).Checked
        ElseIf TypeOf prmCtrl Is NumericUpDown Then
            v = CType(prmCtrl, NumericUpDown).Value
        ElseIf prmデータ型 >= PF.建物用途区分 Then
            If TypeOf prmCtrl Is ListControl AndAlso CType(prmCtrl, ListControl).ValueMember <> "" Then
                v = CType(prmCtrl, ListControl).SelectedValue
            Else
                v = If(prmCtrl.Text = "", Nothing, CObj(GetCd(CType(prmデータ型, PF), prmCtrl.Text)))
            End If
        Else
            v = prmCtrl.Text
        End If
        v = DB値変換(v, prmDataRow.Table.Columns(prm列名))
        If v.Equals(prmDataRow(prm列名)) Then Return False
        prmDataRow(prm列名) = v
        Return True
    End Function

End Module
