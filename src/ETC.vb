' Shared WinForms helpers for the main form's status bar, message boxes, input controls and
' BoxItem lists, plus condition checks, input validation and system-error reporting. The 処理条件検査
' overloads all funnel into one version, which runs an optional action and then reports through
' StatusMessage or MyMessageBox. CopyToBiEx builds filtered BoxItem copies for the combo box
' helpers, using PP as a pre-incrementing slot counter. StatusMessage and the error helpers all
' write to the status label of G_frmMain, and MyMessageBox hides its child forms by default before
' showing a dialog.
Option Compare Text
Option Explicit On
Imports System.Text.RegularExpressions
Module ETC

#Region "画面共通"

    ''' <summary>
    ''' Shows prmMsg with one leading space and loads an icon file from GLB.ImagesPath. Because enum
    ''' values are shared, Information equals Asterisk and Stop/Hand equal Error, so the first
    ''' matching Case wins. For example, Stop gives Error.ico and Information gives info.ico.
    ''' </summary>
    Public Sub StatusMessage(ByVal prmMsg As String, Optional ByVal icn As MessageBoxIcon = MessageBoxIcon.Asterisk)
        G_frmMain.StStatusLbl.Text = " " & prmMsg
        Dim ex As String = GLB.ImagesPath
        Dim img As String = ""

        Select Case icn
            Case MessageBoxIcon.Asterisk
                img = ex & "info.ico"
            Case MessageBoxIcon.Error
                img = ex & "Error.ico"
            Case MessageBoxIcon.Warning, MessageBoxIcon.Exclamation
                img = ex & "warning.ico"
            Case MessageBoxIcon.Information
                img = ex & "info.ico"
            Case MessageBoxIcon.None, MessageBoxIcon.Error
                img = ex & "none.ico"
            Case MessageBoxIcon.Question
                img = ex & "question.ico"
        End Select

        ' The old image is disposed only after the label holds the new one, so the label never
        ' shows a disposed image; disposing also releases the file that Bitmap.FromFile keeps
        ' open.
        Dim oldImg As Image = G_frmMain.StStatusLbl.Image
        ' img stays empty only for a value outside the MessageBoxIcon enum, since every named
        ' value hits a Case above.
        If 0 < img.Length Then
            G_frmMain.StStatusLbl.Image = Bitmap.FromFile(img)
        Else
            G_frmMain.StStatusLbl.Image = Nothing
        End If
        If oldImg IsNot Nothing Then oldImg.Dispose()

    End Sub


#End Region

#Region "MsgBox"

    Public Function MyMessageBox(ByVal prmOwner As System.Windows.Forms.IWin32Window, ByVal prmMsg As String, ByVal prmCap As String _
                                  , Optional ByVal prmBtn As MessageBoxButtons = MessageBoxButtons.OK _
                                  , Optional ByVal icn As MessageBoxIcon = MessageBoxIcon.Exclamation _
                                  , Optional ByVal prmCldCls As Boolean = True) As DialogResult

        ' With the default prmCldCls = True, every open form except G_frmMain and modal dialogs is
        ' hidden before the box appears.
        If prmCldCls Then HideChildForms2()

        Return MessageBox.Show(prmOwner, prmMsg, prmCap, prmBtn, icn)

    End Function

    ''' <summary>
    ''' Without an owner, a throwaway TopMost form is used as the owner so the box comes up above
    ''' other windows; Using disposes it after the user answers.
    ''' </summary>
    Public Function MyMessageBox(ByVal prmMsg As String, ByVal prmCap As String _
                                  , Optional ByVal prmBtn As MessageBoxButtons = MessageBoxButtons.OK _
                                  , Optional ByVal icn As MessageBoxIcon = MessageBoxIcon.Exclamation _
                                  , Optional ByVal prmCldCls As Boolean = True) As DialogResult
        Dim rtrn As DialogResult
        Using dmyFrm As New Form
            If prmCldCls Then HideChildForms2()
            dmyFrm.TopMost = True
            rtrn = MessageBox.Show(dmyFrm, prmMsg, prmCap, prmBtn, icn)
        End Using

        Return rtrn
    End Function

    Public Sub HideChildForms3()

    End Sub


    ''' <summary>
    ''' 子ウィンドウをすべて閉じる
    ''' </summary>
    Public Sub HideChildForms2()

        ' Hidden forms stay in OpenForms and can be shown again; the main form is always left
        ' visible.
        For Each frm As Form In System.Windows.Forms.Application.OpenForms
            ' Modal dialogs stay shown: hiding one under Mono leaves every other window disabled.
            If frm Is G_frmMain OrElse frm.Modal Then
                Continue For
            End If
            frm.Hide()
        Next

    End Sub

