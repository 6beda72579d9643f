' Keeps each item name and integer code in three places: a list of BoxItem pairs and two
' dictionaries, one for name-to-code lookups and one for code-to-name lookups. Add writes every
' pair to all three, Make fills them from a DataView and records the code it is given, and GetCD
' and GetName read the dictionaries back.
Option Explicit On

Imports System.Data.SqlClient
Imports System.Collections.Generic

Public Class BICollection
    Public Property P_DTCode As Integer

    Private m_dist項目名2CD As Dictionary(Of String, Integer)
    Private m_distCD2項目名 As Dictionary(Of Integer, String)
    Private m_bi As List(Of BoxItem)

    Public ReadOnly Property P_BI As List(Of BoxItem)
        Get
            Return m_bi
        End Get
    End Property
    Public ReadOnly Property P_項目名2CD As Dictionary(Of String, Integer)
        Get
            Return m_dist項目名2CD
        End Get
    End Property
    Public ReadOnly Property P_CD2項目名 As Dictionary(Of Integer, String)
        Get
            Return m_distCD2項目名
        End Get
    End Property

    Public Sub New()
        m_dist項目名2CD = New Dictionary(Of String, Integer)
        m_distCD2項目名 = New Dictionary(Of Integer, String)
        m_bi = New List(Of BoxItem)
    End Sub
    ''' <summary>
    ''' Appends to the list first and then to both dictionaries; Dictionary.Add throws
    ''' ArgumentException if the name or the code is already present.
    ''' </summary>
    Public Sub Add(ByVal prm項目名 As String, ByVal prmKey As Integer)
        m_bi.Add(New BoxItem(prm項目名, prmKey))
        m_dist項目名2CD.Add(prm項目名, prmKey)
        m_distCD2項目名.Add(prmKey, prm項目名)
    End Sub
    Public Sub Add(ByVal parmDictionary As Dictionary(Of String, Integer))
        For Each kvp As KeyValuePair(Of String, Integer) In parmDictionary
            Add(kvp.Key, kvp.Value)
        Next
    End Sub
    ''' <summary>
    ''' Stores are created only when they are Nothing and are never cleared, so a second call
    ''' appends to the existing data. Any row whose name or code is already present throws.
    ''' </summary>
    Public Function Make(ByVal prmDataView As DataView, ByVal prmDTCode As Integer) As Boolean
        If m_dist項目名2CD Is Nothing Then
            m_dist項目名2CD = New Dictionary(Of String, Integer)
        End If
        If m_distCD2項目名 Is Nothing Then
            m_distCD2項目名 = New Dictionary(Of Integer, String)
        End If
        If m_bi Is Nothing Then
            m_bi = New List(Of BoxItem)
        End If
        Me.P_DTCode = prmDTCode
        For Each drv As DataRowView In prmDataView
            Add(DB2Str(drv.Item("項目")), DB2Int(drv.Item("CD")))
        Next
        ' True is the only value returned; failures surface as exceptions.
        Return True
    End Function
    Public Function GetCD(ByVal prm項目名 As String) As Integer
        ' When the name is missing, the assert reports it and the indexer below then throws
        ' KeyNotFoundException.
        Trace.Assert(m_dist項目名2CD.ContainsKey(prm項目名), "GetCd : 項目名 = " & prm項目名)
        Return (m_dist項目名2CD.Item(prm項目名))
    End Function
    Public Function GetName(ByVal prmCd As Integer) As String
        ' The Try guards only the assert, so a missing code still throws KeyNotFoundException at
        ' the lookup below.
        Try
            Trace.Assert(m_distCD2項目名.ContainsKey(prmCd), "GetName : cd = " & CStr(prmCd))
        Catch ex As Exception
            Trace.WriteLine("GetName : cd = " & CStr(prmCd))
        End Try
        Return (m_distCD2項目名.Item(prmCd))
    End Function
End Class
