' Holds the system-wide calculation settings as one shared instance: six tax-rate tables, a
' basic-values table, and the scalar rates and carry-forward periods read from it. It also holds
' code/name lookup collections built from tblCD. GetInstance only returns the instance created on
' first use of the class. システムデータ読込 must run before the members hold data; until then the tables
' are empty and the numbers are 0. Each lookup collection is kept both in a named public field and
' in P_PF2BIClst, which GetCd and GetName search by code, while GetMsg builds fixed dialog texts
' by message ID.
Option Compare Text
Option Explicit On
Option Strict On

Imports System.Data.Common

''' -----------------------------------------------------------------------------
''' <summary>
''' システムデータ
''' </summary>
''' -----------------------------------------------------------------------------
Public Class clsシステムデータ
    Private m_syscon As DbConnection

    ''' <summary>
    ''' The scalar settings are filled by システムデータ読込 from rows of tbl基本計算値; a row missing there
    ''' leaves the value at 0.
    ''' </summary>
    Private m_短期預金利息 As Double
    Private m_短期支払利息 As Double
    Private m_法人税率 As Double
    Private m_法人住民税 As Double
    Private m_消費税率 As Double
    Private m_みなし仕入率 As Double
    ''' <summary>
    ''' Each tax table holds the tbl税率表 rows for one テーブル名, in descending 行番号 order.
    ''' </summary>
    Private m_tbl個人所得税率 As New DataTable()
    Private m_tbl個人住民税率 As New DataTable()
    Private m_tbl個人事業税率 As New DataTable()
    Private m_tbl法人税率 As New DataTable()
    Private m_tbl法人住民税 As New DataTable()
    Private m_tbl法人事業税率 As New DataTable()
    Private m_tbl基本計算値 As New DataTable()
    ''' <summary>
    ''' Raw tblCD rows; each BIC field below is built from a view of these rows filtered by one 分類
    ''' and sorted by CD.
    ''' </summary>
    Private m_tblCD As New DataTable()


    ''' <summary>
    ''' Getters hand out the stored DataTable object itself, so callers share it with this instance.
    ''' </summary>
    Public Property P_Tbl計算値() As DataTable
        Get
            Return m_tbl基本計算値
        End Get
        Set(ByVal Value As DataTable)
            m_tbl基本計算値 = Value
        End Set
    End Property

    Public Property P_個人所得税率表() As DataTable
        Get
            Return m_tbl個人所得税率
        End Get
        Set(ByVal Value As DataTable)
            m_tbl個人所得税率 = Value
        End Set
    End Property

    Public Property P_個人住民税率表() As DataTable
        Get
            Return m_tbl個人住民税率
        End Get
        Set(ByVal Value As DataTable)
            m_tbl個人住民税率 = Value
        End Set
    End Property

    Public Property P_個人事業税率表() As DataTable
        Get
            Return m_tbl個人事業税率
        End Get
        Set(ByVal Value As DataTable)
            m_tbl個人事業税率 = Value
        End Set
    End Property

    Public Property P_法人税率表() As DataTable
        Get
            Return m_tbl法人税率
        End Get
        Set(ByVal Value As DataTable)
            m_tbl法人税率 = Value
        End Set
    End Property

    Public Property P_法人事業税率表() As DataTable
        Get
            Return m_tbl法人事業税率
        End Get
        Set(ByVal Value As DataTable)
            m_tbl法人事業税率 = Value
        End Set
    End Property

    Public Property P_短期預金利息() As Double
        Get
            Return m_短期預金利息
        End Get
        Set(ByVal Value As Double)
            m_短期預金利息 = Value
        End Set
    End Property

    Public Property P_短期支払利息() As Double
        Get
            Return m_短期支払利息
        End Get
        Set(ByVal Value As Double)
            m_短期支払利息 = Value
        End Set
    End Property

    Public Property P_法人税率() As Double
        Get
            Return m_法人税率
        End Get
        Set(ByVal Value As Double)
            m_法人税率 = Value
        End Set
    End Property

    Public Property P_法人住民税() As Double
        Get
            Return m_法人住民税
        End Get
        Set(ByVal Value As Double)
            m_法人住民税 = Value
        End Set
    End Property

    Public Property P_消費税率() As Double
        Get
            Return m_消費税率
        End Get
        Set(ByVal Value As Double)
            m_消費税率 = Value
        End Set
    End Property

    Public Property P_みなし仕入率() As Double
        Get
            Return m_みなし仕入率
        End Get
        Set(ByVal Value As Double)
            m_みなし仕入率 = Value
        End Set
    End Property

    Public Property P_個人繰越欠損期間() As Integer

    Public Property P_法人繰越欠損期間() As Integer

    ''' <summary>
    ''' Each collection made by BICollection作成 is appended here in call order; GetCd and GetName
    ''' take the first one with a matching P_DTCode, so entries appended by a repeated load never
    ''' take precedence over the first set.
    ''' </summary>
    Public Property P_PF2BIClst() As New List(Of BICollection)

    ''' <summary>
    ''' Each field is replaced through the ByRef parameter of BICollection作成; if reading tblCD fails
    ''' partway, the later fields keep their previous value, which is Nothing before the first load.
    ''' </summary>
    Public BIC事業費区分 As BICollection
    Public BIC事業費表 As BICollection
    Public BIC事業資金処理区分 As BICollection
    Public BIC営業費処理区分 As BICollection
    Public BIC返済方法 As BICollection
    Public BIC減価償却方法 As BICollection
    Public BIC事業費項目名 As BICollection
    Public BIC建物用途区分 As BICollection
    Public BIC消費税処理区分 As BICollection
    Public BIC不定期収支区分 As BICollection


    ''' <summary>
    ''' Returns the shared instance without loading anything; call システムデータ読込 before reading its
    ''' data.
    ''' </summary>
    Public Shared Function GetInstance() As clsシステムデータ
        Return m_システムデータ
    End Function


    ''' <summary>
    ''' Private, so the only instance is the shared m_システムデータ; it runs when that field is
    ''' initialised, so clsAccessInfo must already have its system connection string by the first
    ''' use of this class.
    ''' </summary>
    Private Sub New()
        SetConnection(Me.m_syscon, clsAccessInfo.GetInstance.P_SysConnectionString, False)
    End Sub

    Public Sub システムデータ読込()
        ' A separate connection is made for the load and is disposed by Using when the load ends,
        ' including when an exception escapes.
        Using syscon = MakeConnection(clsAccessInfo.GetInstance.P_SysConnectionString)
            ' Because of DESC, row 0 of each table is the row with the highest 行番号.
            DpfDataFill(syscon, Me.m_tbl個人所得税率, "select * from tbl税率表 where テーブル名='個人所得税' order by 行番号 DESC", CommandType.Text)
            DpfDataFill(syscon, Me.m_tbl個人住民税率, "select * from tbl税率表 where テーブル名='個人住民税' order by 行番号 DESC", CommandType.Text)
            DpfDataFill(syscon, Me.m_tbl個人事業税率, "select * from tbl税率表 where テーブル名='個人事業税' order by 行番号 DESC", CommandType.Text)
            DpfDataFill(syscon, Me.m_tbl法人税率, "select * from tbl税率表 where テーブル名='法人税' order by 行番号 DESC", CommandType.Text)
            DpfDataFill(syscon, Me.m_tbl法人住民税, "select * from tbl税率表 where テーブル名='法人住民税' order by 行番号 DESC", CommandType.Text)
            DpfDataFill(syscon, Me.m_tbl法人事業税率, "select * from tbl税率表 where テーブル名='法人事業税' order by 行番号 DESC", CommandType.Text)
            DpfDataFill(syscon, Me.m_tbl基本計算値, "select * from tbl基本計算値", CommandType.Text)
            '' 基本計算値テーブルを項目名昇順で並び変え（項目名はユニークとする）
            Dim dv As New DataView(Me.m_tbl基本計算値) ' AsDataView is not supported on Mono
            ' DataView.Find searches the sort column, so this sort is what lets GetDblVal locate a
            ' row by its 項目名.
            dv.Sort = "項目名"
            '消費税はDataViewから取り出し
            Me.m_消費税率 = GetDblVal(dv, "消費税率")
            Me.m_みなし仕入率 = GetDblVal(dv, "みなし仕入率")
            Me.m_法人税率 = GetDblVal(dv, "法人税率")
            ' The stored key is 法人住民税率 although the field is 法人住民税; likewise 短期支払利息 is read from
            ' the key 短期借入利息.
            Me.m_法人住民税 = GetDblVal(dv, "法人住民税率")
            ' CInt rounds half to even, so a stored 7.5 gives 8 and 6.5 gives 6.
            Me.P_個人繰越欠損期間 = CInt(GetDblVal(dv, "個人繰越欠損期間"))
            Me.P_法人繰越欠損期間 = CInt(GetDblVal(dv, "法人繰越欠損期間"))
            ' 金利
            Me.m_短期預金利息 = GetDblVal(dv, "短期預金利息")
            Me.m_短期支払利息 = GetDblVal(dv, "短期借入利息")
            ' Failures here are written to Trace only and the load returns normally; collections
            ' built before the failure stay registered.
            Try
                DpfDataFill(syscon, Me.m_tblCD, "tblCD", CommandType.TableDirect) ' 各種コンボ項目取込
                ' Each view keeps one 分類 ordered by CD, and the PF member passed with it is the
                ' key given to BICollection.Make.
                BICollection作成(New DataView(m_tblCD, "分類='建物用途区分'", "CD", DataViewRowState.CurrentRows), Global変数.PF.建物用途区分, BIC建物用途区分)
                BICollection作成(New DataView(m_tblCD, "分類='事業費区分'", "CD", DataViewRowState.CurrentRows), Global変数.PF.事業費区分, BIC事業費区分)
                BICollection作成(New DataView(m_tblCD, "分類='事業費表'", "CD", DataViewRowState.CurrentRows), Global変数.PF.事業費表, BIC事業費表)
                BICollection作成(New DataView(m_tblCD, "分類='事業費項目名'", "CD", DataViewRowState.CurrentRows), Global変数.PF.事業費項目名, BIC事業費項目名)
                BICollection作成(New DataView(m_tblCD, "分類='事業資金処理区分'", "CD", DataViewRowState.CurrentRows), Global変数.PF.事業資金処理区分, BIC事業資金処理区分)
                BICollection作成(New DataView(m_tblCD, "分類='消費税処理区分'", "CD", DataViewRowState.CurrentRows), Global変数.PF.消費税処理区分, BIC消費税処理区分)
                BICollection作成(New DataView(m_tblCD, "分類='営業費処理区分'", "CD", DataViewRowState.CurrentRows), Global変数.PF.営業費処理区分, BIC営業費処理区分)
                BICollection作成(New DataView(m_tblCD, "分類='返済方法'", "CD", DataViewRowState.CurrentRows), Global変数.PF.返済方法, BIC返済方法)
                BICollection作成(New DataView(m_tblCD, "分類='減価償却方法'", "CD", DataViewRowState.CurrentRows), Global変数.PF.減価償却方法, BIC減価償却方法)
                BICollection作成(New DataView(m_tblCD, "分類='不定期収支区分'", "CD", DataViewRowState.CurrentRows), Global変数.PF.不定期収支区分, BIC不定期収支区分)
            Catch ex As Exception
                Trace.WriteLine(ex.Message)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Looks prmKey up in a view that must be sorted on the key column and converts that row's 値
    ''' with DB2Dbl. For an absent key Find returns -1 and the result is 0; for example, a missing
    ''' みなし仕入率 row yields 0.
    ''' </summary>
    Public Function GetDblVal(ByVal prmDv As DataView, ByVal prmKey As String) As Double

        Dim idx = prmDv.Find(prmKey)
        If idx >= 0 Then
            GetDblVal = mdlデータ変換.DB2Dbl(prmDv(idx)("値"))
        Else
            GetDblVal = 0
        End If
    End Function

    Sub GetIntVal(ByVal prmDv As DataView, ByVal prmKey As String)

        Dim idx = prmDv.Find(prmKey)
        Dim intVal As Integer
        If idx >= 0 Then
            intVal = mdlデータ変換.DB2Int(prmDv(idx)("値"))
        Else
            intVal = 0
        End If
    End Sub

