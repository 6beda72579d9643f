' Lets the user pick a printer, paper source, paper size, orientation, margins and print options
' for one sheet of a FarPoint Spread, prints that sheet, and saves the choices as a row of
' tblページ設定 keyed by a page-setting name. The constructor fills the printer list, then the caller
' must call Called, which loads the stored row into P_印刷Hash, fills the controls and only then
' enables the printer-change handler through blnEvnt. OK and 保存 both read the controls through
' 画面パラメータ取得, so printing and saving use the same values. Option Compare Text makes string
' comparisons here, such as the printer-name match, case-insensitive.
Option Compare Text

Public Class frm印刷
    '-------------------------------------------------------
    ' 印刷
    '-------------------------------------------------------
    Const m_タイトル印刷位置 As String = "c"                            ' 左(l)　中央(c)　右(r)

    '印刷で使用する
    Public Property P_印刷Hash As Hashtable                             ' 印刷文字
    Public Property P_ページ設定名 As String                             ' 処理対象のページ設定
    Public Property P_タイトル As String                                 ' 見出し行

    Dim r_Spd As FarPoint.Win.Spread.FpSpread                           ' 参照スプレッド
    Dim r_SheetIdx As Integer                                           ' 印刷対象シートindex
    ''' <summary>
    ''' Stays False until Called has filled every control, and is cleared while a printer change
    ''' runs, so the SelectedIndexChanged handler ignores changes the code makes itself.
    ''' </summary>
    Dim blnEvnt As Boolean                                              ' 変更処理で使用 T:検査を行う　F:検査を行わない
    Dim m_pageset As New Printing.PageSettings                          ' 印刷用ページ情報
    ''' <summary>
    ''' Replaced by a new PrinterSettings whenever the printer is resolved or changed; the source
    ''' and size combos are always filled from it.
    ''' </summary>
    Dim m_prnset As Printing.PrinterSettings                            ' プリンタ情報DEFAULT
    ''' <summary>
    ''' Reused for the print header and reset before each use.
    ''' </summary>
    Dim m_SB As New clsStringBuilder
    Dim blnInt As Boolean

#Region "Form"

    Public Sub New()
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()
        初期化()
    End Sub

    '-------------------------------------------------------
    ' 初期化
    '-------------------------------------------------------
    Private Sub 初期化()
        ' Keeps the printer-change handler inert while the printer list is filled and until Called
        ' ends.
        blnEvnt = False

        For Each prnName As String In Printing.PrinterSettings.InstalledPrinters
            cmbプリンタ.Items.Add(prnName)
        Next
    End Sub

    '-------------------------------------------------------
    ' 起動時処理
    '-------------------------------------------------------
    Public Sub Called(ByVal prmページ設定名 As String, ByVal prmSpd As FarPoint.Win.Spread.FpSpread, ByVal prmIdx As Integer, Optional ByVal prmタイトル As String = "")
        P_ページ設定名 = prmページ設定名
        r_Spd = prmSpd
        r_SheetIdx = prmIdx
        P_タイトル = prmタイトル

        ' Starts from the default printer's settings; replaced in 読込パラメータ設定 once a printer name is
        ' resolved.
        m_prnset = m_pageset.PrinterSettings                                ' 印刷プロパティー設定取得
        GetData(P_ページ設定名)
        読込パラメータ設定()
        ' Enabled only here, so setting cmbプリンタ.Text during loading doesn't run プリンタ変更, which
        ' would replace the stored source and size with the printer's defaults.
        blnEvnt = True

    End Sub

    Private Sub GetData(ByVal parmページ設定名 As String)
        ' Apostrophes are doubled so the name stays inside the SQL literal. When no row matches,
        ' the 参考設定 row is loaded as a template, and the copy is given the requested name.
        P_印刷Hash = 行値取得Hash(String.Format("SELECT * FROM tblページ設定 WHERE ページ設定名='{0}'", Replace(parmページ設定名, "'", "''")))
        ' ※正常時は標準アサインすること
        If P_印刷Hash Is Nothing Then
            P_印刷Hash = 行値取得Hash(String.Format("SELECT * FROM tblページ設定 WHERE ページ設定名='{0}'", "参考設定"))
            P_印刷Hash!ページ設定名 = parmページ設定名
        End If
    End Sub

    '-------------------------------------------------------
    ' 画面にパラメータ設定
    '-------------------------------------------------------
    Private Sub 読込パラメータ設定()
        '' ソースプリンタ設定
        Dim strPrinter As String = プリンタ取得()
        ' When no printer is found, only the printer, source and size are skipped; 保存 then keeps
        ' the stored source and size.
        If 処理条件検査(strPrinter = "", G_frmMain, "プリンタの設定ができません。", "プリンタの設定", MessageBoxButtons.OK, MessageBoxIcon.Hand) Then
        cmbプリンタ.Text = strPrinter
        ' Settings bound to the resolved printer, so the combos list that printer's own sources
        ' and sizes.
        m_prnset = New Printing.PrinterSettings
        m_prnset.PrinterName = strPrinter

        ' プリンタの利用可能なソースサイズ
        ソースサイズコンボ設定()
        ソースサイズ設定()
        End If

        ' The stored value is True for portrait and False for landscape, matching what 保存 writes.
        rb縦方向.Checked = CBool(P_印刷Hash!印刷の向き)                     ' 印刷の向き 縦(T)/横(F)
        rb横方向.Checked = Not rb縦方向.Checked

        txtEx左.Text = P_印刷Hash!余白左                                    ' 余白左
        txtEx右.Text = P_印刷Hash!余白右                                    ' 余白右
        txtEx上.Text = P_印刷Hash!余白上                                    ' 余白上
        txtEx下.Text = P_印刷Hash!余白下                                    ' 余白下

        chkﾌﾟﾚﾋﾞｭｰ.Checked = CBool(P_印刷Hash!ﾌﾟﾚﾋﾞｭｰ)                     ' ﾌﾟﾚﾋﾞｭｰT/F
        chk列自動調整.Checked = CBool(P_印刷Hash!列自動調整)                 ' 列自動調整T/F
        chkページ自動調整.Checked = CBool(P_印刷Hash!ｽﾏｰﾄﾌﾟﾘﾝﾄ)             ' ページ自動調整T/F
    End Sub

    ''' <summary>
    ''' Returns the stored printer name if it is still installed; otherwise the system default
    ''' printer's name; "" if neither is found. Example: a stored name that is no longer installed
    ''' leaves blnSearch False, so the second loop returns the default printer.
    ''' </summary>
    Private Function プリンタ取得() As String
        Dim strPrinter As String = DB2Str(P_印刷Hash!プリンタ名)
        Dim blnSearch As Boolean = False
        Dim prnDefault As String
        If strPrinter <> "" Then
            For Each prnName As String In Printing.PrinterSettings.InstalledPrinters
                If prnName = strPrinter Then
                    blnSearch = True
                    Exit For
                End If
            Next
        End If
        If blnSearch = False Then
            ' One PrinterSettings is reused, and each installed name is assigned in turn so
            ' IsDefaultPrinter can be tested for that name.
            Dim prnset As New Printing.PrinterSettings
            For Each prnName As String In Printing.PrinterSettings.InstalledPrinters
                prnset.PrinterName = prnName
                If prnset.IsDefaultPrinter Then
                    prnDefault = prnName
                    strPrinter = prnName
                    blnSearch = True
                    Exit For
                End If
            Next
        End If

        Return strPrinter
    End Function

    '-------------------------------------------------------
    ' プリンタにサポートされている給紙方法と用紙サイズをコンボ設定
    '-------------------------------------------------------
    Private Sub ソースサイズコンボ設定()
        ' The combos hold the PaperSource and PaperSize objects themselves, so 画面パラメータ取得 can hand
        ' SelectedItem straight to PrintInfo. They are cleared first so items from the previous
        ' printer don't remain.
        G_frmMain.Cursor = Cursors.WaitCursor
        Dim src As Printing.PaperSource
        Dim siz As Printing.PaperSize
        cmbソース.Items.Clear()
        cmb用紙サイズ.Items.Clear()
        For Each src In m_prnset.PaperSources                               ' 給紙源
            cmbソース.Items.Add(src)
        Next
        cmbソース.DisplayMember = "SourceName"
        cmbソース.ValueMember = "RawKind"

        For Each siz In m_prnset.PaperSizes                                 ' 用紙サイズ
            cmb用紙サイズ.Items.Add(siz)
        Next
        cmb用紙サイズ.DisplayMember = "PaperName"
        cmb用紙サイズ.ValueMember = "RawKind"
        G_frmMain.Cursor = Cursors.Default
    End Sub

    '-------------------------------------------------------
    ' プリンタ手差し給紙時のソースサイズ設定
    '-------------------------------------------------------
    Private Sub ソースサイズ設定()
        ' Selects the stored source and size by matching their RawKind against the stored numbers.
        ' If nothing matches, it uses the printer's first source and tries the size text "A4".
        Dim found As Boolean
        Dim name As String
        ' ソース
        found = False
        name = ""
        For Each src As Printing.PaperSource In m_prnset.PaperSources
            ' Matching uses RawKind, the numeric kind that 保存 writes, not the display name.
            If P_印刷Hash!給紙方法 = src.RawKind Then
                name = src.SourceName
                found = True
                Exit For
            End If
        Next
        If found Then
            cmbソース.Text = name
        Else
            cmbソース.Text = m_prnset.PaperSources(0).SourceName
        End If

        ' 用紙サイズ
        found = False
        name = ""
        For Each siz As Printing.PaperSize In m_prnset.PaperSizes
            If P_印刷Hash!用紙サイズ = siz.RawKind Then
                name = siz.PaperName
                found = True
                Exit For
            End If
        Next
        If found Then
            cmb用紙サイズ.Text = name
        Else
            cmb用紙サイズ.Text = "A4"
        End If
    End Sub

