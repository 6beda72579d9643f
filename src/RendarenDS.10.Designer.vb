Option Compare Text

Partial Public Class RendarenDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl物件基本情報DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl物件基本情報Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column物件番号 = New Global.System.Data.DataColumn("物件番号", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column物件番号)
            Me.column物件名 = New Global.System.Data.DataColumn("物件名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column物件名)
            Me.column計画番号 = New Global.System.Data.DataColumn("計画番号", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column計画番号)
            Me.column物件区分CD = New Global.System.Data.DataColumn("物件区分CD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column物件区分CD)
            Me.column計画名称 = New Global.System.Data.DataColumn("計画名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column計画名称)
            Me.column建築住所1 = New Global.System.Data.DataColumn("建築住所1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column建築住所1)
            Me.column建築住所2 = New Global.System.Data.DataColumn("建築住所2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column建築住所2)
            Me.column建築主体 = New Global.System.Data.DataColumn("建築主体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column建築主体)
            Me.column施主区分 = New Global.System.Data.DataColumn("施主区分", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施主区分)
            Me.column計算年 = New Global.System.Data.DataColumn("計算年", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column計算年)
            Me.column不定期収支設定年 = New Global.System.Data.DataColumn("不定期収支設定年", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column不定期収支設定年)
            Me.column建築構造 = New Global.System.Data.DataColumn("建築構造", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column建築構造)
            Me.column用途地域 = New Global.System.Data.DataColumn("用途地域", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column用途地域)
            Me.column防火区分 = New Global.System.Data.DataColumn("防火区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column防火区分)
            Me.column地区1 = New Global.System.Data.DataColumn("地区1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column地区1)
            Me.column地区2 = New Global.System.Data.DataColumn("地区2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column地区2)
            Me.column地区3 = New Global.System.Data.DataColumn("地区3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column地区3)
            Me.column地区4 = New Global.System.Data.DataColumn("地区4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column地区4)
            Me.column地区5 = New Global.System.Data.DataColumn("地区5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column地区5)
            Me.column敷地面積 = New Global.System.Data.DataColumn("敷地面積", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column敷地面積)
            Me.column建蔽率 = New Global.System.Data.DataColumn("建蔽率", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column建蔽率)
            Me.column容積率 = New Global.System.Data.DataColumn("容積率", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column容積率)
            Me.column建築面積 = New Global.System.Data.DataColumn("建築面積", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column建築面積)
            Me.column延床面積 = New Global.System.Data.DataColumn("延床面積", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column延床面積)
            Me.column建築工事費単価 = New Global.System.Data.DataColumn("建築工事費単価", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column建築工事費単価)
            Me.column地上階数 = New Global.System.Data.DataColumn("地上階数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column地上階数)
            Me.column地下階数 = New Global.System.Data.DataColumn("地下階数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column地下階数)
            Me.column駐車台数 = New Global.System.Data.DataColumn("駐車台数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column駐車台数)
            Me.column専有面積 = New Global.System.Data.DataColumn("専有面積", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column専有面積)
            Me.column帳票表題 = New Global.System.Data.DataColumn("帳票表題", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column帳票表題)
            Me.column帳票フォント = New Global.System.Data.DataColumn("帳票フォント", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column帳票フォント)
            Me.column帳票フォントサイズ = New Global.System.Data.DataColumn("帳票フォントサイズ", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column帳票フォントサイズ)
            Me.column帳票太 = New Global.System.Data.DataColumn("帳票太", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column帳票太)
            Me.column帳票斜 = New Global.System.Data.DataColumn("帳票斜", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column帳票斜)
            Me.columnグラフ表題 = New Global.System.Data.DataColumn("グラフ表題", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnグラフ表題)
            Me.columnグラフフォント = New Global.System.Data.DataColumn("グラフフォント", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnグラフフォント)
            Me.columnグラフフォントサイズ = New Global.System.Data.DataColumn("グラフフォントサイズ", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnグラフフォントサイズ)
            Me.columnグラフ太 = New Global.System.Data.DataColumn("グラフ太", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnグラフ太)
            Me.columnグラフ斜 = New Global.System.Data.DataColumn("グラフ斜", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnグラフ斜)
            Me.column消費税計算 = New Global.System.Data.DataColumn("消費税計算", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column消費税計算)
            Me.column消費税税込入力 = New Global.System.Data.DataColumn("消費税税込入力", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column消費税税込入力)
            Me.column消費税区分 = New Global.System.Data.DataColumn("消費税区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column消費税区分)
            Me.column事業税計算 = New Global.System.Data.DataColumn("事業税計算", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column事業税計算)
            Me.column当期利益累計 = New Global.System.Data.DataColumn("当期利益累計", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column当期利益累計)
            Me.column留保金累計 = New Global.System.Data.DataColumn("留保金累計", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column留保金累計)
            Me.column不定期営業収入個別表示 = New Global.System.Data.DataColumn("不定期営業収入個別表示", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column不定期営業収入個別表示)
            Me.column不定期営業支出個別表示 = New Global.System.Data.DataColumn("不定期営業支出個別表示", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column不定期営業支出個別表示)
            Me.column不定期営業外収入個別表示 = New Global.System.Data.DataColumn("不定期営業外収入個別表示", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column不定期営業外収入個別表示)
            Me.column不定期営業外支出個別表示 = New Global.System.Data.DataColumn("不定期営業外支出個別表示", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column不定期営業外支出個別表示)
            Me.columnその他課税所得個別表示 = New Global.System.Data.DataColumn("その他課税所得個別表示", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnその他課税所得個別表示)
            Me.column手元資金個別表示 = New Global.System.Data.DataColumn("手元資金個別表示", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手元資金個別表示)
            Me.column敷金個別表示 = New Global.System.Data.DataColumn("敷金個別表示", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column敷金個別表示)
            Me.column長期借入金個別表示 = New Global.System.Data.DataColumn("長期借入金個別表示", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column長期借入金個別表示)
            Me.column不定期営業収入名称 = New Global.System.Data.DataColumn("不定期営業収入名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column不定期営業収入名称)
            Me.column不定期営業支出名称 = New Global.System.Data.DataColumn("不定期営業支出名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column不定期営業支出名称)
            Me.column不定期営業外収入名称 = New Global.System.Data.DataColumn("不定期営業外収入名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column不定期営業外収入名称)
            Me.column不定期営業外支出名称 = New Global.System.Data.DataColumn("不定期営業外支出名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column不定期営業外支出名称)
            Me.columnその他課税所得名称 = New Global.System.Data.DataColumn("その他課税所得名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnその他課税所得名称)
            Me.column手元資金名称 = New Global.System.Data.DataColumn("手元資金名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手元資金名称)
            Me.column敷金名称 = New Global.System.Data.DataColumn("敷金名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column敷金名称)
            Me.column長期借入金名称 = New Global.System.Data.DataColumn("長期借入金名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column長期借入金名称)
            Me.column敷金営業収入稼働率連動 = New Global.System.Data.DataColumn("敷金営業収入稼働率連動", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column敷金営業収入稼働率連動)
            Me.column稼働率表示 = New Global.System.Data.DataColumn("稼働率表示", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column稼働率表示)
            Me.column事業収支計算保存 = New Global.System.Data.DataColumn("事業収支計算保存", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column事業収支計算保存)
            Me.column短期預金利息 = New Global.System.Data.DataColumn("短期預金利息", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期預金利息)
            Me.column短期借入利息 = New Global.System.Data.DataColumn("短期借入利息", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column短期借入利息)
            Me.column消費税率 = New Global.System.Data.DataColumn("消費税率", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column消費税率)
            Me.columnみなし仕入率 = New Global.System.Data.DataColumn("みなし仕入率", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnみなし仕入率)
            Me.column法人税率 = New Global.System.Data.DataColumn("法人税率", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column法人税率)
            Me.column法人住民税率 = New Global.System.Data.DataColumn("法人住民税率", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column法人住民税率)
            Me.column還付消費税等 = New Global.System.Data.DataColumn("還付消費税等", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column還付消費税等)
            Me.column土地取得費項目名 = New Global.System.Data.DataColumn("土地取得費項目名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column土地取得費項目名)
            Me.column建築工事費等項目名 = New Global.System.Data.DataColumn("建築工事費等項目名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column建築工事費等項目名)
            Me.column開業費等項目名 = New Global.System.Data.DataColumn("開業費等項目名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column開業費等項目名)
            Me.columnその他項目名 = New Global.System.Data.DataColumn("その他項目名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnその他項目名)
            Me.column稼働率ファイル名 = New Global.System.Data.DataColumn("稼働率ファイル名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column稼働率ファイル名)
            Me.column作成日 = New Global.System.Data.DataColumn("作成日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column作成日)
            Me.column修正日 = New Global.System.Data.DataColumn("修正日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column修正日)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column物件番号}, true))
            Me.column物件番号.AllowDBNull = false
            Me.column物件番号.Unique = true
            Me.column物件名.MaxLength = 50
            Me.column計画名称.MaxLength = 50
            Me.column建築住所1.MaxLength = 50
            Me.column建築住所2.MaxLength = 50
            Me.column建築主体.MaxLength = 50
            Me.column建築構造.MaxLength = 50
            Me.column用途地域.MaxLength = 50
            Me.column防火区分.MaxLength = 50
            Me.column地区1.MaxLength = 50
            Me.column地区2.MaxLength = 50
            Me.column地区3.MaxLength = 50
            Me.column地区4.MaxLength = 50
            Me.column地区5.MaxLength = 50
            Me.column帳票表題.MaxLength = 50
            Me.column帳票フォント.MaxLength = 50
            Me.columnグラフ表題.MaxLength = 50
            Me.columnグラフフォント.MaxLength = 50
            Me.column消費税区分.MaxLength = 10
            Me.column不定期営業収入名称.MaxLength = 255
            Me.column不定期営業支出名称.MaxLength = 255
            Me.column不定期営業外収入名称.MaxLength = 255
            Me.column不定期営業外支出名称.MaxLength = 255
            Me.columnその他課税所得名称.MaxLength = 255
            Me.column手元資金名称.MaxLength = 255
            Me.column敷金名称.MaxLength = 255
            Me.column長期借入金名称.MaxLength = 255
            Me.column土地取得費項目名.MaxLength = 20
            Me.column建築工事費等項目名.MaxLength = 20
            Me.column開業費等項目名.MaxLength = 20
            Me.columnその他項目名.MaxLength = 20
            Me.column稼働率ファイル名.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtbl物件基本情報Row() As tbl物件基本情報Row
            Return CType(Me.NewRow,tbl物件基本情報Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl物件基本情報Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl物件基本情報Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl物件基本情報RowChanged(Me, New tbl物件基本情報RowChangeEvent(CType(e.Row,tbl物件基本情報Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl物件基本情報RowChanging(Me, New tbl物件基本情報RowChangeEvent(CType(e.Row,tbl物件基本情報Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl物件基本情報RowDeleted(Me, New tbl物件基本情報RowChangeEvent(CType(e.Row,tbl物件基本情報Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl物件基本情報RowDeleting(Me, New tbl物件基本情報RowChangeEvent(CType(e.Row,tbl物件基本情報Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetbl物件基本情報Row(ByVal row As tbl物件基本情報Row)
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
            attribute2.FixedValue = "tbl物件基本情報DataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblGraphRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblGraph As tblGraphDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblGraph = CType(Me.Table,tblGraphDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletblGraph.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblGraph.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年度() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGraph.年度Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblGraph' にある列 '年度' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGraph.年度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 投資合計() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblGraph.投資合計Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblGraph' にある列 '投資合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGraph.投資合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 債務残合計() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblGraph.債務残合計Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblGraph' にある列 '債務残合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGraph.債務残合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 当期キャッシュ累計() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblGraph.当期キャッシュ累計Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblGraph' にある列 '当期キャッシュ累計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGraph.当期キャッシュ累計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 予備1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblGraph.予備1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblGraph' にある列 '予備1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGraph.予備1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 予備2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblGraph.予備2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblGraph' にある列 '予備2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGraph.予備2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is年度Null() As Boolean
            Return Me.IsNull(Me.tabletblGraph.年度Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set年度Null()
            Me(Me.tabletblGraph.年度Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is投資合計Null() As Boolean
            Return Me.IsNull(Me.tabletblGraph.投資合計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set投資合計Null()
            Me(Me.tabletblGraph.投資合計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is債務残合計Null() As Boolean
            Return Me.IsNull(Me.tabletblGraph.債務残合計Column)
        End Function
        
    End Class
    
End Class
