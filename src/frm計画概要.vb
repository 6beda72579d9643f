Option Compare Text

Imports FarPoint.Win.Spread

''' <summary>
''' Plan overview: the base row of the plan (tbl物件基本情報) and its building-condition rows (tbl計画概要).
''' Its データ検査 runs first in clsデータ検査 and sets the plan-level values of G_検査済データ. Rates are shown
''' and stored in percent and handed to the calculation as fractions.
''' </summary>
Public Class frm計画概要

    Private Const 計算年初期値 As Integer = 30
    Private Const 計算年上限 As Integer = 100
    Private Const 地区最大数 As Integer = 5

    ''' <summary>
    ''' Text boxes, combos, check boxes and the 法人 option bound to base-row columns.
    ''' </summary>
    Private m_D2C As New BindDb2Ctrl
    ''' <summary>
    ''' Controls that BindDb2Ctrl does not carry, hooked for change tracking only.
    ''' </summary>
    Private m_SCL As New SimpleCtrlList

    Private m_CMS計画概要2 As clsContextMenuStrip
    Public Sht計画概要2 As clsShtDataDB
    Public Sht列名2IDX As Dictionary(Of String, Integer)
    Public D2S計画概要 As New BindDb2Spd

    Private m_SBMsg As New clsStringBuilder

    Private m_cellType率 As New FarPoint.Win.Spread.CellType.NumberCellType

    ''' <summary>
    ''' False while the constructor runs, so the defaults set there are not copied to frmMain.
    ''' </summary>
    Private m_blnInit As Boolean = False

    ''' <summary>
    ''' FpSpd計画概要1: label, base-row column and cell type of each row.
    ''' </summary>
    Private ReadOnly m_概要1 As Object(,) = New Object(,) {
        {"計画名称", "計画名称", DT.Str},
        {"建築住所1", "建築住所1", DT.Str},
        {"建築住所2", "建築住所2", DT.Str},
        {"建築主体", "建築主体", DT.Str},
        {"敷地面積（㎡）", "敷地面積", DT.Dbl},
        {"建蔽率（％）", "建蔽率", DT.Dbl},
        {"容積率（％）", "容積率", DT.Dbl},
        {"建築面積（㎡）", "建築面積", DT.Dbl},
        {"延床面積（㎡）", "延床面積", DT.Dbl},
        {"専有面積（㎡）", "専有面積", DT.Dbl},
        {"建築工事費単価（千円）", "建築工事費単価", DT.Com},
        {"地上階数", "地上階数", DT.Int},
        {"地下階数", "地下階数", DT.Int},
        {"駐車台数", "駐車台数", DT.Int}}

    ''' <summary>
    ''' FpSpd係数: label and base-row column of each rate row, in percent. clsWord appends "%" to labels
    ''' containing 率 or 利息.
    ''' </summary>
    Private ReadOnly m_係数 As String(,) = New String(,) {
        {"短期預金利息", "短期預金利息"},
        {"短期借入利息", "短期借入利息"},
        {"消費税率", "消費税率"},
        {"みなし仕入率", "みなし仕入率"},
        {"法人税率", "法人税率"},
        {"法人住民税率", "法人住民税率"},
        {"還付消費税等", "還付消費税等"}}
    Private Const 係数_短期預金利息 As Integer = 0
    Private Const 係数_短期借入利息 As Integer = 1
    Private Const 係数_消費税率 As Integer = 2
    Private Const 係数_みなし仕入率 As Integer = 3
    Private Const 係数_法人税率 As Integer = 4
    Private Const 係数_法人住民税率 As Integer = 5

    ''' <summary>
    ''' FpSpd表題: row 0 is the report title, row 1 the graph title; columns 1 to 5 hold these suffixes.
    ''' </summary>
    Private ReadOnly m_表題区分 As String() = New String() {"帳票", "グラフ"}
    Private ReadOnly m_表題列 As String() = New String() {"表題", "フォント", "フォントサイズ", "太", "斜"}

    Private ReadOnly m_建築構造 As String() = New String() {"木造", "軽量鉄骨造", "鉄骨造", "鉄筋コンクリート造", "鉄骨鉄筋コンクリート造"}
    Private ReadOnly m_用途地域 As String() = New String() {
        "第一種低層住居専用地域", "第二種低層住居専用地域", "第一種中高層住居専用地域", "第二種中高層住居専用地域",
        "第一種住居地域", "第二種住居地域", "準住居地域", "田園住居地域", "近隣商業地域", "商業地域",
        "準工業地域", "工業地域", "工業専用地域", "指定なし"}
    Private ReadOnly m_防火区分 As String() = New String() {"防火地域", "準防火地域", "法22条区域", "指定なし"}
    Private ReadOnly m_地区 As String() = New String() {
        "高度地区", "高度利用地区", "特定街区", "特別用途地区", "風致地区", "景観地区", "駐車場整備地区", "地区計画区域"}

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

    Public Sub New()

        InitializeComponent()

        初期化()

    End Sub

    ''' <summary>
    ''' Runs inside frmMain_Load before frm不定期収支 exists, so handlers that reach that form check
    ''' for Nothing.
    ''' </summary>
    Public Sub 初期化()
        cmb建築構造.Items.AddRange(m_建築構造)
        cmb地域指定.Items.AddRange(m_用途地域)
        cmb防火区分.Items.AddRange(m_防火区分)
        lst地区.Items.AddRange(m_地区)

        m_cellType率.DecimalPlaces = 3
        m_cellType率.FixedPoint = False

        With m_D2C
            .Bind(txtEx計算年, "計算年", DT.Int)
            .Bind(cmb建築構造, "建築構造", DT.Str)
            .Bind(cmb地域指定, "用途地域", DT.Str)
            .Bind(cmb防火区分, "防火区分", DT.Str)
            .Bind(txt不定期_営業収入, "不定期営業収入名称", DT.Str)
            .Bind(txt不定期_営業支出, "不定期営業支出名称", DT.Str)
            .Bind(txt不定期_営業外収入, "不定期営業外収入名称", DT.Str)
            .Bind(txt不定期_営業外支出, "不定期営業外支出名称", DT.Str)
            .Bind(txtその他課税所得, "その他課税所得名称", DT.Str)
            .Bind(txt手元資金, "手元資金名称", DT.Str)
            .Bind(txt長期借入金, "長期借入金名称", DT.Str)
            .Bind(txt敷金保証金, "敷金名称", DT.Str)
            .Bind(opt法人, "施主区分", DT.Bol)
            .Bind(chk消費税計算, "消費税計算", DT.Bol)
            .Bind(chk消費税税込入力, "消費税税込入力", DT.Bol)
            .Bind(chk事業税計算, "事業税計算", DT.Bol)
            .Bind(chk経常利益累計, "当期利益累計", DT.Bol)
            .Bind(chk剰余金累計, "留保金累計", DT.Bol)
            .Bind(chk稼働率表示, "稼働率表示", DT.Bol)
            .Bind(chk法人税率設定値使用, "事業収支計算保存", DT.Bol)
            .Bind(chk敷金営業収入稼働率連動, "敷金営業収入稼働率連動", DT.Bol)
            .Bind(chk営業収入個別表示, "不定期営業収入個別表示", DT.Bol)
            .Bind(chk営業支出個別表示, "不定期営業支出個別表示", DT.Bol)
            .Bind(chk営業外収入個別表示, "不定期営業外収入個別表示", DT.Bol)
            .Bind(chk営業外支出個別表示, "不定期営業外支出個別表示", DT.Bol)
            .Bind(chkその他課税所得個別表示, "その他課税所得個別表示", DT.Bol)
            .Bind(chk手元資金個別表示, "手元資金個別表示", DT.Bol)
            .Bind(chk敷金個別表示, "敷金個別表示", DT.Bol)
            .Bind(chk長期借入金個別表示, "長期借入金個別表示", DT.Bol)
        End With
        m_SCL.AddRange(New Control() {opt個人, rb原則課税, rb簡易課税, lst地区})

        '建築概要
        With FpSpd計画概要1.Sheets(0)
            .RowCount = m_概要1.GetLength(0)
            .ColumnCount = 2
            .Columns(0).Label = "項目"
            .Columns(0).Width = 200
            .Columns(0).CellType = cellTypeStr
            .Columns(0).Locked = True
            .Columns(1).Label = "値"
            .Columns(1).Width = 280
            For r As Integer = 0 To m_概要1.GetLength(0) - 1
                .Cells(r, 0).Text = m_概要1(r, 0)
                .Cells(r, 1).CellType = 型2CellType(m_概要1(r, 2))
                AlignEx(.Cells(r, 1), m_概要1(r, 2))
            Next
            .Protect = True
        End With

        '建築条件
        Sht計画概要2 = New clsShtDataDB(FpSpd計画概要2, 0, True, False, 20)
        With Sht計画概要2
            .SetBindDB(D2S計画概要)
            .AddHead("項目名", "項目名", 130, DT.Str, False)
            .AddHead("値", "値", 80, DT.Dbl, False)
            .AddHead("単位", "単位", 60, DT.Str, False)
            .AddHead("メモ1", "メモ1", 90, DT.Str, False)
            .AddHead("メモ2", "メモ2", 90, DT.Str, False)
            .AddHead("印刷", "印刷", 40, DT.Bol, False)
            .AddHead("物件番号", "物件番号", 70, DT.Int, False)
            .AddHead("行番号", "行番号", 70, DT.Int, False)
            Sht列名2IDX = .画面設定(Nothing, New String() {"物件番号", "行番号"}, False, 0, 0)
            .入力検査設定(EP計画概要)
            .Frozen設定(0, 1)
        End With
        m_CMS計画概要2 = New clsContextMenuStrip(FpSpd計画概要2, 0)
        m_CMS計画概要2.SetEvent(G_計画概要データ変更)
        m_CMS計画概要2.P_Init = False

        '税率等
        With FpSpd係数.Sheets(0)
            .RowCount = m_係数.GetLength(0)
            .ColumnCount = 2
            .Columns(0).Label = "項目"
            .Columns(0).Width = 170
            .Columns(0).CellType = cellTypeStr
            .Columns(0).Locked = True
            .Columns(1).Label = "値"
            .Columns(1).Width = 100
            .Columns(1).CellType = m_cellType率
            .Columns(1).HorizontalAlignment = FarPoint.Win.CellHorizontalAlignment.Right
            For r As Integer = 0 To m_係数.GetLength(0) - 1
                .Cells(r, 0).Text = m_係数(r, 0)
            Next
            .Protect = True
        End With

        '参考値
        With FpSpdパラメータ.Sheets(0)
            .RowCount = 8
            .ColumnCount = 2
            .Columns(0).Label = "項目"
            .Columns(0).Width = 170
            .Columns(0).CellType = cellTypeStr
            .Columns(1).Label = "値"
            .Columns(1).Width = 100
            .Columns(1).CellType = m_cellType率
            .Columns(1).HorizontalAlignment = FarPoint.Win.CellHorizontalAlignment.Right
            .Columns(0).Locked = True
            .Columns(1).Locked = True
            .Protect = True
        End With

        '表題
        With FpSpd表題.Sheets(0)
            .RowCount = m_表題区分.Length
            .ColumnCount = 6
            .Columns(0).Label = "区分"
            .Columns(0).Width = 70
            .Columns(0).CellType = cellTypeStr
            .Columns(0).Locked = True
            .Columns(1).Label = "表題"
            .Columns(1).Width = 300
            .Columns(1).CellType = cellTypeStr
            .Columns(2).Label = "フォント"
            .Columns(2).Width = 150
            .Columns(2).CellType = cellTypeStr
            .Columns(3).Label = "サイズ"
            .Columns(3).Width = 60
            .Columns(3).CellType = cellTypeInt
            .Columns(3).HorizontalAlignment = FarPoint.Win.CellHorizontalAlignment.Right
            .Columns(4).Label = "太字"
            .Columns(4).Width = 50
            .Columns(4).CellType = cellTypeBol
            .Columns(5).Label = "斜体"
            .Columns(5).Width = 50
            .Columns(5).CellType = cellTypeBol
            For r As Integer = 0 To m_表題区分.Length - 1
                .Cells(r, 0).Text = m_表題区分(r)
            Next
            .Protect = True
        End With

        ' frmMain hooks the spreads; the controls are hooked here.
        G_計画概要データ変更.SetChangedHandler(m_D2C)
        G_計画概要データ変更.SetChangedHandler(m_SCL)

        表示クリア()
        m_blnInit = True
    End Sub

    Private Function 型2CellType(ByVal prmType As Integer) As FarPoint.Win.Spread.CellType.ICellType
        Select Case prmType
            Case DT.Dbl : Return cellTypeDbl
            Case DT.Int : Return cellTypeInt
            Case DT.Com : Return cellTypeCom
            Case Else : Return cellTypeStr
        End Select
    End Function

    ''' <summary>
    ''' Blank plan: empty texts and cells, no district, 個人 and 原則課税, 計算年 30, and the rates of the
    ''' system parameters.
    ''' </summary>
    Public Sub 表示クリア()
        m_D2C.テキストクリア()
        cmb建築構造.Text = ""
        cmb地域指定.Text = ""
        cmb防火区分.Text = ""
        lst地区.ClearSelected()
        opt個人.Checked = True
        rb原則課税.Checked = True
        txtEx計算年.Text = CStr(計算年初期値)

        With FpSpd計画概要1.Sheets(0)
            .ClearRange(0, 1, .RowCount, 1, True)
        End With
        Sht計画概要2.クリア()
        With FpSpd表題.Sheets(0)
            .ClearRange(0, 1, .RowCount, .ColumnCount - 1, True)
        End With
        With FpSpd係数.Sheets(0)
            Spread共通.RowHeaderColorClearEx(FpSpd係数.Sheets(0), .RowCount - 1)
            For r As Integer = 0 To m_係数.GetLength(0) - 1
                .SetValue(r, 1, 係数初期値(r))
            Next
        End With
    End Sub

    ''' <summary>
    ''' The system parameter of a rate row; Nothing (a blank cell) for 還付消費税等 or when the system data
    ''' is not loaded. tbl基本計算値 holds the rates in percent, as this sheet does.
    ''' </summary>
    Private Function 係数初期値(ByVal prmRow As Integer) As Object
        Dim v As Double
        Try
            With G_システムデータ
                Select Case prmRow
                    Case 係数_短期預金利息 : v = .P_短期預金利息
                    Case 係数_短期借入利息 : v = .P_短期支払利息
                    Case 係数_消費税率 : v = .P_消費税率
                    Case 係数_みなし仕入率 : v = .P_みなし仕入率
                    Case 係数_法人税率 : v = .P_法人税率
                    Case 係数_法人住民税率 : v = .P_法人住民税
                    Case Else : Return Nothing
                End Select
            End With
            Return v
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Fills every control from G_物件データ.P_dr物件基本情報 and the grid from tbl計画概要. It also hands
    ''' 不定期収支設定年 to G_物件データ.P_不定期収支計算年, which frm不定期収支.データ設定 reads afterwards.
    ''' </summary>
    Public Sub データ設定()
        m_CMS計画概要2.P_Init = False

        If G_物件データ.P_物件読込完了 = False Then Exit Sub
        Dim dr As DataRow = G_物件データ.P_dr物件基本情報
        If dr Is Nothing Then Exit Sub

        m_D2C.DB2CTRL(dr)
        opt個人.Checked = Not opt法人.Checked
        If DB2Str(dr("消費税区分")) = "簡易課税" Then
            rb簡易課税.Checked = True
        Else
            rb原則課税.Checked = True
        End If

        lst地区.ClearSelected()
        For i As Integer = 1 To 地区最大数
            Dim s As String = DB2Str(dr("地区" & i))
            If s = "" Then Continue For
            Dim idx As Integer = lst地区.Items.IndexOf(s)
            If idx < 0 Then idx = lst地区.Items.Add(s)
            lst地区.SetSelected(idx, True)
        Next

        With FpSpd計画概要1.Sheets(0)
            For r As Integer = 0 To m_概要1.GetLength(0) - 1
                セル設定(FpSpd計画概要1.Sheets(0), r, 1, dr(m_概要1(r, 1)))
            Next
        End With

        With FpSpd係数.Sheets(0)
            For r As Integer = 0 To m_係数.GetLength(0) - 1
                If IsDBNull(dr(m_係数(r, 1))) Then
                    .SetValue(r, 1, 係数初期値(r))
                Else
                    .SetValue(r, 1, DB2Dbl(dr(m_係数(r, 1))))
                End If
            Next
        End With

        With FpSpd表題.Sheets(0)
            For r As Integer = 0 To m_表題区分.Length - 1
                For c As Integer = 0 To m_表題列.Length - 1
                    セル設定(FpSpd表題.Sheets(0), r, c + 1, dr(m_表題区分(r) & m_表題列(c)))
                Next
            Next
        End With

        行番号順表示(Sht計画概要2, D2S計画概要, G_物件データ.tbl計画概要, "物件番号=" & G_物件データ.P_物件番号)

        G_物件データ.P_不定期収支計算年 = DB2Int(dr("不定期収支設定年"))

        m_CMS計画概要2.P_Init = True
    End Sub

    ''' <summary>
    ''' Writes a DB value into a cell: Boolean as a check, DBNull as an empty cell, other values as
    ''' they are.
    ''' </summary>
    Private Sub セル設定(ByVal prmSheet As SheetView, ByVal prmRow As Integer, ByVal prmCol As Integer, ByVal prmValue As Object)
        If IsDBNull(prmValue) OrElse prmValue Is Nothing Then
            prmSheet.SetValue(prmRow, prmCol, Nothing)
        ElseIf TypeOf prmValue Is String Then
            prmSheet.Cells(prmRow, prmCol).Text = CStr(prmValue)
        Else
            prmSheet.SetValue(prmRow, prmCol, prmValue)
        End If
    End Sub

    ''' <summary>
    ''' Reads a cell as a value for a column of the given type: DBNull for an empty or unreadable
    ''' cell, False for an unchecked Boolean cell.
    ''' </summary>
    Private Function セル値(ByVal prmSheet As SheetView, ByVal prmRow As Integer, ByVal prmCol As Integer, ByVal prmType As Type) As Object
        Dim s As String = prmSheet.GetText(prmRow, prmCol)
        If prmType Is GetType(Boolean) Then
            Dim v As Object = prmSheet.GetValue(prmRow, prmCol)
            Try
                Return v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso CBool(v)
            Catch ex As Exception
                Return s = "True"
            End Try
        End If
        Return セル値文字(s, prmType)
    End Function

    ''' <summary>
    ''' Reads a text as a value for a column of the given type: DBNull for an empty or unreadable text.
    ''' </summary>
    Private Function セル値文字(ByVal s As String, ByVal prmType As Type) As Object
        If s Is Nothing OrElse s = "" Then Return DBNull.Value
        If prmType Is GetType(String) Then Return s
        Dim d As Double
        If Not Double.TryParse(s.Replace(",", ""), d) Then Return DBNull.Value
        Try
            If prmType Is GetType(Double) OrElse prmType Is GetType(Single) OrElse prmType Is GetType(Decimal) Then
                Return Convert.ChangeType(d, prmType)
            End If
            Return Convert.ChangeType(Math.Round(d), prmType)
        Catch ex As Exception
            Return DBNull.Value
        End Try
    End Function

    ''' <summary>
    ''' Appends a new tbl物件基本情報 row and the tbl計画概要 rows under the new number, and points
    ''' G_物件データ.P_dr物件基本情報 at the new row: the old one is removed once the save succeeds. Columns no
    ''' control carries keep the values of the current row. An exception is rethrown so the caller rolls
    ''' the save back.
    ''' </summary>
    Public Function データ保存(ByVal 物件番号 As Integer, ByVal 物件名 As String, ByVal 計画番号 As Integer) As Boolean
        Dim tbl As DataTable = G_物件データ.tbl物件基本情報
        Dim drNew As DataRow
        Dim dr旧 As DataRow = G_物件データ.P_dr物件基本情報

        Try
            追加行削除(tbl, 物件番号)
            追加行削除(G_物件データ.tbl計画概要, 物件番号)

            drNew = tbl.NewRow
            Try
                If dr旧 IsNot Nothing AndAlso dr旧.RowState <> DataRowState.Detached AndAlso dr旧.RowState <> DataRowState.Deleted Then
                    For Each col As DataColumn In tbl.Columns
                        If dr旧.Table.Columns.Contains(col.ColumnName) Then drNew(col.ColumnName) = dr旧(col.ColumnName)
                    Next
                End If
            Catch ex As Exception
                Trace.WriteLine("計画概要 : データ保存 旧行 " & ex.Message)
            End Try

            drNew("物件番号") = 物件番号
            drNew("物件名") = 物件名
            drNew("計画番号") = 計画番号
            Dim 区分CD As Integer = G_物件データ.P_物件用途区分CD
            If 区分CD <= 0 AndAlso G_物件データ.P_物件用途区分 <> "" Then
                Try
                    区分CD = GetCd(PF.建物用途区分, G_物件データ.P_物件用途区分)
                Catch ex As Exception
                    区分CD = 0
                End Try
            End If
            If 区分CD > 0 Then drNew("物件区分CD") = 区分CD

            m_D2C.CTRL2DB(drNew)
            drNew("消費税区分") = If(rb簡易課税.Checked, "簡易課税", "原則課税")

            Dim 地区 As New List(Of String)
            For Each i As Integer In lst地区.SelectedIndices
                If 地区.Count < 地区最大数 Then 地区.Add(lst地区.Items(i).ToString)
            Next
            For i As Integer = 1 To 地区最大数
                drNew("地区" & i) = If(i <= 地区.Count, CObj(地区(i - 1)), DBNull.Value)
            Next

            For r As Integer = 0 To m_概要1.GetLength(0) - 1
                Dim col As String = m_概要1(r, 1)
                drNew(col) = セル値(FpSpd計画概要1.Sheets(0), r, 1, tbl.Columns(col).DataType)
            Next
            For r As Integer = 0 To m_係数.GetLength(0) - 1
                drNew(m_係数(r, 1)) = セル値(FpSpd係数.Sheets(0), r, 1, GetType(Double))
            Next
            For r As Integer = 0 To m_表題区分.Length - 1
                For c As Integer = 0 To m_表題列.Length - 1
                    Dim col As String = m_表題区分(r) & m_表題列(c)
                    drNew(col) = セル値(FpSpd表題.Sheets(0), r, c + 1, tbl.Columns(col).DataType)
                Next
            Next

            ' Values kept by the other windows.
            If G_frm不定期収支 IsNot Nothing Then
                drNew("不定期収支設定年") = セル値文字(G_frm不定期収支.txtEx不定期収支最大年.Text, GetType(Short))
            End If
            If G_frm事業費 IsNot Nothing Then
                Dim 項目名列 As String() = New String() {"土地取得費項目名", "建築工事費等項目名", "開業費等項目名", "その他項目名"}
                For r As Integer = 0 To 項目名列.Length - 1
                    drNew(項目名列(r)) = セル値(G_frm事業費.FpSpd項目名.Sheets(0), r, 1, GetType(String))
                Next
            End If
            If G_frm稼働率等 IsNot Nothing Then
                drNew("稼働率ファイル名") = セル値文字(G_frm稼働率等.P_使用稼働率ファイル名, GetType(String))
            End If

            If IsDBNull(drNew("作成日")) Then drNew("作成日") = Now
            drNew("修正日") = Now

            ' Yes/No columns are NOT NULL in the database.
            For Each col As DataColumn In tbl.Columns
                If col.DataType Is GetType(Boolean) AndAlso IsDBNull(drNew(col)) Then drNew(col) = False
            Next

            tbl.Rows.Add(drNew)

            Dim ColsAddKey As Integer() = New Integer() {Sht列名2IDX("物件番号"), Sht列名2IDX("行番号")}
            With Sht計画概要2.P_SheetView
                For row As Integer = 0 To .GetLastNonEmptyRow(NonEmptyItemFlag.Data)
                    If 行データは皆無かEx(Sht計画概要2.P_SheetView, row, 0, Sht列名2IDX("メモ2"), ColsAddKey) = True Then
                        Continue For
                    End If
                    Dim drRow As DataRow = G_物件データ.tbl計画概要.NewRow
                    D2S計画概要.ShtRow2DbRow(Sht計画概要2.P_SheetView, row, drRow, New String() {"物件番号", "行番号"})
                    drRow("物件番号") = 物件番号
                    drRow("行番号") = row
                    If IsDBNull(drRow("印刷")) Then drRow("印刷") = False
                    G_物件データ.tbl計画概要.Rows.Add(drRow)
                Next
            End With

            G_物件データ.P_dr物件基本情報 = drNew
            G_物件データ.P_表示計画名称 = DB2Str(drNew("計画名称"))
            G_物件データ.P_不定期収支計算年 = DB2Int(drNew("不定期収支設定年"))

            Return True
        Catch ex As Exception
            Trace.WriteLine("計画概要 : データ保存 " & ex.Message)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Checks 計算年, the rates and the building-condition rows, and on success sets the plan-level
    ''' values of G_検査済データ: switches, 施主区分, 計算年数, rates as fractions and the loss carry-forward
    ''' periods of the system data. Failing rate or grid rows get an aqua row header.
    ''' </summary>
    Public Function データ検査() As Boolean
        Dim ok As Boolean = True
        Dim int計算年 As Integer
        Dim 率(m_係数.GetLength(0) - 1) As Double

        m_SBMsg.Reset(100)

        Try
            If Not Integer.TryParse(txtEx計算年.Text, int計算年) OrElse int計算年 < 1 OrElse 計算年上限 < int計算年 Then
                m_SBMsg.ConcFormat("計画概要　計算年数は 1 から {0} の整数にしてください。", 計算年上限)
                ok = False
            End If

            With FpSpd係数.Sheets(0)
                Spread共通.RowHeaderColorClearEx(FpSpd係数.Sheets(0), .RowCount - 1)
                For r As Integer = 0 To m_係数.GetLength(0) - 1
                    Dim s As String = .GetText(r, 1)
                    If s Is Nothing OrElse s = "" Then
                        率(r) = 0
                        Continue For
                    End If
                    If Not Double.TryParse(s.Replace(",", ""), 率(r)) OrElse 率(r) < 0 OrElse (r <= 係数_法人住民税率 AndAlso 100 < 率(r)) Then
                        m_SBMsg.ConcFormat("計画概要　税率等「{0}」のデータに誤りがあります。", m_係数(r, 0))
                        .RowHeader.Rows(r).BackColor = Color.Aqua
                        ok = False
                    End If
                Next
            End With

            With Sht計画概要2.P_SheetView
                Dim 項目検査 As New Dictionary(Of String, Boolean) From {{"項目名", True}, {"値", False}}
                Spread共通.RowHeaderColorClearEx(Sht計画概要2.P_SheetView, .RowCount - 1)
                For row As Integer = 0 To .RowCount - 1
                    If 行データは皆無かEx(Sht計画概要2.P_SheetView, row, 0, Sht列名2IDX("メモ2"), Nothing) Then Continue For
                    If Sht計画概要2.入力検査(row, 項目検査) = False Then
                        m_SBMsg.ConcFormat("計画概要　建築条件 {0} 行目のデータに誤りがあります。", row + 1)
                        m_SBMsg.AppendFormat("　{0}", Sht計画概要2.P_ErrorMsg)
                        .RowHeader.Rows(row).BackColor = Color.Aqua
                        ok = False
                    End If
                Next
            End With

            If ok = False Then Return False

            With G_検査済データ
                .P_計算年数 = int計算年
                .P_施主区分 = If(opt法人.Checked, "法人", "個人")
                .P_事業税計算 = chk事業税計算.Checked
                .P_消費税計算 = chk消費税計算.Checked
                .P_消費税_原則課税 = rb原則課税.Checked
                .P_消費税区分 = If(rb原則課税.Checked, "原則課税", "簡易課税")
                .P_消費税率 = 率(係数_消費税率) / 100
                ' Taxable amounts reach the tax calculation with the tax included (消費税処理区分 1 adds it,
                ' 2 means it is included), so the tax is 率 / (1 + 率) of them.
                .P_消費税計算式 = .P_消費税率 / (1 + .P_消費税率)
                .P_みなし仕入率 = 率(係数_みなし仕入率) / 100
                .P_法人税率 = 率(係数_法人税率) / 100
                .P_法人住民税率 = 率(係数_法人住民税率) / 100
                .P_法人税率設定値使用 = chk法人税率設定値使用.Checked
                .P_短期預金利息 = 率(係数_短期預金利息) / 100
                .P_短期借入利息 = 率(係数_短期借入利息) / 100
                .P_経常利益累計計算 = chk経常利益累計.Checked
                .P_剰余金累計計算 = chk剰余金累計.Checked
                .P_稼働率表示 = chk稼働率表示.Checked
                .P_敷金個別表示 = chk敷金個別表示.Checked
                .P_長期借入個別表示 = chk長期借入金個別表示.Checked
                .P_不定期_営業外収入個別表示 = chk営業外収入個別表示.Checked
                .P_不定期_営業外支出個別表示 = chk営業外支出個別表示.Checked
                .P_その他課税所得個別表示 = chkその他課税所得個別表示.Checked
                .P_手元資金個別表示 = chk手元資金個別表示.Checked
                .P_個人繰越欠損期間 = G_システムデータ.P_個人繰越欠損期間
                .P_法人繰越欠損期間 = G_システムデータ.P_法人繰越欠損期間
            End With

            Return True
        Catch ex As Exception
            Trace.WriteLine("計画概要 : データ検査 " & ex.Message)
            m_SBMsg.ConcFormat("システムエラー　計画概要 : データ検査 : {0}", ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Shows the reference values of the system data (tbl基本計算値, rates in percent).
    ''' </summary>
    Public Sub 参考パラメータの設定()
        Try
            With FpSpdパラメータ.Sheets(0)
                Dim 項目 As String() = New String() {"短期預金利息", "短期借入利息", "消費税率", "みなし仕入率", "法人税率", "法人住民税率", "個人繰越欠損期間（年）", "法人繰越欠損期間（年）"}
                Dim 値 As Double() = New Double() {
                    G_システムデータ.P_短期預金利息, G_システムデータ.P_短期支払利息,
                    G_システムデータ.P_消費税率, G_システムデータ.P_みなし仕入率,
                    G_システムデータ.P_法人税率, G_システムデータ.P_法人住民税,
                    G_システムデータ.P_個人繰越欠損期間, G_システムデータ.P_法人繰越欠損期間}
                .RowCount = 項目.Length
                For r As Integer = 0 To 項目.Length - 1
                    .Cells(r, 0).Text = 項目(r)
                    .SetValue(r, 1, 値(r))
                Next
            End With
        Catch ex As Exception
            Trace.WriteLine("計画概要 : 参考パラメータの設定 " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps frmMain's 計算年 box in step. frmMain copies its own box here only on Enter, so this does
    ''' not echo back.
    ''' </summary>
    Private Sub txtEx計算年_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEx計算年.TextChanged
        If m_blnInit = False OrElse G_frmMain Is Nothing Then Exit Sub
        If G_frmMain.txtEx計算年.Text <> txtEx計算年.Text Then
            G_frmMain.txtEx計算年.Text = txtEx計算年.Text
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the per-item display switches onto frm不定期収支, which mirrors its own back here.
    ''' </summary>
    Private Sub chk個別表示_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles chk営業収入個別表示.CheckedChanged, chk営業支出個別表示.CheckedChanged, chk営業外収入個別表示.CheckedChanged,
                    chk営業外支出個別表示.CheckedChanged, chkその他課税所得個別表示.CheckedChanged, chk手元資金個別表示.CheckedChanged
        If G_frm不定期収支 Is Nothing Then Exit Sub
        With G_frm不定期収支
            .chk営業収入個別表示.Checked = chk営業収入個別表示.Checked
            .chk営業支出個別表示.Checked = chk営業支出個別表示.Checked
            .chk営業外収入個別表示.Checked = chk営業外収入個別表示.Checked
            .chk営業外支出個別表示.Checked = chk営業外支出個別表示.Checked
            .chkその他課税所得個別表示.Checked = chkその他課税所得個別表示.Checked
            .chk手元資金個別表示.Checked = chk手元資金個別表示.Checked
        End With
    End Sub

    Private Sub frm計画概要_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True
    End Sub

    Private Sub btn終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn終了.Click
        ' Hides instead of closing, so the same instance is reused.
        Me.Hide()
    End Sub
End Class
