' Stand-in for Microsoft.Office.Interop.Word (automation of the Word host program).
' Replaces the Word interop assembly with a plain in-memory text document: no Word is started.
' Text model: the document is a string whose paragraphs end with a paragraph mark (vbCr; CrLf and
' Lf are stored as one mark). A new document holds one empty paragraph. Ranges are live: inserting
' text moves the ranges after the insertion point, and the inserting range grows to cover the text.
' A paragraph from Paragraphs.Add is a new last paragraph whose Range is the (empty) text before its
' mark, so InsertAfter on it fills that paragraph. "Sentences" are taken to be lines (text up to and
' including a paragraph mark). SaveAs writes the text as UTF-8 plain text (table cells tab-separated);
' PrintOut prints it with the fonts set on the text (a preview window when there is no printer).
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text

Namespace Microsoft.Office.Interop.Word

    Public Enum WdSeparatorType
        wdSeparatorEnDash
    End Enum
    Public Enum WdTableFormat
        wdTableFormatClassic1
    End Enum
    Public Enum WdRowAlignment
        wdAlignRowLeft
        wdAlignRowCenter
    End Enum
    Public Enum WdParagraphAlignment
        wdAlignParagraphLeft
        wdAlignParagraphRight
    End Enum
    Public Enum WdSaveOptions
        wdDoNotSaveChanges
    End Enum

    ''' <summary>The Word program that holds the open documents. No program runs: it only lists them.</summary>
    Public Class Application
        Friend Shared ReadOnly Running As New Application
        Public ReadOnly Property Documents As New List(Of Document)

        Public Sub Quit()
            Documents.Clear()
        End Sub
    End Class

    Public Class Document
        Friend ReadOnly Content As New StringBuilder(vbCr)
        Friend ReadOnly Ranges As New List(Of Range)
        ''' <summary>Font settings in the order made: the span they were made on, property name, value.</summary>
        Friend ReadOnly FontRuns As New List(Of (Span As Range, Prop As String, Value As Object))

        Public ReadOnly Property PageSetup As New PageSetup
        Public ReadOnly Property Paragraphs As Paragraphs

        Public ReadOnly Property Application As Application = Word.Application.Running

        Public Sub New()
            Paragraphs = New Paragraphs(Me)
            Application.Documents.Add(Me)
        End Sub

        ''' <summary>Closes the document; nothing is saved but what SaveAs wrote.</summary>
        Public Sub Close(Optional SaveChanges As Object = Nothing)
            Application.Documents.Remove(Me)
        End Sub

        Public Function Range(Optional start As Integer = 0, Optional [end] As Integer = -1) As Range
            Return New Range(Me, start, If([end] < 0, Content.Length, [end]), True)
        End Function

        Public ReadOnly Property Sentences(index As Integer) As Range
            Get
                Return SentenceIn(0, Content.Length, index)
            End Get
        End Property

        ''' <summary>The index-th (1-based) line within [a, b); an empty range at b when there is none.</summary>
        Friend Function SentenceIn(a As Integer, b As Integer, index As Integer) As Range
            Dim s As Integer = a
            For i As Integer = 1 To index
                If s >= b Then Exit For
                Dim e As Integer = s
                While e < b AndAlso Content(e) <> vbCr : e += 1 : End While
                e = Math.Min(e + 1, b)
                If i = index Then Return New Range(Me, s, e, False)
                s = e
            Next
            Return New Range(Me, b, b, False)
        End Function

        ''' <summary>Inserts text at the end (or start) of r, moves the other ranges and grows r over the text.</summary>
        Friend Sub Insert(r As Range, text As String, atEnd As Boolean)
            If String.IsNullOrEmpty(text) Then Exit Sub
            text = text.Replace(vbCrLf, vbCr).Replace(vbLf, vbCr)
            Dim p As Integer = Math.Min(If(atEnd, r.End, r.Start), Content.Length - 1)  ' never after the final mark
            Dim n As Integer = text.Length, oldStart As Integer = r.Start
            Content.Insert(p, text)
            For Each o As Range In Ranges.Concat({r}).Distinct()
                Dim st As Integer = o.Start, en As Integer = o.End
                o.SetSpan(If(st >= p, st + n, st), If(en > p OrElse (en = p AndAlso st >= p), en + n, en))
            Next
            r.SetSpan(Math.Min(oldStart, p), Math.Max(r.End, p + n))
        End Sub

        Public Sub SaveAs(FileName As Object)
            File.WriteAllText(CStr(FileName), Content.ToString().Replace(vbCr, vbCrLf), Encoding.UTF8)
        End Sub

        ''' <summary>
        ''' Prints the text on the default printer. Where no printer is installed it shows the pages in a
        ''' preview window instead. (PrintPreviewDialog needs a printer too: under Mono it only reports
        ''' "No printers are installed". So the pages are drawn on A4-sized bitmaps.) It always returns
        ''' after printing, as Background False asks.
        ''' </summary>
        Public Sub PrintOut(Optional Background As Object = Nothing)
            Dim paras() As String = Content.ToString(0, Content.Length - 1).Split(CChar(vbCr))
            Dim nextPara As Integer, nextPos As Integer
            Dim ml As Integer = CInt(PageSetup.LeftMargin * 100 / 72), mr As Integer = CInt(PageSetup.RightMargin * 100 / 72)
            Dim mt As Integer = CInt(PageSetup.TopMargin * 100 / 72), mb As Integer = CInt(PageSetup.BottomMargin * 100 / 72)
            ' Draws the next page into bounds b (1/100 inch units); True while paragraphs remain.
            Dim drawPage = Function(g As Graphics, b As Rectangle) As Boolean
                               Dim y As Single = b.Top
                               Using sf As New StringFormat
                                   sf.SetTabStops(0, Enumerable.Repeat(60.0F, 40).ToArray())
                                   While nextPara < paras.Length
                                       Using f As System.Drawing.Font = FontAt(nextPos)
                                           Dim t As String = paras(nextPara)
                                           Dim h As Single = If(t = "", f.GetHeight(g), g.MeasureString(t, f, b.Width, sf).Height)
                                           If y + h > b.Bottom AndAlso y > b.Top Then Return True
                                           g.DrawString(t, f, Brushes.Black, New RectangleF(b.Left, y, b.Width, h), sf)
                                           y += h
                                       End Using
                                       nextPos += paras(nextPara).Length + 1
                                       nextPara += 1
                                   End While
                               End Using
                               Return False
                           End Function
            If PrinterSettings.InstalledPrinters.Count > 0 Then
                Using pd As New PrintDocument
                    pd.DocumentName = "Word"
                    pd.DefaultPageSettings.Margins = New Margins(ml, mr, mt, mb)
                    AddHandler pd.PrintPage, Sub(sender As Object, e As PrintPageEventArgs) e.HasMorePages = drawPage(e.Graphics, e.MarginBounds)
                    pd.Print()
                End Using
                Exit Sub
            End If
            Dim pages As New List(Of Bitmap)
            Dim more As Boolean = True
            While more
                Dim bmp As New Bitmap(827, 1169)       ' A4 at 100 dpi: one pixel = 1/100 inch, as in printing
                bmp.SetResolution(100, 100)
                Using g As Graphics = Graphics.FromImage(bmp)
                    g.Clear(Color.White)
                    more = drawPage(g, New Rectangle(ml, mt, bmp.Width - ml - mr, bmp.Height - mt - mb))
                End Using
                pages.Add(bmp)
            End While
            Using frm As New Form With {.Text = "印刷プレビュー (プリンタがありません)", .Size = New Size(900, 800), .StartPosition = FormStartPosition.CenterScreen}
                Dim flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown,
                                                      .WrapContents = False, .BackColor = Color.Gray}
                For Each bmp As Bitmap In pages
                    flow.Controls.Add(New PictureBox With {.Image = bmp, .SizeMode = PictureBoxSizeMode.AutoSize, .Margin = New Padding(10)})
                Next
                frm.Controls.Add(flow)
                frm.ShowDialog()
            End Using
            pages.ForEach(Sub(bmp) bmp.Dispose())
        End Sub

        ''' <summary>The font at pos: for each property the last value set on a span covering pos.</summary>
        Private Function FontAt(pos As Integer) As System.Drawing.Font
            Dim name As String = "ＭＳ 明朝", size As Single = 10.5F, bold As Boolean
            For Each run In FontRuns
                If run.Span.Start <= pos AndAlso pos < run.Span.End Then
                    Select Case run.Prop
                        Case "Name" : name = CStr(run.Value)
                        Case "Size" : size = CSng(run.Value)
                        Case "Bold" : bold = CInt(run.Value) <> 0
                    End Select
                End If
            Next
            Return New System.Drawing.Font(name, size, If(bold, FontStyle.Bold, FontStyle.Regular))
        End Function
    End Class

    Public Class PageSetup
        Public Property LeftMargin As Single = 72
        Public Property RightMargin As Single = 72
        Public Property TopMargin As Single = 72
        Public Property BottomMargin As Single = 72
    End Class

    Public Class Paragraphs
        Private ReadOnly m_Doc As Document
        Friend Sub New(doc As Document)
            m_Doc = doc
        End Sub
        ''' <summary>Appends an empty paragraph at the end of the document.</summary>
        Public Function Add(Optional prmRange As Object = Nothing) As Paragraph
            Dim p As Integer = m_Doc.Content.Length
            m_Doc.Content.Append(vbCr)
            Return New Paragraph(New Range(m_Doc, p, p, True))
        End Function
    End Class

    Public Class Paragraph
        Friend Sub New(r As Range)
            Range = r
        End Sub
        Public ReadOnly Property Range As Range
    End Class

    Public Class Range
        Private ReadOnly m_Doc As Document
        Private m_Start, m_End As Integer
        Private m_Font As Font

        Friend Sub New(doc As Document, start As Integer, [end] As Integer, track As Boolean)
            m_Doc = doc
            SetSpan(start, [end])
            If track Then doc.Ranges.Add(Me)
        End Sub

        Friend Sub SetSpan(start As Integer, [end] As Integer)
            m_Start = Math.Max(0, Math.Min(start, m_Doc.Content.Length))
            m_End = Math.Max(m_Start, Math.Min([end], m_Doc.Content.Length))
        End Sub

        Public Property Start As Integer
            Get
                Return m_Start
            End Get
            Set(value As Integer)
                SetSpan(value, Math.Max(value, m_End))
            End Set
        End Property

        Public Property [End] As Integer
            Get
                Return m_End
            End Get
            Set(value As Integer)
                SetSpan(Math.Min(m_Start, value), value)
            End Set
        End Property

        Public Sub InsertAfter(Text As String)
            m_Doc.Insert(Me, Text, True)
        End Sub

        Public Sub InsertBefore(Text As String)
            m_Doc.Insert(Me, Text, False)
        End Sub

        Public ReadOnly Property Font As Font
            Get
                If m_Font Is Nothing Then m_Font = New Font(Me)
                Return m_Font
            End Get
        End Property

        ''' <summary>Records a font setting on the current span, as formatting the text it holds.</summary>
        Friend Sub FontChanged(prop As String, value As Object)
            If m_End > m_Start Then m_Doc.FontRuns.Add((New Range(m_Doc, m_Start, m_End, True), prop, value))
        End Sub

        Public ReadOnly Property ParagraphFormat As New ParagraphFormat

        Public ReadOnly Property Sentences(index As Integer) As Range
            Get
                Return m_Doc.SentenceIn(m_Start, m_End, index)
            End Get
        End Property

        ''' <summary>
        ''' Makes a table of the lines of the range. With NumColumns given, each line is cut at its last
        ''' NumColumns - 1 spaces or tabs (so only the first cell may contain spaces) and those become tabs;
        ''' without it, the line is cut at its tabs. Separator and the formatting arguments are not used.
        ''' </summary>
        Public Function ConvertToTable(Optional Separator As Object = Nothing, Optional NumRows As Object = Nothing,
                                       Optional NumColumns As Object = Nothing, Optional InitialColumnWidth As Object = Nothing,
                                       Optional Format As Object = Nothing, Optional ApplyBorders As Object = Nothing,
                                       Optional ApplyShading As Object = Nothing, Optional ApplyFont As Object = Nothing,
                                       Optional ApplyColor As Object = Nothing, Optional ApplyHeadingRows As Object = Nothing,
                                       Optional ApplyLastRow As Object = Nothing, Optional ApplyFirstColumn As Object = Nothing,
                                       Optional ApplyLastColumn As Object = Nothing, Optional AutoFit As Object = Nothing) As Table
            Dim c As StringBuilder = m_Doc.Content
            Dim tbl As New Table
            Dim s As Integer = m_Start
            While s < m_End
                Dim e As Integer = s
                While e < m_End AndAlso c(e) <> vbCr : e += 1 : End While
                If NumColumns IsNot Nothing Then
                    Dim cuts As Integer = CInt(NumColumns) - 1
                    For i As Integer = e - 1 To s Step -1
                        If cuts <= 0 Then Exit For
                        If c(i) = " "c OrElse c(i) = vbTab Then c(i) = CChar(vbTab) : cuts -= 1
                    Next
                End If
                Dim row As New List(Of Range)
                Dim cs As Integer = s
                For i As Integer = s To e
                    If i = e OrElse c(i) = vbTab Then row.Add(New Range(m_Doc, cs, i, False)) : cs = i + 1
                Next
                tbl.Cells.Add(row)
                s = e + 1
            End While
            Return tbl
        End Function
    End Class

    Public Class Font
        Private ReadOnly m_Owner As Range
        Private m_Name As String, m_Size As Single, m_Bold As Integer

        Friend Sub New(owner As Range)
            m_Owner = owner
        End Sub

        Public Property Name As String
            Get
                Return m_Name
            End Get
            Set(value As String)
                m_Name = value : m_Owner.FontChanged("Name", value)
            End Set
        End Property
        Public Property Size As Single
            Get
                Return m_Size
            End Get
            Set(value As Single)
                m_Size = value : m_Owner.FontChanged("Size", value)
            End Set
        End Property
        ''' <summary>0 = regular, non-zero (True = -1) = bold.</summary>
        Public Property Bold As Integer
            Get
                Return m_Bold
            End Get
            Set(value As Integer)
                m_Bold = value : m_Owner.FontChanged("Bold", value)
            End Set
        End Property
    End Class

    Public Class ParagraphFormat
        Public Property Alignment As WdParagraphAlignment
    End Class

    Public Class Table
        Friend ReadOnly Cells As New List(Of List(Of Range))
        Public ReadOnly Property Rows As New Rows

        ''' <summary>Cell (1-based row, column); a detached empty cell outside the table.</summary>
        Public Function Cell(Row As Integer, Column As Integer) As Cell
            If Row >= 1 AndAlso Row <= Cells.Count AndAlso Column >= 1 AndAlso Column <= Cells(Row - 1).Count Then
                Return New Cell(Cells(Row - 1)(Column - 1))
            End If
            Return New Cell(Nothing)
        End Function
    End Class

    Public Class Rows
        Public Property Alignment As WdRowAlignment
    End Class

    Public Class Cell
        Private m_Range As Range
        Friend Sub New(r As Range)
            m_Range = r
        End Sub
        Public ReadOnly Property Range As Range
            Get
                If m_Range Is Nothing Then m_Range = New Range(New Document, 0, 0, False)
                Return m_Range
            End Get
        End Property
    End Class

End Namespace
