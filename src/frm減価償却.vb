Option Compare Text

''' <summary>
''' Grid window for depreciation items (tbl減価償却). The sheet row index is saved as 行番号, and a loaded
''' row is shown at its own 行番号. Checking and calculation are done by cls減価償却計算, which reads
''' Sht減価償却, Sht列名2IDX, D2S減価償却 and FpSpd減価償却_Sheet1 (the same sheet as Sht減価償却.P_SheetView).
''' </summary>
Public Class frm減価償却

    Private m_CMS減価償却 As clsContextMenuStrip
    Public Sht減価償却 As clsShtDataDB
    Public Sht列名2IDX As Dictionary(Of String, Integer)

    Public D2S減価償却 As New BindDb2Spd

    ''' <summary>
    ''' cls減価償却計算 checks rows 0 to 14.
    ''' </summary>
    Private Const 行数 As Integer = 15

    Public Sub New()

        InitializeComponent()

        初期化()

    End Sub

    ''' <summary>
    ''' clsWord prints columns 0, 3, 4, 5 and 6 as 項目名, 金額, 導入年, 償却年数 and 償却方法, so the hidden
    ''' key 物件番号 takes index 2 and 残存価格 and the extra-depreciation columns follow 償却方法.
    ''' </summary>
    Public Sub 初期化()
        Sht減価償却 = New clsShtDataDB(FpSpd減価償却, 0, True, False, 行数)
        With Sht減価償却
            'dbフィールド名, シート写像名
            .SetBindDB(D2S減価償却)
            .AddHead("名称", "項目名", 180, DT.Str, False)
            .AddHead("処理区分", "処理区分", 80, PF.営業費処理区分, False)
            .AddHead("物件番号", "物件番号", 70, DT.Int, False)
            .AddHead("金額", "金額", 90, DT.Com, False)
            .AddHead("導入年", "導入年", 60, DT.Int, False)
            .AddHead("償却年数", "償却年数", 70, DT.Int, False)
            .AddHead("償却方法", "償却方法", 80, PF.減価償却方法, False)
            .AddHead("残存価格", "残存価格", 80, DT.Dbl, False)
            .AddHead("割増償却期間", "割増償却期間", 90, DT.Int, False)
            .AddHead("割増償却率", "割増償却率", 90, DT.Dbl, False)
            .AddHead("行番号", "行番号", 70, DT.Int, False)
            Sht列名2IDX = .画面設定(Nothing, New String() {"物件番号", "行番号"}, False, 0, 0)
            .入力検査設定(EP減価償却)
            .Frozen設定(0, 3)
        End With

        m_CMS減価償却 = New clsContextMenuStrip(FpSpd減価償却, 0)
        m_CMS減価償却.SetEvent(G_減価償却データ変更)
        m_CMS減価償却.P_Init = False
    End Sub

    Public Sub 表示クリア()
        Sht減価償却.クリア()
    End Sub

    ''' <summary>
    ''' Shows the rows of the loaded plan, each at its 行番号. Rows beyond the sheet are not shown.
    ''' </summary>
    Public Sub データ設定()
        m_CMS減価償却.P_Init = False

        If G_物件データ.P_物件読込完了 = False Then
            Exit Sub
        End If

        行番号順表示(Sht減価償却, D2S減価償却, G_物件データ.tbl減価償却, "物件番号=" & G_物件データ.P_物件番号)

        m_CMS減価償却.P_Init = True
    End Sub

    ''' <summary>
    ''' Appends one row per non-empty sheet row to G_物件データ.tbl減価償却, with 行番号 = sheet row. Rows left
    ''' over under the same number from an earlier failed save are removed first. An exception is
    ''' rethrown so the caller rolls the save back.
    ''' </summary>
    Public Function データ保存(ByVal prm物件番号 As Integer) As Boolean
        Try
            行番号順保存(Sht減価償却, D2S減価償却, G_物件データ.tbl減価償却, prm物件番号)
            Return True
        Catch ex As Exception
            Trace.WriteLine("減価償却 : データ保存 " & ex.Message)
            Throw
        End Try
    End Function

    Private Sub frm減価償却_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True
    End Sub

    Private Sub btn終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn終了.Click
        ' Hides instead of closing, so the same instance and its grid data are reused.
        Me.Hide()
    End Sub
End Class
