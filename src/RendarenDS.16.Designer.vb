Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class RendarenDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl物件基本情報Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 手元資金個別表示() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.手元資金個別表示Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '手元資金個別表示' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.手元資金個別表示Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 敷金個別表示() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.敷金個別表示Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '敷金個別表示' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.敷金個別表示Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 長期借入金個別表示() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.長期借入金個別表示Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '長期借入金個別表示' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.長期借入金個別表示Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 不定期営業収入名称() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.不定期営業収入名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '不定期営業収入名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.不定期営業収入名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 不定期営業支出名称() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.不定期営業支出名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '不定期営業支出名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.不定期営業支出名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 不定期営業外収入名称() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.不定期営業外収入名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '不定期営業外収入名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.不定期営業外収入名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 不定期営業外支出名称() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.不定期営業外支出名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '不定期営業外支出名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.不定期営業外支出名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property その他課税所得名称() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.その他課税所得名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 'その他課税所得名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.その他課税所得名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 手元資金名称() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.手元資金名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '手元資金名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.手元資金名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 敷金名称() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.敷金名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '敷金名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.敷金名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 長期借入金名称() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.長期借入金名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '長期借入金名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.長期借入金名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 敷金営業収入稼働率連動() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.敷金営業収入稼働率連動Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '敷金営業収入稼働率連動' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.敷金営業収入稼働率連動Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 稼働率表示() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.稼働率表示Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '稼働率表示' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.稼働率表示Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 事業収支計算保存() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.事業収支計算保存Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '事業収支計算保存' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.事業収支計算保存Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 短期預金利息() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.短期預金利息Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '短期預金利息' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.短期預金利息Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 短期借入利息() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.短期借入利息Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '短期借入利息' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.短期借入利息Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 消費税率() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.消費税率Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '消費税率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.消費税率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property みなし仕入率() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.みなし仕入率Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 'みなし仕入率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.みなし仕入率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 法人税率() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.法人税率Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '法人税率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.法人税率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 法人住民税率() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.法人住民税率Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '法人住民税率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.法人住民税率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 還付消費税等() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.還付消費税等Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '還付消費税等' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.還付消費税等Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 土地取得費項目名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.土地取得費項目名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '土地取得費項目名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.土地取得費項目名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 建築工事費等項目名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.建築工事費等項目名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '建築工事費等項目名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.建築工事費等項目名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 開業費等項目名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.開業費等項目名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '開業費等項目名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.開業費等項目名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property その他項目名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.その他項目名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 'その他項目名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.その他項目名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 稼働率ファイル名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.稼働率ファイル名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '稼働率ファイル名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.稼働率ファイル名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 作成日() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.作成日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '作成日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.作成日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 修正日() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.修正日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '修正日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.修正日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is物件名Null() As Boolean
            Return Me.IsNull(Me.tabletbl物件基本情報.物件名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set物件名Null()
            Me(Me.tabletbl物件基本情報.物件名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is計画番号Null() As Boolean
            Return Me.IsNull(Me.tabletbl物件基本情報.計画番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set計画番号Null()
            Me(Me.tabletbl物件基本情報.計画番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is物件区分CDNull() As Boolean
            Return Me.IsNull(Me.tabletbl物件基本情報.物件区分CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set物件区分CDNull()
            Me(Me.tabletbl物件基本情報.物件区分CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is計画名称Null() As Boolean
            Return Me.IsNull(Me.tabletbl物件基本情報.計画名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set計画名称Null()
            Me(Me.tabletbl物件基本情報.計画名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is建築住所1Null() As Boolean
            Return Me.IsNull(Me.tabletbl物件基本情報.建築住所1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set建築住所1Null()
            Me(Me.tabletbl物件基本情報.建築住所1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is建築住所2Null() As Boolean
            Return Me.IsNull(Me.tabletbl物件基本情報.建築住所2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set建築住所2Null()
            Me(Me.tabletbl物件基本情報.建築住所2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is建築主体Null() As Boolean
            Return Me.IsNull(Me.tabletbl物件基本情報.建築主体Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set建築主体Null()
            Me(Me.tabletbl物件基本情報.建築主体Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is施主区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl物件基本情報.施主区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set施主区分Null()
            Me(Me.tabletbl物件基本情報.施主区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is計算年Null() As Boolean
            Return Me.IsNull(Me.tabletbl物件基本情報.計算年Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set計算年Null()
            Me(Me.tabletbl物件基本情報.計算年Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is不定期収支設定年Null() As Boolean
            Return Me.IsNull(Me.tabletbl物件基本情報.不定期収支設定年Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set不定期収支設定年Null()
            Me(Me.tabletbl物件基本情報.不定期収支設定年Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is建築構造Null() As Boolean
            Return Me.IsNull(Me.tabletbl物件基本情報.建築構造Column)
        End Function
        
    End Class
    
End Class
