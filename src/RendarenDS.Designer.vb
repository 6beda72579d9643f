Option Compare Text
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("RendarenDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class RendarenDS
    Inherits Global.System.Data.DataSet
    
    Private tabletblGraph As tblGraphDataTable
    
    Private tabletblグラフデータ As tblグラフデータDataTable
    
    Private tabletbl営業支出 As tbl営業支出DataTable
    
    Private tabletbl営業収入 As tbl営業収入DataTable
    
    Private tabletbl計画概要 As tbl計画概要DataTable
    
    Private tabletbl建設協力金 As tbl建設協力金DataTable
    
    Private tabletbl減価償却 As tbl減価償却DataTable
    
    Private tabletbl雑収支 As tbl雑収支DataTable
    
    Private tabletbl事業費 As tbl事業費DataTable
    
    Private tabletbl自己資金 As tbl自己資金DataTable
    
    Private tabletbl税金 As tbl税金DataTable
    
    Private tabletbl長期借入金 As tbl長期借入金DataTable
    
    Private tabletbl不定期収支 As tbl不定期収支DataTable
    
    Private tabletbl不定期収支_詳細 As tbl不定期収支_詳細DataTable
    
    Private tabletbl敷金保証金 As tbl敷金保証金DataTable
    
    Private tabletbl物件基本情報 As tbl物件基本情報DataTable
    
    Private _relation_8F329EEB_CD71_4122_8030_646E79A16C89_ As Global.System.Data.DataRelation
    
    Private _relation_22E31618_237B_4E36_AFA5_1D167977BB2E_ As Global.System.Data.DataRelation
    
    Private _relation_4D0A9064_BCAF_4A95_8D2E_5079EA31A9B6_ As Global.System.Data.DataRelation
    
    Private _relation_9D8ADD2C_A83E_4864_AFBB_11CA4A7431D5_ As Global.System.Data.DataRelation
    
    Private _relation_5E85C79F_DAD2_4AD5_A8AD_BA9B9092EFDB_ As Global.System.Data.DataRelation
    
    Private _relation_5A90940D_8001_48C4_9699_B7F127E1C49D_ As Global.System.Data.DataRelation
    
    Private _relation_2778EF11_A7CF_49C8_82DD_E8309A3775BE_ As Global.System.Data.DataRelation
    
    Private relationtbl物件基本情報tbl不定期収支 As Global.System.Data.DataRelation
    
    Private relationtbl不定期収支tbl不定期収支_詳細 As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblGraph")) Is Nothing) Then
                MyBase.Tables.Add(New tblGraphDataTable(ds.Tables("tblGraph")))
            End If
            If (Not (ds.Tables("tblグラフデータ")) Is Nothing) Then
                MyBase.Tables.Add(New tblグラフデータDataTable(ds.Tables("tblグラフデータ")))
            End If
            If (Not (ds.Tables("tbl営業支出")) Is Nothing) Then
                MyBase.Tables.Add(New tbl営業支出DataTable(ds.Tables("tbl営業支出")))
            End If
            If (Not (ds.Tables("tbl営業収入")) Is Nothing) Then
                MyBase.Tables.Add(New tbl営業収入DataTable(ds.Tables("tbl営業収入")))
            End If
            If (Not (ds.Tables("tbl計画概要")) Is Nothing) Then
                MyBase.Tables.Add(New tbl計画概要DataTable(ds.Tables("tbl計画概要")))
            End If
            If (Not (ds.Tables("tbl建設協力金")) Is Nothing) Then
                MyBase.Tables.Add(New tbl建設協力金DataTable(ds.Tables("tbl建設協力金")))
            End If
            If (Not (ds.Tables("tbl減価償却")) Is Nothing) Then
                MyBase.Tables.Add(New tbl減価償却DataTable(ds.Tables("tbl減価償却")))
            End If
            If (Not (ds.Tables("tbl雑収支")) Is Nothing) Then
                MyBase.Tables.Add(New tbl雑収支DataTable(ds.Tables("tbl雑収支")))
            End If
            If (Not (ds.Tables("tbl事業費")) Is Nothing) Then
                MyBase.Tables.Add(New tbl事業費DataTable(ds.Tables("tbl事業費")))
            End If
            If (Not (ds.Tables("tbl自己資金")) Is Nothing) Then
                MyBase.Tables.Add(New tbl自己資金DataTable(ds.Tables("tbl自己資金")))
            End If
            If (Not (ds.Tables("tbl税金")) Is Nothing) Then
                MyBase.Tables.Add(New tbl税金DataTable(ds.Tables("tbl税金")))
            End If
            If (Not (ds.Tables("tbl長期借入金")) Is Nothing) Then
                MyBase.Tables.Add(New tbl長期借入金DataTable(ds.Tables("tbl長期借入金")))
            End If
            If (Not (ds.Tables("tbl不定期収支")) Is Nothing) Then
                MyBase.Tables.Add(New tbl不定期収支DataTable(ds.Tables("tbl不定期収支")))
            End If
            If (Not (ds.Tables("tbl不定期収支_詳細")) Is Nothing) Then
                MyBase.Tables.Add(New tbl不定期収支_詳細DataTable(ds.Tables("tbl不定期収支_詳細")))
            End If
            If (Not (ds.Tables("tbl敷金保証金")) Is Nothing) Then
                MyBase.Tables.Add(New tbl敷金保証金DataTable(ds.Tables("tbl敷金保証金")))
            End If
            If (Not (ds.Tables("tbl物件基本情報")) Is Nothing) Then
                MyBase.Tables.Add(New tbl物件基本情報DataTable(ds.Tables("tbl物件基本情報")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblGraph() As tblGraphDataTable
        Get
            Return Me.tabletblGraph
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblグラフデータ() As tblグラフデータDataTable
        Get
            Return Me.tabletblグラフデータ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl営業支出() As tbl営業支出DataTable
        Get
            Return Me.tabletbl営業支出
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl営業収入() As tbl営業収入DataTable
        Get
            Return Me.tabletbl営業収入
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl計画概要() As tbl計画概要DataTable
        Get
            Return Me.tabletbl計画概要
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl建設協力金() As tbl建設協力金DataTable
        Get
            Return Me.tabletbl建設協力金
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl減価償却() As tbl減価償却DataTable
        Get
            Return Me.tabletbl減価償却
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl雑収支() As tbl雑収支DataTable
        Get
            Return Me.tabletbl雑収支
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl事業費() As tbl事業費DataTable
        Get
            Return Me.tabletbl事業費
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl自己資金() As tbl自己資金DataTable
        Get
            Return Me.tabletbl自己資金
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl税金() As tbl税金DataTable
        Get
            Return Me.tabletbl税金
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl長期借入金() As tbl長期借入金DataTable
        Get
            Return Me.tabletbl長期借入金
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl不定期収支() As tbl不定期収支DataTable
        Get
            Return Me.tabletbl不定期収支
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl不定期収支_詳細() As tbl不定期収支_詳細DataTable
        Get
            Return Me.tabletbl不定期収支_詳細
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl敷金保証金() As tbl敷金保証金DataTable
        Get
            Return Me.tabletbl敷金保証金
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl物件基本情報() As tbl物件基本情報DataTable
        Get
            Return Me.tabletbl物件基本情報
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As RendarenDS = CType(MyBase.Clone,RendarenDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblGraph")) Is Nothing) Then
                MyBase.Tables.Add(New tblGraphDataTable(ds.Tables("tblGraph")))
            End If
            If (Not (ds.Tables("tblグラフデータ")) Is Nothing) Then
                MyBase.Tables.Add(New tblグラフデータDataTable(ds.Tables("tblグラフデータ")))
            End If
            If (Not (ds.Tables("tbl営業支出")) Is Nothing) Then
                MyBase.Tables.Add(New tbl営業支出DataTable(ds.Tables("tbl営業支出")))
            End If
            If (Not (ds.Tables("tbl営業収入")) Is Nothing) Then
                MyBase.Tables.Add(New tbl営業収入DataTable(ds.Tables("tbl営業収入")))
            End If
            If (Not (ds.Tables("tbl計画概要")) Is Nothing) Then
                MyBase.Tables.Add(New tbl計画概要DataTable(ds.Tables("tbl計画概要")))
            End If
            If (Not (ds.Tables("tbl建設協力金")) Is Nothing) Then
                MyBase.Tables.Add(New tbl建設協力金DataTable(ds.Tables("tbl建設協力金")))
            End If
            If (Not (ds.Tables("tbl減価償却")) Is Nothing) Then
                MyBase.Tables.Add(New tbl減価償却DataTable(ds.Tables("tbl減価償却")))
            End If
            If (Not (ds.Tables("tbl雑収支")) Is Nothing) Then
                MyBase.Tables.Add(New tbl雑収支DataTable(ds.Tables("tbl雑収支")))
            End If
            If (Not (ds.Tables("tbl事業費")) Is Nothing) Then
                MyBase.Tables.Add(New tbl事業費DataTable(ds.Tables("tbl事業費")))
            End If
            If (Not (ds.Tables("tbl自己資金")) Is Nothing) Then
                MyBase.Tables.Add(New tbl自己資金DataTable(ds.Tables("tbl自己資金")))
            End If
            If (Not (ds.Tables("tbl税金")) Is Nothing) Then
                MyBase.Tables.Add(New tbl税金DataTable(ds.Tables("tbl税金")))
            End If
            If (Not (ds.Tables("tbl長期借入金")) Is Nothing) Then
                MyBase.Tables.Add(New tbl長期借入金DataTable(ds.Tables("tbl長期借入金")))
            End If
            If (Not (ds.Tables("tbl不定期収支")) Is Nothing) Then
                MyBase.Tables.Add(New tbl不定期収支DataTable(ds.Tables("tbl不定期収支")))
            End If
            If (Not (ds.Tables("tbl不定期収支_詳細")) Is Nothing) Then
                MyBase.Tables.Add(New tbl不定期収支_詳細DataTable(ds.Tables("tbl不定期収支_詳細")))
            End If
            If (Not (ds.Tables("tbl敷金保証金")) Is Nothing) Then
                MyBase.Tables.Add(New tbl敷金保証金DataTable(ds.Tables("tbl敷金保証金")))
            End If
            If (Not (ds.Tables("tbl物件基本情報")) Is Nothing) Then
                MyBase.Tables.Add(New tbl物件基本情報DataTable(ds.Tables("tbl物件基本情報")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblGraph = CType(MyBase.Tables("tblGraph"),tblGraphDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblGraph) Is Nothing) Then
                Me.tabletblGraph.InitVars
            End If
        End If
        Me.tabletblグラフデータ = CType(MyBase.Tables("tblグラフデータ"),tblグラフデータDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblグラフデータ) Is Nothing) Then
                Me.tabletblグラフデータ.InitVars
            End If
        End If
        Me.tabletbl営業支出 = CType(MyBase.Tables("tbl営業支出"),tbl営業支出DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl営業支出) Is Nothing) Then
                Me.tabletbl営業支出.InitVars
            End If
        End If
        Me.tabletbl営業収入 = CType(MyBase.Tables("tbl営業収入"),tbl営業収入DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl営業収入) Is Nothing) Then
                Me.tabletbl営業収入.InitVars
            End If
        End If
        Me.tabletbl計画概要 = CType(MyBase.Tables("tbl計画概要"),tbl計画概要DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl計画概要) Is Nothing) Then
                Me.tabletbl計画概要.InitVars
            End If
        End If
        Me.tabletbl建設協力金 = CType(MyBase.Tables("tbl建設協力金"),tbl建設協力金DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl建設協力金) Is Nothing) Then
                Me.tabletbl建設協力金.InitVars
            End If
        End If
        Me.tabletbl減価償却 = CType(MyBase.Tables("tbl減価償却"),tbl減価償却DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl減価償却) Is Nothing) Then
                Me.tabletbl減価償却.InitVars
            End If
        End If
        Me.tabletbl雑収支 = CType(MyBase.Tables("tbl雑収支"),tbl雑収支DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl雑収支) Is Nothing) Then
                Me.tabletbl雑収支.InitVars
            End If
        End If
        Me.tabletbl事業費 = CType(MyBase.Tables("tbl事業費"),tbl事業費DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl事業費) Is Nothing) Then
                Me.tabletbl事業費.InitVars
            End If
        End If
        Me.tabletbl自己資金 = CType(MyBase.Tables("tbl自己資金"),tbl自己資金DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl自己資金) Is Nothing) Then
                Me.tabletbl自己資金.InitVars
            End If
        End If
        Me.tabletbl税金 = CType(MyBase.Tables("tbl税金"),tbl税金DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl税金) Is Nothing) Then
                Me.tabletbl税金.InitVars
            End If
        End If
        Me.tabletbl長期借入金 = CType(MyBase.Tables("tbl長期借入金"),tbl長期借入金DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl長期借入金) Is Nothing) Then
                Me.tabletbl長期借入金.InitVars
            End If
        End If
        Me.tabletbl不定期収支 = CType(MyBase.Tables("tbl不定期収支"),tbl不定期収支DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl不定期収支) Is Nothing) Then
                Me.tabletbl不定期収支.InitVars
            End If
        End If
        Me.tabletbl不定期収支_詳細 = CType(MyBase.Tables("tbl不定期収支_詳細"),tbl不定期収支_詳細DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl不定期収支_詳細) Is Nothing) Then
                Me.tabletbl不定期収支_詳細.InitVars
            End If
        End If
        Me.tabletbl敷金保証金 = CType(MyBase.Tables("tbl敷金保証金"),tbl敷金保証金DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl敷金保証金) Is Nothing) Then
                Me.tabletbl敷金保証金.InitVars
            End If
        End If
        Me.tabletbl物件基本情報 = CType(MyBase.Tables("tbl物件基本情報"),tbl物件基本情報DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl物件基本情報) Is Nothing) Then
                Me.tabletbl物件基本情報.InitVars
            End If
        End If
        Me._relation_8F329EEB_CD71_4122_8030_646E79A16C89_ = Me.Relations("{8F329EEB-CD71-4122-8030-646E79A16C89}")
        Me._relation_22E31618_237B_4E36_AFA5_1D167977BB2E_ = Me.Relations("{22E31618-237B-4E36-AFA5-1D167977BB2E}")
        Me._relation_4D0A9064_BCAF_4A95_8D2E_5079EA31A9B6_ = Me.Relations("{4D0A9064-BCAF-4A95-8D2E-5079EA31A9B6}")
        Me._relation_9D8ADD2C_A83E_4864_AFBB_11CA4A7431D5_ = Me.Relations("{9D8ADD2C-A83E-4864-AFBB-11CA4A7431D5}")
        Me._relation_5E85C79F_DAD2_4AD5_A8AD_BA9B9092EFDB_ = Me.Relations("{5E85C79F-DAD2-4AD5-A8AD-BA9B9092EFDB}")
        Me._relation_5A90940D_8001_48C4_9699_B7F127E1C49D_ = Me.Relations("{5A90940D-8001-48C4-9699-B7F127E1C49D}")
        Me._relation_2778EF11_A7CF_49C8_82DD_E8309A3775BE_ = Me.Relations("{2778EF11-A7CF-49C8-82DD-E8309A3775BE}")
        Me.relationtbl物件基本情報tbl不定期収支 = Me.Relations("tbl物件基本情報tbl不定期収支")
        Me.relationtbl不定期収支tbl不定期収支_詳細 = Me.Relations("tbl不定期収支tbl不定期収支_詳細")
    End Sub
    
End Class
