' Copies the DisplayMember of each BoxItem, in list order, into a new string array.
Imports System.Data.SqlClient
Imports System.Collections.Generic

Public Class BoxItemUtil
    Public Shared Function Bi2StrArry(ByVal parmLstBI As List(Of BoxItem)) As String()
        Dim i1 As Integer = parmLstBI.Count - 1
        ' The upper bound is Count - 1, so the array has Count slots; an empty list gives -1,
        ' which makes an empty array.
        Dim strw(i1) As String
        Try
            For i As Integer = 0 To i1
                strw(i) = parmLstBI(i).DisplayMember
            Next
        Catch ex As Exception
            SystemAbort(ErrMsg("BoxItem", "Bi2文字配列", ex.Message))
        End Try
        Return strw
    End Function
End Class
