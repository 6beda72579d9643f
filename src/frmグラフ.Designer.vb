<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmグラフ
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.tblグラフデ_タBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RendarenDS = New zenvatro.RendarenDS
        Me.btn終了 = New System.Windows.Forms.Button
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.Button1 = New System.Windows.Forms.Button
        CType(Me.tblグラフデ_タBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RendarenDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblグラフデ_タBindingSource
        '
        Me.tblグラフデ_タBindingSource.DataMember = "tblGraph"
        Me.tblグラフデ_タBindingSource.DataSource = Me.RendarenDS
        '
        'RendarenDS
        '
        Me.RendarenDS.DataSetName = "RendarenDS"
        Me.RendarenDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btn終了
        '
        Me.btn終了.Location = New System.Drawing.Point(1103, 454)
        Me.btn終了.Name = "btn終了"
        Me.btn終了.Size = New System.Drawing.Size(69, 32)
        Me.btn終了.TabIndex = 1
        Me.btn終了.Text = "終了"
        Me.btn終了.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.tblグラフデ_タBindingSource, "年度", True))
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "RendarenDataSet_tblグラフデータ"
        ReportDataSource1.Value = Me.tblグラフデ_タBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "zenvatro.rptCashFlow.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1056, 748)
        Me.ReportViewer1.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(964, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(68, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "終了"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmグラフ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1056, 748)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.btn終了)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmグラフ"
        Me.Text = "グラフ"
        Me.TopMost = True
        CType(Me.tblグラフデ_タBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RendarenDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RendarenDS As zenvatro.RendarenDS
    Friend WithEvents btn終了 As System.Windows.Forms.Button
    Friend WithEvents tblグラフデ_タBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
