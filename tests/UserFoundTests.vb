Imports zenvatro
Imports zenvatro.Global変数

''' <summary>
''' Faults found by running the program as a user does. The private helper answers frm新規物件 and
''' frm物件管理 as the user fills them.
''' </summary>
Public Class UserFoundTests

    Private Shared Sub 新規作成(サンプル As String)
        UI.Answer(Function(f)
                      Dim d = TryCast(f, frm新規物件)
                      If d Is Nothing Then Return False
                      d.lst物件区分.SelectedIndex = 0
                      d.lstサンプル.SelectedItem = サンプル
                      d.txt物件名.Text = "新しい計画"
                      d.btnOK.PerformClick()
                      Return True
                  End Function)
        UI.Run(Sub() UI.Main.tsmi新規作成.PerformClick())
    End Sub

    Private Shared Function 計画名称(名前 As String) As Object
        Using con = mdlDB.MakeConnection()
            Using cmd = con.CreateCommand()
                cmd.CommandText = "select 計画名称 from tbl物件基本情報 where 物件名=? and 計画番号=1"
                Dim p = cmd.CreateParameter()
                p.Value = 名前
                cmd.Parameters.Add(p)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    <Fact>
    Public Sub 空のデータは新しい計画で前の計画に上書保存されない()
        UI.Reset()
        Dim m = UI.Main
        新規作成("サンプル賃貸マンション")
        UI.Answer(Function(f)
                      Dim d = TryCast(f, frm物件管理)
                      If d Is Nothing Then Return False
                      d.txt物件名.Text = "前の計画"
                      d.txtEx番号.Text = "1"
                      d.BeginInvoke(Sub() d.btn新規保存.PerformClick())
                      Return True
                  End Function)
        UI.Run(Sub() m.tsmi名前をつけて保存.PerformClick())
        Assert.Equal("個人・RC造30戸 30年計画", 計画名称("前の計画"))

        ' With a saved plan open, the empty plan must not take its place on 上書保存.
        新規作成("*空のデータ*")
        UI.Run(Sub()
                   Assert.Equal("", G_frm営業収入.FpSpd営業収入_Sheet1.GetText(0, 0))
                   Assert.Equal("", G_frm不定期収支.FpSpd不定期収支.Sheets(0).GetText(0, G_frm不定期収支.Sht列名2IDX("項目名")))
                   入力(G_frm計画概要.FpSpd計画概要1, 0, 1, "空の計画")
                   m.tsb上書き保存.PerformClick()
               End Sub)
        UI.Run(Sub() Assert.Contains("名前を付けて保存してください", m.StStatusLbl.Text))
        Assert.Equal("個人・RC造30戸 30年計画", 計画名称("前の計画"))

        ' Right after start no plan is loaded; the empty plan still opens its input screen.
        UI.Run(Sub()
                   G_frm計画概要.Hide()
                   G_物件データ.P_物件読込完了 = False
               End Sub)
        新規作成("*空のデータ*")
        UI.Run(Sub() Assert.True(G_frm計画概要.Visible))
        Assert.Empty(UI.Unexpected)
    End Sub

End Class
