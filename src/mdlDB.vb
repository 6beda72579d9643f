' Wraps provider-neutral ADO.NET data access. Connections, data adapters and command builders all
' come from clsAccessInfo.GetInstance, and P_DpfConnectionString is the default connection string.
' Overloads that take no connection open their own through MakeConnection, dispose it in a Using
' block, and delegate to the overload that takes a connection the caller owns and has opened. The
' module also copies rows between DataTables, classifies row changes with the Row変更 enum, and
' dumps tables to Trace, gated by TraceLevel. Option Compare Text makes every string = and <>
' below case-insensitive, including late-bound comparisons of column values and column names.
Option Compare Text

Module mdlDB
    Private m_SB As New clsStringBuilder


#Region "レベルによるTrace抑止"
    ''' <summary>レベルによるTrace抑止（＜prmLvの場合)OFFの場合、5を設定)</summary>
    ''' <remarks></remarks>
    Public TraceLevel As Integer = 5
#End Region

#Region "コネクションの取得"
    ''' <summary>
    ''' 既存のコネクションを使用してコネクションの取得
    ''' </summary>
    ''' <param name="prmCon"></param>
    ''' <param name="prmOpenFlag">True:自動Open</param>
    ''' <remarks></remarks>
    Public Sub SetConnection(ByRef prmCon As Common.DbConnection, Optional ByVal prmOpenFlag As Boolean = True)
        ' Builds a new connection on P_DpfConnectionString and stores it in the ByRef argument;
        ' whatever prmCon referenced before is not reused, and the caller owns the new connection.
        SetConnection(prmCon, clsAccessInfo.GetInstance.P_DpfConnectionString, prmOpenFlag)
    End Sub
#End Region

#Region "コネクションの取得"
    ''' <summary>
    ''' 新規にコネクションを取得する
    ''' </summary>
    ''' <param name="prmCon"></param>
    ''' <param name="prmConnectionString"></param>
    ''' <param name="prmOpenFlag">True:自動Open</param>
    ''' <remarks></remarks>
    Public Sub SetConnection(ByRef prmCon As Common.DbConnection, ByVal prmConnectionString As String, Optional ByVal prmOpenFlag As Boolean = True)
        ' Overwrites prmCon with a fresh provider connection; a connection passed in is neither
        ' closed nor reused here.
        prmCon = clsAccessInfo.GetInstance.GetDbConnection
        prmCon.ConnectionString = prmConnectionString

        ' With prmOpenFlag False the connection comes back closed, so the caller must call Open
        ' before passing it to the command helpers below.
        If prmOpenFlag Then
            prmCon.Open()
        End If

    End Sub
#End Region

#Region "接続"
    Public Function MakeConnection() As Common.DbConnection
        ' Overloads without a connection string connect with P_DpfConnectionString.
        Return MakeConnection(clsAccessInfo.GetInstance.P_DpfConnectionString)
    End Function

    Public Function MakeConnection(ByVal prmConnectionString As String) As Common.DbConnection
        Dim backCon As Common.DbConnection = clsAccessInfo.GetInstance.GetDbConnection
        ' Errors from setting the string or from Open are only written to Trace, and the
        ' connection object is returned either way; a failure then surfaces when a command runs on
        ' it.
        Try
            backCon.ConnectionString = prmConnectionString
            backCon.Open()
        Catch ex As Exception
            Trace.WriteLine("MakeConnection" & ex.Message)
        End Try
        Return backCon
    End Function
#End Region


    ''' <summary>
    ''' Extension method on DataTable; Nothing or an already empty table is left untouched. Clear
    ''' removes rows outright instead of marking them Deleted, so a later adapter Update sends no
    ''' deletes for them.
    ''' </summary>
    <Runtime.CompilerServices.Extension()> Public Sub DTblCearEx(ByRef prmDatatable As DataTable)
        ' データテーブルのクリア
        If prmDatatable IsNot Nothing Then
            If prmDatatable.Rows.Count > 0 Then
                prmDatatable.Clear()
            End If
        End If
    End Sub

#Region "列の操作"

