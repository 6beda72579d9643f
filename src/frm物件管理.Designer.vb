<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frm物件管理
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
        Me.components = New System.ComponentModel.Container
        Me.FpSd物件 = New FarPoint.Win.Spread.FpSpread
        Me.FpSd物件_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Label1 = New System.Windows.Forms.Label
        Me.txt物件名 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtEx番号 = New CustomControls.TextBoxEx
        Me.EP = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.btn開く = New System.Windows.Forms.Button
        Me.btn終了 = New System.Windows.Forms.Button
        Me.lst物件名 = New System.Windows.Forms.ListBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.btn上書保存 = New System.Windows.Forms.Button
        Me.btn新規保存 = New System.Windows.Forms.Button
        Me.btn物件名変更 = New System.Windows.Forms.Button
        Me.btn削除 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmb物件区分変更 = New System.Windows.Forms.ComboBox
        Me.txtデータ名変更 = New System.Windows.Forms.TextBox
        Me.txt作業中物件名 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtEx作業中計画番号 = New CustomControls.TextBoxEx
        Me.Label6 = New System.Windows.Forms.Label
        Me.txt作業中計画名称 = New System.Windows.Forms.TextBox
        Me.txt物件区分変更 = New System.Windows.Forms.TextBox
        Me.btn物件区分の変更 = New System.Windows.Forms.Button
        Me.lst物件区分 = New System.Windows.Forms.ListBox
        CType(Me.FpSd物件, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSd物件_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FpSd物件
        '
        Me.FpSd物件.AccessibleDescription = ""
        Me.FpSd物件.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.FpSd物件.Location = New System.Drawing.Point(221, 245)
        Me.FpSd物件.Name = "FpSd物件"
        Me.FpSd物件.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSd物件_Sheet1})
        Me.FpSd物件.Size = New System.Drawing.Size(436, 386)
        Me.FpSd物件.TabIndex = 2
        Me.FpSd物件.TabStop = False
        Me.FpSd物件.TabStripPolicy = FarPoint.Win.Spread.TabStripPolicy.Always
        '
        'FpSd物件_Sheet1
        '
        Me.FpSd物件_Sheet1.Reset()
        Me.FpSd物件_Sheet1.SheetName = "Sheet1"
        Me.FpSd物件_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSd物件_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.FpSd物件_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "物件区分"
        '
        'txt物件名
        '
        Me.txt物件名.Location = New System.Drawing.Point(376, 637)
        Me.txt物件名.Name = "txt物件名"
        Me.txt物件名.Size = New System.Drawing.Size(185, 22)
        Me.txt物件名.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(314, 640)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "物件名"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(574, 640)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "番号"
        '
        'txtEx番号
        '
        Me.txtEx番号.DisplayControl = Nothing
        Me.txtEx番号.ErrorMessage = ""
        Me.txtEx番号.ErrorProvider = Me.EP
        Me.txtEx番号.IsRequired = False
        Me.txtEx番号.Location = New System.Drawing.Point(617, 637)
        Me.txtEx番号.Name = "txtEx番号"
        Me.txtEx番号.Size = New System.Drawing.Size(40, 22)
        Me.txtEx番号.TabIndex = 3
        Me.txtEx番号.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtEx番号.ValidateRegex = Nothing
        Me.txtEx番号.ValidType = CustomControls.TextBoxEx.ValidTypes.NotEmpty_Integers
        '
        'EP
        '
        Me.EP.ContainerControl = Me
        '
        'btn開く
        '
        Me.btn開く.Location = New System.Drawing.Point(19, 680)
        Me.btn開く.Name = "btn開く"
        Me.btn開く.Size = New System.Drawing.Size(72, 32)
        Me.btn開く.TabIndex = 4
        Me.btn開く.Text = "開く"
        Me.btn開く.UseVisualStyleBackColor = True
        '
        'btn終了
        '
        Me.btn終了.Location = New System.Drawing.Point(585, 680)
        Me.btn終了.Name = "btn終了"
        Me.btn終了.Size = New System.Drawing.Size(72, 32)
        Me.btn終了.TabIndex = 8
        Me.btn終了.Text = "終了"
        Me.btn終了.UseVisualStyleBackColor = True
        '
        'lst物件名
        '
        Me.lst物件名.FormattingEnabled = True
        Me.lst物件名.ItemHeight = 15
        Me.lst物件名.Location = New System.Drawing.Point(17, 188)
        Me.lst物件名.Name = "lst物件名"
        Me.lst物件名.Size = New System.Drawing.Size(183, 439)
        Me.lst物件名.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(19, 170)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 15)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "物件名"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(218, 227)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(124, 15)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "物件内の計画一覧"
        '
        'btn上書保存
        '
        Me.btn上書保存.Location = New System.Drawing.Point(95, 680)
        Me.btn上書保存.Name = "btn上書保存"
        Me.btn上書保存.Size = New System.Drawing.Size(94, 32)
        Me.btn上書保存.TabIndex = 5
        Me.btn上書保存.Text = "上書き保存"
        Me.btn上書保存.UseVisualStyleBackColor = True
        '
        'btn新規保存
        '
        Me.btn新規保存.Location = New System.Drawing.Point(189, 680)
        Me.btn新規保存.Name = "btn新規保存"
        Me.btn新規保存.Size = New System.Drawing.Size(131, 32)
        Me.btn新規保存.TabIndex = 6
        Me.btn新規保存.Text = "名前を付けて保存"
        Me.btn新規保存.UseVisualStyleBackColor = True
        '
        'btn物件名変更
        '
        Me.btn物件名変更.Location = New System.Drawing.Point(315, 103)
        Me.btn物件名変更.Name = "btn物件名変更"
        Me.btn物件名変更.Size = New System.Drawing.Size(47, 32)
        Me.btn物件名変更.TabIndex = 15
        Me.btn物件名変更.TabStop = False
        Me.btn物件名変更.Text = "変更"
        Me.btn物件名変更.UseVisualStyleBackColor = True
        '
        'btn削除
        '
        Me.btn削除.Location = New System.Drawing.Point(507, 680)
        Me.btn削除.Name = "btn削除"
        Me.btn削除.Size = New System.Drawing.Size(72, 32)
        Me.btn削除.TabIndex = 7
        Me.btn削除.Text = "削除"
        Me.btn削除.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.HighlightText
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.cmb物件区分変更)
        Me.GroupBox1.Controls.Add(Me.txtデータ名変更)
        Me.GroupBox1.Controls.Add(Me.txt作業中物件名)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.btn物件名変更)
        Me.GroupBox1.Controls.Add(Me.txtEx作業中計画番号)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txt作業中計画名称)
        Me.GroupBox1.Controls.Add(Me.txt物件区分変更)
        Me.GroupBox1.Controls.Add(Me.btn物件区分の変更)
        Me.GroupBox1.Location = New System.Drawing.Point(221, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(436, 203)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "現在読み込まれているデータ"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(32, 174)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 15)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "計画名称"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(32, 145)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(67, 15)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "計画番号"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(32, 88)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 15)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "物件名"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(290, 117)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(19, 15)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "に"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(32, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 15)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "物件区分"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(290, 88)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(18, 15)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "を"
        '
        'cmb物件区分変更
        '
        Me.cmb物件区分変更.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb物件区分変更.FormattingEnabled = True
        Me.cmb物件区分変更.Location = New System.Drawing.Point(130, 53)
        Me.cmb物件区分変更.Name = "cmb物件区分変更"
        Me.cmb物件区分変更.Size = New System.Drawing.Size(154, 23)
        Me.cmb物件区分変更.TabIndex = 21
        Me.cmb物件区分変更.TabStop = False
        '
        'txtデータ名変更
        '
        Me.txtデータ名変更.Location = New System.Drawing.Point(130, 113)
        Me.txtデータ名変更.Name = "txtデータ名変更"
        Me.txtデータ名変更.Size = New System.Drawing.Size(156, 22)
        Me.txtデータ名変更.TabIndex = 22
        Me.txtデータ名変更.TabStop = False
        '
        'txt作業中物件名
        '
        Me.txt作業中物件名.Location = New System.Drawing.Point(130, 85)
        Me.txt作業中物件名.Name = "txt作業中物件名"
        Me.txt作業中物件名.ReadOnly = True
        Me.txt作業中物件名.Size = New System.Drawing.Size(147, 22)
        Me.txt作業中物件名.TabIndex = 9
        Me.txt作業中物件名.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(289, 57)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(19, 15)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "に"
        '
        'txtEx作業中計画番号
        '
        Me.txtEx作業中計画番号.DisplayControl = Nothing
        Me.txtEx作業中計画番号.ErrorMessage = ""
        Me.txtEx作業中計画番号.ErrorProvider = Nothing
        Me.txtEx作業中計画番号.IsRequired = False
        Me.txtEx作業中計画番号.Location = New System.Drawing.Point(130, 142)
        Me.txtEx作業中計画番号.Name = "txtEx作業中計画番号"
        Me.txtEx作業中計画番号.ReadOnly = True
        Me.txtEx作業中計画番号.Size = New System.Drawing.Size(40, 22)
        Me.txtEx作業中計画番号.TabIndex = 8
        Me.txtEx作業中計画番号.TabStop = False
        Me.txtEx作業中計画番号.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtEx作業中計画番号.ValidateRegex = Nothing
        Me.txtEx作業中計画番号.ValidType = CustomControls.TextBoxEx.ValidTypes.NoneValidate
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(289, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(18, 15)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "を"
        '
        'txt作業中計画名称
        '
        Me.txt作業中計画名称.Location = New System.Drawing.Point(130, 170)
        Me.txt作業中計画名称.Name = "txt作業中計画名称"
        Me.txt作業中計画名称.ReadOnly = True
        Me.txt作業中計画名称.Size = New System.Drawing.Size(147, 22)
        Me.txt作業中計画名称.TabIndex = 5
        Me.txt作業中計画名称.TabStop = False
        '
        'txt物件区分変更
        '
        Me.txt物件区分変更.Location = New System.Drawing.Point(130, 25)
        Me.txt物件区分変更.Name = "txt物件区分変更"
        Me.txt物件区分変更.ReadOnly = True
        Me.txt物件区分変更.Size = New System.Drawing.Size(156, 22)
        Me.txt物件区分変更.TabIndex = 17
        Me.txt物件区分変更.TabStop = False
        '
        'btn物件区分の変更
        '
        Me.btn物件区分の変更.Location = New System.Drawing.Point(312, 44)
        Me.btn物件区分の変更.Name = "btn物件区分の変更"
        Me.btn物件区分の変更.Size = New System.Drawing.Size(47, 32)
        Me.btn物件区分の変更.TabIndex = 16
        Me.btn物件区分の変更.TabStop = False
        Me.btn物件区分の変更.Text = "変更"
        Me.btn物件区分の変更.UseVisualStyleBackColor = True
        '
        'lst物件区分
        '
        Me.lst物件区分.FormattingEnabled = True
        Me.lst物件区分.ItemHeight = 15
        Me.lst物件区分.Location = New System.Drawing.Point(17, 37)
        Me.lst物件区分.Name = "lst物件区分"
        Me.lst物件区分.Size = New System.Drawing.Size(183, 124)
        Me.lst物件区分.TabIndex = 19
        '
        'frm物件管理
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(677, 724)
        Me.Controls.Add(Me.lst物件区分)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btn削除)
        Me.Controls.Add(Me.btn新規保存)
        Me.Controls.Add(Me.btn上書保存)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lst物件名)
        Me.Controls.Add(Me.btn終了)
        Me.Controls.Add(Me.btn開く)
        Me.Controls.Add(Me.txtEx番号)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txt物件名)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.FpSd物件)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frm物件管理"
        Me.Text = "物件管理"
        CType(Me.FpSd物件, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSd物件_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FpSd物件 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSd物件_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt物件名 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtEx番号 As CustomControls.TextBoxEx
    Friend WithEvents btn開く As System.Windows.Forms.Button
    Friend WithEvents btn終了 As System.Windows.Forms.Button
    Friend WithEvents lst物件名 As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btn上書保存 As System.Windows.Forms.Button
    Friend WithEvents btn新規保存 As System.Windows.Forms.Button
    Friend WithEvents btn物件名変更 As System.Windows.Forms.Button
    Friend WithEvents btn削除 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txt作業中物件名 As System.Windows.Forms.TextBox
    Friend WithEvents txtEx作業中計画番号 As CustomControls.TextBoxEx
    Friend WithEvents txt作業中計画名称 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt物件区分変更 As System.Windows.Forms.TextBox
    Friend WithEvents btn物件区分の変更 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtデータ名変更 As System.Windows.Forms.TextBox
    Friend WithEvents cmb物件区分変更 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents EP As System.Windows.Forms.ErrorProvider
    Friend WithEvents lst物件区分 As System.Windows.Forms.ListBox
End Class
