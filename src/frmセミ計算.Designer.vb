Imports FarPoint.Win.Spread.CellType

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmセミ計算
    Inherits System.Windows.Forms.Form

    'Form は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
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
        Dim cctStart As CurrencyCellType = New CurrencyCellType
        Dim CurrencyCellType1 As FarPoint.Win.Spread.CellType.CurrencyCellType
        Dim CurrencyCellType2 As FarPoint.Win.Spread.CellType.CurrencyCellType
        Dim CurrencyCellType19 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType
        Dim CurrencyCellType20 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType
        Dim CurrencyCellType21 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType
        Dim CurrencyCellType22 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType
        Dim CurrencyCellType23 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType
        Dim CurrencyCellType24 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType
        Dim CurrencyCellType25 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType
        Dim CurrencyCellType26 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType
        CurrencyCellType1 = New FarPoint.Win.Spread.CellType.CurrencyCellType
        CurrencyCellType2 = New FarPoint.Win.Spread.CellType.CurrencyCellType
        Me.FpSpd計算 = New FarPoint.Win.Spread.FpSpread
        Me.FpSpd計算_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.FmlTxtBox = New FarPoint.Win.Spread.FormulaTextBox
        Me.btn終了 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnクリア = New System.Windows.Forms.Button
        Me.NUpDwn = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.FormulaProvider1 = New FarPoint.Win.Spread.FormulaProvider
        Me.NUDZoom = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.btn保存 = New System.Windows.Forms.Button
        Me.btn開く = New System.Windows.Forms.Button
        Me.btn削除 = New System.Windows.Forms.Button
        CType(Me.FpSpd計算, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd計算_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDwn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormulaProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDZoom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FpSpd計算
        '
        Me.FpSpd計算.AccessibleDescription = "FpSpd計算, Sheet1, Row 0, Column 0, "
        Me.FpSpd計算.AllowUserFormulas = True
        Me.FormulaProvider1.SetFormula(Me.FpSpd計算, "ZoomFactor=NUDZoom.Value")
        Me.FpSpd計算.Location = New System.Drawing.Point(16, 35)
        Me.FpSpd計算.Margin = New System.Windows.Forms.Padding(4)
        Me.FpSpd計算.Name = "FpSpd計算"
        Me.FpSpd計算.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpd計算_Sheet1})
        Me.FpSpd計算.Size = New System.Drawing.Size(812, 340)
        Me.FpSpd計算.TabIndex = 0
        '
        'FpSpd計算_Sheet1
        '
        Me.FpSpd計算_Sheet1.Reset()
        Me.FpSpd計算_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.FpSpd計算_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpd計算_Sheet1.Columns.Get(1).CellType = cctStart
        Me.FpSpd計算_Sheet1.Columns.Get(2).CellType = CurrencyCellType19
        Me.FpSpd計算_Sheet1.Columns.Get(3).CellType = CurrencyCellType20
        Me.FpSpd計算_Sheet1.Columns.Get(4).CellType = CurrencyCellType21
        Me.FpSpd計算_Sheet1.Columns.Get(5).CellType = CurrencyCellType22
        Me.FpSpd計算_Sheet1.Columns.Get(6).CellType = CurrencyCellType23
        Me.FpSpd計算_Sheet1.Columns.Get(7).CellType = CurrencyCellType24
        Me.FpSpd計算_Sheet1.Columns.Get(8).CellType = CurrencyCellType25
        Me.FpSpd計算_Sheet1.Columns.Get(9).CellType = CurrencyCellType26
        Me.FpSpd計算_Sheet1.Columns.Get(10).CellType = CurrencyCellType1
        Me.FpSpd計算_Sheet1.Columns.Get(11).CellType = CurrencyCellType2
        Me.FpSpd計算_Sheet1.RowHeader.Columns.Default.Resizable = False
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.FpSpd計算_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'FmlTxtBox
        '
        Me.FmlTxtBox.Location = New System.Drawing.Point(104, 6)
        Me.FmlTxtBox.Margin = New System.Windows.Forms.Padding(4)
        Me.FmlTxtBox.Multiline = False
        Me.FmlTxtBox.Name = "FmlTxtBox"
        Me.FmlTxtBox.Size = New System.Drawing.Size(448, 25)
        Me.FmlTxtBox.TabIndex = 1
        '
        'btn終了
        '
        Me.btn終了.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn終了.Location = New System.Drawing.Point(747, 383)
        Me.btn終了.Margin = New System.Windows.Forms.Padding(4)
        Me.btn終了.Name = "btn終了"
        Me.btn終了.Size = New System.Drawing.Size(78, 30)
        Me.btn終了.TabIndex = 2
        Me.btn終了.Text = "終了"
        Me.btn終了.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 12)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "計算式表示"
        '
        'btnクリア
        '
        Me.btnクリア.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnクリア.Location = New System.Drawing.Point(665, 384)
        Me.btnクリア.Margin = New System.Windows.Forms.Padding(4)
        Me.btnクリア.Name = "btnクリア"
        Me.btnクリア.Size = New System.Drawing.Size(78, 30)
        Me.btnクリア.TabIndex = 4
        Me.btnクリア.Text = "全クリア"
        Me.btnクリア.UseVisualStyleBackColor = True
        '
        'NUpDwn
        '
        Me.NUpDwn.Location = New System.Drawing.Point(665, 6)
        Me.NUpDwn.Margin = New System.Windows.Forms.Padding(4)
        Me.NUpDwn.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NUpDwn.Name = "NUpDwn"
        Me.NUpDwn.Size = New System.Drawing.Size(44, 22)
        Me.NUpDwn.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(553, 9)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 15)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "小数点以下の桁"
        '
        'NUDZoom
        '
        Me.NUDZoom.DecimalPlaces = 2
        Me.NUDZoom.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUDZoom.Location = New System.Drawing.Point(768, 7)
        Me.NUDZoom.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NUDZoom.Minimum = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.NUDZoom.Name = "NUDZoom"
        Me.NUDZoom.Size = New System.Drawing.Size(54, 22)
        Me.NUDZoom.TabIndex = 8
        Me.NUDZoom.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(722, 11)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 15)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "ズーム"
        '
        'btn保存
        '
        Me.btn保存.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn保存.Location = New System.Drawing.Point(442, 383)
        Me.btn保存.Margin = New System.Windows.Forms.Padding(4)
        Me.btn保存.Name = "btn保存"
        Me.btn保存.Size = New System.Drawing.Size(78, 30)
        Me.btn保存.TabIndex = 10
        Me.btn保存.Text = "保存"
        Me.btn保存.UseVisualStyleBackColor = True
        '
        'btn開く
        '
        Me.btn開く.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn開く.Location = New System.Drawing.Point(360, 383)
        Me.btn開く.Margin = New System.Windows.Forms.Padding(4)
        Me.btn開く.Name = "btn開く"
        Me.btn開く.Size = New System.Drawing.Size(78, 30)
        Me.btn開く.TabIndex = 11
        Me.btn開く.Text = "開く"
        Me.btn開く.UseVisualStyleBackColor = True
        '
        'btn削除
        '
        Me.btn削除.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn削除.Location = New System.Drawing.Point(526, 383)
        Me.btn削除.Margin = New System.Windows.Forms.Padding(4)
        Me.btn削除.Name = "btn削除"
        Me.btn削除.Size = New System.Drawing.Size(103, 30)
        Me.btn削除.TabIndex = 12
        Me.btn削除.Text = "シート削除"
        Me.btn削除.UseVisualStyleBackColor = True
        '
        'frmセミ計算
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(844, 421)
        Me.Controls.Add(Me.btn削除)
        Me.Controls.Add(Me.btn開く)
        Me.Controls.Add(Me.btn保存)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.NUDZoom)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NUpDwn)
        Me.Controls.Add(Me.btnクリア)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn終了)
        Me.Controls.Add(Me.FmlTxtBox)
        Me.Controls.Add(Me.FpSpd計算)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmセミ計算"
        Me.Text = "セミ計算"
        CType(Me.FpSpd計算, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd計算_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDwn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormulaProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDZoom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FpSpd計算 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpd計算_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents FmlTxtBox As FarPoint.Win.Spread.FormulaTextBox
    Friend WithEvents btn終了 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnクリア As System.Windows.Forms.Button
    Friend WithEvents NUpDwn As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FormulaProvider1 As FarPoint.Win.Spread.FormulaProvider
    Friend WithEvents NUDZoom As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btn保存 As System.Windows.Forms.Button
    Friend WithEvents btn開く As System.Windows.Forms.Button
    Friend WithEvents btn削除 As System.Windows.Forms.Button
End Class
