<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm稼働率表一覧表示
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
        Me.btn読込 = New System.Windows.Forms.Button
        Me.btn終了 = New System.Windows.Forms.Button
        Me.btn全表示 = New System.Windows.Forms.Button
        Me.btnL = New System.Windows.Forms.Button
        Me.btnS = New System.Windows.Forms.Button
        Me.txt物件名番号 = New System.Windows.Forms.TextBox
        Me.lst稼働率表 = New System.Windows.Forms.ListBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtEx稼働率番号 = New CustomControls.TextBoxEx
        Me.EP稼働率一覧 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.EP稼働率一覧, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn読込
        '
        Me.btn読込.Location = New System.Drawing.Point(3, 54)
        Me.btn読込.Name = "btn読込"
        Me.btn読込.Size = New System.Drawing.Size(92, 31)
        Me.btn読込.TabIndex = 0
        Me.btn読込.Text = "読込"
        Me.btn読込.UseVisualStyleBackColor = True
        '
        'btn終了
        '
        Me.btn終了.Location = New System.Drawing.Point(109, 54)
        Me.btn終了.Name = "btn終了"
        Me.btn終了.Size = New System.Drawing.Size(92, 31)
        Me.btn終了.TabIndex = 1
        Me.btn終了.Text = "終了"
        Me.btn終了.UseVisualStyleBackColor = True
        '
        'btn全表示
        '
        Me.btn全表示.Location = New System.Drawing.Point(3, 0)
        Me.btn全表示.Name = "btn全表示"
        Me.btn全表示.Size = New System.Drawing.Size(92, 31)
        Me.btn全表示.TabIndex = 2
        Me.btn全表示.Text = "全表示"
        Me.btn全表示.UseVisualStyleBackColor = True
        '
        'btnL
        '
        Me.btnL.Location = New System.Drawing.Point(112, 0)
        Me.btnL.Name = "btnL"
        Me.btnL.Size = New System.Drawing.Size(37, 31)
        Me.btnL.TabIndex = 3
        Me.btnL.Text = "L"
        Me.btnL.UseVisualStyleBackColor = True
        '
        'btnS
        '
        Me.btnS.Location = New System.Drawing.Point(166, 0)
        Me.btnS.Name = "btnS"
        Me.btnS.Size = New System.Drawing.Size(31, 31)
        Me.btnS.TabIndex = 4
        Me.btnS.Text = "S"
        Me.btnS.UseVisualStyleBackColor = True
        '
        'txt物件名番号
        '
        Me.txt物件名番号.Location = New System.Drawing.Point(3, 26)
        Me.txt物件名番号.Name = "txt物件名番号"
        Me.txt物件名番号.Size = New System.Drawing.Size(150, 22)
        Me.txt物件名番号.TabIndex = 5
        '
        'lst稼働率表
        '
        Me.lst稼働率表.FormattingEnabled = True
        Me.lst稼働率表.ItemHeight = 15
        Me.lst稼働率表.Location = New System.Drawing.Point(3, 42)
        Me.lst稼働率表.Name = "lst稼働率表"
        Me.lst稼働率表.Size = New System.Drawing.Size(198, 274)
        Me.lst稼働率表.TabIndex = 6
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btn全表示)
        Me.Panel1.Controls.Add(Me.btnL)
        Me.Panel1.Controls.Add(Me.btnS)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(210, 35)
        Me.Panel1.TabIndex = 7
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txtEx稼働率番号)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.btn終了)
        Me.Panel2.Controls.Add(Me.btn読込)
        Me.Panel2.Controls.Add(Me.txt物件名番号)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 326)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(210, 94)
        Me.Panel2.TabIndex = 8
        '
        'txtEx稼働率番号
        '
        Me.txtEx稼働率番号.DisplayControl = Nothing
        Me.txtEx稼働率番号.ErrorMessage = ""
        Me.txtEx稼働率番号.ErrorProvider = Me.EP稼働率一覧
        Me.txtEx稼働率番号.IsRequired = False
        Me.txtEx稼働率番号.Location = New System.Drawing.Point(166, 26)
        Me.txtEx稼働率番号.Name = "txtEx稼働率番号"
        Me.txtEx稼働率番号.Size = New System.Drawing.Size(31, 22)
        Me.txtEx稼働率番号.TabIndex = 19
        Me.txtEx稼働率番号.ValidateRegex = Nothing
        Me.txtEx稼働率番号.ValidType = CustomControls.TextBoxEx.ValidTypes.数値
        '
        'EP稼働率一覧
        '
        Me.EP稼働率一覧.ContainerControl = Me
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(125, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 15)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "稼働率番号"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 15)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "物件名+計画番号"
        '
        'frm稼働率表一覧表示
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(210, 420)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lst稼働率表)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frm稼働率表一覧表示"
        Me.Text = "稼働率読込"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.EP稼働率一覧, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn読込 As System.Windows.Forms.Button
    Friend WithEvents btn終了 As System.Windows.Forms.Button
    Friend WithEvents btn全表示 As System.Windows.Forms.Button
    Friend WithEvents btnL As System.Windows.Forms.Button
    Friend WithEvents btnS As System.Windows.Forms.Button
    Friend WithEvents txt物件名番号 As System.Windows.Forms.TextBox
    Friend WithEvents lst稼働率表 As System.Windows.Forms.ListBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtEx稼働率番号 As CustomControls.TextBoxEx
    Friend WithEvents EP稼働率一覧 As System.Windows.Forms.ErrorProvider
End Class