#Region "値取得"

    ''' <summary>最大値の取得</summary>
    ''' <param name="prmTableName">テーブル名</param>
    ''' <param name="prmFielsdName">最大値を取得する列</param>
    ''' <param name="prmCritera">条件</param>
    ''' <returns>値</returns>
    Public Function 最大値取得( _
                            ByVal prmTableName As String _
                            , ByVal prmFielsdName As String _
                            , Optional ByVal prmCritera As String = "" _
                            ) As Integer

        ' Builds the query with MakeSql and converts the scalar with DB2Int. For example, table
        ' "T", column "NO" and criteria "KBN=1" give "SELECT MAX(NO) FROM T WHERE KBN=1", which
        ' runs on a connection that 列値取得 opens and disposes.
        Return DB2Int(列値取得(MakeSql(prmTableName, String.Format("MAX({0})", prmFielsdName), prmCritera)))

    End Function
#End Region

    Private Function MakeSql( _
                            ByVal prmTableName As String _
                            , ByVal prmFielsdName As String _
                            , Optional ByVal prmCritera As String = "" _
                            ) As String

        ' prmCritera is inserted verbatim after WHERE, so it must be a bare condition without the
        ' keyword; Nothing or "" yields an unfiltered SELECT.
        If prmCritera IsNot Nothing AndAlso prmCritera.Length > 0 Then
            Return String.Format("SELECT {0} FROM {1} WHERE {2}", prmFielsdName, prmTableName, prmCritera)
        End If

        Return String.Format("SELECT {0} FROM {1}", prmFielsdName, prmTableName)
    End Function
#End Region

#Region "行の操作"

#Region "値取得"
    ''' <summary>
    ''' Scalar値を取得する
    ''' </summary>
    ''' <param name="prmSql"></param>
    ''' <returns></returns>
    ''' <remarks>1レコード1列の値を返す</remarks>
    Public Function 列値取得(ByVal prmSql As String) As Object
        ' The private connection is disposed by the Using block after ExecuteScalar returns, so
        ' the returned value does not depend on it staying open.
        Using prmCon As Common.DbConnection = MakeConnection()
            Return 列値取得(prmCon, prmSql)
        End Using
    End Function
#End Region

#Region "値取得"
    ''' <summary>
    ''' Scalar値を取得する
    ''' </summary>
    ''' <param name="prmCon"></param>
    ''' <param name="prmSql"></param>
    ''' <returns></returns>
    ''' <remarks>1レコード1列の値を返す</remarks>
    Public Function 列値取得(ByVal prmCon As Common.DbConnection, ByVal prmSql As String) As Object
        Dim backObj As Object
        Dim flg As Boolean = False

        ' コマンドの設定
        Dim dbcmd As Common.DbCommand
        ' The connection must already be open. ExecuteScalar yields the first column of the first
        ' row: Nothing when no rows come back, DBNull.Value when that cell is null. Further rows
        ' and columns are ignored.
        dbcmd = prmCon.CreateCommand
        dbcmd.CommandText = prmSql
        dbcmd.CommandType = CommandType.Text

        backObj = dbcmd.ExecuteScalar()
        Return backObj
    End Function
#End Region


#Region "行値取得Hash"
    ''' <summary>1レコードのデータをhashtableに設定する
    ''' </summary>
    ''' <param name="prmSql">Sql分</param>
    ''' <returns></returns>
    ''' <remarks>値の取得方法　string aaa = ht["comcd"]</remarks>
    Public Function 行値取得Hash(ByVal prmSql As String) As Hashtable
        ' Opens a connection for this one read and disposes it after the Hashtable is built.
        Using prmCon As Common.DbConnection = MakeConnection()
            Return 行値取得Hash(prmCon, prmSql)
        End Using
    End Function
#End Region

#Region "行値取得Hash"
    ''' <summary>1レコードのデータをhashtableに設定する
    ''' </summary>
    ''' <param name="prmCon"></param>
    ''' <param name="prmSql">Sql分</param>
    ''' <returns></returns>
    ''' <remarks>値の取得方法　string aaa = ht["comcd"]</remarks>
    Public Function 行値取得Hash(ByVal prmCon As Common.DbConnection, ByVal prmSql As String) As Hashtable
        Dim backHash As Hashtable = Nothing
        Dim flg As Boolean = False
        Dim dbcmd As Common.DbCommand

        Dim dlr As Common.DbDataReader = Nothing

        Try
            dbcmd = prmCon.CreateCommand
            dbcmd.CommandText = prmSql
            dbcmd.CommandType = CommandType.Text
            ' SingleRow lets the provider stop after the first row; only that row is read.
            dlr = dbcmd.ExecuteReader(CommandBehavior.SingleRow)

            ' No row gives Nothing rather than an empty Hashtable, so callers must check before
            ' indexing.
            If dlr.Read Then
                Dim objs(dlr.FieldCount - 1) As Object
                dlr.GetValues(objs)
                backHash = New Hashtable(dlr.FieldCount)
                For cnt As Integer = 0 To dlr.FieldCount - 1
                    ' Keys are the result set's column names, and Hashtable keys compare
                    ' case-sensitively, unaffected by Option Compare Text. Two result columns with
                    ' the same name make Add throw; the exception is traced and rethrown.
                    backHash.Add(dlr.GetName(cnt), objs(cnt))
                Next
            Else
                backHash = Nothing
            End If
        Catch ex As Exception
            Trace.WriteLine("行値取得Hash " & ex.Message)
            Throw
        Finally
            ' The reader is closed whether reading succeeded or threw; the connection stays open
            ' and remains the caller's.
            If dlr IsNot Nothing Then
                dlr.Close()
            End If
        End Try
        Return backHash
    End Function
#End Region

#Region "値取得"
    ''' <summary>
    ''' 1レコードのデータをデータリーダーで返す
    ''' </summary>
    ''' <param name="prmCon"></param>
    ''' <param name="prmSql"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetDataReader(ByVal prmCon As Common.DbConnection, ByVal prmSql As String) As Common.DbDataReader
        Dim backHash As Hashtable = Nothing
        Dim dbcmd As Common.DbCommand

        Dim dlr As Common.DbDataReader = Nothing

        Try
            dbcmd = prmCon.CreateCommand
            dbcmd.CommandText = prmSql
            dbcmd.CommandType = CommandType.Text
            ' Hands the open reader to the caller, who must Close it and keep prmCon open while
            ' reading; SingleRow allows at most one row to be read.
            dlr = dbcmd.ExecuteReader(CommandBehavior.SingleRow)
            Return dlr
        Catch ex As Exception
            Trace.WriteLine("行値取得Hash " & ex.Message)
            If dlr IsNot Nothing Then
                dlr.Close()
            End If
            Throw
        End Try
    End Function
