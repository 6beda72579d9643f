Option Compare Text

''' <summary>
''' The change trackers of all input windows. P_Changed is True when any of them has a change;
''' setting P_Changed or P_GO sets it in every tracker.
''' </summary>
Public Class lstデータ変更 : Inherits List(Of clsSetChanged)
    Private Shared m_lstデータ変更 As New lstデータ変更
    Private m_GO As Boolean

    Private Sub New()
    End Sub

    Public Shared Function GetInstance() As lstデータ変更
        Return m_lstデータ変更
    End Function

    Public Property P_Changed() As Boolean
        Get
            Return Me.Exists(Function(item) item.P_Changed)
        End Get
        Set(ByVal value As Boolean)
            For Each item As clsSetChanged In Me
                item.P_Changed = value
            Next
        End Set
    End Property

    Public Property P_GO() As Boolean
        Get
            Return m_GO
        End Get
        Set(ByVal value As Boolean)
            m_GO = value
            For Each item As clsSetChanged In Me
                item.P_GO = value
            Next
        End Set
    End Property

End Class
