Option Compare Text
Imports FarPoint.Win.Spread.Model

''' <summary>
''' Prints one sheet of an FpSpread through frm印刷, or writes it to an Excel file.
''' The 4th constructor argument is the ページ設定名, the key of tblページ設定 used by frm印刷.
''' </summary>
Public Class clsSpd印刷

    Private m_Owner As IWin32Window                                     ' 親画面
    Private m_Spd As FarPoint.Win.Spread.FpSpread                       ' 対象スプレッド
    Private m_SheetIdx As Integer                                       ' 対象シートindex
    Private m_ページ設定名 As String                                     ' tblページ設定のキー

    Public Sub New(ByVal prmOwner As IWin32Window, ByVal prmSpd As FarPoint.Win.Spread.FpSpread, ByVal prmSheetIdx As Integer, ByVal prmページ設定名 As String)
        m_Owner = prmOwner
        m_Spd = prmSpd
        m_SheetIdx = prmSheetIdx
        m_ページ設定名 = prmページ設定名
    End Sub

    '-------------------------------------------------------
    ' 印刷
    '-------------------------------------------------------
    Public Sub 印刷(ByVal prmRowCount As Integer, ByVal prmTitle As String)
        ' frm印刷 prints the whole sheet, so the sheet is cut to the first prmRowCount rows while
        ' the dialog is open and its row count is set back afterwards.
        With m_Spd.Sheets(m_SheetIdx)
            Dim intRowCount As Integer = .RowCount
            .RowCount = prmRowCount
            Try
                Using frm As New frm印刷
                    frm.Called(m_ページ設定名, m_Spd, m_SheetIdx, prmTitle)
                    印刷画面表示(frm)
                End Using
            Catch ex As Exception
                Trace.WriteLine(ErrMsg("clsSpd印刷", "印刷", ex.Message))
                SystemAbort(ErrMsg("clsSpd印刷", "印刷", ex.Message))
            Finally
                .RowCount = intRowCount
            End Try
        End With
    End Sub

    ' The only place that shows the print dialog.
    Private Sub 印刷画面表示(ByVal prmFrm As frm印刷)
        prmFrm.ShowDialog(m_Owner)
    End Sub

    '-------------------------------------------------------
    ' Excel出力
    '-------------------------------------------------------
    ''' <summary>
    ''' Writes the first prmRowCount rows to an .xls file chosen by the user. Returns the file
    ''' name, or "" when the user cancelled or the file could not be written.
    ''' </summary>
    Public Function ToExcel(ByVal prmRowCount As Integer) As String
        Dim strFile As String = ファイル名取得()
        ' Cancel leaves without writing and without changing the cursor.
        If strFile = "" Then Return ""

        Dim blnOK As Boolean = False
        G_frmMain.Cursor = Cursors.WaitCursor
        With m_Spd.Sheets(m_SheetIdx)
            ' The same save-and-restore as frmセミ計算, so the file is written in A1 style,
            ' unfrozen, unprotected and with automatic calculation on.
            Dim intRowCount As Integer = .RowCount
            Dim enmReferenceStyle As ReferenceStyle = .ReferenceStyle
            Dim intFrozenRowCount As Integer = .FrozenRowCount
            Dim intFrozenColumnCount As Integer = .FrozenColumnCount
            Dim booProtect As Boolean = .Protect
            Dim booAutoCalculation As Boolean = .AutoCalculation
            Try
                .RowCount = prmRowCount
                .ReferenceStyle = ReferenceStyle.A1
                .FrozenRowCount = 0
                .FrozenColumnCount = 0
                .Protect = False
                .AutoCalculation = True
                blnOK = m_Spd.SaveExcel(strFile, FarPoint.Excel.ExcelSaveFlags.NoFlagsSet)
            Catch ex As Exception
                Trace.WriteLine(ErrMsg("clsSpd印刷", "ToExcel", ex.Message))
            Finally
                .RowCount = intRowCount
                .ReferenceStyle = enmReferenceStyle
                .FrozenRowCount = intFrozenRowCount
                .FrozenColumnCount = intFrozenColumnCount
                .Protect = booProtect
                .AutoCalculation = booAutoCalculation
                G_frmMain.Cursor = Cursors.Default
            End Try
        End With

        If blnOK Then
            StatusMessage(String.Format("{0}を、{1}として保存しました。", m_ページ設定名, strFile), MessageBoxIcon.Information)
            Return strFile
        End If
        StatusMessage(String.Format("{0}を、{1}に保存できませんでした。", m_ページ設定名, strFile), MessageBoxIcon.Error)
        Return ""
    End Function

    ' The only place that shows the file dialog. Returns "" on Cancel.
    Private Function ファイル名取得() As String
        Using SaveDialog As New SaveFileDialog()
            With SaveDialog
                .FileName = ""
                .Filter = "新規保存ファイル(*.xls)|*.xls"
                .FilterIndex = 1
                .InitialDirectory = GLB.DataPath
                ' The dialog itself asks before overwriting an existing file.
                .OverwritePrompt = True
                .RestoreDirectory = True
                .ValidateNames = True
                .Title = "Excelへの出力"
                ' An empty name shows a message and the dialog opens again.
                While .ShowDialog(m_Owner) = DialogResult.OK
                    If .FileName <> "" Then Return .FileName
                    MessageBox.Show("ファイル名がありません。" & vbCrLf & "保存するファイル名を入力してください", "ファイル名の入力", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End While
            End With
        End Using
        Return ""
    End Function

End Class
