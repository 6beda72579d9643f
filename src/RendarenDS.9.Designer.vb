Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class RendarenDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl敷金保証金DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl敷金保証金Row)
        
        Private column物件番号 As Global.System.Data.DataColumn
        
        Private column行番号 As Global.System.Data.DataColumn
        
        Private column名称 As Global.System.Data.DataColumn
        
        Private column処理区分 As Global.System.Data.DataColumn
        
        Private column連動行 As Global.System.Data.DataColumn
        
        Private column金額 As Global.System.Data.DataColumn
        
        Private column導入年 As Global.System.Data.DataColumn
        
        Private column工事年稼働率 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl敷金保証金"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 物件番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column物件番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 行番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column行番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 処理区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column処理区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 連動行Column() As Global.System.Data.DataColumn
            Get
                Return Me.column連動行
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 導入年Column() As Global.System.Data.DataColumn
            Get
                Return Me.column導入年
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 工事年稼働率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工事年稼働率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl敷金保証金Row
            Get
                Return CType(Me.Rows(index),tbl敷金保証金Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl敷金保証金RowChanging As tbl敷金保証金RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl敷金保証金RowChanged As tbl敷金保証金RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl敷金保証金RowDeleting As tbl敷金保証金RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl敷金保証金RowDeleted As tbl敷金保証金RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addtbl敷金保証金Row(ByVal row As tbl敷金保証金Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtbl敷金保証金Row(ByVal 物件番号 As Integer, ByVal 行番号 As Short, ByVal 名称 As String, ByVal 処理区分 As Short, ByVal 連動行 As Short, ByVal 金額 As Integer, ByVal 導入年 As Short, ByVal 工事年稼働率 As Single) As tbl敷金保証金Row
            Dim rowtbl敷金保証金Row As tbl敷金保証金Row = CType(Me.NewRow,tbl敷金保証金Row)
            Dim columnValuesArray() As Object = New Object() {物件番号, 行番号, 名称, 処理区分, 連動行, 金額, 導入年, 工事年稼働率}
            rowtbl敷金保証金Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl敷金保証金Row)
            Return rowtbl敷金保証金Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy物件番号行番号(ByVal 物件番号 As Integer, ByVal 行番号 As Short) As tbl敷金保証金Row
            Return CType(Me.Rows.Find(New Object() {物件番号, 行番号}),tbl敷金保証金Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl敷金保証金DataTable = CType(MyBase.Clone,tbl敷金保証金DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl敷金保証金DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column物件番号 = MyBase.Columns("物件番号")
            Me.column行番号 = MyBase.Columns("行番号")
            Me.column名称 = MyBase.Columns("名称")
            Me.column処理区分 = MyBase.Columns("処理区分")
            Me.column連動行 = MyBase.Columns("連動行")
            Me.column金額 = MyBase.Columns("金額")
            Me.column導入年 = MyBase.Columns("導入年")
            Me.column工事年稼働率 = MyBase.Columns("工事年稼働率")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column物件番号 = New Global.System.Data.DataColumn("物件番号", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column物件番号)
            Me.column行番号 = New Global.System.Data.DataColumn("行番号", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column行番号)
            Me.column名称 = New Global.System.Data.DataColumn("名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column名称)
            Me.column処理区分 = New Global.System.Data.DataColumn("処理区分", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column処理区分)
            Me.column連動行 = New Global.System.Data.DataColumn("連動行", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column連動行)
            Me.column金額 = New Global.System.Data.DataColumn("金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column金額)
            Me.column導入年 = New Global.System.Data.DataColumn("導入年", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column導入年)
            Me.column工事年稼働率 = New Global.System.Data.DataColumn("工事年稼働率", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工事年稼働率)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column物件番号, Me.column行番号}, true))
            Me.column物件番号.AllowDBNull = false
            Me.column行番号.AllowDBNull = false
            Me.column名称.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtbl敷金保証金Row() As tbl敷金保証金Row
            Return CType(Me.NewRow,tbl敷金保証金Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl敷金保証金Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl敷金保証金Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl敷金保証金RowChangedEvent) Is Nothing) Then
                RaiseEvent tbl敷金保証金RowChanged(Me, New tbl敷金保証金RowChangeEvent(CType(e.Row,tbl敷金保証金Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl敷金保証金RowChangingEvent) Is Nothing) Then
                RaiseEvent tbl敷金保証金RowChanging(Me, New tbl敷金保証金RowChangeEvent(CType(e.Row,tbl敷金保証金Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl敷金保証金RowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl敷金保証金RowDeleted(Me, New tbl敷金保証金RowChangeEvent(CType(e.Row,tbl敷金保証金Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl敷金保証金RowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl敷金保証金RowDeleting(Me, New tbl敷金保証金RowChangeEvent(CType(e.Row,tbl敷金保証金Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetbl敷金保証金Row(ByVal row As tbl敷金保証金Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As RendarenDS = New RendarenDS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tbl敷金保証金DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl物件基本情報DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl物件基本情報Row)
        
        Private column物件番号 As Global.System.Data.DataColumn
        
        Private column物件名 As Global.System.Data.DataColumn
        
        Private column計画番号 As Global.System.Data.DataColumn
        
        Private column物件区分CD As Global.System.Data.DataColumn
        
        Private column計画名称 As Global.System.Data.DataColumn
        
        Private column建築住所1 As Global.System.Data.DataColumn
        
        Private column建築住所2 As Global.System.Data.DataColumn
        
        Private column建築主体 As Global.System.Data.DataColumn
        
        Private column施主区分 As Global.System.Data.DataColumn
        
        Private column計算年 As Global.System.Data.DataColumn
        
        Private column不定期収支設定年 As Global.System.Data.DataColumn
        
        Private column建築構造 As Global.System.Data.DataColumn
        
        Private column用途地域 As Global.System.Data.DataColumn
        
        Private column防火区分 As Global.System.Data.DataColumn
        
        Private column地区1 As Global.System.Data.DataColumn
        
        Private column地区2 As Global.System.Data.DataColumn
        
        Private column地区3 As Global.System.Data.DataColumn
        
        Private column地区4 As Global.System.Data.DataColumn
        
        Private column地区5 As Global.System.Data.DataColumn
        
        Private column敷地面積 As Global.System.Data.DataColumn
        
        Private column建蔽率 As Global.System.Data.DataColumn
        
        Private column容積率 As Global.System.Data.DataColumn
        
        Private column建築面積 As Global.System.Data.DataColumn
        
        Private column延床面積 As Global.System.Data.DataColumn
        
        Private column建築工事費単価 As Global.System.Data.DataColumn
        
        Private column地上階数 As Global.System.Data.DataColumn
        
        Private column地下階数 As Global.System.Data.DataColumn
        
        Private column駐車台数 As Global.System.Data.DataColumn
        
        Private column専有面積 As Global.System.Data.DataColumn
        
        Private column帳票表題 As Global.System.Data.DataColumn
        
        Private column帳票フォント As Global.System.Data.DataColumn
        
        Private column帳票フォントサイズ As Global.System.Data.DataColumn
        
        Private column帳票太 As Global.System.Data.DataColumn
        
        Private column帳票斜 As Global.System.Data.DataColumn
        
        Private columnグラフ表題 As Global.System.Data.DataColumn
        
        Private columnグラフフォント As Global.System.Data.DataColumn
        
        Private columnグラフフォントサイズ As Global.System.Data.DataColumn
        
        Private columnグラフ太 As Global.System.Data.DataColumn
        
        Private columnグラフ斜 As Global.System.Data.DataColumn
        
        Private column消費税計算 As Global.System.Data.DataColumn
        
        Private column消費税税込入力 As Global.System.Data.DataColumn
        
        Private column消費税区分 As Global.System.Data.DataColumn
        
        Private column事業税計算 As Global.System.Data.DataColumn
        
        Private column当期利益累計 As Global.System.Data.DataColumn
        
        Private column留保金累計 As Global.System.Data.DataColumn
        
        Private column不定期営業収入個別表示 As Global.System.Data.DataColumn
        
        Private column不定期営業支出個別表示 As Global.System.Data.DataColumn
        
        Private column不定期営業外収入個別表示 As Global.System.Data.DataColumn
        
        Private column不定期営業外支出個別表示 As Global.System.Data.DataColumn
        
        Private columnその他課税所得個別表示 As Global.System.Data.DataColumn
        
        Private column手元資金個別表示 As Global.System.Data.DataColumn
        
        Private column敷金個別表示 As Global.System.Data.DataColumn
        
        Private column長期借入金個別表示 As Global.System.Data.DataColumn
        
        Private column不定期営業収入名称 As Global.System.Data.DataColumn
        
        Private column不定期営業支出名称 As Global.System.Data.DataColumn
        
        Private column不定期営業外収入名称 As Global.System.Data.DataColumn
        
        Private column不定期営業外支出名称 As Global.System.Data.DataColumn
        
        Private columnその他課税所得名称 As Global.System.Data.DataColumn
        
        Private column手元資金名称 As Global.System.Data.DataColumn
        
        Private column敷金名称 As Global.System.Data.DataColumn
        
        Private column長期借入金名称 As Global.System.Data.DataColumn
        
        Private column敷金営業収入稼働率連動 As Global.System.Data.DataColumn
        
        Private column稼働率表示 As Global.System.Data.DataColumn
        
        Private column事業収支計算保存 As Global.System.Data.DataColumn
        
        Private column短期預金利息 As Global.System.Data.DataColumn
        
        Private column短期借入利息 As Global.System.Data.DataColumn
        
        Private column消費税率 As Global.System.Data.DataColumn
        
        Private columnみなし仕入率 As Global.System.Data.DataColumn
        
        Private column法人税率 As Global.System.Data.DataColumn
        
        Private column法人住民税率 As Global.System.Data.DataColumn
        
        Private column還付消費税等 As Global.System.Data.DataColumn
        
        Private column土地取得費項目名 As Global.System.Data.DataColumn
        
        Private column建築工事費等項目名 As Global.System.Data.DataColumn
        
        Private column開業費等項目名 As Global.System.Data.DataColumn
        
        Private columnその他項目名 As Global.System.Data.DataColumn
        
        Private column稼働率ファイル名 As Global.System.Data.DataColumn
        
        Private column作成日 As Global.System.Data.DataColumn
        
        Private column修正日 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl物件基本情報"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 物件番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column物件番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 物件名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column物件名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 計画番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column計画番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 物件区分CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column物件区分CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 計画名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column計画名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 建築住所1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column建築住所1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 建築住所2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column建築住所2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 建築主体Column() As Global.System.Data.DataColumn
            Get
                Return Me.column建築主体
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施主区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施主区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 計算年Column() As Global.System.Data.DataColumn
            Get
                Return Me.column計算年
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 不定期収支設定年Column() As Global.System.Data.DataColumn
            Get
                Return Me.column不定期収支設定年
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 建築構造Column() As Global.System.Data.DataColumn
            Get
                Return Me.column建築構造
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 用途地域Column() As Global.System.Data.DataColumn
            Get
                Return Me.column用途地域
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 防火区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column防火区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 地区1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column地区1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 地区2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column地区2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 地区3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column地区3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 地区4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column地区4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 地区5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column地区5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 敷地面積Column() As Global.System.Data.DataColumn
            Get
                Return Me.column敷地面積
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 建蔽率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column建蔽率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 容積率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column容積率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 建築面積Column() As Global.System.Data.DataColumn
            Get
                Return Me.column建築面積
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 延床面積Column() As Global.System.Data.DataColumn
            Get
                Return Me.column延床面積
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 建築工事費単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column建築工事費単価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 地上階数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column地上階数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 地下階数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column地下階数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 駐車台数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column駐車台数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 専有面積Column() As Global.System.Data.DataColumn
            Get
                Return Me.column専有面積
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 帳票表題Column() As Global.System.Data.DataColumn
            Get
                Return Me.column帳票表題
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 帳票フォントColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column帳票フォント
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 帳票フォントサイズColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column帳票フォントサイズ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 帳票太Column() As Global.System.Data.DataColumn
            Get
                Return Me.column帳票太
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 帳票斜Column() As Global.System.Data.DataColumn
            Get
                Return Me.column帳票斜
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property グラフ表題Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnグラフ表題
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property グラフフォントColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnグラフフォント
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property グラフフォントサイズColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnグラフフォントサイズ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property グラフ太Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnグラフ太
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property グラフ斜Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnグラフ斜
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 消費税計算Column() As Global.System.Data.DataColumn
            Get
                Return Me.column消費税計算
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 消費税税込入力Column() As Global.System.Data.DataColumn
            Get
                Return Me.column消費税税込入力
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 消費税区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column消費税区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 事業税計算Column() As Global.System.Data.DataColumn
            Get
                Return Me.column事業税計算
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 当期利益累計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column当期利益累計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 留保金累計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column留保金累計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 不定期営業収入個別表示Column() As Global.System.Data.DataColumn
            Get
                Return Me.column不定期営業収入個別表示
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 不定期営業支出個別表示Column() As Global.System.Data.DataColumn
            Get
                Return Me.column不定期営業支出個別表示
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 不定期営業外収入個別表示Column() As Global.System.Data.DataColumn
            Get
                Return Me.column不定期営業外収入個別表示
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 不定期営業外支出個別表示Column() As Global.System.Data.DataColumn
            Get
                Return Me.column不定期営業外支出個別表示
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property その他課税所得個別表示Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnその他課税所得個別表示
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 手元資金個別表示Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手元資金個別表示
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 敷金個別表示Column() As Global.System.Data.DataColumn
            Get
                Return Me.column敷金個別表示
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 長期借入金個別表示Column() As Global.System.Data.DataColumn
            Get
                Return Me.column長期借入金個別表示
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 不定期営業収入名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column不定期営業収入名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 不定期営業支出名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column不定期営業支出名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 不定期営業外収入名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column不定期営業外収入名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 不定期営業外支出名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column不定期営業外支出名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property その他課税所得名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnその他課税所得名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 手元資金名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手元資金名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 敷金名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column敷金名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 長期借入金名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column長期借入金名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 敷金営業収入稼働率連動Column() As Global.System.Data.DataColumn
            Get
                Return Me.column敷金営業収入稼働率連動
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 稼働率表示Column() As Global.System.Data.DataColumn
            Get
                Return Me.column稼働率表示
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 事業収支計算保存Column() As Global.System.Data.DataColumn
            Get
                Return Me.column事業収支計算保存
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 短期預金利息Column() As Global.System.Data.DataColumn
            Get
                Return Me.column短期預金利息
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 短期借入利息Column() As Global.System.Data.DataColumn
            Get
                Return Me.column短期借入利息
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 消費税率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column消費税率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property みなし仕入率Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnみなし仕入率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 法人税率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column法人税率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 法人住民税率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column法人住民税率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 還付消費税等Column() As Global.System.Data.DataColumn
            Get
                Return Me.column還付消費税等
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 土地取得費項目名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column土地取得費項目名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 建築工事費等項目名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column建築工事費等項目名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 開業費等項目名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column開業費等項目名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property その他項目名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnその他項目名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 稼働率ファイル名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column稼働率ファイル名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 作成日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column作成日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 修正日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column修正日
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl物件基本情報RowChanging As tbl物件基本情報RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl物件基本情報RowChanged As tbl物件基本情報RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl物件基本情報RowDeleting As tbl物件基本情報RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl物件基本情報RowDeleted As tbl物件基本情報RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column物件番号 = MyBase.Columns("物件番号")
            Me.column物件名 = MyBase.Columns("物件名")
            Me.column計画番号 = MyBase.Columns("計画番号")
            Me.column物件区分CD = MyBase.Columns("物件区分CD")
            Me.column計画名称 = MyBase.Columns("計画名称")
            Me.column建築住所1 = MyBase.Columns("建築住所1")
            Me.column建築住所2 = MyBase.Columns("建築住所2")
            Me.column建築主体 = MyBase.Columns("建築主体")
            Me.column施主区分 = MyBase.Columns("施主区分")
            Me.column計算年 = MyBase.Columns("計算年")
            Me.column不定期収支設定年 = MyBase.Columns("不定期収支設定年")
            Me.column建築構造 = MyBase.Columns("建築構造")
            Me.column用途地域 = MyBase.Columns("用途地域")
            Me.column防火区分 = MyBase.Columns("防火区分")
            Me.column地区1 = MyBase.Columns("地区1")
            Me.column地区2 = MyBase.Columns("地区2")
            Me.column地区3 = MyBase.Columns("地区3")
            Me.column地区4 = MyBase.Columns("地区4")
            Me.column地区5 = MyBase.Columns("地区5")
            Me.column敷地面積 = MyBase.Columns("敷地面積")
            Me.column建蔽率 = MyBase.Columns("建蔽率")
            Me.column容積率 = MyBase.Columns("容積率")
            Me.column建築面積 = MyBase.Columns("建築面積")
            Me.column延床面積 = MyBase.Columns("延床面積")
            Me.column建築工事費単価 = MyBase.Columns("建築工事費単価")
            Me.column地上階数 = MyBase.Columns("地上階数")
            Me.column地下階数 = MyBase.Columns("地下階数")
            Me.column駐車台数 = MyBase.Columns("駐車台数")
            Me.column専有面積 = MyBase.Columns("専有面積")
            Me.column帳票表題 = MyBase.Columns("帳票表題")
            Me.column帳票フォント = MyBase.Columns("帳票フォント")
            Me.column帳票フォントサイズ = MyBase.Columns("帳票フォントサイズ")
            Me.column帳票太 = MyBase.Columns("帳票太")
            Me.column帳票斜 = MyBase.Columns("帳票斜")
            Me.columnグラフ表題 = MyBase.Columns("グラフ表題")
            Me.columnグラフフォント = MyBase.Columns("グラフフォント")
            Me.columnグラフフォントサイズ = MyBase.Columns("グラフフォントサイズ")
            Me.columnグラフ太 = MyBase.Columns("グラフ太")
            Me.columnグラフ斜 = MyBase.Columns("グラフ斜")
            Me.column消費税計算 = MyBase.Columns("消費税計算")
            Me.column消費税税込入力 = MyBase.Columns("消費税税込入力")
            Me.column消費税区分 = MyBase.Columns("消費税区分")
            Me.column事業税計算 = MyBase.Columns("事業税計算")
            Me.column当期利益累計 = MyBase.Columns("当期利益累計")
            Me.column留保金累計 = MyBase.Columns("留保金累計")
            Me.column不定期営業収入個別表示 = MyBase.Columns("不定期営業収入個別表示")
            Me.column不定期営業支出個別表示 = MyBase.Columns("不定期営業支出個別表示")
            Me.column不定期営業外収入個別表示 = MyBase.Columns("不定期営業外収入個別表示")
            Me.column不定期営業外支出個別表示 = MyBase.Columns("不定期営業外支出個別表示")
            Me.columnその他課税所得個別表示 = MyBase.Columns("その他課税所得個別表示")
            Me.column手元資金個別表示 = MyBase.Columns("手元資金個別表示")
            Me.column敷金個別表示 = MyBase.Columns("敷金個別表示")
            Me.column長期借入金個別表示 = MyBase.Columns("長期借入金個別表示")
            Me.column不定期営業収入名称 = MyBase.Columns("不定期営業収入名称")
            Me.column不定期営業支出名称 = MyBase.Columns("不定期営業支出名称")
            Me.column不定期営業外収入名称 = MyBase.Columns("不定期営業外収入名称")
            Me.column不定期営業外支出名称 = MyBase.Columns("不定期営業外支出名称")
            Me.columnその他課税所得名称 = MyBase.Columns("その他課税所得名称")
            Me.column手元資金名称 = MyBase.Columns("手元資金名称")
            Me.column敷金名称 = MyBase.Columns("敷金名称")
            Me.column長期借入金名称 = MyBase.Columns("長期借入金名称")
            Me.column敷金営業収入稼働率連動 = MyBase.Columns("敷金営業収入稼働率連動")
            Me.column稼働率表示 = MyBase.Columns("稼働率表示")
            Me.column事業収支計算保存 = MyBase.Columns("事業収支計算保存")
            Me.column短期預金利息 = MyBase.Columns("短期預金利息")
            Me.column短期借入利息 = MyBase.Columns("短期借入利息")
            Me.column消費税率 = MyBase.Columns("消費税率")
            Me.columnみなし仕入率 = MyBase.Columns("みなし仕入率")
            Me.column法人税率 = MyBase.Columns("法人税率")
            Me.column法人住民税率 = MyBase.Columns("法人住民税率")
            Me.column還付消費税等 = MyBase.Columns("還付消費税等")
            Me.column土地取得費項目名 = MyBase.Columns("土地取得費項目名")
            Me.column建築工事費等項目名 = MyBase.Columns("建築工事費等項目名")
            Me.column開業費等項目名 = MyBase.Columns("開業費等項目名")
            Me.columnその他項目名 = MyBase.Columns("その他項目名")
            Me.column稼働率ファイル名 = MyBase.Columns("稼働率ファイル名")
            Me.column作成日 = MyBase.Columns("作成日")
            Me.column修正日 = MyBase.Columns("修正日")
        End Sub
        
    End Class
    
End Class
