' Shared keyboard handlers for form controls. EnterKeyHandler wires text boxes so that each key
' event is reported to clsCheckEnterKey.TestEnter with a stage code. SimpleEnterKeyHandler wires a
' KeyUp handler that moves focus to the next control on Enter, plus an Insert toggle for check
' boxes.
Option Compare Text
Option Strict Off
Option Explicit On
Imports System.Windows.Forms

''' -----------------------------------------------------------------------------
''' <summary>
''' 汎用サブルーチン
''' </summary>
''' <remarks>
''' </remarks>
''' -----------------------------------------------------------------------------
Friend Class SubFuncs
    Public Shared Sub EnterKeyHandler(ByRef prmCtrl As Control)
        'イベントの二重登録を防ぐよう、一度削除してから再追加
        If TypeOf prmCtrl Is TextBoxBase Then
            ' Only TextBoxBase controls are wired here; controls of any other type pass through
            ' unchanged.
            RemoveHandler prmCtrl.KeyDown, AddressOf KeyDown
            RemoveHandler prmCtrl.KeyPress, AddressOf KeyPress
            RemoveHandler prmCtrl.KeyUp, AddressOf KeyUp
            AddHandler prmCtrl.KeyDown, AddressOf KeyDown
            AddHandler prmCtrl.KeyPress, AddressOf KeyPress
            AddHandler prmCtrl.KeyUp, AddressOf KeyUp
        End If
    End Sub

    Public Shared Sub KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' One Enter press raises KeyDown, KeyPress and KeyUp in that order, so TestEnter receives
        ' 0, then 1, then 2. Any other key sends 3 from each handler.
        If e.KeyValue = Keys.Enter Then
            Call clsCheckEnterKey.TestEnter(sender, 0)
        Else
            Call clsCheckEnterKey.TestEnter(sender, 3)
        End If
    End Sub

    Public Shared Sub KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyValue = Keys.Enter Then
            Call clsCheckEnterKey.TestEnter(sender, 2)
        Else
            Call clsCheckEnterKey.TestEnter(sender, 3)
        End If
    End Sub

    Public Shared Sub KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' In KeyPress, Enter arrives as the carriage-return character, code 13.
        If Asc(e.KeyChar) = 13 Then
            Call clsCheckEnterKey.TestEnter(sender, 1)
        Else
            Call clsCheckEnterKey.TestEnter(sender, 3)
        End If
    End Sub

    Public Shared Sub SimpleEnterKeyHandler(ByRef prmCtrl As Control)
        'イベントの二重登録を防ぐよう、一度削除してから再追加
        If TypeOf prmCtrl Is TextBoxBase Then
            RemoveHandler DirectCast(prmCtrl, TextBoxBase).KeyUp, AddressOf SimpleKeyUp
            AddHandler DirectCast(prmCtrl, TextBoxBase).KeyUp, AddressOf SimpleKeyUp
        ElseIf TypeOf prmCtrl Is ButtonBase Then
            RemoveHandler DirectCast(prmCtrl, ButtonBase).KeyUp, AddressOf SimpleKeyUp
            AddHandler DirectCast(prmCtrl, ButtonBase).KeyUp, AddressOf SimpleKeyUp
        ElseIf TypeOf prmCtrl Is ListControl Then
            RemoveHandler DirectCast(prmCtrl, ListControl).KeyUp, AddressOf SimpleKeyUp
            AddHandler DirectCast(prmCtrl, ListControl).KeyUp, AddressOf SimpleKeyUp
        End If

        ' This is tested apart from the chain above because CheckBox derives from ButtonBase, so a
        ' check box gets both SimpleKeyUp and ChkInstKeyUp.
        If TypeOf prmCtrl Is CheckBox Then
            RemoveHandler DirectCast(prmCtrl, CheckBox).KeyUp, AddressOf ChkInstKeyUp
            AddHandler DirectCast(prmCtrl, CheckBox).KeyUp, AddressOf ChkInstKeyUp
        End If
    End Sub

    Public Shared Sub SimpleKeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyValue = Keys.Enter Then
            ' The FindForm call is late-bound because Option Strict is Off. SelectNextControl
            ' moves forward through tab stops, including nested controls, and wraps from the last
            ' one to the first.
            Dim fc As Form = sender.findform
            Dim nc As Control = sender
            fc.SelectNextControl(nc, True, True, True, True)
        End If
    End Sub

    Public Shared Sub ChkInstKeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Insert flips the check state, so two presses restore the original state.
        If e.KeyValue = Keys.Insert Then
            DirectCast(sender, CheckBox).Checked = Not DirectCast(sender, CheckBox).Checked
        End If
    End Sub

End Class
