' Pairs a text shown to users with an integer code; BICollection creates one for each item it
' adds.
Imports System.Data.SqlClient

Public Class BoxItem
    Public Property DisplayMember As String
    Public Property ValueMember As Integer

    ''' <summary>
    ''' Leaves DisplayMember as Nothing and ValueMember as 0.
    ''' </summary>
    Public Sub New()

    End Sub
    Public Sub New(ByVal prmDisplayMember As String, ByVal prmValueMember As Integer)
        Me.DisplayMember = prmDisplayMember
        Me.ValueMember = prmValueMember
    End Sub
End Class
