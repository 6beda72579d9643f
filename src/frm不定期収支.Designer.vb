<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm不定期収支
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
        Me.FpSpdWork = New FarPoint.Win.Spread.FpSpread
        Me.FpSpdWork_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.FpSpd不定期収支 = New FarPoint.Win.Spread.FpSpread
        Me.FpSpd不定期収支_事業年度 = New FarPoint.Win.Spread.SheetView
        Me.EP不定期収支 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.btn終了 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtEx不定期収支最大年 = New CustomControls.TextBoxEx
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chk手元資金個別表示 = New System.Windows.Forms.CheckBox
        Me.chkその他課税所得個別表示 = New System.Windows.Forms.CheckBox
        Me.chk営業外支出個別表示 = New System.Windows.Forms.CheckBox
        Me.chk営業外収入個別表示 = New System.Windows.Forms.CheckBox
        Me.chk営業支出個別表示 = New System.Windows.Forms.CheckBox
        Me.chk営業収入個別表示 = New System.Windows.Forms.CheckBox
        CType(Me.FpSpdWork, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpdWork_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd不定期収支, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpd不定期収支_事業年度, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EP不定期収支, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FpSpdWork
        '
        Me.FpSpdWork.AccessibleDescription = ""
        Me.FpSpdWork.Location = New System.Drawing.Point(252, 9)
        Me.FpSpdWork.Name = "FpSpdWork"
        Me.FpSpdWork.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpdWork_Sheet1})
        Me.FpSpdWork.Size = New System.Drawing.Size(200, 100)
        Me.FpSpdWork.TabIndex = 22
        Me.FpSpdWork.Visible = False
        '
        'FpSpdWork_Sheet1
        '
        Me.FpSpdWork_Sheet1.Reset()
        Me.FpSpdWork_Sheet1.SheetName = "Sheet1"
        '
        'FpSpd不定期収支
        '
        Me.FpSpd不定期収支.AccessibleDescription = "FpSpd不定期収支, Sheet1, Row 0, Column 0, "
        Me.FpSpd不定期収支.BackColor = System.Drawing.SystemColors.Control
        Me.FpSpd不定期収支.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.FpSpd不定期収支.Location = New System.Drawing.Point(20, 27)
        Me.FpSpd不定期収支.Name = "FpSpd不定期収支"
        Me.FpSpd不定期収支.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FpSpd不定期収支.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpd不定期収支_事業年度})
        Me.FpSpd不定期収支.Size = New System.Drawing.Size(1046, 326)
        Me.FpSpd不定期収支.TabIndex = 21
        Me.FpSpd不定期収支.TabStop = False
        Me.FpSpd不定期収支.TabStripPolicy = FarPoint.Win.Spread.TabStripPolicy.Always
        '
        'FpSpd不定期収支_事業年度
        '
        Me.FpSpd不定期収支_事業年度.Reset()
        Me.FpSpd不定期収支_事業年度.SheetName = "Sheet1"
        Me.FpSpd不定期収支_事業年度.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpd不定期収支_事業年度.ColumnHeader.Rows.Get(0).Height = 22.0!
        CType(Me.FpSpd不定期収支_事業年度.RowHeader.Columns.Default, FarPoint.Win.Spread.Column).Resizable = False
        Me.FpSpd不定期収支_事業年度.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'EP不定期収支
        '
        Me.EP不定期収支.ContainerControl = Me
        '
        'btn終了
        '
        Me.btn終了.Location = New System.Drawing.Point(988, 363)
        Me.btn終了.Margin = New System.Windows.Forms.Padding(4)
        Me.btn終了.Name = "btn終了"
        Me.btn終了.Size = New System.Drawing.Size(78, 30)
        Me.btn終了.TabIndex = 23
        Me.btn終了.Text = "閉じる"
        Me.btn終了.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(948, 371)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(22, 15)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "年"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(775, 371)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(127, 15)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "不定期収支最大年"
        '
        'txtEx不定期収支最大年
        '
        Me.txtEx不定期収支最大年.DisplayControl = Nothing
        Me.txtEx不定期収支最大年.ErrorMessage = ""
        Me.txtEx不定期収支最大年.ErrorProvider = Nothing
        Me.txtEx不定期収支最大年.IsRequired = False
        Me.txtEx不定期収支最大年.Location = New System.Drawing.Point(910, 368)
        Me.txtEx不定期収支最大年.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEx不定期収支最大年.Name = "txtEx不定期収支最大年"
        Me.txtEx不定期収支最大年.Size = New System.Drawing.Size(33, 22)
        Me.txtEx不定期収支最大年.TabIndex = 24
        Me.txtEx不定期収支最大年.ValidateRegex = Nothing
        Me.txtEx不定期収支最大年.ValidType = CustomControls.TextBoxEx.ValidTypes.全て
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(537, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 15)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "工事年"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(597, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 15)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "事業年"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chk手元資金個別表示)
        Me.GroupBox1.Controls.Add(Me.chkその他課税所得個別表示)
        Me.GroupBox1.Controls.Add(Me.chk営業外支出個別表示)
        Me.GroupBox1.Controls.Add(Me.chk営業外収入個別表示)
        Me.GroupBox1.Controls.Add(Me.chk営業支出個別表示)
        Me.GroupBox1.Controls.Add(Me.chk営業収入個別表示)
        Me.GroupBox1.Location = New System.Drawing.Point(20, 359)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(640, 63)
        Me.GroupBox1.TabIndex = 35
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "個別に表示する"
        '
        'chk手元資金個別表示
        '
        Me.chk手元資金個別表示.AutoSize = True
        Me.chk手元資金個別表示.Location = New System.Drawing.Point(481, 20)
        Me.chk手元資金個別表示.Margin = New System.Windows.Forms.Padding(4)
        Me.chk手元資金個別表示.Name = "chk手元資金個別表示"
        Me.chk手元資金個別表示.Size = New System.Drawing.Size(86, 19)
        Me.chk手元資金個別表示.TabIndex = 40
        Me.chk手元資金個別表示.Text = "手元資金"
        Me.chk手元資金個別表示.UseVisualStyleBackColor = True
        '
        'chkその他課税所得個別表示
        '
        Me.chkその他課税所得個別表示.AutoSize = True
        Me.chkその他課税所得個別表示.Location = New System.Drawing.Point(345, 20)
        Me.chkその他課税所得個別表示.Margin = New System.Windows.Forms.Padding(4)
        Me.chkその他課税所得個別表示.Name = "chkその他課税所得個別表示"
        Me.chkその他課税所得個別表示.Size = New System.Drawing.Size(124, 19)
        Me.chkその他課税所得個別表示.TabIndex = 39
        Me.chkその他課税所得個別表示.Text = "その他課税所得"
        Me.chkその他課税所得個別表示.UseVisualStyleBackColor = True
        '
        'chk営業外支出個別表示
        '
        Me.chk営業外支出個別表示.AutoSize = True
        Me.chk営業外支出個別表示.Location = New System.Drawing.Point(182, 20)
        Me.chk営業外支出個別表示.Margin = New System.Windows.Forms.Padding(4)
        Me.chk営業外支出個別表示.Name = "chk営業外支出個別表示"
        Me.chk営業外支出個別表示.Size = New System.Drawing.Size(151, 19)
        Me.chk営業外支出個別表示.TabIndex = 38
        Me.chk営業外支出個別表示.Text = "不定期_営業外支出"
        Me.chk営業外支出個別表示.UseVisualStyleBackColor = True
        '
        'chk営業外収入個別表示
        '
        Me.chk営業外収入個別表示.AutoSize = True
        Me.chk営業外収入個別表示.Location = New System.Drawing.Point(19, 20)
        Me.chk営業外収入個別表示.Margin = New System.Windows.Forms.Padding(4)
        Me.chk営業外収入個別表示.Name = "chk営業外収入個別表示"
        Me.chk営業外収入個別表示.Size = New System.Drawing.Size(151, 19)
        Me.chk営業外収入個別表示.TabIndex = 37
        Me.chk営業外収入個別表示.Text = "不定期_営業外収入"
        Me.chk営業外収入個別表示.UseVisualStyleBackColor = True
        '
        'chk営業支出個別表示
        '
        Me.chk営業支出個別表示.AutoSize = True
        Me.chk営業支出個別表示.Location = New System.Drawing.Point(471, 47)
        Me.chk営業支出個別表示.Margin = New System.Windows.Forms.Padding(4)
        Me.chk営業支出個別表示.Name = "chk営業支出個別表示"
        Me.chk営業支出個別表示.Size = New System.Drawing.Size(136, 19)
        Me.chk営業支出個別表示.TabIndex = 36
        Me.chk営業支出個別表示.Text = "不定期_営業支出"
        Me.chk営業支出個別表示.UseVisualStyleBackColor = True
        Me.chk営業支出個別表示.Visible = False
        '
        'chk営業収入個別表示
        '
        Me.chk営業収入個別表示.AutoSize = True
        Me.chk営業収入個別表示.Location = New System.Drawing.Point(323, 47)
        Me.chk営業収入個別表示.Margin = New System.Windows.Forms.Padding(4)
        Me.chk営業収入個別表示.Name = "chk営業収入個別表示"
        Me.chk営業収入個別表示.Size = New System.Drawing.Size(136, 19)
        Me.chk営業収入個別表示.TabIndex = 35
        Me.chk営業収入個別表示.Text = "不定期_営業収入"
        Me.chk営業収入個別表示.UseVisualStyleBackColor = True
        Me.chk営業収入個別表示.Visible = False
        '
        'frm不定期収支
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1084, 433)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtEx不定期収支最大年)
        Me.Controls.Add(Me.btn終了)
        Me.Controls.Add(Me.FpSpdWork)
        Me.Controls.Add(Me.FpSpd不定期収支)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frm不定期収支"
        Me.Text = "不定期収支"
        CType(Me.FpSpdWork, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpdWork_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd不定期収支, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpd不定期収支_事業年度, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EP不定期収支, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FpSpdWork As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpdWork_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents FpSpd不定期収支 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpd不定期収支_事業年度 As FarPoint.Win.Spread.SheetView
    Friend WithEvents EP不定期収支 As System.Windows.Forms.ErrorProvider
    Friend WithEvents btn終了 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtEx不定期収支最大年 As CustomControls.TextBoxEx
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chk手元資金個別表示 As System.Windows.Forms.CheckBox
    Friend WithEvents chkその他課税所得個別表示 As System.Windows.Forms.CheckBox
    Friend WithEvents chk営業外支出個別表示 As System.Windows.Forms.CheckBox
    Friend WithEvents chk営業外収入個別表示 As System.Windows.Forms.CheckBox
    Friend WithEvents chk営業支出個別表示 As System.Windows.Forms.CheckBox
    Friend WithEvents chk営業収入個別表示 As System.Windows.Forms.CheckBox
End Class