#Region "BICollection作成"

    ''' <summary>
    ''' Builds a new collection from the view, assigns it to the caller's variable through ByRef,
    ''' and registers it in P_PF2BIClst, so each collection is reachable both by field and by code.
    ''' </summary>
    Private Sub BICollection作成(ByVal prmDataView As DataView, ByVal prmKey As Global変数.PF, ByRef prmBiCollection As BICollection)

        prmBiCollection = New BICollection
        prmBiCollection.Make(prmDataView, prmKey)
        P_PF2BIClst.Add(prmBiCollection)
    End Sub
    Function GetCd(ByVal prmPF As Integer, ByVal prm表示名 As String) As Integer
        ' Display name to code; if no registered collection has P_DTCode equal to prmPF,
        ' FirstOrDefault gives Nothing and the GetCD call throws NullReferenceException.
        Return P_PF2BIClst.Where(Function(rec) rec.P_DTCode = prmPF).Select(Function(rec) rec).FirstOrDefault().GetCD(prm表示名)
    End Function
    ''' <summary>
    ''' Same search as GetCd in the other direction, code to display name, with the same exception
    ''' for an unmatched prmPF.
    ''' </summary>
    Function GetName(ByVal prmPF As Integer, ByVal prmDbCode As Integer) As String
        Return P_PF2BIClst.Where(Function(rec) rec.P_DTCode = prmPF).Select(Function(rec) rec).FirstOrDefault().GetName(prmDbCode)
    End Function
