Option Strict Off
Option Explicit On

Namespace RendarenDSTableAdapters
    
    Partial Public Class tbl物件基本情報TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal 物件番号 As Global.System.Nullable(Of Integer),  _
                    ByVal 物件名 As String,  _
                    ByVal 計画番号 As Global.System.Nullable(Of Integer),  _
                    ByVal 物件区分CD As Global.System.Nullable(Of Integer),  _
                    ByVal 計画名称 As String,  _
                    ByVal 建築住所1 As String,  _
                    ByVal 建築住所2 As String,  _
                    ByVal 建築主体 As String,  _
                    ByVal 施主区分 As Boolean,  _
                    ByVal 計算年 As Global.System.Nullable(Of Short),  _
                    ByVal 不定期収支設定年 As Global.System.Nullable(Of Short),  _
                    ByVal 建築構造 As String,  _
                    ByVal 用途地域 As String,  _
                    ByVal 防火区分 As String,  _
                    ByVal 地区1 As String,  _
                    ByVal 地区2 As String,  _
                    ByVal 地区3 As String,  _
                    ByVal 地区4 As String,  _
                    ByVal 地区5 As String,  _
                    ByVal 敷地面積 As Global.System.Nullable(Of Double),  _
                    ByVal 建蔽率 As Global.System.Nullable(Of Double),  _
                    ByVal 容積率 As Global.System.Nullable(Of Double),  _
                    ByVal 建築面積 As Global.System.Nullable(Of Double),  _
                    ByVal 延床面積 As Global.System.Nullable(Of Double),  _
                    ByVal 建築工事費単価 As Global.System.Nullable(Of Integer),  _
                    ByVal 地上階数 As Global.System.Nullable(Of Short),  _
                    ByVal 地下階数 As Global.System.Nullable(Of Short),  _
                    ByVal 駐車台数 As Global.System.Nullable(Of Integer),  _
                    ByVal 専有面積 As Global.System.Nullable(Of Double),  _
                    ByVal 帳票表題 As String,  _
                    ByVal 帳票フォント As String,  _
                    ByVal 帳票フォントサイズ As Global.System.Nullable(Of Short),  _
                    ByVal 帳票太 As Boolean,  _
                    ByVal 帳票斜 As Boolean,  _
                    ByVal グラフ表題 As String,  _
                    ByVal グラフフォント As String,  _
                    ByVal グラフフォントサイズ As Global.System.Nullable(Of Short),  _
                    ByVal グラフ太 As Boolean,  _
                    ByVal グラフ斜 As Boolean,  _
                    ByVal 消費税計算 As Boolean,  _
                    ByVal 消費税税込入力 As Boolean,  _
                    ByVal 消費税区分 As String,  _
                    ByVal 事業税計算 As Boolean,  _
                    ByVal 当期利益累計 As Boolean,  _
                    ByVal 留保金累計 As Boolean,  _
                    ByVal 不定期営業収入個別表示 As Boolean,  _
                    ByVal 不定期営業支出個別表示 As Boolean,  _
                    ByVal 不定期営業外収入個別表示 As Boolean,  _
                    ByVal 不定期営業外支出個別表示 As Boolean,  _
                    ByVal その他課税所得個別表示 As Boolean,  _
                    ByVal 手元資金個別表示 As Boolean,  _
                    ByVal 敷金個別表示 As Boolean,  _
                    ByVal 長期借入金個別表示 As Boolean,  _
                    ByVal 不定期営業収入名称 As String,  _
                    ByVal 不定期営業支出名称 As String,  _
                    ByVal 不定期営業外収入名称 As String,  _
                    ByVal 不定期営業外支出名称 As String,  _
                    ByVal その他課税所得名称 As String,  _
                    ByVal 手元資金名称 As String,  _
                    ByVal 敷金名称 As String,  _
                    ByVal 長期借入金名称 As String,  _
                    ByVal 敷金営業収入稼働率連動 As Boolean,  _
                    ByVal 稼働率表示 As Boolean,  _
                    ByVal 事業収支計算保存 As Boolean,  _
                    ByVal 短期預金利息 As Global.System.Nullable(Of Double),  _
                    ByVal 短期借入利息 As Global.System.Nullable(Of Double),  _
                    ByVal 消費税率 As Global.System.Nullable(Of Double),  _
                    ByVal みなし仕入率 As Global.System.Nullable(Of Double),  _
                    ByVal 法人税率 As Global.System.Nullable(Of Double),  _
                    ByVal 法人住民税率 As Global.System.Nullable(Of Double),  _
                    ByVal 還付消費税等 As Global.System.Nullable(Of Double),  _
                    ByVal 土地取得費項目名 As String,  _
                    ByVal 建築工事費等項目名 As String,  _
                    ByVal 開業費等項目名 As String,  _
                    ByVal その他項目名 As String,  _
                    ByVal 稼働率ファイル名 As String,  _
                    ByVal 作成日 As Global.System.Nullable(Of Date),  _
                    ByVal 修正日 As Global.System.Nullable(Of Date),  _
                    ByVal Original_物件番号 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_物件名 As String,  _
                    ByVal Original_計画番号 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_物件区分CD As Global.System.Nullable(Of Integer),  _
                    ByVal Original_計画名称 As String,  _
                    ByVal Original_建築住所1 As String,  _
                    ByVal Original_建築住所2 As String,  _
                    ByVal Original_建築主体 As String,  _
                    ByVal Original_施主区分 As Boolean,  _
                    ByVal Original_計算年 As Global.System.Nullable(Of Short),  _
                    ByVal Original_不定期収支設定年 As Global.System.Nullable(Of Short),  _
                    ByVal Original_建築構造 As String,  _
                    ByVal Original_用途地域 As String,  _
                    ByVal Original_防火区分 As String,  _
                    ByVal Original_地区1 As String,  _
                    ByVal Original_地区2 As String,  _
                    ByVal Original_地区3 As String,  _
                    ByVal Original_地区4 As String,  _
                    ByVal Original_地区5 As String,  _
                    ByVal Original_敷地面積 As Global.System.Nullable(Of Double),  _
                    ByVal Original_建蔽率 As Global.System.Nullable(Of Double),  _
                    ByVal Original_容積率 As Global.System.Nullable(Of Double),  _
                    ByVal Original_建築面積 As Global.System.Nullable(Of Double),  _
                    ByVal Original_延床面積 As Global.System.Nullable(Of Double),  _
                    ByVal Original_建築工事費単価 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_地上階数 As Global.System.Nullable(Of Short),  _
                    ByVal Original_地下階数 As Global.System.Nullable(Of Short),  _
                    ByVal Original_駐車台数 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_専有面積 As Global.System.Nullable(Of Double),  _
                    ByVal Original_帳票表題 As String,  _
                    ByVal Original_帳票フォント As String,  _
                    ByVal Original_帳票フォントサイズ As Global.System.Nullable(Of Short),  _
                    ByVal Original_帳票太 As Boolean,  _
                    ByVal Original_帳票斜 As Boolean,  _
                    ByVal Original_グラフ表題 As String,  _
                    ByVal Original_グラフフォント As String,  _
                    ByVal Original_グラフフォントサイズ As Global.System.Nullable(Of Short),  _
                    ByVal Original_グラフ太 As Boolean,  _
                    ByVal Original_グラフ斜 As Boolean,  _
                    ByVal Original_消費税計算 As Boolean,  _
                    ByVal Original_消費税税込入力 As Boolean,  _
                    ByVal Original_消費税区分 As String,  _
                    ByVal Original_事業税計算 As Boolean,  _
                    ByVal Original_当期利益累計 As Boolean,  _
                    ByVal Original_留保金累計 As Boolean,  _
                    ByVal Original_不定期営業収入個別表示 As Boolean,  _
                    ByVal Original_不定期営業支出個別表示 As Boolean,  _
                    ByVal Original_不定期営業外収入個別表示 As Boolean,  _
                    ByVal Original_不定期営業外支出個別表示 As Boolean,  _
                    ByVal Original_その他課税所得個別表示 As Boolean,  _
                    ByVal Original_手元資金個別表示 As Boolean,  _
                    ByVal Original_敷金個別表示 As Boolean,  _
                    ByVal Original_長期借入金個別表示 As Boolean,  _
                    ByVal Original_不定期営業収入名称 As String,  _
                    ByVal Original_不定期営業支出名称 As String,  _
                    ByVal Original_不定期営業外収入名称 As String,  _
                    ByVal Original_不定期営業外支出名称 As String,  _
                    ByVal Original_その他課税所得名称 As String,  _
                    ByVal Original_手元資金名称 As String,  _
                    ByVal Original_敷金名称 As String,  _
                    ByVal Original_長期借入金名称 As String,  _
                    ByVal Original_敷金営業収入稼働率連動 As Boolean,  _
                    ByVal Original_稼働率表示 As Boolean,  _
                    ByVal Original_事業収支計算保存 As Boolean,  _
                    ByVal Original_短期預金利息 As Global.System.Nullable(Of Double),  _
                    ByVal Original_短期借入利息 As Global.System.Nullable(Of Double),  _
                    ByVal Original_消費税率 As Global.System.Nullable(Of Double),  _
                    ByVal Original_みなし仕入率 As Global.System.Nullable(Of Double),  _
                    ByVal Original_法人税率 As Global.System.Nullable(Of Double),  _
                    ByVal Original_法人住民税率 As Global.System.Nullable(Of Double),  _
                    ByVal Original_還付消費税等 As Global.System.Nullable(Of Double),  _
                    ByVal Original_土地取得費項目名 As String,  _
                    ByVal Original_建築工事費等項目名 As String,  _
                    ByVal Original_開業費等項目名 As String,  _
                    ByVal Original_その他項目名 As String,  _
                    ByVal Original_稼働率ファイル名 As String,  _
                    ByVal Original_作成日 As Global.System.Nullable(Of Date),  _
                    ByVal Original_修正日 As Global.System.Nullable(Of Date)) As Integer
            If (物件番号.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(物件番号.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (物件名 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(物件名,String)
            End If
            If (計画番号.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(計画番号.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (物件区分CD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(物件区分CD.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (計画名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(計画名称,String)
            End If
            If (建築住所1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(建築住所1,String)
            End If
            If (建築住所2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(建築住所2,String)
            End If
            If (建築主体 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(建築主体,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(施主区分,Boolean)
            If (計算年.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(計算年.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (不定期収支設定年.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(不定期収支設定年.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (建築構造 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(建築構造,String)
            End If
            If (用途地域 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(用途地域,String)
            End If
            If (防火区分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(防火区分,String)
            End If
            If (地区1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(地区1,String)
            End If
            If (地区2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(地区2,String)
            End If
            If (地区3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(地区3,String)
            End If
            If (地区4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(地区4,String)
            End If
            If (地区5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(地区5,String)
            End If
            If (敷地面積.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(敷地面積.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (建蔽率.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(建蔽率.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (容積率.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(容積率.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (建築面積.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(建築面積.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (延床面積.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(延床面積.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (建築工事費単価.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(建築工事費単価.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (地上階数.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(地上階数.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (地下階数.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(地下階数.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (駐車台数.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(駐車台数.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (専有面積.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(専有面積.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (帳票表題 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(帳票表題,String)
            End If
            If (帳票フォント Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(帳票フォント,String)
            End If
            If (帳票フォントサイズ.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(帳票フォントサイズ.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(帳票太,Boolean)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(帳票斜,Boolean)
            If (グラフ表題 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(グラフ表題,String)
            End If
            If (グラフフォント Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(グラフフォント,String)
            End If
            If (グラフフォントサイズ.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(グラフフォントサイズ.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(グラフ太,Boolean)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(グラフ斜,Boolean)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(消費税計算,Boolean)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(消費税税込入力,Boolean)
            If (消費税区分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(消費税区分,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(事業税計算,Boolean)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(当期利益累計,Boolean)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(留保金累計,Boolean)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(不定期営業収入個別表示,Boolean)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(不定期営業支出個別表示,Boolean)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(不定期営業外収入個別表示,Boolean)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(不定期営業外支出個別表示,Boolean)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(その他課税所得個別表示,Boolean)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(手元資金個別表示,Boolean)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(敷金個別表示,Boolean)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(長期借入金個別表示,Boolean)
            If (不定期営業収入名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(不定期営業収入名称,String)
            End If
            If (不定期営業支出名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(不定期営業支出名称,String)
            End If
            If (不定期営業外収入名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(不定期営業外収入名称,String)
            End If
            If (不定期営業外支出名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(不定期営業外支出名称,String)
            End If
            If (その他課税所得名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(その他課税所得名称,String)
            End If
            If (手元資金名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(手元資金名称,String)
            End If
            If (敷金名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(敷金名称,String)
            End If
            If (長期借入金名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(長期借入金名称,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(敷金営業収入稼働率連動,Boolean)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(稼働率表示,Boolean)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(事業収支計算保存,Boolean)
            If (短期預金利息.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(短期預金利息.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (短期借入利息.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(短期借入利息.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (消費税率.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(消費税率.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (みなし仕入率.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(みなし仕入率.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (法人税率.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(法人税率.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (法人住民税率.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(法人住民税率.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (還付消費税等.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(還付消費税等.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (土地取得費項目名 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(土地取得費項目名,String)
            End If
            If (建築工事費等項目名 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(建築工事費等項目名,String)
            End If
            If (開業費等項目名 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(開業費等項目名,String)
            End If
            If (その他項目名 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(その他項目名,String)
            End If
            If (稼働率ファイル名 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(稼働率ファイル名,String)
            End If
            If (作成日.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(作成日.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (修正日.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(修正日.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (Original_物件番号.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_物件番号.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_物件名 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_物件名,String)
            End If
            If (Original_計画番号.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_計画番号.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_物件区分CD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_物件区分CD.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_計画名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_計画名称,String)
            End If
            If (Original_建築住所1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_建築住所1,String)
            End If
            If (Original_建築住所2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_建築住所2,String)
            End If
            If (Original_建築主体 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_建築主体,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_施主区分,Boolean)
            If (Original_計算年.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_計算年.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_不定期収支設定年.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_不定期収支設定年.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_建築構造 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_建築構造,String)
            End If
            If (Original_用途地域 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_用途地域,String)
            End If
            If (Original_防火区分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_防火区分,String)
            End If
            If (Original_地区1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_地区1,String)
            End If
            If (Original_地区2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_地区2,String)
            End If
            If (Original_地区3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_地区3,String)
            End If
            If (Original_地区4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_地区4,String)
            End If
            If (Original_地区5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_地区5,String)
            End If
            If (Original_敷地面積.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_敷地面積.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_建蔽率.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_建蔽率.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_容積率.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_容積率.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_建築面積.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_建築面積.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_延床面積.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_延床面積.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_建築工事費単価.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_建築工事費単価.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_地上階数.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_地上階数.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (Original_地下階数.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_地下階数.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_駐車台数.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_駐車台数.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_専有面積.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_専有面積.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_帳票表題 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_帳票表題,String)
            End If
            If (Original_帳票フォント Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_帳票フォント,String)
            End If
            If (Original_帳票フォントサイズ.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_帳票フォントサイズ.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_帳票太,Boolean)
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_帳票斜,Boolean)
            If (Original_グラフ表題 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_グラフ表題,String)
            End If
            If (Original_グラフフォント Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_グラフフォント,String)
            End If
            If (Original_グラフフォントサイズ.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_グラフフォントサイズ.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_グラフ太,Boolean)
            Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_グラフ斜,Boolean)
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_消費税計算,Boolean)
            Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_消費税税込入力,Boolean)
            If (Original_消費税区分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_消費税区分,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_事業税計算,Boolean)
            Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_当期利益累計,Boolean)
            Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_留保金累計,Boolean)
            Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_不定期営業収入個別表示,Boolean)
            Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_不定期営業支出個別表示,Boolean)
            Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_不定期営業外収入個別表示,Boolean)
            Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_不定期営業外支出個別表示,Boolean)
            Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_その他課税所得個別表示,Boolean)
            Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_手元資金個別表示,Boolean)
            Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_敷金個別表示,Boolean)
            Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_長期借入金個別表示,Boolean)
            If (Original_不定期営業収入名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_不定期営業収入名称,String)
            End If
            If (Original_不定期営業支出名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_不定期営業支出名称,String)
            End If
            If (Original_不定期営業外収入名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_不定期営業外収入名称,String)
            End If
            If (Original_不定期営業外支出名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_不定期営業外支出名称,String)
            End If
            If (Original_その他課税所得名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_その他課税所得名称,String)
            End If
            If (Original_手元資金名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_手元資金名称,String)
            End If
            If (Original_敷金名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_敷金名称,String)
            End If
            If (Original_長期借入金名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_長期借入金名称,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(199).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_敷金営業収入稼働率連動,Boolean)
            Me.Adapter.UpdateCommand.Parameters(201).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_稼働率表示,Boolean)
            Me.Adapter.UpdateCommand.Parameters(203).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_事業収支計算保存,Boolean)
            If (Original_短期預金利息.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_短期預金利息.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = Global.System.DBNull.Value
            End If
            If (Original_短期借入利息.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_短期借入利息.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            End If
            If (Original_消費税率.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_消費税率.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = Global.System.DBNull.Value
            End If
            If (Original_みなし仕入率.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_みなし仕入率.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = Global.System.DBNull.Value
            End If
            If (Original_法人税率.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_法人税率.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = Global.System.DBNull.Value
            End If
            If (Original_法人住民税率.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_法人住民税率.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = Global.System.DBNull.Value
            End If
            If (Original_還付消費税等.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_還付消費税等.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = Global.System.DBNull.Value
            End If
            If (Original_土地取得費項目名 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_土地取得費項目名,String)
            End If
            If (Original_建築工事費等項目名 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_建築工事費等項目名,String)
            End If
            If (Original_開業費等項目名 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_開業費等項目名,String)
            End If
            If (Original_その他項目名 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_その他項目名,String)
            End If
            If (Original_稼働率ファイル名 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_稼働率ファイル名,String)
            End If
            If (Original_作成日.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_作成日.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = Global.System.DBNull.Value
            End If
            If (Original_修正日.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_修正日.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = Me.Adapter.UpdateCommand.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
    End Class
    
End Namespace
