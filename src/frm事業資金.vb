' Builds four spreadsheet grids for one plan's funding items and moves rows between them and the
' plan tables held in G_物件データ. The constructor calls 初期化 once to define each grid's columns, its
' BindDb2Spd binding and its context menu. データ設定 fills the grids with the rows of the loaded plan,
' selected by its 物件番号, and データ保存 writes them back under a number the caller gives. The four
' context menus share one P_Init flag, which is False while the grids are being filled and becomes
' True only after a completed load. Closing only hides the window, so the same instance and its
' grid contents are kept.
Option Compare Text

''' <summary>
''' Funding window with four grids: own funds (tbl自己資金), deposits (tbl敷金保証金), long-term loans
''' (tbl長期借入金) and construction cooperation money (tbl建設協力金). Each sheet row index is saved as
''' 行番号, and a loaded row is shown at its own 行番号. Checking is done by cls事業資金計算.
''' </summary>
Public Class frm事業資金

    Private m_CMS自己資金 As clsContextMenuStrip
    Private m_CMS敷金保証金 As clsContextMenuStrip
    Private m_CMS長期借入金 As clsContextMenuStrip
    Private m_CMS建設協力金 As clsContextMenuStrip

    Public Sht自己資金 As clsShtDataDB
    Public Sht敷金保証金 As clsShtDataDB
    Public Sht長期借入金 As clsShtDataDB
    Public Sht建設協力金 As clsShtDataDB

    Public Sht列名2IDX自己資金 As Dictionary(Of String, Integer)
    Public Sht列名2IDX敷金 As Dictionary(Of String, Integer)
    ''' <summary>
    ''' clsWord reads 項目名, 金額, 年利, 返済期間, 返済方法, 利子据置 and 元金据置 from it.
    ''' </summary>
    Public Sht列名2IDX借入金 As Dictionary(Of String, Integer)
    Public Sht列名2IDX建設協力金 As Dictionary(Of String, Integer)

    Public D2S自己資金 As New BindDb2Spd
    Public D2S敷金保証金 As New BindDb2Spd
    Public D2S長期借入金 As New BindDb2Spd
    Public D2S建設協力金 As New BindDb2Spd

    ''' <summary>
    ''' Passed to all four clsShtDataDB constructors as their row count.
    ''' </summary>
    Private Const 行数 As Integer = 15

    Public Sub New()

        InitializeComponent()

        初期化()

    End Sub

    ''' <summary>
    ''' clsWord prints 自己資金 and 敷金保証金 with columns 0, 3 and 4 as 項目名, 金額 and 導入年, and finds 金額 of
    ''' a loan at column 3. Where the table has no field for index 2, the hidden key 物件番号 sits there.
    ''' </summary>
    Public Sub 初期化()
        ' One array, reused for every grid's 画面設定 call. 行番号 is the last column in each grid. 物件番号
        ' is at index 2 in every grid except 敷金保証金, where 連動行 takes index 2 and 物件番号 comes after
        ' 工事年稼働率.
        Dim colNODB As String() = New String() {"物件番号", "行番号"}

        Sht自己資金 = New clsShtDataDB(FpSpd自己資金, 0, True, False, 行数)
        With Sht自己資金
            .SetBindDB(D2S自己資金)
            .AddHead("名称", "項目名", 180, DT.Str, False)
            .AddHead("処理区分", "処理区分", 80, PF.事業資金処理区分, False)
            .AddHead("物件番号", "物件番号", 70, DT.Int, False)
            .AddHead("金額", "金額", 100, DT.Com, False)
            .AddHead("導入年", "導入年", 60, DT.Int, False)
            .AddHead("行番号", "行番号", 70, DT.Int, False)
            Sht列名2IDX自己資金 = .画面設定(Nothing, colNODB, False, 0, 0)
            .入力検査設定(EP事業資金)
            .Frozen設定(0, 2)
        End With

        Sht敷金保証金 = New clsShtDataDB(FpSpd敷金保証金, 0, True, False, 行数)
        With Sht敷金保証金
            .SetBindDB(D2S敷金保証金)
            .AddHead("名称", "項目名", 180, DT.Str, False)
            .AddHead("処理区分", "処理区分", 80, PF.事業資金処理区分, False)
            .AddHead("連動行", "連動行", 60, DT.Int, False)
            .AddHead("金額", "金額", 100, DT.Com, False)
            .AddHead("導入年", "導入年", 60, DT.Int, False)
            .AddHead("工事年稼働率", "工事年稼働率", 100, DT.Dbl, False)
            .AddHead("物件番号", "物件番号", 70, DT.Int, False)
            .AddHead("行番号", "行番号", 70, DT.Int, False)
            Sht列名2IDX敷金 = .画面設定(Nothing, colNODB, False, 0, 0)
            .入力検査設定(EP事業資金)
            .Frozen設定(0, 2)
        End With

        Sht長期借入金 = New clsShtDataDB(FpSpd長期借入金, 0, True, False, 行数)
        With Sht長期借入金
            .SetBindDB(D2S長期借入金)
            .AddHead("名称", "項目名", 180, DT.Str, False)
            .AddHead("処理区分", "処理区分", 80, PF.事業資金処理区分, False)
            .AddHead("物件番号", "物件番号", 70, DT.Int, False)
            .AddHead("金額", "金額", 100, DT.Com, False)
            .AddHead("利子", "年利", 60, DT.Dbl, False)
            .AddHead("導入年", "導入年", 60, DT.Int, False)
            .AddHead("元金据置期間", "元金据置", 70, DT.Int, False)
            .AddHead("利子据置期間", "利子据置", 70, DT.Int, False)
            .AddHead("返済期間", "返済期間", 70, DT.Int, False)
            .AddHead("返済方法", "返済方法", 90, PF.返済方法, False)
            ' Adds five pairs of columns, each rate to the right of its year, all under the same
            ' captions 変更年 and 変更金利. The ten fixed columns take indices 0 to 9. Pass i = 1 adds
            ' 変更年1 and 変更金利1 at 10 and 11, pass i = 5 adds them at 18 and 19, and 行番号 then lands
            ' at 20.
            For i As Integer = 1 To 5
                .AddHead("変更年" & i, "変更年", 60, DT.Int, False)
                .AddHead("変更金利" & i, "変更金利", 70, DT.Dbl, False)
            Next
            .AddHead("行番号", "行番号", 70, DT.Int, False)
            Sht列名2IDX借入金 = .画面設定(Nothing, colNODB, False, 0, 0)
            .入力検査設定(EP事業資金)
            .Frozen設定(0, 2)
        End With

        Sht建設協力金 = New clsShtDataDB(FpSpd建設協力金, 0, True, False, 行数)
        With Sht建設協力金
            .SetBindDB(D2S建設協力金)
            .AddHead("名称", "項目名", 180, DT.Str, False)
            .AddHead("処理区分", "処理区分", 80, PF.事業資金処理区分, False)
            .AddHead("物件番号", "物件番号", 70, DT.Int, False)
            .AddHead("金額", "金額", 100, DT.Com, False)
            .AddHead("導入年", "導入年", 60, DT.Int, False)
            .AddHead("返却金額", "返却金額", 90, DT.Com, False)
            .AddHead("返却据置期間", "返却据置期間", 100, DT.Int, False)
            .AddHead("返却期間", "返却期間", 70, DT.Int, False)
            .AddHead("賃料連動行", "賃料連動行", 90, DT.Int, False)
            .AddHead("賃料相殺総額", "賃料相殺総額", 100, DT.Com, False)
            .AddHead("年間相殺金額", "年間相殺金額", 100, DT.Com, False)
            .AddHead("相殺開示時期", "相殺開示時期", 100, DT.Int, False)
            .AddHead("行番号", "行番号", 70, DT.Int, False)
            Sht列名2IDX建設協力金 = .画面設定(Nothing, colNODB, False, 0, 0)
            .入力検査設定(EP事業資金)
            .Frozen設定(0, 2)
        End With

        ' Each menu is attached to its own grid, but all four report to the same G_事業資金データ変更
        ' object.
        m_CMS自己資金 = New clsContextMenuStrip(FpSpd自己資金, 0)
        m_CMS自己資金.SetEvent(G_事業資金データ変更)
        m_CMS敷金保証金 = New clsContextMenuStrip(FpSpd敷金保証金, 0)
        m_CMS敷金保証金.SetEvent(G_事業資金データ変更)
        m_CMS長期借入金 = New clsContextMenuStrip(FpSpd長期借入金, 0)
        m_CMS長期借入金.SetEvent(G_事業資金データ変更)
        m_CMS建設協力金 = New clsContextMenuStrip(FpSpd建設協力金, 0)
        m_CMS建設協力金.SetEvent(G_事業資金データ変更)
        ' All four menus stay at P_Init False until データ設定 finishes a load.
        CMS初期化(False)

        ' frmMain hooks the other three grids only.
        G_事業資金データ変更.SetChangedHandler(FpSpd建設協力金)
    End Sub

    ''' <summary>
    ''' Sets the same value on all four menus, so they never differ.
    ''' </summary>
    Private Sub CMS初期化(ByVal prmInit As Boolean)
        m_CMS自己資金.P_Init = prmInit
        m_CMS敷金保証金.P_Init = prmInit
        m_CMS長期借入金.P_Init = prmInit
        m_CMS建設協力金.P_Init = prmInit
    End Sub

    ''' <summary>
    ''' Clears only the grids; the plan tables and the menus' P_Init flags are left as they are.
    ''' </summary>
    Public Sub 表示クリア()
        Sht自己資金.クリア()
        Sht敷金保証金.クリア()
        Sht長期借入金.クリア()
        Sht建設協力金.クリア()
    End Sub

    ''' <summary>
    ''' Resetting the flag first means a call without a loaded plan still leaves the menus at False.
    ''' </summary>
    Public Sub データ設定()
        CMS初期化(False)

        ' Returns before any grid is refilled, so whatever the grids held stays on screen.
        If G_物件データ.P_物件読込完了 = False Then
            Exit Sub
        End If

        行番号順表示(Sht自己資金, D2S自己資金, G_物件データ.tbl自己資金, "物件番号=" & G_物件データ.P_物件番号)
        行番号順表示(Sht敷金保証金, D2S敷金保証金, G_物件データ.tbl敷金保証金, "物件番号=" & G_物件データ.P_物件番号)
        行番号順表示(Sht長期借入金, D2S長期借入金, G_物件データ.tbl長期借入金, "物件番号=" & G_物件データ.P_物件番号)
        行番号順表示(Sht建設協力金, D2S建設協力金, G_物件データ.tbl建設協力金, "物件番号=" & G_物件データ.P_物件番号)

        ' Reached only after all four grids have been filled.
        CMS初期化(True)
    End Sub

    ''' <summary>
    ''' Appends the rows of all four grids under the new number. An exception is rethrown so the
    ''' caller rolls the save back.
    ''' </summary>
    Public Function データ保存(ByVal prm物件番号 As Integer) As Boolean
        ' Saves in a fixed order: 自己資金, 敷金保証金, 長期借入金, 建設協力金. If a later call throws, rows from the
        ' earlier calls may already be in their tables.
        Try
            行番号順保存(Sht自己資金, D2S自己資金, G_物件データ.tbl自己資金, prm物件番号)
            行番号順保存(Sht敷金保証金, D2S敷金保証金, G_物件データ.tbl敷金保証金, prm物件番号)
            行番号順保存(Sht長期借入金, D2S長期借入金, G_物件データ.tbl長期借入金, prm物件番号)
            行番号順保存(Sht建設協力金, D2S建設協力金, G_物件データ.tbl建設協力金, prm物件番号)
            ' Failure never returns False; this function either returns True or throws.
            Return True
        Catch ex As Exception
            Trace.WriteLine("事業資金 : データ保存 " & ex.Message)
            Throw
        End Try
    End Function

    Private Sub frm事業資金_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True
    End Sub

    ''' <summary>
    ''' Hiding keeps the instance alive, so データ設定, データ保存 and 表示クリア can still be called on it after
    ''' the user closes the window.
    ''' </summary>
    Private Sub btn終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn終了.Click
        Me.Hide()
    End Sub
End Class
