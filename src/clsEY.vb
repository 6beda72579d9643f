' Validates the text of registered Windows Forms controls and reports problems through a shared
' ErrorProvider. cls入力検査 wraps each control in an ItemCtrl that holds a required flag, a
' type-check flag and a data-type code. 入力データ検査 clears every error and resets the running result
' to True. It then hands off to 基本検査, which runs the presence check on each control and, for
' filled ones, the type check, lowering the result on each failure. The result only moves from
' True to False until EPクリア or 検査結果クリア sets it back. clsEPClear is a plain control list whose only
' job is blanking text boxes.
Option Compare Text
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.ComponentModel
Imports System.Data.OleDb

''' <summary>入力検査結果保持クラス</summary>
''' <remarks>ErrorProviderを使用したテキストの検査結果を
''' 保持するためのコレクションクラス</remarks>
Public Class cls入力検査
    Inherits System.Collections.CollectionBase

    ''' <summary>
    ''' Start and end dates quoted in the date error message built by the private データ型検査.
    ''' </summary>
    Private m_最小年月日 As DateTime
    Private m_最大年月日 As DateTime
    ''' <summary>入力検査結果</summary>
    ''' <value>検査ごとに更新</value>
    ''' <remarks>検査結果を保持するためのフィールド</remarks>
    Private m_検査結果 As Boolean
    Private iSB As clsStringBuilder

    ''' <summary>コレクションインデックス参照用プロパティ</summary>
    ''' <param name="index">対象アイテムの格納位置</param>
    ''' <value>左記参照</value>
    ''' <remarks></remarks>
    Default Public Property Item(ByVal index As Integer) As ItemCtrl
        Get
            ' Items are stored as ItemCtrl, so the cast holds for anything added through Add; an
            ' index outside 0 to Count-1 throws from the inner list.
            Return CType(InnerList.Item(index), ItemCtrl)
        End Get
        Set(ByVal Value As ItemCtrl)
            InnerList.Item(index) = Value
        End Set
    End Property

    ''' <summary>エラーの表示</summary>
    ''' <value>エラープロバイダのインスタンス</value>
    ''' <remarks>このクラスのコレクションに
    ''' 登録されたコントロールのエラーの表示に使用</remarks>
    Public Property P_EP As ErrorProvider

    ''' <summary>入力検査結果プロパティ</summary>
    ''' <value>検査結果</value>
    ''' <returns>検査結果</returns>
    ''' <remarks></remarks>
    Public Property P_検査結果() As Boolean
        Get
            Return m_検査結果
        End Get
        Set(ByVal Value As Boolean)
            ' The setter can only lower the result: assigning True is ignored. One failure
            ' therefore survives later checks until EPクリア or 検査結果クリア sets it back to True.
            If Value = False Then
                m_検査結果 = False
            End If
        End Set
    End Property

    ''' <summary>エラーの発生しているコントロールの検出</summary>
    ''' <value>無し</value>
    ''' <returns>存在する場合True</returns>
    ''' <remarks>使用されるのは別ブックに書かれるコードからの呼出を想定。</remarks>
    Public ReadOnly Property P_警告() As Boolean
        Get
            ' Scans the provider for a registered control with a non-empty message and stops at
            ' the first one found; an empty collection gives False, and P_EP must be set before
            ' reading.
            Dim retBln As Boolean = False
            Dim cnt As ItemCtrl
            For i As Integer = 0 To InnerList.Count - 1
                cnt = InnerList.Item(i)
                If P_EP.GetError(cnt.P_CNTRL) <> "" Then
                    retBln = True
                    Exit For
                End If
            Next
            Return retBln
        End Get
    End Property


    ''' <summary>コレクションへの追加メソッド</summary>
    ''' <param name="prmCtrl">登録するコントロール</param>
    ''' <remarks>登録されるコントロールを自身と同一のコレクションへ追加</remarks>
    Public Overloads Sub Add(ByRef prmCtrl As System.Windows.Forms.Control, ByVal prmDataType As Integer,
                   Optional ByVal prm存在検査要否 As Boolean = True, Optional ByVal prm型検査要否 As Boolean = True)
        ' With the defaults a control is both required and type-checked; prmDataType is matched
        ' against the Global変数.DT cases in データ型検査.
        InnerList.Add(New ItemCtrl(prmCtrl, prmDataType, prm存在検査要否, prm型検査要否))
    End Sub
    Public Overloads Sub Add(ByRef Value As System.Windows.Forms.Control)
        ' Registers a control with type code 0 and both checks off. 基本検査 then clears any
        ' empty-field error on it and never type-checks it, but EPクリア and テキストクリア still reach it.
        InnerList.Add(New ItemCtrl(Value, 0, False, False))
    End Sub
    Public Overloads Sub AddRange(ByVal ParamArray Value() As System.Windows.Forms.Control)
        For Each ctrl As System.Windows.Forms.Control In Value
            Me.Add(ctrl)
        Next
    End Sub

    ''' <summary>入力データ検査</summary>
    ''' <returns></returns>
    ''' <remarks>登録されているコントロールのテキストの検査</remarks>
    Public Function 入力データ検査() As Boolean
        ' Clearing first resets the result to True; without it, a failure left from an earlier
        ' pass would keep 基本検査 returning False.
        EPクリア()
        Return 基本検査()
    End Function

    ''' <summary>エラープロバイダーのクリア</summary>
    ''' <param name="prm検査結果クリア要否">
    ''' 結果をtrueにする必用のない場合False。
    ''' 省略時、trueにする</param>
    ''' <remarks>登録されているコントロールのエラープロバイダーをクリア</remarks>
    Public Sub EPクリア(Optional ByVal prm検査結果クリア要否 As Boolean = True)
        For i As Integer = 0 To InnerList.Count - 1
            Dim cnt As ItemCtrl
            cnt = InnerList.Item(i)
            If cnt.P_CNTRL IsNot Nothing Then
                P_EP.SetError(cnt.P_CNTRL, "")
            End If
        Next
        ' Pass False to remove the icons while keeping an earlier failure in the result.
        If prm検査結果クリア要否 Then m_検査結果 = True
    End Sub


    Public Sub テキストクリア()
        For i As Integer = 0 To InnerList.Count - 1
            Dim cnt As ItemCtrl
            cnt = InnerList.Item(i)
            If cnt.P_CNTRL IsNot Nothing Then
                P_EP.SetError(cnt.P_CNTRL, "")
                ' Only TextBoxBase controls are blanked; combo boxes and up-down controls keep
                ' their values but lose their error icon. The result flag is not touched here.
                If (TypeOf cnt.P_CNTRL Is System.Windows.Forms.TextBoxBase) Then
                    cnt.P_CNTRL.Text = Nothing
                End If
            End If
        Next
    End Sub

    ''' <summary>テキストの検査結果クリア</summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function 検査結果クリア() As Boolean
        m_検査結果 = True
        Return True
    End Function

    ''' <summary>テキストの検査実行</summary>
    ''' <returns>エラープロバイダで表示された検査結果</returns>
    ''' <remarks>登録されているコントロールの値を検査</remarks>
    Public Function 基本検査() As Boolean
        ' The result is not reset in this method, so a False carried in stays False. Example: an
        ' optional empty box followed by a numeric-typed box holding "abc". The first has its
        ' error set, then cleared, and the result restored. The second fails データ型検査, so the call
        ' returns False.
        For i As Integer = 0 To InnerList.Count - 1
            Dim blnCheck As Boolean = True
            Dim cnt As System.Windows.Forms.Control = CType(InnerList.Item(i), ItemCtrl).P_CNTRL
            ' Snapshot of the running result, needed because 有無検査 lowers it through SetError even
            ' for controls that are allowed to be empty.
            Dim Ini検査結果 As Boolean = m_検査結果
            blnCheck = Me.有無検査(cnt)
            If blnCheck = False Then
                If CType(InnerList.Item(i), ItemCtrl).P_有無検査 Then
                    '常時有無の検査を行うフラグ
                    blnCheck = False
                Else
                    ' For an optional empty control, undo the lowering caused by 有無検査, but only if
                    ' the result was True before this control, so an earlier failure is kept.
                    If Ini検査結果 = True Then
                        m_検査結果 = True
                    End If
                    blnCheck = True
                    ' Removes the 入力してください。 message that 有無検査 just set; an empty message does not
                    ' lower the result.
                    SetError(cnt, "", True)
                End If
            Else
                ' Type checks run only on controls that passed the presence check, which is why
                ' blank text is accepted inside データ型検査.
                If CType(InnerList.Item(i), ItemCtrl).P_型検査 = True Then
                    If Me.データ型検査(cnt, CType(InnerList.Item(i), ItemCtrl).P_データ型) = False Then
                        blnCheck = False
                    End If
                End If
            End If
            If blnCheck = False Then
                m_検査結果 = False
            End If
        Next
        Return m_検査結果
    End Function
    ''' <summary>コントロールごとのエラー表示処理</summary>
    ''' <param name="prmTxt">エラーを表示するテキストボックス</param>
    ''' <param name="prmStr">表示するメッセージ</param>
    ''' <remarks>結果を表示・登録したテキストボックスのデータに設定</remarks>
    Public Sub SetError(ByVal prmTxt As System.Windows.Forms.Control, ByVal prmStr As String, _
                        Optional ByVal prm結果 As Boolean = True)
        Me.P_EP.SetError(prmTxt, prmStr)
        ' Only a non-empty message with prm結果 True lowers the result; clearing an error never
        ' raises it back.
        If prm結果 AndAlso prmStr <> "" Then Me.P_検査結果 = False
    End Sub

    ''' <summary>テキストボックスに入力された値の検査</summary>
    ''' <param name="prmtTxt">値の入ったテキストボックス</param>
    ''' <param name="prmDType">Global変数.dtのメンバーのひとつ</param>
    ''' <returns></returns>
    ''' <remarks>入力された値がprmDTypeのデータ型に変換可能かを検査</remarks>
    Private Function データ型検査(ByRef prmtTxt As System.Windows.Forms.Control, ByVal prmDType As Integer) As Boolean
        データ型検査 = True
        ' Combo boxes always pass the type check; only their presence is tested.
        If TypeOf prmtTxt Is System.Windows.Forms.ComboBox Then Return True
        If prmtTxt.Text = "" Then Return True  'ブランクはデータ有無で検査済み
        データ型検査 = True
        Dim strErrM As String = ""
        ' Text型検査 decides whether the text converts, and this method only picks the message. A
        ' type code outside the listed cases gives an empty message, so no icon shows; 基本検査 still
        ' records the failure from the False return.
        If Not Text型検査(prmtTxt.Text, prmDType) Then
            Select Case prmDType
                Case Global変数.DT.R4, Global変数.DT.Int, Global変数.DT.Num, Global変数.DT.R8
                    strErrM = "数字を入力してくだい。"
                Case Global変数.DT.Days
                    strErrM = String.Format("{0}から{1}日までの日付を入力してください。", m_最小年月日, m_最大年月日)
                Case Global変数.DT.Flg
                    strErrM = "真偽値を入力してくだい。"
            End Select
            データ型検査 = False
            SetError(prmtTxt, strErrM, True)
        End If
    End Function

    ''' <summary>
    ''' Checks a value directly, without the ErrorProvider. Numeric codes use IsNumeric and Days
    ''' uses IsDate. Flg passes only if CBool succeeds, because a failed conversion throws and is
    ''' caught as False. Str always passes. Any other code leaves blnTmp as Nothing, which CBool
    ''' turns into False. For example, ("12a", R4) gives False and ("True", Flg) gives True.
    ''' </summary>
    Public Function データ型検査(ByRef prmObj As Object, ByVal prmDType As Integer) As Boolean
        データ型検査 = True
        Dim blnTmp As Object = Nothing
        Dim strErrM As String = ""
        Try
            Select Case prmDType
                Case Global変数.DT.R4, Global変数.DT.Int, Global変数.DT.Num, Global変数.DT.R8
                    strErrM = "数字を入力してくだい。"
                    blnTmp = IsNumeric(prmObj)
                Case Global変数.DT.Days
                    strErrM = "日付を入力してください。"
                    blnTmp = IsDate(prmObj)

                Case Global変数.DT.Flg
                    strErrM = "真偽値を入力してくだい。"
                    Dim blnFlg As Boolean = CBool(prmObj)
                    blnTmp = True
                Case Global変数.DT.Str
                    blnTmp = True
            End Select
            データ型検査 = CBool(blnTmp)
        Catch ex As Exception
            データ型検査 = False
        End Try
    End Function


    '''<summary>有無検査</summary>
    '''<param name="prmTxt">検査するテキストボックス</param>
    '''<returns></returns>
    '''<remarks></remarks>
    Private Function 有無検査(ByRef prmTxt As System.Windows.Forms.Control) As Boolean
        ' A control type not listed below leaves the function result at its default False, so it
        ' always gets the empty-field message.
        If TypeOf prmTxt Is System.Windows.Forms.TextBoxBase Then
            有無検査 = If(CType(prmTxt, System.Windows.Forms.TextBoxBase).Text = "", False, True)
            ' Mask literals and prompt characters can leave Text non-empty with nothing typed. A
            ' masked box therefore counts as filled only if it holds a character other than a
            ' hyphen, underscore or whitespace: "___-____" is empty, "12_-____" is filled.
            If 有無検査 AndAlso TypeOf prmTxt Is System.Windows.Forms.MaskedTextBox Then
                有無検査 = System.Text.RegularExpressions.Regex.IsMatch(CType(prmTxt, System.Windows.Forms.MaskedTextBox).Text, "[^-_\s]")
            End If
        ElseIf TypeOf prmTxt Is System.Windows.Forms.ComboBox Then
            有無検査 = If(CType(prmTxt, System.Windows.Forms.ComboBox).Text = "", False, True)
        ElseIf TypeOf prmTxt Is System.Windows.Forms.NumericUpDown Then
            有無検査 = If(CType(prmTxt, System.Windows.Forms.NumericUpDown).Value.ToString = "", False, True)
        End If

        ' Goes through SetError, which lowers the result; 基本検査 undoes that for optional controls.
        If 有無検査 = False Then Me.SetError(prmTxt, "入力してください。")
    End Function

    ''' <summary>
    ''' Registration record for one control: the control itself, its type code for データ型検査, whether
    ''' blank is an error (P_有無検査) and whether the type is checked (P_型検査).
    ''' </summary>
    Public Class ItemCtrl
        Public Property P_CNTRL As System.Windows.Forms.Control
        Public Property P_有無検査 As Boolean
        Public Property P_型検査 As Boolean
        Public Property P_データ型 As Integer
        Public Sub New(ByRef prmCtrl As System.Windows.Forms.Control, ByVal prmDataType As Integer,
                       ByVal prm存在検査要否 As Boolean, ByVal prm型検査要否 As Boolean)
            P_CNTRL = prmCtrl
            P_データ型 = prmDataType
            P_型検査 = prm型検査要否
            P_有無検査 = prm存在検査要否
        End Sub
    End Class
End Class

''' <summary>エラープロバイダー各種処理
''' </summary>
''' <remarks></remarks>
Public Class clsEPClear
    Inherits System.Collections.CollectionBase
    ''' <summary>コレクションへのコントロールの追加</summary>
    ''' <param name="prmValue"></param>
    ''' <remarks></remarks>
    Public Sub Add(ByRef prmValue As System.Windows.Forms.Control)
        ' Stores the control as given; the same control can be added more than once.
        InnerList.Add(prmValue)
    End Sub

    Public Overloads Sub AddRange(ByVal ParamArray prmValue() As System.Windows.Forms.Control)
        For Each ctr As System.Windows.Forms.Control In prmValue
            Me.Add(ctr)
        Next
    End Sub


    ''' <summary>統合されたエラープロバイダのクリア</summary>
    ''' <remarks>taxtboxのみ。呼出し側でエラープロバイダのクリアは必要。</remarks>
    Public Sub テキストクリア()
        For i As Integer = 0 To InnerList.Count - 1
            ' Non-text controls in the list are skipped, and error icons are left for the caller
            ' to clear.
            If TypeOf InnerList.Item(i) Is System.Windows.Forms.TextBoxBase Then
                CType(InnerList.Item(i), System.Windows.Forms.TextBoxBase).Text = Nothing
            End If
        Next
    End Sub

End Class
