Option Compare Text

''' <summary>
''' Writes the result sheet of the last 全計算 (FpSpdMain: labels, year headings, values, row
''' colours and borders) to an .xls file through the Spread's SaveExcel.
''' </summary>
Public Class clsExcel
    Implements IDisposable

    Private m_印刷 As clsSpd印刷

    Public Sub New()
        ' The file dialog and the save live in clsSpd印刷.ToExcel; "計算結果" names the output
        ' in the status message.
        m_印刷 = New clsSpd印刷(G_frmMain, G_frmMain.FpSpdMain, 0, "計算結果")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_印刷 = Nothing
    End Sub

    Public Sub Excel出力()
        ' Rows 0 to 項目MaxIdx hold the layout of the last 全計算. ToExcel says in the status bar
        ' that the file was written; Cancel writes nothing and says nothing.
        m_印刷.ToExcel(GLB.項目MaxIdx + 1)
    End Sub

End Class
