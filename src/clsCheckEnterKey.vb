' Keeps a shared history of the last two key codes passed to TestEnter. When code 2 arrives after
' 0 and then 1, focus moves to the next control on the sender's form.
Option Explicit On

Imports System.Collections.Generic
Public Class clsCheckEnterKey
    Private Shared que As Queue(Of Integer) = New Queue(Of Integer)(2)
    Public Shared Sub TestEnter(ByVal sender As Object, ByVal KeyCode As Integer)
        Try
            ' Worked example: history [0,1] plus code 2 empties the queue, moves focus and leaves
            ' [2]. History [3,1] dequeues only 3 and ends as [1,2].
            If KeyCode = 2 Then
                If que.Count = 2 Then
                    If que.Dequeue() = 0 Then
                        If que.Dequeue() = 1 Then
                            ' The call is late-bound, so the sender must be a Control inside a
                            ' form.
                            sender.findform.SelectNextControl(CType(sender, Control), True, True, True, True)
                        End If
                    End If
                End If
            End If
            If (que.Count = 2) Then que.Dequeue()
            que.Enqueue(KeyCode)
        Catch ex As Exception
            SystemAbort(ErrMsg("clsCheckEnterKey", "TestEnter", ex.Message))
        End Try
    End Sub
End Class
