' Configures the shared Spread cell types and provides helpers that work on SheetView objects:
' clearing, emptiness checks, finding the last used row, alignment by DT or PF code, text-only
' copying between sheets, Enter-key navigation, locking and A1-style addresses. SpdCellType設定
' fills each drop-down from the clsシステムデータ lists and registers the shared cell types in
' G_CellType2DT. It must therefore run after the system data is loaded and before those cell types
' are applied. CopyToWorkSheet stacks a title, a header row and the data rows, and returns the
' next row index for the block that follows.
Option Compare Text
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Imports System.Collections.Generic

Imports FarPoint.Win
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType

Module Spread共通

    Public cellType事業費区分 As New ComboBoxCellType
    Public cellType事業資金処理区分 As New ComboBoxCellType
    Public cellType営業費処理区分 As New ComboBoxCellType
    Public cellType消費税処理区分 As New ComboBoxCellType
    Public cellType不定期収支区分 As New ComboBoxCellType
    Public cellType返済方法 As New ComboBoxCellType
    Public cellType減価償却方法 As New ComboBoxCellType

    Public cellTypeGen As New GeneralCellType
    Public cellTypeStr As New TextCellType
    Public cellTypeInt As New NumberCellType
    Public cellTypeCom As New NumberCellType
    Public cellTypeDbl As New NumberCellType

    Public cellTypeBol As New CheckBoxCellType
    Public cellTypeBtn As New ButtonCellType
    Public cellTypeOpt As New MultiOptionCellType
    Public cellTypeCalc As New NumberCellType
    ''' <summary>
    ''' MaxDrop limits how many list items show before the drop-down scrolls. Any exception is only
    ''' traced, so a failure leaves the later settings unapplied. A second call would fail at the
    ''' first Hashtable.Add, because the same cell type key is already present.
    ''' </summary>
    Public Sub SpdCellType設定()
        Try
            With cellType事業費区分
                .Items = BoxItemUtil.Bi2StrArry(clsシステムデータ.GetInstance.BIC事業費区分.P_BI)
                .MaxDrop = 6
            End With

            With cellType事業資金処理区分
                .Items = BoxItemUtil.Bi2StrArry(clsシステムデータ.GetInstance.BIC事業資金処理区分.P_BI)
                .MaxDrop = 2
            End With
            With cellType営業費処理区分
                .Items = BoxItemUtil.Bi2StrArry(clsシステムデータ.GetInstance.BIC営業費処理区分.P_BI)
                .MaxDrop = 4
            End With
            With cellType消費税処理区分
                .Items = BoxItemUtil.Bi2StrArry(clsシステムデータ.GetInstance.BIC消費税処理区分.P_BI)
                .MaxDrop = 3
            End With
            With cellType不定期収支区分
                .Items = BoxItemUtil.Bi2StrArry(clsシステムデータ.GetInstance.BIC不定期収支区分.P_BI)
                .MaxDrop = 7
            End With
            With cellType返済方法
                .Items = BoxItemUtil.Bi2StrArry(clsシステムデータ.GetInstance.BIC返済方法.P_BI)
                .MaxDrop = 2
            End With
            With cellType減価償却方法
                .Items = BoxItemUtil.Bi2StrArry(clsシステムデータ.GetInstance.BIC減価償却方法.P_BI)
                .MaxDrop = 2
            End With

            With cellTypeInt
                .DecimalPlaces = 0
                .FixedPoint = False
            End With
            ' Com shows whole numbers with comma grouping and negatives in red. Calc below is the
            ' same but with two decimals, Dbl shows one fixed decimal, and Int shows none and is
            ' not fixed point.
            With cellTypeCom
                .NegativeRed = True
                .DecimalPlaces = 0
                .FixedPoint = True
                .Separator = ","
                .ShowSeparator = True
            End With

            With cellTypeCalc
                .NegativeRed = True
                .DecimalPlaces = 2
                .FixedPoint = True
                .Separator = ","
                .ShowSeparator = True
            End With
            With cellTypeDbl
                .DecimalPlaces = 1
                .FixedPoint = True
            End With

            ' ThreeState False limits the checkbox to checked and unchecked.
            With cellTypeBol
                .ThreeState = False
            End With


            ' cellTypeCalc gets no entry, so a lookup for it finds nothing.
            With G_CellType2DT
                .Add(cellTypeGen, Global変数.DT.Gen)
                .Add(cellTypeStr, Global変数.DT.Str)
                .Add(cellTypeInt, Global変数.DT.Int)
                .Add(cellTypeCom, Global変数.DT.Com)
                .Add(cellTypeDbl, Global変数.DT.Dbl)
                .Add(cellTypeBol, Global変数.DT.Bol)
                .Add(cellTypeBtn, Global変数.DT.Btn)
                .Add(cellTypeOpt, Global変数.DT.Opt)

                .Add(cellType事業費区分, Global変数.PF.事業費区分)
                .Add(cellType事業資金処理区分, Global変数.PF.事業資金処理区分)
                .Add(cellType消費税処理区分, Global変数.PF.消費税処理区分)
                .Add(cellType営業費処理区分, Global変数.PF.営業費処理区分)
                .Add(cellType不定期収支区分, Global変数.PF.不定期収支区分)
                .Add(cellType返済方法, Global変数.PF.返済方法)
                .Add(cellType減価償却方法, Global変数.PF.減価償却方法)

            End With


        Catch ex As Exception
            Trace.WriteLine("SpreadCellType " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The lock state of the cell in row 1, last column, is sampled first. If that cell was locked,
    ''' the whole sheet is locked again after ClearRange, which with prmDataOnly False also clears
    ''' cell formatting. Header colours are reset before clearing because RowHeaderColorClearEx
    ''' measures its range with NonEmptyRowCount. Errors are traced and rethrown.
    ''' </summary>
    <Runtime.CompilerServices.Extension()> Public Sub ClearEx(ByRef prmSheet As FarPoint.Win.Spread.SheetView, Optional ByVal prmDataOnly As Boolean = True)
        Try
            Call RowHeaderColorClearEx(prmSheet)
            With prmSheet
                Dim lockFlg As Boolean = .Cells(1, .ColumnCount - 1).Locked
                .ClearRange(0, 0, .RowCount, .ColumnCount, prmDataOnly)
                If lockFlg Then
                    .Cells(0, 0, .RowCount - 1, .ColumnCount - 1).Locked = True
                End If
            End With
        Catch ex As Exception
            Trace.WriteLine("Spreadクリア " & ex.Message)
            Throw
        End Try

    End Sub
    ''' <summary>
    ''' Returns True when every column from prmCol1 to prmCol2, except those ExistIn finds in
    ''' prm除外cols, has empty text. It returns False at the first column with text. Example: columns
    ''' 2-5 with column 3 excluded and text only in column 3 gives True. If prmCol1 &gt; prmCol2 the
    ''' loop does not run and the result is True.
    ''' </summary>
    <Runtime.CompilerServices.Extension()> Public Function 行データは皆無かEx(ByRef prmSheet As SheetView, ByVal prmRow As Integer, ByVal prmCol1 As Integer, ByVal prmCol2 As Integer, Optional ByVal prm除外cols() As Integer = Nothing) As Boolean
        'フラグを作成
        'TRUE：データなし
        'FALSE：データあり
        For i = prmCol1 To prmCol2
            If Not prm除外cols Is Nothing AndAlso ExistIn(Of Integer)(i, prm除外cols) Then
                Continue For
            End If
            If prmSheet.GetText(prmRow, i) <> "" Then
                '1つでもデータ有りならExit
                Return False
            End If
        Next i
        Return True
    End Function

    'Spreadのデータの存在する最終行のインデックスを返す
    <Runtime.CompilerServices.Extension()> Public Function GetUsedLastRowEx(ByVal prmSheet As FarPoint.Win.Spread.SheetView, ByVal prmNonEmptyItemFlag As NonEmptyItemFlag, ByVal prmSafeMode As Boolean, ByVal ParamArray chkCol() As Integer) As Integer
        ' The result stays -1 when no row up to the last data row has text in a checked column, or
        ' when chkCol is empty, because GetUpperBound(0) is then -1.
        GetUsedLastRowEx = -1
        With prmSheet
            For r As Integer = 0 To prmSheet.GetLastNonEmptyRow(NonEmptyItemFlag.Data)
                ' In safe mode, Exit For leaves only the column loop and the row scan goes on. The
                ' result is therefore also the last row with text in any checked column.
                If prmSafeMode Then
                    For c As Integer = 0 To chkCol.GetUpperBound(0)
                        If .Cells(r, chkCol(c)).Text <> "" Then
                            GetUsedLastRowEx = r
                            Exit For
                        End If
                    Next c
                Else
                    ' Otherwise the result is set at every row where any checked column has
                    ' text, and the last such row wins. Example: rows 0-2 filled, row 3 empty,
                    ' row 4 filled, row 5 empty gives 4. With no filled row the result stays -1.
                    Dim empty As Boolean = True
                    For c As Integer = 0 To chkCol.GetUpperBound(0)
                        If .Cells(r, chkCol(c)).Text <> "" Then
                            empty = False
                        End If
                    Next c
                    If Not empty Then
                        GetUsedLastRowEx = r
                    End If
                End If
            Next r
        End With
    End Function


    'id.spread色変換
    'サンプルの
    Public Sub RowHeaderColorClearEx(ByRef prmSheet As SheetView, Optional ByVal prmMaxRow As Integer = -1)
        ' With the default of -1, the range ends at NonEmptyRowCount - 1, so 5 non-empty rows
        ' reset headers 0-4. A caller can pass an explicit last index instead.
        Dim mr As Integer
        With prmSheet
            If prmMaxRow < 0 Then
                mr = .NonEmptyRowCount - 1
            Else
                mr = prmMaxRow
            End If

            For r As Integer = 0 To mr
                .RowHeader.Rows(r).ResetBackColor()
            Next r
        End With
    End Sub

    ''' <summary>
    ''' Int, Com, Dbl and Gen align right, Str and Dte left, Bol centre, and any PF list code (100
    ''' and up) left. Chr, ID, Btn and Opt match no case and keep their current alignment.
    ''' </summary>
    Public Sub AlignEx(ByRef prmCell As Cell, ByVal prmDataType As Integer)
        Select Case prmDataType
            Case Global変数.DT.Int, Global変数.DT.Com, Global変数.DT.Dbl, Global変数.DT.Gen
                prmCell.HorizontalAlignment = CellHorizontalAlignment.Right

            Case Global変数.DT.Str, Global変数.DT.Dte
                prmCell.HorizontalAlignment = CellHorizontalAlignment.Left

            Case Global変数.DT.Bol
                prmCell.HorizontalAlignment = CellHorizontalAlignment.Center

            Case Is >= Global変数.PF.建物用途区分
                prmCell.HorizontalAlignment = CellHorizontalAlignment.Left

        End Select
    End Sub
    ''' <summary>
    ''' Returns the updated prmMaxRowIdx, which is also written back through ByRef, so callers can
    ''' stack blocks one under another. If the source sheet has no non-empty rows, nothing is
    ''' written and the index comes back unchanged.
    ''' </summary>
    Public Function CopyToWorkSheet(
            ByVal prmFromShtData As clsShtData,
            ByVal prm非表示() As String,
            ByRef prmToSheet As FarPoint.Win.Spread.SheetView,
            ByVal prmタイトル As String,
            ByRef prmMaxRowIdx As Integer,
            Optional ByVal prmMaxColIdx As Integer = -1) As Integer

        Dim shtWork As SheetView = prmFromShtData.P_SheetView
        Dim dic列名2idx As Dictionary(Of String, Integer) = prmFromShtData.P_列名2IDX

        Dim mx As Integer = shtWork.NonEmptyRowCount

        If 0 < mx Then
            If prmタイトル <> "" Then
                prmToSheet.Cells(prmMaxRowIdx, 0).Text = prmタイトル
                PP(prmMaxRowIdx)
            End If
            Dim idx2 As Integer = 0
            ' Headings are the dictionary keys in enumeration order, the same order the data copy
            ' uses, so each heading lines up with its column. prmMaxColIdx stops the heading loop
            ' once idx2 reaches it.
            For Each kvp As KeyValuePair(Of String, Integer) In dic列名2idx
                If prmMaxColIdx <> -1 AndAlso prmMaxColIdx <= idx2 Then
                    Exit For
                End If
                If prm非表示 Is Nothing OrElse False = ExistIn(Of String)(kvp.Key, prm非表示) Then
                    prmToSheet.Cells(prmMaxRowIdx, idx2).Text = kvp.Key
                    PP(idx2)
                End If
            Next kvp
            PP(prmMaxRowIdx)
            'タイトル、列名ができたら、表示中の行すべてコピーする
            CopyToEx(shtWork, prmToSheet, 0, mx - 1, dic列名2idx, prm非表示, prmMaxRowIdx, 0)
            ' The data occupies mx rows from the current index. Adding mx + 1 leaves one row after
            ' the data before the next block.
            prmMaxRowIdx += mx + 1
        End If
        Return prmMaxRowIdx

    End Function

    ''' <summary>
    ''' Sheet間コピー（元シートの全中身）
    ''' </summary>
    ''' <param name="prmFromSheet"></param>
    ''' <param name="prmToSheet"></param>
    ''' <remarks></remarks>
    Public Sub CopyToEx(ByVal prmFromSheet As SheetView, ByRef prmToSheet As SheetView)
        ' Copies from (0,0) through the last row and column that hold data to (0,0) of the target.
        ' Only text is copied.
        CopyToEx(prmFromSheet, prmToSheet, _
                               0, 0, _
                               prmFromSheet.GetLastNonEmptyRow(NonEmptyItemFlag.Data), prmFromSheet.GetLastNonEmptyColumn(NonEmptyItemFlag.Data), _
                               0, 0)
    End Sub
    ''' <summary>
    ''' Sheet間コピー
    ''' </summary>
    ''' <param name="prmFromSheet"></param>
    ''' <param name="prmToSheet"></param>
    ''' <param name="prmFromRow1">コピー元開始Row</param>
    ''' <param name="prmFromCol1">コピー元開始Col</param>
    ''' <param name="prmFromRow2">コピー元終了Row</param>
    ''' <param name="prmFromCol2">コピー元終了Col</param>
    ''' <param name="prmToRow">コピーされる側</param>
    ''' <param name="prmToCol">コピーされる側</param>
    ''' <remarks></remarks>
    Public Sub CopyToEx(ByVal prmFromSheet As SheetView, ByRef prmToSheet As SheetView,
                  ByVal prmFromRow1 As Integer, ByVal prmFromCol1 As Integer, ByVal prmFromRow2 As Integer, ByVal prmFromCol2 As Integer,
                  ByVal prmToRow As Integer, ByVal prmToCol As Integer)

        For r As Integer = prmFromRow1 To prmFromRow2
            For c As Integer = prmFromCol1 To prmFromCol2
                ' The target is offset by the distance from prmFromRow1 and prmFromCol1. Copying
                ' rows 5-7 with prmToRow 0 writes rows 0-2. Only text is copied.
                prmToSheet.Cells(prmToRow + r - prmFromRow1, prmToCol + c - prmFromCol1).Text = prmFromSheet.Cells(r, c).Text
            Next c
        Next r
    End Sub
    ''' <summary>
    ''' Sheet間コピー
    ''' </summary>
    ''' <param name="prmFromSheet"><para>コピー元Sheet</para></param>
    ''' <param name="prmToSheet"><para>コピーされる側</para></param>
    ''' <param name="prmFromRow1"><para>Spreadのコピー元開始Row</para></param>
    ''' <param name="prmFromRow2"><para>Spreadのコピー元終了Row</para></param>
    ''' <param name="prm列名2IDX"><para>列名、列インデックスのSet</para></param>
    ''' <param name="prm非表示"><para>スキップするrowの列名リスト</para></param>
    ''' <param name="prmToRow">コピーされる側</param>
    ''' <param name="prmToCol">コピーされる側</param>
    ''' <remarks>prm列名2IDXごとにコピーする</remarks>
    Public Sub CopyToEx(ByVal prmFromSheet As SheetView, ByRef prmToSheet As SheetView,
              ByVal prmFromRow1 As Integer, ByVal prmFromRow2 As Integer, ByVal prm列名2IDX As Dictionary(Of String, Integer), ByVal prm非表示() As String,
              ByVal prmToRow As Integer, ByVal prmToCol As Integer)
        ' Source columns come from the dictionary values in enumeration order. Names matching
        ' prm非表示 are skipped before anything is written or PP is called, and toCol restarts for
        ' every source row.
        Dim toCol As Integer
        For fromRow As Integer = prmFromRow1 To prmFromRow2
            toCol = 0

            For Each kvp As KeyValuePair(Of String, Integer) In prm列名2IDX
                If prm非表示 Is Nothing OrElse False = ExistIn(Of String)(kvp.Key, prm非表示) Then
                    prmToSheet.Cells(prmToRow + fromRow - prmFromRow1, prmToCol + toCol).Text = prmFromSheet.Cells(fromRow, kvp.Value).Text
                    PP(toCol)
                End If
            Next kvp
        Next fromRow

    End Sub
    'Spread の｛数値入力の際の遷移方向＝右方向｝
    Public Sub ToNextCellEx(ByRef prmSpd As FarPoint.Win.Spread.FpSpread)
        ' Plain Enter is mapped in both the ancestor-of-focused and the focused input maps. It
        ' then moves to the next column, wrapping at the row end, whether a cell editor or the
        ' grid itself has focus.
        prmSpd.GetInputMap(InputMapMode.WhenAncestorOfFocused).Put(New Keystroke(Keys.Enter, Keys.None), _
            FarPoint.Win.Spread.SpreadActions.MoveToNextColumnWrap)
        prmSpd.GetInputMap(InputMapMode.WhenFocused).Put(New Keystroke(Keys.Enter, Keys.None), _
            FarPoint.Win.Spread.SpreadActions.MoveToNextColumnWrap)
    End Sub
    Public Sub LockColsEx(ByRef prmSht As SheetView, ByVal ParamArray prmLockCols() As Integer)
        ' Each listed column is locked and none is unlocked; an empty list does nothing.
        For c As Integer = 0 To prmLockCols.GetUpperBound(0)
            prmSht.Columns(prmLockCols(c)).Locked = True
        Next c
    End Sub

    ''' <summary>
    ''' [H23.2.3]１桁追加
    ''' </summary>
    ''' <param name="prmRow">Ｓｐｒｅａｄのカラムは１始まり</param>
    ''' <param name="prmCol">Ａ始まり</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function rc2a1(ByVal prmRow As Integer, ByVal prmCol As Integer) As String
        ' prmCol is 0-based: 0 gives A, 25 Z, 26 AA (26 \ 26 = 1, 26 Mod 26 = 0) and 701 ZZ. Past
        ' 701 the first character runs beyond Z. The row is appended as passed, so rc2a1(3, 27) is
        ' AB3.
        Dim iuCol As Integer = prmCol \ 26
        Dim idCol As Integer = prmCol Mod 26

        Dim strCol As String
        If iuCol > 0 Then
            strCol = Chr(65 + iuCol - 1) & Chr(65 + idCol)
        Else
            strCol = Chr(65 + idCol)
        End If
        Return strCol & Format(prmRow)
    End Function

    ''' <summary>
    ''' Passing prm設置 False unlocks the column; the default locks it.
    ''' </summary>
    Public Sub Lock1列Ex(ByRef prmSht As SheetView, ByVal prmCol As Integer, Optional ByVal prm設置 As Boolean = True)
        prmSht.Columns(prmCol).Locked = prm設置
    End Sub
    ''' <summary>
    ''' Passing prm設置 False unlocks the single cell; the default locks it.
    ''' </summary>
    Public Sub LockCellEx(ByRef prmSht As SheetView, ByVal prmRow As Integer, ByVal prmCol As Integer, Optional ByVal prm設置 As Boolean = True)
        prmSht.Cells(prmRow, prmCol).Locked = prm設置
    End Sub

End Module
