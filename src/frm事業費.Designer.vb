<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm事業費
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage土地取得費 = New System.Windows.Forms.TabPage
        Me.TabPage施設建設 = New System.Windows.Forms.TabPage
        Me.TabPage什器備品 = New System.Windows.Forms.TabPage
        Me.TabPage設計料 = New System.Windows.Forms.TabPage
        Me.TabPage開業費 = New System.Windows.Forms.TabPage
        Me.TabPageその他 = New System.Windows.Forms.TabPage
        Me.FpSpd土地取得費 = New FarPoint.Win.Spread.FpSpread
        Me.FpSpd土地取得費_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.FpSpd施設建設 = New FarPoint.Win.Spread.FpSpread
        Me.FpSpd施設建設_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.FpSpd什器備品 = New FarPoint.Win.Spread.FpSpread
        Me.FpSpd什器備品_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.FpSpd設計料 = New FarPoint.Win.Spread.FpSpread
        Me.FpSpd設計料_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.FpSpd開業費 = New FarPoint.Win.Spread.FpSpread
        Me.FpSpd開業費_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.FpSpdその他 = New FarPoint.Win.Spread.FpSpread
        Me.FpSpdその他_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Label1 = New System.Windows.Forms.Label
        Me.FpSp事業費集計 = New FarPoint.Win.Spread.FpSpread
        Me.FpSp事業費集計_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Label2 = New System.Windows.Forms.Label
        Me.FpSpd項目名 = New FarPoint.Win.Spread.FpSpread
        Me.FpSpd項目名_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.EP事業費 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.btn終了 = New System.Windows.Forms.Button
        CType(Me.FpSpd土地取得費, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd土地取得費_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd施設建設, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd施設建設_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd什器備品, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd什器備品_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd設計料, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd設計料_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd開業費, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd開業費_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpdその他, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpdその他_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSp事業費集計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSp事業費集計_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd項目名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd項目名_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EP事業費, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage土地取得費.SuspendLayout()
        Me.TabPage施設建設.SuspendLayout()
        Me.TabPage什器備品.SuspendLayout()
        Me.TabPage設計料.SuspendLayout()
        Me.TabPage開業費.SuspendLayout()
        Me.TabPageその他.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage土地取得費)
        Me.TabControl1.Controls.Add(Me.TabPage施設建設)
        Me.TabControl1.Controls.Add(Me.TabPage什器備品)
        Me.TabControl1.Controls.Add(Me.TabPage設計料)
        Me.TabControl1.Controls.Add(Me.TabPage開業費)
        Me.TabControl1.Controls.Add(Me.TabPageその他)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Size = New System.Drawing.Size(560, 560)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.TabIndex = 0
        '
        'TabPage土地取得費
        '
        Me.TabPage土地取得費.Controls.Add(Me.FpSpd土地取得費)
        Me.TabPage土地取得費.Name = "TabPage土地取得費"
        Me.TabPage土地取得費.Location = New System.Drawing.Point(4, 25)
        Me.TabPage土地取得費.Size = New System.Drawing.Size(552, 531)
        Me.TabPage土地取得費.TabIndex = 0
        Me.TabPage土地取得費.Text = "土地取得費"
        Me.TabPage土地取得費.UseVisualStyleBackColor = True
        '
        'TabPage施設建設
        '
        Me.TabPage施設建設.Controls.Add(Me.FpSpd施設建設)
        Me.TabPage施設建設.Name = "TabPage施設建設"
        Me.TabPage施設建設.Location = New System.Drawing.Point(4, 25)
        Me.TabPage施設建設.Size = New System.Drawing.Size(552, 531)
        Me.TabPage施設建設.TabIndex = 1
        Me.TabPage施設建設.Text = "施設建設"
        Me.TabPage施設建設.UseVisualStyleBackColor = True
        '
        'TabPage什器備品
        '
        Me.TabPage什器備品.Controls.Add(Me.FpSpd什器備品)
        Me.TabPage什器備品.Name = "TabPage什器備品"
        Me.TabPage什器備品.Location = New System.Drawing.Point(4, 25)
        Me.TabPage什器備品.Size = New System.Drawing.Size(552, 531)
        Me.TabPage什器備品.TabIndex = 2
        Me.TabPage什器備品.Text = "什器備品"
        Me.TabPage什器備品.UseVisualStyleBackColor = True
        '
        'TabPage設計料
        '
        Me.TabPage設計料.Controls.Add(Me.FpSpd設計料)
        Me.TabPage設計料.Name = "TabPage設計料"
        Me.TabPage設計料.Location = New System.Drawing.Point(4, 25)
        Me.TabPage設計料.Size = New System.Drawing.Size(552, 531)
        Me.TabPage設計料.TabIndex = 3
        Me.TabPage設計料.Text = "設計料"
        Me.TabPage設計料.UseVisualStyleBackColor = True
        '
        'TabPage開業費
        '
        Me.TabPage開業費.Controls.Add(Me.FpSpd開業費)
        Me.TabPage開業費.Name = "TabPage開業費"
        Me.TabPage開業費.Location = New System.Drawing.Point(4, 25)
        Me.TabPage開業費.Size = New System.Drawing.Size(552, 531)
        Me.TabPage開業費.TabIndex = 4
        Me.TabPage開業費.Text = "開業費"
        Me.TabPage開業費.UseVisualStyleBackColor = True
        '
        'TabPageその他
        '
        Me.TabPageその他.Controls.Add(Me.FpSpdその他)
        Me.TabPageその他.Name = "TabPageその他"
        Me.TabPageその他.Location = New System.Drawing.Point(4, 25)
        Me.TabPageその他.Size = New System.Drawing.Size(552, 531)
        Me.TabPageその他.TabIndex = 5
        Me.TabPageその他.Text = "その他"
        Me.TabPageその他.UseVisualStyleBackColor = True
        '
        'FpSpd土地取得費
        '
        Me.FpSpd土地取得費.AccessibleDescription = "FpSpd土地取得費, Sheet1, Row 0, Column 0, "
        Me.FpSpd土地取得費.BackColor = System.Drawing.SystemColors.Control
        Me.FpSpd土地取得費.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.FpSpd土地取得費.Name = "FpSpd土地取得費"
        Me.FpSpd土地取得費.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpd土地取得費_Sheet1})
        Me.FpSpd土地取得費.Location = New System.Drawing.Point(6, 6)
        Me.FpSpd土地取得費.Size = New System.Drawing.Size(540, 518)
        Me.FpSpd土地取得費.TabIndex = 0
        '
        'FpSpd土地取得費_Sheet1
        '
        Me.FpSpd土地取得費_Sheet1.Reset()
        Me.FpSpd土地取得費_Sheet1.SheetName = "Sheet1"
        Me.FpSpd土地取得費_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpd土地取得費_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        '
        'FpSpd施設建設
        '
        Me.FpSpd施設建設.AccessibleDescription = "FpSpd施設建設, Sheet1, Row 0, Column 0, "
        Me.FpSpd施設建設.BackColor = System.Drawing.SystemColors.Control
        Me.FpSpd施設建設.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.FpSpd施設建設.Name = "FpSpd施設建設"
        Me.FpSpd施設建設.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpd施設建設_Sheet1})
        Me.FpSpd施設建設.Location = New System.Drawing.Point(6, 6)
        Me.FpSpd施設建設.Size = New System.Drawing.Size(540, 518)
        Me.FpSpd施設建設.TabIndex = 0
        '
        'FpSpd施設建設_Sheet1
        '
        Me.FpSpd施設建設_Sheet1.Reset()
        Me.FpSpd施設建設_Sheet1.SheetName = "Sheet1"
        Me.FpSpd施設建設_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpd施設建設_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        '
        'FpSpd什器備品
        '
        Me.FpSpd什器備品.AccessibleDescription = "FpSpd什器備品, Sheet1, Row 0, Column 0, "
        Me.FpSpd什器備品.BackColor = System.Drawing.SystemColors.Control
        Me.FpSpd什器備品.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.FpSpd什器備品.Name = "FpSpd什器備品"
        Me.FpSpd什器備品.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpd什器備品_Sheet1})
        Me.FpSpd什器備品.Location = New System.Drawing.Point(6, 6)
        Me.FpSpd什器備品.Size = New System.Drawing.Size(540, 518)
        Me.FpSpd什器備品.TabIndex = 0
        '
        'FpSpd什器備品_Sheet1
        '
        Me.FpSpd什器備品_Sheet1.Reset()
        Me.FpSpd什器備品_Sheet1.SheetName = "Sheet1"
        Me.FpSpd什器備品_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpd什器備品_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        '
        'FpSpd設計料
        '
        Me.FpSpd設計料.AccessibleDescription = "FpSpd設計料, Sheet1, Row 0, Column 0, "
        Me.FpSpd設計料.BackColor = System.Drawing.SystemColors.Control
        Me.FpSpd設計料.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.FpSpd設計料.Name = "FpSpd設計料"
        Me.FpSpd設計料.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpd設計料_Sheet1})
        Me.FpSpd設計料.Location = New System.Drawing.Point(6, 6)
        Me.FpSpd設計料.Size = New System.Drawing.Size(540, 518)
        Me.FpSpd設計料.TabIndex = 0
        '
        'FpSpd設計料_Sheet1
        '
        Me.FpSpd設計料_Sheet1.Reset()
        Me.FpSpd設計料_Sheet1.SheetName = "Sheet1"
        Me.FpSpd設計料_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpd設計料_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        '
        'FpSpd開業費
        '
        Me.FpSpd開業費.AccessibleDescription = "FpSpd開業費, Sheet1, Row 0, Column 0, "
        Me.FpSpd開業費.BackColor = System.Drawing.SystemColors.Control
        Me.FpSpd開業費.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.FpSpd開業費.Name = "FpSpd開業費"
        Me.FpSpd開業費.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpd開業費_Sheet1})
        Me.FpSpd開業費.Location = New System.Drawing.Point(6, 6)
        Me.FpSpd開業費.Size = New System.Drawing.Size(540, 518)
        Me.FpSpd開業費.TabIndex = 0
        '
        'FpSpd開業費_Sheet1
        '
        Me.FpSpd開業費_Sheet1.Reset()
        Me.FpSpd開業費_Sheet1.SheetName = "Sheet1"
        Me.FpSpd開業費_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpd開業費_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        '
        'FpSpdその他
        '
        Me.FpSpdその他.AccessibleDescription = "FpSpdその他, Sheet1, Row 0, Column 0, "
        Me.FpSpdその他.BackColor = System.Drawing.SystemColors.Control
        Me.FpSpdその他.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.FpSpdその他.Name = "FpSpdその他"
        Me.FpSpdその他.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpdその他_Sheet1})
        Me.FpSpdその他.Location = New System.Drawing.Point(6, 6)
        Me.FpSpdその他.Size = New System.Drawing.Size(540, 518)
        Me.FpSpdその他.TabIndex = 0
        '
        'FpSpdその他_Sheet1
        '
        Me.FpSpdその他_Sheet1.Reset()
        Me.FpSpdその他_Sheet1.SheetName = "Sheet1"
        Me.FpSpdその他_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpdその他_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        '
        'Label1
        '
        Me.Label1.Name = "Label1"
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(590, 37)
        Me.Label1.Text = "事業費集計（千円）"
        '
        'FpSp事業費集計
        '
        Me.FpSp事業費集計.AccessibleDescription = "FpSp事業費集計, Sheet1, Row 0, Column 0, "
        Me.FpSp事業費集計.BackColor = System.Drawing.SystemColors.Control
        Me.FpSp事業費集計.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.FpSp事業費集計.Name = "FpSp事業費集計"
        Me.FpSp事業費集計.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSp事業費集計_Sheet1})
        Me.FpSp事業費集計.Location = New System.Drawing.Point(590, 60)
        Me.FpSp事業費集計.Size = New System.Drawing.Size(260, 150)
        Me.FpSp事業費集計.TabIndex = 0
        '
        'FpSp事業費集計_Sheet1
        '
        Me.FpSp事業費集計_Sheet1.Reset()
        Me.FpSp事業費集計_Sheet1.SheetName = "Sheet1"
        Me.FpSp事業費集計_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSp事業費集計_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        '
        'Label2
        '
        Me.Label2.Name = "Label2"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(590, 237)
        Me.Label2.Text = "資金計画の表示名"
        '
        'FpSpd項目名
        '
        Me.FpSpd項目名.AccessibleDescription = "FpSpd項目名, Sheet1, Row 0, Column 0, "
        Me.FpSpd項目名.BackColor = System.Drawing.SystemColors.Control
        Me.FpSpd項目名.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.FpSpd項目名.Name = "FpSpd項目名"
        Me.FpSpd項目名.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpd項目名_Sheet1})
        Me.FpSpd項目名.Location = New System.Drawing.Point(590, 260)
        Me.FpSpd項目名.Size = New System.Drawing.Size(290, 130)
        Me.FpSpd項目名.TabIndex = 0
        '
        'FpSpd項目名_Sheet1
        '
        Me.FpSpd項目名_Sheet1.Reset()
        Me.FpSpd項目名_Sheet1.SheetName = "Sheet1"
        Me.FpSpd項目名_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpd項目名_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        '
        'EP事業費
        '
        Me.EP事業費.ContainerControl = Me
        '
        'btn終了
        '
        Me.btn終了.Name = "btn終了"
        Me.btn終了.Location = New System.Drawing.Point(802, 542)
        Me.btn終了.Size = New System.Drawing.Size(78, 30)
        Me.btn終了.Text = "閉じる"
        Me.btn終了.TabIndex = 3
        Me.btn終了.UseVisualStyleBackColor = True
        '
        'frm事業費
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(894, 584)
        Me.Controls.Add(Me.btn終了)
        Me.Controls.Add(Me.FpSpd項目名)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.FpSp事業費集計)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frm事業費"
        Me.Text = "事業費"
        CType(Me.FpSpd土地取得費, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd土地取得費_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd施設建設, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd施設建設_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd什器備品, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd什器備品_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd設計料, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd設計料_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd開業費, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd開業費_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpdその他, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpdその他_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSp事業費集計, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSp事業費集計_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd項目名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd項目名_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EP事業費, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage土地取得費.ResumeLayout(False)
        Me.TabPage施設建設.ResumeLayout(False)
        Me.TabPage什器備品.ResumeLayout(False)
        Me.TabPage設計料.ResumeLayout(False)
        Me.TabPage開業費.ResumeLayout(False)
        Me.TabPageその他.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage土地取得費 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage施設建設 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage什器備品 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage設計料 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage開業費 As System.Windows.Forms.TabPage
    Friend WithEvents TabPageその他 As System.Windows.Forms.TabPage
    Friend WithEvents FpSpd土地取得費 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpd土地取得費_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents FpSpd施設建設 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpd施設建設_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents FpSpd什器備品 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpd什器備品_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents FpSpd設計料 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpd設計料_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents FpSpd開業費 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpd開業費_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents FpSpdその他 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpdその他_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FpSp事業費集計 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSp事業費集計_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FpSpd項目名 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpd項目名_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents EP事業費 As System.Windows.Forms.ErrorProvider
    Friend WithEvents btn終了 As System.Windows.Forms.Button
End Class
