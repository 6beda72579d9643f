' A dialog that lists utilization-rate spreadsheet files in the database folder and lets the user
' pick one to load, name one to save, or delete one. Load and Called fill the list with the
' current plan's files only, and the toggle button switches to every matching file. Clicking an
' entry splits its name into the plan and rate-number boxes, and the main button builds P_FileName
' from them. The main button's caption selects the mode, and a successful load or save closes the
' dialog with DialogResult.Yes so the caller can read P_FileName. Option Compare Text makes every
' string comparison here case-insensitive, including the caption checks.
Option Compare Text
Imports System.IO


Public Class frm稼働率表一覧表示

    ''' <summary>
    ''' Outcome of the main button handler. None means no decision yet, 終了 closes the dialog, エラー
    ''' shows the collected messages, and 繰返 leaves the dialog open with no message.
    ''' </summary>
    Enum 処理
        繰返
        エラー
        終了
        None
    End Enum

    Public Property P_FileName As String '計画DB全パスFILE名

    ''' <summary>
    ''' Set to True only after a file is deleted, and never reset in this class, so the caller can
    ''' tell that a rate column may need clearing.
    ''' </summary>
    Public Property P_稼働率列クリア As Boolean

    ''' <summary>
    ''' Shared message buffer. It is reset at the start of each main-button click and collects the
    ''' lines shown in the error box.
    ''' </summary>
    Private iSB As New clsStringBuilder

    Private Sub frm稼働率表一覧表示_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ファイル名一覧表示(False)
    End Sub

    ''' <summary>
    ''' Refreshes the list to the current plan's files, then shows the dialog modally and on top. It
    ''' returns only after the dialog closes.
    ''' </summary>
    Public Sub Called(ByVal prmFrmText As String, prmKey As String)

        ファイル名一覧表示(False)

        Me.TopMost = True
        ShowDialog()

    End Sub

    ''' <summary>読込。</summary>
    ''' <remarks></remarks>
    Private Sub btn読込_Click(sender As System.Object, e As System.EventArgs) Handles btn読込.Click
        If Me.txt物件名番号.Text = "" Then Exit Sub

        ' Any check that fails sets エラー but does not stop the others, so every missing field is
        ' reported together.
        Dim iSyori As 処理 = 処理.None
        Dim iStr読込FileName As String

        iSB.Reset(100)
        If txt物件名番号.Text = "" Then
            iSB.Conc("計画を選択してください。", False)
            iSyori = 処理.エラー
        End If
        If txtEx稼働率番号.Text = "" Then
            iSB.Conc("稼働率番号を指定してください。", False)
            iSyori = 処理.エラー
        End If

        If iSyori = 処理.None Then
            iStr読込FileName = String.Format("{0}.{1}", txt物件名番号.Text, txtEx稼働率番号.Text)
            ' DBPath is joined without a separator, so it must end with one. For example, plan
            ' "Tower.3" with rate number 2 gives DBPath & "Tower.3.2-zenvatro.xls".
            P_FileName = String.Format("{0}{1}-zenvatro.xls", DBPath, iStr読込FileName)
            '---------------------------------------------
            'ファイル確認
            '---------------------------------------------
            If btn読込.Text = "読込" Then
                If File.Exists(P_FileName) Then
                    iSyori = 処理.終了
                Else
                    iSB.Conc("指定した稼働率データがありません。", False)
                    iSyori = 処理.エラー
                End If

            ElseIf btn読込.Text = "保存" Then
                ' Save mode only fixes the target path. Writing the file is left to the caller.
                iSyori = 処理.終了
                'ここでは、稼働率表をセットするだけ

            ElseIf btn読込.Text = "削除" Then
                If File.Exists(P_FileName) Then
                    iSB.Reset(100)
                    iSB.ConcFormat("稼働率データ{0}を削除します。", iStr読込FileName)
                    If MyMessageBox(Me, iSB.ToString, "稼働率データの削除", MessageBoxButtons.YesNo, MessageBoxIcon.Information, False) = DialogResult.Yes Then
                        ' Reads the rate file name registered as in use for the current property,
                        ' to warn before its file is removed.
                        Dim iStr使用稼働率計画 As String = DB2Str(列値取得("SELECT 稼働率ファイル名 FROM tbl物件基本情報 WHERE 物件番号=" & G_物件データ.P_物件番号))
                        If iStr読込FileName = iStr使用稼働率計画 Then
                            iSB.Conc("この稼働率データは「使用中」としてデータベースに登録されています。", True)
                            iSB.Conc("削除するとデータベースもクリアします。", False)
                            iSB.Conc("削除しますか?", False)
                            iSB.NL()
                            iSB.Conc("はい。削除します。", False)
                            iSB.Conc("いいえ。削除しません。", False)
                            ' Yes clears the registration in the database. No sets 繰返, which skips
                            ' the deletion below.
                            If MyMessageBox(Me, iSB.ToString, "稼働率データの削除", MessageBoxButtons.YesNo, MessageBoxIcon.Information, False) = DialogResult.Yes Then
                                '使用稼働率計画 開く
                                iSB.Append("Update  tbl物件基本情報", True)
                                iSB.AppendFormatSP(" Set 稼働率ファイル名=Null Where 物件番号={0}", Global変数.G_物件データ.P_物件番号)
                                CmdExecNonQuery(iSB.ToString)
                            Else
                                iSyori = 処理.繰返
                            End If
                        End If
                        ' Reached when the file was not registered, or when the user agreed to
                        ' clear its registration.
                        If iSyori = 処理.None Then
                            With G_frm稼働率等
                                '-------------------------------------------
                                '稼働率等のテキスト設定
                                '-------------------------------------------
                                If iStr読込FileName = .txt指定稼働率名.Text Then .txt指定稼働率名.Text = ""

                                ' If the deleted file is the one loaded into the rate form, that
                                ' form's loaded state is cleared as well.
                                If iStr読込FileName = .txt読込稼働率番号.Text Then
                                    '要クリアするシートがあります。
                                    '読込の時、「稼働率」列があったらクリアする
                                    '1.表示されていたらクリア
                                    .txt読込稼働率番号.Text = ""
                                    '2.ErrMapもクリア
                                    Spread共通.ClearEx(.FpSpd稼働率等_Sheet1, True)
                                    '3.使用を外す
                                    .chk読込表使用.Checked = False
                                End If
                                P_稼働率列クリア = True
                                ' After deletion the list is rebuilt in its current mode. A
                                ' caption of "全表示" means only plan files are shown, so False is
                                ' passed.
                                File.Delete(P_FileName)
                                ファイル名一覧表示(btn全表示.Text <> "全表示")
                            End With
                        End If
                    End If
                    '次のレコードへ
                    iSyori = 処理.繰返
                Else
                    iSB.Conc("指定した稼働率データがありません。", False)
                    iSyori = 処理.エラー
                End If

            End If

        End If

        ' 繰返 and None fall through both branches, so the dialog stays open.
        If iSyori = 処理.終了 Then
            'ファイル名は、P_FileName
            DialogResult = Windows.Forms.DialogResult.Yes
            Me.Close()

        ElseIf iSyori = 処理.エラー Then
            ' A separate buffer wraps the collected messages with a header line and a retry line.
            Dim iSBx As New clsStringBuilder
            iSBx.Reset(100)
            iSBx.Conc("稼働率データ名が不正です。", False)
            iSBx.Conc(iSB.ToString, False)
            iSBx.Conc("再度設定してください。", False)
            MyMessageBox(Me, iSBx.ToString, btn読込.Text & "データ名の不正", MessageBoxButtons.OK, MessageBoxIcon.Error, True)
        End If
    End Sub
    Private Sub btn全表示_Click(sender As System.Object, e As System.EventArgs) Handles btn全表示.Click

        ' The caption names the mode the button will switch to, not the mode currently shown.
        If btn全表示.Text = "全表示" Then
            ファイル名一覧表示()
            btn全表示.Text = "計画データ表示"
        Else
            ファイル名一覧表示(False)
            btn全表示.Text = "全表示"
        End If
    End Sub

    ''' <summary>
    ''' With the default of True, every rate file in DBPath is listed. False limits the list to the
    ''' current property name and plan number.
    ''' </summary>
    Public Sub ファイル名一覧表示(Optional ByVal prm全ファイル As Boolean = True)
        Dim iStrWhere As String = ""
        Dim istrFiles() As String

        iStrWhere = ""
        If prm全ファイル Then
            iStrWhere = "*-zenvatro.xls"
        Else
            ' For example, plan "Tower" with plan number 3 gives "Tower.3.*-zenvatro.xls".
            iStrWhere = String.Format("{0}.{1}.*-zenvatro.xls", Trim(G_物件データ.P_物件名), G_物件データ.P_計画番号.ToString())
        End If

        lst稼働率表.Items.Clear()
        For Each cfi As String In Directory.GetFiles(DBPath, iStrWhere)

            Dim fn = Path.GetFileName(cfi)
            istrFiles = fn.Split("-"c)
            ' The list shows the text before the last hyphen, so a plan name containing "-" is
            ' kept whole.
            lst稼働率表.Items.Add(String.Join("-", istrFiles, 0, istrFiles.Length - 1))
        Next

    End Sub

    Private Sub lst稼働率表_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst稼働率表.Click


        If lst稼働率表.Items.Count = 0 Then Exit Sub
        If lst稼働率表.SelectedIndex < 0 Then Exit Sub
        If lst稼働率表.Items.Count <= lst稼働率表.SelectedIndex Then Exit Sub

        Dim istr物件名番号 As String = lst稼働率表.SelectedItem.ToString

        ' Entries are expected as name.plan.rate. For example, "Tower.3.2" gives plan "Tower.3"
        ' and rate number "2".
        Dim iStrFiles() As String = istr物件名番号.Split("."c)
        txt物件名番号.Text = String.Format("{0}.{1}", iStrFiles(0), iStrFiles(1))
        txtEx稼働率番号.Text = iStrFiles(2)
    End Sub

    ''' <summary>
    ''' The form and the list grow together by 100 pixels, so the list keeps its margin.
    ''' </summary>
    Private Sub btnL_Click(sender As System.Object, e As System.EventArgs) Handles btnL.Click
        Me.Height = Me.Height + 100
        lst稼働率表.Height = lst稼働率表.Height + 100

    End Sub

    Private Sub btnS_Click(sender As System.Object, e As System.EventArgs) Handles btnS.Click
        Me.Height = Me.Height - 100
        lst稼働率表.Height = lst稼働率表.Height - 100
    End Sub

    Private Sub btn終了_Click(sender As System.Object, e As System.EventArgs) Handles btn終了.Click
        Me.Close()
    End Sub

End Class