#End Region

#End Region

#Region "レコード更新"
    '========================================================================================
    '　機能：SQL文を引数とし、レコードの更新を行う
    '　引数：prmCon －I－ 更新を行うコネクション
    '       ：prmTr  －I－ 更新に使用するトランザクション
    '       ：prmSql －I－ 更新文（SQL）
    '　戻値：影響を受けた行数
    '　備考：
    '========================================================================================
    Public Function CmdExecNonQuery(ByVal prmSql As String) As Integer
        ' Runs on a connection opened for this call and disposed afterwards, outside any
        ' transaction of the caller.
        Using prmCon As Common.DbConnection = MakeConnection()
            Return CmdExecNonQuery(prmCon, Nothing, prmSql)
        End Using
    End Function

    Public Function CmdExecNonQuery(ByRef prmCon As Common.DbConnection, ByVal prmSql As String) As Integer
        Return CmdExecNonQuery(prmCon, Nothing, prmSql)
    End Function

    Public Function CmdExecNonQuery(ByRef prmCon As Common.DbConnection, ByVal prmTr As Common.DbTransaction, ByVal prmSql As String) As Integer
        Dim backInt As Integer
        Dim dbcmd As Common.DbCommand
        dbcmd = prmCon.CreateCommand
        ' When a transaction is open on the connection, pass it as prmTr so the command is
        ' enlisted in it. Both branches set the same command type and text.
        If prmTr IsNot Nothing Then
            dbcmd.Transaction = prmTr
            dbcmd.CommandType = CommandType.Text
            dbcmd.CommandText = prmSql
        Else
            dbcmd.CommandType = CommandType.Text
            dbcmd.CommandText = prmSql
        End If

        ' Returns the provider's affected-row count; for statements other than INSERT, UPDATE and
        ' DELETE, providers typically return -1.
        backInt = dbcmd.ExecuteNonQuery()
        Return backInt
    End Function
#End Region

#Region "DataFill"
    Public Function DpfDataFillEx(ByRef prmDataTable As DataTable _
                            , ByVal prmSql As String _
                            , Optional ByVal prmCmdType As CommandType = CommandType.Text _
                            ) As Integer

        Dim backInt As Integer
        ' Uses its own connection and adapter, disposing both. It passes False, so no insert,
        ' update or delete commands are generated; the result is Fill's row count.
        Using prmCon As Common.DbConnection = MakeConnection()
            Using clsaAdo As Common.DbDataAdapter = clsAccessInfo.GetInstance.GetDbDataAdapter
                backInt = DpfDataFillDa作成(prmCon, clsaAdo, prmDataTable, prmSql, prmCmdType, False)
            End Using
        End Using
        Return backInt

    End Function

    Public Function DpfDataFill(ByRef prmCon As Common.DbConnection _
                            , ByRef prmTableAdapter As Common.DbDataAdapter _
                            , ByRef prmDataTable As DataTable _
                            , ByVal prmSql As String _
                            , Optional ByVal prmCmdType As CommandType = CommandType.Text _
                            ) As Integer

        Dim backInt As Integer

        ' Delegates with blnDa作成 False, so the caller's adapter receives only a SelectCommand and
        ' cannot Update from this result unless commands are added elsewhere.
        backInt = DpfDataFillDa作成(prmCon, prmTableAdapter, prmDataTable, prmSql, prmCmdType, False)

        Return backInt

    End Function

    Public Function DpfDataFill(ByVal prmCon As Common.DbConnection _
                            , ByRef prmDataTable As DataTable _
                            , ByVal prmSql As String _
                            , Optional ByVal prmCmdType As CommandType = CommandType.Text _
                            ) As Integer

        Dim backInt As Integer
        Using clsaAdo As Common.DbDataAdapter = clsAccessInfo.GetInstance.GetDbDataAdapter
            ' The temporary adapter is disposed before returning; prmDataTable keeps the filled
            ' rows.
            backInt = DpfDataFillDa作成(prmCon, clsaAdo, prmDataTable, prmSql, prmCmdType, False)
        End Using
        Return backInt


    End Function

