Option Compare Text
Option Strict Off
Option Explicit On

Namespace RendarenDSTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class tbl物件基本情報TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.Common.DbDataAdapter
        
        Private _connection As Global.System.Data.Common.DbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.Common.DbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend ReadOnly Property Connection() As Global.System.Data.Common.DbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        ''' <summary>
        ''' Builds the two commands that Insert and Update fill by position: Insert takes the 78
        ''' columns in DataSet order; Update takes the 78 new values, Original_物件番号, and an
        ''' IsNull flag/original value pair for each of the other 77 columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = clsAccessInfo.GetInstance.GetDbDataAdapter
            Dim columns As Global.System.Data.DataColumnCollection = New RendarenDS.tbl物件基本情報DataTable().Columns
            Dim names(columns.Count - 1) As String
            Dim checks(columns.Count - 1) As String
            For i As Integer = 0 To (columns.Count - 1)
                names(i) = "`" & columns(i).ColumnName & "`"
                checks(i) = If(i = 0, "(" & names(i) & " = ?)", "((? = 1 AND " & names(i) & " IS NULL) OR (" & names(i) & " = ?))")
            Next
            Me._adapter.InsertCommand = Me.CreateCommand("INSERT INTO `tbl物件基本情報` (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", Global.System.Linq.Enumerable.Repeat("?", names.Length)) & ")", names.Length)
            Me._adapter.UpdateCommand = Me.CreateCommand("UPDATE `tbl物件基本情報` SET " & String.Join(" = ?, ", names) & " = ? WHERE (" & String.Join(" AND ", checks) & ")", (3 * names.Length) - 1)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function CreateCommand(ByVal commandText As String, ByVal parameterCount As Integer) As Global.System.Data.Common.DbCommand
            Dim command As Global.System.Data.Common.DbCommand = Me.Connection.CreateCommand
            command.CommandText = commandText
            command.CommandType = Global.System.Data.CommandType.Text
            For i As Integer = 1 To parameterCount
                command.Parameters.Add(command.CreateParameter)
            Next
            Return command
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = clsAccessInfo.GetInstance.GetDbConnection
            Me._connection.ConnectionString = clsAccessInfo.GetInstance.P_DpfConnectionString
        End Sub
        
    End Class
    
End Namespace
