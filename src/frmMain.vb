' Main window of the plan calculation program: it loads shared system data at startup, creates
' every editing form once, and ties each form's spreadsheets and text boxes to change trackers
' grouped in one change list. Menu and toolbar handlers first check that a plan has been loaded,
' then open an editing form, run the full or partial calculation, or print or export either the
' result sheet or a work sheet of the input conditions. Print, Excel and graph output also need
' 項目MaxIdx above zero, which a calculation sets and クリア resets. On close, unsaved changes in the
' change list lead to a save prompt.
Option Compare Text
Imports zenvatro.Global変数
Imports zenvatro.ETC
Imports zenvatro.GLB
Imports System.Windows.Forms
Imports FarPoint.Win.Spread.Model
Imports System.Drawing.Printing

''' <summary>
''' Shared state lives in Global変数, so the constructor has to publish this form as G_frmMain before
''' Load runs, because Load wires G_frmMain.txtEx計算年.
''' </summary>
Public Class frmMain
    ''' <summary>
    ''' Reused for every print title; each use calls Reset(100) before appending.
    ''' </summary>
    Private m_SB As New clsStringBuilder
    ''' <summary>
    ''' Created in frmMain_Load with this form as its argument; both calculation menu items delegate
    ''' to it.
    ''' </summary>
    Public m_長期収支計算 As cls長期収支計算

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        初期化()
    End Sub
    ''' <summary>
    ''' Runs from the constructor, so the singletons and system data exist before frmMain_Load. A
    ''' failure inside the Try is only traced, so startup goes on and the splash screen still
    ''' closes.
    ''' </summary>
    Public Sub 初期化()
        Call GLB.GetInstance()
        Call Trace設定()
        Global変数.G_frmMain = Me
        G_Main変更 = New clsSetChanged
        G_Main変更.P_GO = False
        frmSplash.Show()
        ' DoEvents lets the splash window paint before the slow system data read.
        Application.DoEvents()
        frmSplash.Refresh()
        Try
            G_システムデータ = clsシステムデータ.GetInstance
            G_物件データ = cls物件データ.GetInstance
            G_検査済データ = clsデータ検査.GetInstance
            G_データ変更Lst = lstデータ変更.GetInstance

            Call G_システムデータ.システムデータ読込()

            ' A new session starts with no plan loaded and no check result; 読み込み確認 reads P_物件読込完了
            ' for every menu action.
            G_物件データ.P_物件読込完了 = False
            G_検査済データ.検査DS.Clear()
            G_検査済データ.P_検査結果 = False

            Call SpdCellType設定()

        Catch ex As Exception
            Trace.WriteLine("frmMain 初期化 " & ex.Message)
        End Try
        frmSplash.Close()
    End Sub
    ''' <summary>
    ''' Prompts only when the change list reports edits. Yes saves and then lets the form close, No
    ''' closes without saving, Cancel keeps the window open.
    ''' </summary>
    Private Sub frmMain_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If G_データ変更Lst.P_Changed Then
            Select Case MyMessageBox(Me, GetMsg(MSG.終了確認), "プログラムの終了",
                         MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation, True)
                Case DialogResult.Yes
                    G_物件データ.上書保存()
                Case DialogResult.No
                Case DialogResult.Cancel
                    e.Cancel = True
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Builds every tracker and form, attaches controls to trackers, registers trackers in the
    ''' change list, then sizes the window. Any exception aborts the program through
    ''' ETC.SystemAbort.
    ''' </summary>
    Private Sub frmMain_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        G_物件データ.P_物件読込完了 = False
        Try
            G_計画概要データ変更 = New clsSetChanged()
            G_事業費データ変更 = New clsSetChanged()
            G_事業資金データ変更 = New clsSetChanged()
            G_営業収入データ変更 = New clsSetChanged()
            G_営業支出データ変更 = New clsSetChanged()
            G_租税公課データ変更 = New clsSetChanged()
            G_不定期収支データ変更 = New clsSetChanged()
            G_減価償却データ変更 = New clsSetChanged()
            G_稼働率関連データ変更 = New clsSetChanged()
            G_稼働率データ変更 = New clsSetChanged()

            G_ShtMain = Me.FpSpdMain.Sheets(0)
            ' Forms are created once here and reused through their global variables, so their
            ' state survives being hidden and shown again.
            Try
                G_frm新規物件 = New frm新規物件()
                G_frm計画概要 = New frm計画概要()
                G_frm事業費 = New frm事業費()
                G_frm事業資金 = New frm事業資金()
                G_frm営業収入 = New frm営業収入()
                G_frm営業支出 = New frm営業支出()
                G_frm租税公課 = New frm租税公課()
                G_frm不定期収支 = New frm不定期収支()
                G_frm減価償却 = New frm減価償却()
                G_frm稼働率等 = New frm稼働率等()
                G_frm稼働率表一覧表示 = New frm稼働率表一覧表示()
                G_frmセミ計算 = New frmセミ計算()

            Catch ex As Exception
                Call ETC.SystemAbort("frmMain_Load " & ex.Message)
            End Try


            ' The same pattern repeats for each tracker: P_GO is False while handlers are attached
            ' and True afterwards; txtEx計算年_KeyUp shows that code elsewhere ignores input while
            ' the list's P_GO is not True.
            G_計画概要データ変更.P_GO = False
            With G_計画概要データ変更
                .SetChangedHandler(G_frm計画概要.FpSpd計画概要1)
                .SetChangedHandler(G_frm計画概要.FpSpd計画概要2)
                .SetChangedHandler(G_frm計画概要.FpSpd計画概要2.Sheets(0))
                .SetChangedHandler(G_frm計画概要.FpSpd表題)
                .SetChangedHandler(G_frm計画概要.FpSpd係数)
                .SetChangedHandler(G_frm計画概要.FpSpdパラメータ)
                .P_GO = True
            End With

            G_事業費データ変更.P_GO = False
            With G_事業費データ変更
                .SetChangedHandler(G_frm事業費.FpSpd土地取得費)
                .SetChangedHandler(G_frm事業費.FpSpd施設建設)
                .SetChangedHandler(G_frm事業費.FpSpd什器備品)
                .SetChangedHandler(G_frm事業費.FpSpd設計料)
                .SetChangedHandler(G_frm事業費.FpSpd開業費)
                .SetChangedHandler(G_frm事業費.FpSpdその他)
                .P_GO = True
            End With

            G_事業資金データ変更.P_GO = False
            With G_事業資金データ変更
                .SetChangedHandler(G_frm事業資金.FpSpd自己資金)
                .SetChangedHandler(G_frm事業資金.FpSpd敷金保証金)
                .SetChangedHandler(G_frm事業資金.FpSpd長期借入金)
                .P_GO = True
            End With

            G_営業収入データ変更.P_GO = False
            G_営業支出データ変更.P_GO = False
            G_租税公課データ変更.P_GO = False
            G_減価償却データ変更.P_GO = False
            G_営業収入データ変更.SetChangedHandler(G_frm営業収入.FpSpd営業収入)
            G_営業支出データ変更.SetChangedHandler(G_frm営業支出.FpSpd営業支出)
            G_租税公課データ変更.SetChangedHandler(G_frm租税公課.FpSpd租税公課)
            G_不定期収支データ変更.SetChangedHandler(G_frm不定期収支.FpSpd不定期収支)
            G_減価償却データ変更.SetChangedHandler(G_frm減価償却.FpSpd減価償却)
            G_営業収入データ変更.P_GO = True
            G_営業支出データ変更.P_GO = True
            G_租税公課データ変更.P_GO = True
            G_不定期収支データ変更.P_GO = True
            G_減価償却データ変更.P_GO = True

            ' The income, expense and tax sheets are attached a second time here, so one edit on
            ' them reaches two trackers; the calculation year boxes on this form and on 計画概要 are
            ' attached as well.
            G_稼働率関連データ変更.P_GO = False
            With G_稼働率関連データ変更
                .SetChangedHandler(G_frm計画概要.txtEx計算年)
                .SetChangedHandler(G_frmMain.txtEx計算年)
                .SetChangedHandler(G_frm営業収入.FpSpd営業収入)
                .SetChangedHandler(G_frm営業支出.FpSpd営業支出)
                .SetChangedHandler(G_frm租税公課.FpSpd租税公課)
                .P_GO = True
            End With

            G_稼働率データ変更.P_GO = False
            G_稼働率データ変更.SetChangedHandler(G_frm稼働率等.FpSpd稼働率等)
            G_稼働率データ変更.P_GO = True

            ' Nine trackers join the list; G_稼働率データ変更 is attached to its sheet above but is not
            ' added here.
            With lstデータ変更.GetInstance
                .P_GO = False
                .Add(G_計画概要データ変更)
                .Add(G_事業費データ変更)
                .Add(G_事業資金データ変更)
                .Add(G_営業収入データ変更)
                .Add(G_営業支出データ変更)
                .Add(G_租税公課データ変更)
                .Add(G_不定期収支データ変更)
                .Add(G_減価償却データ変更)
                .Add(G_稼働率関連データ変更)
                .P_GO = True
            End With

            m_長期収支計算 = New cls長期収支計算(Me)
            G_frm計画概要.参考パラメータの設定()
            With Me
                .Text = "事業収支計算システム「収支君」V"
                ' The window fills the working area, and the result sheet takes a share of it.
                ' Example: a 1920×1040 area gives a height of 1040 × 0.88 = 915.2, stored as 915,
                ' and a width of 1920 × 0.97 = 1862.4, stored as 1862.
                .Size = My.Computer.Screen.WorkingArea.Size
                .Location = New Point(0, 0)
                With .FpSpdMain
                    .Height = Me.Height * 0.88
                    .Width = Me.Width * 0.97
                    With .Sheets(0)
                        .RowHeaderVisible = False
                        .ColumnHeaderVisible = False
                    End With
                End With
                .SendToBack()
                .Show()
            End With

        Catch ex As Exception
            Call ETC.SystemAbort(ETC.ErrMsg("frmMain ", ex.Message))
        End Try


    End Sub

    ''' <summary>
    ''' BooleanSwitch and TraceSwitch take their levels from the application configuration under the
    ''' names bsProfile and tsDiagmostic. After the listener is added, one test line is written for
    ''' each level the switch allows. Example: level Warning writes only the TraceError and
    ''' TraceWarning lines.
    ''' </summary>
    Private Sub Trace設定()

        Try

            GLB.診断メッセージ表示可否 = New BooleanSwitch("bsProfile", "プロファイル情報を表示するか")
            GLB.診断メッセージ閾値 = New TraceSwitch("tsDiagmostic", "表示する診断メッセージの閾値")

            Global変数.bsProfile = GLB.診断メッセージ表示可否
            Global変数.tsDiagmostic = GLB.診断メッセージ閾値

            Trace.Listeners.Add(New ProfileTraceListener)
            Trace.WriteLine("Trace Start")

            Trace.WriteLineIf(tsDiagmostic.TraceError, "TraceError 1")
            Trace.WriteLineIf(tsDiagmostic.TraceWarning, "TraceWarning 2")
            Trace.WriteLineIf(tsDiagmostic.TraceInfo, "TraceInfo 3")
            Trace.WriteLineIf(tsDiagmostic.TraceVerbose, "TraceVerbose 4")

        Catch ex As Exception
            Trace.WriteLine("" & ex.Message)
        End Try

    End Sub
    'ファイル-----------------------プルダウンメニュー
    Private Sub tsmi新規作成_Click(sender As Object, e As EventArgs) Handles tsmi新規作成.Click, tsb新規物件.Click
        ' An empty plan name closes the dialog without loading anything. A load that returns 0, or
        ' that leaves the plan marked as not loaded, also ends here without changing the caption.
        Using frm As New frm新規物件
            frm.ShowDialog()
            If frm.DialogResult = Windows.Forms.DialogResult.OK Then
                If frm.txt物件名.Text = "" Then
                ElseIf Global変数.G_物件データ.物件データ読込設定(cls物件データ.DB区分.SystemData, frm.P_サンプル物件区分, frm.P_サンプル物件名, 0) = 0 Then
                    Exit Sub
                ElseIf 読み込み確認() = False Then
                    Exit Sub
                Else
                    ' The new plan carries the name typed in the dialog.
                    G_物件データ.P_物件名 = frm.txt物件名.Text
                    ' Example: usage A, name B, plan 3 gives "物件名 = B - 計画番号 3  ( A )"; the
                    ' placeholders are numbered in a different order from their arguments.
                    txt事業名.Text = String.Format("物件名 = {1} - 計画番号 {2}  ( {0} )", G_物件データ.P_物件用途区分, G_物件データ.P_物件名, G_物件データ.P_計画番号)
                    ShowChild(G_frm計画概要, FormWindowState.Normal, "FixedDialog")
                End If
            End If
        End Using

    End Sub
    Private Sub tsmi開く_Click(sender As Object, e As EventArgs) Handles tsmi開く.Click, tsb開く.Click
        Call Db管理("物件読込", "物件読込")
    End Sub
    Private Sub tsmi上書保存_Click(sender As Object, e As EventArgs) Handles tsmi上書保存.Click, tsb上書き保存.Click
        If 読み込み確認() = False Then
            Exit Sub
        ElseIf ETC.処理条件検査(G_物件データ.P_物件番号 < 0, AddressOf ETC.新規物件データ, Me, "データの上書き保存") = False Then
            Exit Sub

        End If
        G_物件データ.上書保存()
    End Sub
    Private Sub tsmi物件管理_Click(sender As Object, e As EventArgs) Handles tsmi物件管理.Click
        Call Db管理("物件管理", "物件管理")
    End Sub
    Private Sub tsmi名前をつけて保存_Click(sender As Object, e As EventArgs) Handles tsmi名前をつけて保存.Click
        If 読み込み確認() = False Then Exit Sub
        Db管理("名前を付けて保存", "名前を付けて保存")
    End Sub
    Private Sub tsmi削除_Click(sender As Object, e As EventArgs) Handles tsmi削除.Click, tsb削除.Click
        Db管理("物件削除", "物件削除")
    End Sub
    ''' <summary>
    ''' Every other open form except this one and the manager is hidden first. Only a Yes result for
    ''' the key 物件読込 opens 計画概要; the other keys need nothing more here.
    ''' </summary>
    Public Sub Db管理(frmCap As String, strKey As String)
        Using frm As New frm物件管理
            With frm
                HideForms(frm)
                Call .Called(frmCap, strKey)
                If .DialogResult = DialogResult.Yes Then
                    Select Case strKey
                        Case "物件読込"
                            ShowChild(G_frm計画概要, FormWindowState.Normal, "FixedDialog")
                        Case Else
                    End Select
                End If
            End With
        End Using
    End Sub
    Private Sub tsmiパラメーター_Click(sender As Object, e As EventArgs) Handles tsmiパラメーター.Click
        ShowChild(New frmパラメータ(), FormWindowState.Normal, "FixedDialog")
    End Sub
    Private Sub tsmi税率表_Click(sender As Object, e As EventArgs) Handles tsmi税率表.Click
        ShowChild(New frm税率管理, FormWindowState.Normal, "FixedDialog")
    End Sub
    Private Sub tsb計算機_Click(sender As Object, e As EventArgs) Handles tsb計算機.Click
        ShowChild(G_frmセミ計算, FormWindowState.Normal, "FixedDialog")
    End Sub
    Private Sub tsmi終了_Click(sender As System.Object, e As System.EventArgs) Handles tsmi終了.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' The result sheet is copied to FpSpdWork, and the copy is what gets printed. The row count is
    ''' 項目MaxIdx + 1; for example, 項目MaxIdx = 45 prints 46 rows.
    ''' </summary>
    Private Sub tsmi印刷_Click(sender As Object, e As EventArgs) Handles tsmi印刷.Click, tsb印刷.Click
        If デモ処理(Me, "") = True Then
            Exit Sub
        ElseIf 読み込み確認() = False Then
            Exit Sub
        ElseIf ETC.処理条件検査(項目MaxIdx <= 0, Me, "計算結果の印刷をするには、最初に物件の収支計算をしてください", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) = False Then
            Exit Sub
        End If

        ' 計算結果の印刷
        Call ClearEx(FpSpdWork.Sheets(0), True)
        Call CopyToEx(FpSpdMain.Sheets(0), FpSpdWork.Sheets(0))
        Dim clsプリント As clsSpd印刷 = New clsSpd印刷(Me, FpSpdWork, 0, "計算結果")
        m_SB.Reset(100)
        m_SB.AppendFormat("{0}　長期事業計画計算書", G_物件データ.P_表示計画名称)
        clsプリント.印刷(項目MaxIdx + 1, m_SB.ToString)

    End Sub
    Private Sub tsmiExcel出力_Click(sender As Object, e As EventArgs) Handles tsmiExcel出力.Click

        If デモ処理(Me, "") = True Then
            Exit Sub
        ElseIf 読み込み確認() = False Then
            Exit Sub
        ElseIf ETC.処理条件検査(項目MaxIdx <= 0, Me, "計算結果のExcel出力をするには、最初に物件の収支計算をしてください", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) = False Then
            Exit Sub
        End If

        ' Using disposes the exporter as soon as the export returns.
        Using clsSeet As New clsExcel

            clsSeet.Excel出力()
        End Using

    End Sub
    Private Sub tsmiグラフ_Click(sender As Object, e As EventArgs) Handles tsmiグラフ.Click
        If 読み込み確認() = False Then
            Exit Sub
        ElseIf ETC.処理条件検査(項目MaxIdx <= 0, Me, "計算結果のグラフ作成をするには、最初に物件の収支計算をしてください", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) = False Then
            Exit Sub
        Else
            G_frmMain.ShowChild(New frmグラフ(), FormWindowState.Normal, "FixedDialog", True)
        End If
    End Sub

    ''' <summary>
    ''' Unlike print, Excel and graph output, Word output needs only a loaded plan, not a calculated
    ''' result.
    ''' </summary>
    Private Sub tsmiWord出力_Click(sender As Object, e As EventArgs) Handles tsmiWord出力.Click
        If デモ処理(Me, "") = True Then
            Exit Sub
        ElseIf 読み込み確認() = False Then
            Exit Sub
        End If
        Using clsWordOut As New clsWord
            clsWordOut.Word出力()
        End Using

    End Sub

    Private Sub tsm条件印刷_Click(sender As Object, e As EventArgs) Handles tsm条件印刷.Click
        If デモ処理(Me, "") = True Then
            Exit Sub
        ElseIf 読み込み確認() = False Then
            Exit Sub
        End If

        ' 計算条件の印刷
        Dim i As Integer
        Call ClearEx(FpSpdWork.Sheets(0), True)
        i = 0
        ' MakeWorkSheet sets i to the last row it used, so i + 1 rows are printed.
        Call MakeWorkSheet(i)
        Dim clsプリント As clsSpd印刷 = New clsSpd印刷(Me, FpSpdWork, 0, "計算条件")
        m_SB.Reset(100)
        m_SB.AppendFormat("{0}　計算条件", G_物件データ.P_表示計画名称)
        clsプリント.印刷(i + 1, m_SB.ToString)

    End Sub
    Private Sub tsmi計算条件Excel出力_Click(sender As Object, e As EventArgs) Handles tsmi計算条件Excel出力.Click
        If デモ処理(Me, "") = True Then
            Exit Sub
        ElseIf 読み込み確認() = False Then
            Exit Sub
        End If
        Dim clsプリント As clsSpd印刷 = Nothing
        Dim nRowIdx As Integer

        Call ClearEx(FpSpdWork.Sheets(0), True)
        ' nRowIdx starts at 0 and is filled in by MakeWorkSheet through ByRef.
        Call MakeWorkSheet(nRowIdx)
        clsプリント = New clsSpd印刷(Me, FpSpdWork, 0, "計算条件")
        clsプリント.ToExcel(nRowIdx + 1)

    End Sub
    ''' <summary>
    ''' Writes the input conditions to FpSpdWork in a fixed order: 事業費, 事業資金, 営業収入, 営業支出, 租税公課,
    ''' 減価償却. Each section has a heading in column 1, then its sheets, and the writing goes on from
    ''' MaxRowIdx. 不定期収支 and 稼働率 are not included. Callers read MaxRowIdx back as the last used row.
    ''' </summary>
    Private Sub MakeWorkSheet(ByRef MaxRowIdx As Integer)
        Dim Cap() As String
        Dim Cap_workOnly() As String

        MaxRowIdx = 0
        ' コピー前のクリア
        Call ClearEx(FpSpdWork.Sheets(0), True)

        ' 事業費
        FpSpdWork.Sheets(0).Cells(MaxRowIdx, 1).Text = "事業費"
        PP(MaxRowIdx)
        With G_frm事業費
            ' The six 事業費 sheets are indexed 0 to 5 and each is copied under its own subtitle with
            ' the same three names.
            Cap = New String() {"物件番号", "テーブル番号", "行番号"}

            Call CopyToWorkSheet(.Sht事業費(0), Cap, FpSpdWork.Sheets(0), "土地取得費", MaxRowIdx, -1)

            Call CopyToWorkSheet(.Sht事業費(1), Cap, FpSpdWork.Sheets(0), "施設建設", MaxRowIdx, -1)

            Call CopyToWorkSheet(.Sht事業費(2), Cap, FpSpdWork.Sheets(0), "什器備品", MaxRowIdx, -1)

            Call CopyToWorkSheet(.Sht事業費(3), Cap, FpSpdWork.Sheets(0), "設計料", MaxRowIdx, -1)

            Call CopyToWorkSheet(.Sht事業費(4), Cap, FpSpdWork.Sheets(0), "開業費", MaxRowIdx, -1)

            Call CopyToWorkSheet(.Sht事業費(5), Cap, FpSpdWork.Sheets(0), "その他", MaxRowIdx, -1)
        End With

        ' 事業資金
        FpSpdWork.Sheets(0).Cells(MaxRowIdx, 1).Text = "事業資金"
        PP(MaxRowIdx)
        With G_frm事業資金
            ' The fund sheets use 区分 in the slot where the cost sheets use テーブル番号.
            Cap_workOnly = New String() {"物件番号", "区分", "行番号"}

            Call CopyToWorkSheet(.Sht自己資金, Cap_workOnly, FpSpdWork.Sheets(0), "自己資金", MaxRowIdx, -1)

            Call CopyToWorkSheet(.Sht敷金保証金, Cap_workOnly, FpSpdWork.Sheets(0), "敷金・補償金", MaxRowIdx, -1)

            Call CopyToWorkSheet(.Sht長期借入金, Cap_workOnly, FpSpdWork.Sheets(0), "長期借入金", MaxRowIdx, -1)
        End With

        ' 営業収入
        FpSpdWork.Sheets(0).Cells(MaxRowIdx, 1).Text = "営業収入"
        PP(MaxRowIdx)
        ' The single-sheet sections pass an empty subtitle, so only the heading set above labels
        ' them.
        Call CopyToWorkSheet(G_frm営業収入.Sht営業収入, New String() {"物件番号", "行番号"}, FpSpdWork.Sheets(0), "", MaxRowIdx, -1)

        ' 営業支出
        FpSpdWork.Sheets(0).Cells(MaxRowIdx, 1).Text = "営業支出"
        PP(MaxRowIdx)
        Call CopyToWorkSheet(G_frm営業支出.Sht営業支出, New String() {"物件番号", "行番号"}, FpSpdWork.Sheets(0), "", MaxRowIdx, -1)

        ' 租税公課
        FpSpdWork.Sheets(0).Cells(MaxRowIdx, 1).Text = "租税公課"
        PP(MaxRowIdx)
        Call CopyToWorkSheet(G_frm租税公課.Sht租税公課, New String() {"物件番号", "行番号"}, FpSpdWork.Sheets(0), "", MaxRowIdx, -1)

        ' 減価償却
        FpSpdWork.Sheets(0).Cells(MaxRowIdx, 1).Text = "減価償却"
        PP(MaxRowIdx)
        Call CopyToWorkSheet(G_frm減価償却.Sht減価償却, New String() {"物件番号", "行番号"}, FpSpdWork.Sheets(0), "", MaxRowIdx, -1)

    End Sub

    Private Sub tsmi計画概要_Click(sender As Object, e As EventArgs) Handles tsmi計画概要.Click
        If 読み込み確認() = False Then
            Exit Sub
        Else
            ShowChild(G_frm計画概要, FormWindowState.Normal, "FixedDialog")
        End If
    End Sub
    Private Sub tsmi事業費_Click(sender As Object, e As EventArgs) Handles tsmi事業費.Click
        If 読み込み確認() = False Then
            Exit Sub
        Else
            ShowChild(G_frm事業費, FormWindowState.Normal, "FixedDialog")
        End If
    End Sub
    Private Sub tsmi事業資金_Click(sender As Object, e As EventArgs) Handles tsmi事業資金.Click
        If 読み込み確認() = False Then
            Exit Sub
        Else
            ShowChild(G_frm事業資金, FormWindowState.Normal, "FixedDialog")
        End If
    End Sub
    Private Sub tsmi営業収入_Click(sender As Object, e As EventArgs) Handles tsmi営業収入.Click
        If 読み込み確認() = False Then
            Exit Sub
        Else
            ShowChild(G_frm営業収入, FormWindowState.Normal, "FixedDialog")
        End If
    End Sub
    Private Sub tsmi営業支出_Click(sender As Object, e As EventArgs) Handles tsmi営業支出.Click
        If 読み込み確認() = False Then
            Exit Sub
        Else
            ShowChild(G_frm営業支出, FormWindowState.Normal, "FixedDialog")
        End If
    End Sub
    Private Sub tsmi租税公課_Click(sender As Object, e As EventArgs) Handles tsmi租税公課.Click
        If 読み込み確認() = False Then
            Exit Sub
        Else
            ShowChild(G_frm租税公課, FormWindowState.Normal, "FixedDialog")
        End If
    End Sub
    Private Sub tsmi不定期収支_Click(sender As Object, e As EventArgs) Handles tsmi不定期収支.Click
        If 読み込み確認() = False Then
            Exit Sub
        Else
            ShowChild(G_frm不定期収支, FormWindowState.Normal, "FixedDialog")
        End If
    End Sub
    Private Sub tsmi減価償却_Click(sender As Object, e As EventArgs) Handles tsmi減価償却.Click
        If 読み込み確認() = False Then
            Exit Sub
        Else
            ShowChild(G_frm減価償却, FormWindowState.Normal, "FixedDialog")
        End If
    End Sub
    ''' <summary>
    ''' Rates and the calculation sheet open without the loaded-plan check that the other editing
    ''' forms use.
    ''' </summary>
    Private Sub tsmi稼働率設定_Click(sender As Object, e As EventArgs) Handles tsmi稼働率設定.Click
        ShowChild(G_frm稼働率等, FormWindowState.Normal, "FixedDialog")
    End Sub

    Private Sub tsmi全計算_Click(sender As Object, e As EventArgs) Handles tsmi全計算.Click, tsb計算.Click
        If 読み込み確認() = False Then
            Exit Sub
        Else
            m_長期収支計算.全計算()
        End If
    End Sub


    Private Sub tsmi再計算_Click(sender As Object, e As EventArgs) Handles tsmi再計算.Click, tsb再計算.Click
        If 読み込み確認() = False Then
            Exit Sub
        Else
            m_長期収支計算.再計算()
        End If
    End Sub


    Private Sub tsmi計算シート_Click(sender As Object, e As System.EventArgs) Handles tsmi計算シート.Click
        ShowChild(G_frmセミ計算, FormWindowState.Normal, "FixedDialog")
    End Sub

    ''' <summary>
    ''' Returns False when no plan is loaded, and callers then stop. The caption 再計算 is passed for
    ''' every caller.
    ''' </summary>
    Private Function 読み込み確認() As Boolean
        Return ETC.処理条件検査2(Not G_物件データ.P_物件読込完了, Me, Nothing, "データが読み込まれていません。最初にデータを読み込んでください。", "再計算", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Function

    Private Sub tsmiクリア_Click(sender As Object, e As EventArgs) Handles tsmiクリア.Click
        If 読み込み確認() = False Then
            Exit Sub
        Else

            ' Resetting 項目MaxIdx makes print, Excel and graph output refuse until the plan is
            ' calculated again. The status message is reached only when a plan was loaded.
            Call ClearEx(FpSpdMain.Sheets(0), False)
            項目MaxIdx = 0
        End If
        StatusMessage("計算結果をクリアしました。", MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Ctrl+C and Ctrl+Z in a text box, the result sheet's cell editor included, are left to the box,
    ''' which copies or undoes; the shortcuts of クリア and 全計算 run only elsewhere.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        ' FromHandle gives the control that received the key. Returning False skips the base
        ' method, which would otherwise run the menu item bound to that shortcut.
        If (keyData = tsmiクリア.ShortcutKeys OrElse keyData = tsmi全計算.ShortcutKeys) AndAlso TypeOf FromHandle(msg.HWnd) Is TextBoxBase Then Return False
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Private Sub tmsiバージョン_Click(sender As System.Object, e As EventArgs) Handles tmsiバージョン.Click
        G_frmMain.ShowChild(New frmAboutBox, FormWindowState.Normal, "FixedDialog")

    End Sub
    ''' <summary>
    ''' Every child form is shown modeless, centered and topmost, with KeyPreview on. Maximized
    ''' forms only lose their border, and their control box and WindowState are left as they are.
    ''' Other forms get control, minimize and maximize boxes only when ShowCongtrol is True, which
    ''' the graph form passes. A style other than the three names keeps the form's current border.
    ''' </summary>
    Public Sub ShowChild(ByRef frm As Form, _
                Optional ByVal state As FormWindowState = FormWindowState.Normal, _
                Optional ByVal style As String = "FixedDialog", _
                Optional ByVal ShowCongtrol As Boolean = False)

        With frm
            .KeyPreview = True
            If state = FormWindowState.Maximized Then
                .FormBorderStyle = FormBorderStyle.None
            Else
                .ControlBox = ShowCongtrol
                .MaximizeBox = ShowCongtrol
                .MinimizeBox = ShowCongtrol
                Select Case style
                    Case "FixedDialog"
                        .FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
                    Case "None"
                        .FormBorderStyle = Windows.Forms.FormBorderStyle.None
                    Case "Fixed3D"
                        .FormBorderStyle = Windows.Forms.FormBorderStyle.Fixed3D
                End Select
                .WindowState = state
            End If
            .StartPosition = FormStartPosition.CenterScreen
            .TopMost = True
            .Show()
        End With

    End Sub
    ''' <summary>
    ''' Forms are hidden, not closed, so the shared editing forms keep their contents for the next
    ''' ShowChild.
    ''' </summary>
    Public Sub HideForms(ByRef prmfrm As Form)
        Dim frm As Form
        For Each frm In Application.OpenForms
            If frm Is Me Then
            ElseIf frm Is prmfrm Then
            Else
                frm.Hide()
            End If
        Next
    End Sub
    Public Sub MainClear()
        ' G_ShtMain was set in Load to the same sheet as FpSpdMain.Sheets(0); after clearing, the
        ' whole grid is painted white.
        Call ClearEx(G_ShtMain, True)
        With FpSpdMain.Sheets(0)
            .Cells(0, 0, .RowCount - 1, .ColumnCount - 1).BackColor = Color.White
        End With
        txt事業名.Text = ""
        txtEx計算年.Text = ""
    End Sub

    ''' <summary>
    ''' Ignored unless the change list's P_GO is True. Enter copies the year to 計画概要's box, which is
    ''' also attached to G_稼働率関連データ変更.
    ''' </summary>
    Private Sub txtEx計算年_KeyUp(sender As Object, e As KeyEventArgs) Handles txtEx計算年.KeyUp
        If G_データ変更Lst.P_GO = True Then
        Else
            Exit Sub
        End If

        If e.KeyCode = Keys.Enter Then
            G_frm計画概要.txtEx計算年.Text = txtEx計算年.Text
        End If
    End Sub


End Class
