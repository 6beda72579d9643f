Imports zenvatro
Imports zenvatro.Global変数

''' <summary>
''' Faults found by running the program as a user does. Plans are made with UI.新規作成, which fills
''' frm新規物件 as a user does.
''' </summary>
Public Class UserFoundTests

    Private Shared Function 基本情報(名前 As String, 列 As String) As Object
        Using con = mdlDB.MakeConnection()
            Using cmd = con.CreateCommand()
                cmd.CommandText = "select " & 列 & " from tbl物件基本情報 where 物件名=? and 計画番号=1"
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
        新規作成("新しい計画", "サンプル事務所ビル", 2)
        Dim 表示計画名称 As String = Nothing
        Dim 名前をつけて保存 = Sub(名前 As String)
                            UI.Answer(Function(f)
                                          Dim d = TryCast(f, frm物件管理)
                                          If d Is Nothing Then Return False
                                          表示計画名称 = d.txt作業中計画名称.Text
                                          d.txt物件名.Text = 名前
                                          d.txtEx番号.Text = "1"
                                          d.BeginInvoke(Sub() d.btn新規保存.PerformClick())
                                          Return True
                                      End Function)
                            UI.Run(Sub() m.tsmi名前をつけて保存.PerformClick())
                        End Sub
        名前をつけて保存("前の計画")
        Dim 前の計画名称 = 基本情報("前の計画", "計画名称")
        Assert.Equal(3L, CLng(基本情報("前の計画", "物件区分CD")))

        ' With a saved plan open, the empty plan must not take its place on 上書保存.
        新規作成("新しい計画", "*空のデータ*")
        UI.Run(Sub()
                   Assert.Equal("", G_frm営業収入.FpSpd営業収入_Sheet1.GetText(0, 0))
                   Assert.Equal("", G_frm不定期収支.FpSpd不定期収支.Sheets(0).GetText(0, G_frm不定期収支.Sht列名2IDX("項目名")))
                   入力(G_frm計画概要.FpSpd計画概要1, 0, 1, "空の計画")
                   m.tsb上書き保存.PerformClick()
               End Sub)
        UI.Run(Sub() Assert.Contains("名前を付けて保存してください", m.StStatusLbl.Text))
        Assert.Equal(前の計画名称, 基本情報("前の計画", "計画名称"))

        ' Saved under its own name, it is a 賃貸マンション plan with nothing of the previous one.
        名前をつけて保存("空から")
        Assert.Equal(1L, CLng(基本情報("空から", "物件区分CD")))
        Assert.Equal("", 表示計画名称)

        ' Right after start no plan is loaded; the empty plan still opens its input screen.
        UI.Run(Sub()
                   G_frm計画概要.Hide()
                   G_物件データ.P_物件読込完了 = False
               End Sub)
        新規作成("新しい計画", "*空のデータ*")
        UI.Run(Sub() Assert.True(G_frm計画概要.Visible))
        Assert.Empty(UI.Unexpected)
    End Sub

End Class
