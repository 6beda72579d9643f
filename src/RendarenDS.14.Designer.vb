Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class RendarenDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl長期借入金Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 導入年() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl長期借入金.導入年Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl長期借入金' にある列 '導入年' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl長期借入金.導入年Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 元金据置期間() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl長期借入金.元金据置期間Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl長期借入金' にある列 '元金据置期間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl長期借入金.元金据置期間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 利子据置期間() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl長期借入金.利子据置期間Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl長期借入金' にある列 '利子据置期間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl長期借入金.利子据置期間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 返済期間() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl長期借入金.返済期間Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl長期借入金' にある列 '返済期間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl長期借入金.返済期間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 返済方法() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl長期借入金.返済方法Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl長期借入金' にある列 '返済方法' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl長期借入金.返済方法Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変更年1() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl長期借入金.変更年1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl長期借入金' にある列 '変更年1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl長期借入金.変更年1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変更金利1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl長期借入金.変更金利1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl長期借入金' にある列 '変更金利1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl長期借入金.変更金利1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変更年2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl長期借入金.変更年2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl長期借入金' にある列 '変更年2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl長期借入金.変更年2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変更金利2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl長期借入金.変更金利2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl長期借入金' にある列 '変更金利2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl長期借入金.変更金利2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変更年3() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl長期借入金.変更年3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl長期借入金' にある列 '変更年3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl長期借入金.変更年3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変更金利3() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl長期借入金.変更金利3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl長期借入金' にある列 '変更金利3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl長期借入金.変更金利3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変更年4() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl長期借入金.変更年4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl長期借入金' にある列 '変更年4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl長期借入金.変更年4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変更金利4() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl長期借入金.変更金利4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl長期借入金' にある列 '変更金利4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl長期借入金.変更金利4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変更年5() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl長期借入金.変更年5Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl長期借入金' にある列 '変更年5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl長期借入金.変更年5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変更金利5() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl長期借入金.変更金利5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl長期借入金' にある列 '変更金利5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl長期借入金.変更金利5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbl物件基本情報Row() As tbl物件基本情報Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("{2778EF11-A7CF-49C8-82DD-E8309A3775BE}")),tbl物件基本情報Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("{2778EF11-A7CF-49C8-82DD-E8309A3775BE}"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is名称Null() As Boolean
            Return Me.IsNull(Me.tabletbl長期借入金.名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set名称Null()
            Me(Me.tabletbl長期借入金.名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is処理区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl長期借入金.処理区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set処理区分Null()
            Me(Me.tabletbl長期借入金.処理区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is金額Null() As Boolean
            Return Me.IsNull(Me.tabletbl長期借入金.金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set金額Null()
            Me(Me.tabletbl長期借入金.金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is利子Null() As Boolean
            Return Me.IsNull(Me.tabletbl長期借入金.利子Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set利子Null()
            Me(Me.tabletbl長期借入金.利子Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is導入年Null() As Boolean
            Return Me.IsNull(Me.tabletbl長期借入金.導入年Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set導入年Null()
            Me(Me.tabletbl長期借入金.導入年Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is元金据置期間Null() As Boolean
            Return Me.IsNull(Me.tabletbl長期借入金.元金据置期間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set元金据置期間Null()
            Me(Me.tabletbl長期借入金.元金据置期間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is利子据置期間Null() As Boolean
            Return Me.IsNull(Me.tabletbl長期借入金.利子据置期間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set利子据置期間Null()
            Me(Me.tabletbl長期借入金.利子据置期間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is返済期間Null() As Boolean
            Return Me.IsNull(Me.tabletbl長期借入金.返済期間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set返済期間Null()
            Me(Me.tabletbl長期借入金.返済期間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is返済方法Null() As Boolean
            Return Me.IsNull(Me.tabletbl長期借入金.返済方法Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set返済方法Null()
            Me(Me.tabletbl長期借入金.返済方法Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is変更年1Null() As Boolean
            Return Me.IsNull(Me.tabletbl長期借入金.変更年1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set変更年1Null()
            Me(Me.tabletbl長期借入金.変更年1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is変更金利1Null() As Boolean
            Return Me.IsNull(Me.tabletbl長期借入金.変更金利1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set変更金利1Null()
            Me(Me.tabletbl長期借入金.変更金利1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is変更年2Null() As Boolean
            Return Me.IsNull(Me.tabletbl長期借入金.変更年2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set変更年2Null()
            Me(Me.tabletbl長期借入金.変更年2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is変更金利2Null() As Boolean
            Return Me.IsNull(Me.tabletbl長期借入金.変更金利2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set変更金利2Null()
            Me(Me.tabletbl長期借入金.変更金利2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is変更年3Null() As Boolean
            Return Me.IsNull(Me.tabletbl長期借入金.変更年3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set変更年3Null()
            Me(Me.tabletbl長期借入金.変更年3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is変更金利3Null() As Boolean
            Return Me.IsNull(Me.tabletbl長期借入金.変更金利3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set変更金利3Null()
            Me(Me.tabletbl長期借入金.変更金利3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is変更年4Null() As Boolean
            Return Me.IsNull(Me.tabletbl長期借入金.変更年4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set変更年4Null()
            Me(Me.tabletbl長期借入金.変更年4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is変更金利4Null() As Boolean
            Return Me.IsNull(Me.tabletbl長期借入金.変更金利4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set変更金利4Null()
            Me(Me.tabletbl長期借入金.変更金利4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is変更年5Null() As Boolean
            Return Me.IsNull(Me.tabletbl長期借入金.変更年5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set変更年5Null()
            Me(Me.tabletbl長期借入金.変更年5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is変更金利5Null() As Boolean
            Return Me.IsNull(Me.tabletbl長期借入金.変更金利5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set変更金利5Null()
            Me(Me.tabletbl長期借入金.変更金利5Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl不定期収支Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl不定期収支 As tbl不定期収支DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl不定期収支 = CType(Me.Table,tbl不定期収支DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 物件番号() As Integer
            Get
                Return CType(Me(Me.tabletbl不定期収支.物件番号Column),Integer)
            End Get
            Set
                Me(Me.tabletbl不定期収支.物件番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 行番号() As Short
            Get
                Return CType(Me(Me.tabletbl不定期収支.行番号Column),Short)
            End Get
            Set
                Me(Me.tabletbl不定期収支.行番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 名称() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl不定期収支.名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl不定期収支' にある列 '名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl不定期収支.名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 不定期収支区分() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl不定期収支.不定期収支区分Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl不定期収支' にある列 '不定期収支区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl不定期収支.不定期収支区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 処理区分() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl不定期収支.処理区分Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl不定期収支' にある列 '処理区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl不定期収支.処理区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 消費税処理区分() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl不定期収支.消費税処理区分Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl不定期収支' にある列 '消費税処理区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl不定期収支.消費税処理区分Column) = value
            End Set
        End Property
        
    End Class
    
End Class
