Public Class StartTests
    <Fact>
    Public Sub 起動するとメイン画面とシステムデータが揃う()
        Dim m = UI.Main
        UI.Run(Sub()
                   Assert.True(m.Visible)
                   Assert.Contains("収支君", m.Text)
                   Assert.NotNull(zenvatro.Global変数.G_システムデータ)
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub
End Class