#End Region

#Region "テキスト"

    ''' <summary>
    ''' Resets a control according to its type; any other control type is left unchanged. A failure
    ''' is reported through SystemAbort instead of being thrown to the caller.
    ''' </summary>
    Public Sub テキストクリアEx(ByRef prmCtrl As System.Windows.Forms.Control)

        Try
            If TypeOf prmCtrl Is System.Windows.Forms.TextBoxBase Then
                CType(prmCtrl, System.Windows.Forms.TextBoxBase).Clear()
            ElseIf TypeOf prmCtrl Is System.Windows.Forms.ComboBox Then
                With CType(prmCtrl, System.Windows.Forms.ComboBox)
                    ' Only moves back to the first item; a combo box with no selection (-1) stays
                    ' unselected.
                    If .SelectedIndex > 0 Then .SelectedIndex = 0
                End With
            ElseIf TypeOf prmCtrl Is System.Windows.Forms.CheckBox Then
                CType(prmCtrl, System.Windows.Forms.CheckBox).Checked = False
            ElseIf TypeOf prmCtrl Is System.Windows.Forms.RadioButton Then
                CType(prmCtrl, System.Windows.Forms.RadioButton).Checked = False
            ElseIf TypeOf prmCtrl Is System.Windows.Forms.NumericUpDown Then
                With CType(prmCtrl, System.Windows.Forms.NumericUpDown)
                    .Value = .Minimum
                End With
            End If
        Catch ex As Exception
            SystemAbort(ErrMsg("SubFuncs", "テキストクリア", ex.Message))
        End Try

    End Sub

#End Region

#Region "コンボボックス"

    ''' <summary>
    ''' Replaces the items and selects the first one; an empty array has no index 0, so the
    ''' assignment throws.
    ''' </summary>
    Public Sub SetComboItemsEx(ByRef prmCmb As System.Windows.Forms.ComboBox, ByVal prmItemAry() As String)

        With prmCmb.Items
            .Clear()
            .AddRange(prmItemAry)
        End With

        prmCmb.SelectedIndex = 0

    End Sub

    Public Sub SetComboItemsEx(ByRef prmCmb As System.Windows.Forms.ComboBox _
                                          , ByRef prmBI As List(Of BoxItem) _
                                          , Optional ByVal prmSelectedIdx As Integer = 0 _
                                          , Optional ByVal prmCopy要否 As Boolean = True)

        ' Forwards with no filter, so every item is copied.
        SetComboItemsEx(prmCmb, prmBI, Nothing, prmSelectedIdx, prmCopy要否)

    End Sub

    <Runtime.CompilerServices.Extension()> Public Sub SetComboItemsEx(ByRef prmCmb As System.Windows.Forms.ComboBox _
                                          , ByRef prmBI() As BoxItem _
                                          , Optional ByVal prmSelectedIdx As Integer = 0 _
                                          , Optional ByVal prmCopy要否 As Boolean = True)

        SetComboItemsEx(prmCmb, prmBI, Nothing, prmSelectedIdx, prmCopy要否)

    End Sub

    Public Sub SetComboItemsEx(ByRef prmCmb As System.Windows.Forms.ComboBox _
                           , ByRef prmBI As List(Of BoxItem) _
                           , ByVal prmFilterHt As Hashtable _
                           , Optional ByVal prmSelectedIdx As Integer = 0 _
                           , Optional ByVal prmCopy要否 As Boolean = True)

        ' BI2Arry copies the list into an array first, and filtering happens in the array
        ' overload.
        SetComboItemsEx(prmCmb, BI2Arry(prmBI), prmFilterHt, prmSelectedIdx, prmCopy要否)

    End Sub

    Public Sub SetComboItemsEx(ByRef prmCmb As System.Windows.Forms.ComboBox _
                      , ByRef prmBI() As BoxItem _
                      , ByVal prmFilterHt As Hashtable _
                      , Optional ByVal prmSelectedIdx As Integer = 0 _
                      , Optional ByVal prmCopy要否 As Boolean = True)

        ' When copying, the combo box binds to a new filtered array and never shares BoxItem
        ' objects with the caller. Without copying, it binds to prmBI itself and prmFilterHt is
        ' ignored.
        If prmCopy要否 Then
            prmCmb.DataSource = CopyToBiEx(prmBI, prmFilterHt)
        Else
            prmCmb.DataSource = prmBI
        End If

        ' These names are BoxItem's property names, which the binding reads on each item.
        prmCmb.DisplayMember = "DisplayMember"
        prmCmb.ValueMember = "ValueMember"

        ' A negative index keeps the binding's default selection. An index past the end is clamped
        ' to the last item, e.g. 3 items with index 5 selects 2. With no items, Count - 1 = -1
        ' clears the selection.
        If 0 <= prmSelectedIdx Then prmCmb.SelectedIndex = If(prmSelectedIdx >= prmCmb.Items.Count, prmCmb.Items.Count - 1, prmSelectedIdx)

    End Sub


