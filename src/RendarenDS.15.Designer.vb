Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class RendarenDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl不定期収支Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbl物件基本情報Row() As tbl物件基本情報Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tbl物件基本情報tbl不定期収支")),tbl物件基本情報Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tbl物件基本情報tbl不定期収支"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is名称Null() As Boolean
            Return Me.IsNull(Me.tabletbl不定期収支.名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set名称Null()
            Me(Me.tabletbl不定期収支.名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is不定期収支区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl不定期収支.不定期収支区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set不定期収支区分Null()
            Me(Me.tabletbl不定期収支.不定期収支区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is処理区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl不定期収支.処理区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set処理区分Null()
            Me(Me.tabletbl不定期収支.処理区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is消費税処理区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl不定期収支.消費税処理区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set消費税処理区分Null()
            Me(Me.tabletbl不定期収支.消費税処理区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Gettbl不定期収支_詳細Rows() As tbl不定期収支_詳細Row()
            If (Me.Table.ChildRelations("tbl不定期収支tbl不定期収支_詳細") Is Nothing) Then
                Return New tbl不定期収支_詳細Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tbl不定期収支tbl不定期収支_詳細")),tbl不定期収支_詳細Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tbl不定期収支_詳細Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl不定期収支_詳細 As tbl不定期収支_詳細DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl不定期収支_詳細 = CType(Me.Table,tbl不定期収支_詳細DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 物件番号() As Integer
            Get
                Return CType(Me(Me.tabletbl不定期収支_詳細.物件番号Column),Integer)
            End Get
            Set
                Me(Me.tabletbl不定期収支_詳細.物件番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 行番号() As Short
            Get
                Return CType(Me(Me.tabletbl不定期収支_詳細.行番号Column),Short)
            End Get
            Set
                Me(Me.tabletbl不定期収支_詳細.行番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年() As String
            Get
                Return CType(Me(Me.tabletbl不定期収支_詳細.年Column),String)
            End Get
            Set
                Me(Me.tabletbl不定期収支_詳細.年Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl不定期収支_詳細.金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl不定期収支_詳細' にある列 '金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl不定期収支_詳細.金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbl不定期収支RowParent() As tbl不定期収支Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tbl不定期収支tbl不定期収支_詳細")),tbl不定期収支Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tbl不定期収支tbl不定期収支_詳細"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is金額Null() As Boolean
            Return Me.IsNull(Me.tabletbl不定期収支_詳細.金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set金額Null()
            Me(Me.tabletbl不定期収支_詳細.金額Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tbl敷金保証金Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl敷金保証金 As tbl敷金保証金DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl敷金保証金 = CType(Me.Table,tbl敷金保証金DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 物件番号() As Integer
            Get
                Return CType(Me(Me.tabletbl敷金保証金.物件番号Column),Integer)
            End Get
            Set
                Me(Me.tabletbl敷金保証金.物件番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 行番号() As Short
            Get
                Return CType(Me(Me.tabletbl敷金保証金.行番号Column),Short)
            End Get
            Set
                Me(Me.tabletbl敷金保証金.行番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 名称() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl敷金保証金.名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl敷金保証金' にある列 '名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl敷金保証金.名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 処理区分() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl敷金保証金.処理区分Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl敷金保証金' にある列 '処理区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl敷金保証金.処理区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 連動行() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl敷金保証金.連動行Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl敷金保証金' にある列 '連動行' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl敷金保証金.連動行Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl敷金保証金.金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl敷金保証金' にある列 '金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl敷金保証金.金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 導入年() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl敷金保証金.導入年Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl敷金保証金' にある列 '導入年' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl敷金保証金.導入年Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 工事年稼働率() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletbl敷金保証金.工事年稼働率Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl敷金保証金' にある列 '工事年稼働率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl敷金保証金.工事年稼働率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is名称Null() As Boolean
            Return Me.IsNull(Me.tabletbl敷金保証金.名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set名称Null()
            Me(Me.tabletbl敷金保証金.名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is処理区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl敷金保証金.処理区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set処理区分Null()
            Me(Me.tabletbl敷金保証金.処理区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is連動行Null() As Boolean
            Return Me.IsNull(Me.tabletbl敷金保証金.連動行Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set連動行Null()
            Me(Me.tabletbl敷金保証金.連動行Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is金額Null() As Boolean
            Return Me.IsNull(Me.tabletbl敷金保証金.金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set金額Null()
            Me(Me.tabletbl敷金保証金.金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is導入年Null() As Boolean
            Return Me.IsNull(Me.tabletbl敷金保証金.導入年Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set導入年Null()
            Me(Me.tabletbl敷金保証金.導入年Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is工事年稼働率Null() As Boolean
            Return Me.IsNull(Me.tabletbl敷金保証金.工事年稼働率Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set工事年稼働率Null()
            Me(Me.tabletbl敷金保証金.工事年稼働率Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl物件基本情報Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl物件基本情報 As tbl物件基本情報DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl物件基本情報 = CType(Me.Table,tbl物件基本情報DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 物件番号() As Integer
            Get
                Return CType(Me(Me.tabletbl物件基本情報.物件番号Column),Integer)
            End Get
            Set
                Me(Me.tabletbl物件基本情報.物件番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 物件名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.物件名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '物件名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.物件名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 計画番号() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.計画番号Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '計画番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.計画番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 物件区分CD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.物件区分CDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '物件区分CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.物件区分CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 計画名称() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.計画名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '計画名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.計画名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 建築住所1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.建築住所1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '建築住所1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.建築住所1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 建築住所2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.建築住所2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '建築住所2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.建築住所2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 建築主体() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.建築主体Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '建築主体' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.建築主体Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施主区分() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.施主区分Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '施主区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.施主区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 計算年() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.計算年Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '計算年' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.計算年Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 不定期収支設定年() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.不定期収支設定年Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '不定期収支設定年' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.不定期収支設定年Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 建築構造() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.建築構造Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '建築構造' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.建築構造Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 用途地域() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.用途地域Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '用途地域' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.用途地域Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 防火区分() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.防火区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '防火区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.防火区分Column) = value
            End Set
        End Property
        
    End Class
    
End Class
