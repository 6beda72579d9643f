Option Compare Text
Option Strict Off
Option Explicit On


Partial Public Class RendarenDS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "RendarenDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/RendarenDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblGraph = New tblGraphDataTable()
        MyBase.Tables.Add(Me.tabletblGraph)
        Me.tabletblグラフデータ = New tblグラフデータDataTable()
        MyBase.Tables.Add(Me.tabletblグラフデータ)
        Me.tabletbl営業支出 = New tbl営業支出DataTable()
        MyBase.Tables.Add(Me.tabletbl営業支出)
        Me.tabletbl営業収入 = New tbl営業収入DataTable()
        MyBase.Tables.Add(Me.tabletbl営業収入)
        Me.tabletbl計画概要 = New tbl計画概要DataTable()
        MyBase.Tables.Add(Me.tabletbl計画概要)
        Me.tabletbl建設協力金 = New tbl建設協力金DataTable()
        MyBase.Tables.Add(Me.tabletbl建設協力金)
        Me.tabletbl減価償却 = New tbl減価償却DataTable()
        MyBase.Tables.Add(Me.tabletbl減価償却)
        Me.tabletbl雑収支 = New tbl雑収支DataTable()
        MyBase.Tables.Add(Me.tabletbl雑収支)
        Me.tabletbl事業費 = New tbl事業費DataTable()
        MyBase.Tables.Add(Me.tabletbl事業費)
        Me.tabletbl自己資金 = New tbl自己資金DataTable()
        MyBase.Tables.Add(Me.tabletbl自己資金)
        Me.tabletbl税金 = New tbl税金DataTable()
        MyBase.Tables.Add(Me.tabletbl税金)
        Me.tabletbl長期借入金 = New tbl長期借入金DataTable()
        MyBase.Tables.Add(Me.tabletbl長期借入金)
        Me.tabletbl不定期収支 = New tbl不定期収支DataTable()
        MyBase.Tables.Add(Me.tabletbl不定期収支)
        Me.tabletbl不定期収支_詳細 = New tbl不定期収支_詳細DataTable()
        MyBase.Tables.Add(Me.tabletbl不定期収支_詳細)
        Me.tabletbl敷金保証金 = New tbl敷金保証金DataTable()
        MyBase.Tables.Add(Me.tabletbl敷金保証金)
        Me.tabletbl物件基本情報 = New tbl物件基本情報DataTable()
        MyBase.Tables.Add(Me.tabletbl物件基本情報)
        Me._relation_8F329EEB_CD71_4122_8030_646E79A16C89_ = New Global.System.Data.DataRelation("{8F329EEB-CD71-4122-8030-646E79A16C89}", New Global.System.Data.DataColumn() {Me.tabletbl物件基本情報.物件番号Column}, New Global.System.Data.DataColumn() {Me.tabletbl営業支出.物件番号Column}, False)
        Me.Relations.Add(Me._relation_8F329EEB_CD71_4122_8030_646E79A16C89_)
        Me._relation_22E31618_237B_4E36_AFA5_1D167977BB2E_ = New Global.System.Data.DataRelation("{22E31618-237B-4E36-AFA5-1D167977BB2E}", New Global.System.Data.DataColumn() {Me.tabletbl物件基本情報.物件番号Column}, New Global.System.Data.DataColumn() {Me.tabletbl営業収入.物件番号Column}, False)
        Me.Relations.Add(Me._relation_22E31618_237B_4E36_AFA5_1D167977BB2E_)
        Me._relation_4D0A9064_BCAF_4A95_8D2E_5079EA31A9B6_ = New Global.System.Data.DataRelation("{4D0A9064-BCAF-4A95-8D2E-5079EA31A9B6}", New Global.System.Data.DataColumn() {Me.tabletbl物件基本情報.物件番号Column}, New Global.System.Data.DataColumn() {Me.tabletbl計画概要.物件番号Column}, False)
        Me.Relations.Add(Me._relation_4D0A9064_BCAF_4A95_8D2E_5079EA31A9B6_)
        Me._relation_9D8ADD2C_A83E_4864_AFBB_11CA4A7431D5_ = New Global.System.Data.DataRelation("{9D8ADD2C-A83E-4864-AFBB-11CA4A7431D5}", New Global.System.Data.DataColumn() {Me.tabletbl物件基本情報.物件番号Column}, New Global.System.Data.DataColumn() {Me.tabletbl減価償却.物件番号Column}, False)
        Me.Relations.Add(Me._relation_9D8ADD2C_A83E_4864_AFBB_11CA4A7431D5_)
        Me._relation_5E85C79F_DAD2_4AD5_A8AD_BA9B9092EFDB_ = New Global.System.Data.DataRelation("{5E85C79F-DAD2-4AD5-A8AD-BA9B9092EFDB}", New Global.System.Data.DataColumn() {Me.tabletbl物件基本情報.物件番号Column}, New Global.System.Data.DataColumn() {Me.tabletbl事業費.物件番号Column}, False)
        Me.Relations.Add(Me._relation_5E85C79F_DAD2_4AD5_A8AD_BA9B9092EFDB_)
        Me._relation_5A90940D_8001_48C4_9699_B7F127E1C49D_ = New Global.System.Data.DataRelation("{5A90940D-8001-48C4-9699-B7F127E1C49D}", New Global.System.Data.DataColumn() {Me.tabletbl物件基本情報.物件番号Column}, New Global.System.Data.DataColumn() {Me.tabletbl税金.物件番号Column}, False)
        Me.Relations.Add(Me._relation_5A90940D_8001_48C4_9699_B7F127E1C49D_)
        Me._relation_2778EF11_A7CF_49C8_82DD_E8309A3775BE_ = New Global.System.Data.DataRelation("{2778EF11-A7CF-49C8-82DD-E8309A3775BE}", New Global.System.Data.DataColumn() {Me.tabletbl物件基本情報.物件番号Column}, New Global.System.Data.DataColumn() {Me.tabletbl長期借入金.物件番号Column}, False)
        Me.Relations.Add(Me._relation_2778EF11_A7CF_49C8_82DD_E8309A3775BE_)
        Me.relationtbl物件基本情報tbl不定期収支 = New Global.System.Data.DataRelation("tbl物件基本情報tbl不定期収支", New Global.System.Data.DataColumn() {Me.tabletbl物件基本情報.物件番号Column}, New Global.System.Data.DataColumn() {Me.tabletbl不定期収支.物件番号Column}, False)
        Me.Relations.Add(Me.relationtbl物件基本情報tbl不定期収支)
        Me.relationtbl不定期収支tbl不定期収支_詳細 = New Global.System.Data.DataRelation("tbl不定期収支tbl不定期収支_詳細", New Global.System.Data.DataColumn() {Me.tabletbl不定期収支.物件番号Column, Me.tabletbl不定期収支.行番号Column}, New Global.System.Data.DataColumn() {Me.tabletbl不定期収支_詳細.物件番号Column, Me.tabletbl不定期収支_詳細.行番号Column}, False)
        Me.Relations.Add(Me.relationtbl不定期収支tbl不定期収支_詳細)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblGraph() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblグラフデータ() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl営業支出() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl営業収入() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl計画概要() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl建設協力金() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl減価償却() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl雑収支() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl事業費() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl自己資金() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl税金() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl長期借入金() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl不定期収支() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl不定期収支_詳細() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl敷金保証金() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl物件基本情報() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As RendarenDS = New RendarenDS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblGraphDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblGraphRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private column年度 As Global.System.Data.DataColumn
        
        Private column投資合計 As Global.System.Data.DataColumn
        
        Private column債務残合計 As Global.System.Data.DataColumn
        
        Private column当期キャッシュ累計 As Global.System.Data.DataColumn
        
        Private column予備1 As Global.System.Data.DataColumn
        
        Private column予備2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblGraph"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 年度Column() As Global.System.Data.DataColumn
            Get
                Return Me.column年度
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 投資合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column投資合計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 債務残合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column債務残合計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 当期キャッシュ累計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column当期キャッシュ累計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 予備1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column予備1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 予備2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column予備2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblGraphRow
            Get
                Return CType(Me.Rows(index),tblGraphRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblGraphRowChanging As tblGraphRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblGraphRowChanged As tblGraphRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblGraphRowDeleting As tblGraphRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblGraphRowDeleted As tblGraphRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblGraphRow(ByVal row As tblGraphRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblGraphRow(ByVal 年度 As String, ByVal 投資合計 As Integer, ByVal 債務残合計 As Integer, ByVal 当期キャッシュ累計 As Integer, ByVal 予備1 As Integer, ByVal 予備2 As Integer) As tblGraphRow
            Dim rowtblGraphRow As tblGraphRow = CType(Me.NewRow,tblGraphRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, 年度, 投資合計, 債務残合計, 当期キャッシュ累計, 予備1, 予備2}
            rowtblGraphRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblGraphRow)
            Return rowtblGraphRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As tblGraphRow
            Return CType(Me.Rows.Find(New Object() {ID}),tblGraphRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblGraphDataTable = CType(MyBase.Clone,tblGraphDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblGraphDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.column年度 = MyBase.Columns("年度")
            Me.column投資合計 = MyBase.Columns("投資合計")
            Me.column債務残合計 = MyBase.Columns("債務残合計")
            Me.column当期キャッシュ累計 = MyBase.Columns("当期キャッシュ累計")
            Me.column予備1 = MyBase.Columns("予備1")
            Me.column予備2 = MyBase.Columns("予備2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column年度 = New Global.System.Data.DataColumn("年度", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column年度)
            Me.column投資合計 = New Global.System.Data.DataColumn("投資合計", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column投資合計)
            Me.column債務残合計 = New Global.System.Data.DataColumn("債務残合計", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column債務残合計)
            Me.column当期キャッシュ累計 = New Global.System.Data.DataColumn("当期キャッシュ累計", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column当期キャッシュ累計)
            Me.column予備1 = New Global.System.Data.DataColumn("予備1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column予備1)
            Me.column予備2 = New Global.System.Data.DataColumn("予備2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column予備2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.column年度.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblGraphRow() As tblGraphRow
            Return CType(Me.NewRow,tblGraphRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblGraphRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblGraphRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblGraphRowChangedEvent) Is Nothing) Then
                RaiseEvent tblGraphRowChanged(Me, New tblGraphRowChangeEvent(CType(e.Row,tblGraphRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblGraphRowChangingEvent) Is Nothing) Then
                RaiseEvent tblGraphRowChanging(Me, New tblGraphRowChangeEvent(CType(e.Row,tblGraphRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblGraphRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblGraphRowDeleted(Me, New tblGraphRowChangeEvent(CType(e.Row,tblGraphRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblGraphRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblGraphRowDeleting(Me, New tblGraphRowChangeEvent(CType(e.Row,tblGraphRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblGraphRow(ByVal row As tblGraphRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
