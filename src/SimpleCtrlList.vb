' Collects controls that have no column binding, optionally attaching Enter-key handlers from
' SubFuncs as each one is added, so that テキストクリア can clear them as a group. The AddRange overloads
' only loop over their arguments and defer to the matching Add.
Option Compare Text
Option Strict Off
Option Explicit On
Imports System.Collections.Generic
Imports System.Windows.Forms
''' -----------------------------------------------------------------------------
''' <summary>
''' 1.1 ボタン・チェックボックス・コンボボックスのコレクション　（該当無し）
''' </summary>
''' <remarks>
''' </remarks>
''' -----------------------------------------------------------------------------
Public Class SimpleCtrlList
    Private m_lst As New List(Of Control)
    Public Property P_lst() As List(Of Control)
        Get
            Return m_lst
        End Get
        Set(ByVal Value As List(Of Control))
            m_lst = Value
        End Set
    End Property

    ''' <summary>
    ''' Without a mode argument, each control is added with no key handler attached.
    ''' </summary>
    Public Sub AddRange(ByVal ParamArray ctrls() As Control)
        For Each ctrl As Control In ctrls
            Add(ctrl, False)
        Next
    End Sub

    Public Sub AddRange( _
        ByVal blnEvent As Boolean, _
        ByVal ParamArray ctrls() As Control)

        For Each ctrl As Control In ctrls
            Add(ctrl, blnEvent)
        Next
    End Sub

    Public Sub AddRange( _
        ByVal prmEvent As Integer, _
        ByVal ParamArray ctrls() As Control)

        For Each ctrl As Control In ctrls
            Add(ctrl, prmEvent)
        Next
    End Sub

    Public Sub Add(ByVal prmCtrl As Control, ByVal prmEvent As Boolean)
        If prmEvent Then
            SubFuncs.SimpleEnterKeyHandler(prmCtrl)
        End If

        m_lst.Add(prmCtrl)
    End Sub

    Public Sub Add(ByVal prmCtrl As Control, ByVal prmEvent As Integer)

        ' A value of 1 attaches the simple handler and 0 the full one; any other value only adds
        ' the control.
        If prmEvent = 1 Then
            SubFuncs.SimpleEnterKeyHandler(prmCtrl)
        ElseIf prmEvent = 0 Then
            SubFuncs.EnterKeyHandler(prmCtrl)
        End If

        m_lst.Add(prmCtrl)
    End Sub

    Public Sub テキストクリア()
        ' The Try wraps the whole loop, so the first failure stops the clearing of the remaining
        ' controls.
        Try
            For Each ctrl As Control In m_lst
                ETC.テキストクリアEx(ctrl)
            Next ctrl
        Catch ex As Exception
            ETC.SystemAbort(ETC.ErrMsg("SimpleCtrlsCollection", "テキストクリア", ex.Message))
        End Try
    End Sub

End Class
