<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm電卓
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm電卓))
        Me.txtデータ読取 = New System.Windows.Forms.TextBox
        Me.txt合計 = New System.Windows.Forms.TextBox
        Me.btn7 = New System.Windows.Forms.Button
        Me.btn8 = New System.Windows.Forms.Button
        Me.btn9 = New System.Windows.Forms.Button
        Me.btn左 = New System.Windows.Forms.Button
        Me.btnC = New System.Windows.Forms.Button
        Me.btn4 = New System.Windows.Forms.Button
        Me.btn5 = New System.Windows.Forms.Button
        Me.btn6 = New System.Windows.Forms.Button
        Me.btn和 = New System.Windows.Forms.Button
        Me.btn減 = New System.Windows.Forms.Button
        Me.btn1 = New System.Windows.Forms.Button
        Me.btn2 = New System.Windows.Forms.Button
        Me.btn3 = New System.Windows.Forms.Button
        Me.btn0 = New System.Windows.Forms.Button
        Me.btnDot = New System.Windows.Forms.Button
        Me.btn掛 = New System.Windows.Forms.Button
        Me.btn割 = New System.Windows.Forms.Button
        Me.btn右 = New System.Windows.Forms.Button
        Me.btn合計 = New System.Windows.Forms.Button
        Me.btn再開 = New System.Windows.Forms.Button
        Me.btn戻す = New System.Windows.Forms.Button
        Me.btn終了 = New System.Windows.Forms.Button
        Me.PicBox1 = New System.Windows.Forms.PictureBox
        Me.PicBox2 = New System.Windows.Forms.PictureBox
        Me.FpSpdWork = New FarPoint.Win.Spread.FpSpread
        Me.FpSpdWork_Sheet1 = New FarPoint.Win.Spread.SheetView
        CType(Me.PicBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpdWork, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpdWork_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtデータ読取
        '
        Me.txtデータ読取.Location = New System.Drawing.Point(15, 15)
        Me.txtデータ読取.Margin = New System.Windows.Forms.Padding(4)
        Me.txtデータ読取.Name = "txtデータ読取"
        Me.txtデータ読取.Size = New System.Drawing.Size(467, 23)
        Me.txtデータ読取.TabIndex = 0
        '
        'txt合計
        '
        Me.txt合計.Enabled = False
        Me.txt合計.Location = New System.Drawing.Point(337, 46)
        Me.txt合計.Margin = New System.Windows.Forms.Padding(4)
        Me.txt合計.Name = "txt合計"
        Me.txt合計.Size = New System.Drawing.Size(145, 23)
        Me.txt合計.TabIndex = 1
        Me.txt合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btn7
        '
        Me.btn7.Location = New System.Drawing.Point(15, 46)
        Me.btn7.Margin = New System.Windows.Forms.Padding(4)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(38, 34)
        Me.btn7.TabIndex = 2
        Me.btn7.Text = "7"
        Me.btn7.UseVisualStyleBackColor = True
        '
        'btn8
        '
        Me.btn8.Location = New System.Drawing.Point(61, 46)
        Me.btn8.Margin = New System.Windows.Forms.Padding(4)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(38, 34)
        Me.btn8.TabIndex = 3
        Me.btn8.Text = "8"
        Me.btn8.UseVisualStyleBackColor = True
        '
        'btn9
        '
        Me.btn9.Location = New System.Drawing.Point(107, 46)
        Me.btn9.Margin = New System.Windows.Forms.Padding(4)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(38, 34)
        Me.btn9.TabIndex = 4
        Me.btn9.Text = "9"
        Me.btn9.UseVisualStyleBackColor = True
        '
        'btn左
        '
        Me.btn左.Location = New System.Drawing.Point(167, 46)
        Me.btn左.Margin = New System.Windows.Forms.Padding(4)
        Me.btn左.Name = "btn左"
        Me.btn左.Size = New System.Drawing.Size(38, 34)
        Me.btn左.TabIndex = 5
        Me.btn左.Text = "("
        Me.btn左.UseVisualStyleBackColor = True
        '
        'btnC
        '
        Me.btnC.Location = New System.Drawing.Point(213, 46)
        Me.btnC.Margin = New System.Windows.Forms.Padding(4)
        Me.btnC.Name = "btnC"
        Me.btnC.Size = New System.Drawing.Size(38, 34)
        Me.btnC.TabIndex = 6
        Me.btnC.Text = "C"
        Me.btnC.UseVisualStyleBackColor = True
        '
        'btn4
        '
        Me.btn4.Location = New System.Drawing.Point(15, 88)
        Me.btn4.Margin = New System.Windows.Forms.Padding(4)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(38, 34)
        Me.btn4.TabIndex = 7
        Me.btn4.Text = "4"
        Me.btn4.UseVisualStyleBackColor = True
        '
        'btn5
        '
        Me.btn5.Location = New System.Drawing.Point(61, 88)
        Me.btn5.Margin = New System.Windows.Forms.Padding(4)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(38, 34)
        Me.btn5.TabIndex = 8
        Me.btn5.Text = "5"
        Me.btn5.UseVisualStyleBackColor = True
        '
        'btn6
        '
        Me.btn6.Location = New System.Drawing.Point(107, 88)
        Me.btn6.Margin = New System.Windows.Forms.Padding(4)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(38, 34)
        Me.btn6.TabIndex = 9
        Me.btn6.Text = "6"
        Me.btn6.UseVisualStyleBackColor = True
        '
        'btn和
        '
        Me.btn和.Location = New System.Drawing.Point(167, 88)
        Me.btn和.Margin = New System.Windows.Forms.Padding(4)
        Me.btn和.Name = "btn和"
        Me.btn和.Size = New System.Drawing.Size(38, 34)
        Me.btn和.TabIndex = 10
        Me.btn和.Text = "+"
        Me.btn和.UseVisualStyleBackColor = True
        '
        'btn減
        '
        Me.btn減.Location = New System.Drawing.Point(213, 88)
        Me.btn減.Margin = New System.Windows.Forms.Padding(4)
        Me.btn減.Name = "btn減"
        Me.btn減.Size = New System.Drawing.Size(38, 34)
        Me.btn減.TabIndex = 11
        Me.btn減.Text = "-"
        Me.btn減.UseVisualStyleBackColor = True
        '
        'btn1
        '
        Me.btn1.Location = New System.Drawing.Point(15, 130)
        Me.btn1.Margin = New System.Windows.Forms.Padding(4)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(38, 34)
        Me.btn1.TabIndex = 12
        Me.btn1.Text = "1"
        Me.btn1.UseVisualStyleBackColor = True
        '
        'btn2
        '
        Me.btn2.Location = New System.Drawing.Point(61, 130)
        Me.btn2.Margin = New System.Windows.Forms.Padding(4)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(38, 34)
        Me.btn2.TabIndex = 13
        Me.btn2.Text = "2"
        Me.btn2.UseVisualStyleBackColor = True
        '
        'btn3
        '
        Me.btn3.Location = New System.Drawing.Point(107, 130)
        Me.btn3.Margin = New System.Windows.Forms.Padding(4)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(38, 34)
        Me.btn3.TabIndex = 14
        Me.btn3.Text = "3"
        Me.btn3.UseVisualStyleBackColor = True
        '
        'btn0
        '
        Me.btn0.Location = New System.Drawing.Point(15, 175)
        Me.btn0.Margin = New System.Windows.Forms.Padding(4)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(89, 34)
        Me.btn0.TabIndex = 15
        Me.btn0.Text = "0"
        Me.btn0.UseVisualStyleBackColor = True
        '
        'btnDot
        '
        Me.btnDot.Location = New System.Drawing.Point(112, 175)
        Me.btnDot.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDot.Name = "btnDot"
        Me.btnDot.Size = New System.Drawing.Size(38, 34)
        Me.btnDot.TabIndex = 16
        Me.btnDot.Text = "."
        Me.btnDot.UseVisualStyleBackColor = True
        '
        'btn掛
        '
        Me.btn掛.Location = New System.Drawing.Point(167, 130)
        Me.btn掛.Margin = New System.Windows.Forms.Padding(4)
        Me.btn掛.Name = "btn掛"
        Me.btn掛.Size = New System.Drawing.Size(38, 34)
        Me.btn掛.TabIndex = 17
        Me.btn掛.Text = "×"
        Me.btn掛.UseVisualStyleBackColor = True
        '
        'btn割
        '
        Me.btn割.Location = New System.Drawing.Point(213, 130)
        Me.btn割.Margin = New System.Windows.Forms.Padding(4)
        Me.btn割.Name = "btn割"
        Me.btn割.Size = New System.Drawing.Size(38, 34)
        Me.btn割.TabIndex = 18
        Me.btn割.Text = "/"
        Me.btn割.UseVisualStyleBackColor = True
        '
        'btn右
        '
        Me.btn右.Location = New System.Drawing.Point(167, 175)
        Me.btn右.Margin = New System.Windows.Forms.Padding(4)
        Me.btn右.Name = "btn右"
        Me.btn右.Size = New System.Drawing.Size(38, 34)
        Me.btn右.TabIndex = 19
        Me.btn右.Text = ")"
        Me.btn右.UseVisualStyleBackColor = True
        '
        'btn合計
        '
        Me.btn合計.Location = New System.Drawing.Point(213, 175)
        Me.btn合計.Margin = New System.Windows.Forms.Padding(4)
        Me.btn合計.Name = "btn合計"
        Me.btn合計.Size = New System.Drawing.Size(38, 34)
        Me.btn合計.TabIndex = 20
        Me.btn合計.Text = "="
        Me.btn合計.UseVisualStyleBackColor = True
        '
        'btn再開
        '
        Me.btn再開.Location = New System.Drawing.Point(259, 130)
        Me.btn再開.Margin = New System.Windows.Forms.Padding(4)
        Me.btn再開.Name = "btn再開"
        Me.btn再開.Size = New System.Drawing.Size(89, 34)
        Me.btn再開.TabIndex = 21
        Me.btn再開.Text = "再開"
        Me.btn再開.UseVisualStyleBackColor = True
        '
        'btn戻す
        '
        Me.btn戻す.Location = New System.Drawing.Point(259, 175)
        Me.btn戻す.Margin = New System.Windows.Forms.Padding(4)
        Me.btn戻す.Name = "btn戻す"
        Me.btn戻す.Size = New System.Drawing.Size(89, 34)
        Me.btn戻す.TabIndex = 22
        Me.btn戻す.Text = "一つ戻す"
        Me.btn戻す.UseVisualStyleBackColor = True
        '
        'btn終了
        '
        Me.btn終了.Location = New System.Drawing.Point(393, 175)
        Me.btn終了.Margin = New System.Windows.Forms.Padding(4)
        Me.btn終了.Name = "btn終了"
        Me.btn終了.Size = New System.Drawing.Size(89, 34)
        Me.btn終了.TabIndex = 23
        Me.btn終了.Text = "終了"
        Me.btn終了.UseVisualStyleBackColor = True
        '
        'PicBox1
        '
        Me.PicBox1.Image = CType(resources.GetObject("PicBox1.Image"), System.Drawing.Image)
        Me.PicBox1.Location = New System.Drawing.Point(269, 51)
        Me.PicBox1.Name = "PicBox1"
        Me.PicBox1.Size = New System.Drawing.Size(33, 29)
        Me.PicBox1.TabIndex = 25
        Me.PicBox1.TabStop = False
        '
        'PicBox2
        '
        Me.PicBox2.Image = CType(resources.GetObject("PicBox2.Image"), System.Drawing.Image)
        Me.PicBox2.Location = New System.Drawing.Point(269, 51)
        Me.PicBox2.Name = "PicBox2"
        Me.PicBox2.Size = New System.Drawing.Size(33, 29)
        Me.PicBox2.TabIndex = 26
        Me.PicBox2.TabStop = False
        '
        'FpSpdWork
        '
        Me.FpSpdWork.AccessibleDescription = ""
        Me.FpSpdWork.Location = New System.Drawing.Point(348, 81)
        Me.FpSpdWork.Name = "FpSpdWork"
        Me.FpSpdWork.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpdWork_Sheet1})
        Me.FpSpdWork.Size = New System.Drawing.Size(45, 25)
        Me.FpSpdWork.TabIndex = 27
        Me.FpSpdWork.Visible = False
        '
        'FpSpdWork_Sheet1
        '
        Me.FpSpdWork_Sheet1.Reset()
        Me.FpSpdWork_Sheet1.SheetName = "Sheet1"
        '
        'frm電卓
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(511, 225)
        Me.Controls.Add(Me.FpSpdWork)
        Me.Controls.Add(Me.PicBox2)
        Me.Controls.Add(Me.PicBox1)
        Me.Controls.Add(Me.btn終了)
        Me.Controls.Add(Me.btn戻す)
        Me.Controls.Add(Me.btn再開)
        Me.Controls.Add(Me.btn合計)
        Me.Controls.Add(Me.btn右)
        Me.Controls.Add(Me.btn割)
        Me.Controls.Add(Me.btn掛)
        Me.Controls.Add(Me.btnDot)
        Me.Controls.Add(Me.btn0)
        Me.Controls.Add(Me.btn3)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.btn減)
        Me.Controls.Add(Me.btn和)
        Me.Controls.Add(Me.btn6)
        Me.Controls.Add(Me.btn5)
        Me.Controls.Add(Me.btn4)
        Me.Controls.Add(Me.btnC)
        Me.Controls.Add(Me.btn左)
        Me.Controls.Add(Me.btn9)
        Me.Controls.Add(Me.btn8)
        Me.Controls.Add(Me.btn7)
        Me.Controls.Add(Me.txt合計)
        Me.Controls.Add(Me.txtデータ読取)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frm電卓"
        Me.Text = "frm電卓"
        CType(Me.PicBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpdWork, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpdWork_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtデータ読取 As System.Windows.Forms.TextBox
    Friend WithEvents txt合計 As System.Windows.Forms.TextBox
    Friend WithEvents btn7 As System.Windows.Forms.Button
    Friend WithEvents btn8 As System.Windows.Forms.Button
    Friend WithEvents btn9 As System.Windows.Forms.Button
    Friend WithEvents btn左 As System.Windows.Forms.Button
    Friend WithEvents btnC As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents btn5 As System.Windows.Forms.Button
    Friend WithEvents btn6 As System.Windows.Forms.Button
    Friend WithEvents btn和 As System.Windows.Forms.Button
    Friend WithEvents btn減 As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn0 As System.Windows.Forms.Button
    Friend WithEvents btnDot As System.Windows.Forms.Button
    Friend WithEvents btn掛 As System.Windows.Forms.Button
    Friend WithEvents btn割 As System.Windows.Forms.Button
    Friend WithEvents btn右 As System.Windows.Forms.Button
    Friend WithEvents btn合計 As System.Windows.Forms.Button
    Friend WithEvents btn再開 As System.Windows.Forms.Button
    Friend WithEvents btn戻す As System.Windows.Forms.Button
    Friend WithEvents btn終了 As System.Windows.Forms.Button
    Friend WithEvents PicBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents FpSpdWork As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpdWork_Sheet1 As FarPoint.Win.Spread.SheetView
End Class
