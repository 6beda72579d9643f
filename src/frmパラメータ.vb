' Edits a table of basic calculation values in two spreadsheet sheets: rows with ページ 0 go to the
' first sheet and rows with ページ 1 to the second, each ordered by 行番号. Load fills the shared
' DataTable through an adapter and registers both with m_DB処理, whose SaveDB later writes the
' table's changes. The read button refills that same table from the database. Save checks every
' non-empty sheet row, then, in one transaction, deletes all stored rows and rebuilds the table
' from both sheets. While sheets are refilled, blnInit and m_SetChanged.P_GO are cleared and set
' again afterwards.
Option Compare Text
Option Explicit On 
Option Strict On
Imports CustomControls
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports System.Drawing.Printing

Imports System.Data.Common

Public Class frmパラメータ

	Private m_DB処理 As New cls共通DB処理
	Private m_syscon As DbConnection

	Private m_tbl基本計算値 As DataTable
	Private m_ta基本計算値 As DbDataAdapter


	Private m_SetChanged As New clsSetChanged

	Private Sht基本計算値 As clsShtDataDB
	Private ShtColIdx As Dictionary(Of String, Integer)

	Private Sht耐用年数 As clsShtDataDB
	Private Shtt耐用年数ColIdx As Dictionary(Of String, Integer)

	Private D2S基本計算値 As New BindDb2Spd

	''' <summary>
	''' Passed as the row count to both sheet wrappers.
	''' </summary>
	Private MaxRow As Integer = 30
	Private m_SB As New clsStringBuilder

	Sub New()
		InitializeComponent()
		初期化()
	End Sub

	Public Sub 初期化()
		blnInit = False
		m_tbl基本計算値 = New DataTable


		' ShtColIdx maps column names to indices; it is also used for the second sheet, which
		' copies this sheet's headings at P_Heading.
		Sht基本計算値 = New clsShtDataDB(FpSpd基本計算値, 0, True, False, MaxRow)
		With Sht基本計算値
			.SetBindDB(D2S基本計算値)
			.AddHead("項目名", "項目名", 180, 5, False)
			.AddHead("値", "値", 80, 4, False)
			.AddHead("説明", "説明", 80, 5, False)
			.AddHead("ページ", "ページ", 150, 1, False)
			.AddHead("行番号", "行番号", 150, 1, False)
			ShtColIdx = .画面設定(Nothing, New String() {"ページ", "行番号"}, False, 0, 0)
			.Frozen設定(0, 0)
			.入力検査設定(EPパラメータ, _
						New Object(,) {{ShtColIdx("項目名"), True}, _
									  {ShtColIdx("値"), True}})
			.必要Spd幅取得(True, True)

			With .P_SheetView
				.AlternatingRows.Count = 2
				.AlternatingRows(0).BackColor = Color.White
				.AlternatingRows(1).BackColor = COLOR_BLUE
			End With
		End With

		' The index map this 画面設定 returns is discarded, because the copied headings give the same
		' indices as the first sheet.
		Sht耐用年数 = New clsShtDataDB(FpSpd基本計算値, 1, False, False, MaxRow)
		With Sht耐用年数
			.SetBindDB(D2S基本計算値)
			.P_Heading = Sht基本計算値.P_Heading
			.画面設定(Nothing, New String() {"ページ", "行番号"}, False, 0, 0)
			.Frozen設定(0, 0)
			.入力検査設定(EPパラメータ, _
						New Object(,) {{ShtColIdx("項目名"), True}, _
									  {ShtColIdx("値"), True}})

			With .P_SheetView
				.AlternatingRows.Count = 2
				.AlternatingRows(0).BackColor = Color.White
				.AlternatingRows(1).BackColor = COLOR_BLUE
			End With
		End With

		LockColsEx(FpSpd基本計算値_Sheet1, New Integer() {0, 2})
		LockColsEx(FpSpd基本計算値_Sheet2, New Integer() {0, 2})


		m_SetChanged.SetChangedHandler(FpSpd基本計算値)
		m_SetChanged.P_Changed = False
	End Sub


	Private Sub frmパラメータ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

		m_SetChanged.P_GO = False

		Try

			m_syscon = MakeConnection(clsAccessInfo.GetInstance.P_SysConnectionString)

			' Loads every row of tbl基本計算値. Because this adapter and table are registered below,
			' SaveDB can later reach this table through them.
			DpfDataFillDa作成(m_syscon, m_ta基本計算値, m_tbl基本計算値, "select * from tbl基本計算値", CommandType.Text, True)

			Dim dpt設定3 As New List(Of cls共通DB処理.StctDaAdptInfo)

			dpt設定3.Add(New cls共通DB処理.StctDaAdptInfo(m_ta基本計算値, m_tbl基本計算値, Nothing, Nothing))


			With m_DB処理
				.P_Message = True
				.Set接続情報(m_syscon, dpt設定3, "基本計算値データの保存", "基本計算値データデータを更新しました。", Nothing)

			End With

		Catch ex As Exception
			Throw
		Finally
			' The connection stays closed between actions; save reopens it only if it is closed.
			m_syscon.Close()
		End Try

		ClearEx(FpSpd基本計算値_Sheet1, True)
		表示()

		m_SetChanged.P_Changed = False
		m_SetChanged.P_GO = True
		blnInit = True
	End Sub


	Private Sub btn読込_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn読込.Click

		blnInit = False

		Dim m_syscon As Common.DbConnection
		Dim tmpTbl As DataTable

		Try
			tmpTbl = New DataTable
			m_syscon = MakeConnection(clsAccessInfo.GetInstance.P_SysConnectionString)

			DpfDataFill(m_syscon, tmpTbl, "select * from tbl基本計算値", CommandType.Text)
			' The table is cleared and then merged in place, rather than replaced, so the instance
			' registered with m_DB処理 and read by 表示 stays the same.
			DTblCearEx(m_tbl基本計算値)
			m_tbl基本計算値.Merge(tmpTbl)

		Catch ex As Exception
			Throw
		Finally
			m_syscon.Close()
		End Try

		m_SetChanged.P_GO = False

		ClearEx(FpSpd基本計算値_Sheet1, True)
		ClearEx(FpSpd基本計算値_Sheet2, True)
		表示()

		m_SetChanged.P_GO = True
		blnInit = True
	End Sub


	Private Sub 表示()

		Dim tmpDataView As New DataView(m_tbl基本計算値)

		' The filter becomes "ページ=0" here and "ページ=1" below, so each row appears on exactly one
		' sheet.
		tmpDataView.RowFilter = "ページ=" & 0
		tmpDataView.Sort = "行番号"

		D2S基本計算値.Db2Sheet(FpSpd基本計算値_Sheet1, tmpDataView, False)

		tmpDataView.RowFilter = "ページ=" & 1
		tmpDataView.Sort = "行番号"

		D2S基本計算値.Db2Sheet(FpSpd基本計算値_Sheet2, tmpDataView, False)

	End Sub

	Private blnInit As Boolean
	Private Sub btn保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn保存.Click

		' Without a tracked change the save does nothing, so no delete or rewrite reaches the
		' database.
		If m_SetChanged.P_Changed = False Then
			StatusMessage("データに変更がありません。", MessageBoxIcon.Information)
			Exit Sub
		End If

		Dim sht基本計算値入力検査 As clsSheet入力検査 = Sht基本計算値.入力検査設定

		Dim 検査項目 As Object(,) = New Object(,) {{ShtColIdx("項目名"), True}, _
												  {ShtColIdx("値"), True}}

		m_SB.Reset(100)

		For カウント As Integer = 0 To 1
			If カウント = 1 Then sht基本計算値入力検査 = Sht耐用年数.入力検査設定

			With FpSpd基本計算値.Sheets(カウント)

				' Rows are scanned up to the last row with data in the 項目名 or 値 columns. Checking
				' stops at the first invalid row, which is reported one-based: sheet row index 4
				' is shown as "5 行目".
				For 行番号 As Integer = 0 To .GetUsedLastRowEx(NonEmptyItemFlag.Data, True, New Integer() {ShtColIdx("項目名"), ShtColIdx("値")})
					If .行データは皆無かEx(行番号, 0, 2, Nothing) = True Then
						Continue For
					End If

					If sht基本計算値入力検査.入力検査(行番号, 検査項目) = False Then
						m_SB.ConcFormat("基本計算値　{0} 行目のデータに誤りがあります。", 行番号 + 1)
						m_SB.Append(sht基本計算値入力検査.P_ErrorMsg, False)
						MyMessageBox(Me, m_SB.ToString, "データの不正", MessageBoxButtons.OK, MessageBoxIcon.Error, True)
						Exit Sub
					End If

				Next
			End With

		Next

		' Every stored row is deleted first and then re-added from the sheets, so rows removed
		' from a sheet disappear from the database.
		Dim trn As Common.DbTransaction
		Try
			If m_syscon.State = ConnectionState.Closed Then m_syscon.Open()
			trn = m_syscon.BeginTransaction

			'DB反映
			m_SB.Append("delete from tbl基本計算値", True)

			CmdExecNonQuery(m_syscon, trn, m_SB.ToString)

			DTblCearEx(m_tbl基本計算値)
			Dim r As DataRow


			For カウント As Integer = 0 To 1
				With FpSpd基本計算値.Sheets(カウント)

					For 行番号 As Integer = 0 To .GetUsedLastRowEx(NonEmptyItemFlag.Data, True, New Integer() {ShtColIdx("項目名"), ShtColIdx("値")})
						If .行データは皆無かEx(行番号, 0, 2, Nothing) = True Then
							Continue For
						End If

						r = m_tbl基本計算値.NewRow

						Dim 対象シート As SheetView = FpSpd基本計算値.Sheets(カウント)
						D2S基本計算値.ShtRow2DbRow(対象シート, 行番号, r, New String() {})

						' ページ comes from the sheet index and 行番号 from the sheet position. For
						' example, row index 2 on the second sheet becomes ページ 1 and 行番号 3, and
						' skipped blank rows leave gaps in the numbering.
						r.Item("ページ") = カウント
						r.Item("行番号") = 行番号 + 1

                        m_tbl基本計算値.Rows.Add(r)
                    Next
                End With
            Next

            m_DB処理.SaveDB(m_syscon, trn)

			m_SB.Conc("基本計算値　データを保存しました。", True)
			m_SB.Append(sht基本計算値入力検査.P_ErrorMsg, False)
			MyMessageBox(Me, m_SB.ToString, "基本計算値の保存", MessageBoxButtons.OK, MessageBoxIcon.Information, True)

		Catch ex As Exception
			Trace.WriteLine("frm基本計算値 : btn保存_Click" & ex.Message)
			If trn IsNot Nothing Then
				trn.Rollback()
				trn = Nothing
			End If
			Throw

		Finally
			' The rollback path sets trn to Nothing, so a commit happens here only when no
			' exception occurred.
			If trn IsNot Nothing Then
				trn.Commit()
				trn = Nothing
			End If
			m_syscon.Close()
			Global変数.G_frmMain.Cursor = Cursors.Default
		End Try
	End Sub

	Private Sub btn終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn終了.Click
		Me.Close()
	End Sub
End Class
