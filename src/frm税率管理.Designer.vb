<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm税率管理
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
        Me.txt税率表名 = New System.Windows.Forms.TextBox
        Me.lst税率表 = New System.Windows.Forms.ListBox
        Me.btn終了 = New System.Windows.Forms.Button
        Me.btn保存 = New System.Windows.Forms.Button
        Me.btn読込 = New System.Windows.Forms.Button
        Me.EP税率表 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.FpSpd税率表 = New FarPoint.Win.Spread.FpSpread
        Me.FpSpd税率表_Sheet1 = New FarPoint.Win.Spread.SheetView
        CType(Me.EP税率表, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd税率表, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd税率表_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txt税率表名
        '
        Me.txt税率表名.Location = New System.Drawing.Point(12, 33)
        Me.txt税率表名.Name = "txt税率表名"
        Me.txt税率表名.Size = New System.Drawing.Size(178, 20)
        Me.txt税率表名.TabIndex = 1
        '
        'lst税率表
        '
        Me.lst税率表.FormattingEnabled = True
        Me.lst税率表.Location = New System.Drawing.Point(12, 66)
        Me.lst税率表.Name = "lst税率表"
        Me.lst税率表.Size = New System.Drawing.Size(178, 186)
        Me.lst税率表.TabIndex = 2
        '
        'btn終了
        '
        Me.btn終了.Location = New System.Drawing.Point(487, 271)
        Me.btn終了.Name = "btn終了"
        Me.btn終了.Size = New System.Drawing.Size(65, 29)
        Me.btn終了.TabIndex = 6
        Me.btn終了.Text = "終了"
        Me.btn終了.UseVisualStyleBackColor = True
        '
        'btn保存
        '
        Me.btn保存.Location = New System.Drawing.Point(420, 271)
        Me.btn保存.Name = "btn保存"
        Me.btn保存.Size = New System.Drawing.Size(65, 29)
        Me.btn保存.TabIndex = 5
        Me.btn保存.Text = "保存"
        Me.btn保存.UseVisualStyleBackColor = True
        '
        'btn読込
        '
        Me.btn読込.Location = New System.Drawing.Point(299, 271)
        Me.btn読込.Name = "btn読込"
        Me.btn読込.Size = New System.Drawing.Size(68, 29)
        Me.btn読込.TabIndex = 4
        Me.btn読込.Text = "読込"
        Me.btn読込.UseVisualStyleBackColor = True
        '
        'EP税率表
        '
        Me.EP税率表.ContainerControl = Me
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "編集する税率表"
        '
        'FpSpd税率表
        '
        Me.FpSpd税率表.AccessibleDescription = ""
        Me.FpSpd税率表.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        Me.FpSpd税率表.Location = New System.Drawing.Point(214, 30)
        Me.FpSpd税率表.Name = "FpSpd税率表"
        Me.FpSpd税率表.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpd税率表_Sheet1})
        Me.FpSpd税率表.Size = New System.Drawing.Size(339, 224)
        Me.FpSpd税率表.TabIndex = 8
        Me.FpSpd税率表.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        '
        'FpSpd税率表_Sheet1
        '
        Me.FpSpd税率表_Sheet1.Reset()
        Me.FpSpd税率表_Sheet1.SheetName = "Sheet1"
        '
        'frm税率管理
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(564, 313)
        Me.Controls.Add(Me.FpSpd税率表)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn終了)
        Me.Controls.Add(Me.btn保存)
        Me.Controls.Add(Me.lst税率表)
        Me.Controls.Add(Me.btn読込)
        Me.Controls.Add(Me.txt税率表名)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "frm税率管理"
        Me.Text = "税率管理"
        CType(Me.EP税率表, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd税率表, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd税率表_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt税率表名 As System.Windows.Forms.TextBox
    Friend WithEvents lst税率表 As System.Windows.Forms.ListBox
    Friend WithEvents btn終了 As System.Windows.Forms.Button
    Friend WithEvents btn保存 As System.Windows.Forms.Button
    Friend WithEvents btn読込 As System.Windows.Forms.Button
    Friend WithEvents EP税率表 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FpSpd税率表 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpd税率表_Sheet1 As FarPoint.Win.Spread.SheetView
End Class
