' Maintains named tax-rate tables stored as grouped rows of one database table. Load lists the
' distinct table names. Picking a name fills the text box, and the read button loads that table's
' rows into the spread. The save button validates the sheet, then deletes and reinserts the
' working table's rows in one transaction. m_作業中税率表 records which table was last loaded and gates
' saving, while blnInit keeps the list handler quiet during setup and reloads.
Option Compare Text

Imports FarPoint.Win.Spread
Imports System.Data.Common

Public Class frm税率管理
    Dim m_DB処理 As New cls共通DB処理

    Dim m_syscon As DbConnection
    Dim m_tbl税率表 As DataTable
    Dim m_ta税率表 As DbDataAdapter

    ''' <summary>
    ''' Name of the table currently loaded into the sheet; it stays empty until a read succeeds, and
    ''' save does nothing while it is empty.
    ''' </summary>
    Dim m_作業中税率表 As String
    Dim m_SetChanged As New clsSetChanged
    Dim m_CMStrip税率管理 As clsContextMenuStrip
    Dim Sht税率表 As clsShtDataDB
    Dim colIdx As Dictionary(Of String, Integer)
    Dim D2S税率表 As New BindDb2Spd

    Dim m_MaxRow As Integer = 10
    Dim m_SB As New clsStringBuilder

    Public Sub New()
        InitializeComponent()
        初期化()
    End Sub

    Public Sub 初期化()

        blnInit = False


        m_tbl税率表 = New DataTable()

        ' The spread's first three columns are 金額, 税率 and 控除 in that order, which the insert
        ' statement in save relies on when it reads cells 0 to 2.
        Me.Sht税率表 = New clsShtDataDB(Me.FpSpd税率表, 0, True, False, m_MaxRow)
        With Sht税率表
            .SetBindDB(D2S税率表)
            .AddHead("金額", "超金額", 100, 60)
            .AddHead("税率", "税率", 100, 4)
            .AddHead("控除", "控除", 100, 60)
            .AddHead("テーブル名", "テーブル名", 100, 5, False)
            .AddHead("行番号", "行番号", 100, 1, False)

            ' The returned map is keyed by the second AddHead argument, so lookups use "超金額"
            ' rather than "金額".
            Me.colIdx = .画面設定(Nothing, New String() {"テーブル名", "行番号"}, False)
            .Frozen設定()
            .入力検査設定(Me.EP税率表)
            With .P_SheetView
                .AlternatingRows.Count = 2
                .AlternatingRows.Item(0).BackColor = System.Drawing.Color.White
                .AlternatingRows.Item(1).BackColor = GLB.COLOR_BLUE
            End With
        End With

        m_SetChanged.SetChangedHandler(Me.FpSpd税率表)
        m_SetChanged.P_Changed = False

        m_CMStrip税率管理 = New clsContextMenuStrip(FpSpd税率表, 0)
        m_CMStrip税率管理.SetEvent(m_SetChanged)
        m_CMStrip税率管理.P_Init = True

        m_作業中税率表 = ""
    End Sub

    Private Sub frm税率管理_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim wk_tbl税率表 As New DataTable
        Dim StctDaInfo As List(Of cls共通DB処理.StctDaAdptInfo)

        '税率表一覧の作成
        Try
            m_syscon = MakeConnection(clsAccessInfo.GetInstance().P_SysConnectionString)

            ' Grouping by テーブル名 yields one row per distinct name for the list box.
            DpfDataFill(m_syscon, wk_tbl税率表, "select テーブル名 from tbl税率表 group by テーブル名", CommandType.Text)

            lst税率表.Items.Clear()

            For Each wkdrw As DataRow In wk_tbl税率表.Rows
                lst税率表.Items.Add(wkdrw.Item("テーブル名"))
            Next

            m_作業中税率表 = ""

            ' The adapter and schema set up here are handed to m_DB処理 below.
            DpfDataFillSchemaDa作成(m_syscon, m_ta税率表, m_tbl税率表, "tbl税率表", CommandType.TableDirect, SchemaType.Source, True)
            StctDaInfo = New List(Of cls共通DB処理.StctDaAdptInfo)
            StctDaInfo.Add(New cls共通DB処理.StctDaAdptInfo(m_ta税率表, m_tbl税率表))


            With m_DB処理
                .P_Message = True
                .Set接続情報(m_syscon, StctDaInfo, "税率表データの保存", "税率表データデータを更新しました。", Nothing)
            End With

            m_SetChanged.P_Changed = False

            blnInit = True
        Catch oExcept As Exception
            SystemAbort("frm税率管理_Load " & oExcept.Message)
            Exit Sub
        Finally
            m_syscon.Close()
        End Try

    End Sub

    Private Sub btn読込_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn読込.Click
        If txt税率表名.Text = "" Then
            StatusMessage("税率表を選択してください。", MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Cleared so that list events raised while the sheet is reloaded are ignored until the
        ' load finishes.
        blnInit = False

        m_CMStrip税率管理.P_Init = False
        With FpSpd税率表.Sheets
            .Item(0).ClearEx(True)
        End With
        m_tbl税率表.DTblCearEx()

        Try
            m_syscon.Open()
            ' Doubling single quotes keeps a name such as O'Neil inside the SQL string literal.
            DpfDataFillDa作成(m_syscon, m_ta税率表, m_tbl税率表, String.Format("select * from tbl税率表 where テーブル名='{0}' order by 行番号", txt税率表名.Text.Replace("'", "''")), CommandType.Text, True)

            ' Set only after the query succeeds, so a failed read leaves the previous name in
            ' place.
            m_作業中税率表 = txt税率表名.Text
        Catch oExcept As Exception
            SystemAbort("frm税率管理 btn読込_Click" & oExcept.Message)
        Finally
            m_syscon.Close()
        End Try

        D2S税率表.Db2Sheet(FpSpd税率表.Sheets(0), m_tbl税率表)
        m_SetChanged.P_Changed = False
        m_SetChanged.P_GO = True
        m_CMStrip税率管理.P_Init = True

        blnInit = True

    End Sub

    Private Sub btn保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn保存.Click
        Dim trn As Common.DbTransaction = Nothing
        Dim chkInfo(,) As Object
        Dim cnt As Integer
        Dim seq As Integer

        If m_作業中税率表 = "" Then
            Exit Sub
        End If

        If Not m_SetChanged.P_Changed Then
            StatusMessage("データに変更がありません。", MessageBoxIcon.Information)
            Exit Sub
        End If

        ' Bounds of 2 give a 3×2 array, with one row per checked column pairing its index with
        ' True for 入力検査.
        ReDim chkInfo(2, 1)

        chkInfo(0, 0) = colIdx("超金額")
        chkInfo(0, 1) = True

        chkInfo(1, 0) = colIdx("税率")
        chkInfo(1, 1) = True

        chkInfo(2, 0) = colIdx("控除")
        chkInfo(2, 1) = True

        '入力データチェック
        m_SB.Reset(100)
        With FpSpd税率表.Sheets(0)
            ' Rows that 行データは皆無かEx reports for columns 0 to 2 are skipped, and the first row that
            ' fails the check stops the save with its 1-based row number.
            For cnt = 0 To .GetUsedLastRowEx(NonEmptyItemFlag.Data, True, New Integer() {colIdx("税率")})
                If 行データは皆無かEx((FpSpd税率表.Sheets(0)), cnt, 0, 2) Then
                    Continue For
                End If

                If Not Sht税率表.入力検査(cnt, chkInfo) Then
                    m_SB.ConcFormat("税率管理 {0} 行目のデータに誤りがあります。", cnt + 1)
                    m_SB.Append(Sht税率表.P_ErrorMsg, False)
                    StatusMessage(m_SB.ToString(), MessageBoxIcon.Error)
                    Exit Sub
                End If
            Next
        End With

        'ＤＢデータにスプレッドのデータを反映
        Try
            If m_syscon.State = ConnectionState.Closed Then
                m_syscon.Open()
            End If

            trn = m_syscon.BeginTransaction()

            m_SB.Reset(100)
            ' The whole table is replaced: every stored row for the name is deleted, then the
            ' nonblank sheet rows are reinserted.
            m_SB.AppendFormat("delete from tbl税率表 where テーブル名='{0}'", m_作業中税率表.Replace("'", "''"))
            CmdExecNonQuery(m_syscon, trn, m_SB.ToString())

            ' 行番号 is renumbered densely: sheet rows 0, 1 and 3 with row 2 blank are stored as 1, 2
            ' and 3.
            seq = 1
            With FpSpd税率表_Sheet1
                For cnt = 0 To .GetUsedLastRowEx(NonEmptyItemFlag.Data, True, New Integer() {colIdx("税率")})
                    If 行データは皆無かEx((FpSpd税率表_Sheet1), cnt, 0, 2) Then
                        Continue For
                    End If

                    m_SB.Append("insert into tbl税率表 (テーブル名, 行番号, 金額, 税率, 控除)", True)
                    ' Cell values are placed into the statement without quotes.
                    m_SB.AppendFormatSP("values('{0}', {1}, {2}, {3}, {4})", m_作業中税率表.Replace("'", "''"), seq, FpSpd税率表_Sheet1.Cells(cnt, 0).Value, FpSpd税率表_Sheet1.Cells(cnt, 1).Value, FpSpd税率表_Sheet1.Cells(cnt, 2).Value)
                    CmdExecNonQuery(m_syscon, trn, m_SB.ToString())

                    PP(seq)
                Next
            End With

            StatusMessage("税率表の変更を保存しました。", MessageBoxIcon.Information)
            m_SetChanged.P_Changed = False

        Catch oExcept As Exception
            Trace.WriteLine("frm税率表 : btn保存_Click" & oExcept.Message)
            ' After a rollback, trn is set to Nothing so the Finally block does not also commit.
            ' Commit therefore runs only when no exception occurred.
            If Not trn Is Nothing Then
                trn.Rollback()
                trn = Nothing
            End If
            ' The exception is rethrown to the caller, while Finally still closes the connection
            ' and restores the cursor.
            Throw

        Finally
            If Not trn Is Nothing Then
                trn.Commit()
                trn = Nothing
            End If

            m_syscon.Close()
            G_frmMain.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' False from construction until Load finishes, and again while a read is in progress.
    ''' </summary>
    Dim blnInit As Boolean

    Private Sub lst税率表_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst税率表.SelectedIndexChanged
        If Not blnInit Then
            Exit Sub
        End If

        txt税率表名.Text = lst税率表.Text
    End Sub


    Private Sub btn終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn終了.Click
        Me.Close()
    End Sub
End Class