#End Region

#Region "リストボックス"

    ''' <summary>
    ''' Adds the caller's BoxItem objects themselves (no copy) and selects the first one; an empty
    ''' array makes SelectedIndex = 0 throw.
    ''' </summary>
    <Runtime.CompilerServices.Extension()> Public Sub SetLstItemsEx(ByRef prmCmb As System.Windows.Forms.ListBox, ByVal prmBI() As BoxItem)

        With prmCmb.Items
            .Clear()
            .AddRange(prmBI)
        End With

        With prmCmb
            .DisplayMember = "DisplayMember"
            .ValueMember = "ValueMember"
            .SelectedIndex = 0
        End With

    End Sub

#End Region

#Region "BoxItem"

    Public Function CopyToBiEx(ByVal prmBI As List(Of BoxItem) _
                               , ByVal prmFilterHash As Hashtable _
                               , Optional ByVal bln検索 As Boolean = False) As BoxItem()

        Return CopyToBiEx(BI2Arry(prmBI), prmFilterHash, bln検索)

    End Function


    ''' <summary>
    ''' Returns new BoxItem copies of the items whose DisplayMember is a key in prmFilterHash, or of
    ''' all items when it is Nothing. With bln検索, one extra entry is appended after them.
    ''' </summary>
    Public Function CopyToBiEx(ByVal prmBI() As BoxItem _
                               , ByVal prmFilterHash As Hashtable _
                              , Optional ByVal bln検索 As Boolean = False) As BoxItem()

        Dim ub As Integer
        Dim cntr As Integer
        Dim newBI() As BoxItem

        If prmFilterHash IsNot Nothing Then
            ' With a filter, the result starts with one slot per filter key. Each key must match at
            ' most one item. Unused slots are trimmed after the copy.
            ub = prmFilterHash.Count - 1
        Else
            ' Without a filter there is one slot per source item.
            ub = prmBI.GetUpperBound(0)
        End If

        '検索の場合に備えて"全部"、"なし"を追加領域を1確保
        ub += If(bln検索, 1, 0)

        ' The array is sized for the worst case and trimmed after the copy.
        ReDim newBI(ub)
        ' Starts at -1 because PP increments before returning, so the first copy goes into slot 0
        ' and cntr ends as the last filled index.
        cntr = -1
        For idx As Integer = 0 To prmBI.GetUpperBound(0)
            ' Hashtable.Contains tests keys, so only the filter's keys matter here, not its
            ' values.
            If prmFilterHash Is Nothing OrElse prmFilterHash.Contains(prmBI(idx).DisplayMember) = True Then
                newBI(PP(cntr)) = New BoxItem(prmBI(idx).DisplayMember, prmBI(idx).ValueMember)
            End If
        Next
        ' Keeps cntr + 1 copied items plus one slot when bln検索. With no matches and no bln検索 this
        ' gives ReDim newBI(-1), an empty array.
        ReDim Preserve newBI(cntr + If(bln検索, 1, 0))

        If bln検索 Then
            ' Example: 3 filter keys with 2 matches give ub = 3, cntr = 1, and a trimmed length of
            ' 3, so slot 2 gets "全部". With no matches, slot 0 gets "なし". Both entries use the
            ' value 99.
            If cntr = -1 Then
                newBI(PP(cntr)) = New BoxItem("なし", 99)
            Else
                newBI(PP(cntr)) = New BoxItem("全部", 99)
            End If
        End If

        Return newBI

    End Function

    ''' <summary>
    ''' Builds a new array with a fresh BoxItem per element; an empty list gives an empty array
    ''' (upper bound -1).
    ''' </summary>
    Public Function BI2Arry(ByVal prmBI As List(Of BoxItem)) As BoxItem()
        Dim newBl(prmBI.Count - 1) As BoxItem
        For idx As Integer = 0 To prmBI.Count - 1
            newBl(idx) = New BoxItem(prmBI(idx).DisplayMember, prmBI(idx).ValueMember)
        Next
        Return newBl
    End Function

