' Lists, opens, saves, renames, re-categorizes and deletes the records of tbl物件基本情報 in a modal
' dialog whose buttons are enabled by the mode key passed to Called. Called loads every row into
' m_lst物件, picks a category in lst物件区分 and a name in lst物件名, and fills FpSd物件 with one row per
' 計画番号 of that name. Clicking a row copies its name and number into txt物件名 and txtEx番号, which the
' open and delete buttons act on. Handlers that change the table call 全物件情報取得 again so the
' in-memory list matches the database. Option Compare Text makes every string comparison here
' text-based, including the name matches in the LINQ queries.
Option Compare Text

Public Class frm物件管理

    ''' <summary>
    ''' One row of tbl物件基本情報 as held in m_lst物件; ID is a sequence value assigned while the list is
    ''' rebuilt, not a database column.
    ''' </summary>
    Public Class cls物件
        Public ID As Integer
        Public 物件番号 As Integer
        Public 物件名 As String
        Public 番号 As Integer
        Public 物件区分CD As Integer
        Public 計画名称 As String

        Public Sub New(ByVal prmID As Integer, ByVal prm物件番号 As Integer, ByVal prm物件区分CD As Integer, ByVal prm物件名 As String, ByVal prm番号 As Integer, ByVal prm計画名称 As String)
            ID = prmID
            物件番号 = prm物件番号
            物件区分CD = prm物件区分CD
            物件名 = DB2Str(prm物件名)
            番号 = prm番号
            計画名称 = prm計画名称
        End Sub

    End Class

    ''' <summary>
    ''' Reset to -1 at the start of each rebuild in 全物件情報取得 and passed through PP for each new
    ''' record's ID.
    ''' </summary>
    Private m_ID As Integer = 0
    ''' <summary>
    ''' Rebuilt from m_tbl物件基本情報 by 全物件情報取得; every list, sheet and lookup in this form reads from it
    ''' rather than from the database.
    ''' </summary>
    Private m_lst物件 As List(Of cls物件)
    Private m_tbl物件基本情報 As New DataTable

    ''' <summary>
    ''' Wraps FpSd物件; its four headers fix the column order that 同一物件名データ表示 and the cell-click
    ''' handler index by number (0 name, 1 計画番号, 2 計画名称, 3 物件番号).
    ''' </summary>
    Private Sht物件 As clsShtDataDB
    Private m_ColIdx As Dictionary(Of String, Integer)
    Private D2S物件 As New BindDb2Spd
    Private SCC As New SimpleCtrlList

    Private m_SBMsg As New clsStringBuilder

    ''' <summary>
    ''' False while the form fills its own lists and sheet, so the SelectedIndexChanged and
    ''' CellClick handlers ignore the selection changes that filling causes.
    ''' </summary>
    Private m_blnInit As Boolean

    Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        初期化()

    End Sub

    ''' <summary>
    ''' Sets up the sheet columns and both category controls once per form instance; m_blnInit is
    ''' held False for the duration.
    ''' </summary>
    Sub 初期化()

        m_blnInit = False

        ' These two boxes are the ones SCC.テキストクリア empties whenever the sheet is redrawn.
        SCC.AddRange(New Control() {txt物件名, txtEx番号})

        Sht物件 = New clsShtDataDB(FpSd物件, 0, True, False, 500)
        With Sht物件
            .SetBindDB(D2S物件)
            .AddHead("物件名", "物件名", 150, 5, False)
            .AddHead("計画番号", "計画番号", 80, 1, False)
            .AddHead("計画名称", "計画名称", 150, 5, False)
            .AddHead("物件番号", "物件番号", 80, 1, False)
            m_ColIdx = .画面設定(Nothing, New String() {"物件番号"}, False, 0, 0)
            .Protect設定(True, False)
        End With

        ' Both category controls take the same BIC建物用途区分 items, so a ValueMember read from either
        ' can be compared with cls物件.物件区分CD.
        lst物件区分.SetLstItemsEx(clsシステムデータ.GetInstance.BIC建物用途区分.P_BI.ToArray)
        cmb物件区分変更.SetComboItemsEx(clsシステムデータ.GetInstance.BIC建物用途区分.P_BI.ToArray, 0, True)

        m_blnInit = True

    End Sub

    Private Sub frm物件管理_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    ''' <summary>
    ''' Entry point: prepares the controls for one mode, fills the lists, then shows the form
    ''' modally, so this call returns only after the dialog closes.
    ''' </summary>
    Public Sub Called(ByVal prmFrmText As String, ByVal prmKey As String)

        m_blnInit = False

        Me.Text = prmFrmText

        ' Defaults first; the Select below only switches on what the given mode needs, and a key
        ' matching no case keeps these defaults.
        btn終了.Enabled = True
        btn物件区分の変更.Enabled = True
        btn物件名変更.Enabled = True
        btn開く.Enabled = False
        btn上書保存.Enabled = False
        btn新規保存.Enabled = False
        btn削除.Enabled = False
        txt物件名.Enabled = True
        txtEx番号.Enabled = True

        Select Case prmKey
            Case "物件読込"
                txt物件名.Enabled = False
                txtEx番号.Enabled = False
                btn開く.Enabled = True
            Case "名前を付けて保存"
                btn新規保存.Enabled = True
            Case "物件名変更"
                btn物件名変更.Enabled = True
            Case "物件削除"
                txt物件名.Enabled = False
                txtEx番号.Enabled = False
                btn削除.Enabled = True
            Case "物件管理"
                btn物件区分の変更.Enabled = True
                btn物件名変更.Enabled = True
                btn開く.Enabled = True
                btn上書保存.Enabled = True
                btn新規保存.Enabled = True
                btn削除.Enabled = True
        End Select

        ' Without a loaded working record, every mode except 物件管理 loses the buttons that act on
        ' the current record, even if the Select above enabled them.
        If prmKey <> "物件管理" AndAlso Not G_物件データ.P_物件読込完了 Then
            btn物件区分の変更.Enabled = False
            btn物件名変更.Enabled = False
            btn上書保存.Enabled = False
            btn新規保存.Enabled = False
        End If

        SCC.テキストクリア()

        If G_物件データ.P_物件読込完了 Then
            lst物件区分.Text = G_物件データ.P_物件用途区分
            txt物件区分変更.Text = G_物件データ.P_物件用途区分
            cmb物件区分変更.Text = G_物件データ.P_物件用途区分
            txt作業中物件名.Text = G_物件データ.P_物件名
            txtEx作業中計画番号.Text = G_物件データ.P_計画番号
            txt作業中計画名称.Text = G_物件データ.P_表示計画名称
        Else
            ' For these two keys there is nothing to act on, so the method returns before
            ' ShowDialog and the form is never shown.
            If ExistIN(prmKey, "名前を付けて保存", "データ名変更") Then
                StatusMessage("物件データは読み込まれていません。", MessageBoxIcon.None)
                Exit Sub
            Else
                lst物件区分.SelectedIndex = 0
                txt作業中物件名.Text = ""
            End If
        End If

        全物件情報取得()

        ' An empty table leaves the lists and sheet as they are instead of selecting into empty
        ' controls.
        If 0 < m_lst物件.Count Then
            データ表示(lst物件区分.SelectedItem.ValueMember, txt作業中物件名.Text)
        End If

        ' Event handling is re-enabled only after the initial selection, so the explicit calls
        ' inside データ表示 do the filling during Called.
        m_blnInit = True

        Me.TopMost = True
        Me.ShowDialog()

    End Sub

    ''' <summary>
    ''' Reloads the whole table and rebuilds m_lst物件 grouped by category, in the order of the
    ''' BIC建物用途区分 items, and within each category sorted by 物件名 then 計画番号. Rows whose 物件区分CD matches
    ''' no category item are left out of the list.
    ''' </summary>
    Private Sub 全物件情報取得()

        DTblCearEx(m_tbl物件基本情報)
        DpfDataFillEx(m_tbl物件基本情報, String.Format("select * From tbl物件基本情報 Order By 物件名"), CommandType.Text)

        m_ID = -1
        m_lst物件 = New List(Of cls物件)
        For Each rec As BoxItem In clsシステムデータ.GetInstance().BIC建物用途区分.P_BI.ToArray
            For Each r As DataRow In m_tbl物件基本情報.Select(String.Format("物件区分CD='{0}'", rec.ValueMember), "物件名, 計画番号", DataViewRowState.CurrentRows)
                m_lst物件.Add(New cls物件(PP(m_ID), r.Item("物件番号"), r.Item("物件区分CD"), DB2Str(r.Item("物件名")), r.Item("計画番号"), DB2Str(r.Item("計画名称"))))
            Next
        Next

    End Sub

    ''' <summary>
    ''' Fills lst物件名 with the distinct names in one category and returns cnt; callers only test
    ''' whether it is positive before selecting a name.
    ''' </summary>
    Private Function 区分データ表示(ByVal prm区分CD As Integer) As Integer

        Dim cnt As Integer
        Dim DspLst As String

        ' A negative category code lists nothing and returns 0, which makes the callers clear the
        ' sheet.
        If DB2Int(prm区分CD) < 0 Then
            Return 0
        End If

        cnt = 0

        lst物件名.Items.Clear()
        DspLst = ""

        For Each rec In (From recS As cls物件 In m_lst物件 Where recS.物件区分CD = prm区分CD Order By recS.物件名, recS.番号).ToList

            ' Because the query sorts by name, equal names are adjacent, so comparing with the
            ' previous name drops repeats: A(1), A(2), B(1) lists A, B.
            If DspLst <> rec.物件名 Then
                lst物件名.Items.Add(rec.物件名)
                DspLst = rec.物件名
                PP(cnt)
            End If

        Next

        Return cnt

    End Function

    ''' <summary>
    ''' Selects a category and a name, then redraws the sheet for that name; used after loading and
    ''' after each change that reloads the list.
    ''' </summary>
    Private Sub データ表示(ByVal prm物件区分CD As Integer, ByVal prm物件名 As String)

        '物件区分の選択
        If prm物件区分CD = 0 Then
            lst物件区分.SelectedIndex = 0
        Else
            ' First throws if no item carries the given code, so the code must be one of the
            ' BIC建物用途区分 values.
            lst物件区分.SelectedItem = lst物件区分.Items.Cast(Of BoxItem).First(Function(b) b.ValueMember = prm物件区分CD)
        End If

        If 0 < 区分データ表示(lst物件区分.SelectedItem.ValueMember) Then

            '物件名の選択
            If prm物件名 = "" Then
                lst物件名.SelectedIndex = 0     'この中で、物件名のコンボボックスのselected_changed処理が行われ、物件の詳細リストが形成される
            Else
                lst物件名.Text = prm物件名
            End If

            同一物件名データ表示(lst物件区分.SelectedItem.ValueMember, lst物件名.Text)

        Else    '対象が一件もないとき

            With FpSd物件.Sheets
                Spread共通.ClearEx(.Item(0), True)
                SCC.テキストクリア()
            End With

        End If

    End Sub

    ''' <summary>
    ''' Clears the sheet and edit boxes, then writes one sheet row per record with the given
    ''' category and name, in m_lst物件 order, so rows come out by ascending 計画番号.
    ''' </summary>
    Private Sub 同一物件名データ表示(ByVal prm区分CD As Integer, ByVal prmデータ名 As String)

        Dim idx As Integer

        With FpSd物件.Sheets
            Spread共通.ClearEx(.Item(0), True)
            SCC.テキストクリア()
        End With

        idx = 0
        For Each rec In From recS As cls物件 In m_lst物件 Where recS.物件区分CD = prm区分CD And recS.物件名 = prmデータ名

            With FpSd物件.Sheets(0)
                .Cells(idx, 0).Text = rec.物件名
                .Cells(idx, 1).Text = rec.番号
                .Cells(idx, 2).Text = rec.計画名称
                .Cells(idx, 3).Text = rec.物件番号
            End With

            PP(idx)
        Next

        ' The first row becomes the default target for the open and delete buttons.
        If 0 < idx Then
            txt物件名.Text = FpSd物件.Sheets(0).Cells(0, 0).Text
            txtEx番号.Text = Str2Int(FpSd物件.Sheets(0).Cells(0, 1).Text)
        End If


    End Sub

    Private Sub lst物件区分_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst物件区分.SelectedIndexChanged

        If Not m_blnInit Then
            Exit Sub
        End If

        SCC.テキストクリア()

        ' Switching category always shows the first name of the new category, since the list is
        ' rebuilt and item 0 is used directly.
        If 0 < 区分データ表示(lst物件区分.SelectedItem.ValueMember) Then
            同一物件名データ表示(lst物件区分.SelectedItem.ValueMember, lst物件名.Items(0).ToString)
        Else
            With FpSd物件.Sheets
                Spread共通.ClearEx(.Item(0), True)
            End With
        End If

    End Sub

    Private Sub lst事業名_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst物件名.SelectedIndexChanged

        If Not m_blnInit Then
            Exit Sub
        End If

        ' Ignores the -1 index raised while the list is cleared and any index past the end.
        If lst物件名.SelectedIndex = -1 OrElse lst物件名.Items.Count <= lst物件名.SelectedIndex Then
            Exit Sub
        End If

        同一物件名データ表示(lst物件区分.SelectedItem.ValueMember, lst物件名.SelectedItem.ToString)

    End Sub

    ''' <summary>
    ''' Loads the record named in the edit boxes as the working data and closes with
    ''' DialogResult.Yes on success.
    ''' </summary>
    Private Sub btn開く_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn開く.Click

        Dim SBMsg As New clsStringBuilder

        Dim result As DialogResult


        ' Unsaved changes: Yes saves them first, No drops the change flag so they are lost, Cancel
        ' stops the load.
        If G_データ変更Lst.P_Changed Then
            result = MyMessageBox(Me, GetMsg(MSG.保存確認), "物件管理", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Information, True)
            Select Case result
                Case Windows.Forms.DialogResult.Yes
                    G_物件データ.上書保存()
                Case Windows.Forms.DialogResult.No
                    G_データ変更Lst.P_Changed = False
                Case Windows.Forms.DialogResult.Cancel
                    Exit Sub
            End Select
        End If

        ' The first argument to 処理条件検査 is the blocking condition; here both the name and the
        ' number must be non-blank.
        If Not 処理条件検査(Trim(txt物件名.Text) = "" OrElse Trim(txtEx番号.Text) = "", Me, "物件名あるいは計画番号がありません。", "物件データの読込", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) Then
            Exit Sub
        End If

        SBMsg.Reset(100)
        SBMsg.ConcFormat("{0}.{1} のデータを読み込みます。", txt物件名.Text, txtEx番号.Text)

        If MyMessageBox(Me, SBMsg.ToString, "物件データの読込", MessageBoxButtons.YesNo, MessageBoxIcon.Information, True) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Dim blnDataSet As Boolean
        blnDataSet = True

        ' Confirms that the typed name and number exist in the list; txtEx番号.Text is compared with
        ' the Integer 番号, so a non-numeric entry fails here.
        Dim ltar物件 = (From recS In m_lst物件 Where recS.物件名 = txt物件名.Text And recS.番号 = txtEx番号.Text).ToList

        If ltar物件.Count > 0 Then

            If G_物件データ.物件データ読込設定(cls物件データ.DB区分.UserData, lst物件区分.SelectedItem.DisplayMember, txt物件名.Text, txtEx番号.Text) Then
                Me.DialogResult = Windows.Forms.DialogResult.Yes
                Me.Close()
            Else
                blnDataSet = False
            End If
        Else
            blnDataSet = False
        End If

        If Not blnDataSet Then
            SBMsg.Append("読み取ろうとしている[データ名]あるいは[計画番号]が不正です。", True)
            SBMsg.Append("再度、読みとるデータを選択してください。", False)
            StatusMessage(SBMsg.ToString, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Overwrites the current working data and closes; only allowed once data has been loaded.
    ''' </summary>
    Private Sub btn上書保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn上書保存.Click

        If デモ処理(Me, "") Then Exit Sub

        If Not 処理条件検査(Not G_物件データ.P_物件読込完了, Me, "データが読み込まれていません。最初にデータを読み込んでください。", "上書保存", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) Then Exit Sub

        G_物件データ.上書保存()

        Me.DialogResult = Windows.Forms.DialogResult.Yes
        Me.Close()

    End Sub

    ''' <summary>
    ''' Saves the working data under the typed name and number; a return of 1 from 名前をつけて保存 is
    ''' treated as success, and only then is the list reloaded and the form closed.
    ''' </summary>
    Private Sub btn新規保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn新規保存.Click

        If デモ処理(Me, "") Then Exit Sub

        If Not 処理条件検査(Not G_物件データ.P_物件読込完了, Me, "データが読み込まれていません。最初にデータを読み込んでください。", "名前をつけて保存", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) Then Exit Sub
        If Not 処理条件検査(lst物件区分.SelectedItem.DisplayMember = "" OrElse Trim(txt物件名.Text) = "", Me, "データ名および番号を入力してください。", "名前をつけて保存", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) Then Exit Sub

        If G_物件データ.名前をつけて保存(txt物件名.Text, Str2Int(txtEx番号.Text)) = 1 Then
            全物件情報取得()
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Moves the working record to the category chosen in cmb物件区分変更, then reloads it under that
    ''' category and closes on success.
    ''' </summary>
    Private Sub btn物件区分の変更_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn物件区分の変更.Click

        If Not 処理条件検査(Not G_物件データ.P_物件読込完了, Me, "データが読み込まれていません。最初にデータを読み込んでください。", "物件区分の変更", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) Then Exit Sub

        Dim P_物件区分CD變 = DirectCast(cmb物件区分変更.SelectedItem, BoxItem).DisplayMember
        Dim id As Integer = DirectCast(cmb物件区分変更.SelectedItem, BoxItem).ValueMember

        If Not 処理条件検査(txt物件区分変更.Text = "" OrElse P_物件区分CD變 = "", Me, "物件区分を設定してください。", "物件区分の変更", MessageBoxButtons.OK, MessageBoxIcon.Error) Then Exit Sub

        ' txt物件区分変更 holds the working record's category as set in Called, so choosing the same
        ' category in the combo ends here.
        If Not 処理条件検査(txt物件区分変更.Text = P_物件区分CD變, Me, "物件区分が新旧同じです。物件区分の変更を終了します。", "物件区分の変更", MessageBoxButtons.OK, MessageBoxIcon.Error) Then Exit Sub

        Dim P_物件区分CD舊 = txt物件区分変更.Text

        Dim P_物件名 As String = txt作業中物件名.Text
        Dim P_計画番号 As Integer = Str2Int(txtEx作業中計画番号.Text)

        Dim sb As New clsStringBuilder
        sb.Reset(100)

        ' The update matches on 物件名 alone, so every 計画番号 of that name moves; doubling single
        ' quotes keeps a quote in the name inside the SQL literal.
        sb.AppendFormat("update tbl物件基本情報 set 物件区分CD='{0}' where 物件名='{1}'", id, txt作業中物件名.Text.Replace("'", "''"))

        ' Zero affected rows skips the reload and leaves the form open with no message.
        If 0 < CmdExecNonQuery(sb.ToString) Then
            全物件情報取得()

            データ表示(id, P_物件名)

            If G_物件データ.物件データ読込設定(cls物件データ.DB区分.UserData, P_物件区分CD變, P_物件名, P_計画番号) Then
                StatusMessage(String.Format("物件区分を {0} から {1}　に変更しました。", P_物件区分CD舊, GetName(PF.建物用途区分, id)), MessageBoxIcon.Information)
                Me.DialogResult = Windows.Forms.DialogResult.Yes
                Me.Close()
            Else
                sb.Append("読み取ろうとしている物件名、計画番号が不正です。", True)
                sb.Append("再度、読みとるデータを選択してください。", False)
                StatusMessage(sb.ToString, MessageBoxIcon.Error)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Renames every row of the working record's name, renames its 稼働率 file to match, then reloads
    ''' the working data under the new name.
    ''' </summary>
    Private Sub btnデータ名変更_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn物件名変更.Click

        If Not 処理条件検査(Not G_物件データ.P_物件読込完了, Me, "データが読み込まれていません。最初にデータを読み込んでください。", "データ名変更", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) Then Exit Sub
        If Not 処理条件検査(Trim(txtデータ名変更.Text) = "", Me, "新物件名を入力してください。", "物件名の変更", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) Then Exit Sub

        Dim newP_物件名 As String
        Dim recount As Integer
        Dim SqlBuilder As New clsStringBuilder

        SqlBuilder.Reset(100)
        ' Any existing row with the new name, in any category, blocks the rename and clears the
        ' entered name.
        SqlBuilder.AppendFormat("select count(*) from tbl物件基本情報 where 物件名='{0}'", Trim(txtデータ名変更.Text).Replace("'", "''"))

        If Not 処理条件検査(0 < CInt(列値取得(SqlBuilder.ToString)), Me, "同じ名前の物件があります。データの名前を変更してください。", "物件名の変更", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) Then
            txtデータ名変更.Text = ""
            Exit Sub
        End If

        SqlBuilder.Reset(100)
        SqlBuilder.ConcFormat("物件名：{0}　を{1}に変更します。", Trim(txt作業中物件名.Text), Trim(txtデータ名変更.Text))
        SqlBuilder.Append(GetMsg(MSG.修正確認), False)

        If MyMessageBox(SqlBuilder.ToString, "物件名の変更", MessageBoxButtons.YesNo, MessageBoxIcon.Information, True) = Windows.Forms.DialogResult.Yes Then
            Dim P_物件区分 As String = lst物件区分.SelectedItem.ValueMember
            Dim P_物件名 As String = txt作業中物件名.Text
            Dim P_計画番号 As Integer = Str2Int(txtEx作業中計画番号.Text)

            newP_物件名 = Trim(txtデータ名変更.Text)

            SqlBuilder.Reset(100)
            SqlBuilder.AppendFormat("update tbl物件基本情報 set 物件名='{0}' where 物件名='{1}'", newP_物件名.Replace("'", "''"), P_物件名.Replace("'", "''"))
            recount = CmdExecNonQuery(SqlBuilder.ToString)

            If 0 < recount Then
                全物件情報取得()

                データ表示(P_物件区分, newP_物件名)

                G_物件データ.稼働率ファイルの名前変更(P_物件名, newP_物件名)

                ' The category passed here is the combo's current item, which Called set to the
                ' working record's category.
                If G_物件データ.物件データ読込設定(cls物件データ.DB区分.UserData, DirectCast(cmb物件区分変更.SelectedItem, BoxItem).DisplayMember, newP_物件名, P_計画番号) Then
                    StatusMessage(String.Format("物件名を {0} から {1}　に変更しました。", P_物件名, newP_物件名), MessageBoxIcon.Information)
                    Me.DialogResult = Windows.Forms.DialogResult.Yes
                    Me.Close()
                Else
                    SqlBuilder.Append("読み取ろうとしているデータ名、計画番号が不正です。", True)
                    SqlBuilder.Append("再度、読みとるデータを選択してください。", False)
                    StatusMessage(SqlBuilder.ToString, MessageBoxIcon.Error)
                End If

            End If

        End If


    End Sub

    ''' <summary>
    ''' Deletes the record typed in the edit boxes after confirmation; the record currently open as
    ''' working data is refused.
    ''' </summary>
    Private Sub btn削除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn削除.Click

        If Trim(txt物件名.Text) = "" OrElse Trim(txtEx番号.Text) = "" Then
            Exit Sub
        End If

        Dim SBMsg As New clsStringBuilder
        Dim count As Integer
        Dim ltar物件 As List(Of cls物件)

        ' The open record is recognised only when category, name and number all match; a different
        ' category with the same name and number passes this check.
        If lst物件区分.SelectedItem.DisplayMember = G_物件データ.P_物件用途区分 AndAlso _
                        Trim(txt物件名.Text) = G_物件データ.P_物件名 AndAlso _
                        Str2Int(Trim(txtEx番号.Text)) = G_物件データ.P_計画番号 Then

            SBMsg.Reset(100)
            SBMsg.AppendFormat("物件名 = {0}; 計画番号 = {1} は現在作業中です。", txt物件名.Text, txtEx番号.Text)
            SBMsg.Append("作業中のデータは削除できません。", False)
            StatusMessage(SBMsg.ToString, MessageBoxIcon.Information)

            Exit Sub
        End If

        ltar物件 = (From recS In m_lst物件 Where recS.物件名 = txt物件名.Text And recS.番号 = txtEx番号.Text).ToList

        If 0 < ltar物件.Count Then

            SBMsg.ConcFormat("物件名 = {0}; 計画番号 = {1} のデータを削除します。", txt物件名.Text, txtEx番号.Text)
            SBMsg.Append(GetMsg(MSG.削除確認), False)

            If MyMessageBox(Me, SBMsg.ToString, "物件名の削除", MessageBoxButtons.YesNo, MessageBoxIcon.Information, False) = Windows.Forms.DialogResult.Yes Then

                ' The delete filters by name and 計画番号 only, so rows with that pair in other
                ' categories are removed as well.
                count = CmdExecNonQuery(String.Format("delete from tbl物件基本情報 where 物件名 = '{0}' and 計画番号={1}", txt物件名.Text.Replace("'", "''"), txtEx番号.Text))

                If 0 < count Then
                    ' The 稼働率 file is named from the name and number joined by a dot, e.g. name
                    ' "A" and number 3 give "A.3".
                    G_物件データ.稼働率ファイルの削除(txt物件名.Text & "." & txtEx番号.Text.ToString)
                    全物件情報取得()
                    If 0 <= m_lst物件.Count Then
                        データ表示(lst物件区分.SelectedItem.ValueMember, txt物件名.Text)
                    End If
                    StatusMessage("物件データを削除しました。", MessageBoxIcon.Information)
                Else
                    StatusMessage(GetMsg(MSG.削除データ無), MessageBoxIcon.Information)
                End If
            End If
        Else
            StatusMessage(GetMsg(MSG.削除データ無), MessageBoxIcon.Information)
        End If

    End Sub

    ''' <summary>
    ''' Copies the clicked row's name and number into the edit boxes; a click below the last row
    ''' holding data clears them instead.
    ''' </summary>
    Private Sub FpSd物件_CellClick(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.CellClickEventArgs) Handles FpSd物件.CellClick

        If Not m_blnInit Then
            Exit Sub
        End If

        If e.Row <= FpSd物件.Sheets(0).GetLastNonEmptyRow(FarPoint.Win.Spread.NonEmptyItemFlag.Data) Then
            txt物件名.Text = FpSd物件.Sheets(0).Cells(e.Row, 0).Text
            txtEx番号.Text = Str2Int(FpSd物件.Sheets(0).Cells(e.Row, 1).Text)
        Else
            txt物件名.Clear()
            txtEx番号.Clear()
        End If

    End Sub

    ''' <summary>
    ''' Closes without setting DialogResult, so it stays at its default for the caller.
    ''' </summary>
    Private Sub btn終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn終了.Click

        Me.Close()

    End Sub

End Class
