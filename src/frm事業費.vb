Option Compare Text

''' <summary>
''' Project-cost window with six category sheets of one common layout (項目名, 処理区分, 金額), the
''' summary sheet FpSp事業費集計 and the label sheet FpSpd項目名. Checking and totals are done by
''' cls事業費計算, which tells the categories apart by the Sht事業費 slot.
''' </summary>
Public Class frm事業費

    ''' <summary>
    ''' 0 土地取得費, 1 施設建設, 2 什器備品, 3 設計料, 4 開業費, 5 その他.
    ''' </summary>
    Public Sht事業費(5) As clsShtDataDB
    ''' <summary>
    ''' The column layout shared by all six sheets.
    ''' </summary>
    Public 列名2IDX事業費 As Dictionary(Of String, Integer)
    Public D2S事業費 As New BindDb2Spd

    Private m_CMS事業費(5) As clsContextMenuStrip

    ''' <summary>
    ''' cls事業費計算 checks rows 0 to 19.
    ''' </summary>
    Private Const 行数 As Integer = 20

    ''' <summary>
    ''' The 事業費表 names of the six sheets, in slot order; GetCd turns them into テーブル番号.
    ''' </summary>
    Private ReadOnly m_事業費表名 As String() = New String() {"土地取得費", "施設建設費", "什器備品費", "設計料", "開業費", "その他"}

    ''' <summary>
    ''' Labels of FpSp事業費集計 rows 0 to 4, the order cls事業費計算 writes them in.
    ''' </summary>
    Private ReadOnly m_集計名 As String() = New String() {"土地取得費等", "直接工事費", "間接工事費", "その他", "事業費合計"}

    ''' <summary>
    ''' Rows 0 to 3 of FpSpd項目名: the category, its tbl物件基本情報 column and its default label.
    ''' </summary>
    Private ReadOnly m_項目名区分 As String() = New String() {"土地取得費等", "建築工事費等", "開業費等", "その他"}
    Private ReadOnly m_項目名列 As String() = New String() {"土地取得費項目名", "建築工事費等項目名", "開業費等項目名", "その他項目名"}

    Private m_blnInit As Boolean = False

    Public Sub New()

        InitializeComponent()

        初期化()

    End Sub

    Public Sub 初期化()
        Dim spds As FarPoint.Win.Spread.FpSpread() = New FarPoint.Win.Spread.FpSpread() {
            FpSpd土地取得費, FpSpd施設建設, FpSpd什器備品, FpSpd設計料, FpSpd開業費, FpSpdその他}

        ' The first sheet binds the columns once; the other five share its heading, so every sheet
        ' has the same layout and one D2S事業費 serves them all.
        Sht事業費(0) = New clsShtDataDB(spds(0), 0, True, False, 行数)
        With Sht事業費(0)
            .SetBindDB(D2S事業費)
            .AddHead("項目名", "項目名", 240, DT.Str, False)
            .AddHead("区分番号", "処理区分", 80, PF.事業費区分, False)
            .AddHead("金額", "金額", 120, DT.Com, False)
            .AddHead("物件番号", "物件番号", 70, DT.Int, False)
            .AddHead("テーブル番号", "テーブル番号", 70, DT.Int, False)
            .AddHead("行番号", "行番号", 70, DT.Int, False)
        End With

        For i As Integer = 0 To 5
            If i > 0 Then
                Sht事業費(i) = New clsShtDataDB(spds(i), 0, True, False, 行数)
                Sht事業費(i).P_Heading = Sht事業費(0).P_Heading
            End If
            With Sht事業費(i)
                Dim dic As Dictionary(Of String, Integer) = .画面設定(Nothing, New String() {"物件番号", "テーブル番号", "行番号"}, False, 0, 0)
                If i = 0 Then 列名2IDX事業費 = dic
                .入力検査設定(EP事業費)
                .Frozen設定(0, 1)
            End With
            m_CMS事業費(i) = New clsContextMenuStrip(spds(i), 0)
            m_CMS事業費(i).SetEvent(G_事業費データ変更)
            m_CMS事業費(i).P_Init = False
        Next

        '集計
        With FpSp事業費集計.Sheets(0)
            .RowCount = m_集計名.Length
            .ColumnCount = 2
            .Columns(0).Label = "区分"
            .Columns(0).Width = 110
            .Columns(0).CellType = cellTypeStr
            .Columns(1).Label = "金額"
            .Columns(1).Width = 100
            .Columns(1).CellType = cellTypeCom
            .Columns(1).HorizontalAlignment = FarPoint.Win.CellHorizontalAlignment.Right
            .Columns(0).Locked = True
            .Columns(1).Locked = True
            .Protect = True
            For r As Integer = 0 To m_集計名.Length - 1
                .Cells(r, 0).Text = m_集計名(r)
            Next
        End With

        '項目名
        With FpSpd項目名.Sheets(0)
            .RowCount = m_項目名区分.Length
            .ColumnCount = 2
            .Columns(0).Label = "区分"
            .Columns(0).Width = 110
            .Columns(0).CellType = cellTypeStr
            .Columns(0).Locked = True
            .Columns(1).Label = "表示名"
            .Columns(1).Width = 130
            .Columns(1).CellType = cellTypeStr
            .Protect = True
        End With
        項目名初期値設定()

        ' frmMain hooks only the six category sheets.
        G_事業費データ変更.SetChangedHandler(FpSpd項目名)

        m_blnInit = True
    End Sub

    ''' <summary>
    ''' Default labels: the 事業費項目名 codes when the system data has four of them, otherwise the
    ''' category names.
    ''' </summary>
    Private Sub 項目名初期値設定()
        Dim bi As List(Of BoxItem) = Nothing
        Try
            If clsシステムデータ.GetInstance.BIC事業費項目名 IsNot Nothing Then
                bi = clsシステムデータ.GetInstance.BIC事業費項目名.P_BI
            End If
        Catch ex As Exception
            Trace.WriteLine("事業費 : 項目名初期値設定 " & ex.Message)
        End Try

        With FpSpd項目名.Sheets(0)
            For r As Integer = 0 To m_項目名区分.Length - 1
                .Cells(r, 0).Text = m_項目名区分(r)
                If bi IsNot Nothing AndAlso bi.Count >= m_項目名区分.Length Then
                    .Cells(r, 1).Text = bi(r).DisplayMember
                Else
                    .Cells(r, 1).Text = m_項目名区分(r)
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' The テーブル番号 of a slot, from the 事業費表 codes; slot + 1 when the code list lacks the name.
    ''' </summary>
    Private Function テーブル番号取得(ByVal prmIdx As Integer) As Integer
        Try
            Return GetCd(PF.事業費表, m_事業費表名(prmIdx))
        Catch ex As Exception
            Return prmIdx + 1
        End Try
    End Function

    Public Sub 表示クリア()
        For i As Integer = 0 To 5
            Sht事業費(i).クリア()
        Next
        With FpSp事業費集計.Sheets(0)
            .ClearRange(0, 1, .RowCount, 1, True)
        End With
        項目名初期値設定()
    End Sub

    ''' <summary>
    ''' Splits the plan's tbl事業費 rows by テーブル番号 and shows each at its 行番号, takes the labels from
    ''' the base row, and recomputes the summary.
    ''' </summary>
    Public Sub データ設定()
        For i As Integer = 0 To 5
            m_CMS事業費(i).P_Init = False
        Next

        If G_物件データ.P_物件読込完了 = False Then
            Exit Sub
        End If

        For i As Integer = 0 To 5
            Dim filter As String = String.Format("物件番号={0} And テーブル番号={1}", G_物件データ.P_物件番号, テーブル番号取得(i))
            行番号順表示(Sht事業費(i), D2S事業費, G_物件データ.tbl事業費, filter)
            m_CMS事業費(i).P_Init = True
        Next

        項目名初期値設定()
        Dim dr基本 As DataRow = G_物件データ.P_dr物件基本情報
        If dr基本 IsNot Nothing Then
            With FpSpd項目名.Sheets(0)
                For r As Integer = 0 To m_項目名列.Length - 1
                    Dim s As String = DB2Str(dr基本(m_項目名列(r)))
                    If s <> "" Then .Cells(r, 1).Text = s
                Next
            End With
        End If

        集計表示()
    End Sub

    ''' <summary>
    ''' Appends the rows of all six sheets to G_物件データ.tbl事業費, with the slot's テーブル番号 and 行番号 =
    ''' sheet row. Rows left over under the same number from an earlier failed save are removed first.
    ''' An exception is rethrown so the caller rolls the save back.
    ''' </summary>
    Public Function データ保存(ByVal prm物件番号 As Integer) As Boolean
        Try
            追加行削除(G_物件データ.tbl事業費, prm物件番号)
            For i As Integer = 0 To 5
                行番号順追加(Sht事業費(i), D2S事業費, G_物件データ.tbl事業費, {"物件番号", "テーブル番号"}, {prm物件番号, テーブル番号取得(i)})
            Next

            Return True
        Catch ex As Exception
            Trace.WriteLine("事業費 : データ保存 " & ex.Message)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Checker reads the message from cls事業費計算.GetInstance.P_エラーMSG.
    ''' </summary>
    Public Function データ検査() As Boolean
        Return cls事業費計算.GetInstance.データ検査()
    End Function

    ''' <summary>
    ''' Recomputes the summary sheet. Errors are only traced: the summary is informative, and the
    ''' check recomputes it anyway.
    ''' </summary>
    Private Sub 集計表示()
        Try
            cls事業費計算.GetInstance.事業費集計()
        Catch ex As Exception
            Trace.WriteLine("事業費 : 集計表示 " & ex.Message)
        End Try
    End Sub

    Private Sub FpSpd事業費_Change(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.ChangeEventArgs) _
            Handles FpSpd土地取得費.Change, FpSpd施設建設.Change, FpSpd什器備品.Change, FpSpd設計料.Change, FpSpd開業費.Change, FpSpdその他.Change
        If m_blnInit = False Then Exit Sub
        集計表示()
    End Sub

    Private Sub frm事業費_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True
    End Sub

    Private Sub btn終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn終了.Click
        ' Hides instead of closing, so the same instance and its grid data are reused.
        Me.Hide()
    End Sub
End Class
