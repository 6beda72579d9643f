Imports zenvatro
Imports zenvatro.Global変数
Imports FarPoint.Win.Spread

''' <summary>
''' Each job starts with UI.Reset, so answers and unexpected dialogs left by an earlier job do not
''' leak into it. It drives the shared main window through UI.Run on the UI thread, and puts back
''' any database rows it changed in a Finally block, so the rows are restored even when an assertion
''' fails.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub 起動するとメイン画面とシステムデータが揃う()
        ' UI.Main creates and shows frmMain on first use only; every later job reuses that same
        ' window.
        Dim m = UI.Main
        ' Assertions run inside UI.Run so they read controls on the UI thread; a failing Assert is
        ' caught there and thrown again on the test thread, wrapped in a new Exception.
        UI.Run(Sub()
                   Assert.True(m.Visible)
                   Assert.Contains("収支君", m.Text)
                   Assert.NotNull(zenvatro.Global変数.G_システムデータ)
                   Assert.True(m.MenuStrip1.Visible AndAlso m.ToolStrip1.Visible AndAlso m.FpSpdMain.Visible)
                   ' These four 建物用途区分 entries are the same list whose ValueMembers the 区分変更 job
                   ' later expects to read "1,2,3,4".
                   Assert.Equal(4, G_システムデータ.BIC建物用途区分.P_BI.Count)
                   Assert.NotNull(G_frmセミ計算)
               End Sub)
        ' Unexpected holds each modal dialog that appeared with no queued answer, so empty means
        ' every dialog was one the job planned for.
        Assert.Empty(UI.Unexpected)
    End Sub

    ' ---- private helpers of this file ----

    ''' <summary>The shown form of type T, or Nothing (call on the UI thread).</summary>
    Private Shared Function 画面(Of T As Form)() As T
        ' LastOrDefault takes the most recently opened visible form of type T; it returns Nothing
        ' when none is shown, which the 税率表 job uses to prove a form has closed.
        Return Application.OpenForms.OfType(Of T)().LastOrDefault(Function(f) f.Visible)
    End Function

    ''' <summary>Opens 税率表 from the menu and reads the table 表 (call on the UI thread).</summary>
    Private Shared Sub 税率表読込(m As frmMain, 表 As String)
        m.tsmi税率表.PerformClick()
        Dim f = 画面(Of frm税率管理)()
        f.lst税率表.SelectedItem = 表
        f.btn読込.PerformClick()
    End Sub

    ''' <summary>Runs SQL with parameters on the system (sys True) or the property database.</summary>
    Private Shared Sub SQL実行(sys As Boolean, sql As String, ParamArray values() As Object)
        Dim info = clsAccessInfo.GetInstance
        Using con = info.GetDbConnection
            con.ConnectionString = If(sys, info.P_SysConnectionString, info.P_DpfConnectionString)
            con.Open()
            Using cmd = con.CreateCommand
                cmd.CommandText = sql
                ' Parameters are added unnamed and in order, so they bind by position to the "?"
                ' placeholders, as in the inserts of the 物件管理 job.
                For Each v In values
                    Dim p = cmd.CreateParameter
                    p.Value = v
                    cmd.Parameters.Add(p)
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' ---- jobs ----

    <Fact>
    Public Sub パラメーターの値を保存すると開き直しても残る()
        UI.Reset()
        Dim m = UI.Main
        Dim seen As New List(Of String)
        Dim 一回目 As frmパラメータ = Nothing
        Try
            UI.Run(Sub()
                       m.tsmiパラメーター.PerformClick()
                       一回目 = 画面(Of frmパラメータ)()
                       一回目.FpSpd基本計算値.ActiveSheetIndex = 1
                   End Sub)
            ' The answer is queued before the block that saves; the timer on the UI thread clicks
            ' OK on the message box and records its text in seen.
            UI.AnswerMessage("OK", seen)
            UI.Run(Sub()
                       ' Row 17 of the second sheet is the row that the Finally resets as ページ 1,
                       ' 行番号 18, so grid rows are zero-based and 行番号 is one-based.
                       Assert.Equal("事務机・いす（金属製）", 一回目.FpSpd基本計算値_Sheet2.GetText(17, 0))
                       入力(一回目.FpSpd基本計算値, 17, 1, "16")
                       一回目.btn保存.PerformClick()
                   End Sub)
            UI.Run(Sub()
                       m.tsmiパラメーター.PerformClick()
                       Dim f = 画面(Of frmパラメータ)()
                       ' A second menu click must open a new form, so the values checked below
                       ' come from the database and not from the first form's grid.
                       Assert.NotSame(一回目, f)
                       Assert.Equal(16.0, CDbl(f.FpSpd基本計算値_Sheet2.GetValue(17, 1)))
                       ' Row 0 of the first sheet still reads 10, so saving the second sheet did
                       ' not disturb the first.
                       Assert.Equal(10.0, CDbl(f.FpSpd基本計算値_Sheet1.GetValue(0, 1)))
                       f.btn終了.PerformClick()
                   End Sub)
            ' Exactly one message box appeared during the job.
            Assert.Single(seen)
            Assert.Empty(UI.Unexpected)
        Finally
            ' Puts 15 back so that the next run again finds the label and value it expects at row
            ' 17.
            SQL実行(True, "update tbl基本計算値 set 値 = 15 where ページ = 1 and 行番号 = 18")
        End Try
    End Sub

    <Fact>
    Public Sub 税率表の段を保存すると開き直しても残る()
        UI.Reset()
        Dim m = UI.Main
        Try
            UI.Run(Sub() 税率表読込(m, "法人税"))
            UI.Run(Sub()
                       Dim f = 画面(Of frm税率管理)()
                       ' Row 1, column 1 starts at 23.2, the value the Finally writes back to 行番号
                       ' 2.
                       Assert.Equal(23.2, CDbl(f.FpSpd税率表_Sheet1.GetValue(1, 1)))
                       入力(f.FpSpd税率表, 1, 1, "23.4")
                       f.btn保存.PerformClick()
                       f.btn終了.PerformClick()
                   End Sub)
            UI.Run(Sub()
                       ' The form must be gone after 終了, so the second load reads the saved rows
                       ' into a fresh form.
                       Assert.Null(画面(Of frm税率管理)())
                       税率表読込(m, "法人税")
                   End Sub)
            UI.Run(Sub()
                       Dim f = 画面(Of frm税率管理)()
                       ' Column 0 of the same row keeps 8,000,000 while its rate changes from 23.2
                       ' to 23.4.
                       Assert.Equal(8000000.0, CDbl(f.FpSpd税率表_Sheet1.GetValue(1, 0)))
                       Assert.Equal(23.4, CDbl(f.FpSpd税率表_Sheet1.GetValue(1, 1)))
                       f.btn終了.PerformClick()
                   End Sub)
            Assert.Empty(UI.Unexpected)
        Finally
            SQL実行(True, "update tbl税率表 set 税率 = 23.2 where テーブル名 = '法人税' and 行番号 = 2")
        End Try
    End Sub

    <Fact>
    Public Sub パラメーターは変更なしなら保存せず再読込で編集を捨てその後の保存で全行を書く()
        UI.Reset()
        Dim m = UI.Main
        Dim seen As New List(Of String)
        Try
            UI.Run(Sub()
                       m.tsmiパラメーター.PerformClick()
                       Dim f = 画面(Of frmパラメータ)()
                       ' Saving with no edits must write nothing and report "変更がありません" in the
                       ' status bar.
                       f.btn保存.PerformClick()
                       Assert.Contains("変更がありません", m.StStatusLbl.Text)
                       f.FpSpd基本計算値.ActiveSheetIndex = 1
                   End Sub)
            ' Answers the one message box shown during the next block and records it in seen.
            UI.AnswerMessage("OK", seen)
            UI.Run(Sub()
                       Dim f = 画面(Of frmパラメータ)()
                       入力(f.FpSpd基本計算値, 0, 1, "60")
                       入力(f.FpSpd基本計算値, 18, 1, "5")
                       ' 読込 rereads the database and drops both unsaved edits: row 0 returns to 47
                       ' and row 18 becomes blank again.
                       f.btn読込.PerformClick()
                       Assert.Equal(47.0, CDbl(f.FpSpd基本計算値_Sheet2.GetValue(0, 1)))
                       Assert.Equal("", f.FpSpd基本計算値_Sheet2.GetText(18, 1))
                       入力(f.FpSpd基本計算値, 1, 1, "51")
                       f.btn保存.PerformClick()
                   End Sub)
            UI.Run(Sub()
                       m.tsmiパラメーター.PerformClick()
                       Dim f = 画面(Of frmパラメータ)()
                       Assert.Equal(51.0, CDbl(f.FpSpd基本計算値_Sheet2.GetValue(1, 1)))
                       ' After the later save, the labels on both sheets are still intact, which
                       ' checks that the save rewrote every row correctly and not just the edited
                       ' one.
                       Assert.Equal("短期借入利息", f.FpSpd基本計算値_Sheet1.GetText(7, 0))
                       Assert.Equal("事務机・いす（金属製）", f.FpSpd基本計算値_Sheet2.GetText(17, 0))
                       f.btn終了.PerformClick()
                   End Sub)
            Assert.Single(seen)
        Finally
            ' Restores 50 to 行番号 2, the row edited as grid row 1.
            SQL実行(True, "update tbl基本計算値 set 値 = 50 where ページ = 1 and 行番号 = 2")
        End Try
    End Sub

    <Fact>
    Public Sub 税率表の入力誤りは行を知らせ保存しない()
        UI.Reset()
        Dim m = UI.Main
        Try
            UI.Run(Sub() 税率表読込(m, "法人事業税"))
            UI.Run(Sub()
                       Dim f = 画面(Of frm税率管理)()
                       入力(f.FpSpd税率表, 2, 1, "7.5")
                       ' This first save holds only a valid edit and goes through; the blank
                       ' entered next must stop the second save.
                       f.btn保存.PerformClick()
                       入力(f.FpSpd税率表, 0, 1, "")
                       f.btn保存.PerformClick()
                       ' Grid row 0 is reported as "1 行目", the one-based row number.
                       Assert.StartsWith(" 税率管理 1 行目のデータに誤りがあります。", m.StStatusLbl.Text)
                       f.btn終了.PerformClick()
                   End Sub)
            UI.Run(Sub() 税率表読込(m, "法人事業税"))
            UI.Run(Sub()
                       Dim f = 画面(Of frm税率管理)()
                       ' Row 0 still holds 3.5 because the blank was never saved, and row 2 holds
                       ' the 7.5 from the first save.
                       Assert.Equal(3.5, CDbl(f.FpSpd税率表_Sheet1.GetValue(0, 1)))
                       Assert.Equal(7.5, CDbl(f.FpSpd税率表_Sheet1.GetValue(2, 1)))
                       f.btn終了.PerformClick()
                   End Sub)
            Assert.Empty(UI.Unexpected)
        Finally
            SQL実行(True, "update tbl税率表 set 税率 = 7.0 where テーブル名 = '法人事業税' and 行番号 = 3")
        End Try
    End Sub

    <Fact>
    Public Sub 物件管理は保存された物件を区分ごとに一覧にする()
        UI.Reset()
        Dim m = UI.Main
        Dim 一覧 As New List(Of String)
        Try
            ' Two properties are inserted straight into the property database; 物件区分CD 1 and 3 are
            ' later picked as list indexes 0 and 2.
            SQL実行(False, "insert into tbl物件基本情報 (物件番号, 物件名, 計画番号, 物件区分CD, 計画名称) values (?, ?, ?, ?, ?)", 901, "一覧テスト", 2, 1, "二案")
            SQL実行(False, "insert into tbl物件基本情報 (物件番号, 物件名, 計画番号, 物件区分CD, 計画名称) values (?, ?, ?, ?, ?)", 902, "事務所テスト", 1, 3, "一案")
            ' The answer is queued before the menu click opens the modal frm物件管理; it returns False
            ' for any other form and so leaves that form to the next answer.
            UI.Answer(Function(f)
                          Dim d = TryCast(f, frm物件管理)
                          If d Is Nothing Then Return False
                          ' a user picks the 区分, then the name (賃貸アパート first, so that both later picks change the 区分)
                          d.lst物件区分.SelectedIndex = 1
                          ' Each pick appends "name/cell (0,2)/番号". For example, 902 with 計画番号 1
                          ' and 計画名称 一案 gives "事務所テスト/一案/1".
                          For Each 選択 In {New With {.区分 = 2, .名 = "事務所テスト"}, New With {.区分 = 0, .名 = "一覧テスト"}}
                              d.lst物件区分.SelectedIndex = 選択.区分
                              d.lst物件名.SelectedItem = 選択.名
                              一覧.Add(d.lst物件名.Text & "/" & d.FpSd物件.Sheets(0).GetText(0, 2) & "/" & d.txtEx番号.Text)
                          Next
                          ' Closing the dialog inside the answer lets its modal loop end, so the
                          ' Run at the next line can return.
                          d.btn終了.PerformClick()
                          Return True
                      End Function)
            UI.Run(Sub() m.tsmi物件管理.PerformClick())
            Assert.Equal({"事務所テスト/一案/1", "一覧テスト/二案/2"}, 一覧)
            Assert.Empty(UI.Unexpected)
        Finally
            ' Removes both inserted properties whatever the outcome, so reruns do not hit
            ' duplicate 物件番号 values.
            SQL実行(False, "delete from tbl物件基本情報 where 物件番号 in (901, 902)")
        End Try
    End Sub

    <Fact>
    Public Sub 物件管理の区分変更は物件を移し区分一覧を書き換えない()
        UI.Reset()
        Dim m = UI.Main
        Dim 番号 As Integer = 0
        Try
            ' a saved plan, made as a user does: 新規作成 from a sample, then 名前をつけて保存
            新規作成("区分変更テスト")
            名前をつけて保存("区分変更テスト", 1)
            番号 = G_物件データ.P_物件番号
            Assert.Equal("区分変更テスト", G_物件データ.P_物件名)

            UI.Answer(Function(f)
                          Dim d = TryCast(f, frm物件管理)
                          If d Is Nothing Then Return False
                          ' Index 2 is the 区分 that the main window's 事業名 must then show as 事務所ビル.
                          d.cmb物件区分変更.SelectedIndex = 2
                          d.btn物件区分の変更.PerformClick()
                          Return True
                      End Function)
            UI.Run(Sub() m.tsmi物件管理.PerformClick())
            Assert.Contains("事務所ビル", m.txt事業名.Text)
            ' After the move, the 建物用途区分 list must still hold exactly the values 1 to 4, in order.
            Assert.Equal("1,2,3,4", String.Join(",", G_システムデータ.BIC建物用途区分.P_BI.Select(Function(b) b.ValueMember)))
            Assert.Empty(UI.Unexpected)
        Finally
            ' Deletes the plan's rows from every listed table by its 物件番号.
            For Each t In {"tbl物件基本情報", "tbl計画概要", "tbl事業費", "tbl自己資金", "tbl敷金保証金", "tbl建設協力金", "tbl長期借入金", "tbl営業収入", "tbl営業支出", "tbl不定期収支", "tbl不定期収支_詳細", "tbl税金", "tbl減価償却"}
                SQL実行(False, "delete from " & t & " where 物件番号 = ?", 番号)
            Next
        End Try
    End Sub

    <Fact>
    Public Sub 計算シートの式を計算しxlsに保存して開き直せる()
        UI.Reset()
        Dim m = UI.Main
        ' The file is deleted first, so File.Exists below proves this save wrote it; File.Delete
        ' raises no error when the file is missing.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "zenvatro_計算シート.xls")
        IO.File.Delete(path)
        UI.Run(Sub() m.tsmi計算シート.PerformClick())
        UI.Run(Sub()
                   Dim f = G_frmセミ計算
                   Assert.True(f.Visible)
                   入力(f.FpSpd計算, 0, 1, "1")
                   入力(f.FpSpd計算, 1, 1, "2")
                   入力(f.FpSpd計算, 2, 1, "3.5")
                   入力(f.FpSpd計算, 0, 2, "=SUM(B1:B3)*2")
                   ' Worked value: (1 + 2 + 3.5) × 2 = 13.
                   Assert.Equal(13.0, CDbl(f.FpSpd計算_Sheet1.GetValue(0, 2)))
               End Sub)
        ' The file dialog is answered by typing the path into its editable combo box and clicking
        ' Save.
        UI.AnswerFile(path)
        UI.Run(Sub() G_frmセミ計算.btn保存.PerformClick())
        Assert.True(IO.File.Exists(path))
        UI.Run(Sub()
                   G_frmセミ計算.btnクリア.PerformClick()
                   ' Clearing the sheet empties the formula cell, so the 13 read after opening
                   ' must come from the file.
                   Assert.Equal("", G_frmセミ計算.FpSpd計算_Sheet1.GetText(0, 2))
               End Sub)
        UI.AnswerFile(path)
        UI.Run(Sub() G_frmセミ計算.btn開く.PerformClick())
        UI.Run(Sub()
                   Dim s = G_frmセミ計算.FpSpd計算_Sheet1
                   Assert.Equal(13.0, CDbl(s.GetValue(0, 2)))
                   入力(G_frmセミ計算.FpSpd計算, 1, 1, "4")
                   ' The formula itself survived the xls round trip: changing B2 to 4 gives (1 + 4
                   ' + 3.5) × 2 = 17.
                   Assert.Equal(17.0, CDbl(s.GetValue(0, 2)))
                   G_frmセミ計算.btn終了.PerformClick()
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub 終了は未保存の変更があると確かめ取り消せば閉じない()
        UI.Reset()
        Dim m = UI.Main
        Dim seen As New List(Of String)
        Try
            UI.Run(Sub() m.txtEx計算年.Text = "31")
            ' Typing into 計算年 is what sets the unsaved-change flag that 終了 checks.
            UI.Run(Sub() Assert.True(G_データ変更Lst.P_Changed))
            UI.AnswerMessage("Cancel", seen)
            UI.Run(Sub() m.tsmi終了.PerformClick())
            ' Cancel on the confirmation must leave the main window shown and not disposed.
            UI.Run(Sub() Assert.True(m.Visible AndAlso Not m.IsDisposed))
            Assert.Single(seen)
            Assert.Empty(UI.Unexpected)
        Finally
            ' Clears the text and the flag so that no later job or shutdown is stopped by the
            ' unsaved-change prompt.
            UI.Run(Sub()
                       m.txtEx計算年.Text = ""
                       G_データ変更Lst.P_Changed = False
                   End Sub)
        End Try
    End Sub
End Class