#Region "DataFill作成"
    ''' <summary>
    ''' Sets the adapter's SelectCommand to the query and fills prmDataTable, returning Fill's count
    ''' of rows added or refreshed. With blnDa作成 True (the default) it also generates insert, update
    ''' and delete commands, so the caller can later call Update on the same adapter with the edited
    ''' table.
    ''' </summary>
    Public Function DpfDataFillDa作成(ByRef prmCon As Common.DbConnection _
                            , ByRef prmTableAdapter As Common.DbDataAdapter _
                            , ByRef prmDataTable As DataTable _
                            , ByVal prmSql As String _
                            , Optional ByVal prmCmdType As CommandType = CommandType.Text _
                            , Optional ByVal blnDa作成 As Boolean = True _
                            ) As Integer

        Dim backInt As Integer = 0
        Dim dbCmd As Common.DbCommand = Nothing

        Dim blnTableAdapterCreate As Boolean = False

        Try

            ' An adapter is created only when none is passed, and blnTableAdapterCreate records
            ' that for the Finally block.
            If prmTableAdapter Is Nothing Then
                prmTableAdapter = clsAccessInfo.GetInstance.GetDbDataAdapter
                blnTableAdapterCreate = True
            End If

            ' コマンドの設定
            dbCmd = prmCon.CreateCommand
            ' The command type is always Text. TableDirect is emulated by wrapping prmSql, which
            ' is then a table name: "T" becomes "SELECT * FROM T". Any other prmCmdType leaves
            ' CommandText unset.
            dbCmd.CommandType = CommandType.Text
            Select Case prmCmdType
                Case CommandType.TableDirect
                    dbCmd.CommandText = String.Format("SELECT * FROM {0}", prmSql)

                Case CommandType.Text
                    dbCmd.CommandText = prmSql
            End Select

            ' Fill opens and closes a closed connection by itself and leaves an open one open. If
            ' the table has a primary key, matching rows are refreshed rather than appended.
            prmTableAdapter.SelectCommand = dbCmd
            ' テーブルにデータをセット
            backInt = prmTableAdapter.Fill(prmDataTable)

            If blnDa作成 Then
                Dim dbCmdBldr As Common.DbCommandBuilder

                ' The command builder derives the three commands from the SelectCommand. The query
                ' must therefore read a single table that has a primary key or unique column,
                ' otherwise getting the update and delete commands throws.
                dbCmdBldr = clsAccessInfo.GetInstance.P_DbProviderFactory.CreateCommandBuilder
                dbCmdBldr.DataAdapter = prmTableAdapter
                With prmTableAdapter
                    .InsertCommand = dbCmdBldr.GetInsertCommand
                    .UpdateCommand = dbCmdBldr.GetUpdateCommand
                    .DeleteCommand = dbCmdBldr.GetDeleteCommand
                End With
            End If

        Catch ex As Exception
            Trace.WriteLine("DataFill " & ex.Message)
            backInt = -1
            Throw
        Finally
            ' Disposes the adapter and its select command only if the adapter was created in this
            ' call and no update commands were requested. Adapters supplied by the caller, and
            ' adapters kept for Update, survive.
            If blnDa作成 = False Then
                If blnTableAdapterCreate Then
                    prmTableAdapter.Dispose()
                    If dbCmd IsNot Nothing Then
                        dbCmd.Dispose()
                    End If
                End If
            End If
        End Try
        Return backInt

    End Function
#End Region

#End Region

