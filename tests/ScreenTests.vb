Imports System.IO
Imports zenvatro
Imports zenvatro.Global変数

''' <summary>
''' The plan file jobs and the input screens, run from the main window's menus as a user runs them.
''' UI's helpers and the private ones below answer the program's own dialogs (frm新規物件, frm物件管理,
''' frm稼働率表一覧表示) and type into grids through the grid a user edits.
''' </summary>
Public Class ScreenTests

    '--- helpers -----------------------------------------------------------------------------

    Private Shared Sub 開く(名前 As String, 番号 As Integer)
        物件管理(名前, 番号, Function(d) d.btn開く)
        ' The plan choice and the 開く button go to 物件管理 before the menu click that brings the
        ' dialog up.
        UI.AnswerMessage("Yes")
        Dim m = UI.Main
        UI.Run(Sub() m.tsmi開く.PerformClick())
    End Sub

    Private Shared Sub 上書保存()
        UI.AnswerMessage("Yes")
        Dim m = UI.Main
        UI.Run(Sub() m.tsmi上書保存.PerformClick())
    End Sub

    ''' <summary>Acts on the next showing of frm稼働率表一覧表示: file key and number (Nothing keeps the
    ''' proposed ones), then its 読込/保存/削除 button and 終了 if it is still open. The dialog is one
    ''' instance shown again and again, which UI.Answer answers only once, so it is met when it shows.</summary>
    Private Shared Sub 稼働率表一覧(物件名番号 As String, 番号 As String)
        ' The same dialog instance is reused for each showing, so the handler is attached to it
        ' rather than to a new form.
        Dim d As frm稼働率表一覧表示 = G_frm稼働率表一覧表示
        Dim h As EventHandler = Nothing
        ' h is declared before it is assigned, so the lambda can refer to itself when it removes
        ' itself.
        h = Sub(sender, e)
                ' VisibleChanged also fires on hiding, so only a showing counts.
                If Not d.Visible Then Return
                ' The handler is removed on its first showing; without this, every later showing
                ' of the instance would repeat the typing and clicks.
                RemoveHandler d.VisibleChanged, h
                ' BeginInvoke lets the showing finish before the fields are typed and the button
                ' is pressed, instead of acting inside the event.
                d.BeginInvoke(Sub()
                                  If 物件名番号 IsNot Nothing Then d.txt物件名番号.Text = 物件名番号
                                  If 番号 IsNot Nothing Then d.txtEx稼働率番号.Text = 番号
                                  d.btn読込.PerformClick()
                                  ' 終了 is pressed only if the 読込 click left the dialog open.
                                  If d.Visible Then d.btn終了.PerformClick()
                              End Sub)
            End Sub
        AddHandler d.VisibleChanged, h
    End Sub

    ''' <summary>A mouse click on a check box: it toggles and raises Click, as for a user.</summary>
    Private Shared Sub クリック(c As CheckBox)
        ' OnClick is protected, so reflection calls it; setting Checked directly would raise
        ' CheckedChanged but not Click, and handlers on Click would be skipped.
        GetType(CheckBox).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>One value from the property database.</summary>
    Private Shared Function DB値(sql As String, ParamArray 値() As Object) As Object
        Using con = mdlDB.MakeConnection()
            Using cmd = con.CreateCommand()
                cmd.CommandText = sql
                For Each v In 値
                    ' Each ? in the sql takes the next value in the order given, since the
                    ' parameters are added without names.
                    Dim p = cmd.CreateParameter()
                    p.Value = v
                    cmd.Parameters.Add(p)
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Shared Function 物件番号(名前 As String, 番号 As Integer) As Integer
        ' ExecuteScalar gives Nothing when no row matches, and If turns that into -1, which the
        ' tests use to show that a plan is absent.
        Return CInt(If(DB値("select 物件番号 from tbl物件基本情報 where 物件名=? and 計画番号=?", 名前, 番号), -1))
    End Function

    Private Shared Function 稼働率ファイル(key As String) As String
        ' The key comes from the dialog's 物件名番号 and 稼働率番号 joined by a dot, e.g. 稼働表.1 and 1 give
        ' DBPath & "稼働表.1.1-zenvatro.xls".
        Return GLB.DBPath & key & "-zenvatro.xls"
    End Function

    '--- jobs --------------------------------------------------------------------------------

    <Fact>
    Public Sub 新規作成でサンプルの行が全画面に出る()
        UI.Reset()
        新規作成("新規")
        UI.Run(Sub()
                   Assert.True(G_frm計画概要.Visible)
                   Assert.Equal("個人・RC造30戸 30年計画", G_frm計画概要.FpSpd計画概要1.Sheets(0).GetText(0, 1))
                   Assert.Equal("敷地面積", G_frm計画概要.FpSpd計画概要2.Sheets(0).GetText(0, 0))
                   Assert.Equal("建築本体工事", G_frm事業費.FpSpd施設建設_Sheet1.GetText(0, 0))
                   ' GetText returns formatted text, so amounts are compared with their thousands
                   ' separators.
                   Assert.Equal("678,600", G_frm事業費.FpSp事業費集計.Sheets(0).GetText(4, 1))
                   Assert.Equal("自己資金", G_frm事業資金.FpSpd自己資金_Sheet1.GetText(0, 0))
                   Assert.Equal("店舗保証金", G_frm事業資金.FpSpd敷金保証金_Sheet1.GetText(1, 0))
                   Assert.Equal("建設資金借入", G_frm事業資金.FpSpd長期借入金_Sheet1.GetText(0, 0))
                   Assert.Equal("店舗建設協力金", G_frm事業資金.FpSpd建設協力金_Sheet1.GetText(0, 0))
                   Assert.Equal("更新料", G_frm営業収入.FpSpd営業収入_Sheet1.GetText(4, 0))
                   Assert.Equal("入居者募集費", G_frm営業支出.FpSpd営業支出_Sheet1.GetText(6, 0))
                   Assert.Equal("固定資産税・都市計画税（土地）", G_frm租税公課.FpSpd租税公課_Sheet1.GetText(1, 0))
                   Assert.Equal("大規模修繕工事", G_frm不定期収支.FpSpd不定期収支.Sheets(0).GetText(0, G_frm不定期収支.Sht列名2IDX("項目名")))
                   Assert.Equal("定率法", G_frm減価償却.FpSpd減価償却_Sheet1.GetText(3, 6))
                   Assert.Equal(28, G_frm稼働率等.FpSpd稼働率等_Sheet1.RowCount)
                   ' The 営業収入 screen is opened before its grid is right-clicked below.
                   UI.Main.tsmi営業収入.PerformClick()
               End Sub)
        ' 貼付 on row 6 before anything is copied or cut changes no row.
        UI.Run(Sub()
                   Dim spd = G_frm営業収入.FpSpd営業収入
                   Dim g As DataGridView = spd.Controls.OfType(Of DataGridView)().First()
                   ' OnCellMouseDown is protected; invoking it with the right button on row 6,
                   ' column 0 stands in for the user's right press before the menu item is chosen.
                   GetType(DataGridView).GetMethod("OnCellMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g,
                       {New DataGridViewCellMouseEventArgs(0, 6, 0, 0, New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))})
                   spd.ContextMenuStrip.Items.OfType(Of ToolStripItem)().First(Function(i) i.Text = "貼付").PerformClick()
                   Assert.Equal({"住宅家賃", ""}, {G_frm営業収入.FpSpd営業収入_Sheet1.GetText(0, 0), G_frm営業収入.FpSpd営業収入_Sheet1.GetText(6, 0)})
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub 上書保存して開くと全表の変更が残る()
        UI.Reset()
        Dim m = UI.Main
        新規作成("往復")
        名前をつけて保存("往復", 1)
        Dim 年列 As Integer = 0
        UI.Run(Sub()
                   With G_frm計画概要
                       入力(.FpSpd計画概要1, 0, 1, "往復計画")
                       入力(.FpSpd計画概要2, 0, 3, "試験メモ")
                       .txt長期借入金.Text = "銀行借入"
                   End With
                   m.tsmi事業費.PerformClick()
                   入力(G_frm事業費.FpSpd施設建設, 0, 2, "530000")
                   m.tsmi事業資金.PerformClick()
                   With G_frm事業資金
                       入力(.FpSpd自己資金, 0, 3, "120000")
                       入力(.FpSpd敷金保証金, 0, 3, "6000")
                       入力(.FpSpd長期借入金, 0, 4, "1.5")
                       入力(.FpSpd建設協力金, 0, 3, "45000")
                   End With
                   m.tsmi営業収入.PerformClick()
                   入力(G_frm営業収入.FpSpd営業収入, 0, 3, "40000")
                   m.tsmi営業支出.PerformClick()
                   入力(G_frm営業支出.FpSpd営業支出, 0, 3, "2500")
                   m.tsmi租税公課.PerformClick()
                   入力(G_frm租税公課.FpSpd租税公課, 0, 3, "5000")
                   m.tsmi不定期収支.PerformClick()
                   年列 = G_frm不定期収支.Sht列名2IDX("消費税") + 1 + 12
                   入力(G_frm不定期収支.FpSpd不定期収支, 0, 年列, "46000")
                   m.tsmi減価償却.PerformClick()
                   入力(G_frm減価償却.FpSpd減価償却, 0, 3, "abc")
               End Sub)
        ' A failed save rolls back; once the mistake is corrected the next save stores it all.
        上書保存()
        UI.Run(Sub()
                   Assert.Contains("データの保存に失敗しました", m.StStatusLbl.Text)
                   入力(G_frm減価償却.FpSpd減価償却, 0, 3, "550000")
               End Sub)
        上書保存()
        UI.Run(Sub() Assert.Contains("正常にデータを保存しました", m.StStatusLbl.Text))
        開く("往復", 1)
        UI.Run(Sub()
                   Assert.Equal("往復", G_物件データ.P_物件名)
                   Assert.Equal("往復計画", G_frm計画概要.FpSpd計画概要1.Sheets(0).GetText(0, 1))
                   Assert.Equal("試験メモ", G_frm計画概要.FpSpd計画概要2.Sheets(0).GetText(0, 3))
                   Assert.Equal("銀行借入", G_frm計画概要.txt長期借入金.Text)
                   Assert.Equal("530,000", G_frm事業費.FpSpd施設建設_Sheet1.GetText(0, 2))
                   Assert.Equal("120,000", G_frm事業資金.FpSpd自己資金_Sheet1.GetText(0, 3))
                   Assert.Equal("6,000", G_frm事業資金.FpSpd敷金保証金_Sheet1.GetText(0, 3))
                   ' The rate is read with GetValue and compared as a number.
                   Assert.Equal(1.5, CDbl(G_frm事業資金.FpSpd長期借入金_Sheet1.GetValue(0, 4)))
                   Assert.Equal("45,000", G_frm事業資金.FpSpd建設協力金_Sheet1.GetText(0, 3))
                   Assert.Equal("40,000", G_frm営業収入.FpSpd営業収入_Sheet1.GetText(0, 3))
                   Assert.Equal("2,500", G_frm営業支出.FpSpd営業支出_Sheet1.GetText(0, 3))
                   Assert.Equal("5,000", G_frm租税公課.FpSpd租税公課_Sheet1.GetText(0, 3))
                   Assert.Equal(46000.0, CDbl(G_frm不定期収支.FpSpd不定期収支.Sheets(0).GetValue(0, 年列)))
                   Assert.Equal("550,000", G_frm減価償却.FpSpd減価償却_Sheet1.GetText(0, 3))
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub 名前をつけて保存で両計画が並び稼働率ファイルも写る()
        UI.Reset()
        Dim m = UI.Main
        新規作成("元")
        名前をつけて保存("写元", 1)
        UI.Run(Sub() m.tsmi稼働率設定.PerformClick())
        稼働率表一覧(Nothing, Nothing)
        UI.Run(Sub()
                   G_frm稼働率等.btn保存.PerformClick()
                   クリック(G_frm稼働率等.chk読込表使用)
               End Sub)
        上書保存()
        名前をつけて保存("写先", 2)

        Assert.True(File.Exists(稼働率ファイル("写元.1.1")))
        Assert.True(File.Exists(稼働率ファイル("写先.2.1")))
        UI.Run(Sub()
                   Assert.Equal("写先", G_物件データ.P_物件名)
                   Assert.Equal("写先.2.1", G_frm稼働率等.txt読込稼働率番号.Text)
                   Assert.True(G_frm稼働率等.chk読込表使用.Checked)
               End Sub)
        Dim 一覧 As New List(Of String)
        UI.Answer(Function(f)
                      Dim d = TryCast(f, frm物件管理)
                      If d Is Nothing Then Return False
                      For Each s In d.lst物件名.Items
                          一覧.Add(s.ToString)
                      Next
                      ' 終了 is deferred with BeginInvoke, so the list is read first and the dialog
                      ' closes only after it has finished showing.
                      d.BeginInvoke(Sub() d.btn終了.PerformClick())
                      Return True
                  End Function)
        UI.Run(Sub() m.tsmi物件管理.PerformClick())
        Assert.Contains("写元", 一覧)
        Assert.Contains("写先", 一覧)
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub 削除で計画とその行が消える()
        UI.Reset()
        Dim m = UI.Main
        新規作成("削除")
        名前をつけて保存("削除対象", 1)
        ' The number is taken while the plan exists, because the detail tables are checked by 物件番号
        ' after the deletion.
        Dim 番号 As Integer = 物件番号("削除対象", 1)
        名前をつけて保存("削除後", 1)
        ' The precondition is that the plan has rows in a detail table that the deletion must then
        ' clear.
        Assert.True(0 < CInt(DB値("select count(*) from tbl営業収入 where 物件番号=?", 番号)))

        物件管理("削除対象", 1, Function(d) d.btn削除, True)
        UI.AnswerMessage("Yes")
        UI.Run(Sub() m.tsmi削除.PerformClick())

        Assert.Equal(-1, 物件番号("削除対象", 1))
        ' Every one of these tables must be left with no rows for the deleted number.
        For Each t In {"tbl計画概要", "tbl事業費", "tbl自己資金", "tbl長期借入金", "tbl営業収入", "tbl税金", "tbl不定期収支_詳細", "tbl減価償却"}
            Assert.Equal(0L, CLng(DB値("select count(*) from " & t & " where 物件番号=?", 番号)))
        Next
        Assert.NotEqual(-1, 物件番号("削除後", 1))
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub 未保存の変更があると終了と開くで保存を尋ねる()
        UI.Reset()
        Dim m = UI.Main
        新規作成("確認")
        名前をつけて保存("確認", 1)
        ' This edit after the save is the unsaved change that both prompts below are about.
        UI.Run(Sub() 入力(G_frm計画概要.FpSpd計画概要1, 1, 1, "変更"))

        Dim 終了時 As New List(Of String)
        ' Cancel is the answer to the exit prompt, and the list collects the text of each message
        ' shown.
        UI.AnswerMessage("Cancel", 終了時)
        UI.Run(Sub() m.tsmi終了.PerformClick())
        Dim 開く時 As New List(Of String)
        物件管理("確認", 1, Function(d) d.btn開く, True)
        UI.AnswerMessage("Cancel", 開く時)
        UI.Run(Sub() m.tsmi開く.PerformClick())

        ' Each action asks exactly once, and after Cancel the window stays open and enabled, the
        ' change flag stays set and the edit remains.
        Assert.Single(終了時)
        Assert.Single(開く時)
        Assert.Contains("変更を保存しますか", 開く時(0))
        UI.Run(Sub()
                   Assert.True(m.Visible)
                   Assert.True(m.Enabled)
                   Assert.True(G_データ変更Lst.P_Changed)
                   Assert.Equal("変更", G_frm計画概要.FpSpd計画概要1.Sheets(0).GetText(1, 1))
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub 稼働率表を保存し変えてから読み戻し削除する()
        UI.Reset()
        Dim m = UI.Main
        新規作成("稼働")
        名前をつけて保存("稼働表", 1)
        Dim 列 As Integer = 0
        UI.Run(Sub()
                   m.tsmi稼働率設定.PerformClick()
                   列 = G_frm稼働率等.Sht列名2IDX("表示") + 1
               End Sub)
        稼働率表一覧(Nothing, Nothing)
        UI.Run(Sub() G_frm稼働率等.btn保存.PerformClick())
        Assert.True(File.Exists(稼働率ファイル("稼働表.1.1")))

        ' The table is changed after it was saved, so 読込 must bring back the saved 90 in place of
        ' 50.
        UI.Run(Sub() 入力(G_frm稼働率等.FpSpd稼働率等, 1, 列, "50"))
        稼働率表一覧("稼働表.1", "1")
        UI.Run(Sub()
                   Assert.Equal(50.0, CDbl(G_frm稼働率等.FpSpd稼働率等_Sheet1.GetValue(1, 列)))
                   G_frm稼働率等.btn読込.PerformClick()
                   Assert.Equal(90.0, CDbl(G_frm稼働率等.FpSpd稼働率等_Sheet1.GetValue(1, 列)))
                   Assert.Equal("稼働表.1.1", G_frm稼働率等.txt読込稼働率番号.Text)
               End Sub)

        稼働率表一覧("稼働表.1", "1")
        UI.AnswerMessage("Yes")
        UI.Run(Sub() G_frm稼働率等.btn削除.PerformClick())
        Assert.False(File.Exists(稼働率ファイル("稼働表.1.1")))
        UI.Run(Sub() Assert.Equal("", G_frm稼働率等.txt読込稼働率番号.Text))
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub バージョンは製品名と版を示しボタンで閉じる()
        UI.Reset()
        Dim m = UI.Main
        UI.Run(Sub() m.tmsiバージョン.PerformClick())
        UI.Run(Sub()
                   Dim f = Application.OpenForms.OfType(Of frmAboutBox)().Single()
                   Assert.True(f.Visible)
                   ' The label must contain the program assembly's version, and the product name
                   ' must not be left as 製品名.
                   Assert.Contains(GetType(frmMain).Assembly.GetName().Version.ToString, f.LabelVersion.Text)
                   Assert.NotEqual("製品名", f.LabelProductName.Text)
                   f.OKButton.PerformClick()
               End Sub)
        UI.Run(Sub() Assert.Empty(Application.OpenForms.OfType(Of frmAboutBox)()))
    End Sub

    '--- harmless mistakes ---------------------------------------------------------------------

    <Fact>
    Public Sub 新規作成は入力した名前の計画になり名前が空なら何も読まない()
        UI.Reset()
        新規作成("新しい名前")
        新規作成("", "サンプル事務所ビル", 2)
        UI.Run(Sub()
                   Assert.Equal("新しい名前", G_物件データ.P_物件名)
                   ' A new, unsaved plan shows 計画番号 0.
                   Assert.Equal("物件名 = 新しい名前 - 計画番号 0  ( 賃貸マンション )", UI.Main.txt事業名.Text)
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub 金額の文字と1年度稼働率の欠けは検査で止まる()
        UI.Reset()
        Dim m = UI.Main
        新規作成("誤入力")
        UI.Run(Sub()
                   m.tsmi営業収入.PerformClick()
                   入力(G_frm営業収入.FpSpd営業収入, 1, 3, "abc")
                   m.tsmi営業支出.PerformClick()
                   入力(G_frm営業支出.FpSpd営業支出, 2, G_frm営業支出.Sht列名2IDX("1年度"), "")
               End Sub)
        Dim msg As New List(Of String)
        UI.AnswerMessage("OK", msg)
        UI.Run(Sub() m.tsmi全計算.PerformClick())

        ' Both problems arrive in a single message.
        Assert.Single(msg)
        Assert.Contains("営業収入：2 行目", msg(0))
        Assert.Contains("3行 1年目稼働率が必要です", msg(0))
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub 使う稼働率表の範囲外の値は検査で止まる()
        UI.Reset()
        Dim m = UI.Main
        新規作成("稼働検査")
        UI.Run(Sub() m.tsmi稼働率設定.PerformClick())
        UI.Run(Sub()
                   クリック(G_frm稼働率等.chk読込表使用)
                   入力(G_frm稼働率等.FpSpd稼働率等, 1, G_frm稼働率等.Sht列名2IDX("表示") + 2, "120")
               End Sub)
        Dim msg As New List(Of String)
        UI.AnswerMessage("OK", msg)
        UI.Run(Sub() m.tsmi全計算.PerformClick())

        Assert.Contains("稼働率表　営業収入 住宅家賃 稼働率（％）の 2 年目", msg.Single())
        Assert.Empty(UI.Unexpected)
    End Sub

    '--- rules the jobs rest on ----------------------------------------------------------------

    <Fact>
    Public Sub 不定期収支は空行の後の行も年の金額と同じ行に読み戻す()
        UI.Reset()
        Dim m = UI.Main
        新規作成("空行")
        名前をつけて保存("空行", 1)
        Dim 年3 As Integer = 0
        UI.Run(Sub() m.tsmi不定期収支.PerformClick())
        UI.Run(Sub()
                   With G_frm不定期収支
                       年3 = .Sht列名2IDX("消費税") + 1 + 3
                       入力(.FpSpd不定期収支, 5, .Sht列名2IDX("項目名"), "追加工事")
                       入力(.FpSpd不定期収支, 5, .Sht列名2IDX("収支区分"), "不定期_営業支出")
                       入力(.FpSpd不定期収支, 5, .Sht列名2IDX("処理区分"), "自動")
                       入力(.FpSpd不定期収支, 5, .Sht列名2IDX("消費税"), "無")
                       入力(.FpSpd不定期収支, 5, 年3, "700")
                   End With
               End Sub)
        上書保存()
        開く("空行", 1)
        UI.Run(Sub()
                   With G_frm不定期収支.FpSpd不定期収支.Sheets(0)
                       Assert.Equal("", .GetText(4, G_frm不定期収支.Sht列名2IDX("項目名")))
                       Assert.Equal("追加工事", .GetText(5, G_frm不定期収支.Sht列名2IDX("項目名")))
                       Assert.Equal(700.0, CDbl(.GetValue(5, 年3)))
                   End With
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub サンプルは上書保存できず名前をつけて保存を促す()
        UI.Reset()
        Dim m = UI.Main
        新規作成("見本", "サンプル事務所ビル", 2)
        UI.Run(Sub()
                   入力(G_frm計画概要.FpSpd計画概要1, 1, 1, "変更")
                   m.tsb上書き保存.PerformClick()
               End Sub)
        UI.Run(Sub() Assert.Contains("名前を付けて保存してください", m.StStatusLbl.Text))
        ' No row exists for the sample name with plan 0, so the edited sample was not written.
        Assert.Equal(-1, 物件番号("サンプル事務所ビル", 0))
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub サンプルを同名の計画に名前をつけて保存すると置き換える()
        UI.Reset()
        Dim m = UI.Main
        新規作成("同名")
        名前をつけて保存("同名", 1)
        新規作成("同名")
        Dim seen As New List(Of String)
        物件管理("同名", 1, Function(d) d.btn新規保存)
        UI.AnswerMessage("Yes", seen)
        UI.Run(Sub() m.tsmi名前をつけて保存.PerformClick())
        Assert.Contains("同名の物件データがあります", seen.Single())
        ' Replacing leaves exactly one row for that name and number, not two.
        Assert.Equal(1L, CLng(DB値("select count(*) from tbl物件基本情報 where 物件名=? and 計画番号=?", "同名", 1)))
        Assert.Empty(UI.Unexpected)
    End Sub

End Class
