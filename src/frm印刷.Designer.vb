<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm印刷
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnｷｬﾝｾﾙ = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.txt終了 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txt開始 = New System.Windows.Forms.TextBox
        Me.rb範囲 = New System.Windows.Forms.RadioButton
        Me.rbすべて = New System.Windows.Forms.RadioButton
        Me.chkページ自動調整 = New System.Windows.Forms.CheckBox
        Me.chkﾌﾟﾚﾋﾞｭｰ = New System.Windows.Forms.CheckBox
        Me.chk列自動調整 = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbプリンタ = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtEx下 = New CustomControls.TextBoxEx
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtEx右 = New CustomControls.TextBoxEx
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtEx上 = New CustomControls.TextBoxEx
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtEx左 = New CustomControls.TextBoxEx
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.rb横方向 = New System.Windows.Forms.RadioButton
        Me.rb縦方向 = New System.Windows.Forms.RadioButton
        Me.cmb用紙サイズ = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.cmbソース = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.btn保存 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnｷｬﾝｾﾙ
        '
        Me.btnｷｬﾝｾﾙ.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnｷｬﾝｾﾙ.Location = New System.Drawing.Point(367, 302)
        Me.btnｷｬﾝｾﾙ.Name = "btnｷｬﾝｾﾙ"
        Me.btnｷｬﾝｾﾙ.Size = New System.Drawing.Size(69, 24)
        Me.btnｷｬﾝｾﾙ.TabIndex = 26
        Me.btnｷｬﾝｾﾙ.Text = "ｷｬﾝｾﾙ"
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btnOK.Location = New System.Drawing.Point(287, 302)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(73, 24)
        Me.btnOK.TabIndex = 25
        Me.btnOK.Text = "OK"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(132, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 12)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "終了(&T)"
        '
        'txt終了
        '
        Me.txt終了.Location = New System.Drawing.Point(182, 71)
        Me.txt終了.Name = "txt終了"
        Me.txt終了.Size = New System.Drawing.Size(44, 19)
        Me.txt終了.TabIndex = 23
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(34, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 12)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "開始(&F)"
        '
        'txt開始
        '
        Me.txt開始.Location = New System.Drawing.Point(82, 69)
        Me.txt開始.Name = "txt開始"
        Me.txt開始.Size = New System.Drawing.Size(44, 19)
        Me.txt開始.TabIndex = 21
        '
        'rb範囲
        '
        Me.rb範囲.AutoSize = True
        Me.rb範囲.Location = New System.Drawing.Point(19, 44)
        Me.rb範囲.Name = "rb範囲"
        Me.rb範囲.Size = New System.Drawing.Size(93, 16)
        Me.rb範囲.TabIndex = 20
        Me.rb範囲.Text = "ページ指定(&R)"
        '
        'rbすべて
        '
        Me.rbすべて.AutoSize = True
        Me.rbすべて.Checked = True
        Me.rbすべて.Location = New System.Drawing.Point(19, 22)
        Me.rbすべて.Name = "rbすべて"
        Me.rbすべて.Size = New System.Drawing.Size(68, 16)
        Me.rbすべて.TabIndex = 18
        Me.rbすべて.TabStop = True
        Me.rbすべて.Text = "すべて(&A)"
        '
        'chkページ自動調整
        '
        Me.chkページ自動調整.AutoSize = True
        Me.chkページ自動調整.Checked = True
        Me.chkページ自動調整.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkページ自動調整.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkページ自動調整.Location = New System.Drawing.Point(22, 68)
        Me.chkページ自動調整.Name = "chkページ自動調整"
        Me.chkページ自動調整.Size = New System.Drawing.Size(128, 17)
        Me.chkページ自動調整.TabIndex = 3
        Me.chkページ自動調整.Text = "ページ自動調整(&G)"
        Me.chkページ自動調整.UseVisualStyleBackColor = True
        '
        'chkﾌﾟﾚﾋﾞｭｰ
        '
        Me.chkﾌﾟﾚﾋﾞｭｰ.AutoSize = True
        Me.chkﾌﾟﾚﾋﾞｭｰ.Checked = True
        Me.chkﾌﾟﾚﾋﾞｭｰ.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkﾌﾟﾚﾋﾞｭｰ.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkﾌﾟﾚﾋﾞｭｰ.Location = New System.Drawing.Point(22, 23)
        Me.chkﾌﾟﾚﾋﾞｭｰ.Name = "chkﾌﾟﾚﾋﾞｭｰ"
        Me.chkﾌﾟﾚﾋﾞｭｰ.Size = New System.Drawing.Size(84, 17)
        Me.chkﾌﾟﾚﾋﾞｭｰ.TabIndex = 1
        Me.chkﾌﾟﾚﾋﾞｭｰ.Text = "ﾌﾟﾚﾋﾞｭｰ(&V)"
        Me.chkﾌﾟﾚﾋﾞｭｰ.UseVisualStyleBackColor = True
        '
        'chk列自動調整
        '
        Me.chk列自動調整.AutoSize = True
        Me.chk列自動調整.Checked = True
        Me.chk列自動調整.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk列自動調整.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk列自動調整.Location = New System.Drawing.Point(22, 45)
        Me.chk列自動調整.Name = "chk列自動調整"
        Me.chk列自動調整.Size = New System.Drawing.Size(108, 17)
        Me.chk列自動調整.TabIndex = 2
        Me.chk列自動調整.Text = "列自動調整(&C)"
        Me.chk列自動調整.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(23, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 12)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "プリンター(&P)"
        '
        'cmbプリンタ
        '
        Me.cmbプリンタ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbプリンタ.FormattingEnabled = True
        Me.cmbプリンタ.Location = New System.Drawing.Point(107, 12)
        Me.cmbプリンタ.Name = "cmbプリンタ"
        Me.cmbプリンタ.Size = New System.Drawing.Size(262, 20)
        Me.cmbプリンタ.TabIndex = 27
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txt終了)
        Me.GroupBox1.Controls.Add(Me.rbすべて)
        Me.GroupBox1.Controls.Add(Me.rb範囲)
        Me.GroupBox1.Controls.Add(Me.txt開始)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(25, 91)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(242, 102)
        Me.GroupBox1.TabIndex = 29
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "印刷範囲"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtEx下)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.txtEx右)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtEx上)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.txtEx左)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(179, 204)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(254, 88)
        Me.GroupBox2.TabIndex = 31
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "余白"
        '
        'txtEx下
        '
        Me.txtEx下.DisplayControl = Nothing
        Me.txtEx下.ErrorMessage = Nothing
        Me.txtEx下.ErrorProvider = Nothing
        Me.txtEx下.IsRequired = False
        Me.txtEx下.Location = New System.Drawing.Point(170, 53)
        Me.txtEx下.Name = "txtEx下"
        Me.txtEx下.Size = New System.Drawing.Size(49, 19)
        Me.txtEx下.TabIndex = 7
        Me.txtEx下.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtEx下.ValidateRegex = Nothing
        Me.txtEx下.ValidType = CustomControls.TextBoxEx.ValidTypes.Int32
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(128, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 12)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "下(&D)"
        '
        'txtEx右
        '
        Me.txtEx右.DisplayControl = Nothing
        Me.txtEx右.ErrorMessage = Nothing
        Me.txtEx右.ErrorProvider = Nothing
        Me.txtEx右.IsRequired = False
        Me.txtEx右.Location = New System.Drawing.Point(170, 23)
        Me.txtEx右.Name = "txtEx右"
        Me.txtEx右.Size = New System.Drawing.Size(49, 19)
        Me.txtEx右.TabIndex = 5
        Me.txtEx右.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtEx右.ValidateRegex = Nothing
        Me.txtEx右.ValidType = CustomControls.TextBoxEx.ValidTypes.Int32
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(128, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 12)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "右(&R)"
        '
        'txtEx上
        '
        Me.txtEx上.DisplayControl = Nothing
        Me.txtEx上.ErrorMessage = Nothing
        Me.txtEx上.ErrorProvider = Nothing
        Me.txtEx上.IsRequired = False
        Me.txtEx上.Location = New System.Drawing.Point(56, 53)
        Me.txtEx上.Name = "txtEx上"
        Me.txtEx上.Size = New System.Drawing.Size(49, 19)
        Me.txtEx上.TabIndex = 3
        Me.txtEx上.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtEx上.ValidateRegex = Nothing
        Me.txtEx上.ValidType = CustomControls.TextBoxEx.ValidTypes.Int32
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(14, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 12)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "上(&U)"
        '
        'txtEx左
        '
        Me.txtEx左.DisplayControl = Nothing
        Me.txtEx左.ErrorMessage = Nothing
        Me.txtEx左.ErrorProvider = Nothing
        Me.txtEx左.IsRequired = False
        Me.txtEx左.Location = New System.Drawing.Point(56, 23)
        Me.txtEx左.Name = "txtEx左"
        Me.txtEx左.Size = New System.Drawing.Size(49, 19)
        Me.txtEx左.TabIndex = 1
        Me.txtEx左.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtEx左.ValidateRegex = Nothing
        Me.txtEx左.ValidType = CustomControls.TextBoxEx.ValidTypes.Int32
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(14, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 12)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "左(&L)"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rb横方向)
        Me.GroupBox3.Controls.Add(Me.rb縦方向)
        Me.GroupBox3.Location = New System.Drawing.Point(25, 204)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(133, 88)
        Me.GroupBox3.TabIndex = 33
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "印刷の向き"
        '
        'rb横方向
        '
        Me.rb横方向.AutoSize = True
        Me.rb横方向.Location = New System.Drawing.Point(19, 56)
        Me.rb横方向.Name = "rb横方向"
        Me.rb横方向.Size = New System.Drawing.Size(75, 16)
        Me.rb横方向.TabIndex = 1
        Me.rb横方向.Text = "横方向(&A)"
        Me.rb横方向.UseVisualStyleBackColor = True
        '
        'rb縦方向
        '
        Me.rb縦方向.AutoSize = True
        Me.rb縦方向.Checked = True
        Me.rb縦方向.Location = New System.Drawing.Point(19, 26)
        Me.rb縦方向.Name = "rb縦方向"
        Me.rb縦方向.Size = New System.Drawing.Size(75, 16)
        Me.rb縦方向.TabIndex = 0
        Me.rb縦方向.TabStop = True
        Me.rb縦方向.Text = "縦方向(&O)"
        Me.rb縦方向.UseVisualStyleBackColor = True
        '
        'cmb用紙サイズ
        '
        Me.cmb用紙サイズ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb用紙サイズ.FormattingEnabled = True
        Me.cmb用紙サイズ.Location = New System.Drawing.Point(107, 59)
        Me.cmb用紙サイズ.Name = "cmb用紙サイズ"
        Me.cmb用紙サイズ.Size = New System.Drawing.Size(107, 20)
        Me.cmb用紙サイズ.TabIndex = 34
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(27, 62)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(73, 12)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "用紙サイズ(&S)"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.chkﾌﾟﾚﾋﾞｭｰ)
        Me.GroupBox4.Controls.Add(Me.chk列自動調整)
        Me.GroupBox4.Controls.Add(Me.chkページ自動調整)
        Me.GroupBox4.Location = New System.Drawing.Point(284, 91)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(156, 100)
        Me.GroupBox4.TabIndex = 36
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "スプレッド印刷オプション"
        '
        'cmbソース
        '
        Me.cmbソース.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbソース.FormattingEnabled = True
        Me.cmbソース.Location = New System.Drawing.Point(107, 36)
        Me.cmbソース.Name = "cmbソース"
        Me.cmbソース.Size = New System.Drawing.Size(262, 20)
        Me.cmbソース.TabIndex = 37
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(27, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 12)
        Me.Label9.TabIndex = 38
        Me.Label9.Text = "ソース(&S)"
        '
        'btn保存
        '
        Me.btn保存.Location = New System.Drawing.Point(30, 302)
        Me.btn保存.Name = "btn保存"
        Me.btn保存.Size = New System.Drawing.Size(121, 24)
        Me.btn保存.TabIndex = 39
        Me.btn保存.Text = "ページ設定の保存"
        '
        'frm印刷
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(473, 340)
        Me.Controls.Add(Me.btn保存)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cmbソース)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cmb用紙サイズ)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmbプリンタ)
        Me.Controls.Add(Me.btnｷｬﾝｾﾙ)
        Me.Controls.Add(Me.btnOK)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm印刷"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "印刷"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnｷｬﾝｾﾙ As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt終了 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt開始 As System.Windows.Forms.TextBox
    Friend WithEvents rb範囲 As System.Windows.Forms.RadioButton
    Friend WithEvents rbすべて As System.Windows.Forms.RadioButton
    Friend WithEvents chkページ自動調整 As System.Windows.Forms.CheckBox
    Friend WithEvents chk列自動調整 As System.Windows.Forms.CheckBox
    Friend WithEvents chkﾌﾟﾚﾋﾞｭｰ As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbプリンタ As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtEx下 As CustomControls.TextBoxEx
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtEx右 As CustomControls.TextBoxEx
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtEx上 As CustomControls.TextBoxEx
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtEx左 As CustomControls.TextBoxEx
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rb横方向 As System.Windows.Forms.RadioButton
    Friend WithEvents rb縦方向 As System.Windows.Forms.RadioButton
    Friend WithEvents cmb用紙サイズ As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbソース As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btn保存 As System.Windows.Forms.Button
End Class
