<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm事業資金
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
        Me.TabPage自己資金 = New System.Windows.Forms.TabPage
        Me.TabPage敷金保証金 = New System.Windows.Forms.TabPage
        Me.TabPage長期借入金 = New System.Windows.Forms.TabPage
        Me.TabPage建設協力金 = New System.Windows.Forms.TabPage
        Me.FpSpd自己資金 = New FarPoint.Win.Spread.FpSpread
        Me.FpSpd自己資金_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.FpSpd敷金保証金 = New FarPoint.Win.Spread.FpSpread
        Me.FpSpd敷金保証金_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.FpSpd長期借入金 = New FarPoint.Win.Spread.FpSpread
        Me.FpSpd長期借入金_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.FpSpd建設協力金 = New FarPoint.Win.Spread.FpSpread
        Me.FpSpd建設協力金_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.EP事業資金 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.btn終了 = New System.Windows.Forms.Button
        CType(Me.FpSpd自己資金, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd自己資金_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd敷金保証金, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd敷金保証金_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd長期借入金, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd長期借入金_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd建設協力金, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd建設協力金_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EP事業資金, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage自己資金.SuspendLayout()
        Me.TabPage敷金保証金.SuspendLayout()
        Me.TabPage長期借入金.SuspendLayout()
        Me.TabPage建設協力金.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage自己資金)
        Me.TabControl1.Controls.Add(Me.TabPage敷金保証金)
        Me.TabControl1.Controls.Add(Me.TabPage長期借入金)
        Me.TabControl1.Controls.Add(Me.TabPage建設協力金)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Size = New System.Drawing.Size(1060, 380)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.TabIndex = 0
        '
        'TabPage自己資金
        '
        Me.TabPage自己資金.Controls.Add(Me.FpSpd自己資金)
        Me.TabPage自己資金.Name = "TabPage自己資金"
        Me.TabPage自己資金.Location = New System.Drawing.Point(4, 25)
        Me.TabPage自己資金.Size = New System.Drawing.Size(1052, 351)
        Me.TabPage自己資金.TabIndex = 0
        Me.TabPage自己資金.Text = "自己資金"
        Me.TabPage自己資金.UseVisualStyleBackColor = True
        '
        'TabPage敷金保証金
        '
        Me.TabPage敷金保証金.Controls.Add(Me.FpSpd敷金保証金)
        Me.TabPage敷金保証金.Name = "TabPage敷金保証金"
        Me.TabPage敷金保証金.Location = New System.Drawing.Point(4, 25)
        Me.TabPage敷金保証金.Size = New System.Drawing.Size(1052, 351)
        Me.TabPage敷金保証金.TabIndex = 1
        Me.TabPage敷金保証金.Text = "敷金・保証金"
        Me.TabPage敷金保証金.UseVisualStyleBackColor = True
        '
        'TabPage長期借入金
        '
        Me.TabPage長期借入金.Controls.Add(Me.FpSpd長期借入金)
        Me.TabPage長期借入金.Name = "TabPage長期借入金"
        Me.TabPage長期借入金.Location = New System.Drawing.Point(4, 25)
        Me.TabPage長期借入金.Size = New System.Drawing.Size(1052, 351)
        Me.TabPage長期借入金.TabIndex = 2
        Me.TabPage長期借入金.Text = "長期借入金"
        Me.TabPage長期借入金.UseVisualStyleBackColor = True
        '
        'TabPage建設協力金
        '
        Me.TabPage建設協力金.Controls.Add(Me.FpSpd建設協力金)
        Me.TabPage建設協力金.Name = "TabPage建設協力金"
        Me.TabPage建設協力金.Location = New System.Drawing.Point(4, 25)
        Me.TabPage建設協力金.Size = New System.Drawing.Size(1052, 351)
        Me.TabPage建設協力金.TabIndex = 3
        Me.TabPage建設協力金.Text = "建設協力金"
        Me.TabPage建設協力金.UseVisualStyleBackColor = True
        '
        'FpSpd自己資金
        '
        Me.FpSpd自己資金.AccessibleDescription = "FpSpd自己資金, Sheet1, Row 0, Column 0, "
        Me.FpSpd自己資金.BackColor = System.Drawing.SystemColors.Control
        Me.FpSpd自己資金.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.FpSpd自己資金.Name = "FpSpd自己資金"
        Me.FpSpd自己資金.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpd自己資金_Sheet1})
        Me.FpSpd自己資金.Location = New System.Drawing.Point(6, 6)
        Me.FpSpd自己資金.Size = New System.Drawing.Size(1040, 338)
        Me.FpSpd自己資金.TabIndex = 0
        '
        'FpSpd自己資金_Sheet1
        '
        Me.FpSpd自己資金_Sheet1.Reset()
        Me.FpSpd自己資金_Sheet1.SheetName = "Sheet1"
        Me.FpSpd自己資金_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpd自己資金_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        '
        'FpSpd敷金保証金
        '
        Me.FpSpd敷金保証金.AccessibleDescription = "FpSpd敷金保証金, Sheet1, Row 0, Column 0, "
        Me.FpSpd敷金保証金.BackColor = System.Drawing.SystemColors.Control
        Me.FpSpd敷金保証金.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.FpSpd敷金保証金.Name = "FpSpd敷金保証金"
        Me.FpSpd敷金保証金.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpd敷金保証金_Sheet1})
        Me.FpSpd敷金保証金.Location = New System.Drawing.Point(6, 6)
        Me.FpSpd敷金保証金.Size = New System.Drawing.Size(1040, 338)
        Me.FpSpd敷金保証金.TabIndex = 0
        '
        'FpSpd敷金保証金_Sheet1
        '
        Me.FpSpd敷金保証金_Sheet1.Reset()
        Me.FpSpd敷金保証金_Sheet1.SheetName = "Sheet1"
        Me.FpSpd敷金保証金_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpd敷金保証金_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        '
        'FpSpd長期借入金
        '
        Me.FpSpd長期借入金.AccessibleDescription = "FpSpd長期借入金, Sheet1, Row 0, Column 0, "
        Me.FpSpd長期借入金.BackColor = System.Drawing.SystemColors.Control
        Me.FpSpd長期借入金.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.FpSpd長期借入金.Name = "FpSpd長期借入金"
        Me.FpSpd長期借入金.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpd長期借入金_Sheet1})
        Me.FpSpd長期借入金.Location = New System.Drawing.Point(6, 6)
        Me.FpSpd長期借入金.Size = New System.Drawing.Size(1040, 338)
        Me.FpSpd長期借入金.TabIndex = 0
        '
        'FpSpd長期借入金_Sheet1
        '
        Me.FpSpd長期借入金_Sheet1.Reset()
        Me.FpSpd長期借入金_Sheet1.SheetName = "Sheet1"
        Me.FpSpd長期借入金_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpd長期借入金_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        '
        'FpSpd建設協力金
        '
        Me.FpSpd建設協力金.AccessibleDescription = "FpSpd建設協力金, Sheet1, Row 0, Column 0, "
        Me.FpSpd建設協力金.BackColor = System.Drawing.SystemColors.Control
        Me.FpSpd建設協力金.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.FpSpd建設協力金.Name = "FpSpd建設協力金"
        Me.FpSpd建設協力金.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpd建設協力金_Sheet1})
        Me.FpSpd建設協力金.Location = New System.Drawing.Point(6, 6)
        Me.FpSpd建設協力金.Size = New System.Drawing.Size(1040, 338)
        Me.FpSpd建設協力金.TabIndex = 0
        '
        'FpSpd建設協力金_Sheet1
        '
        Me.FpSpd建設協力金_Sheet1.Reset()
        Me.FpSpd建設協力金_Sheet1.SheetName = "Sheet1"
        Me.FpSpd建設協力金_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpd建設協力金_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        '
        'EP事業資金
        '
        Me.EP事業資金.ContainerControl = Me
        '
        'btn終了
        '
        Me.btn終了.Name = "btn終了"
        Me.btn終了.Location = New System.Drawing.Point(994, 398)
        Me.btn終了.Size = New System.Drawing.Size(78, 30)
        Me.btn終了.Text = "閉じる"
        Me.btn終了.TabIndex = 1
        Me.btn終了.UseVisualStyleBackColor = True
        '
        'frm事業資金
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1084, 440)
        Me.Controls.Add(Me.btn終了)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frm事業資金"
        Me.Text = "事業資金"
        CType(Me.FpSpd自己資金, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd自己資金_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd敷金保証金, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd敷金保証金_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd長期借入金, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd長期借入金_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd建設協力金, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd建設協力金_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EP事業資金, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage自己資金.ResumeLayout(False)
        Me.TabPage敷金保証金.ResumeLayout(False)
        Me.TabPage長期借入金.ResumeLayout(False)
        Me.TabPage建設協力金.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage自己資金 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage敷金保証金 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage長期借入金 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage建設協力金 As System.Windows.Forms.TabPage
    Friend WithEvents FpSpd自己資金 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpd自己資金_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents FpSpd敷金保証金 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpd敷金保証金_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents FpSpd長期借入金 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpd長期借入金_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents FpSpd建設協力金 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpd建設協力金_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents EP事業資金 As System.Windows.Forms.ErrorProvider
    Friend WithEvents btn終了 As System.Windows.Forms.Button
End Class
