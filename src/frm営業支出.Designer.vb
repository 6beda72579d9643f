<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm営業支出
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
        Me.FpSpd営業支出 = New FarPoint.Win.Spread.FpSpread
        Me.FpSpd営業支出_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.EP営業支出 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.btn終了 = New System.Windows.Forms.Button
        CType(Me.FpSpd営業支出, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd営業支出_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EP営業支出, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FpSpd営業支出
        '
        Me.FpSpd営業支出.AccessibleDescription = "FpSpd営業支出, Sheet1, Row 0, Column 0, "
        Me.FpSpd営業支出.BackColor = System.Drawing.SystemColors.Control
        Me.FpSpd営業支出.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.FpSpd営業支出.Location = New System.Drawing.Point(20, 20)
        Me.FpSpd営業支出.Name = "FpSpd営業支出"
        Me.FpSpd営業支出.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpd営業支出_Sheet1})
        Me.FpSpd営業支出.Size = New System.Drawing.Size(1046, 360)
        Me.FpSpd営業支出.TabIndex = 0
        '
        'FpSpd営業支出_Sheet1
        '
        Me.FpSpd営業支出_Sheet1.Reset()
        Me.FpSpd営業支出_Sheet1.SheetName = "Sheet1"
        Me.FpSpd営業支出_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpd営業支出_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        '
        'EP営業支出
        '
        Me.EP営業支出.ContainerControl = Me
        '
        'btn終了
        '
        Me.btn終了.Location = New System.Drawing.Point(988, 392)
        Me.btn終了.Name = "btn終了"
        Me.btn終了.Size = New System.Drawing.Size(78, 30)
        Me.btn終了.TabIndex = 1
        Me.btn終了.Text = "閉じる"
        Me.btn終了.UseVisualStyleBackColor = True
        '
        'frm営業支出
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1084, 433)
        Me.Controls.Add(Me.btn終了)
        Me.Controls.Add(Me.FpSpd営業支出)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frm営業支出"
        Me.Text = "営業支出"
        CType(Me.FpSpd営業支出, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd営業支出_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EP営業支出, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FpSpd営業支出 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpd営業支出_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents EP営業支出 As System.Windows.Forms.ErrorProvider
    Friend WithEvents btn終了 As System.Windows.Forms.Button
End Class
