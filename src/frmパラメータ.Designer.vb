<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmパラメータ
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.FpSpd基本計算値 = New FarPoint.Win.Spread.FpSpread()
        Me.FpSpd基本計算値_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.btn読込 = New System.Windows.Forms.Button()
        Me.btn保存 = New System.Windows.Forms.Button()
        Me.btn終了 = New System.Windows.Forms.Button()
        Me.EPパラメータ = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.FpSpd基本計算値_Sheet2 = New FarPoint.Win.Spread.SheetView()
        CType(Me.FpSpd基本計算値, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd基本計算値_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EPパラメータ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd基本計算値_Sheet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FpSpd基本計算値
        '
        Me.FpSpd基本計算値.AccessibleDescription = ""
        Me.FpSpd基本計算値.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FpSpd基本計算値.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.FpSpd基本計算値.Location = New System.Drawing.Point(10, 10)
        Me.FpSpd基本計算値.Name = "FpSpd基本計算値"
        Me.FpSpd基本計算値.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpd基本計算値_Sheet1, Me.FpSpd基本計算値_Sheet2})
        Me.FpSpd基本計算値.Size = New System.Drawing.Size(396, 417)
        Me.FpSpd基本計算値.TabIndex = 0
        Me.FpSpd基本計算値.TabStrip.ButtonPolicy = FarPoint.Win.Spread.TabStripButtonPolicy.Never
        Me.FpSpd基本計算値.TabStripInsertTab = False
        Me.FpSpd基本計算値.SetViewportTopRow(1, 0, 2)
        '
        'FpSpd基本計算値_Sheet1
        '
        Me.FpSpd基本計算値_Sheet1.Reset()
        Me.FpSpd基本計算値_Sheet1.SheetName = "税率等"
        ' Formulas and custom names must be loaded with R1C1 reference style
        Me.FpSpd基本計算値_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpd基本計算値_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.FpSpd基本計算値_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'btn読込
        '
        Me.btn読込.Location = New System.Drawing.Point(56, 433)
        Me.btn読込.Name = "btn読込"
        Me.btn読込.Size = New System.Drawing.Size(140, 29)
        Me.btn読込.TabIndex = 1
        Me.btn読込.Text = "参考値データ再読込"
        Me.btn読込.UseVisualStyleBackColor = True
        '
        'btn保存
        '
        Me.btn保存.Location = New System.Drawing.Point(237, 433)
        Me.btn保存.Name = "btn保存"
        Me.btn保存.Size = New System.Drawing.Size(65, 29)
        Me.btn保存.TabIndex = 2
        Me.btn保存.Text = "保存"
        Me.btn保存.UseVisualStyleBackColor = True
        '
        'btn終了
        '
        Me.btn終了.Location = New System.Drawing.Point(316, 433)
        Me.btn終了.Name = "btn終了"
        Me.btn終了.Size = New System.Drawing.Size(65, 29)
        Me.btn終了.TabIndex = 3
        Me.btn終了.Text = "終了"
        Me.btn終了.UseVisualStyleBackColor = True
        '
        'EPパラメータ
        '
        Me.EPパラメータ.ContainerControl = Me
        '
        'FpSpd基本計算値_Sheet2
        '
        Me.FpSpd基本計算値_Sheet2.Reset()
        Me.FpSpd基本計算値_Sheet2.SheetName = "耐用年数"
        ' Formulas and custom names must be loaded with R1C1 reference style
        Me.FpSpd基本計算値_Sheet2.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpd基本計算値_Sheet2.RowHeader.Columns.Default.Resizable = False
        Me.FpSpd基本計算値_Sheet2.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'frmパラメータ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(421, 474)
        Me.Controls.Add(Me.FpSpd基本計算値)
        Me.Controls.Add(Me.btn終了)
        Me.Controls.Add(Me.btn保存)
        Me.Controls.Add(Me.btn読込)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "frmパラメータ"
        Me.Text = "参考計算値"
        CType(Me.FpSpd基本計算値, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd基本計算値_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EPパラメータ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd基本計算値_Sheet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FpSpd基本計算値 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpd基本計算値_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents btn読込 As System.Windows.Forms.Button
    Friend WithEvents btn保存 As System.Windows.Forms.Button
    Friend WithEvents btn終了 As System.Windows.Forms.Button
    Friend WithEvents EPパラメータ As System.Windows.Forms.ErrorProvider
    Friend WithEvents FpSpd基本計算値_Sheet2 As FarPoint.Win.Spread.SheetView
End Class