#End Region

    ''' <summary>
    ''' Created by the shared initialiser, so the private constructor runs once, before the first
    ''' access to a shared member.
    ''' </summary>
    Private Shared m_システムデータ As New clsシステムデータ

    ''' <summary>
    ''' Builds the text for a message ID line by line. The first Conc of each case passes True and
    ''' the rest pass False, while NL is used only in case 5. An ID other than 999 or 0 to 6 adds
    ''' nothing before ToString.
    ''' </summary>
    Function GetMsg(ByVal prmMsgID As Integer) As String

        Dim msg As New clsStringBuilder()
        Select Case prmMsgID
            Case 999

                msg.Conc("システムエラーが発生しました。", True)
                msg.Conc("", False)
                msg.Conc("前回DB保存後の変更を全て解除します。", False)
                msg.Conc("この作業を一度終了し、再度をこの作業を続行してください。", False)
                msg.Conc("このエラーが再度発生する場合は、システム管理者にご連絡ください。", False)

            Case 0
                msg.Conc("削除するデータがありません。", True)
            Case 1
                msg.Conc("データベースに保存するデータがありません。", True)
            Case 2
                msg.Conc("削除したデータは復元できません。", True)
                msg.Conc("データを削除してもよろしいですか。", False)
                msg.Conc("", False)
                msg.Conc("はい。データを削除します。", False)
                msg.Conc("いいえ。削除しません。", False)
            Case 3
                msg.Conc("", True)
                msg.Conc("修正しますか。", False)
                msg.Conc("", False)
                msg.Conc("はい。修正します。", False)
                msg.Conc("いいえ。修正処理を中止します。", False)
            ' Cases 4 and 6 offer the same three choices and differ only in whether work continues
            ' or ends afterwards.
            Case 4
                msg.Conc("編集途中のデータがあります。変更を保存しますか。", True)
                msg.Conc("", False)
                msg.Conc("はい。データベースを更新して作業を続行します。", False)
                msg.Conc("いいえ。編集途中のデータを廃棄して作業を続行します。", False)
                msg.Conc("キャンセル。何もしないでこのまま作業をつづけます。", False)
            Case 5
                msg.NL()
                msg.Conc("上書き保存しますか。", False)
                msg.NL()
                msg.Conc("はい。上書き保存します。", False)
                msg.Conc("いいえ。保存しません。", False)
            Case 6
                msg.Conc("編集途中のデータがあります。変更を保存しますか。", True)
                msg.Conc("", False)
                msg.Conc("はい。データベースを更新して終了します。", False)
                msg.Conc("いいえ。編集途中のデータを廃棄して終了します。", False)
                msg.Conc("キャンセル。何もしないでこのまま作業をつづけます。", False)


        End Select

        Return msg.ToString()
    End Function

End Class
