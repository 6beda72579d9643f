Option Compare Text

Public Class frm電卓
    ''' <summary>
    ''' Flag set True by OK and btn戻す_Click and False by NOT_OK and Form_Unload; it tracks whether
    ''' the form is in button-entry mode.
    ''' </summary>
    Dim blnデータ読取中 As Boolean
    ''' <summary>
    ''' Snapshot of the expression taken right after each operator press, restored by btn戻す_Click
    ''' and emptied by クリア.
    ''' </summary>
    Dim strOld As String

    ''' <summary>
    ''' Starts in button-entry mode with an empty expression.
    ''' </summary>
    Private Sub frm電卓_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call OK()
        txtデータ読取.Text = ""
    End Sub

    Private Sub Form_Unload(ByVal Cancel As Integer)
        blnデータ読取中 = False

        Call クリア()
    End Sub

    Private Sub btnC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC.Click
        Call クリア()
    End Sub

    ''' <summary>
    ''' Resets the expression, the result, the snapshot and the work cell to an empty calculation
    ''' cell, then returns to entry mode.
    ''' </summary>
    Public Sub クリア()
        txtデータ読取.Text = ""
        txt合計.Text = ""
        strOld = ""
        ' Automatic calculation is switched on so the formula assigned in btn合計_Click is evaluated
        ' and its result can be read back from the cell.
        FpSpdWork_Sheet1.AutoCalculation = True

        With FpSpdWork_Sheet1.Cells(0, 0)
            .CellType = Spread共通.cellTypeCalc
            .Value = ""
            .Formula = ""
        End With

        Call OK()
    End Sub

    Private Sub btn再開_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn再開.Click
        ' The caption shows the current mode: "再開" means paused, so the click resumes; any other
        ' caption pauses.
        If btn再開.Text = "再開" Then
            Call OK()
        Else
            Call NOT_OK()
        End If
    End Sub

    ''' <summary>
    ''' Entry mode: the text box is disabled, so the expression grows only through the calculator
    ''' buttons.
    ''' </summary>
    Private Sub OK()
        btn再開.Text = "一時中止"
        PicBox1.Visible = True
        PicBox2.Visible = False
        blnデータ読取中 = True
        txtデータ読取.Enabled = False
    End Sub

    ''' <summary>
    ''' Paused mode: the text box is enabled so the expression can be edited by hand.
    ''' </summary>
    Private Sub NOT_OK()
        btn再開.Text = "再開"
        PicBox1.Visible = False
        PicBox2.Visible = True
        blnデータ読取中 = False
        txtデータ読取.Enabled = True
    End Sub

    ''' <summary>
    ''' Values 0 to 9 append that digit and 10 appends a decimal point; other values change nothing.
    ''' For example, "12" with 3 becomes "123".
    ''' </summary>
    Private Sub Number_Click(ByVal parVal As Integer)
        Select Case parVal

            Case Is < 10
                txtデータ読取.Text = txtデータ読取.Text & parVal

            Case 10
                txtデータ読取.Text = txtデータ読取.Text & "."

        End Select
    End Sub

    ''' <summary>
    ''' Maps 0 to "/", 1 to "+", 2 to "*", 3 to "-", 4 to "(" and 5 to ")"; an index outside 0 to 5
    ''' appends nothing.
    ''' </summary>
    Private Sub Operator_Click(ByVal Index As Integer)
        Dim strWork As String
        Select Case Index

            Case 0
                strWork = "/"

            Case 1
                strWork = "+"

            Case 2
                strWork = "*"

            Case 3
                strWork = "-"

            Case 4
                strWork = "("

            Case 5
                strWork = ")"

        End Select

        txtデータ読取.Text = txtデータ読取.Text & strWork
        ' The snapshot includes the operator just added: after "12+" it holds "12+", so typing
        ' "34" and pressing 戻す gives "12+" again.
        strOld = txtデータ読取.Text
    End Sub

    Private Sub btn合計_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn合計.Click
        Try
            ' The expression text goes into the spreadsheet cell as a formula, and the cell's
            ' calculated text becomes the result.
            With FpSpdWork_Sheet1.Cells(0, 0)
                .CellType = Spread共通.cellTypeCalc
                .Formula = txtデータ読取.Text
                txt合計.Text = String.Format("{0:##,##0}", .Text)
            End With

            ' Runs only after a successful evaluation, leaving the form paused with the expression
            ' editable.
            Call NOT_OK()

        Catch ex As Exception
            ' A rejected formula leaves the mode and the expression unchanged, so the input can be
            ' corrected and totalled again.
            Call MyMessageBox(Me, ex.Message, "電卓 エラー", _
                                MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub cmd一時中止_Click()
        Call NOT_OK()
    End Sub

    Private Sub btn終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn終了.Click
        ' Hiding keeps the form instance and its expression for the next time it is shown.
        Call Me.Hide()
    End Sub

    ''' <summary>
    ''' Each digit button passes its own digit to Number_Click.
    ''' </summary>
    Private Sub btn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click
        Call Number_Click(0)
    End Sub

    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        Call Number_Click(1)
    End Sub

    Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        Call Number_Click(2)
    End Sub

    Private Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        Call Number_Click(3)
    End Sub

    Private Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        Call Number_Click(4)
    End Sub

    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click
        Call Number_Click(5)
    End Sub

    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click
        Call Number_Click(6)
    End Sub

    Private Sub btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn7.Click
        Call Number_Click(7)
    End Sub

    Private Sub btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8.Click
        Call Number_Click(8)
    End Sub

    Private Sub btn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9.Click
        Call Number_Click(9)
    End Sub

    ''' <summary>
    ''' The bracket and operator buttons pass the indices that Operator_Click maps to symbols.
    ''' </summary>
    Private Sub btn左_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn左.Click
        Call Operator_Click(4)
    End Sub

    Private Sub btn和_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn和.Click
        Call Operator_Click(1)
    End Sub

    Private Sub btn減_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn減.Click
        Call Operator_Click(3)
    End Sub

    Private Sub btn掛_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn掛.Click
        Call Operator_Click(2)
    End Sub

    Private Sub btn割_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn割.Click
        Call Operator_Click(0)
    End Sub

    Private Sub btn右_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn右.Click
        Call Operator_Click(5)
    End Sub

    Private Sub btn戻す_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn戻す.Click
        ' OK runs first so that the form is back in entry mode before the saved expression is
        ' restored.
        Call OK()

        '編集中にしないと、読み取りエラー
        txtデータ読取.Text = strOld
        blnデータ読取中 = True
    End Sub

End Class
