<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm新規物件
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.lst物件区分 = New System.Windows.Forms.ListBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lstサンプル = New System.Windows.Forms.ListBox
        Me.lbl計画名称 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txt物件名 = New System.Windows.Forms.TextBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Name = "Label1"
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 14)
        Me.Label1.Text = "建物用途区分"
        '
        'lst物件区分
        '
        Me.lst物件区分.Name = "lst物件区分"
        Me.lst物件区分.FormattingEnabled = True
        Me.lst物件区分.ItemHeight = 15
        Me.lst物件区分.Location = New System.Drawing.Point(16, 36)
        Me.lst物件区分.Size = New System.Drawing.Size(180, 199)
        Me.lst物件区分.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Name = "Label2"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(212, 14)
        Me.Label2.Text = "サンプル計画"
        '
        'lstサンプル
        '
        Me.lstサンプル.Name = "lstサンプル"
        Me.lstサンプル.FormattingEnabled = True
        Me.lstサンプル.ItemHeight = 15
        Me.lstサンプル.Location = New System.Drawing.Point(212, 36)
        Me.lstサンプル.Size = New System.Drawing.Size(260, 199)
        Me.lstサンプル.TabIndex = 1
        '
        'lbl計画名称
        '
        Me.lbl計画名称.Name = "lbl計画名称"
        Me.lbl計画名称.AutoSize = True
        Me.lbl計画名称.Location = New System.Drawing.Point(212, 242)
        Me.lbl計画名称.Text = ""
        '
        'Label3
        '
        Me.Label3.Name = "Label3"
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 276)
        Me.Label3.Text = "新しい物件名"
        '
        'txt物件名
        '
        Me.txt物件名.Name = "txt物件名"
        Me.txt物件名.Location = New System.Drawing.Point(120, 272)
        Me.txt物件名.Size = New System.Drawing.Size(352, 22)
        Me.txt物件名.TabIndex = 2
        '
        'btnOK
        '
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Location = New System.Drawing.Point(302, 312)
        Me.btnOK.Size = New System.Drawing.Size(80, 30)
        Me.btnOK.Text = "OK"
        Me.btnOK.TabIndex = 3
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Location = New System.Drawing.Point(392, 312)
        Me.btnCancel.Size = New System.Drawing.Size(80, 30)
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frm新規物件
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(488, 356)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txt物件名)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl計画名称)
        Me.Controls.Add(Me.lstサンプル)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lst物件区分)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Name = "frm新規物件"
        Me.Text = "新規作成"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lst物件区分 As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lstサンプル As System.Windows.Forms.ListBox
    Friend WithEvents lbl計画名称 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt物件名 As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