#End Region

#Region "印刷"

    ''' <summary>
    ''' The form closes after printing whether or not printing succeeded.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Spread印刷()
        Me.Close()
    End Sub

    Private Sub btnｷｬﾝｾﾙ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnｷｬﾝｾﾙ.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Prints the sheet at r_SheetIdx with flat gray grid lines, then puts back the saved grid line
    ''' and protection state.
    ''' </summary>
    Private Sub Spread印刷()
        G_frmMain.Cursor = Cursors.WaitCursor

        With r_Spd.Sheets(r_SheetIdx)
            ''-- 印刷のためシート設定を変更
            Dim blnProtect As Boolean = .Protect                            ' ロックの退避
            Dim glOrg As FarPoint.Win.Spread.GridLine = .HorizontalGridLine ' グリッドの表示
            Try
                Dim blnGrid As Boolean = True
                If blnGrid Then
                    Dim gl As New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Flat, Color.Gray, Color.White, Color.White, 1)
                    .HorizontalGridLine = gl
                    .VerticalGridLine = gl
                End If

                ' Built from the current control values, as 保存 does, so what prints is what would
                ' be saved.
                Dim pi As FarPoint.Win.Spread.PrintInfo = 画面パラメータ取得()
                With pi
                    .JobName = String.Format("{0} 印刷", P_タイトル)
                    If P_タイトル.Length > 0 Then
                        m_SB.Reset(100)
                        ' Spread header control codes: with title "売上", the title is placed at the
                        ' m_タイトル印刷位置 alignment in 14-point text, followed by the print date
                        ' right-aligned in 10-point text. No header is set when the title is
                        ' empty.
                        m_SB.AppendFormat("/{0}/fz""14""/fb0{1}   ", m_タイトル印刷位置, P_タイトル)
                        m_SB.AppendFormat("/r/fz""10""　印刷日 {0}", Format(Date.Today, "yyyy/MM/dd"))
                        .Header = m_SB.ToString
                    End If

                    ' Right-aligned page number and page count, such as "3/10".
                    .Footer = String.Format("/r/p///pc")
                    .ShowRowHeader = FarPoint.Win.Spread.PrintHeader.Show
                    .ShowColumnHeader = FarPoint.Win.Spread.PrintHeader.Show
                End With
                .PrintInfo = pi
                ' PrintInfo has to be assigned to the sheet before PrintSheet, because PrintSheet
                ' prints using that sheet's settings.
                r_Spd.PrintSheet(r_SheetIdx)

            Catch ex As Exception
                Trace.WriteLine(ErrMsg(Me.Name, "Spread印刷", ex.Message))
                SystemAbortEx(Me, ErrMsg(Me.Name, "Spread印刷", ex.Message))
            End Try

            ' ''-- シートを復元
            .HorizontalGridLine = glOrg
            .VerticalGridLine = glOrg
            .Protect = blnProtect
        End With
        G_frmMain.Cursor = Cursors.Default
    End Sub

    '-------------------------------------------------------
    ' 印刷パラメータの設定
    '-------------------------------------------------------
    Function 画面パラメータ取得() As FarPoint.Win.Spread.PrintInfo
        ' Reads every print setting from the controls into a new PrintInfo. Combo values are
        ' passed as the selected objects, and the text fields are converted with Str2Int.
        Dim pi As New FarPoint.Win.Spread.PrintInfo
        With pi
            .Printer = cmbプリンタ.Text                                   ' 使用プリンタ名取得
            .PrintType = FarPoint.Win.Spread.PrintType.PageRange             ' ページ範囲指定
            ' Nothing when no combo item is selected; 保存 then falls back to the stored values.
            .PaperSource = cmbソース.SelectedItem                         ' 給紙方法取得
            .PaperSize = cmb用紙サイズ.SelectedItem                       ' 用紙サイズ取得

            If rbすべて.Checked Then
                ' When rbすべて is checked, -1 is sent as both the start and the end page; otherwise
                ' the typed page numbers are used.
                .PageStart = -1
                .PageEnd = -1
            Else
                .PageStart = Str2Int(txt開始.Text)
                .PageEnd = Str2Int(txt終了.Text)
            End If

            Select Case rb縦方向.Checked
                Case True       ' 印刷の向き 縦(T)/横(F)
                    .Orientation = FarPoint.Win.Spread.PrintOrientation.Portrait
                Case False
                    .Orientation = FarPoint.Win.Spread.PrintOrientation.Landscape
            End Select

            With .Margin
                ' Margins are stored and reloaded as these integers, without unit conversion.
                .Left = Str2Int(txtEx左.Text)                               ' 余白左
                .Right = Str2Int(txtEx右.Text)                              ' 余白右
                .Top = Str2Int(txtEx上.Text)                                ' 余白上
                .Bottom = Str2Int(txtEx下.Text)                             ' 余白下
            End With
            .Preview = chkﾌﾟﾚﾋﾞｭｰ.Checked                                    ' ﾌﾟﾚﾋﾞｭｰT/F
            .BestFitCols = chk列自動調整.Checked                        ' 列自動調整T/F
            ' Not on screen, so it is always True when printing and when saving.
            .BestFitRows = True                                             ' 行自動調整T/F
            .UseSmartPrint = chkページ自動調整.Checked                  ' ページ自動調整T/F

            .ShowRowHeader = FarPoint.Win.Spread.PrintHeader.Show
            .ShowColumnHeader = FarPoint.Win.Spread.PrintHeader.Show
        End With
        Return pi
    End Function

    Private Sub btn保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn保存.Click
        保存()
    End Sub

    ''' <summary>
    ''' Saves the current control values under P_ページ設定名. It first runs a SELECT, and an empty result
    ''' from 列値取得 means no row exists, giving an INSERT; otherwise it builds an UPDATE.
    ''' </summary>
    Public Sub 保存()
        Dim pi As FarPoint.Win.Spread.PrintInfo = 画面パラメータ取得()

        '''-- プロパティーセット
        Dim sql As New clsStringBuilder
        sql.Append("Select ページ設定名 From tblページ設定", True)
        sql.AppendFormatSP("Where ページ設定名='{0}'", Replace(P_ページ設定名, "'", "''"))

        If 列値取得(sql.ToString) = "" Then                                 ' レコード無し
            ''-- Insert
            sql.Append("Insert Into tblページ設定", True)
            sql.AppendSP("(ページ設定名,プリンタ名,給紙方法,用紙サイズ,印刷の向き,", False)
            sql.AppendSP("余白左,余白右,余白上,余白下,", False)
            sql.AppendSP("ﾌﾟﾚﾋﾞｭｰ,列自動調整,行自動調整,ｽﾏｰﾄﾌﾟﾘﾝﾄ)", False)

            With pi
                ''-- セット部
                ''* 'カラム名は () に "" 文字列は ' Boolean は そのまま
                sql.AppendFormatSP("Values('{0}','{1}',{2},{3},{4},", Replace(P_ページ設定名, "'", "''"), Replace(.Printer, "'", "''"), If(.PaperSource Is Nothing, P_印刷Hash!給紙方法, .PaperSource.RawKind), If(.PaperSize Is Nothing, P_印刷Hash!用紙サイズ, .PaperSize.RawKind), IIf(.Orientation = FarPoint.Win.Spread.PrintOrientation.Portrait, True, False))
                sql.AppendFormatSP("{0},{1},{2},{3},", .Margin.Left, .Margin.Right, .Margin.Top, .Margin.Bottom)
                sql.AppendFormatSP("{0},{1},{2},{3})", .Preview, .BestFitCols, .BestFitRows, .UseSmartPrint)
            End With

        Else                                                                ' レコードあり
            ''-- Update
            sql.Append("Update tblページ設定", True)
            ''-- セット部
            With pi
                ''* 'カラム名は () に "" 文字列は ' Boolean は そのまま
                sql.AppendFormatSP("Set プリンタ名='{0}', 給紙方法={1}, 用紙サイズ={2}, 印刷の向き={3},", Replace(.Printer, "'", "''"), If(.PaperSource Is Nothing, P_印刷Hash!給紙方法, .PaperSource.RawKind), If(.PaperSize Is Nothing, P_印刷Hash!用紙サイズ, .PaperSize.RawKind), IIf(.Orientation = FarPoint.Win.Spread.PrintOrientation.Portrait, True, False))
                sql.AppendFormatSP("余白左={0},余白右={1},余白上={2},余白下={3},", .Margin.Left, .Margin.Right, .Margin.Top, .Margin.Bottom)
                sql.AppendFormatSP("ﾌﾟﾚﾋﾞｭｰ={0},列自動調整={1},行自動調整={2},ｽﾏｰﾄﾌﾟﾘﾝﾄ={3}", .Preview, .BestFitCols, .BestFitRows, .UseSmartPrint)
            End With
            sql.AppendFormatSP("Where ページ設定名='{0}'", Replace(P_ページ設定名, "'", "''"))
        End If

        Dim intCnt As Integer
        intCnt = CmdExecNonQuery(sql.ToString)
        ' The status message appears only when at least one row was affected.
        If intCnt > 0 Then
            StatusMessage("ページ設定データを保存しました。", MessageBoxIcon.Information)
        End If
    End Sub

#End Region

#Region "印刷の場合 変更時のイベント処理"

    ' 変更時のイベント処理 重複するため中にフラグを設けテストしている
    Private Sub cmbプリンタ_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbプリンタ.SelectedIndexChanged
        ' Guard against re-entry and against changes made during loading.
        If blnEvnt = False Then Exit Sub

        blnEvnt = False
        プリンタ変更(cmbプリンタ.Text)
        blnEvnt = True
    End Sub

    '' プリンタ変更 イベント 
    Private Sub プリンタ変更(ByVal prmプリンタ名 As String)
        ' Unlike loading, a printer the user picks shows that printer's default source and size,
        ' not the stored ones.
        m_prnset = New Printing.PrinterSettings                             ' プリンタおよび用紙に関するデータ
        m_prnset.PrinterName = prmプリンタ名
        ''-- 対象プリンターの用紙、ソース設定
        ソースサイズコンボ設定()
        デフォルトプリンタ設定()
    End Sub

    Private Sub デフォルトプリンタ設定()
        ' Default page settings of the chosen printer; their source and size names select the
        ' matching combo items.
        Dim pset As Printing.PageSettings = m_prnset.DefaultPageSettings
        cmbソース.Text = pset.PaperSource.SourceName                        ' 給紙源初期表示
        cmb用紙サイズ.Text = pset.PaperSize.PaperName                       ' 用紙サイズ初期表示
    End Sub

#End Region

End Class
