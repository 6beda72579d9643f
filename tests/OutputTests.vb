Imports System.IO
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel
Imports zenvatro

''' <summary>
''' The 書き出し menu of the main window: printing, Excel and Word output and the graph, each run
''' after loading a sample plan (ファイル > 新規作成) and 計算 > 全計算 as a user does.
''' </summary>
Public Class OutputTests

    ' ファイル > 新規作成 (first sample of the first building type, a name typed, OK), then 全計算.
    Private Shared Function 計算済み() As frmMain
        ' 計算済み gives each output test a freshly loaded and fully calculated plan, so the menus
        ' below always act on real results.
        Dim m = UI.Main
        UI.Reset()
        新規作成("出力テスト")
        UI.Run(Sub() m.tsmi全計算.PerformClick())
        ' A zero 項目MaxIdx or 計算年 means 全計算 produced nothing, and the status bar text is passed as
        ' the failure message so the reason shows.
        Assert.True(GLB.項目MaxIdx > 0 AndAlso GLB.計算年 > 0, m.StStatusLbl.Text)
        Return m
    End Function

    Private Shared Function 新しいファイル(name As String) As String
        ' A file left by an earlier run is removed first, so the asserts read only what this run
        ' wrote, and a file that was never written fails when it is opened.
        Dim fn = Path.Combine(Path.GetTempPath(), name)
        If File.Exists(fn) Then File.Delete(fn)
        Return fn
    End Function

    Private Shared Function Excel読込(fn As String) As ISheet
        Using fs As New FileStream(fn, FileMode.Open, FileAccess.Read)
            ' HSSFWorkbook reads the legacy .xls format that the tests' file names use, and only
            ' the first sheet is checked.
            Return New HSSFWorkbook(fs).GetSheetAt(0)
        End Using
    End Function

    Private Shared Function 全文字(ws As ISheet) As List(Of String)
        Dim list As New List(Of String)
        ' Enumerating a sheet visits only rows present in the file, and non-string cells are
        ' skipped, so the list holds just the text cells in row order.
        For Each xr As IRow In ws
            For Each xc As ICell In xr.Cells
                If xc.CellType = CellType.String Then list.Add(xc.StringCellValue)
            Next
        Next
        Return list
    End Function

    <Fact>
    Public Sub 計算結果Excel出力は結果表の項目名と数値と罫線を書き出す()
        Dim m = 計算済み()
        Dim fn = 新しいファイル("計算結果.xls")
        UI.AnswerFile(fn)
        UI.Run(Sub() m.tsmiExcel出力.PerformClick())

        Dim ws = Excel読込(fn)
        ' LastRowNum is the zero-based index of the last row, so the sheet must end exactly on row
        ' 項目MaxIdx.
        Assert.Equal(GLB.項目MaxIdx, ws.LastRowNum)
        UI.Run(Sub()
                   Dim s = m.FpSpdMain.Sheets(0)
                   ' Row numbers from G_項目名2行番号 index the grid, 計算値 and the sheet alike, which
                   ' lets one number be checked across all three.
                   Dim 見出し = G_項目名2行番号("損益計算書")
                   Assert.Equal("1年度", ws.GetRow(見出し).GetCell(2).StringCellValue)
                   Dim 合計 = G_項目名2行番号("営業収入合計")
                   Assert.Equal(s.Cells(合計, 0).Text, ws.GetRow(合計).GetCell(0).StringCellValue)
                   ' The amount is compared to 6 decimal places, and the next line makes sure the
                   ' check is not passed by two zeros.
                   Assert.Equal(GLB.計算値(合計, 2), ws.GetRow(合計).GetCell(2).NumericCellValue, 6)
                   Assert.NotEqual(0.0, GLB.計算値(合計, 2))
                   ' A Medium bottom border on the total's amount cell is the 罫線 named in the
                   ' test.
                   Assert.Equal(BorderStyle.Medium, ws.GetRow(合計).GetCell(2).CellStyle.BorderBottom)
                   Assert.Contains(fn, m.StStatusLbl.Text)
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub 計算結果Excel出力はキャンセルで何も書かない()
        Dim m = 計算済み()
        ' This snapshot of the data folder must match the listing taken after the cancelled
        ' output.
        Dim 前 = Directory.GetFiles(GLB.DataPath)
        ' The status text is cleared first, so any message written by the cancelled output would
        ' show up in the last check.
        UI.Run(Sub() m.StStatusLbl.Text = "")
        UI.AnswerFile(Nothing)
        UI.Run(Sub() m.tsmiExcel出力.PerformClick())
        Assert.Equal(0, UI.Pending)
        Assert.Equal(前, Directory.GetFiles(GLB.DataPath))
        UI.Run(Sub() Assert.Equal("", m.StStatusLbl.Text))
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub 計算条件Excel出力は各入力画面の条件を書き出す()
        Dim m = 計算済み()
        Dim fn = 新しいファイル("計算条件.xls")
        UI.AnswerFile(fn)
        UI.Run(Sub() m.tsmi計算条件Excel出力.PerformClick())

        Dim 文字 = 全文字(Excel読込(fn))
        For Each 見出し In {"事業費", "土地取得費", "事業資金", "自己資金", "長期借入金", "営業収入", "営業支出", "租税公課", "減価償却"}
            Assert.Contains(見出し, 文字)
        Next
        UI.Run(Sub()
                   ' The first-row 項目名 of each input sheet must be non-empty and must appear in
                   ' the output, which ties the file to what the screens actually hold.
                   For Each sd As clsShtData In {G_frm事業費.Sht事業費(1), G_frm事業資金.Sht長期借入金, G_frm営業収入.Sht営業収入,
                                                 G_frm営業支出.Sht営業支出, G_frm租税公課.Sht租税公課, G_frm減価償却.Sht減価償却}
                       Dim 項目 = sd.P_SheetView.Cells(0, sd.P_列名2IDX("項目名")).Text
                       Assert.NotEqual("", 項目)
                       Assert.Contains(項目, 文字)
                   Next
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    ' Answers frm印刷: notes its title, sets the left margin, saves the page setup and prints.
    Private Shared Sub 印刷画面回答(タイトル As List(Of String), 左余白 As String)
        UI.Answer(Function(f)
                      Dim p = TryCast(f, frm印刷)
                      ' Returning False declines any form other than frm印刷.
                      If p Is Nothing Then Return False
                      タイトル.Add(p.P_タイトル)
                      p.txtEx左.Text = 左余白
                      ' 保存 is pressed before OK, so the page setup is stored under this output's
                      ' own name before printing, and ページ設定 reads it back afterwards.
                      p.btn保存.PerformClick()
                      p.btnOK.PerformClick()
                      Return True
                  End Function)
    End Sub

    ' The preview window of the Spread stand-in (named after the print job): its page count, then it is closed.
    Private Shared Function プレビュー頁数(タイトル As String) As Integer
        ' -1 stands for no window with the expected title, and it fails every caller's >= check.
        Dim n As Integer = -1
        UI.Run(Sub()
                   Dim f = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Text = タイトル & " 印刷")
                   If f Is Nothing Then Exit Sub
                   ' Pages are counted as the PictureBoxes inside the window's first control, and
                   ' the window is closed so no later test finds it.
                   n = f.Controls(0).Controls.OfType(Of PictureBox)().Count()
                   f.Close()
               End Sub)
        Return n
    End Function

    Private Shared Function ページ設定(名前 As String) As Hashtable
        ' The saved page setup row is looked up by its name, and the tests read 余白左 and 印刷の向き from
        ' it.
        Return 行値取得Hash(String.Format("SELECT * FROM tblページ設定 WHERE ページ設定名='{0}'", 名前))
    End Function

    <Fact>
    Public Sub 計算結果印刷は印刷画面を開きページ設定を保存して頁を表示する()
        Dim m = 計算済み()
        Dim タイトル As New List(Of String)
        印刷画面回答(タイトル, "77")
        UI.Run(Sub() m.tsmi印刷.PerformClick())

        ' Exactly one frm印刷 was met, titled with the plan name, a full-width space and 長期事業計画計算書.
        Assert.Equal({G_物件データ.P_表示計画名称 & "　長期事業計画計算書"}, タイトル)
        Assert.Equal(77, CInt(ページ設定("計算結果")!余白左))
        ' 参考設定 keeps 50, so saving under 計算結果 changed only the row with that name.
        Assert.Equal(50, CInt(ページ設定("参考設定")!余白左))
        Assert.True(プレビュー頁数(タイトル(0)) >= 2)
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub 計算条件印刷は条件表を印刷画面から頁に表示する()
        Dim m = 計算済み()
        Dim タイトル As New List(Of String)
        印刷画面回答(タイトル, "66")
        UI.Run(Sub() m.tsm条件印刷.PerformClick())

        Assert.Equal({G_物件データ.P_表示計画名称 & "　計算条件"}, タイトル)
        Assert.Equal(66, CInt(ページ設定("計算条件")!余白左))
        Assert.True(プレビュー頁数(タイトル(0)) >= 1)
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub ページ設定は名前ごとに保存され次に開くとき読み込まれる()
        Dim m = 計算済み()
        For Each 左余白 In {"41", "42"}        ' the first 保存 inserts or updates, the second updates
            Dim 開いた As String = Nothing
            UI.Answer(Function(f)
                          Dim p = TryCast(f, frm印刷)
                          If p Is Nothing Then Return False
                          開いた = p.txtEx左.Text
                          p.txtEx左.Text = 左余白
                          p.rb縦方向.Checked = True
                          p.btn保存.PerformClick()
                          ' 保存 comes before キャンセル, so the setup is stored even though nothing is
                          ' printed.
                          p.btnｷｬﾝｾﾙ.PerformClick()
                          Return True
                      End Function)
            UI.Run(Sub() m.tsm条件印刷.PerformClick())
            If 左余白 = "42" Then Assert.Equal("41", 開いた)
        Next
        Dim 設定 = ページ設定("計算条件")
        Assert.Equal(42, CInt(設定!余白左))
        ' A checked rb縦方向 is stored as a true 印刷の向き, while the untouched 参考設定 row stays false.
        Assert.True(CBool(設定!印刷の向き))
        Assert.False(CBool(ページ設定("参考設定")!印刷の向き))
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub グラフは年ごとの投資合計と債務残とキャッシュ累計を表示する()
        Dim m = 計算済み()
        UI.Run(Sub() m.tsmiグラフ.PerformClick())
        UI.Run(Sub()
                   Dim g = Application.OpenForms.OfType(Of frmグラフ)().Single()
                   Dim tbl As DataTable = g.RendarenDS.Tables("tblGraph")
                   ' The graph table holds one row per calculated year, e.g. a 30-year plan gives
                   ' 30 rows.
                   Assert.Equal(GLB.計算年, tbl.Rows.Count)
                   Dim 債務 = G_項目名2行番号("債務残合計")
                   Dim 累計 = G_項目名2行番号("当期キャッシュ累計")
                   Dim 投資 = G_項目名2行番号("投資合計")
                   ' Row index 2 is the third year, labelled 3年度; it is compared with 計算値 column 1
                   ' for 投資合計 and column 4 for the other two, each rounded to whole numbers.
                   Dim r = tbl.Rows(2)
                   Assert.Equal("3年度", r!年度)
                   Assert.Equal(Math.Round(GLB.計算値(投資, 1)), CDbl(r!投資合計), 0)
                   Assert.Equal(Math.Round(GLB.計算値(債務, 4)), CDbl(r!債務残合計), 0)
                   Assert.Equal(Math.Round(GLB.計算値(累計, 4)), CDbl(r!当期キャッシュ累計), 0)
                   ' The same yearly rows are also written to tblグラフデータ, one row per year.
                   Assert.Equal(CLng(GLB.計算年), 列値取得("select count(*) from tblグラフデータ"))
                   Dim grid = g.ReportViewer1.Controls.OfType(Of DataGridView)().Single()
                   Assert.Equal(GLB.計算年, grid.Rows.Count)
                   g.Close()
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub グラフは全計算の前には作らない()
        Dim m = 計算済み()
        ' The value is restored in Finally, so a failing assert cannot leave later tests with a
        ' zeroed global.
        Dim 保存 = GLB.項目MaxIdx
        Try
            GLB.項目MaxIdx = 0            ' as at start-up, before any 全計算
            UI.Run(Sub() m.tsmiグラフ.PerformClick())
            UI.Run(Sub()
                       Assert.Empty(Application.OpenForms.OfType(Of frmグラフ)())
                       Assert.Contains("最初に物件の収支計算をしてください", m.StStatusLbl.Text)
                   End Sub)
        Finally
            GLB.項目MaxIdx = 保存
        End Try
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub Word出力は計画の条件をファイルに保存する()
        Dim m = 計算済み()
        Dim fn = 新しいファイル("計画条件.doc")
        ' Yes takes the save-to-file path; the next test answers No.
        UI.AnswerMessage("Yes")
        UI.AnswerFile(fn)
        UI.Run(Sub() m.tsmiWord出力.PerformClick())

        ' The .doc is read as plain text, so the plan name and each heading must appear in it
        ' literally.
        Dim 本文 = File.ReadAllText(fn)
        Assert.Contains(G_物件データ.P_表示計画名称 & "事業収支計画", 本文)
        For Each 見出し In {"建築条件", "計算オプション", "税率等", "事業費", "土地取得費", "自己資金", "長期借入金", "営業収入", "営業支出", "租税公課", "減価償却"}
            Assert.Contains(見出し, 本文)
        Next
        UI.Run(Sub()
                   Assert.Contains(G_frm営業収入.Sht営業収入.P_SheetView.Cells(0, 0).Text, 本文)
                   Assert.Contains(fn, m.StStatusLbl.Text)
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub Word出力はいいえで保存せずに印刷する()
        Dim m = 計算済み()
        Dim 頁 As Integer = -1
        UI.AnswerMessage("No")
        UI.Answer(Function(f)
                      ' Only the print preview is handled; its pages are counted as in プレビュー頁数,
                      ' and then it is closed.
                      If Not f.Text.StartsWith("印刷プレビュー") Then Return False
                      頁 = f.Controls(0).Controls.OfType(Of PictureBox)().Count()
                      f.Close()
                      Return True
                  End Function)
        UI.Run(Sub() m.tsmiWord出力.PerformClick())
        Assert.True(頁 >= 2)
        Assert.Equal(0, UI.Pending)
        Assert.Empty(UI.Unexpected)
    End Sub
End Class