#End Region

#Region "デモ処理"

    ''' <summary>
    ''' デモ用処理
    ''' </summary>
    Public Function デモ処理(ByVal prmOwner As IWin32Window, ByVal prmMsg As String) As Boolean
        Return False
    End Function

#End Region

#Region "処理条件検査"

    ''' <summary>
    ''' All 処理条件検査 overloads return False when prm真偽値 is True (the check fails and the caller should
    ''' stop) and True otherwise. This one passes True for the message type, so the message goes to
    ''' the status bar.
    ''' </summary>
    Public Function 処理条件検査(ByVal prm真偽値 As Boolean _
                                 , ByVal prmFrm As IWin32Window _
                                 , ByVal prm表示メッセージ As String _
                                 , ByVal prmメッセージキャプション As String _
                                 , Optional ByVal prmメッセージボタン As MessageBoxButtons = Windows.Forms.MessageBoxButtons.OK _
                                 , Optional ByVal prmメッセージアイコン As MessageBoxIcon = Windows.Forms.MessageBoxIcon.Exclamation) As Boolean

        Return 処理条件検査(prm真偽値, prmFrm, Nothing, prm表示メッセージ, prmメッセージキャプション, prmメッセージボタン, prmメッセージアイコン, True)

    End Function

    Public Function 処理条件検査(ByVal prm真偽値 As Boolean _
                             , ByVal prm実行デリゲート As Action _
                             ) As Boolean

        ' A null prm実行デリゲート throws here; unlike the full overload, there is no Nothing check.
        If prm真偽値 Then
            prm実行デリゲート.Invoke()
            Return False
        End If

        Return True

    End Function

    Public Function 処理条件検査(ByVal prm真偽値 As Boolean _
                            , ByVal prm実行デリゲート As Action(Of IWin32Window, String) _
                            , ByVal prmFrm As IWin32Window _
                            , ByVal prmタイトル As String) As Boolean

        ' The delegate's signature matches 新規物件データ and 物件データ確認, so either can be passed as
        ' prm実行デリゲート.
        If prm真偽値 Then
            prm実行デリゲート.Invoke(prmFrm, prmタイトル)
            Return False
        End If

        Return True

    End Function

    Public Function 処理条件検査2(ByVal prm真偽値 As Boolean _
                            , ByVal prmFrm As IWin32Window _
                            , ByVal prm実行デリゲート As System.Action _
                            , ByVal prm表示メッセージ As String _
                            , ByVal prmメッセージキャプション As String _
                            , Optional ByVal prmメッセージボタン As MessageBoxButtons = Windows.Forms.MessageBoxButtons.OK _
                            , Optional ByVal prmメッセージアイコン As MessageBoxIcon = Windows.Forms.MessageBoxIcon.Exclamation) As Boolean

        ' Passes False for the message type, so the message appears in a MyMessageBox dialog
        ' instead of the status bar.
        Return 処理条件検査(prm真偽値, prmFrm, prm実行デリゲート, prm表示メッセージ, prmメッセージキャプション, prmメッセージボタン, prmメッセージアイコン, False)

    End Function

    Public Function 処理条件検査(ByVal prm真偽値 As Boolean _
                            , ByVal prmFrm As IWin32Window _
                            , ByVal prm実行デリゲート As System.Action _
                            , ByVal prm表示メッセージ As String _
                            , ByVal prmメッセージキャプション As String _
                            , Optional ByVal prmメッセージボタン As MessageBoxButtons = Windows.Forms.MessageBoxButtons.OK _
                            , Optional ByVal prmメッセージアイコン As MessageBoxIcon = Windows.Forms.MessageBoxIcon.Exclamation _
                            , Optional ByVal prmメッセージタイプ As Boolean = True) As Boolean

        If prm真偽値 Then
            ' The action runs before the message is shown.
            If prm実行デリゲート IsNot Nothing Then prm実行デリゲート.Invoke()
            If prmメッセージタイプ Then
                StatusMessage(prm表示メッセージ, prmメッセージアイコン)
            Else
                MyMessageBox(prmFrm, prm表示メッセージ, prmメッセージキャプション, prmメッセージボタン, prmメッセージアイコン)
            End If
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' prmFrm and prmCaption are unused; the parameters exist only so the sub fits Action(Of
    ''' IWin32Window, String).
    ''' </summary>
    Public Sub 新規物件データ(ByVal prmFrm As IWin32Window, ByVal prmCaption As String)

        StatusMessage("新規にサンプルデータを読み込んだ場合は、データを一度名前を付けて保存してください。", MessageBoxIcon.Exclamation)
        Return

    End Sub

    Public Sub 物件データ確認(ByVal prmFrm As IWin32Window, ByVal prmCaption As String)

        StatusMessage("物件データが読み込まれていません。物件データを読み込んでください。", MessageBoxIcon.Exclamation)
        Return

    End Sub

