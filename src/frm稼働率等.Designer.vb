<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm稼働率等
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
        Me.FpSpd稼働率等 = New FarPoint.Win.Spread.FpSpread
        Me.FpSpd稼働率等_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.FpSpdWork = New FarPoint.Win.Spread.FpSpread
        Me.FpSpdWork_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Label1 = New System.Windows.Forms.Label
        Me.txt読込稼働率番号 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txt指定稼働率名 = New System.Windows.Forms.TextBox
        Me.chk読込表使用 = New System.Windows.Forms.CheckBox
        Me.btn表作成 = New System.Windows.Forms.Button
        Me.btn読込 = New System.Windows.Forms.Button
        Me.btn保存 = New System.Windows.Forms.Button
        Me.btn削除 = New System.Windows.Forms.Button
        Me.btn終了 = New System.Windows.Forms.Button
        CType(Me.FpSpd稼働率等, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd稼働率等_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpdWork, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpdWork_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FpSpd稼働率等
        '
        Me.FpSpd稼働率等.AccessibleDescription = "FpSpd稼働率等, Sheet1, Row 0, Column 0, "
        Me.FpSpd稼働率等.BackColor = System.Drawing.SystemColors.Control
        Me.FpSpd稼働率等.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.FpSpd稼働率等.Name = "FpSpd稼働率等"
        Me.FpSpd稼働率等.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpd稼働率等_Sheet1})
        Me.FpSpd稼働率等.Location = New System.Drawing.Point(12, 12)
        Me.FpSpd稼働率等.Size = New System.Drawing.Size(1060, 400)
        Me.FpSpd稼働率等.TabIndex = 0
        '
        'FpSpd稼働率等_Sheet1
        '
        Me.FpSpd稼働率等_Sheet1.Reset()
        Me.FpSpd稼働率等_Sheet1.SheetName = "Sheet1"
        Me.FpSpd稼働率等_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpd稼働率等_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        '
        'FpSpdWork
        '
        Me.FpSpdWork.AccessibleDescription = "FpSpdWork, Sheet1, Row 0, Column 0, "
        Me.FpSpdWork.BackColor = System.Drawing.SystemColors.Control
        Me.FpSpdWork.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.FpSpdWork.Name = "FpSpdWork"
        Me.FpSpdWork.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpdWork_Sheet1})
        Me.FpSpdWork.Location = New System.Drawing.Point(260, 12)
        Me.FpSpdWork.Size = New System.Drawing.Size(200, 100)
        Me.FpSpdWork.TabIndex = 0
        Me.FpSpdWork.Visible = False
        '
        'FpSpdWork_Sheet1
        '
        Me.FpSpdWork_Sheet1.Reset()
        Me.FpSpdWork_Sheet1.SheetName = "Sheet1"
        Me.FpSpdWork_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpdWork_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        '
        'Label1
        '
        Me.Label1.Name = "Label1"
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 428)
        Me.Label1.Text = "読込稼働率表"
        '
        'txt読込稼働率番号
        '
        Me.txt読込稼働率番号.Name = "txt読込稼働率番号"
        Me.txt読込稼働率番号.Location = New System.Drawing.Point(120, 424)
        Me.txt読込稼働率番号.Size = New System.Drawing.Size(220, 22)
        Me.txt読込稼働率番号.ReadOnly = True
        Me.txt読込稼働率番号.TabStop = False
        '
        'Label2
        '
        Me.Label2.Name = "Label2"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 458)
        Me.Label2.Text = "使用稼働率表"
        '
        'txt指定稼働率名
        '
        Me.txt指定稼働率名.Name = "txt指定稼働率名"
        Me.txt指定稼働率名.Location = New System.Drawing.Point(120, 454)
        Me.txt指定稼働率名.Size = New System.Drawing.Size(220, 22)
        Me.txt指定稼働率名.ReadOnly = True
        Me.txt指定稼働率名.TabStop = False
        '
        'chk読込表使用
        '
        Me.chk読込表使用.Name = "chk読込表使用"
        Me.chk読込表使用.AutoSize = True
        Me.chk読込表使用.Location = New System.Drawing.Point(360, 426)
        Me.chk読込表使用.Text = "稼働率表を計算に使用する"
        Me.chk読込表使用.TabIndex = 1
        Me.chk読込表使用.UseVisualStyleBackColor = True
        '
        'btn表作成
        '
        Me.btn表作成.Name = "btn表作成"
        Me.btn表作成.Location = New System.Drawing.Point(600, 440)
        Me.btn表作成.Size = New System.Drawing.Size(90, 30)
        Me.btn表作成.Text = "表再作成"
        Me.btn表作成.TabIndex = 2
        Me.btn表作成.UseVisualStyleBackColor = True
        '
        'btn読込
        '
        Me.btn読込.Name = "btn読込"
        Me.btn読込.Location = New System.Drawing.Point(700, 440)
        Me.btn読込.Size = New System.Drawing.Size(78, 30)
        Me.btn読込.Text = "読込"
        Me.btn読込.TabIndex = 3
        Me.btn読込.UseVisualStyleBackColor = True
        '
        'btn保存
        '
        Me.btn保存.Name = "btn保存"
        Me.btn保存.Location = New System.Drawing.Point(786, 440)
        Me.btn保存.Size = New System.Drawing.Size(78, 30)
        Me.btn保存.Text = "保存"
        Me.btn保存.TabIndex = 4
        Me.btn保存.UseVisualStyleBackColor = True
        '
        'btn削除
        '
        Me.btn削除.Name = "btn削除"
        Me.btn削除.Location = New System.Drawing.Point(872, 440)
        Me.btn削除.Size = New System.Drawing.Size(78, 30)
        Me.btn削除.Text = "削除"
        Me.btn削除.TabIndex = 5
        Me.btn削除.UseVisualStyleBackColor = True
        '
        'btn終了
        '
        Me.btn終了.Name = "btn終了"
        Me.btn終了.Location = New System.Drawing.Point(994, 440)
        Me.btn終了.Size = New System.Drawing.Size(78, 30)
        Me.btn終了.Text = "閉じる"
        Me.btn終了.TabIndex = 6
        Me.btn終了.UseVisualStyleBackColor = True
        '
        'frm稼働率等
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1084, 484)
        Me.Controls.Add(Me.btn終了)
        Me.Controls.Add(Me.btn削除)
        Me.Controls.Add(Me.btn保存)
        Me.Controls.Add(Me.btn読込)
        Me.Controls.Add(Me.btn表作成)
        Me.Controls.Add(Me.chk読込表使用)
        Me.Controls.Add(Me.txt指定稼働率名)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txt読込稼働率番号)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.FpSpdWork)
        Me.Controls.Add(Me.FpSpd稼働率等)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frm稼働率等"
        Me.Text = "稼働率等"
        CType(Me.FpSpd稼働率等, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd稼働率等_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpdWork, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpdWork_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FpSpd稼働率等 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpd稼働率等_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents FpSpdWork As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpdWork_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt読込稼働率番号 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt指定稼働率名 As System.Windows.Forms.TextBox
    Friend WithEvents chk読込表使用 As System.Windows.Forms.CheckBox
    Friend WithEvents btn表作成 As System.Windows.Forms.Button
    Friend WithEvents btn読込 As System.Windows.Forms.Button
    Friend WithEvents btn保存 As System.Windows.Forms.Button
    Friend WithEvents btn削除 As System.Windows.Forms.Button
    Friend WithEvents btn終了 As System.Windows.Forms.Button
End Class