#Region "DataFillSchema"
    Public Function DpfDataFillSchema(ByRef prmDataTable As DataTable _
                            , ByVal prmTableName As String _
                            , Optional ByVal prmCmdType As CommandType = CommandType.TableDirect _
                            , Optional ByVal prmSchmType As SchemaType = SchemaType.Source _
                            ) As Integer


        Dim backInt As Integer

        ' Same ownership as DpfDataFillEx: its own connection and adapter, disposed afterwards.
        ' The default TableDirect means prmTableName is a table name.
        Using prmCon As Common.DbConnection = MakeConnection()
            Using clsaAdo As Common.DbDataAdapter = clsAccessInfo.GetInstance.GetDbDataAdapter
                backInt = DpfDataFillSchema(prmCon, clsaAdo, prmDataTable, prmTableName, prmCmdType, prmSchmType)
            End Using
        End Using
        Return backInt

    End Function

    Public Function DpfDataFillSchema(ByVal prmCon As Common.DbConnection _
                            , ByRef prmDataAdpt As Common.DbDataAdapter _
                            , ByRef prmDataTable As DataTable _
                            , ByVal prmTableName As String _
                            , Optional ByVal prmCmdType As CommandType = CommandType.TableDirect _
                            , Optional ByVal prmSchmType As SchemaType = SchemaType.Source _
                            ) As Integer

        Dim backInt As Integer

        ' Passes False, so only the schema is built and the caller's adapter receives no generated
        ' commands.
        backInt = DpfDataFillSchemaDa作成(prmCon, prmDataAdpt, prmDataTable, prmTableName, prmCmdType, prmSchmType, False)

        Return backInt

    End Function

    ''' <summary>
    ''' FillSchema adds column, key and constraint definitions to prmDataTable without loading rows.
    ''' SchemaType.Source takes names as the data source reports them, while Mapped applies the
    ''' adapter's table mappings. The return value is 0; exceptions are traced and rethrown.
    ''' </summary>
    Public Function DpfDataFillSchemaDa作成(ByVal prmCon As Common.DbConnection _
                            , ByRef prmDataAdpt As Common.DbDataAdapter _
                            , ByRef prmDataTable As DataTable _
                            , ByVal prmSql As String _
                            , Optional ByVal prmCmdType As CommandType = CommandType.TableDirect _
                            , Optional ByVal prmSchmType As SchemaType = SchemaType.Source _
                            , Optional ByVal blnMake As Boolean = True _
                            ) As Integer

        Dim backInt As Integer = 0
        Dim dbCmd As Common.DbCommand
        Dim blnDataAdptCreate As Boolean = False

        Try
            ' コマンドの設定
            dbCmd = prmCon.CreateCommand
            ' TableDirect is wrapped into "SELECT * FROM name" exactly as in DpfDataFillDa作成, and
            ' any other command type leaves the text unset.
            dbCmd.CommandType = CommandType.Text
            Select Case prmCmdType
                Case CommandType.TableDirect
                    dbCmd.CommandText = String.Format("SELECT * FROM {0}", prmSql)
                Case CommandType.Text
                    dbCmd.CommandText = prmSql
            End Select
            If prmDataAdpt Is Nothing Then
                prmDataAdpt = clsAccessInfo.GetInstance.GetDbDataAdapter
                blnDataAdptCreate = True
            End If
            prmDataAdpt.SelectCommand = dbCmd
            'テーブルのスキーマを作成 スキーマ情報にはPKおよびユニーク制約の情報が含まれる
            prmDataAdpt.FillSchema(prmDataTable, prmSchmType)

            If blnMake Then
                Dim dbCmdBldr As Common.DbCommandBuilder

                dbCmdBldr = clsAccessInfo.GetInstance.P_DbProviderFactory.CreateCommandBuilder
                dbCmdBldr.DataAdapter = prmDataAdpt
                With prmDataAdpt
                    .InsertCommand = dbCmdBldr.GetInsertCommand
                    .UpdateCommand = dbCmdBldr.GetUpdateCommand
                    .DeleteCommand = dbCmdBldr.GetDeleteCommand
                End With
            End If

        Catch ex As Exception
            Trace.WriteLine("DataFillSchema " & ex.Message)
            backInt = -1
            Throw
        Finally
            ' Disposes the adapter only when it was created here and no commands were generated;
            ' the command itself is not disposed.
            If blnMake = False Then
                If blnDataAdptCreate = True Then
                    prmDataAdpt.Dispose()
                End If
            End If
        End Try
        Return backInt

    End Function
#End Region

#Region "複写"
    ''' <summary>
    ''' Replaces prmToTable with a copy of prmFromTable's structure, rows and row states, then
    ''' writes every hash entry into each copied row. For example, {"KBN": "1"} sets KBN to "1" in
    ''' each row. Keys must name columns of the table, and writing turns Unchanged rows into
    ''' Modified ones.
    ''' </summary>
    Public Sub TableCopyToEx(ByVal prmFromTable As DataTable, ByRef prmToTable As DataTable, ByVal prmHash As Hashtable)

        prmToTable = prmFromTable.Copy

        If prmHash Is Nothing = False Then
            Dim drTo As DataRow
            Dim de As DictionaryEntry
            For Each drTo In prmToTable.Rows
                For Each de In prmHash
                    drTo(de.Key) = de.Value
                Next
            Next

        End If

    End Sub

    ''' <summary>
    ''' Appends one new row to prmToTable, filled by walking the source row's columns; target
    ''' columns absent from the source keep their defaults.
    ''' </summary>
    Public Sub DataRowCopyToEx(ByVal prmFromRow As DataRow, ByRef prmToTable As DataTable, ByVal prmHash As Hashtable)
        ' 1行の複写
        Dim backDr As DataRow '複写先行データ
        Dim FromTable As DataTable '複写元テーブル
        Dim strColumnName As String
        Dim val As Object

        FromTable = prmFromRow.Table

        Try
            backDr = prmToTable.NewRow
            For cnt As Integer = 0 To FromTable.Columns.Count - 1
                strColumnName = FromTable.Columns(cnt).ColumnName
                ' prmHash maps a source column name to an override, and the target must then have
                ' that column name. If the override is a String naming a target column, the source
                ' row's column of that name is copied, so the source must have it too; any other
                ' value is stored literally. With {"CD": "OLDCD"}, CD receives the source's OLDCD;
                ' with {"CD": "X"} and no column X, CD receives "X".
                If prmHash Is Nothing = False Then
                    val = prmHash.Item(strColumnName)
                    If val Is Nothing = False Then
                        If TypeOf val Is String AndAlso prmToTable.Columns.Contains(val) Then
                            backDr(strColumnName) = prmFromRow.Item(val)
                        Else
                            backDr(strColumnName) = val
                        End If
                    Else '新テーブルにキーがある場合は設定
                        ' Without an override, a column is copied only when the target has a
                        ' column with the same name.
                        If prmToTable.Columns.Contains(strColumnName) Then
                            backDr(strColumnName) = prmFromRow(strColumnName)
                        End If
                    End If
                Else '新テーブルにキーがある場合は設定
                    If prmToTable.Columns.Contains(strColumnName) Then
                        backDr(strColumnName) = prmFromRow(strColumnName)
                    End If
                End If

            Next
            ' The row is added with state Added only after every column is set; any failure is
            ' traced and rethrown, and nothing is added.
            prmToTable.Rows.Add(backDr)
        Catch ex As Exception
            Trace.WriteLine("DataRow複写 " & ex.Message)
            Throw
        End Try

    End Sub
#End Region

#Region "Enum値宣言"
    ''' <summary>
    ''' Row classification returned by the change checks; エラー is 999, well apart from the 0–3 values
    ''' of the other members.
    ''' </summary>
    Enum Row変更
        新規
        変更有
        変更無
        削除
        エラー = 999
    End Enum
#End Region

#Region "更新有無検査"
    ''' <summary>
    ''' 変更の有無
    ''' </summary>
    ''' <param name="prmTable"></param>
    ''' <param name="filter"></param>
    ''' <param name="bln更新"></param>
    ''' <returns>True:更新データあり、False:更新データなし</returns>
    ''' <remarks></remarks>
    Public Function DRS変更検査Ex(ByVal prmTable As DataTable, ByVal filter As String, Optional ByVal bln更新 As Boolean = False) As Boolean

        Dim backBln As Boolean = False
        Dim DRS As DataRow() = prmTable.Select(filter)
        ' Select with only a filter returns current rows, which includes added rows and excludes
        ' deleted ones; OriginalRows includes deleted rows and excludes added ones. With 2 loaded
        ' rows of which 1 is deleted, the counts are 1 and 2, so the result is True; adding a row
        ' to 2 loaded rows gives 3 and 2, also True.
        Dim DRSOrg As DataRow() = prmTable.Select(filter, Nothing, DataViewRowState.OriginalRows)
        '------------------------------------------------	  
        '　Ｄａｔａバッファー内容を調査　
        '------------------------------------------------
        Dim objDr As DataRow
        Dim tRowChange As Row変更

        ' 削除データのみの場合もある
        If DRS.Length <> DRSOrg.Length Then
            backBln = True
        End If

        ' 削除データのみ
        If DRS.Length = 0 Then
            ' With no current rows left, any original row means every matching row was deleted.
            Dim DRSD As DataRow() = prmTable.Select(filter, Nothing, DataViewRowState.OriginalRows)
            If DRSD IsNot Nothing AndAlso DRSD.Length > 0 Then
                backBln = True
            End If
        Else
            ' Each current row is checked on all columns; an added row has no Original version and
            ' so counts as changed.
            For Each objDr In DRS
                tRowChange = DataRow変更検査Ex(objDr, Nothing)
                If tRowChange <> Row変更.変更無 Then
                    backBln = True
                End If
            Next
        End If

        Return backBln
    End Function
#End Region

#Region "変更検査"

    ''' <summary>
    ''' Classifies one row by comparing its Current and Original versions; strCols names columns to
    ''' ignore in the comparison.
    ''' </summary>
    Public Function DataRow変更検査Ex(ByVal dr As DataRow, ByVal strCols() As String) As Row変更
        Dim tbl As DataTable
        Dim tRtv As Row変更
        Dim blnFlg As Boolean
        Dim i As Integer
        Dim col As String

        ' A missing row, or a row with neither a Current nor an Original version, yields エラー.
        If dr Is Nothing Then Return Row変更.エラー

        If dr.HasVersion(DataRowVersion.Original) = False _
        AndAlso dr.HasVersion(DataRowVersion.Current) = False Then
            Return Row変更.エラー
        End If
        '------------------------------------------------	  
        '　変更の有無　
        '------------------------------------------------	  
        If dr.HasVersion(DataRowVersion.Original) _
        AndAlso dr.HasVersion(DataRowVersion.Current) = False Then
            ' A row with only one version returns 変更有 at once, before any column comparison:
            ' deleted rows have Original only, added rows Current only.
            Return Row変更.変更有
        End If
        If dr.HasVersion(DataRowVersion.Original) = False _
        AndAlso dr.HasVersion(DataRowVersion.Current) Then
            Return Row変更.変更有
        End If

        tbl = dr.Table
        '------------------------------------------------	  
        '　重要な列の変更があったか？　
        '------------------------------------------------
        If dr.HasVersion(DataRowVersion.Current) _
            AndAlso dr.HasVersion(DataRowVersion.Original) Then

            ' Starts at 変更無 and switches to 変更有 at the first compared column that differs, then
            ' stops.
            tRtv = Row変更.変更無

            For i = 0 To dr.ItemArray.Length - 1
                blnFlg = True

                If strCols Is Nothing = False Then
                    For Each col In strCols
                        ' Names in strCols match column names case-insensitively under Option
                        ' Compare Text.
                        If tbl.Columns(i).ColumnName = col Then
                            blnFlg = False
                            Exit For
                        End If
                    Next
                End If

                If blnFlg Then
                    ' Two DBNulls count as equal, and a null on only one side counts as a change.
                    ' Otherwise the values are compared late-bound with <>, which under Option
                    ' Compare Text treats "abc" and "ABC" as equal and compares numbers by value.
                    If dr.Item(i, DataRowVersion.Current) Is DBNull.Value AndAlso dr.Item(i, DataRowVersion.Original) Is DBNull.Value Then
                    ElseIf dr.Item(i, DataRowVersion.Current) Is DBNull.Value Then
                        tRtv = Row変更.変更有
                        Exit For
                    ElseIf dr.Item(i, DataRowVersion.Original) Is DBNull.Value Then
                        tRtv = Row変更.変更有
                        Exit For
                    ElseIf dr.Item(i, DataRowVersion.Current) <> dr.Item(i, DataRowVersion.Original) Then
                        tRtv = Row変更.変更有
                        Exit For
                    End If
                End If
            Next

        ElseIf dr.HasVersion(DataRowVersion.Current) _
            AndAlso dr.HasVersion(DataRowVersion.Original) = False Then
            tRtv = Row変更.新規
        ElseIf dr.HasVersion(DataRowVersion.Current) = False _
            AndAlso dr.HasVersion(DataRowVersion.Original) Then
            tRtv = Row変更.削除
        End If

        Return tRtv
    End Function

    ''' <summary>
    ''' Compares FromDr's Current values with ToDr's Original values, column by column. Both rows
    ''' must belong to the same DataTable instance, otherwise the result is エラー. ToDr needs an
    ''' Original version, so an added ToDr throws at the first compared column.
    ''' strCols lists the columns to skip.
    ''' </summary>
    Public Function DataRow変更検査(ByVal ToDr As DataRow, ByVal FromDr As DataRow, ByVal strCols() As String) As Row変更
        Dim DR As DataRow
        Dim tbl As DataTable
        Dim tRtv As Row変更
        Dim blnFlg As Boolean
        Dim i As Integer
        Dim col As String

        If FromDr Is Nothing OrElse ToDr Is Nothing Then Return Row変更.エラー

        tbl = FromDr.Table

        If tbl Is ToDr.Table = False Then
            Return Row変更.エラー
        End If

        '------------------------------------------------	  
        '　重要な列の変更があったか？　
        '------------------------------------------------
        tRtv = Row変更.変更無

        ' Walks FromDr's columns; because both rows share one table, index i addresses the same
        ' column in ToDr. DBNull handling matches DataRow変更検査Ex, and the late-bound <> is
        ' case-insensitive for strings.
        For i = 0 To FromDr.ItemArray.Length - 1
            blnFlg = True

            If strCols Is Nothing = False Then
                For Each col In strCols
                    If tbl.Columns(i).ColumnName = col Then
                        blnFlg = False
                        Exit For
                    End If
                Next
            End If

            If blnFlg Then
                If FromDr.IsNull(i) = True And ToDr.IsNull(tbl.Columns(i), DataRowVersion.Original) = True Then

                ElseIf FromDr.IsNull(i) = True Then
                    tRtv = Row変更.変更有
                    Exit For
                ElseIf ToDr.IsNull(tbl.Columns(i), DataRowVersion.Original) = True Then
                    tRtv = Row変更.変更有
                    Exit For
                ElseIf FromDr.Item(i, DataRowVersion.Current) <> ToDr.Item(i, DataRowVersion.Original) Then
                    tRtv = Row変更.変更有
                    Exit For
                End If
            End If
        Next

        Return tRtv
    End Function
#End Region

    ''' <summary>
    ''' Returns True only when every pair in ht matches, where each key names a ToDr column and its
    ''' value the FromDr column it is compared with. An empty ht gives True and a Nothing row gives
    ''' False; values are compared late-bound under Option Compare Text.
    ''' </summary>
    Public Function DataRows比較(ByVal ToDr As DataRow, ByVal FromDr As DataRow, ByVal ht As Hashtable) As Boolean
        Dim DE As DictionaryEntry
        Dim blnRtn As Boolean
        Dim blnRtn2 As Boolean
        If FromDr Is Nothing OrElse ToDr Is Nothing Then Return False

        Try
            blnRtn2 = True
            For Each DE In ht
                If ToDr.Item(DE.Key) <> FromDr.Item(DE.Value) Then
                    blnRtn2 = False
                    Exit For
                End If
            Next
            blnRtn = blnRtn2

        Catch ex As Exception
            ' Any exception, such as one raised by an unknown column name, is traced through
            ' ETC.ErrMsg and rethrown.
            Trace.WriteLine(ETC.ErrMsg("mdlDB", "DataRows比較", ex.Message))
            Throw
        End Try
        Return blnRtn

    End Function


    ''' <summary>
    ''' Writes each BoxItem's ValueMember and DisplayMember to Trace, calling Reset on the
    ''' module-level m_SB before each item and passing the builder itself to Trace.Write.
    ''' </summary>
    Public Sub DispBI(ByVal bi() As BoxItem)
        For cnt As Integer = 0 To bi.GetUpperBound(0)
            m_SB.Reset(100)

            m_SB.ConcFormat("Key = {0} : Vlue ={1}", bi(cnt).ValueMember, bi(cnt).DisplayMember)
            Trace.Write(m_SB)
        Next

    End Sub

