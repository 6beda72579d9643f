' Provides a calculation-memo form whose FarPoint Spread sheet can be cleared and its contents
' opened, saved and deleted as .xls files in GLB.DataPath. One shared number cell type formats the
' numeric columns, and the up-down control changes its decimal places. Open and save both record
' the sheet's reference style, frozen rows and columns, protection and auto-calculation, then
' switch to A1 references, no freezing, no protection and auto-calculation on. They restore the
' recorded values in Finally. Option Compare Text makes the "=" string comparisons in this file
' case-insensitive.
Option Compare Text
Option Explicit On
Option Strict On

Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread.Model

Public Class frmセミ計算
    ' 画面初期値(デザイン変更時に必要な場合があるので、必ず確認
    Dim m_CellTypeDbl As NumberCellType = New NumberCellType

#Region "イベント"
    Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        初期化()
    End Sub

    ''' <summary>
    ''' Must run after InitializeComponent because it uses the designer-created sheet and formula
    ''' text box.
    ''' </summary>
    Sub 初期化()
        ' 小数点以下の桁数と1~15カラムまでの初期化
        With m_CellTypeDbl
            ' Starts at 0 decimal places, which is also the starting display before the up-down
            ' control changes it.
            .DecimalPlaces = 0
            .FixedPoint = True
        End With

        ' 設定は計算用エクセルで行う
        With Me.FpSpd計算_Sheet1
            ' 行(入力桁の)見出しを広げる
            .Columns(0).Width = 150
            ' Column 0 is left out because it holds the row headings widened above, so only
            ' columns 1 to 15 get the numeric format here.
            For loop1 As Integer = 1 To 15
                .Columns(loop1).Width = 80
                .Columns(loop1).CellType = m_CellTypeDbl
            Next
        End With
        ' 計算用シートと計算式テキストボックスの関連付け
        ' (クリップボードを経由したコピペにも有効)
        Me.FmlTxtBox.Attach(Me.FpSpd計算)
    End Sub

    Private Sub btnクリア_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnクリア.Click
        ' Clears the sheet through the shared helper; the open handler calls the same helper with
        ' True before loading a file.
        Spread共通.ClearEx(Me.FpSpd計算_Sheet1, False)
    End Sub

    Private Sub btn終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn終了.Click
        ' Hides rather than closes, so the form instance and the sheet's contents remain for the
        ' next time the form is shown.
        Me.Hide()
    End Sub

    Private Sub NUpDwn_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUpDwn.ValueChanged
        ' For example, an up-down value of 2 sets DecimalPlaces to 2 on the shared cell type
        ' before it is reassigned.
        With m_CellTypeDbl
            ' 小数点以下の桁数を設定する
            .DecimalPlaces = CInt(Me.NUpDwn.Value)
            .FixedPoint = True
        End With
        ' Layout is suspended around the 100 column assignments so the control does not relayout
        ' after each one; this covers columns 1 to 100, wider than the 15 set at startup.
        Me.FpSpd計算.SuspendLayout()
        For loop1 As Integer = 1 To 100
            Me.FpSpd計算_Sheet1.Columns(loop1).CellType = m_CellTypeDbl
        Next
        Me.FpSpd計算.ResumeLayout()
    End Sub

    Private Sub btn開く_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn開く.Click
        '==========================================
        ' 既に作成してある計算シートを開く
        ' ユーザーは新規に計算シートを作成して
        ' 開くことも可能
        '==========================================

        Using OpenDialog As New OpenFileDialog()
            ' Repeats the dialog until the user cancels or a file is loaded.
            While True
                Dim Fname As String
                Dim blnAutoCalculation As Boolean
                Dim int開始列 As Integer
                Dim int開始行 As Integer
                Dim bln選択セル As Boolean
                Dim enmReferenceStyle As ReferenceStyle
                Dim Msg As clsStringBuilder

                ' オープンする対象のファイル名を選択させる
                With OpenDialog
                    .CheckFileExists = True         ' 存在しないファイルを選択させない
                    .FileName = ""
                    .Filter = "計算メモファイル(*.xls)|*.xls"
                    .FilterIndex = 1
                    .InitialDirectory = GLB.DataPath       ' フォルダ設定によって変わる
                    .CheckFileExists = True
                    .ShowReadOnly = True
                    ' Cancelling leaves the loop without touching the sheet.
                    If (.ShowDialog() <> DialogResult.OK) Then
                        Exit While
                    End If
                    Fname = Trim(.FileName)
                    ' If the chosen path does not exist, a message is shown and the dialog opens
                    ' again.
                    If (System.IO.File.Exists(Fname)) Then
                        ' マウスカーソルを砂時計に
                        Global変数.G_frmMain.Cursor = Cursors.WaitCursor

                        ' スプレッドのシートを保存
                        With FpSpd計算.Sheets(0)
                            ' The current settings are captured first so the Finally block can put
                            ' them back even if clearing or OpenExcel throws.
                            enmReferenceStyle = .ReferenceStyle
                            int開始行 = .FrozenRowCount
                            int開始列 = .FrozenColumnCount
                            bln選択セル = .Protect
                            blnAutoCalculation = .AutoCalculation
                            Try
                                ' データを取り込む
                                .ReferenceStyle = ReferenceStyle.A1
                                .FrozenRowCount = 0
                                .FrozenColumnCount = 0
                                .Protect = False
                                .AutoCalculation = True

                                'すでにあるデータをクリア
                                ' バグなのか、.Sheets(0).ClearRangeでは書式だけがクリアされてしまい、
                                ' データがクリアされない為に一時的にコピーして処理する
                                Spread共通.ClearEx(FpSpd計算.Sheets(0), True)

                                ' エクセルファイルがある場合それを開く
                                FpSpd計算.OpenExcel(Fname, FarPoint.Excel.ExcelOpenFlags.NoFlagsSet)
                            Finally
                                ' Restores every captured setting and the main form's cursor
                                ' whether or not the load succeeded; an exception still propagates
                                ' to the caller after this.
                                .ReferenceStyle = enmReferenceStyle
                                .FrozenRowCount = int開始行
                                .FrozenColumnCount = int開始列
                                ' 選択可能(解除)
                                .Protect = bln選択セル
                                .AutoCalculation = blnAutoCalculation
                                Global変数.G_frmMain.Cursor = Cursors.Default
                            End Try
                        End With
                        ' After a successful load the handler ends instead of reopening the
                        ' dialog.
                        Return
                    End If
                    ' Reached only when the selected file was not found, before the loop shows the
                    ' dialog again.
                    Msg = New clsStringBuilder()
                    Msg.Conc("ファイルを選択してください", False)
                    MessageBox.Show(Msg.ToString(), "ファイル名の選択", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End With
            End While
        End Using
    End Sub

    Private Sub btn保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn保存.Click
        '==========================================
        ' 現在のシートの内容を計算エクセルで
        ' 保存
        '==========================================
        Using SaveDialog As New SaveFileDialog()
            '==========================================
            ' ファイル名の入力
            '==========================================
            While True
                ' Loops until a file name is accepted; cancelling the dialog leaves the handler
                ' without saving.
                With SaveDialog
                    .FileName = ""
                    .Filter = "新規保存ファイル(*.xls)|*.xls"
                    .FilterIndex = 1
                    .InitialDirectory = GLB.DataPath
                    ' With OverwritePrompt the dialog itself confirms overwriting, and the
                    ' directory scan below asks the user once more.
                    .OverwritePrompt = True
                    .RestoreDirectory = True
                    .ValidateNames = True
                    If .ShowDialog() = DialogResult.OK Then
                        ' An empty name shows a message and the dialog reopens.
                        If .FileName = "" Then
                            Dim Msg As New clsStringBuilder()
                            Msg.Conc("ファイル名がありません。", False)
                            Msg.Conc("保存するファイル名を入力してください", False)
                            MessageBox.Show(Msg.ToString(), "ファイル名の入力", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Else
                            ' ファイル名の重複チェック
                            Dim Fn As String = System.IO.Path.GetFileName(.FileName)
                            Dim Dir As String = System.IO.Path.GetDirectoryName(.FileName)
                            Dim Flg As Boolean = False
                            ' Scans the target folder for the same file name; under Option Compare
                            ' Text "Memo.xls" and "memo.xls" count as a match.
                            For Each S As String In System.IO.Directory.GetFiles(Dir)
                                If System.IO.Path.GetFileName(S) = Fn Then
                                    Flg = True
                                    Exit For
                                End If
                            Next
                            ' 同名のファイルが存在する場合、上書き保存を促す
                            If Flg = False OrElse MessageBox.Show("同一名のファイルがあります", "上書き保存しますか", MessageBoxButtons.OKCancel) <> DialogResult.Cancel Then
                                ' Leaves the loop when no match was found or the user pressed OK;
                                ' Cancel on that prompt reopens the save dialog.
                                Exit While
                            End If
                        End If
                    Else
                        Exit Sub
                    End If
                End With
            End While
            ' マウスカーソルを砂時計に
            Global変数.G_frmMain.Cursor = Cursors.WaitCursor

            ' スプレッドのシートから全てを保存
            With FpSpd計算.Sheets(0)
                ' Captures the sheet settings so they can be restored after saving, mirroring the
                ' open handler.
                Dim enmReferenceStyle As ReferenceStyle = .ReferenceStyle
                Dim intFrozenRowCount As Integer = .FrozenRowCount
                Dim intFrozenColumnCount As Integer = .FrozenColumnCount
                Dim booProtect As Boolean = .Protect
                Dim booAutoCalculation As Boolean = .AutoCalculation

                ' データを取り込む
                .ReferenceStyle = ReferenceStyle.A1
                .FrozenRowCount = 0
                .FrozenColumnCount = 0
                .Protect = False
                .AutoCalculation = True
                ' Finally restores the captured settings and the cursor even if SaveExcel throws.
                Try
                    FpSpd計算.SaveExcel(SaveDialog.FileName, FarPoint.Excel.ExcelSaveFlags.NoFlagsSet)
                Finally
                    .ReferenceStyle = enmReferenceStyle
                    .FrozenRowCount = intFrozenRowCount
                    .FrozenColumnCount = intFrozenColumnCount
                    .Protect = booProtect
                    .AutoCalculation = booAutoCalculation
                    Global変数.G_frmMain.Cursor = Cursors.Default
                End Try
            End With
        End Using
    End Sub

    Private Sub btn削除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn削除.Click
        ' One builder is reused across loop iterations; Reset clears it before each confirmation
        ' message.
        Dim str As New clsStringBuilder   ' メッセージボックスの文字列
        Using OpenDialog As New OpenFileDialog()
            ' Only cancelling the dialog ends this loop, so after one deletion the dialog opens
            ' again and several files can be deleted in turn.
            While True
                ' ファイル名を選択させる
                With OpenDialog
                    .CheckFileExists = True         ' 存在しないファイルを選択させない
                    .FileName = ""
                    .Filter = "計算メモファイル(*.xls)|*.xls"
                    .FilterIndex = 1
                    .InitialDirectory = GLB.DataPath       ' フォルダ設定によって変わる
                    .CheckFileExists = True
                    .ShowReadOnly = True
                    If (.ShowDialog() = DialogResult.OK) Then
                        Dim Exist As Boolean = System.IO.File.Exists(.FileName)
                        If (Exist = True) Then
                            str.Reset(100)
                            str.ConcFormat("計算データ{0}を削除します。", New Object() {.FileName})
                            ' The file is deleted only when the user answers Yes; answering No
                            ' returns to the dialog without deleting anything.
                            If ETC.MyMessageBox(Me, str.ToString, "計算データの削除", MessageBoxButtons.YesNo, MessageBoxIcon.Information, False) = DialogResult.Yes Then
                                System.IO.File.Delete(.FileName)
                                MessageBox.Show(Me, "データを削除しました。", "データの削除", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End If
                        Else
                            str.Conc("削除する計算データを選択してください。", True)
                            ETC.MyMessageBox(Me, str.ToString, "計算データの削除", MessageBoxButtons.OK, MessageBoxIcon.Information, False)
                        End If
                    Else
                        ' Cancelling the dialog ends the handler.
                        Return
                    End If
                End With
            End While
        End Using
    End Sub
#End Region
End Class
