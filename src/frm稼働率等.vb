Option Compare Text

Imports System.IO
Imports FarPoint.Win.Spread

''' <summary>
''' Growth-rate and occupancy table. It holds one 上昇率 row and one 稼働率 row for every 自動 item of the
''' 営業収入, 営業支出 and 租税公課 grids: 区分, 項目名, 種別, the 表示 check (the row whose values the result
''' shows in its 稼働率 row), then year n in column 表示 + n, in percent. When chk読込表使用 is checked,
''' cls営業収支計算 takes the rates of the listed items from this table instead of the items' own
''' parameters. The table is not a plan table: it is
''' kept in "物件名.計画番号.番号-zenvatro.xls" files in DBPath, read, saved and deleted through
''' frm稼働率表一覧表示, and the plan stores the key of the file in use (稼働率ファイル名).
''' </summary>
Public Class frm稼働率等

    ''' <summary>
    ''' Where an item's series are in the table and whether to use them.
    ''' </summary>
    Public Structure strct稼働率
        Public bln上昇率表データを使う As Boolean
        Public bln稼働率表データを使う As Boolean
        Public 上昇率表RowIdx As Integer
        Public 稼働率表RowIdx As Integer
    End Structure

    Public Sht稼働率等 As clsShtData
    ''' <summary>
    ''' Holds 区分, 項目名, 種別 and 表示; year n is in column Sht列名2IDX("表示") + n.
    ''' </summary>
    Public Sht列名2IDX As Dictionary(Of String, Integer)

    Private Const 列_区分 As Integer = 0
    Private Const 列_項目名 As Integer = 1
    Private Const 列_種別 As Integer = 2

    Private Const 種別_上昇率 As String = "上昇率（％）"
    Private Const 種別_稼働率 As String = "稼働率（％）"
    Private Const ファイル末尾 As String = "-zenvatro.xls"
    Private Const 計算年上限 As Integer = 100
    Private Const 計算年初期値 As Integer = 30

    Private ReadOnly m_区分 As String() = New String() {"営業収入", "営業支出", "租税公課"}

    Private m_SBMsg As New clsStringBuilder

    ''' <summary>
    ''' Reading returns the collected messages. Setting appends to them rather than replacing them.
    ''' </summary>
    Public Property P_エラーMSG() As String
        Get
            Return m_SBMsg.ToString()
        End Get
        Set(ByVal value As String)
            m_SBMsg.Conc(value, False)
        End Set
    End Property

    ''' <summary>
    ''' The key of the table file the plan uses, "" when the table is not used. frm計画概要 saves it as
    ''' 稼働率ファイル名. The loaded key is taken, because 名前をつけて保存 renames only that one.
    ''' </summary>
    Public ReadOnly Property P_使用稼働率ファイル名() As String
        Get
            If chk読込表使用.Checked Then Return txt読込稼働率番号.Text
            Return ""
        End Get
    End Property

    Public Sub New()

        InitializeComponent()

        初期化()

    End Sub

    ''' <summary>
    ''' cls営業収支計算 reads Sht列名2IDX at every calculation, even with an empty table, so it is built
    ''' here. The rows and year columns are made by 表再作成.
    ''' </summary>
    Public Sub 初期化()
        Sht稼働率等 = New clsShtData(FpSpd稼働率等, 0, True, False, 0)
        With Sht稼働率等
            .AddHead("区分", 80, DT.Str, False)
            .AddHead("項目名", 160, DT.Str, False)
            .AddHead("種別", 100, DT.Str, False)
            .AddHead("表示", 40, DT.Bol, False)
            Sht列名2IDX = .画面設定(Nothing, Nothing, False, 0, 0)
            .Frozen設定(0, 4)
        End With
        With FpSpd稼働率等_Sheet1
            .Columns(列_区分).Locked = True
            .Columns(列_項目名).Locked = True
            .Columns(列_種別).Locked = True
            .Protect = True
        End With

        ' 稼働率ファイル名 of the plan follows this check box.
        G_計画概要データ変更.SetChangedHandler(chk読込表使用)
    End Sub

    ''' <summary>
    ''' Empties the table and forgets the loaded file.
    ''' </summary>
    Public Sub 表示クリア()
        With FpSpd稼働率等_Sheet1
            .RowCount = 0
            .ColumnCount = Sht列名2IDX("表示") + 1
        End With
        txt読込稼働率番号.Text = ""
        txt指定稼働率名.Text = ""
        chk読込表使用.Checked = False
    End Sub

    ''' <summary>
    ''' Runs last in the load order, after the 営業 grids. Loads the file the plan uses, if it still
    ''' exists, then fits the table to the current items.
    ''' </summary>
    Public Sub データ設定()
        表示クリア()
        If G_物件データ.P_物件読込完了 = False OrElse G_物件データ.P_dr物件基本情報 Is Nothing Then
            Exit Sub
        End If

        Dim key As String = DB2Str(G_物件データ.P_dr物件基本情報("稼働率ファイル名"))
        txt指定稼働率名.Text = key
        If key <> "" Then
            Dim fileName As String = DBPath & key & ファイル末尾
            If File.Exists(fileName) AndAlso ファイル読込(fileName) Then
                txt読込稼働率番号.Text = key
                chk読込表使用.Checked = True
            End If
        End If

        表再作成()
        G_稼働率データ変更.P_Changed = False
    End Sub

    ''' <summary>
    ''' 計算年 of frm計画概要, limited to 1..100, or 30 when it is not a number.
    ''' </summary>
    Private Function 計算年取得() As Integer
        Dim n As Integer = 計算年初期値
        If G_frm計画概要 IsNot Nothing Then
            If Not Integer.TryParse(G_frm計画概要.txtEx計算年.Text, n) Then n = 計算年初期値
        End If
        If n < 1 Then n = 1
        If 計算年上限 < n Then n = 計算年上限
        Return n
    End Function

    ''' <summary>
    ''' One 自動 item of an 営業 grid. dr is a detached row of the plan table with the item's values, or
    ''' Nothing when they could not be read.
    ''' </summary>
    Private Structure 項目
        Public 区分 As String
        Public 名称 As String
        Public dr As DataRow
    End Structure

    ''' <summary>
    ''' The 自動 items with a name, in grid order; a name repeated within one 区分 is listed once.
    ''' </summary>
    Private Function 項目取得() As List(Of 項目)
        Dim lst As New List(Of 項目)
        For Each 区分 As String In m_区分
            Dim sht As clsShtData = Nothing
            Dim d2s As BindDb2Spd = Nothing
            Dim tbl As DataTable = Nothing
            Select Case 区分
                Case "営業収入"
                    If G_frm営業収入 Is Nothing Then Continue For
                    sht = G_frm営業収入.Sht営業収入 : d2s = G_frm営業収入.D2S営業収入 : tbl = G_物件データ.tbl営業収入
                Case "営業支出"
                    If G_frm営業支出 Is Nothing Then Continue For
                    sht = G_frm営業支出.Sht営業支出 : d2s = G_frm営業支出.D2S営業支出 : tbl = G_物件データ.tbl営業支出
                Case Else
                    If G_frm租税公課 Is Nothing Then Continue For
                    sht = G_frm租税公課.Sht租税公課 : d2s = G_frm租税公課.D2S租税公課 : tbl = G_物件データ.tbl租税公課
            End Select

            Dim idx As Dictionary(Of String, Integer) = sht.P_列名2IDX
            Dim 名称s As New List(Of String)
            With sht.P_SheetView
                For row As Integer = 0 To .RowCount - 1
                    If .GetText(row, idx("処理区分")) <> "自動" Then Continue For
                    Dim 名称 As String = .GetText(row, idx("項目名"))
                    If 名称 Is Nothing OrElse 名称 = "" OrElse 名称s.Contains(名称) Then Continue For
                    名称s.Add(名称)

                    Dim item As New 項目
                    item.区分 = 区分
                    item.名称 = 名称
                    Try
                        item.dr = tbl.NewRow
                        d2s.ShtRow2DbRow(sht.P_SheetView, row, item.dr, New String() {"物件番号", "行番号"})
                    Catch ex As Exception
                        item.dr = Nothing
                    End Try
                    lst.Add(item)
                Next
            End With
        Next
        Return lst
    End Function

    ''' <summary>
    ''' Sets the column count to 年数 year columns after 表示 and formats them.
    ''' </summary>
    Private Sub 年列設定(ByVal 年数 As Integer)
        Dim 表示列 As Integer = Sht列名2IDX("表示")
        With FpSpd稼働率等_Sheet1
            .ColumnCount = 表示列 + 1 + 年数
            For y As Integer = 1 To 年数
                With .Columns(表示列 + y)
                    .Label = y & "年"
                    .Width = 60
                    .CellType = cellTypeDbl
                    .HorizontalAlignment = FarPoint.Win.CellHorizontalAlignment.Right
                    .Locked = False
                End With
            Next
        End With
    End Sub

    ''' <summary>
    ''' Rebuilds the rows from the current items and the year columns from 計算年. Values already in
    ''' the table are kept for the same 区分, 項目名 and kind; new rows get the series that the item's own
    ''' parameters give (cls稼働率). Without a loaded plan there are no items, and the table is left as
    ''' it is, so a file can still be looked at.
    ''' </summary>
    Public Sub 表再作成()
        Dim 表示列 As Integer = Sht列名2IDX("表示")
        Dim 年数 As Integer = 計算年取得()
        Dim 旧値 As New Dictionary(Of String, Object())

        If G_物件データ.P_物件読込完了 = False Then Exit Sub

        Try
            With FpSpd稼働率等_Sheet1
                For r As Integer = 0 To .RowCount - 1
                    Dim key As String = 行キー(.GetText(r, 列_区分), .GetText(r, 列_項目名), .GetText(r, 列_種別))
                    If 旧値.ContainsKey(key) Then Continue For
                    Dim vals(Math.Max(.ColumnCount - 1 - 表示列, 0)) As Object
                    vals(0) = 表示取得(r)
                    For y As Integer = 1 To vals.GetUpperBound(0)
                        vals(y) = .GetValue(r, 表示列 + y)
                    Next
                    旧値.Add(key, vals)
                Next

                Dim items As List(Of 項目) = 項目取得()
                .RowCount = items.Count * 2
                年列設定(年数)
                .ClearRange(0, 0, .RowCount, .ColumnCount, True)

                For i As Integer = 0 To items.Count - 1
                    Dim 既定 As cls稼働率 = 既定値取得(items(i), 年数)
                    For k As Integer = 0 To 1
                        Dim r As Integer = i * 2 + k
                        Dim 種別 As String = If(k = 0, 種別_上昇率, 種別_稼働率)
                        .Cells(r, 列_区分).Text = items(i).区分
                        .Cells(r, 列_項目名).Text = items(i).名称
                        .Cells(r, 列_種別).Text = 種別
                        Dim vals As Object() = Nothing
                        旧値.TryGetValue(行キー(items(i).区分, items(i).名称, 種別), vals)
                        .SetValue(r, 表示列, vals IsNot Nothing AndAlso CBool(vals(0)))
                        For y As Integer = 1 To 年数
                            If vals IsNot Nothing AndAlso y <= vals.GetUpperBound(0) Then
                                .SetValue(r, 表示列 + y, vals(y))
                            ElseIf 既定 IsNot Nothing Then
                                Dim lst As List(Of Double) = If(k = 0, 既定.m_lst上昇率, 既定.m_lst稼働率)
                                If y < lst.Count Then .SetValue(r, 表示列 + y, Math.Round(lst(y), 3))
                            End If
                        Next
                    Next
                Next
            End With
        Catch ex As Exception
            Trace.WriteLine("稼働率等 : 表再作成 " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Whether the 表示 cell of a row is checked.
    ''' </summary>
    Private Function 表示取得(ByVal prmRow As Integer) As Boolean
        Try
            Dim v As Object = FpSpd稼働率等_Sheet1.GetValue(prmRow, Sht列名2IDX("表示"))
            If v Is Nothing OrElse IsDBNull(v) Then Return False
            If TypeOf v Is String Then Return CStr(v) = "True" OrElse CStr(v) = "1"
            Return CBool(v)
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The row the result shows in its 稼働率 row: the first row checked 表示, else the first 稼働率 row,
    ''' else -1.
    ''' </summary>
    Public Function 表示行取得() As Integer
        Try
            With FpSpd稼働率等_Sheet1
                For r As Integer = 0 To .RowCount - 1
                    If 表示取得(r) Then Return r
                Next
                For r As Integer = 0 To .RowCount - 1
                    If .GetText(r, 列_種別) = 種別_稼働率 Then Return r
                Next
            End With
        Catch ex As Exception
            Trace.WriteLine("稼働率等 : 表示行取得 " & ex.Message)
        End Try
        Return -1
    End Function

    Private Function 行キー(ByVal prm区分 As String, ByVal prm名称 As String, ByVal prm種別 As String) As String
        Return prm区分 & ControlChars.Tab & prm名称 & ControlChars.Tab & prm種別
    End Function

    ''' <summary>
    ''' The series of one item from its own parameters, for 年数 years, or Nothing. cls稼働率 reads the
    ''' year count from G_検査済データ, so it is set for the call and restored.
    ''' </summary>
    Private Function 既定値取得(ByVal prm項目 As 項目, ByVal prm年数 As Integer) As cls稼働率
        If prm項目.dr Is Nothing Then Return Nothing
        Dim sv As Integer = G_検査済データ.P_計算年数
        Try
            G_検査済データ.P_計算年数 = prm年数
            Dim c As New cls稼働率
            c.稼働率Dr2Cls(prm項目.区分, prm項目.dr)
            Return c
        Catch ex As Exception
            Return Nothing
        Finally
            G_検査済データ.P_計算年数 = sv
        End Try
    End Function

    ''' <summary>
    ''' Where the table holds the series of one item. Both flags are False when the table is not used
    ''' or the item is not listed. It never throws, since it is called for every 自動 row.
    ''' </summary>
    Public Function 稼働率行取得(ByVal 区分 As String, ByVal 名称 As String) As strct稼働率
        Dim v As New strct稼働率
        v.bln上昇率表データを使う = False
        v.bln稼働率表データを使う = False
        v.上昇率表RowIdx = -1
        v.稼働率表RowIdx = -1
        Try
            If Not chk読込表使用.Checked Then Return v
            With FpSpd稼働率等_Sheet1
                For r As Integer = 0 To .RowCount - 1
                    If .GetText(r, 列_区分) <> 区分 OrElse .GetText(r, 列_項目名) <> 名称 Then Continue For
                    Select Case .GetText(r, 列_種別)
                        Case 種別_上昇率
                            If v.上昇率表RowIdx < 0 Then v.上昇率表RowIdx = r
                        Case 種別_稼働率
                            If v.稼働率表RowIdx < 0 Then v.稼働率表RowIdx = r
                    End Select
                Next
            End With
            v.bln上昇率表データを使う = (0 <= v.上昇率表RowIdx)
            v.bln稼働率表データを使う = (0 <= v.稼働率表RowIdx)
        Catch ex As Exception
            Trace.WriteLine("稼働率等 : 稼働率行取得 " & ex.Message)
        End Try
        Return v
    End Function

    ''' <summary>
    ''' Fits the table to the current items first. When the table is used, it then checks every year up to
    ''' P_計算年数: a number, not negative, and at most 100 for occupancy. Failing rows get an aqua row
    ''' header. The result is kept in G_稼働率データ検査完了.
    ''' </summary>
    Public Function データ検査() As Boolean
        Dim ok As Boolean = True
        m_SBMsg.Reset(100)

        Try
            ' Rebuilt in any case, since the result's 稼働率 row reads the table too.
            表再作成()
            If chk読込表使用.Checked Then
                Dim 表示列 As Integer = Sht列名2IDX("表示")
                With FpSpd稼働率等_Sheet1
                    Spread共通.RowHeaderColorClearEx(FpSpd稼働率等_Sheet1, .RowCount - 1)
                    If .ColumnCount - 1 - 表示列 < G_検査済データ.P_計算年数 Then
                        m_SBMsg.ConcFormat("稼働率表　年数が計算年数 {0} 年より少なくなっています。", G_検査済データ.P_計算年数)
                        ok = False
                    Else
                        For r As Integer = 0 To .RowCount - 1
                            Dim 稼働率 As Boolean = (.GetText(r, 列_種別) = 種別_稼働率)
                            For y As Integer = 1 To G_検査済データ.P_計算年数
                                Dim s As String = .GetText(r, 表示列 + y)
                                Dim d As Double
                                If s Is Nothing OrElse s = "" OrElse Not Double.TryParse(s.Replace(",", ""), d) _
                                        OrElse d < 0 OrElse (稼働率 AndAlso 100 < d) Then
                                    m_SBMsg.ConcFormat("稼働率表　{0} {1} {2}の {3} 年目のデータに誤りがあります。",
                                                       .GetText(r, 列_区分), .GetText(r, 列_項目名), .GetText(r, 列_種別), y)
                                    .RowHeader.Rows(r).BackColor = Color.Aqua
                                    ok = False
                                    Exit For
                                End If
                            Next
                        Next
                    End If
                End With
            End If
        Catch ex As Exception
            Trace.WriteLine("稼働率等 : データ検査 " & ex.Message)
            m_SBMsg.ConcFormat("システムエラー　稼働率等 : データ検査 : {0}", ex.Message)
            ok = False
        End Try

        G_稼働率データ検査完了 = ok
        Return ok
    End Function

    ''' <summary>
    ''' Reads a table file into the work spread and copies its cells, so the sheet objects that other
    ''' classes hold stay the same.
    ''' </summary>
    Private Function ファイル読込(ByVal prmFileName As String) As Boolean
        Try
            If FpSpdWork.OpenExcel(prmFileName, FarPoint.Excel.ExcelOpenFlags.NoFlagsSet) = False Then
                Return False
            End If
            Dim src As SheetView = FpSpdWork.Sheets(0)
            Dim 表示列 As Integer = Sht列名2IDX("表示")
            With FpSpd稼働率等_Sheet1
                .RowCount = src.RowCount
                年列設定(Math.Max(src.ColumnCount - 1 - 表示列, 0))
                .ClearRange(0, 0, .RowCount, .ColumnCount, True)
                For r As Integer = 0 To src.RowCount - 1
                    For c As Integer = 0 To src.ColumnCount - 1
                        If c < 表示列 Then
                            .Cells(r, c).Text = src.GetText(r, c)
                        ElseIf c = 表示列 Then
                            Dim s表示 As String = src.GetText(r, c)
                            .SetValue(r, c, s表示 = "True" OrElse s表示 = "1")
                        Else
                            Dim d As Double
                            Dim s As String = src.GetText(r, c)
                            If s IsNot Nothing AndAlso Double.TryParse(s.Replace(",", ""), d) Then .SetValue(r, c, d)
                        End If
                    Next
                Next
            End With
            Return True
        Catch ex As Exception
            Trace.WriteLine("稼働率等 : ファイル読込 " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' "物件名.計画番号.番号" of a table file path.
    ''' </summary>
    Private Function ファイルキー(ByVal prmFileName As String) As String
        Dim fn As String = Path.GetFileName(prmFileName)
        If fn.EndsWith(ファイル末尾) Then fn = fn.Substring(0, fn.Length - ファイル末尾.Length)
        Return fn
    End Function

    Private Sub btn読込_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn読込.Click
        With G_frm稼働率表一覧表示
            .btn読込.Text = "読込"
            .P_稼働率列クリア = False
            .Called("稼働率表の読込", "読込")
            If .DialogResult <> DialogResult.Yes Then Exit Sub
            If ファイル読込(.P_FileName) Then
                txt読込稼働率番号.Text = ファイルキー(.P_FileName)
                表再作成()
                StatusMessage(String.Format("稼働率表 {0} を読み込みました。", txt読込稼働率番号.Text), MessageBoxIcon.Information)
            Else
                MyMessageBox(Me, "稼働率表を読み込めませんでした。", "稼働率表の読込", MessageBoxButtons.OK, MessageBoxIcon.Error, True)
            End If
        End With
    End Sub

    Private Sub btn保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn保存.Click
        If G_物件データ.P_物件読込完了 = False Then
            MyMessageBox(Me, "稼働率表は計画ごとに保存します。最初に計画データを読み込んでください。", "稼働率表の保存", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, True)
            Exit Sub
        End If
        With G_frm稼働率表一覧表示
            .btn読込.Text = "保存"
            .P_稼働率列クリア = False
            .txt物件名番号.Text = String.Format("{0}.{1}", Trim(G_物件データ.P_物件名), G_物件データ.P_計画番号)
            Dim parts As String() = Split(txt読込稼働率番号.Text, ".")
            .txtEx稼働率番号.Text = If(parts.Length >= 3, parts(parts.Length - 1), "1")
            .Called("稼働率表の保存", "保存")
            If .DialogResult <> DialogResult.Yes Then Exit Sub
            Try
                If FpSpd稼働率等.SaveExcel(.P_FileName, FarPoint.Excel.ExcelSaveFlags.NoFlagsSet) = False Then
                    Throw New IOException(.P_FileName)
                End If
                txt読込稼働率番号.Text = ファイルキー(.P_FileName)
                If chk読込表使用.Checked Then txt指定稼働率名.Text = txt読込稼働率番号.Text
                G_稼働率データ変更.P_Changed = False
                StatusMessage(String.Format("稼働率表 {0} を保存しました。", txt読込稼働率番号.Text), MessageBoxIcon.Information)
            Catch ex As Exception
                Trace.WriteLine("稼働率等 : 保存 " & ex.Message)
                MyMessageBox(Me, "稼働率表を保存できませんでした。", "稼働率表の保存", MessageBoxButtons.OK, MessageBoxIcon.Error, True)
            End Try
        End With
    End Sub

    ''' <summary>
    ''' frm稼働率表一覧表示 deletes the file and clears this window's keys and sheet itself when the
    ''' deleted file is the loaded one.
    ''' </summary>
    Private Sub btn削除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn削除.Click
        With G_frm稼働率表一覧表示
            .btn読込.Text = "削除"
            .P_稼働率列クリア = False
            .Called("稼働率表の削除", "削除")
            If .P_稼働率列クリア AndAlso txt読込稼働率番号.Text = "" Then
                表再作成()
            End If
        End With
    End Sub

    Private Sub btn表作成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn表作成.Click
        表再作成()
    End Sub

    ''' <summary>
    ''' The registered key follows the check box: the loaded file when used, nothing otherwise.
    ''' </summary>
    Private Sub chk読込表使用_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk読込表使用.CheckedChanged
        txt指定稼働率名.Text = P_使用稼働率ファイル名
        G_稼働率データ検査完了 = False
    End Sub

    ''' <summary>
    ''' The items or 計算年 may have changed while the window was hidden.
    ''' </summary>
    Private Sub frm稼働率等_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then 表再作成()
    End Sub

    Private Sub frm稼働率等_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True
    End Sub

    Private Sub btn終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn終了.Click
        ' Hides instead of closing, so the same instance and its table are reused.
        Me.Hide()
    End Sub
End Class