#Region "テスト用暫定"
    ''' <summary>
    ''' Each UDTBL overload calls DTBL at level 3, so with the default TraceLevel of 5 nothing is
    ''' written unless TraceLevel is lowered to 3 or less.
    ''' </summary>
    Public Sub UDTBL(ByVal drv As DataRowView, Optional ByVal bln As Integer = 3)
        DTBL(drv, 3)
    End Sub

    Public Sub UDTBL(ByVal drv As DataRow, Optional ByVal bln As Integer = 3)
        DTBL(drv, 3)
    End Sub

    Public Sub UDTBL(ByVal drv As DataView, Optional ByVal bln As Integer = 3)
        DTBL(drv, 3)
    End Sub

    Public Sub UDTBL(ByVal drv As DataTable, Optional ByVal bln As Integer = 3)
        DTBL(drv, 3)
    End Sub
#End Region

    Public Sub DTBL(ByVal drv As DataRowView, Optional ByVal bln As Integer = 6)
        ' Goes through the DataRow overload, so the row prints with its header line.
        DTBL(drv.Row, bln)
    End Sub

    Public Sub DTBL(ByVal dr As DataRow, Optional ByVal bln As Integer = 6)
        ' Prints a single row with a header line, subject to the same level check in DTBLCOL.
        DTBLCOL(dr, bln, "テーブル列値表示 ")
    End Sub

    Public Sub DTBL(ByVal dv As DataView, Optional ByVal bln As Integer = 6)
        ' Prints the view's rows in view order with the view's filter applied, each with its own
        ' header line.
        For Each drv As DataRowView In dv
            DTBL(drv.Row, bln)
        Next
    End Sub

    Public Sub DTBL(ByRef dtable As DataTable, Optional ByVal bln As Integer = 6)

        ' Output is suppressed when the level is below TraceLevel: the default 6 prints against 5,
        ' while 3 does not.
        If bln < TraceLevel Then
            Exit Sub
        End If

        Dim objDr As DataRow

        If dtable Is Nothing _
        OrElse dtable.Rows.Count = 0 Then
            Trace.WriteLine("表示データなし")
            Exit Sub
        End If

        Trace.WriteLine("テーブル表示 :" & dtable.TableName)
        ' Select("") returns current rows in table order, so deleted rows are skipped; rows print
        ' without a per-row header.
        Dim drs As DataRow() = dtable.Select("")
        For Each objDr In drs
            DTBLCOL(objDr, bln)
        Next
        Trace.WriteLine("")
    End Sub

    ''' <summary>
    ''' Conditional("テスト") makes the compiler drop calls to this overload unless the テスト constant is
    ''' defined where the call is compiled.
    ''' </summary>
    <Conditional("テスト")> _
    Public Sub DTBL(ByVal drs() As DataRow, Optional ByVal bln As Integer = 6)
        Dim cnt As Integer
        Dim DT As DataTable
        Dim dr As DataRow
        Dim dc As DataColumn


        If bln < TraceLevel Then
            Exit Sub
        End If

        ' An empty array prints only a notice; otherwise columns come from the first row's table
        ' and are read by position.
        If drs.Length = 0 Then
            Trace.WriteLine("表示データなし")
            Exit Sub
        End If
        DT = drs(0).Table

        Trace.WriteLine("DataRows表示 ")
        For Each dr In drs
            cnt = 0
            For Each dc In DT.Columns
                Trace.WriteLine(" " & dc.ColumnName & ": " & dr(cnt))
                cnt += 1
            Next
            Trace.WriteLine("")
        Next
        Trace.WriteLine("")

    End Sub

    ''' <summary>
    ''' Prints column names only; calls are likewise compiled away unless テスト is defined.
    ''' </summary>
    <Conditional("テスト")> _
    Public Sub 列名表示(ByVal dtable As DataTable)
        Dim cnt As Integer = 0
        For Each dc As DataColumn In dtable.Columns
            Trace.WriteLine(" " & dc.ColumnName)
            cnt += 1
        Next

    End Sub

    ''' <summary>
    ''' Passes the default level 0, which prints only when TraceLevel is 0 or less.
    ''' </summary>
    Public Sub DTBLCOL(ByVal drv As DataRowView, Optional ByVal bln As Integer = 0)
        DTBLCOL(drv.Row, bln, "テーブル列値表示 ")
    End Sub

    ''' <summary>
    ''' The default level 0 prints only when TraceLevel is 0 or less, so callers normally pass a
    ''' level.
    ''' </summary>
    Public Sub DTBLCOL(ByVal dr As DataRow, Optional ByVal bln As Integer = 0, Optional ByVal str As String = "")
        Dim dtable As DataTable
        Dim dc As DataColumn

        If bln < TraceLevel Then
            Exit Sub
        End If

        If dr Is Nothing Then
            Exit Sub
        End If

        If str <> "" Then
            Trace.WriteLine(str)
        End If

        dtable = dr.Table

        For col As Integer = 0 To dr.ItemArray.Length - 1
            dc = dtable.Columns(col)
            ' Prints each column's index, name and value; DBNull values appear empty because
            ' DBNull's ToString is an empty string.
            Trace.WriteLine(" " & col & " " & dc.ColumnName & "    = " & dr(col).ToString)
        Next

        Trace.WriteLine("")

    End Sub

End Module
