' Keeps an ordered list of D2C_Cell entries, each pairing a control with a column name and a data
' type code, and runs every entry through the converters in mdlデータ変換. The Bind overloads fill the
' list. DB2CTRL pushes one DataRow's values into the controls. CTRL2DB writes them back and
' records in P_Bln変更 whether any entry reported a change. MaxLen設定 and テキストクリア apply column
' lengths or clearing to the bound controls in list order.
Option Compare Text
Option Strict Off
Option Explicit On
Imports System.Windows.Forms

''' -----------------------------------------------------------------------------
''' <summary>
''' DB項目とコントロールのバインド
''' </summary>
''' <remarks>
''' </remarks>
''' -----------------------------------------------------------------------------
Public Class BindDb2Ctrl
    ''' <summary>
    ''' Entries are kept in the order Bind was called, and each loop below visits them in that
    ''' order. Assigning P_lst replaces the whole list, so earlier bindings are dropped.
    ''' </summary>
    Private m_lst As New List(Of D2C_Cell)
    Private bln変更 As Boolean

    Public Property P_lst() As List(Of D2C_Cell)
        Get
            Return m_lst
        End Get
        Set(ByVal Value As List(Of D2C_Cell))
            m_lst = Value
        End Set
    End Property

    Public Sub Bind(ByVal prmCtrl As Control, ByVal prmColName As String)
        m_lst.Add(New D2C_Cell(prmCtrl, prmColName))
    End Sub

    Public Sub Bind(ByVal prmCtrl As Control, ByVal prmColName As String, _
                    ByVal prmDataType As Integer)
        m_lst.Add(New D2C_Cell(prmCtrl, prmColName, prmDataType))
    End Sub

    Public Sub Bind(ByVal prmCtrl As Control, ByVal prmColName As String, _
                    ByVal prmDataType As Integer, ByVal blnNext As Boolean)
        ' Maps the flag onto the Enter-key mode passed to D2C_Cell: False gives 0 and True gives
        ' 1.
        If blnNext = False Then
            m_lst.Add(New D2C_Cell(prmCtrl, prmColName, prmDataType, 0))
        Else
            m_lst.Add(New D2C_Cell(prmCtrl, prmColName, prmDataType, 1))
        End If
    End Sub

    Public Sub Bind(ByVal prmCtrl As Control, ByVal prmColName As String, _
                    ByVal prmDataType As Integer, ByVal EnumEvent As Integer)
        m_lst.Add(New D2C_Cell(prmCtrl, prmColName, prmDataType, EnumEvent))
    End Sub
    ''' <summary>
    ''' DB to コントロール
    ''' </summary>
    ''' <param name="prmDataRow"></param>
    ''' <remarks></remarks>
    Public Sub DB2CTRL(ByVal prmDataRow As DataRow)
        If prmDataRow Is Nothing Then Exit Sub

        For Each d2cCell As D2C_Cell In m_lst
            With d2cCell
                Call mdlデータ変換.DB2CtrlEx(.P_Control, prmDataRow, .P_列名, .P_データ型)
            End With
        Next
    End Sub

    ''' <summary>
    ''' コントロール to DB
    ''' </summary>
    ''' <param name="prmDataRow"></param>
    ''' <remarks></remarks>
    Public Sub CTRL2DB(ByRef prmDataRow As DataRow)
        If prmDataRow Is Nothing Then Exit Sub
        ' The flag is reset before the loop so that it describes only this call; a Nothing row
        ' exits above and leaves the previous value in place.
        bln変更 = False
        ' BeginEdit and EndEdit bracket all column writes, so the row commits them together at
        ' EndEdit.
        prmDataRow.BeginEdit()
        For Each d2cCell As D2C_Cell In m_lst
            With d2cCell
                If mdlデータ変換.Ctrl2DBEx(prmDataRow, .P_Control, .P_列名, .P_データ型) Then bln変更 = True
            End With
        Next
        prmDataRow.EndEdit()
    End Sub


    Public Overridable Sub テキストクリア()
        Dim x As Integer
        Try
            For x = 0 To m_lst.Count - 1
                m_lst.Item(x).テキストクリア()
            Next
        Catch ex As Exception
            ETC.SystemAbort(ETC.ErrMsg("CtrlBindingCollection", "テキストクリア", ex.Message))
        End Try
    End Sub

    Public Sub MaxLen設定(ByVal prmDataTable As DataTable)
        For Each d2cCell As D2C_Cell In m_lst
            With d2cCell
                ' Only text controls with data type code 5 and a matching column are touched. For
                ' example, a 20-length column bound to a TextBox sets MaxLength to 20, while a
                ' missing column is skipped.
                If TypeOf .P_Control Is TextBoxBase AndAlso _
                    .P_データ型 = 5 AndAlso _
                    prmDataTable.Columns.Contains(.P_列名) Then
                    DirectCast(.P_Control, TextBoxBase).MaxLength = prmDataTable.Columns(.P_列名).MaxLength
                End If
            End With
        Next
    End Sub

    Public ReadOnly Property P_Bln変更() As Boolean
        Get
            Return bln変更
        End Get
    End Property

End Class
