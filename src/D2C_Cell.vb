' Holds one binding of a control to a column name and a data type code. On construction it wires
' the control's Enter-key handling through SubFuncs, choosing by that code and an event mode.
' テキストクリア passes the control to ETC.テキストクリアEx.
Option Compare Text
Option Strict Off
Option Explicit On
''' -----------------------------------------------------------------------------
''' <summary>
''' DBフィールドとコントロールのコレクション　（自動bind Ver1 No.11)
''' </summary>
''' <remarks>
''' </remarks>
''' -----------------------------------------------------------------------------
Public Class D2C_Cell
    'bind列名　（bind USING)
    Public Property P_列名() As String
    'bind先コントロール
    Public Property P_Control() As Control
    'データ型
    Public Property P_データ型() As Integer

    ''' <summary>
    ''' BindDb2Ctrl内にDB項目とコントロールの関連付けコレクションの作成
    ''' </summary>
    ''' <param name="ctrl">のオブジェクト</param>
    ''' <param name="colName">DBフィールド名</param>
    ''' <param name="PFType">データ型</param>
    ''' <param name="EnumEvent">Enterキーイベントの種類</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal ctrl As Control, _
            ByVal colName As String, _
            Optional ByVal PFType As Integer = 5, _
            Optional ByVal EnumEvent As Integer = 1)

        P_Control = ctrl
        P_列名 = colName
        ' P_データ型 must be assigned before NextCtrl runs, because NextCtrl reads it to choose the
        ' handler.
        P_データ型 = PFType

        NextCtrl(ctrl, EnumEvent)

    End Sub

    ''' <summary>
    ''' 移動先コントロールの設定
    ''' </summary>
    ''' <param name="prmCtrl"></param>
    ''' <param name="EnumEvent"></param>
    ''' <remarks></remarks>
    Protected Sub NextCtrl(ByVal prmCtrl As Control, Optional ByVal EnumEvent As Integer = 1)
        ' Mode 0 gives codes 5 and 6 the full key handler and every other code the simple one.
        ' Mode 1 gives only codes 5 and 6 the simple one, and any other mode attaches nothing.
        ' With the defaults, code 5 and mode 1, the simple handler is attached.
        Select Case EnumEvent
            Case 0
                If P_データ型 = 5 OrElse P_データ型 = 6 Then
                    SubFuncs.EnterKeyHandler(prmCtrl)
                Else
                    SubFuncs.SimpleEnterKeyHandler(prmCtrl)
                End If

            Case 1
                If P_データ型 = 5 OrElse P_データ型 = 6 Then
                    SubFuncs.SimpleEnterKeyHandler(prmCtrl)
                End If
        End Select

    End Sub

    Public Sub テキストクリア()
        Try
            ETC.テキストクリアEx(P_Control)
        Catch ex As Exception
            ETC.SystemAbort(ETC.ErrMsg("CtrlBinding", "テキストクリア", ex.Message))
        End Try
    End Sub


End Class
