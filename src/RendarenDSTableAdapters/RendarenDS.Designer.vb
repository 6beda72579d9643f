Option Compare Text
Option Strict Off
Option Explicit On

Namespace RendarenDSTableAdapters
    
    Partial Public Class tbl物件基本情報TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overridable Overloads Function Insert( _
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
                    ByVal 修正日 As Global.System.Nullable(Of Date)) As Integer
            If (物件番号.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(物件番号.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (物件名 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(物件名,String)
            End If
            If (計画番号.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(計画番号.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (物件区分CD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(物件区分CD.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (計画名称 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(計画名称,String)
            End If
            If (建築住所1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(建築住所1,String)
            End If
            If (建築住所2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(建築住所2,String)
            End If
            If (建築主体 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(建築主体,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(施主区分,Boolean)
            If (計算年.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(計算年.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (不定期収支設定年.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(不定期収支設定年.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (建築構造 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(建築構造,String)
            End If
            If (用途地域 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(用途地域,String)
            End If
            If (防火区分 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(防火区分,String)
            End If
            If (地区1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(地区1,String)
            End If
            If (地区2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(地区2,String)
            End If
            If (地区3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(地区3,String)
            End If
            If (地区4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(地区4,String)
            End If
            If (地区5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(地区5,String)
            End If
            If (敷地面積.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(敷地面積.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (建蔽率.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(建蔽率.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (容積率.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(容積率.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (建築面積.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(建築面積.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (延床面積.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(延床面積.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (建築工事費単価.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(建築工事費単価.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (地上階数.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(地上階数.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (地下階数.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(地下階数.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (駐車台数.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(駐車台数.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (専有面積.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(専有面積.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (帳票表題 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(帳票表題,String)
            End If
            If (帳票フォント Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(帳票フォント,String)
            End If
            If (帳票フォントサイズ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(帳票フォントサイズ.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(帳票太,Boolean)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(帳票斜,Boolean)
            If (グラフ表題 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(グラフ表題,String)
            End If
            If (グラフフォント Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(グラフフォント,String)
            End If
            If (グラフフォントサイズ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(グラフフォントサイズ.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(グラフ太,Boolean)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(グラフ斜,Boolean)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(消費税計算,Boolean)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(消費税税込入力,Boolean)
            If (消費税区分 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(消費税区分,String)
            End If
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(事業税計算,Boolean)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(当期利益累計,Boolean)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(留保金累計,Boolean)
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(不定期営業収入個別表示,Boolean)
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(不定期営業支出個別表示,Boolean)
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(不定期営業外収入個別表示,Boolean)
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(不定期営業外支出個別表示,Boolean)
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(その他課税所得個別表示,Boolean)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(手元資金個別表示,Boolean)
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(敷金個別表示,Boolean)
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(長期借入金個別表示,Boolean)
            If (不定期営業収入名称 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(不定期営業収入名称,String)
            End If
            If (不定期営業支出名称 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(不定期営業支出名称,String)
            End If
            If (不定期営業外収入名称 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(不定期営業外収入名称,String)
            End If
            If (不定期営業外支出名称 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(不定期営業外支出名称,String)
            End If
            If (その他課税所得名称 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(その他課税所得名称,String)
            End If
            If (手元資金名称 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(手元資金名称,String)
            End If
            If (敷金名称 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(敷金名称,String)
            End If
            If (長期借入金名称 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(長期借入金名称,String)
            End If
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(敷金営業収入稼働率連動,Boolean)
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(稼働率表示,Boolean)
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(事業収支計算保存,Boolean)
            If (短期預金利息.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(短期預金利息.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (短期借入利息.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(短期借入利息.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (消費税率.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(消費税率.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (みなし仕入率.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(みなし仕入率.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (法人税率.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(法人税率.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (法人住民税率.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(法人住民税率.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (還付消費税等.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(還付消費税等.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (土地取得費項目名 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(土地取得費項目名,String)
            End If
            If (建築工事費等項目名 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(建築工事費等項目名,String)
            End If
            If (開業費等項目名 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(開業費等項目名,String)
            End If
            If (その他項目名 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(その他項目名,String)
            End If
            If (稼働率ファイル名 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(稼働率ファイル名,String)
            End If
            If (作成日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(作成日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (修正日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(修正日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
