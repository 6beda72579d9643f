' Builds a Word report of the plan's input data from the application's forms, then either saves it
' through a file dialog or prints it without saving. Both entry points create a new document, set
' its margins, and run the plan-summary, project-cost and remaining-section writers in that order.
' Each writer appends paragraphs to the end of the document, so that order is the order of the
' report. Sections are written by Spd2Word or その他Spd2Word: they walk the used rows of a
' spreadsheet sheet, turn each row into text through a row writer, insert the text in one step and
' then format it. A heading paragraph is reserved before each body paragraph and filled in
' afterwards, so headings stay above their bodies.
Option Compare Text
Option Explicit On
Imports Microsoft.Office.Interop
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions

''' <summary>
''' Holds one Word document at a time; each call to Word出力 or Word印刷 replaces it with a new document
''' before writing.
''' </summary>
Public Class clsWord
    Implements IDisposable

    ''' <summary>
    ''' The document every writer appends to; it must be set before any section writer or Rng取得
    ''' runs.
    ''' </summary>
    Private m_中村君DOC As Word.Document          'Word
    ''' <summary>
    ''' Collects the text of one whole section, as well as the prompt and save messages; the section
    ''' writers reset it before each sheet.
    ''' </summary>
    Private m_SB As New clsStringBuilder
    ''' <summary>
    ''' Holds the text of one row. It is kept apart from m_SB because row writers reset it while
    ''' m_SB is still collecting the section, and a shared buffer would lose that section text.
    ''' </summary>
    Private m_SBTmp As New clsStringBuilder

    ''' <summary>
    ''' Only drops the reference to the current document.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If m_中村君DOC IsNot Nothing Then m_中村君DOC = Nothing
    End Sub

    ''' <summary>
    ''' Asks whether to save; on Yes it builds the report and offers a save dialog.
    ''' </summary>
    Public Sub Word出力()

        m_SB.Conc("計算条件データをファイルに保存しますか。", True)
        m_SB.Conc("", False)
        m_SB.Conc("はい。保存します。", False)
        m_SB.Conc("いいえ。保存せずに印刷します。", False)
        ' Answering No prints the document through Word印刷 instead of saving it.
        If ETC.MyMessageBox(G_frmMain, m_SB.ToString, "データの保存", MessageBoxButtons.YesNo, MessageBoxIcon.Information, True) = Windows.Forms.DialogResult.No Then
            Word印刷()
            Exit Sub
        End If
        G_frmMain.Cursor = Cursors.WaitCursor
        ' Margins are in points: 50 on the left and 20 on the right, the same values Word印刷 uses.
        m_中村君DOC = New Word.Document
        m_中村君DOC.PageSetup.LeftMargin = CSng(50)
        m_中村君DOC.PageSetup.RightMargin = CSng(20)
        Try
            計画概要出力()
            事業費出力()
            その他出力()

            ' Cancelling the dialog, or leaving the name empty, skips saving without any message.
            With New SaveFileDialog
                .InitialDirectory = DataPath
                .Filter = "Word|*.doc|Wordx|*.docx"
                .Title = "Wordへの出力"
                If .ShowDialog() = Windows.Forms.DialogResult.OK AndAlso .FileName <> "" Then
                    m_中村君DOC.SaveAs(.FileName)
                    m_SB.Reset(100)
                    m_SB.ConcFormat("データをファイルを、{0}として保存しました。", .FileName)
                    ETC.StatusMessage(m_SB.ToString, MessageBoxIcon.Information)
                End If
            End With
        Catch ex As Exception
            ' Any failure while building or saving is logged and shown on the status line; the
            ' cursor is restored in Finally either way.
            Trace.WriteLine(ex.Message)
            ETC.StatusMessage("システムエラーです。管理者の報告してください。", MessageBoxIcon.Error)
        Finally
            G_frmMain.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Builds the same report as Word出力 into a new document, prints it in the foreground, then
    ''' closes it without saving.
    ''' </summary>
    Public Sub Word印刷()
        G_frmMain.Cursor = Cursors.WaitCursor
        m_中村君DOC = New Word.Document
        m_中村君DOC.PageSetup.LeftMargin = CSng(50)
        m_中村君DOC.PageSetup.RightMargin = CSng(20)
        Try
            計画概要出力()
            事業費出力()
            その他出力()
            ' Background:=False makes PrintOut return only after printing has been handed off, so
            ' the document is not closed while the print job is still running.
            m_中村君DOC.PrintOut(Background:=False)
        Catch ex As Exception
            Trace.WriteLine(ex.Message)
            ETC.StatusMessage("システムエラーです。管理者の報告してください。", MessageBoxIcon.Error)
        Finally
            If m_中村君DOC IsNot Nothing Then
                ' The application is read before Close, since the closed document object can no
                ' longer be asked for it.
                Dim app As Word.Application = m_中村君DOC.Application
                m_中村君DOC.Close(Word.WdSaveOptions.wdDoNotSaveChanges)
                m_中村君DOC = Nothing
                ' Word is quit only when no documents remain open in it, so any other open
                ' documents keep it running.
                If app.Documents.Count = 0 Then app.Quit()
            End If
            G_frmMain.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Writes the report title and the plan-summary sections: the building outline, the building
    ''' conditions plus the form's structure, zoning and district choices, the checked calculation
    ''' options, and the rates sheet.
    ''' </summary>
    Private Sub 計画概要出力()
        Dim cols() As Integer
        Dim log As clsStringBuilder

        Try

            Dim rng1 As Word.Range = Nothing
            Dim rng建築条件見出 As Word.Range
            Dim rng2 As Word.Range = Nothing
            Dim rng3 As Word.Range = Nothing
            Dim rng4 As Word.Range = Nothing



            Dim rng計画概要出力1 As Word.Range
            Dim rng計画概要出力2 As Word.Range = Nothing
            With m_中村君DOC
                ' In a new document the first sentence is the empty start of the body, so the
                ' title lands before everything else.
                rng計画概要出力1 = .Range(.Sentences(1).Start, .Sentences(1).End)
            End With
            前Rng書式設定(rng計画概要出力1, G_物件データ.P_表示計画名称 & "事業収支計画", "ＭＳ ゴシック", 20, True)


            '建築概要
            cols = {0, 1}
            ' No title is given, so no heading paragraph is reserved; columns 0 and 1 print as
            ' space-separated text.
            Spd2Word(AddressOf 行書出共通, "", rng計画概要出力2, G_frm計画概要.FpSpd計画概要1.Sheets(0), cols, "", 2)

            '建築条件
            cols = {0, 1, 2, 3, 4}
            ' Returns the reserved heading range and sets rng1 to the body paragraph, so the combo
            ' and list values below join the same body.
            rng建築条件見出 = Spd2Word(AddressOf 建築条件行書出, "建築条件", rng1, G_frm計画概要.FpSpd計画概要2.Sheets(0), cols, vbTab, 5)
            log = New clsStringBuilder
            With rng1

                log.Reset(100)
                ' The text starts with a line break so the first combo value begins on a new line
                ' after the sheet rows.
                log.NL()
                log.ConcFormat("{0}{1}", vbTab, G_frm計画概要.cmb建築構造.Text)
                log.ConcFormat("{0}{1}", vbTab, G_frm計画概要.cmb地域指定.Text)
                log.ConcFormat("{0}{1}", vbTab, G_frm計画概要.cmb防火区分.Text)
                log.Append(ControlChars.Tab & "地区", False)
                ' An empty district list prints 地区指定なし. When the list has items, only the selected
                ' ones print, each after two tabs, so a list with nothing selected leaves just 地区.
                If G_frm計画概要.lst地区.Items.Count = 0 Then
                    log.Conc(ControlChars.Tab & ControlChars.Tab & "地区指定なし", False)
                Else
                    For Each i As Integer In G_frm計画概要.lst地区.SelectedIndices
                        log.Conc(ControlChars.Tab & ControlChars.Tab & G_frm計画概要.lst地区.Items(i).ToString, False)
                    Next
                End If

                ' InsertAfter widens rng1 over the added text, so the body formatting that follows
                ' covers it too.
                .InsertAfter(log.ToString)

            End With
            本文書式設定(rng1)
            見出書式設定(rng建築条件見出, "")


            ' The heading paragraph is added before the body paragraph so the heading ends up
            ' above the options.
            rng3 = Rng取得()
            rng4 = Rng取得()
            With rng4
                log.Reset(100)
                ' The business type is always written: 法人 when that option is set, 個人 otherwise.
                ' Each checked box below adds its own fixed label after a tab.
                log.ConcFormat("{0}事業者区分{0}{1}", vbTab, If(G_frm計画概要.opt法人.Checked, "法人", "個人"))
                If G_frm計画概要.chk事業税計算.Checked Then log.Conc(ControlChars.Tab & "事業税計算", False)
                ' The consumption-tax entry also names the chosen method, 原則課税 or 簡易課税.
                If G_frm計画概要.chk消費税計算.Checked Then log.ConcFormat("{0}消費税計算{0}{1}", vbTab, If(G_frm計画概要.rb原則課税.Checked, "原則課税", "簡易課税"))
                If G_frm計画概要.chk経常利益累計.Checked Then log.Conc(ControlChars.Tab & "当期利益累計 計算", False)
                If G_frm計画概要.chk剰余金累計.Checked Then log.Conc(ControlChars.Tab & "留保金累計 計算", False)
                If G_frm計画概要.chk稼働率表示.Checked Then log.Conc(ControlChars.Tab & "稼働率表示", False)
                If G_frm計画概要.chk法人税率設定値使用.Checked Then log.Conc(ControlChars.Tab & "事業収支表保存", False)
                If G_frm計画概要.chk営業収入個別表示.Checked Then log.Conc(ControlChars.Tab & "不定期 営業収入 計算", False)
                If G_frm計画概要.chk営業支出個別表示.Checked Then log.Conc(ControlChars.Tab & "不定期 営業支出 計算", False)
                If G_frm計画概要.chk営業外収入個別表示.Checked Then log.Conc(ControlChars.Tab & "不定期 営業外収入 計算", False)
                If G_frm計画概要.chk営業外支出個別表示.Checked Then log.Conc(ControlChars.Tab & "不定期 営業外支出 計算", False)
                If G_frm計画概要.chkその他課税所得個別表示.Checked Then log.Conc(ControlChars.Tab & "その他課税所得 計算", False)
                If G_frm計画概要.chk手元資金個別表示.Checked Then log.Conc(ControlChars.Tab & "手元資金 計算", False)

                If log.Length > 0 Then
                    .InsertAfter(log.ToString)
                    本文書式設定(rng4)
                End If
            End With
            見出書式設定(rng3, "計算オプション")


            cols = {0, 1}
            ' Rates print one per line after a tab; 税率等行書出 picks the unit from each label.
            Spd2Word(AddressOf 税率等行書出, "税率等", rng2, G_frm計画概要.FpSpd係数.Sheets(0), cols, vbTab, -1)
        Catch ex As Exception
            Trace.WriteLine(ex.Message)
            ETC.StatusMessage("システムエラーです。管理者の報告してください。", MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the cost summary and five cost detail sheets, each under its own heading. rng is
    ''' overwritten by every call and ends up holding the last body paragraph.
    ''' </summary>
    Private Sub 事業費出力()
        Dim rng As Word.Range = Nothing

        Dim cols() As Integer = {0, 1}
        ' The summary sheet uses columns 0 and 1; the detail sheets below use columns 0 and 2.
        Spd2Word(AddressOf 事業費行書出, "事業費", rng, G_frm事業費.FpSp事業費集計.Sheets(0), cols, vbTab, -1)

        cols = {0, 2}
        Spd2Word(AddressOf 事業費行書出, "土地取得費", rng, G_frm事業費.FpSpd土地取得費.Sheets(0), cols, vbTab, 2)

        Spd2Word(AddressOf 事業費行書出, "施設建設費", rng, G_frm事業費.FpSpd施設建設_Sheet1, cols, vbTab, 2)

        Spd2Word(AddressOf 事業費行書出, "什器備品費", rng, G_frm事業費.FpSpd什器備品_Sheet1, cols, vbTab, 2)

        Spd2Word(AddressOf 事業費行書出, "設計コンサルタント料", rng, G_frm事業費.FpSpd設計料_Sheet1, cols, vbTab, 2)

        Spd2Word(AddressOf 事業費行書出, "その他", rng, G_frm事業費.FpSpdその他_Sheet1, cols, vbTab, 2)
    End Sub

    ''' <summary>
    ''' Writes the own-funds, deposit and long-term loan sheets as tab-aligned text, then the
    ''' operating income, operating expense, tax and depreciation sheets as Word tables.
    ''' </summary>
    Private Sub その他出力()
        Dim rng As Word.Range = Nothing
        Dim rng営業収入 As Word.Range = Nothing
        Dim rng営業支出 As Word.Range = Nothing
        Dim rng租税公課 As Word.Range = Nothing
        Dim cols() As Integer


        cols = {0, 3, 4}
        ' Columns 3 and 4 supply the amount and the year that 自己資金行書出 prints.
        Spd2Word(AddressOf 自己資金行書出, "自己資金", rng, G_frm事業資金.FpSpd自己資金_Sheet1, cols, vbTab, 2)
        Spd2Word(AddressOf 自己資金行書出, "敷金/保証金", rng, G_frm事業資金.FpSpd敷金保証金_Sheet1, cols, vbTab, 2)

        cols = {0, 3, 4, 5, 6, 7, 8, 9, 10}
        ' This row writer reads its cells by column name, so the list passed here only serves to
        ' find the last row to print.
        Spd2Word(AddressOf 長期_金利変更_行書出, "長期借入金（金利変更）", rng, G_frm事業資金.FpSpd長期借入金_Sheet1, cols, vbTab, 2)

        Dim prmIndent As String = ""

        ' These sheets print columns 0, 3, 4, 5 and 6, so each table gets five columns.
        cols = {0, 3, 4, 5, 6}
        その他Spd2Word("営業収入", rng営業収入, G_frm営業収入.FpSpd営業収入_Sheet1, cols, prmIndent)

        その他Spd2Word("営業支出", rng営業支出, G_frm営業支出.FpSpd営業支出_Sheet1, cols, prmIndent)

        その他Spd2Word("租税公課", rng租税公課, G_frm租税公課.FpSpd租税公課_Sheet1, cols, prmIndent)

        cols = {0, 3, 4, 5, 6}
        その他Spd2Word("減価償却", rng, G_frm減価償却.FpSpd減価償却_Sheet1, cols, prmIndent)

    End Sub

    ''' <summary>
    ''' Writes one sheet as a section. It optionally reserves a heading paragraph, then adds a body
    ''' paragraph and hands it back through rng. It builds the text of rows 0 to the last used row
    ''' with myfunc, inserts that text in one step and formats it. Returns the heading range, or
    ''' Nothing when タイトル is empty.
    ''' </summary>
    Private Function Spd2Word(myfunc As LineOut2, ByVal タイトル As String, ByRef rng As Word.Range, ByVal Spread As FarPoint.Win.Spread.SheetView,
                              cols() As Integer, ByVal indent As String, ByVal 印刷列 As Integer) As Word.Range
        Dim TmpRange As Word.Range = Nothing
        Dim 出力最終行 As Integer
        Dim OUT As String

        ' An empty column array has upper bound -1; nothing is written and rng keeps its old
        ' value.
        If cols.GetUpperBound(0) < 0 Then
            Return Nothing
        End If

        出力最終行 = GetUsedLastRowEx(Spread, FarPoint.Win.Spread.NonEmptyItemFlag.Data, True, cols)
        If 1 = 1 Then
            Try
                ' Reserving the heading paragraph before the body paragraph keeps the heading
                ' above the body once both are filled.
                If タイトル <> "" Then
                    TmpRange = Rng取得()
                End If
                With m_中村君DOC
                    Dim P As Word.Paragraph
                    P = .Paragraphs.Add()
                    rng = P.Range

                    m_SB.Reset(100)
                    ' If the last used row is below 0 the loop is skipped, and an empty body
                    ' paragraph still gets body formatting. Rows whose writer returns an empty
                    ' string are left out.
                    For row As Integer = 0 To 出力最終行
                        OUT = myfunc(rng, Spread, row, cols, indent)
                        If OUT <> "" Then
                            m_SB.Append(OUT, False)
                        End If
                    Next
                    ' Inserting the section in one step keeps the whole body in a single range for
                    ' the formatting call that follows.
                    rng.InsertAfter(m_SB.ToString)
                    本文書式設定(rng)

                    ' The heading text is written only after the body, into the paragraph reserved
                    ' earlier.
                    If タイトル <> "" Then
                        見出書式設定(TmpRange, タイトル)
                    End If

                End With
            Catch ex As Exception
                ' Errors are reported here and not passed on, so the caller carries on with the
                ' next section.
                Trace.WriteLine(ex.Message)
                ETC.StatusMessage("システムエラーです。管理者の報告してください。", MessageBoxIcon.Error)
            End Try

        End If
        Return TmpRange
    End Function
    ''' <summary>
    ''' Writes a sheet as a Word table: a fixed header line naming the columns, one space-separated
    ''' line per used row, then conversion to a centered table. It has no error handler of its own,
    ''' so errors go up to the one in Word出力 or Word印刷.
    ''' </summary>
    Private Function その他Spd2Word(ByVal prmタイトル As String, ByRef prmRng As Word.Range, ByVal prmSht As FarPoint.Win.Spread.SheetView,
                                     prmCols() As Integer, ByVal prmIndent As String) As Word.Range
        Dim TmpRange As Word.Range = Nothing
        Dim out As String
        Dim row As Integer
        Dim 出力最終行 As Integer

        出力最終行 = GetUsedLastRowEx(prmSht, FarPoint.Win.Spread.NonEmptyItemFlag.Data, True, prmCols)
        If 1 = 1 Then
            If prmタイトル <> "" Then
                TmpRange = Rng取得()
            End If
            With m_中村君DOC
                Dim P As Word.Paragraph

                P = .Paragraphs.Add()
                prmRng = P.Range
                m_SB.Reset(100)

                ' Under Option Compare Text, only the title 減価償却 gets the depreciation-period and
                ' method labels; every other title gets the renewal-year and increase-rate labels.
                If prmタイトル = "減価償却" Then
                    m_SB.ConcFormat("{0}項目名 金額（千円） 導入年（年） 償却年数（年） 償却方法{1}", prmIndent, vbTab)
                Else
                    m_SB.ConcFormat("{0}項目名 金額（千円） 導入年（年） 更新年（年） 上昇率（％）{1}", prmIndent, vbTab)
                End If

                ' Rows always go through 行書出共通, which joins cells with single spaces. Table
                ' conversion splits on those spaces, so a cell whose text holds a space yields
                ' extra pieces.
                For row = 0 To 出力最終行
                    out = 行書出共通(prmRng, prmSht, row, prmCols, prmIndent)
                    If out <> "" Then
                        m_SB.Append(out, False)
                    End If
                Next

                prmRng.InsertAfter(m_SB.ToString)
                本文書式設定(prmRng)

                If prmタイトル <> "" Then
                    見出書式設定(TmpRange, prmタイトル)
                End If
                ' Moving the start to the second sentence leaves the first sentence out of the
                ' table. Example: with a last used row of 4 and five columns, 表文字 gets 5 rows and
                ' 5 columns.
                prmRng.Start = prmRng.Sentences(2).Start
                表文字(prmRng, 出力最終行 + 1, prmCols.GetUpperBound(0) + 1)
            End With
        End If
        Return TmpRange
    End Function

    ''' <summary>
    ''' Joins the chosen cells of one row: the first cell as is, each later cell after one space,
    ''' and CrLf after the last. For cols {0,1} a row gives "A B" plus CrLf. With a single column,
    ''' no CrLf is added.
    ''' </summary>
    Private Function 行書出共通(ByRef prmRng As Word.Range, ByVal prmSht As FarPoint.Win.Spread.SheetView, ByVal prmRow As Integer,
                                 ByVal prmCols() As Integer, ByVal prmIndent As String) As String
        ' A negative row gives an empty string, which the callers skip.
        If prmRow < 0 Then
            Return ""
        End If
        Try
            ' Shares m_SBTmp with the other row writers; the returned string is taken before the
            ' next row resets it.
            m_SBTmp.Reset(100)
            If prmIndent <> "" Then
                m_SBTmp.Append(prmIndent, False)
            End If

            Dim MaxCol As Integer = prmCols.GetUpperBound(0)
            For ci As Integer = 0 To MaxCol
                If ci = 0 Then
                    m_SBTmp.Append(prmSht.Cells(prmRow, prmCols(ci)).Text, False)
                Else
                    If ci < MaxCol Then
                        m_SBTmp.AppendFormat(" {0}", prmSht.Cells(prmRow, prmCols(ci)).Text)
                    Else
                        m_SBTmp.AppendFormat(" {0}{1}", prmSht.Cells(prmRow, prmCols(ci)).Text, ControlChars.CrLf)
                    End If
                End If

            Next
        Catch ex As Exception
            行書出共通 = ""
            Trace.WriteLine("行書出" & ex.Message)
            ETC.StatusMessage("システムエラーです。管理者の報告してください。", MessageBoxIcon.Error)
        End Try

        Return m_SBTmp.ToString
    End Function

    ''' <summary>
    ''' Writes a building-conditions row from five columns: cell 0, two tabs, then cells 1 and 2
    ''' separated by a space. Cells 3 and 4 follow in parentheses when cell 3 has text; otherwise
    ''' the row ends with a line break. cols needs at least five entries.
    ''' </summary>
    Private Function 建築条件行書出(ByRef prmRng As Word.Range, ByVal prmSht As FarPoint.Win.Spread.SheetView, ByVal prmRow As Integer,
                                     ByVal prmCols() As Integer, ByVal prmIndent As String) As String
        m_SBTmp.Reset(100)
        If prmIndent <> "" Then
            m_SBTmp.Append(prmIndent, False)
        End If
        m_SBTmp.AppendFormat("{1}{0}{0}{2} {3}", ControlChars.Tab, prmSht.Cells(prmRow, prmCols(0)).Text,
                                prmSht.Cells(prmRow, prmCols(1)).Text, prmSht.Cells(prmRow, prmCols(2)).Text)
        If prmSht.Cells(prmRow, prmCols(3)).Text <> "" Then
            m_SBTmp.ConcFormat(" ({0} {1})", prmSht.Cells(prmRow, prmCols(3)).Text, prmSht.Cells(prmRow, prmCols(4)).Text)
        Else
            m_SBTmp.NL()
        End If
        Return m_SBTmp.ToString
    End Function

    ''' <summary>
    ''' Writes a label and its value separated by two tabs, with the unit chosen from the label: a
    ''' label containing 率 or 利息 gets " %", one containing 控除 gets " 千円", and any other label gets
    ''' no unit.
    ''' </summary>
    Private Function 税率等行書出(ByRef prmRng As Word.Range, ByVal prmSht As FarPoint.Win.Spread.SheetView, ByVal prmRow As Integer,
                             ByVal prmCols() As Integer, ByVal prmIndent As String) As String

        m_SBTmp.Reset(100)
        If prmIndent <> "" Then
            m_SBTmp.Append(prmIndent, False)
        End If
        ' The patterns are plain text, so IsMatch works as a contains test. Example: a label
        ' ending in 率 with value 3 gives the label, two tabs, and "3 %".
        If Regex.IsMatch(prmSht.Cells(prmRow, prmCols(0)).Text, "率") OrElse Regex.IsMatch(prmSht.Cells(prmRow, prmCols(0)).Text, "利息") Then
            m_SBTmp.ConcFormat("{1}{0}{0}{2} %", ControlChars.Tab, prmSht.Cells(prmRow, prmCols(0)).Text,
                                prmSht.Cells(prmRow, prmCols(1)).Text)
        ElseIf Regex.IsMatch(prmSht.Cells(prmRow, prmCols(0)).Text, "控除") Then
            m_SBTmp.ConcFormat("{1}{0}{0}{2} 千円", ControlChars.Tab, prmSht.Cells(prmRow, prmCols(0)).Text,
                                prmSht.Cells(prmRow, prmCols(1)).Text)
        Else
            m_SBTmp.ConcFormat("{1}{0}{0}{2}", ControlChars.Tab, prmSht.Cells(prmRow, prmCols(0)).Text,
                            prmSht.Cells(prmRow, prmCols(1)).Text)
        End If
        Return m_SBTmp.ToString
    End Function

    ''' <summary>
    ''' Same layout as 税率等行書出, but every label without 率 or 利息 gets " 千円", since the 控除 branch and
    ''' the default produce the same text.
    ''' </summary>
    Private Function 事業費行書出(ByRef prmRng As Word.Range, ByVal prmSht As FarPoint.Win.Spread.SheetView, ByVal prmRow As Integer,
                                 ByVal prmCols() As Integer, ByVal prmIndent As String) As String
        m_SBTmp.Reset(100)
        If prmIndent <> "" Then
            m_SBTmp.Append(prmIndent, False)
        End If
        If Regex.IsMatch(prmSht.Cells(prmRow, prmCols(0)).Text, "率|利息") Then
            m_SBTmp.ConcFormat("{1}{0}{0}{2} %", ControlChars.Tab, prmSht.Cells(prmRow, prmCols(0)).Text,
                                prmSht.Cells(prmRow, prmCols(1)).Text)
        ElseIf Regex.IsMatch(prmSht.Cells(prmRow, prmCols(0)).Text, "控除") Then
            m_SBTmp.ConcFormat("{1}{0}{0}{2} 千円", ControlChars.Tab, prmSht.Cells(prmRow, prmCols(0)).Text,
                               prmSht.Cells(prmRow, prmCols(1)).Text)
        Else
            m_SBTmp.ConcFormat("{1}{0}{0}{2} 千円", ControlChars.Tab, prmSht.Cells(prmRow, prmCols(0)).Text,
                               prmSht.Cells(prmRow, prmCols(1)).Text)
        End If

        Return m_SBTmp.ToString
    End Function

    ''' <summary>
    ''' Writes an own-funds or deposit row: the name, two tabs, and the amount from the second
    ''' listed column in thousands of yen. After a tab comes the year from the third listed column.
    ''' </summary>
    Private Function 自己資金行書出(ByRef prmRng As Word.Range, ByVal prmSht As FarPoint.Win.Spread.SheetView, ByVal prmRow As Integer,
                                 ByVal prmCols() As Integer, ByVal prmIndent As String) As String
        m_SBTmp.Reset(100)
        If prmIndent <> "" Then
            m_SBTmp.Append(prmIndent, False)
        End If

        '10文字をタブ=5つ分。6つ目の末尾に行末。
        '行の始まりは、タブ×1＋文字．、行末。
        m_SBTmp.ConcFormat("{1}{0}{0}金額　　{2} 千円、{0}導入年　　{3} 年", ControlChars.Tab, prmSht.Cells(prmRow, prmCols(0)).Text,
                           prmSht.Cells(prmRow, prmCols(1)).Text, prmSht.Cells(prmRow, prmCols(2)).Text)

        Return m_SBTmp.ToString
    End Function

    ''' <summary>
    ''' Writes one long-term loan row in three parts: name, amount and rate; repayment period and
    ''' method; interest and principal deferment periods. The second and third parts start with
    ''' three tabs to line up under the first.
    ''' </summary>
    Private Function 長期_金利変更_行書出(ByRef prmRng As Word.Range, ByVal prmSht As FarPoint.Win.Spread.SheetView, ByVal prmRow As Integer,
                                 ByVal prmCols() As Integer, ByVal prmIndent As String) As String
        ' Cells are found by name through the form's column map rather than through prmCols. Each
        ' key used below must exist in the map, or the Dictionary indexer throws.
        Dim SCOL As Dictionary(Of String, Integer)
        SCOL = G_frm事業資金.Sht列名2IDX借入金


        '10文字をタブ=5つ分。6つ目の末尾に行末。
        '行の始まりは、タブ×1＋文字．、行末。
        m_SBTmp.Reset(100)
        ' The indent goes only before the first part.
        If prmIndent <> "" Then
            m_SBTmp.Append(prmIndent, False)
        End If
        m_SBTmp.ConcFormat("{1}{0}{0}金額　{2} 千円、{0}金利　{3} ％",
                           ControlChars.Tab, prmSht.Cells(prmRow, SCOL("項目名")).Text,
                           prmSht.Cells(prmRow, SCOL("金額")).Text,
                           prmSht.Cells(prmRow, SCOL("年利")).Text)
        m_SBTmp.ConcFormat("{0}{0}{0}返済期間　{1}年、{0}返済方法　{2}",
                           ControlChars.Tab,
                           prmSht.Cells(prmRow, SCOL("返済期間")).Text,
                           prmSht.Cells(prmRow, SCOL("返済方法")).Text)
        m_SBTmp.ConcFormat("{0}{0}{0}利子据置期間　{1}年、{0}元金据置期間　{2}年",
                           ControlChars.Tab,
                           prmSht.Cells(prmRow, SCOL("利子据置")).Text,
                           prmSht.Cells(prmRow, SCOL("元金据置")).Text)
        Return m_SBTmp.ToString
    End Function

    ''' <summary>
    ''' Appends an empty paragraph at the end of the document and returns its range; callers use it
    ''' to reserve a heading slot before the body paragraph is added.
    ''' </summary>
    Public Function Rng取得() As Word.Range
        Dim r As Word.Range
        Dim P As Word.Paragraph

        With m_中村君DOC

            P = .Paragraphs.Add()
            r = P.Range

            Return r
        End With
    End Function

    ''' <summary>
    ''' Heading style: Pos.None inserts the text with no line break, in 11 pt bold Gothic by
    ''' default.
    ''' </summary>
    Public Sub 見出書式設定(ByRef prmRng As Word.Range, ByVal prmMsg As String,
                           Optional prmフォント As String = "ＭＳ ゴシック", Optional prmサイズ As Integer = 11, Optional prm太字 As Boolean = True)
        Rng書式設定(prmRng, prmMsg, prmフォント, prmサイズ, prm太字, Pos.None)
    End Sub
    ''' <summary>
    ''' Body style: no text is passed, so only the font is set, 10 pt Mincho, not bold.
    ''' </summary>
    Public Sub 本文書式設定(ByRef prmRng As Word.Range, Optional prmフォント As String = "ＭＳ 明朝", Optional prmサイズ As Integer = 10, Optional prm太字 As Boolean = False)
        Rng書式設定(prmRng, "", prmフォント, prmサイズ, prm太字, Pos.After)
    End Sub

    ''' <summary>
    ''' Puts the text and a line break in front of the range; used for the report title.
    ''' </summary>
    Public Sub 前Rng書式設定(ByRef prmRng As Word.Range, ByVal prm項目名 As String, ByVal prmフォント As String, ByVal prmサイズ As Integer,
                             ByVal prm太字 As Boolean)
        Rng書式設定(prmRng, prm項目名, prmフォント, prmサイズ, prm太字, Pos.Before)
    End Sub
    ''' <summary>
    ''' Inserts prmMsg where prmPosition says, then sets the font on the range. An empty prmMsg
    ''' skips the insert, so the call only formats.
    ''' </summary>
    Public Sub Rng書式設定(ByRef prmRng As Word.Range, ByVal prmMsg As String,
                            prmフォント As String, prmサイズ As Integer, prm太字 As Boolean,
                            Optional prmPosition As Pos = Pos.After)
        Dim r As Word.Range = prmRng


        If prmMsg <> "" Then
            Select Case prmPosition
                Case Pos.After
                    r.InsertAfter(prmMsg & ControlChars.CrLf)
                Case Pos.Before
                    r.InsertBefore(prmMsg & ControlChars.CrLf)
                Case Else
                    r.InsertAfter(prmMsg)
            End Select

        End If
        ' InsertAfter and InsertBefore widen the range over the new text, so the font reaches it
        ' too.
        With r.Font
            .Name = prmフォント
            .Size = prmサイズ
            ' CInt(True) is -1 and CInt(False) is 0, which Word reads as true and false.
            .Bold = CInt(prm太字)
        End With

    End Sub

    ''' <summary>
    ''' Turns the space-separated lines in the range into a Word table of prmRow rows and prmCol
    ''' columns. It then centers the table and right-aligns every column except the first.
    ''' </summary>
    Public Sub 表文字(ByVal prmRng As Word.Range, ByVal prmRow As Integer, ByVal prmCol As Integer)
        Try
            Dim rng As Word.Range = prmRng
            With rng
                ' The font is set before conversion so the table cells carry it.
                .Font.Bold = False
                .Font.Size = 10.5
                .Font.Name = "ＭＳ ゴシック"
            End With
            ' Splits cells on a single space and applies a classic table format.
            Dim wtbl As Word.Table = rng.ConvertToTable(" ", prmRow, prmCol, , Word.WdTableFormat.wdTableFormatClassic1,
                                                        True, True, True, True, True, False, True, False, True)
            With wtbl
                .Rows.Alignment = Word.WdRowAlignment.wdAlignRowCenter

                ' Word table indices start at 1, and column 1 keeps its alignment. Example: 5 rows
                ' by 5 columns right-aligns 20 cells.
                For ri As Integer = 1 To prmRow
                    For ci As Integer = 2 To prmCol
                        .Cell(ri, ci).Range.ParagraphFormat.Alignment = Word.WdParagraphAlignment.wdAlignParagraphRight
                    Next
                Next
            End With
        Catch ex As Exception
            ' Errors are reported on the status line and not passed on, so the rest of the report
            ' is still written.
            Trace.WriteLine(ex.Message)
            ETC.StatusMessage("システムエラーです。管理者の報告してください。", MessageBoxIcon.Error)
        End Try
    End Sub

#Region "データ保存処理"

    Delegate Function LineOut(ByRef rng As Word.Range, ByVal Spread As FarPoint.Win.Spread.SheetView, ByVal Row As Integer,
                              ByVal cols() As Integer, ByVal indent As String, ByVal 印刷列 As Integer) As String
    ''' <summary>
    ''' The signature every row writer in this class matches: it returns one row's text for the
    ''' given sheet row, using the listed columns and the indent.
    ''' </summary>
    Delegate Function LineOut2(ByRef rng As Word.Range, ByVal Spread As FarPoint.Win.Spread.SheetView, ByVal Row As Integer,
                              ByVal cols() As Integer, ByVal indent As String) As String
    ''' <summary>
    ''' Where Rng書式設定 places text: Before and After add a trailing CrLf, while None inserts the text
    ''' alone.
    ''' </summary>
    Public Enum Pos
        Before
        After
        None
    End Enum

#End Region


End Class
