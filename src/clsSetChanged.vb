''' <summary>
''' Keeps one flag that records whether the user has edited any control or spread sheet the class
''' has been attached to since the flag was last cleared. The SetChangedHandler overloads take an
''' array, a list or a binding, reduce it to single controls, and subscribe the handler that fits
''' each control type. Every handler ends in CtrlChanging or MySheetChange. These set P_Changed only
''' while P_GO is True, so change events raised while P_GO is False leave the flag untouched.
''' ChangedClear resets the flag so that the next edit is recorded again.
''' </summary>
Public Class clsSetChanged
    Private m_strMsg As String
    Public Property P_Msg() As String

        Get
            P_Msg = m_strMsg
        End Get
        Set(ByVal value As String)
            m_strMsg = value
        End Set
    End Property

    ''' <summary>
    ''' Becomes True on the first recorded edit and stays True until ChangedClear or an assignment
    ''' resets it, however many further changes arrive.
    ''' </summary>
    Public Property P_Changed As Boolean
    ''' <summary>
    ''' Gate for recording: while this is False, every change event is ignored, including those
    ''' raised when controls are filled from code.
    ''' </summary>
    Public Property P_GO As Boolean
    Public Sub New()
        Me.P_Changed = False
    End Sub

    ''' <summary>
    ''' Each element is routed to the single-Control overload; an exception on one element passes
    ''' its message to SystemAbort and skips the rest of the array.
    ''' </summary>
    Public Sub SetChangedHandler(ByRef prmCtrls() As Control)
        Try
            For Each ctrl As Control In prmCtrls
                SetChangedHandler(ctrl)
            Next
        Catch ex As Exception
            SystemAbort(ErrMsg("clsSetChanged", "SetChangedHandler", ex.Message))
        End Try
    End Sub
    ''' <summary>
    ''' Walks P_lst by index, and overload resolution picks the subscription that matches each
    ''' element's type.
    ''' </summary>
    Public Sub SetChangedHandler(ByRef prmSimpleDb2Ctrl As SimpleCtrlList)
        Try
            For idx = 0 To prmSimpleDb2Ctrl.P_lst.Count - 1
                SetChangedHandler(prmSimpleDb2Ctrl.P_lst(idx))
            Next
        Catch ex As Exception
            SystemAbort(ErrMsg("clsSetChanged", "SetChangedHandler", ex.Message))
        End Try
    End Sub
    ''' <summary>
    ''' Only the P_Control of each bound entry is subscribed; the binding itself is not watched.
    ''' </summary>
    Public Sub SetChangedHandler(ByRef prmBindDb2Ctrl As BindDb2Ctrl)
        Try
            For idx = 0 To prmBindDb2Ctrl.P_lst.Count - 1
                SetChangedHandler(prmBindDb2Ctrl.P_lst(idx).P_Control)
            Next
        Catch ex As Exception
            SystemAbort(ErrMsg("clsSetChanged", "SetChangedHandler", ex.Message))
        End Try
    End Sub
    Public Sub SetChangedHandler(ByRef prmSpd As FarPoint.Win.Spread.FpSpread)
        ' Removing before adding keeps exactly one subscription when this is called again for the
        ' same spread, because RemoveHandler on a delegate that is not attached does nothing.
        RemoveHandler prmSpd.Change, AddressOf MyFpSpreadChange
        AddHandler prmSpd.Change, AddressOf MyFpSpreadChange
    End Sub
    ''' <summary>
    ''' CellChanged and Changed both go to MySheetChange; the flag only flips once, so a double
    ''' firing has no extra effect.
    ''' </summary>
    Public Sub SetChangedHandler(ByRef prmSpd As FarPoint.Win.Spread.SheetView)
        RemoveHandler prmSpd.CellChanged, AddressOf MySheetChange
        AddHandler prmSpd.CellChanged, AddressOf MySheetChange
        RemoveHandler prmSpd.Changed, AddressOf MySheetChange
        AddHandler prmSpd.Changed, AddressOf MySheetChange
    End Sub
    ''' <summary>
    ''' CheckBox and RadioButton derive from ButtonBase, so they must be tested first or they would
    ''' be watched for Click instead of CheckedChanged. Controls of any other type are silently left
    ''' unwatched.
    ''' </summary>
    Public Sub SetChangedHandler(ByRef prmCtrl As Control)
        ' TextChanged is declared on Control itself, so no cast is needed here.
        If TypeOf prmCtrl Is TextBoxBase Then
            RemoveHandler prmCtrl.TextChanged, AddressOf TextChanged
            AddHandler prmCtrl.TextChanged, AddressOf TextChanged
        ElseIf TypeOf prmCtrl Is ComboBox Then
            RemoveHandler CType(prmCtrl, ComboBox).SelectedIndexChanged, AddressOf MySelectedIndexChanged
            AddHandler CType(prmCtrl, ComboBox).SelectedIndexChanged, AddressOf MySelectedIndexChanged
        ElseIf TypeOf prmCtrl Is ListBox Then
            RemoveHandler CType(prmCtrl, ListBox).SelectedIndexChanged, AddressOf MySelectedIndexChanged
            AddHandler CType(prmCtrl, ListBox).SelectedIndexChanged, AddressOf MySelectedIndexChanged
        ElseIf TypeOf prmCtrl Is CheckBox Then
            RemoveHandler CType(prmCtrl, CheckBox).CheckedChanged, AddressOf MyCheckedChanged
            AddHandler CType(prmCtrl, CheckBox).CheckedChanged, AddressOf MyCheckedChanged
        ElseIf TypeOf prmCtrl Is RadioButton Then
            RemoveHandler CType(prmCtrl, RadioButton).CheckedChanged, AddressOf MyCheckedChanged
            AddHandler CType(prmCtrl, RadioButton).CheckedChanged, AddressOf MyCheckedChanged
        ElseIf TypeOf prmCtrl Is ButtonBase Then
            RemoveHandler CType(prmCtrl, ButtonBase).Click, AddressOf MyClick
            AddHandler CType(prmCtrl, ButtonBase).Click, AddressOf MyClick
        ElseIf TypeOf prmCtrl Is NumericUpDown Then
            RemoveHandler CType(prmCtrl, NumericUpDown).ValueChanged, AddressOf MyValueChanged
            AddHandler CType(prmCtrl, NumericUpDown).ValueChanged, AddressOf MyValueChanged
        End If
    End Sub
    Public Sub TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        CtrlChanging(sender, e)
    End Sub

    Private Sub MySelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        CtrlChanging(sender, e)
    End Sub

    Private Sub MyClick(ByVal sender As Object, ByVal e As System.EventArgs)
        CtrlChanging(sender, e)
    End Sub

    Private Sub MyCheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        CtrlChanging(sender, e)
    End Sub
    ''' <summary>
    ''' CtrlChanging ignores both argument slots, so Nothing for the EventArgs is harmless.
    ''' </summary>
    Public Sub MyFpSpreadChange(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.ChangeEventArgs)
        CtrlChanging(sender, Nothing, e)
    End Sub
    ''' <summary>
    ''' Unlike CtrlChanging, this sets the flag without touching the main form's status label.
    ''' </summary>
    Public Sub MySheetChange(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.SheetViewEventArgs)
        If Me.P_GO AndAlso Me.P_Changed = False Then
            Me.P_Changed = True
        End If
    End Sub

    Private Sub MyValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        CtrlChanging(sender, e)
    End Sub

    Public Sub ChangedClear()
        Me.P_Changed = False
    End Sub

    ''' <summary>
    ''' Only the switch from False to True clears the status label's image and text, so later edits
    ''' leave any newer status message in place.
    ''' </summary>
    Public Sub CtrlChanging(ByVal sender As Object, ByVal e As System.EventArgs, Optional ByVal espd As FarPoint.Win.Spread.ChangeEventArgs = Nothing)

        If Me.P_GO AndAlso Me.P_Changed = False Then
            Me.P_Changed = True
            G_frmMain.StStatusLbl.Image = Nothing
            G_frmMain.StStatusLbl.Text = ""
        End If
    End Sub

End Class
