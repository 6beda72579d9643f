' Keeps a list of DataAdapter and DataTable pairs that share one connection, one row filter and
' the status-message settings, and saves, cancels or checks their pending row changes together.
' Set接続情報 supplies the connection, tables, message and filter. SaveDB opens the connection and
' starts a transaction, then sends added, edited and deleted rows through each adapter. It commits
' in a Finally block unless a rollback already ran. キャンセル reverses pending changes, and 変更検査保存確認
' ties saving and cancelling to a Yes/No/Cancel prompt, optionally running cls入力検査 before the
' save.
Option Compare Text
Imports System.Data.Common

Public Class cls共通DB処理
    Implements IDisposable
    ''' <summary>
    ''' Connection used by SaveDB. It is created through mdlDB.MakeConnection when none was
    ''' supplied, and Dispose closes and disposes it even when it came from the caller.
    ''' </summary>
    Protected r_con As System.Data.Common.DbConnection
    Protected r_tblInfo As List(Of StctDaAdptInfo)

    Protected r_MessageTitle As String
    Protected r_Message As String
    ''' <summary>
    ''' Row filter shared by every table in saving, cancelling and change detection; Nothing makes
    ''' DataTable.Select take all rows of the requested state.
    ''' </summary>
    Protected r_TableFilter As String = Nothing

    Protected m_blnMsg As Boolean
    ''' <summary>
    ''' Set True by SaveDB after a save that wrote at least one row; Set接続情報 and the start of each
    ''' save reset it to False.
    ''' </summary>
    Protected m_変更有無 As Boolean

    Private m_入力検査 As cls入力検査

    Public Property P_StctDaAdptInfo As List(Of StctDaAdptInfo)
        Get
            Return r_tblInfo
        End Get
        Set(value As List(Of StctDaAdptInfo))
            r_tblInfo = value
        End Set
    End Property

    ''' <summary>データセット変更有無</summary>
    ''' <remarks>保存済み含む実データ書き換え有無</remarks>
    Public Property P_変更有無 As Boolean
        Get
            Return m_変更有無
        End Get
        Set(value As Boolean)
            m_変更有無 = True
        End Set
    End Property

    ''' <summary>書き込み後メッセージ表示</summary>
    ''' <remarks>構造体References.StatusMessageに　</remarks>
    Public Property P_Message As Boolean
        Get
            Return m_blnMsg
        End Get
        Set(value As Boolean)
            m_blnMsg = value
        End Set
    End Property

    ''' <summary>入力検査クラス</summary>
    ''' <returns></returns>
    ''' <remarks>入力検査を行う場合、セットする</remarks>
    Public Property P_入力検査 As cls入力検査
        Get
            Return m_入力検査
        End Get
        Set(value As cls入力検査)
            m_入力検査 = value
        End Set
    End Property

    Public Sub New()
        ' Messages start switched on; Set接続情報 can only switch them off.
        P_Message = True
        r_tblInfo = New List(Of StctDaAdptInfo)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The connection is closed and disposed even when it was handed in through Set接続情報, so the
        ' caller cannot reuse it afterwards.
        If r_con IsNot Nothing Then
            r_con.Close()
            r_con.Dispose()
        End If
    End Sub

    Public Sub Set接続情報(ByRef prmCon As System.Data.Common.DbConnection, _
                         ByRef prmTbls As List(Of StctDaAdptInfo), _
                         ByVal prmTtl As String, ByVal strMsg As String, ByVal strFilter As String)
        r_con = prmCon
        r_tblInfo = prmTbls
        r_MessageTitle = prmTtl
        r_Message = strMsg
        ' Messages stay on only if they were already on and a message text was given. For example,
        ' P_Message True with strMsg "" gives False, and later calls of this method cannot turn it
        ' back on because of the AndAlso.
        P_Message = If(P_Message AndAlso r_Message <> "", True, False)
        r_TableFilter = strFilter
        ' A newly supplied table set starts with no saved changes recorded.
        m_変更有無 = False
    End Sub

    ''' <summary>データテーブルの選択フィルタの指定</summary>
    ''' <param name="prmFilter"></param>
    ''' <remarks>データテーブルの選択条件を指定</remarks>
    Public Sub SetDataFilter(ByVal prmFilter As String)
        r_TableFilter = prmFilter
    End Sub

    ''' <summary>
    ''' Reverts pending changes of rows matching r_TableFilter in three passes. Deleted rows come
    ''' back first, then edited rows regain their original values. Added rows are removed last, in
    ''' reverse list order like the delete pass of SaveDB. Select returns an array, so RejectChanges
    ''' altering the table does not disturb the loop.
    ''' </summary>
    Public Overridable Sub キャンセル()
        '削除を元に戻す
        For i As Integer = 0 To r_tblInfo.Count - 1
            CancelDataRows(r_tblInfo(i).m_dt.Select(r_TableFilter, r_tblInfo(i).m_Sort, DataViewRowState.Deleted))
        Next

        '編集したデータをもとのデータに戻す
        For i As Integer = 0 To r_tblInfo.Count - 1
            CancelDataRows(r_tblInfo(i).m_dt.Select(r_TableFilter, r_tblInfo(i).m_Sort, DataViewRowState.ModifiedCurrent))
        Next
        '新規に追加したデータを削除する
        For i As Integer = r_tblInfo.Count - 1 To 0 Step -1
            CancelDataRows(r_tblInfo(i).m_dt.Select(r_TableFilter, r_tblInfo(i).m_Sort, DataViewRowState.Added))
        Next
    End Sub

    Private Sub CancelDataRows(ByRef prmDrs() As DataRow)
        For Each dtr As DataRow In prmDrs
            ' On an Added row RejectChanges removes the row from the table; on a Deleted or
            ' Modified row it restores the original values.
            dtr.RejectChanges()
        Next
    End Sub

    ''' <summary>DBへ保存・排他制御付き</summary>
    ''' <remarks>基本的な保存形式。他の形式が必用な場合オーバーライド可。</remarks>
    Public Overridable Function SaveDB() As Object
        Dim intRtnCode As Global.zenvatro.mdlDB.Row変更 = zenvatro.mdlDB.Row変更.変更無
        Dim tr As System.Data.Common.DbTransaction = Nothing
        Try
            If r_con Is Nothing Then
                ' A connection is made on demand when none was set; Dispose will later close it.
                r_con = mdlDB.MakeConnection()
            End If
            If r_con.State = ConnectionState.Closed Then r_con.Open()
            tr = r_con.BeginTransaction()
            ' The overload does all writing inside tr. Its Row変更 code is returned only after the
            ' Finally block has committed.
            intRtnCode = DirectCast(SaveDB(r_con, tr), zenvatro.mdlDB.Row変更)
            Return intRtnCode
        Catch ex As Exception
            Diagnostics.Trace.WriteLine(ETC.ErrMsg("cls共通DB処理", "DB書込", ex.Message))
            ' After rolling back, tr is cleared so the Finally block does not also commit; the
            ' exception is then rethrown to the caller.
            If tr IsNot Nothing Then
                tr.Rollback()
                tr = Nothing
            End If
            intRtnCode = zenvatro.mdlDB.Row変更.エラー
            Throw
        Finally
            ' Reached with tr still set only after a successful save, so all insert, update and
            ' delete passes become permanent at once; the connection is closed either way.
            If tr IsNot Nothing Then
                tr.Commit()
                tr = Nothing
            End If
            r_con.Close()
        End Try
        Return intRtnCode
    End Function

    ''' <summary>
    ''' One table's adapter and DataTable; the Select calls in this class read m_Sort and use the
    ''' shared r_TableFilter as the row filter.
    ''' </summary>
    Public Structure StctDaAdptInfo
        Public m_da As System.Data.Common.DbDataAdapter
        Public m_dt As System.Data.DataTable
        Public m_Filter As String
        Public m_Sort As String
        Public Sub New(ByRef p_da As System.Data.Common.DbDataAdapter, ByRef p_dt As System.Data.DataTable, _
                       Optional ByRef strFilter As String = Nothing, Optional ByRef strSort As String = Nothing)
            m_da = p_da
            m_dt = p_dt
            m_Filter = strFilter
            m_Sort = strSort
        End Sub
    End Structure

    ''' <summary>DBへ保存・排他制御付き</summary>  
    ''' <remarks>他の形式が必用な場合オーバーライド可。</remarks>
    Public Overridable Function SaveDB(ByRef prmCon As DbConnection, prmTr As DbTransaction) As Integer
        SaveDB = zenvatro.mdlDB.Row変更.変更無  '更新データ無し
        m_変更有無 = False
        ' Skips the database when no table has pending changes matching the filter, returning 変更無
        ' with an optional message.
        If 変更検査() = False Then
            If m_blnMsg Then ETC.StatusMessage("保存するデータがありません。", MessageBoxIcon.Information)
            Return zenvatro.mdlDB.Row変更.変更無  '更新データ無し
        End If

        Dim r_add, u_add, d_add, del1 As Integer
        Dim r_chng, u_chng, r_del As Integer
        Try
            ' Every adapter must have its Update, Delete and Insert commands set, since all three
            ' are enlisted in the transaction before any pass runs.
            For Each item As StctDaAdptInfo In r_tblInfo
                With item.m_da
                    .UpdateCommand.Transaction = prmTr
                    .DeleteCommand.Transaction = prmTr
                    .InsertCommand.Transaction = prmTr
                End With
            Next

            '新規データ追加
            For i As Integer = 0 To r_tblInfo.Count - 1
                ' Passes run by row state across all tables: inserts in list order, then updates,
                ' then deletes in reverse list order, each limited to rows matching r_TableFilter.
                ' Each Update call returns the number of rows it affected.
                d_add += r_tblInfo(i).m_da.Update(r_tblInfo(i).m_dt.Select(r_TableFilter, r_tblInfo(i).m_Sort, DataViewRowState.Added))
            Next
            For i As Integer = 0 To r_tblInfo.Count - 1
                u_chng += r_tblInfo(i).m_da.Update(r_tblInfo(i).m_dt.Select(r_TableFilter, r_tblInfo(i).m_Sort, DataViewRowState.ModifiedCurrent))
            Next

            '削除
            For i As Integer = r_tblInfo.Count - 1 To 0 Step -1
                r_chng += r_tblInfo(i).m_da.Update(r_tblInfo(i).m_dt.Select(r_TableFilter, r_tblInfo(i).m_Sort, DataViewRowState.Deleted))
            Next

            '件数チェック
            r_add = d_add + u_chng + r_chng + del1
            ' Example: two added rows in one table and one edited row in another give 2 + 1 = 3.
            ' The save message shows, m_変更有無 becomes True and 変更有 is returned. A total of zero
            ' returns 変更無.
            If r_add > 0 Then
                If m_blnMsg Then ETC.StatusMessage(r_Message, MessageBoxIcon.Information)
                m_変更有無 = True
                Return zenvatro.mdlDB.Row変更.変更有
            Else
                If m_blnMsg Then ETC.StatusMessage(Global変数.GetMsg(Global変数.MSG.保存データ無), MessageBoxIcon.Information)
                Return zenvatro.mdlDB.Row変更.変更無
            End If
        Catch ex As Exception
            ' The exception is rethrown, so SaveDB() rolls the transaction back.
            Trace.WriteLine(ex.Message)
            SaveDB = zenvatro.mdlDB.Row変更.エラー
            Throw
        End Try
    End Function

    ''' <summary>複数テーブルから指定条件に合致するデータを削除</summary>
    ''' <param name="filter">指定条件文字列</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function 削除(ByVal filter As String) As Boolean
        削除 = True
        Try
            For i As Integer = 0 To r_tblInfo.Count - 1
                With r_tblInfo(i)
                    ' Rows are only marked here, and nothing reaches the database until SaveDB;
                    ' marking an Added row removes it outright. A failure returns False and leaves
                    ' rows already marked as they are.
                    For Each row As DataRow In .m_dt.Select(filter)
                        row.Delete()
                    Next
                End With
            Next
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>編集後、変更の検査後、データテーブルの保存・キャンセル</summary>
    ''' <param name="prmMsg"></param>
    ''' <param name="prmCaption"></param>
    ''' <returns></returns>
    ''' <remarks>データ編集用のフォームの終了時や、ほかの処理へ移る場合に使用する</remarks>
    Public Function 変更検査保存確認(Optional ByVal prmMsg As String = "", Optional ByVal prmCaption As String = "") As MsgBoxResult
        変更検査保存確認 = MsgBoxResult.Yes
        ' With no pending changes no prompt is shown and Yes is returned, so the caller can
        ' proceed directly.
        If 変更検査() Then
            If prmMsg = "" Then prmMsg = Global変数.GetMsg(Global変数.MSG.終了確認)
            If prmCaption = "" Then prmCaption = "データ編集終了の確認"
            変更検査保存確認 = MsgBox(prmMsg, MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question, prmCaption)
            ' Yes saves, No reverts through キャンセル, and Cancel is returned unchanged with the data
            ' left pending.
            If 変更検査保存確認 = MsgBoxResult.Yes Then
                ' If a validator is set and fails, the answer becomes Cancel and nothing is saved.
                ' Exceptions from SaveDB propagate out of this function.
                If m_入力検査 Is Nothing OrElse m_入力検査.入力データ検査() = True Then
                    SaveDB()
                Else
                    変更検査保存確認 = MsgBoxResult.Cancel
                End If
            ElseIf 変更検査保存確認 = MsgBoxResult.No Then
                キャンセル()
            End If
        End If
    End Function

    ''' <summary>変更データのある場合Trueを返す</summary>
    ''' <param name="prmTbls">対象データテーブルのリスト</param>
    ''' <returns></returns>
    ''' <remarks>対象データテーブルで、削除・変更・追加があった場合Trueを返す。</remarks>
    Private Function 変更検査(ByRef prmTbls As List(Of StctDaAdptInfo)) As Boolean
        Dim retVal As Boolean = False
        For Each tbl As StctDaAdptInfo In prmTbls
            ' Stops at the first table for which mdlDB.DRS変更検査Ex reports changes under the shared
            ' filter; an empty list gives False.
            If mdlDB.DRS変更検査Ex(tbl.m_dt, r_TableFilter, True) Then
                retVal = True
                Exit For
            End If
        Next
        Return retVal
    End Function

    ''' <summary>変更データのある場合Trueを返す</summary>
    ''' <returns></returns>
    ''' <remarks>r_TableFilterの条件に合うデータがあるテーブルを対象とする、
    ''' r_tblInfo の条件に合うデータが有る場合Trueを返す。</remarks>
    Private Function 変更検査() As Boolean
        Return 変更検査(r_tblInfo)
    End Function

    ''' <summary>引数で指定した行状態の変更データを抽出</summary>
    ''' <param name="prmTbl">対象のデータテーブル：直接呼ばず、r_tblInfo.m_daを使う</param>
    ''' <param name="prmDrstate">対象行状態</param>
    ''' <remarks>テスト用・開発用、使用せず</remarks>
    Public Sub GetTblChng(ByVal prmTbl As System.Data.DataTable, ByVal prmDrstate As DataRowState)
        ' GetChanges returns Nothing when no row has the state, hence the checks. The second query
        ' always reports deleted rows, whatever prmDrstate is.
        Dim changedRecordsTable As DataTable = prmTbl.GetChanges(prmDrstate)

        If changedRecordsTable IsNot Nothing Then
            Trace.WriteLine("changedRecordsTable.Rows.Count Added = " & changedRecordsTable.Rows.Count)
        End If

        changedRecordsTable = prmTbl.GetChanges(DataRowState.Deleted)
        If changedRecordsTable IsNot Nothing Then
            Trace.WriteLine("changedRecordsTable.Rows.Count Deleted = " & changedRecordsTable.Rows.Count)
        End If
    End Sub

    ''' <summary>引数で指定した行状態の行を列挙・RowVersionも表示へ移行完了後削除</summary>
    ''' <param name="prmTblName">対象テーブルの表示名</param>
    ''' <param name="prmFilter">対象行状態の配列</param>
    ''' <remarks>テスト用・開発用、使用せず</remarks>
    Public Sub ShowRowState(ByVal prmTblName As String(), _
        ByVal prmFilter() As DataViewRowState)
        For i As Integer = 0 To r_tblInfo.Count - 1
            With r_tblInfo(i)
                ' Only tables whose TableName appears in prmTblName are listed. For each requested
                ' state the view's RowStateFilter is switched, and every row's first column and
                ' RowVersion go to the trace.
                If ETC.ExistIN(Of String)(.m_dt.TableName, prmTblName) Then
                    Dim dv As New DataView(.m_dt)
                    Dim drv As DataRowView

                    If ETC.ExistIN(Of DataViewRowState)(DataViewRowState.Added, prmFilter) Then
                        dv.RowStateFilter = DataViewRowState.Added
                        For Each drv In dv
                            Trace.WriteLine(String.Format("RowState = Added, ID = {0}, RowVersion = {1}", drv(0), drv.RowVersion))
                        Next
                    End If

                    If ETC.ExistIN(Of DataViewRowState)(DataViewRowState.ModifiedCurrent, prmFilter) Then
                        dv.RowStateFilter = DataViewRowState.ModifiedCurrent
                        For Each drv In dv
                            Trace.WriteLine(String.Format("RowState = ModifiedCurrent, ID = {0}, RowVersion = {1}", drv(0), drv.RowVersion))
                        Next
                    End If

                    If ETC.ExistIN(Of DataViewRowState)(DataViewRowState.Deleted, prmFilter) Then
                        dv.RowStateFilter = DataViewRowState.Deleted
                        For Each drv In dv
                            Trace.WriteLine(String.Format("RowState = Deleted, ID = {0}, RowVersion = {1}", drv(0), drv.RowVersion))
                        Next
                    End If

                    Trace.WriteLine("")
                End If
            End With
        Next
    End Sub
End Class
