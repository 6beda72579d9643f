' Wraps one sheet of a FarPoint FpSpread control and builds its layout from SpdHeader entries,
' where list position equals column index. The constructor binds the control and sheet and sets
' the total-row index. AddHead calls then define the columns. 画面設定 then sizes the sheet and builds
' the name-to-column dictionary, which the multi-row header, hidden-column and validation lookups
' all depend on. It also applies formats, frozen panes, SUM formulas and an extra viewport for the
' optional total row. Event handlers on the WithEvents control restore frozen panes after printing
' and block pastes after copying from formula cells. Input validation is delegated to
' clsSheet入力検査.
Option Compare Text
Option Explicit On

Imports System.Collections.Generic
Imports System

Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win
Imports FarPoint.Win.Spread.Model

Public Class clsShtData

    Private m_Sht入力検査 As clsSheet入力検査
    ''' <summary>
    ''' Frozen row and column counts kept by Frozen設定 and the print handler, so they can be
    ''' reapplied after printing. 合計式設定 also reads the column count to limit its search for a label
    ''' cell.
    ''' </summary>
    Private m_FrozenR As Integer
    Private m_FrozenC As Integer

    ''' <summary>
    ''' WithEvents ties the PrintMessageBox and clipboard handlers below to whatever control is held
    ''' here. Assigning a new control through P_FpSpread moves those handlers to it.
    ''' </summary>
    Protected WithEvents m_Spd As New FpSpread

    ''' <summary>
    ''' One entry per sheet column, in AddHead call order. Entry i describes column i everywhere in
    ''' this class.
    ''' </summary>
    Private m_Heading As New List(Of SpdHeader)
    Private m_Spread幅 As Integer

    ''' <summary>
    ''' Column indices whose heading has m_blnCalc set, filled by 合計列取得. It is Nothing when no
    ''' column is flagged.
    ''' </summary>
    Private m_合計列() As Integer

    Private m_表示Idx() As Integer

    ''' <summary>
    ''' Taken from the sheet in the constructor and used only in trace output here.
    ''' </summary>
    Public Property P_SheetName As String
    Public Property P_DEBUG As Boolean = False

    ''' <summary>
    ''' FpSpread上のCol名をキーにSpreadColumn列番号を設定するDictionary
    ''' </summary>
    Public Property P_列名2IDX As Dictionary(Of String, Integer)

    ''' <summary>
    ''' 非表示対象列のCol名(Dictionaryキー)を納めるstring配列
    ''' </summary>
    Public Property P_非表示列 As String()

    '20130809  Add  Start -----------------------------------------------------------------------------------------
    Public Property P_Heading As List(Of SpdHeader)
        Get
            Return m_Heading
        End Get
        Set(value As List(Of SpdHeader))
            m_Heading = value
        End Set
    End Property
    '20130809  Add  End   -----------------------------------------------------------------------------------------

    Public Property P_FpSpread As FpSpread
        Get
            Return m_Spd
        End Get
        Set(value As FpSpread)
            ' Only the control reference changes. P_SheetView still points at a sheet of the
            ' previous control until it is set again.
            m_Spd = value
        End Set
    End Property

    Public Property P_SheetView As SheetView
    Public Property P_SheetIndex As Integer
    Public Property P_合計有無 As Boolean '20130809 Add
    Public Property P_行数 As Integer '20130809 Add
    ''' <summary>
    ''' Row index of the total row, or -1 when there is none. The constructor sets it to P_行数, which
    ''' is the row just after the data rows because 画面設定 makes RowCount one larger.
    ''' </summary>
    Public Property P_合計行 As Integer = -1

    Public Property P_Spread幅() As Object
        Get
            Return m_Spread幅
        End Get
        Set(ByVal Value As Object)
            ' The value is converted with CInt, so it must be numeric. The control width is
            ' resized at the same time.
            m_Spread幅 = CInt(Value)
            m_Spd.Width = CInt(Value)
        End Set
    End Property

    ''' <summary>
    ''' Only True changes anything: F2 is mapped to no action and Delete to ClearCell. False leaves
    ''' the existing mappings as they are rather than undoing them.
    ''' </summary>
    Public Sub AcivateDelKey(ByVal prmValue As Boolean)
        If prmValue = True Then
            '**** 2013.05.26 ADD 
            Dim im As FarPoint.Win.Spread.InputMap
            'Delキーも貼りけるためTextBoxeditをActivateにする
            im = m_Spd.GetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused)
            im.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
            im = m_Spd.GetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused)
            im.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Delete, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.ClearCell)
            '**** 2013.05.26 ADD ここまで
        End If
    End Sub

    Public Sub SetStopPageUpDown(ByVal prmValue As Boolean)
        If prmValue = False Then
            Dim im As FarPoint.Win.Spread.InputMap
            '2015/04/22 ﾌﾞﾗｳｻﾞで右クリックした時だけPageUp/PageDownをTEXTBOXへ引き渡す
            im = m_Spd.GetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused)
            ' Keys.Next is PageDown and Keys.Prior is PageUp. Mapping both to None stops the
            ' control from paging. True does nothing.
            im.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Next, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
            im = m_Spd.GetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused)
            im.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Prior, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
            '2015/04/22 ﾌﾞﾗｳｻﾞで右クリックした時だけPageUp/PageDownをTEXTBOXへ引き渡す
        End If
    End Sub

    Public Sub SetLockBackColor(ByVal prmValue As Boolean)
        If prmValue = True Then
            ' Background shown on locked cells: beige when protection is highlighted, white
            ' otherwise.
            P_SheetView.LockBackColor = System.Drawing.Color.FromKnownColor(KnownColor.Beige)
        Else
            P_SheetView.LockBackColor = System.Drawing.Color.FromKnownColor(KnownColor.White)
        End If
    End Sub
    Public Sub New()
        MyBase.New()
        ' Starting False means the first paste is cancelled until a ClipboardChanging event has
        ' set the flag.
        m_Clip = False
    End Sub

    Public Sub New(ByRef prmSpd As FpSpread,
                   ByVal prmSheetIndex As Integer,
                   ByVal prmSpd基本設定 As Boolean,
                   Optional ByVal prm合計有無 As Boolean = True,
                   Optional ByVal prm行数 As Integer = -1)
        MyBase.New()
        m_Clip = False

        P_DEBUG = False

        ' m_Spd must be assigned before AcivateDelKey and 基本設定, since both change its input maps
        ' and sheets.
        m_Spd = prmSpd
        P_SheetIndex = prmSheetIndex
        AcivateDelKey(True)
        If prmSpd基本設定 = True Then
            基本設定()
        End If
        P_SheetView = prmSpd.Sheets(prmSheetIndex)
        P_SheetName = P_SheetView.SheetName
        P_合計有無 = prm合計有無
        P_行数 = prm行数
        If P_合計有無 = True Then
            ' With the default prm行数 of -1 and totals on, P_合計行 also becomes -1. For example,
            ' prm行数 = 10 gives a total row at index 10, the eleventh row.
            P_合計行 = P_行数
        Else
            P_合計行 = -1
        End If
    End Sub

    Private Sub 基本設定()
        m_Spd.AllowUserFormulas = True
        m_Spd.EditModeReplace = True
        ToNextCell(m_Spd)

        Dim shv As SheetView
        For Each shv In m_Spd.Sheets
            With shv
                ' R1C1 style is what lets the relative formula "SUM(R[-n]C:R[-1]C)" from 合計式設定 be
                ' read as rows above the same column. Every sheet of the control is changed, not
                ' only P_SheetView.
                .ReferenceStyle = ReferenceStyle.R1C1
                .Protect = True
            End With
        Next
    End Sub

    Public Sub AddHead(ByVal prmColName As String, ByVal prmWidth As Integer, ByVal prmSpdCelltype As Integer, Optional ByVal prmCalc要否 As Boolean = False)
        ' The call order fixes column order and the duplicate-name numbering in IdxDict取得.
        P_Heading.Add(New SpdHeader(prmColName, prmWidth, prmSpdCelltype, prmCalc要否))
    End Sub

    ''' <summary>
    ''' シートviewを設定
    ''' </summary>
    Public Function 画面設定(ByVal prmMultiHeader As Object(,),
                                ByVal prm非表示列 As String(),
                                ByVal prm合計行設定要否 As Boolean,
                                Optional ByVal prmFrozenRowCount As Integer = 0,
                                Optional ByVal prmFrozenColCount As Integer = 0) As Dictionary(Of String, Integer)
        '列番号抽出
        If P_合計有無 = True Then
            合計列取得()
        End If

        ' The extra row is the total row at index P_行数. Columns are created one per heading, so
        ' AddHead must be called before this.
        With P_SheetView
            If P_合計有無 = True Then
                .RowCount = P_行数 + 1
            Else
                .RowCount = P_行数
            End If
            .ColumnCount = m_Heading.Count
        End With

        Trace.Assert(Not m_Spd Is Nothing)
        ' The dictionary must exist before the next steps: the multi-row header and
        ' Idx抽出(String()) both look names up in P_列名2IDX.
        P_列名2IDX = IdxDict取得(False)

        If Not prmMultiHeader Is Nothing Then
            複数列Header設定(prmMultiHeader, P_列名2IDX)
        End If

        '20130808 Add -------------------------------------------------------------------
        P_非表示列 = prm非表示列

        If Not prm非表示列 Is Nothing Then
            列書式設定(Idx抽出(prm非表示列))
        Else
            列書式設定(Nothing)
        End If

        ' Passing 0 for both counts skips Frozen設定, so m_FrozenC keeps its earlier value. 合計式設定
        ' below uses that value to bound its search for the label column.
        If prmFrozenRowCount <> 0 OrElse prmFrozenColCount <> 0 Then
            Frozen設定(prmFrozenRowCount, prmFrozenColCount)
        End If
        '20130808 Add -------------------------------------------------------------------

        If P_合計有無 = True Then
            合計式設定()
            '20130808 Mod
            If prm合計行設定要否 = True Then
                ' A negative sheet index is replaced with 0 before the viewport calls.
                If P_SheetIndex < 0 Then P_SheetIndex = 0
                合計View作成(m_Spd, P_SheetIndex, P_行数, 20)
            End If
            '20130808 Mod
        Else
            ' Clears any total-row index the constructor may have set, so later code treats the
            ' sheet as having no total row.
            P_合計行 = -1
        End If
        If P_DEBUG = True Then
            Trace.WriteLine(GLB.診断メッセージ閾値.TraceInfo, _
                    String.Format("m_Sheet.Rows(0).Height {0}　=　{1}", _
                                  P_SheetView.SheetName, _
                                  P_SheetView.Rows(0).Height))
        End If
        Return P_列名2IDX
    End Function

    Public Sub SetHeaderVisible(ByVal prm行ヘッダ表示要否 As Boolean,
                                ByVal prm列ヘッダ表示要否 As Boolean)
        P_SheetView.RowHeaderVisible = prm行ヘッダ表示要否
        P_SheetView.ColumnHeaderVisible = prm列ヘッダ表示要否
    End Sub

    ''' <summary>
    ''' 列データ生成
    ''' </summary>
    Public Function IdxDict取得(Optional ByVal prm詳細表示要否 As Boolean = False, Optional ByVal prmTrace要否 As Boolean = False) As Dictionary(Of String, Integer)
        ' Each row holds the heading name, its number p and the resulting dictionary key.
        Dim pamCols(m_Heading.Count - 1, 2) As Object

        Dim i, J, p, q As Integer

        For i = 0 To m_Heading.Count - 1
            p = 0
            ' Compares heading i with every heading up to and including itself. Under Option
            ' Compare Text the comparison ignores case, and p is passed to PP on each match.
            For J = 0 To i
                If m_Heading(i).m_colName = m_Heading(J).m_colName Then
                    PP(p)
                End If
            Next
            pamCols(i, 0) = m_Heading(i).m_colName
            pamCols(i, 1) = p

            If prm詳細表示要否 = True Then
                pamCols(i, 2) = m_Heading(i).m_colName & "_" & p.ToString
            Else
                ' The suffix appears only when p is above 1. If the second "A" gets p = 2, its key
                ' is "A_2" while the first stays "A". Detailed mode always appends "_p".
                pamCols(i, 2) = m_Heading(i).m_colName & If(p > 1, "_" & p.ToString, "")
            End If
        Next

        If prmTrace要否 = True Then
            For i = 0 To pamCols.GetUpperBound(0)
                Trace.WriteLine(pamCols(i, 2))
            Next
        End If

        ' Dictionary.Add throws ArgumentException if two rows produce the same key, for instance a
        ' heading literally named like another heading's suffixed key.
        Return ColData2IdxDict(pamCols, 2)

    End Function

    Private Function ColData2IdxDict(ByVal pamCols(,) As Object,
                                    Optional ByVal col As Integer = 0) As Dictionary(Of String, Integer)
        Dim pamIdx() As Integer = Idx抽出(pamCols)
        ColData2IdxDict = New Dictionary(Of String, Integer)
        Dim i As Integer
        For i = 0 To pamCols.GetUpperBound(0)
            ColData2IdxDict.Add(CStr(pamCols(i, col)), pamIdx(i))
        Next
    End Function


    ''' <summary>
    ''' Finds the column index of each (name, number) row by scanning headings and counting
    ''' same-name matches from 1. The row's number selects which match to take. Results are written
    ''' in match order through inI.
    ''' </summary>
    Private Function Idx抽出(ByVal prmCols(,) As Object) As Integer()
        Dim pamIdx(prmCols.GetUpperBound(0)) As Integer
        Dim inI As Integer = 0
        Dim i, p, q As Integer
        For i = 0 To prmCols.GetUpperBound(0)
            p = 1
            For q = 0 To P_Heading.Count - 1
                If P_Heading(q).m_colName = prmCols(i, 0) Then
                    ' Late-bound Object comparison, because the array holds Objects.
                    If prmCols(i, 1) = p Then
                        pamIdx(inI) = q
                        inI = inI + 1
                        Exit For
                    Else
                        p = p + 1
                    End If
                End If
            Next
        Next
        Return pamIdx
    End Function

    ''' <summary>
    ''' Needs P_列名2IDX to be built first, by 画面設定. A name that is not a key throws
    ''' KeyNotFoundException.
    ''' </summary>
    Public Function Idx抽出(ByVal pamCols() As String) As Integer()
        Dim pamIdx(pamCols.GetUpperBound(0)) As Integer
        Dim i As Integer
        For i = 0 To pamCols.GetUpperBound(0)
            pamIdx(i) = P_列名2IDX(pamCols(i))
        Next
        Return pamIdx
    End Function

    '**** 2013.05.27 ADD From Here *******************************************
    Private Sub 複数列Header設定(ByVal prmMultiHeader(,) As Object, ByVal prmSpdIdxDict As Dictionary(Of String, Integer))
        Try
            With P_SheetView
                ' Adds a second column-header row for the group captions. Each entry is (key, span
                ' row count, span column count, caption).
                .ColumnHeader.RowCount = 2
                Dim J, p, q As Integer
                For J = 0 To prmMultiHeader.GetUpperBound(0)
                    p = prmSpdIdxDict(CStr(prmMultiHeader(J, 0)))
                    q = CInt(prmMultiHeader(J, 1))
                    Dim cnt As Integer = CInt(prmMultiHeader(J, 2))
                    ' Example: {"A", 1, 3, "Group"} spans header row 0 from A's column across
                    ' three columns and captions it "Group".
                    .AddColumnHeaderSpanCell(0, p, q, cnt)
                    .ColumnHeader.Cells(0, p).Text = CStr(prmMultiHeader(J, 3))
                Next
            End With

        Catch ex As Exception
            ' Any failure, including an unknown key, goes to SystemAbort with the exception
            ' message.
            SystemAbort(ex.Message)
            Exit Sub
        End Try
    End Sub
    '**** 2013.05.27 ADD  To  Here *******************************************

    ''' <param name="prm非表示列">プロテクト列配列</param>
    Public Sub 列書式設定(ByVal prm非表示列() As Integer)
        ' Only the first heading decides whether cell types are applied. If it has none, no column
        ' gets a cell type or alignment.
        Dim CellTypeあり As Boolean = If(P_Heading(0).m_SpdCellType Is Nothing, False, True)
        Dim i, p As Integer

        With P_SheetView
            .AutoGenerateColumns = False
            For i = 0 To P_Heading.Count - 1
                With .Columns(i)
                    .Label = P_Heading(i).m_colName
                    .Width = P_Heading(i).m_Width
                    If CellTypeあり = True Then
                        .CellType = P_Heading(i).m_SpdCellType
                        .VerticalAlignment = CellVerticalAlignment.Center
                        ' "Is" compares object identity, so only columns given these exact shared
                        ' instances are right-aligned.
                        If .CellType Is cellTypeCom OrElse .CellType Is cellTypeInt OrElse .CellType Is cellTypeDbl Then
                            .HorizontalAlignment = CellHorizontalAlignment.Right
                        Else
                            If .CellType Is cellTypeBol Then
                                .HorizontalAlignment = CellHorizontalAlignment.Center
                            Else
                                .HorizontalAlignment = CellHorizontalAlignment.Left
                            End If
                        End If
                    End If
                    If Not prm非表示列 Is Nothing Then
                        For Each p In prm非表示列
                            ' Columns listed in prm非表示列 are hidden. Columns not listed are never
                            ' set back to visible here.
                            If i = p Then
                                .Visible = False
                            End If
                        Next
                    End If
                End With
            Next
        End With

    End Sub

    ''' <summary>
    ''' SP-Dの現在の必要Width（項目にVisible=Trueの列のＷidth計+２）
    ''' SP-D‘VerticalScrollBarPolicy’ がfalseなら VerticalScrollBarの幅を加える
    ''' </summary>
    ''' <remarks>
    ''' Changed
    ''' </remarks>
    Public Function 必要Spd幅取得(Optional ByVal prmTrace表示要否 As Boolean = True,
                                  Optional ByVal prm列幅設定要否 As Boolean = True) As Integer
        Dim i As Integer
        Dim pamSpdWidth As Integer = 0

        Dim c As Column
        'Row Header Width
        If P_SheetView.RowHeader.Visible = True Then
            For Each c In P_SheetView.RowHeader.Columns
                ' Width is summed from visible row-header columns, the vertical scroll bar unless
                ' its policy is Never, visible data columns (using heading widths) and twice the
                ' numeric BorderStyle value.
                If c.Visible = True Then pamSpdWidth = CInt(pamSpdWidth + c.Width)
            Next
        End If

        If m_Spd.VerticalScrollBarPolicy <> ScrollBarPolicy.Never Then
            If m_Spd.VerticalScrollBarWidth = -1 Then
                ' -1 means the control uses the system default width. Example: row header 40 + bar
                ' 17 + columns 100 and 80 + 2×1 = 239.
                pamSpdWidth += SystemInformation.VerticalScrollBarWidth
            Else
                pamSpdWidth += m_Spd.VerticalScrollBarWidth
            End If
        End If

        For i = 0 To m_Heading.Count - 1
            If P_SheetView.Columns(i).Visible = True Then
                pamSpdWidth += m_Heading(i).m_Width
            End If
        Next
        pamSpdWidth += 2 * CInt(m_Spd.BorderStyle)
        If prm列幅設定要否 = True Then
            ' Through the property, this also resizes the control.
            P_Spread幅 = pamSpdWidth
        End If
        If prmTrace表示要否 = True OrElse P_DEBUG = True Then
            Trace.WriteLine(String.Format("m_Spread幅 {0}.{1} = {2}", m_Spd.Name, P_SheetName, pamSpdWidth))
            Trace.WriteLine("SystemInformation.VerticalScrollBarWidth " & SystemInformation.VerticalScrollBarWidth)
            Trace.WriteLine("SystemInformation.HorizontalScrollBarHeight " & SystemInformation.HorizontalScrollBarHeight)
        End If
        Return pamSpdWidth
    End Function

    Public Sub Protect設定(ByVal prmプロテクト設定要否 As Boolean)
        ' The one-argument form always shows locked cells in beige.
        Protect設定(prmプロテクト設定要否, True)
    End Sub

    Public Sub Protect設定(ByVal prmプロテクト設定要否 As Boolean, ByVal blnBackColor As Boolean)
        Dim i As Integer
        With P_SheetView
            For i = 0 To .ColumnCount - 1
                ' Lock flags only take effect while the sheet is protected, so both are set
                ' together.
                .Columns.Item(i).Locked = prmプロテクト設定要否
            Next
            .Protect = prmプロテクト設定要否
        End With
        SetLockBackColor(blnBackColor)
    End Sub

    Public Sub Protect設定(ByVal prmプロテクト設定列 As Integer())
        Dim i As Integer
        With P_SheetView
            For i = 0 To prmプロテクト設定列.Length - 1
                ' Only the listed columns are locked. Others keep their current state, but the
                ' whole sheet becomes protected.
                .Columns.Item(prmプロテクト設定列(i)).Locked = True
            Next
            .Protect = True
        End With
        SetLockBackColor(True)
    End Sub
    '20130808 Add -------------------------------------------------------------------
    Public Sub Protect設定(ByVal prmプロテクト設定列 As Integer(), ByVal prmプロテクト設定要否 As Boolean, ByVal blnBackColor As Boolean)
        Dim i As Integer
        With P_SheetView
            For i = 0 To prmプロテクト設定列.Length - 1
                .Columns.Item(prmプロテクト設定列(i)).Locked = prmプロテクト設定要否
            Next
            .Protect = prmプロテクト設定要否
        End With
        ' When blnBackColor is False the color is left unchanged, not reset to white.
        If blnBackColor = True Then
            SetLockBackColor(True)
        End If
    End Sub
    '20130808 Add -------------------------------------------------------------------

    Public Sub UserFormula許可(ByVal prm許可 As Boolean)
        m_Spd.AllowUserFormulas = prm許可
    End Sub

    Public Sub Frozen設定(Optional ByVal prmFrozenRowCount As Integer = -1, Optional ByVal prmFrozenColCount As Integer = -1)
        Dim FrozenCol As Integer
        Dim FrozenRow As Integer
        Dim ViewRowCount As Integer
        Dim SheetHeight As Integer
        Dim Row1Height As Integer
        Dim HeaderHeight As Integer

        If prmFrozenRowCount = -1 Then
            If Not m_Spd Is Nothing Then
                SheetHeight = m_Spd.Height
                Row1Height = CInt(P_SheetView.Rows(0).Height)
                HeaderHeight = P_SheetView.ColumnHeader.RowCount
                ' -1 means automatic. Visible rows are estimated as control height / first row
                ' height − header rows − 1. Example: 400 / 20 − 1 − 1 = 18.
                ViewRowCount = CInt(SheetHeight / Row1Height - HeaderHeight - 1)
            Else
                ViewRowCount = 25
            End If
            If P_合計有無 = True Then
                FrozenRow = P_行数 + 1
            Else
                FrozenRow = P_行数
            End If
            ' If all data rows plus any total row fit in that estimate, that many rows are frozen;
            ' otherwise none are.
            If FrozenRow > ViewRowCount Then
                FrozenRow = 0
            Else
                FrozenRow = ViewRowCount
            End If
        Else
            FrozenRow = prmFrozenRowCount
        End If

        If prmFrozenColCount = -1 Then
            ' -1 freezes every heading column.
            FrozenCol = m_Heading.Count
        Else
            FrozenCol = prmFrozenColCount
        End If
        With P_SheetView
            Me.m_FrozenR = FrozenRow
            Me.m_FrozenC = FrozenCol
            .FrozenRowCount = m_FrozenR
            .FrozenColumnCount = m_FrozenC
        End With

    End Sub

    ''' <summary>
    ''' Sheet合計計算式設定
    ''' </summary>
    Public Sub 合計式設定()
        Dim cFormula1 As String
        Dim i, J As Integer
        Try
            ' In R1C1 terms, the formula placed in row P_合計行 sums rows 0 through P_合計行 − 1 of the
            ' same column. Example: P_合計行 = 10 gives R[-10]C:R[-1]C, so rows 0–9.
            cFormula1 = String.Format("SUM(R[-{0}]C:R[-1]C)", P_合計行)
            With P_SheetView
                .AutoCalculation = True
                For i = 0 To If(m_合計列 Is Nothing, -1, m_合計列.Length - 1)
                    J = m_合計列(i)
                    .Cells(P_合計行, J).Formula = cFormula1
                Next

                ' Puts the "合計" label in the first text-type column within columns 0 through
                ' m_FrozenC, inclusive.
                For i = 0 To CInt(Me.m_FrozenC)
                    If TypeOf .Columns(i).CellType Is TextCellType Then
                        With .Cells(P_合計行, i)
                            .Text = "合計"
                            .HorizontalAlignment = CellHorizontalAlignment.Center
                        End With
                        Exit For
                    End If
                Next
            End With
        Catch ex As Exception
            ' Errors are reported through SystemAbort and the rest of the setup is skipped.
            SystemAbort(ETC.ErrMsg("clsSheetData", "Spread合計式設定", ex.Message))
            Exit Sub
        End Try
    End Sub

    Private Sub 合計View作成(ByRef prmSpd As FpSpread, ByVal prmShtIdx As Integer, ByVal prm合計行 As Integer, Optional ByVal prm行高 As Integer = 20)
        With prmSpd
            ' A second row viewport is added. Viewport 1 then gets prm行高 pixels and starts at the
            ' total row, keeping that row in its own pane.
            .AddViewport(prmShtIdx, 0, -1)
            .SetViewportPreferredHeight(prmShtIdx, 1, prm行高)
            .SetViewportTopRow(prmShtIdx, 1, prm合計行)
        End With
    End Sub

    Private Sub 合計列取得()
        If P_合計有無 = False Then Exit Sub

        Dim pamIdx(m_Heading.Count - 1) As Integer
        Dim inI As Integer = 0
        Dim i As Integer
        For i = 0 To m_Heading.Count - 1
            If m_Heading(i).m_blnCalc = True Then
                pamIdx(inI) = i
                ' The flagged index is stored and inI is passed to PP. The array is then trimmed
                ' to the first inI entries.
                PP(inI)
            End If
        Next
        If inI > 0 Then
            ReDim m_合計列(inI - 1)
            Array.Copy(pamIdx, m_合計列, inI)
        Else
            ' Nothing makes 合計式設定 write no formulas.
            m_合計列 = Nothing
        End If
    End Sub

    Private Sub PrintMessageBox(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.PrintMessageBoxEventArgs) Handles m_Spd.PrintMessageBox
        '**** 印刷開始時   ******************************************************
        If e.BeginPrinting = True Then
            ' Frozen panes are saved and cleared while printing runs.
            Me.m_FrozenR = P_SheetView.FrozenRowCount
            Me.m_FrozenC = P_SheetView.FrozenColumnCount
            P_SheetView.FrozenRowCount = 0
            P_SheetView.FrozenColumnCount = 0
        Else    '  印刷終了時
            ' The frozen row and column counts in effect before printing are restored.
            Me.Frozen設定(Me.m_FrozenR, Me.m_FrozenC)    '**** 画面に戻ったら固定行列を設定
            If P_合計有無 = True Then   '  合計行Viewがあるか
                If P_合計行 > 0 Then
                    Dim vc As Integer = m_Spd.GetRowViewportCount(P_SheetIndex)
                    ' The total viewport is repositioned only when a second row viewport actually
                    ' exists.
                    If vc > 1 Then
                        m_Spd.SetViewportTopRow(P_SheetIndex, 1, P_合計行)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' True lets the next paste proceed. Set by ClipboardChanging and read by ClipboardPasting.
    ''' </summary>
    Dim m_Clip As Boolean

    Private Sub FpSpd_ClipboardChanging(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_Spd.ClipboardChanging
        ' Copying while the active cell holds a formula blocks the next paste. The flag stays
        ' until the next clipboard change.
        If P_SheetView.Cells(P_SheetView.ActiveRowIndex, P_SheetView.ActiveColumnIndex).Formula <> "" Then
            m_Clip = False
        Else
            m_Clip = True
        End If
    End Sub

    Private Sub FpSpd_ClipboardPasting(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.ClipboardPastingEventArgs) Handles m_Spd.ClipboardPasting
        If m_Clip = False Then
            ' Handled = True cancels the paste.
            e.Handled = True
        End If
    End Sub

    '入力検査
    Public Property P_入力検査() As clsSheet入力検査
        Get
            Return m_Sht入力検査
        End Get
        Set(ByVal Value As clsSheet入力検査)
            m_Sht入力検査 = Value
        End Set
    End Property

    Public ReadOnly Property P_ErrorMsg() As String
        Get
            ' Requires one of the 入力検査設定 overloads to have run first; otherwise m_Sht入力検査 is
            ' Nothing.
            Return m_Sht入力検査.P_ErrorMsg
        End Get
    End Property

    Public Function 入力検査設定() As clsSheet入力検査
        ' Each call creates a new checker bound to this sheet, replacing any earlier one and its
        ' settings.
        m_Sht入力検査 = New clsSheet入力検査(Me)
        Return m_Sht入力検査
    End Function

    Public Function 入力検査設定(ByVal prmEP As System.Windows.Forms.ErrorProvider) As clsSheet入力検査
        入力検査設定()
        m_Sht入力検査.EP = prmEP
        Return m_Sht入力検査
    End Function

    Public Function 入力検査設定(ByVal prmEP As System.Windows.Forms.ErrorProvider, ByVal prm検査列情報(,) As Object) As clsSheet入力検査
        入力検査設定()
        m_Sht入力検査.検査項目設定(prmEP, prm検査列情報)
        Return m_Sht入力検査
    End Function

    Public Function 入力検査(ByVal prm検査行 As Integer) As Boolean
        Return m_Sht入力検査.入力検査(prm検査行)
    End Function

    Public Function 入力検査(ByVal prm検査行 As Integer, ByVal prm検査列情報(,) As Object) As Boolean
        Return m_Sht入力検査.入力検査(prm検査行, prm検査列情報)
    End Function

    Public Function 入力検査(ByVal prm検査行 As Integer, ByVal prm検査列情報 As Dictionary(Of String, Boolean)) As Boolean
        ' Passes P_列名2IDX so column names in the dictionary resolve to sheet indices, which
        ' requires 画面設定 to have run.
        Return m_Sht入力検査.入力検査(prm検査行, prm検査列情報, P_列名2IDX)
    End Function

    ''' <summary>
    ''' Enterで左セットすると次の入力セルへ移動する様に設定
    ''' </summary>
    Public Sub ToNextCell(ByRef prmSpd As FpSpread)
        Dim im As InputMap
        im = prmSpd.GetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused)
        ' Enter moves right and wraps to the next row.
        im.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Enter, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.MoveToNextColumnWrap)

        'シート移動してもエンター入力中のセルからモードが切り替わらないようにする　
        im = prmSpd.GetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused)
        im.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Enter, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.MoveToNextColumnWrap)
    End Sub

    Public Sub ToNextRow(ByRef prmSpd As FpSpread)
        Dim im As InputMap
        im = prmSpd.GetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused)
        ' Replaces the Enter mapping set by ToNextCell, so Enter moves down and wraps instead.
        im.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Enter, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.MoveToNextRowWrap)

        'シート移動してもエンター入力中のセルからモードが切り替わらないようにする　
        im = prmSpd.GetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused)
        im.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Enter, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.MoveToNextRowWrap)
    End Sub

    Public Sub クリア()
        Dim shv As SheetView = P_SheetView
        ' A local copy of the reference is passed and then stored back into P_SheetView.
        ClearEx(shv, True)
        P_SheetView = shv
    End Sub


End Class
