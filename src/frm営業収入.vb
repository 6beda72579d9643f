Option Compare Text

''' <summary>
''' Grid window for the regular operating income items (tbl営業収入). The sheet row index is saved as
''' 行番号, and a loaded row is shown at its own 行番号. Checking and calculation are done by
''' cls営業収支計算, which reads Sht営業収入 and D2S営業収入.
''' </summary>
Public Class frm営業収入

    Private m_CMS営業収入 As clsContextMenuStrip
    Public Sht営業収入 As clsShtDataDB
    Public Sht列名2IDX As Dictionary(Of String, Integer)

    Public D2S営業収入 As New BindDb2Spd

    ''' <summary>
    ''' cls営業収支計算 checks rows 0 to 14.
    ''' </summary>
    Private Const 行数 As Integer = 15

    Public Sub New()

        InitializeComponent()

        初期化()

    End Sub

    ''' <summary>
    ''' Columns follow the DB order, so clsWord finds 項目名 at 0, 金額 at 3, 導入年 at 4, 更新年 at 5 and 上昇率
    ''' at 6. The repeated captions 変更年 and 稼働率 get the keys 変更年_2, 稼働率_2 … and each 稼働率 sits
    ''' right of its 変更年.
    ''' </summary>
    Public Sub 初期化()
        Sht営業収入 = New clsShtDataDB(FpSpd営業収入, 0, True, False, 行数)
        With Sht営業収入
            'dbフィールド名, シート写像名
            .SetBindDB(D2S営業収入)
            .AddHead("名称", "項目名", 180, DT.Str, False)
            .AddHead("処理区分", "処理区分", 80, PF.営業費処理区分, False)
            .AddHead("消費税処理区分", "消費税", 60, PF.消費税処理区分, False)
            .AddHead("金額", "金額", 90, DT.Com, False)
            .AddHead("開始年", "導入年", 60, DT.Int, False)
            .AddHead("更新年", "更新年", 60, DT.Int, False)
            .AddHead("上昇率", "上昇率", 60, DT.Dbl, False)
            .AddHead("1年度稼働率", "1年度", 60, DT.Dbl, False)
            .AddHead("2年度稼働率", "2年度", 60, DT.Dbl, False)
            .AddHead("3年度稼働率", "3年度", 60, DT.Dbl, False)
            .AddHead("変更年1", "変更年", 60, DT.Int, False)
            .AddHead("稼働率1", "稼働率", 60, DT.Dbl, False)
            .AddHead("変更年2", "変更年", 60, DT.Int, False)
            .AddHead("稼働率2", "稼働率", 60, DT.Dbl, False)
            .AddHead("変更年3", "変更年", 60, DT.Int, False)
            .AddHead("稼働率3", "稼働率", 60, DT.Dbl, False)
            .AddHead("物件番号", "物件番号", 70, DT.Int, False)
            .AddHead("行番号", "行番号", 70, DT.Int, False)
            Sht列名2IDX = .画面設定(Nothing, New String() {"物件番号", "行番号"}, False, 0, 0)
            .入力検査設定(EP営業収入)
            .Frozen設定(0, 3)
        End With

        m_CMS営業収入 = New clsContextMenuStrip(FpSpd営業収入, 0)
        m_CMS営業収入.SetEvent(G_営業収入データ変更)
        m_CMS営業収入.P_Init = False
    End Sub

    Public Sub 表示クリア()
        Sht営業収入.クリア()
    End Sub

    ''' <summary>
    ''' Shows the rows of the loaded plan, each at its 行番号. Rows beyond the sheet are not shown.
    ''' </summary>
    Public Sub データ設定()
        m_CMS営業収入.P_Init = False

        If G_物件データ.P_物件読込完了 = False Then
            Exit Sub
        End If

        行番号順表示(Sht営業収入, D2S営業収入, G_物件データ.tbl営業収入, "物件番号=" & G_物件データ.P_物件番号)

        m_CMS営業収入.P_Init = True
    End Sub

    ''' <summary>
    ''' Appends one row per non-empty sheet row to G_物件データ.tbl営業収入, with 行番号 = sheet row. Rows left
    ''' over under the same number from an earlier failed save are removed first. An exception is
    ''' rethrown so the caller rolls the save back.
    ''' </summary>
    Public Function データ保存(ByVal prm物件番号 As Integer) As Boolean
        Try
            行番号順保存(Sht営業収入, D2S営業収入, G_物件データ.tbl営業収入, prm物件番号)
            Return True
        Catch ex As Exception
            Trace.WriteLine("営業収入 : データ保存 " & ex.Message)
            Throw
        End Try
    End Function

    Private Sub frm営業収入_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True
    End Sub

    Private Sub btn終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn終了.Click
        ' Hides instead of closing, so the same instance and its grid data are reused.
        Me.Hide()
    End Sub
End Class
