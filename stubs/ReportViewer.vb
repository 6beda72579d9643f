' Stand-in for Microsoft.Reporting.WinForms (the ReportViewer control and its local report).
' Replaces the Microsoft Report Viewer library. It renders no .rdlc report: RefreshReport shows
' the rows of the first data source (a BindingSource, DataTable, DataView or list) in a grid.
Imports System.Collections.ObjectModel
Imports System.Drawing.Printing

Namespace Microsoft.Reporting.WinForms

    Public Class ReportDataSource
        Public Sub New()
        End Sub
        Public Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub
        Public Property Name As String
        ''' <summary>The rows: a BindingSource, DataTable, DataView or any list a DataGridView can bind to.</summary>
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
        ''' <summary>Kept only; the embedded report definition is not read.</summary>
        Public Property ReportEmbeddedResource As String
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly m_Grid As New DataGridView With {
            .Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells}
        Private m_PrinterSettings As PrinterSettings

        Public Sub New()
            Controls.Add(m_Grid)
        End Sub

        Public ReadOnly Property LocalReport As New LocalReport

        ''' <summary>Printer settings for the report (created on first use).</summary>
        Public Property PrinterSettings As PrinterSettings
            Get
                If m_PrinterSettings Is Nothing Then m_PrinterSettings = New PrinterSettings()
                Return m_PrinterSettings
            End Get
            Set(value As PrinterSettings)
                m_PrinterSettings = value
            End Set
        End Property

        ''' <summary>Shows the rows of the first data source in the grid (an empty grid when there is none).</summary>
        Public Sub RefreshReport()
            Dim src As Object = If(LocalReport.DataSources.Count > 0, LocalReport.DataSources(0).Value, Nothing)
            m_Grid.DataSource = Nothing
            m_Grid.DataSource = src
            m_Grid.AutoResizeColumns()
        End Sub
    End Class

End Namespace
