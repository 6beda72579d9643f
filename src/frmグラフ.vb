' On load, the form rebuilds the graph data from the current calculation. It clears tblグラフデータ,
' inserts one row per calculation year, fills the dataset's tblGraph table from it and refreshes
' the report viewer. The year label comes from the main spreadsheet's income statement row, while
' debt and cumulative cash come from 計算値. If there is no property data, no items, no years or an
' empty plan name, it stops with a message instead, and errors during the build go to SystemAbort.
Option Compare Text
Imports System.Data.Common
Public Class frmグラフ

    Private Sub frmグラフ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        グラフデータ作成()
    End Sub

    Private Sub グラフデータ作成()

        If G_物件データ Is Nothing _
            OrElse 項目MaxIdx = 0 _
            OrElse 計算年 = 0 _
            OrElse G_物件データ.P_表示計画名称 = "" Then

            StatusMessage("グラフを作成するデータがありません。", MessageBoxIcon.Stop)
            Exit Sub
        End If

        Dim 損益計算書行番号 As Integer = G_項目名2行番号(E_項目名.損益計算書.ToString)
        Dim 投資合計行番号 As Integer = G_項目名2行番号(E_項目名.投資合計.ToString)
        Dim 債務残行番号 As Integer = G_項目名2行番号(E_項目名.債務残合計.ToString)
        Dim キャッシュ累計行番号 As Integer = G_項目名2行番号(E_項目名.当期キャッシュ累計.ToString)

        Try
            ' The investment total is read once from column 1, so every inserted row carries the
            ' same value.
            Dim 投資額 As Double = 計算値(投資合計行番号, 1)

            Using CN As DbConnection = MakeConnection()

                CmdExecNonQuery(CN, Nothing, "delete from tblグラフデータ")
                Dim 年度 As Integer = 0
                For x As Integer = 1 To 計算年
                    ' Year x maps to column x+1, so with 計算年 = 3, columns 2, 3 and 4 are written
                    ' under IDs 1 to 3.
                    Dim j As Integer = x + 1
                    If CN.State <> ConnectionState.Open Then
                        CN.Open()
                    End If
                    Using cmd As DbCommand = CN.CreateCommand()
                        cmd.CommandText = "insert into tblグラフデータ (ID, 年度, 投資合計, 債務残合計, 当期キャッシュ累計)" _
                            & " values(@p1, @p2, @p3, @p4, @p5)"
                        AddParameter(cmd, "@p1", x)
                        AddParameter(cmd, "@p2", G_frmMain.FpSpdMain.Sheets(0).Cells(損益計算書行番号, j).Text)
                        AddParameter(cmd, "@p3", 投資額)
                        AddParameter(cmd, "@p4", 計算値(債務残行番号, j))
                        AddParameter(cmd, "@p5", 計算値(キャッシュ累計行番号, j))
                        cmd.ExecuteNonQuery()
                    End Using

                Next x

                DpfDataFill(CN, Me.RendarenDS.tblGraph, "Select * from tblグラフデータ Order by ID", CommandType.Text)


            End Using

            ReportViewer1.RefreshReport()

            With ReportViewer1.PrinterSettings

                ' Printing is limited to page 1 in landscape.
                .PrintRange = Printing.PrintRange.SomePages
                .FromPage = 1
                .ToPage = 1
                .DefaultPageSettings.Landscape = True
            End With


        Catch ex As Exception
            SystemAbort("グラフデータ作成 : " & ex.Message)
        End Try

    End Sub

    Private Shared Sub AddParameter(ByVal cmd As DbCommand, ByVal name As String, ByVal value As Object)
        Dim p As DbParameter = cmd.CreateParameter()
        p.ParameterName = name
        ' A Nothing value is stored as DBNull so the provider accepts it.
        p.Value = If(value, DBNull.Value)
        cmd.Parameters.Add(p)
    End Sub

    Private Sub btn終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn終了.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' This hides the form rather than closing it, so the form instance stays alive.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
    End Sub
End Class
