' Holds the application's shared state and code tables: references to each menu form and the main
' sheet, the loaded system and property data, per-screen change trackers, and the enums whose
' numbers serve as item, data-type, list and message codes. The functions at the end hand a PF
' list code or MSG id to the clsシステムデータ singleton, so that instance must be ready before they are
' called. G_CellType2DT is filled by SpdCellType設定 in Spread共通, and AlignEx reads the same DT and
' PF codes.
Option Compare Text

Imports System.Collections.Generic
Imports System.Collections

Imports System
Imports System.Linq
Imports System.Diagnostics

Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType

Public Module Global変数

    Public bsProfile As BooleanSwitch
    Public tsDiagmostic As TraceSwitch

    '各メニューのフォームオブジェクト
    Friend G_frmMain As frmMain
    Friend G_ShtMain As SheetView

    Friend G_frm新規物件 As frm新規物件
    Friend G_frm計画概要 As frm計画概要
    Friend G_frm事業費 As frm事業費
    Friend G_frm事業資金 As frm事業資金
    Friend G_frm営業収入 As frm営業収入
    Friend G_frm営業支出 As frm営業支出
    Friend G_frm租税公課 As frm租税公課
    Friend G_frm不定期収支 As frm不定期収支
    Friend G_frm減価償却 As frm減価償却
    Friend G_frm稼働率等 As frm稼働率等
    Friend G_frm稼働率表一覧表示 As frm稼働率表一覧表示

    Friend G_frmグラフ As frmグラフ
    Friend G_frmセミ計算 As frmセミ計算

    'システムデータ
    Friend G_システムデータ As clsシステムデータ

    '物件データオブジェクト
    Public G_物件データ As cls物件データ

    '検査機能
    Friend G_検査済データ As clsデータ検査

    '項目名::行番号の変換テーブル
    Friend G_項目名2行番号 As Dictionary(Of String, Integer)
    ''' <summary>
    ''' Explicit anchors fix each block's codes and later members count up by one: 稼働率 is 11, 営業収入合計
    ''' 22, 当期キャッシュ 141 and 所要資金合計 2023, so 調達資金 = 2024 and 差引剰余金 = 2033 continue without gaps.
    ''' Inserting a member shifts every implicit value after it up to the next anchor.
    ''' </summary>
    Friend Enum E_項目名
        '損益計算書 専用フラグ'
        損益計算書 = 10
        稼働率
        営業収入 = 20
        不定期_営業収入
        営業収入合計
        営業支出 = 30
        不定期_営業支出
        租税公課
        前期事業税
        営業支出合計
        償却前利益 = 40
        減価償却
        減価償却合計
        営業利益 = 100
        受取利息 = 110
        短期預金利息
        不定期_営業外収入
        営業外利益 = 120
        支払利息
        長期支払利息
        短期支払利息
        不定期_営業外支出
        営業外損失 = 130
        営業外収支
        経常利益
        当期利益累計
        その他課税所得
        税引前利益
        課税対象額
        法人税等
        当期事業税
        消費税
        税引後利益
        当期キャッシュ

        '資金計画書 専用フラグ'
        資金計画書 = 200
        所要資金 = 2010
        土地取得費等
        建築工事費等
        開業費等
        その他
        投資合計
        欠損金等
        建設協力金返済
        敷金返済
        長期借入金返済
        土地分借入利息
        手元資金
        返済留保金計
        所要資金合計

        調達資金 = 2024
        自己資金
        還付金等
        建設協力金
        敷金
        長期借入金
        償却引当金
        当期キャッシュ2
        調達資金合計

        差引剰余金 = 2033
        剰余金累計
        短期資金借入
        短期資金返済
        短期資金残
        建設協力金残
        敷金残
        長期借入金残
        債務残合計
        当期キャッシュ累計
        投資利回率
        グロス投資利回率
    End Enum
    Friend G_Spd行書式 As Dictionary(Of Integer, cls行書式)

    Friend Class cls行書式
        Public 項目識別子, 項目名 As String
        Public 行番号 As Integer, 処理区分 As String
        Public 消費税処理区分, 色, 上線種, 下線種 As Integer

    End Class
    'ユーザー定義コントロール'
    Friend G_データ変更Lst As lstデータ変更

    'チェンジフラグ' 
    Friend G_Main変更 As clsSetChanged
    Friend G_計画概要データ変更 As clsSetChanged
    Friend G_事業費データ変更 As clsSetChanged
    Friend G_事業資金データ変更 As clsSetChanged
    Friend G_営業収入データ変更 As clsSetChanged
    Friend G_営業支出データ変更 As clsSetChanged
    Friend G_租税公課データ変更 As clsSetChanged
    Friend G_不定期収支データ変更 As clsSetChanged
    Friend G_減価償却データ変更 As clsSetChanged
    Friend G_稼働率関連データ変更 As clsSetChanged
    Friend G_稼働率データ変更 As clsSetChanged
    Friend G_稼働率データ検査完了 As Boolean

    Friend bln土地購入借入 As Boolean = False

    Friend Enum NextCtrl
        Nihongo
        Simple
        None
    End Enum

    ''' <summary>
    ''' SpdCellType設定 fills this with the shared cell type objects as keys. The values are boxed as
    ''' DT for the basic types and as PF for the drop-downs, so readers must handle both enum types.
    ''' 20 is only the starting capacity.
    ''' </summary>
    Friend G_CellType2DT As New Hashtable(20)
    Friend G_Dt2CellType As New Hashtable(20)

    ''' <summary>
    ''' The types stay below 100, because AlignEx treats any value of 100 or more as a PF code. The
    ''' Japanese names and R4 to Flg are other names of these values; the drop-down names are the
    ''' PF codes of their lists.
    ''' </summary>
    Public Enum DT
        Chr = 0 '文字
        Int = 1 'int番号
        Com = 2 '数値(カンマ)
        ID = 3      '10桁ID
        Dbl = 4 '小数点1桁
        Str = 5 'Textに付属した外部読込
        Dte = 6 '日付

        'user defined type'
        Bol = 7

        'extended cell type
        Btn = 50
        Opt = 51

        'others'
        Gen = 60

        '別名'
        汎用 = Gen
        文字 = Str
        数値 = Int
        金額 = Com
        少数 = Dbl
        有無 = Bol
        ｵﾌﾟｼｮﾝ = Opt
        ボタン = Btn
        ''' <summary>
        ''' R4 and R8 both equal Dbl (4), and Flg equals Bol (7). Because several names share one
        ''' value, turning a value back into a name may give any of them.
        ''' </summary>
        R4 = Dbl
        R8 = Dbl
        Num = Com
        Days = Dte
        Flg = Bol

        'ドロップダウン'
        事業費区分 = PF.事業費区分
        事業資金処理区分 = PF.事業資金処理区分
        消費税処理区分 = PF.消費税処理区分
        営業費処理区分 = PF.営業費処理区分
        不定期収支区分 = PF.不定期収支区分
        返済方法 = PF.返済方法
        減価償却方法 = PF.減価償却方法

    End Enum

    ''' <summary>
    ''' Column types for clsShtDataDB.AddHead, as DT values.
    ''' </summary>
    Public Enum FpSpread型
        整数_型 = DT.Int
        非固定サイズ = DT.Str
    End Enum

    ''' <summary>
    ''' Members count up from 100, so 事業費区分 is 101 and 不定期収支区分 is 110. Inserting or reordering
    ''' members also changes the DT drop-down aliases that are built from them.
    ''' </summary>
    Public Enum PF
        建物用途区分 = 100

        事業費区分
        事業費項目名
        事業資金区分
        事業費表
        事業資金処理区分

        消費税処理区分
        営業費処理区分
        返済方法
        減価償却方法
        不定期収支区分
        LAST = 999

    End Enum

    ''' <summary>
    ''' Members run from 0 to 6 in order, and システムエラー is set apart at 999.
    ''' </summary>
    Public Enum MSG
        削除データ無
        保存データ無
        削除確認
        修正確認
        保存確認
        上書保存確認
        終了確認

        システムエラー = 999
    End Enum
    Public Function GetCd(ByVal prmPF As PF, ByVal prm文字列 As String) As Integer
        Return clsシステムデータ.GetInstance.GetCd(prmPF, prm文字列)
    End Function

    ''' <summary>
    ''' True means only that the lookup finished without an exception; the code GetCD returns is
    ''' discarded. An unknown name therefore counts as valid if GetCD returns for it without
    ''' throwing. Any exception along the chain gives False.
    ''' </summary>
    Public Function CheckCd(ByVal prmPF As PF, ByVal prm表示名 As String) As Boolean
        Try
            Dim cd As Integer = clsシステムデータ.GetInstance.P_PF2BIClst.Where(Function(rec) rec.P_DTCode = prmPF).FirstOrDefault.GetCD(prm表示名)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function GetName(ByVal prmPF As PF, ByVal prmCD As Integer) As String
        Return clsシステムデータ.GetInstance.GetName(prmPF, prmCD)
    End Function

    Public Function GetMsg(ByVal prmMsgID As MSG) As String
        Return clsシステムデータ.GetInstance.GetMsg(prmMsgID)
    End Function


End Module
