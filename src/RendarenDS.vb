' Gives typed read and write access to each cell of a tbl物件基本情報 row inside the RendarenDS data
' set, with one property per column. Every getter reads the cell through the row's indexer, keyed
' by the column object held on the owning table. It converts the cell with CType to the property's
' type and rethrows any InvalidCastException, most often caused by a DBNull cell, as a
' StrongTypingException. Every setter writes back through the same indexer, so change tracking,
' column events and type conversion stay with DataRow and DataTable. The properties share no state
' beyond the row itself and can be called in any order.
Partial Public Class RendarenDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl物件基本情報Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The same two attributes sit on every property here. DebuggerNonUserCode makes the
        ''' debugger step over these accessors. GeneratedCode marks them as produced by the typed
        ''' data set generator, so regenerating the data set from its designer replaces these
        ''' bodies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 地区1() As String
            Get
                ' The indexer returns the Default row version. Between BeginEdit and EndEdit that
                ' is the Proposed value, and otherwise the Current value, so a read during an edit
                ' sees uncommitted text.
                Try 
                    ' Passing the DataColumn object instead of its name avoids a name lookup on
                    ' each read. CType to String on a DBNull cell raises InvalidCastException,
                    ' which is what the catch below depends on.
                    Return CType(Me(Me.tabletbl物件基本情報.地区1Column),String)
                Catch e As Global.System.InvalidCastException
                    ' The Japanese message says the column value is DBNull, and the original
                    ' exception is kept as the inner exception. No path here returns Nothing, so a
                    ' caller that may meet an empty 地区1 must test the row's IsNull for this column
                    ' before reading.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '地区1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The setter does no check or conversion of its own. Assigning through the DataRow
                ' indexer raises the table's ColumnChanging and ColumnChanged events. For an
                ' attached, unchanged row outside an edit, it also moves RowState to Modified.
                Me(Me.tabletbl物件基本情報.地区1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 地区2() As String
            Get
                ' Reading a deleted row makes the indexer throw DeletedRowInaccessibleException.
                ' That is not an InvalidCastException, so it passes through this Try unchanged.
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.地区2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '地区2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.地区2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 地区3() As String
            Get
                Try 
                    ' The catch takes every InvalidCastException from the conversion, not only one
                    ' caused by DBNull. A cell holding a value CType cannot turn into a String
                    ' also ends up with the DBNull wording, and the inner exception tells the
                    ' cases apart.
                    Return CType(Me(Me.tabletbl物件基本情報.地区3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '地区3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.地区3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 地区4() As String
            Get
                Try 
                    ' Each column name appears twice in these accessors: once as the column member
                    ' and once inside the message text. Only by hand are the two kept in step.
                    Return CType(Me(Me.tabletbl物件基本情報.地区4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '地区4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.地区4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 地区5() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.地区5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '地区5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.地区5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 敷地面積() As Double
            Get
                Try 
                    ' A value-type property cannot return an empty value, so a DBNull cell can
                    ' only surface as the StrongTypingException. A boxed Double unboxes directly,
                    ' and a cell holding a boxed Integer such as 120 is widened to 120.0.
                    Return CType(Me(Me.tabletbl物件基本情報.敷地面積Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '敷地面積' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The Double is boxed and handed to DataRow, which converts it to the column's
                ' DataType. A value that conversion rejects raises an ArgumentException from the
                ' row, not the getter's StrongTypingException.
                Me(Me.tabletbl物件基本情報.敷地面積Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 建蔽率() As Double
            Get
                Try 
                    ' If a cell holds a String, CType parses it with the current culture. A stored
                    ' "60" reads as 60.0, while a stored "abc" fails and is reported with the
                    ' DBNull message.
                    Return CType(Me(Me.tabletbl物件基本情報.建蔽率Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '建蔽率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.建蔽率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 容積率() As Double
            Get
                Try 
                    ' Neither read nor write applies a range check. Whatever Double the cell
                    ' holds, including a negative value, NaN or infinity, comes back unchanged.
                    Return CType(Me(Me.tabletbl物件基本情報.容積率Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '容積率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.容積率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 建築面積() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.建築面積Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '建築面積' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.建築面積Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 延床面積() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.延床面積Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '延床面積' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.延床面積Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 建築工事費単価() As Integer
            Get
                Try 
                    ' CType to Integer rounds a fractional source to the nearest even whole
                    ' number, so a cell holding 2.5 reads as 2 and 3.5 reads as 4. A boxed Int32
                    ' unboxes with no rounding.
                    Return CType(Me(Me.tabletbl物件基本情報.建築工事費単価Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '建築工事費単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.建築工事費単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 地上階数() As Short
            Get
                Try 
                    ' CType to Short throws OverflowException when the source lies outside -32768
                    ' to 32767, for example a cell holding 40000. That exception is not caught
                    ' below and reaches the caller unwrapped.
                    Return CType(Me(Me.tabletbl物件基本情報.地上階数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '地上階数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.地上階数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 地下階数() As Short
            Get
                Try 
                    ' Nothing in this row links 地下階数 to 地上階数. Each is read and written on its own,
                    ' with no check between them.
                    Return CType(Me(Me.tabletbl物件基本情報.地下階数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '地下階数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.地下階数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 駐車台数() As Integer
            Get
                Try 
                    ' Zero is an ordinary stored value and is distinct from an empty cell: 0 reads
                    ' back as 0, while DBNull throws.
                    Return CType(Me(Me.tabletbl物件基本情報.駐車台数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '駐車台数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.駐車台数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 専有面積() As Double
            Get
                Try 
                    ' Follows the same Double path as 敷地面積, with no unit conversion or rounding on
                    ' either read or write.
                    Return CType(Me(Me.tabletbl物件基本情報.専有面積Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '専有面積' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.専有面積Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 帳票表題() As String
            Get
                Try 
                    ' The title comes back exactly as stored, with no trimming, padding or length
                    ' limit applied here.
                    Return CType(Me(Me.tabletbl物件基本情報.帳票表題Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '帳票表題' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.帳票表題Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 帳票フォント() As String
            Get
                Try 
                    ' The font name is returned as plain text; nothing here checks it against the
                    ' fonts available to the process.
                    Return CType(Me(Me.tabletbl物件基本情報.帳票フォントColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '帳票フォント' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.帳票フォントColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 帳票フォントサイズ() As Short
            Get
                Try 
                    ' A cell holding a fractional number is rounded to the nearest even whole
                    ' number on read, so 10.5 reads as 10 and 11.5 reads as 12.
                    Return CType(Me(Me.tabletbl物件基本情報.帳票フォントサイズColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '帳票フォントサイズ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.帳票フォントサイズColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 帳票太() As Boolean
            Get
                Try 
                    ' CType to Boolean maps a numeric cell to False only for zero and to True
                    ' otherwise. It accepts "True" and "False" in any letter case, and a
                    ' non-numeric string that is neither one fails into the catch.
                    Return CType(Me(Me.tabletbl物件基本情報.帳票太Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '帳票太' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The boolean is stored boxed. Because bold and italic live in separate columns,
                ' 帳票太 and 帳票斜 can be set independently and in any order.
                Me(Me.tabletbl物件基本情報.帳票太Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 帳票斜() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.帳票斜Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '帳票斜' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.帳票斜Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property グラフ表題() As String
            Get
                Try 
                    ' The グラフ properties mirror the 帳票 ones column for column but use their own
                    ' cells, so changing one set leaves the other untouched.
                    Return CType(Me(Me.tabletbl物件基本情報.グラフ表題Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 'グラフ表題' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.グラフ表題Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property グラフフォント() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.グラフフォントColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 'グラフフォント' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.グラフフォントColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property グラフフォントサイズ() As Short
            Get
                Try 
                    ' The same Short limits apply as for 帳票フォントサイズ: an out-of-range cell throws
                    ' OverflowException, which escapes this catch.
                    Return CType(Me(Me.tabletbl物件基本情報.グラフフォントサイズColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 'グラフフォントサイズ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.グラフフォントサイズColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property グラフ太() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.グラフ太Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 'グラフ太' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.グラフ太Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property グラフ斜() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.グラフ斜Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 'グラフ斜' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.グラフ斜Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 消費税計算() As Boolean
            Get
                Try 
                    ' The getter only returns the stored flag; no tax amount is computed in this
                    ' row. No check is made that it agrees with 消費税税込入力 or 消費税区分.
                    Return CType(Me(Me.tabletbl物件基本情報.消費税計算Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '消費税計算' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.消費税計算Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 消費税税込入力() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.消費税税込入力Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '消費税税込入力' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.消費税税込入力Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 消費税区分() As String
            Get
                Try 
                    ' Unlike the neighbouring tax flags, this column is read as a String. Its
                    ' allowed values are not constrained here, and any stored text is returned as
                    ' is.
                    Return CType(Me(Me.tabletbl物件基本情報.消費税区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '消費税区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.消費税区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 事業税計算() As Boolean
            Get
                Try 
                    ' Each flag from here down is an independent Boolean cell with the same DBNull
                    ' behaviour. Reading all of them from a row where any is empty throws at the
                    ' first empty one reached.
                    Return CType(Me(Me.tabletbl物件基本情報.事業税計算Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '事業税計算' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.事業税計算Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 当期利益累計() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.当期利益累計Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '当期利益累計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.当期利益累計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 留保金累計() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.留保金累計Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '留保金累計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.留保金累計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 不定期営業収入個別表示() As Boolean
            Get
                Try 
                    ' The four 不定期 display flags share no logic. Setting one does not change the
                    ' others.
                    Return CType(Me(Me.tabletbl物件基本情報.不定期営業収入個別表示Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '不定期営業収入個別表示' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.不定期営業収入個別表示Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 不定期営業支出個別表示() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.不定期営業支出個別表示Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '不定期営業支出個別表示' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.不定期営業支出個別表示Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 不定期営業外収入個別表示() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.不定期営業外収入個別表示Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '不定期営業外収入個別表示' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.不定期営業外収入個別表示Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 不定期営業外支出個別表示() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl物件基本情報.不定期営業外支出個別表示Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 '不定期営業外支出個別表示' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl物件基本情報.不定期営業外支出個別表示Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property その他課税所得個別表示() As Boolean
            Get
                Try 
                    ' Read like the flags above; a numeric cell other than zero reads as True.
                    Return CType(Me(Me.tabletbl物件基本情報.その他課税所得個別表示Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl物件基本情報' にある列 'その他課税所得個別表示' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' As with every setter in this row, the write takes effect immediately unless the
                ' row is inside BeginEdit. In that case it stays in the Proposed version until
                ' EndEdit, or is dropped by CancelEdit.
                Me(Me.tabletbl物件基本情報.その他課税所得個別表示Column) = value
            End Set
        End Property
        
    End Class
    
End Class