#End Region

#Region "共通ロジック"

    ''' <summary>
    ''' Returns True when any argument's CompareTo gives 0, e.g. ExistIN(3, 1, 2, 3) is True. With
    ''' no arguments, the upper bound is -1 and the result is False. A Nothing element throws,
    ''' because CompareTo is called on it.
    ''' </summary>
    Public Function ExistIN(Of T As IComparable)(ByVal val As T, ByVal ParamArray args() As T) As Boolean

        For idx As Integer = 0 To args.GetUpperBound(0)
            If args(idx).CompareTo(val) = 0 Then
                Return True
            End If
        Next

        Return False

    End Function
    ''' <summary>
    ''' Pre-increment through ByRef: the caller's variable changes and the new value is returned, so
    ''' PP(-1) gives 0.
    ''' </summary>
    Public Function PP(ByRef intVla As Integer) As Integer

        intVla += 1
        Return intVla

    End Function

#End Region

#Region "文字列"

    Public Function DateWrap(ByVal prm日付 As Date) As String

        ' Wraps the current culture's short date form in # delimiters.
        Return String.Format("#{0}#", prm日付.ToShortDateString)

    End Function

#End Region

#Region "正規表現"

    ''' <param name="prmInputString">検査する文字列</param>
    ''' <param name="prmDataType">検査するデータタイプ</param>
    Public Function RegExMatch(ByVal prmInputString As String, Optional ByVal prmDataType As DT = DT.Str) As Boolean

        ' Str needs at least one word character anywhere, e.g. "  a " passes and "" fails. Int/ID
        ' pass when there is no non-digit, so "123" and "" pass and "-1" fails. Dte needs a
        ' non-space character and IsDate. Any other DT value returns False.
        If prmInputString Is Nothing Then Return False

        Select Case prmDataType
            Case DT.Str
                Return RegExMatch(prmInputString, "\w+")
            Case DT.Int, DT.ID
                Return Not RegExMatch(prmInputString, "\D")
            Case DT.Dte
                Dim rslt As Boolean = True
                If Not (RegExMatch(prmInputString, "\S")) Then
                    rslt = False
                ElseIf Not (IsDate(prmInputString)) Then
                    rslt = False
                End If

                Return rslt
        End Select

        Return False

    End Function

    Public Function RegExMatch(ByVal prmInputString As String, ByVal str As String) As Boolean

        If prmInputString Is Nothing Then Return False
        ' The pattern is not anchored, so a match anywhere in the string counts.
        Return Regex.IsMatch(prmInputString, str)

    End Function

#End Region

#Region "システムエラー"

    Public Sub SystemAbort(ByVal prmMsg As String)

        ' Under VB string comparison, Nothing equals "", so a Nothing message is replaced as well.
        If prmMsg = "" Then prmMsg = GetMsg(MSG.システムエラー)
        ' The detailed text goes only to Trace; the user sees the generic system-error message,
        ' shown through the ownerless MyMessageBox, which hides child forms.
        Trace.WriteLine(prmMsg)
        MyMessageBox(GetMsg(MSG.システムエラー), "システムエラー", , MessageBoxIcon.Stop)

    End Sub

    Public Sub SystemAbortEx(ByRef prmFrm As Form, ByVal prmMsg As String)

        If prmMsg = "" Then prmMsg = GetMsg(MSG.システムエラー)
        ' The form's name is prefixed to the traced message, and the form is closed only after the
        ' user dismisses the box.
        Trace.WriteLine(ErrMsg(prmFrm.Name, prmMsg))
        MyMessageBox(GetMsg(MSG.システムエラー), "システムエラー", , MessageBoxIcon.Error)
        prmFrm.Close()

    End Sub

    Public Function ErrMsg(ByVal ParamArray args() As Object) As String
        Dim cSB As New clsStringBuilder
        For idx As Integer = 0 To args.GetUpperBound(0)
            ' Each argument is concatenated with a trailing space before being appended, and a
            ' Nothing argument adds just the space.
            cSB.Append(args(idx) & " ", False)
        Next
        Return cSB.ToString
    End Function

#End Region

End Module
