' Keeps one real-estate plan's data as a single shared instance whose DataSet holds thirteen
' DataTables, each paired with a DbDataAdapter over the database table of the same name, except
' tbl租税公課, which maps to tbl税金. Loading runs 物件データ読込設定, which clears every form, has データ読込 fill
' the tables from the system or the user database and then has each form take its data with データ設定.
' Saving runs through 名前をつけて保存 or 上書保存 into データ保存. There, one transaction deletes the old base
' row, takes a fresh plan number, lets each form write its rows and has cls共通DB処理 save all
' registered tables. The sign of P_物件番号 carries state between these steps: positive for a stored
' user plan, negative for a template or a new plan. Side files named "name.plan…-zenvatro.xls" are
' copied, deleted and renamed alongside, and Option Compare Text makes every string comparison
' here ignore case.
Option Compare Text

Imports System.Data.Common
Imports System.IO

''' <summary>
''' 物件クラス
''' </summary>
Public Class cls物件データ


    '*****************************************************************
    '*****************************************************************
    ' メンバ変数

    Public Enum DB区分
        ''' <summary>
        ''' Loaded through the system connection string; データ読込 negates the plan's numbers on load,
        ''' so the result can only be saved under a new number.
        ''' </summary>
        SystemData = 0
        ''' <summary>
        ''' Loaded through the user connection con, which is also the connection データ保存 writes
        ''' through.
        ''' </summary>
        UserData = 1
    End Enum

    ''' <summary>
    ''' Set by データ読込 at the end of each successful load. 名前をつけて保存 reads it to choose the old number
    ''' when no row with the target name exists.
    ''' </summary>
    Private _P_読込Dataset As DB区分

    '*****************************************************************
    '*****************************************************************
    ' プロパティー

    Property P_読込Dataset() As DB区分
        Get
            Return _P_読込Dataset
        End Get
        Set(ByVal Value As DB区分)
            _P_読込Dataset = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting this replaces only the DataSet reference; the public tbl fields and the adapters
    ''' stay bound to the tables added in New.
    ''' </summary>
    Property P_物件Dataset() As DataSet
        Get
            Return m_物件Dataset
        End Get
        Set(ByVal Value As DataSet)
            m_物件Dataset = Value
        End Set
    End Property

    '*****************************************************************
    '*****************************************************************
    ' メンバ変数

    Dim con As DbConnection
    ''' <summary>
    ''' Receives the adapter list in New and does the final SaveDB and 削除 for データ保存.
    ''' </summary>
    Dim m_DB処理 As New cls共通DB処理

    '*****************************************************************
    '*****************************************************************
    ' DataAdapter

    ' データセット
    Dim m_StctDaAdptInfo As List(Of cls共通DB処理.StctDaAdptInfo)
    ''' <summary>
    ''' Holds all thirteen tables, so the single Clear in データ読込 empties each of them before a load.
    ''' </summary>
    Dim m_物件Dataset As New DataSet

    ''' <summary>
    ''' Each table starts empty, is added to m_物件Dataset and given its source schema in New, and is
    ''' refilled on every load.
    ''' </summary>
    Public tbl物件基本情報 As New DataTable
    Public tbl計画概要 As New DataTable
    Public tbl事業費 As New DataTable
    Public tbl自己資金 As New DataTable
    Public tbl敷金保証金 As New DataTable
    Public tbl建設協力金 As New DataTable
    Public tbl長期借入金 As New DataTable
    Public tbl営業収入 As New DataTable
    Public tbl営業支出 As New DataTable
    Public tbl不定期収支 As New DataTable
    Public tbl不定期収支_詳細 As New DataTable
    Public tbl租税公課 As New DataTable
    Public tbl減価償却 As New DataTable

    ''' <summary>
    ''' Assigned in New and paired with the table of the same suffix in m_StctDaAdptInfo.
    ''' </summary>
    Dim ta物件基本情報 As DbDataAdapter
    Dim ta計画概要 As DbDataAdapter
    Dim ta事業費 As DbDataAdapter
    Dim ta自己資金 As DbDataAdapter
    Dim ta敷金保証金 As DbDataAdapter
    Dim ta建設協力金 As DbDataAdapter
    Dim ta長期借入金 As DbDataAdapter
    Dim ta営業収入 As DbDataAdapter
    Dim ta営業支出 As DbDataAdapter
    Dim ta不定期収支 As DbDataAdapter
    Dim ta不定期収支_詳細 As DbDataAdapter
    Dim ta租税公課 As DbDataAdapter
    Dim ta減価償却 As DbDataAdapter

    '*****************************************************************
    '*****************************************************************
    '変数
    Dim iSB As clsStringBuilder
    ''' <summary>
    ''' The first base-information row of the loaded plan; it is Nothing after the empty-data
    ''' sentinel is loaded, and P_計算年 reads from it.
    ''' </summary>
    Private _P_dr物件基本情報 As System.Data.DataRow
    Private m_計算年 As Integer
    Private _P_不定期収支計算年 As Integer

    '物件区分
    Private _P_物件番号 As Integer
    Private _P_物件名 As String
    Private _P_計画番号 As Integer
    Private _P_表示計画名称 As String
    Private _P_物件用途区分CD As Integer
    Private _P_物件用途区分 As String
    ''' <summary>
    ''' データ読込 sets this to False before it does anything else. It becomes True only after a base row
    ''' has been found, or when the empty-data sentinel is chosen.
    ''' </summary>
    Private _P_物件読込完了 As Boolean

    ''' <summary>
    ''' Created when the class is first used. Because New is Private, GetInstance is the only way to
    ''' reach an instance.
    ''' </summary>
    Private Shared m_物件データ As New cls物件データ

    Property P_dr物件基本情報() As System.Data.DataRow
        Get
            Return _P_dr物件基本情報
        End Get
        Set(ByVal Value As System.Data.DataRow)
            _P_dr物件基本情報 = Value
        End Set
    End Property

    Property P_計算年() As Integer
        Get
            ' Reads 計算年 from the loaded base row on every call rather than the field the setter
            ' writes, so it needs a successful load first.
            P_計算年 = CInt(P_dr物件基本情報("計算年"))
        End Get
        Set(ByVal Value As Integer)
            m_計算年 = Value
        End Set
    End Property
    Property P_不定期収支計算年() As Integer
        Get
            Return _P_不定期収支計算年
        End Get
        Set(ByVal Value As Integer)
            _P_不定期収支計算年 = Value
        End Set
    End Property

    '物件番号
    Property P_物件番号() As Integer
        Get
            Return _P_物件番号
        End Get
        Set(ByVal Value As Integer)
            _P_物件番号 = Value
        End Set
    End Property

    '物件名
    Property P_物件名() As String
        Get
            Return _P_物件名
        End Get
        Set(ByVal Value As String)
            _P_物件名 = Value
        End Set
    End Property

    '計画番号
    Property P_計画番号() As Integer
        Get
            Return _P_計画番号
        End Get
        Set(ByVal Value As Integer)
            _P_計画番号 = Value
        End Set
    End Property

    '表示計画名称
    Property P_表示計画名称() As String
        Get
            Return _P_表示計画名称
        End Get
        Set(ByVal Value As String)
            _P_表示計画名称 = Value
        End Set
    End Property

    '物件用途区分CD
    Property P_物件用途区分CD() As Integer
        Get
            Return _P_物件用途区分CD
        End Get
        Set(ByVal Value As Integer)
            _P_物件用途区分CD = Value
        End Set
    End Property

    '物件用途区分
    Property P_物件用途区分() As String
        Get
            Return _P_物件用途区分
        End Get
        Set(ByVal Value As String)
            _P_物件用途区分 = Value
        End Set
    End Property

    '物件読込
    Property P_物件読込完了() As Boolean
        Get
            Return _P_物件読込完了
        End Get
        Set(ByVal Value As Boolean)
            _P_物件読込完了 = Value
        End Set
    End Property

    '*****************************************************************
    '*****************************************************************
    ' 関数：New
    '*****************************************************************
    Public Shared Function GetInstance() As cls物件データ
        ' Every caller gets this same object, so all forms share one set of tables and one plan
        ' number.
        Return m_物件データ
    End Function
    ''' <summary>
    ''' The tables must be in the DataSet before their schemas are read, and the adapter list must
    ''' be complete before it is handed to m_DB処理. A failure is logged and rethrown, and con is
    ''' closed either way.
    ''' </summary>
    Private Sub New()
        Try
            m_物件Dataset.Tables.Add(tbl物件基本情報)
            m_物件Dataset.Tables.Add(tbl計画概要)
            m_物件Dataset.Tables.Add(tbl事業費)
            m_物件Dataset.Tables.Add(tbl自己資金)
            m_物件Dataset.Tables.Add(tbl敷金保証金)
            m_物件Dataset.Tables.Add(tbl建設協力金)
            m_物件Dataset.Tables.Add(tbl長期借入金)
            m_物件Dataset.Tables.Add(tbl営業収入)
            m_物件Dataset.Tables.Add(tbl営業支出)
            m_物件Dataset.Tables.Add(tbl不定期収支)
            m_物件Dataset.Tables.Add(tbl不定期収支_詳細)
            m_物件Dataset.Tables.Add(tbl租税公課)
            m_物件Dataset.Tables.Add(tbl減価償却)

            ' Schemas come from the user connection, so the table layouts follow the user database
            ' even when a template is loaded later.
            con = MakeConnection()
            DpfDataFillSchemaDa作成(con, ta物件基本情報, tbl物件基本情報, "tbl物件基本情報", CommandType.TableDirect, SchemaType.Source, True)
            DpfDataFillSchemaDa作成(con, ta計画概要, tbl計画概要, "tbl計画概要", CommandType.TableDirect, SchemaType.Source, True)
            DpfDataFillSchemaDa作成(con, ta事業費, tbl事業費, "tbl事業費", CommandType.TableDirect, SchemaType.Source, True)
            DpfDataFillSchemaDa作成(con, ta自己資金, tbl自己資金, "tbl自己資金", CommandType.TableDirect, SchemaType.Source, True)
            DpfDataFillSchemaDa作成(con, ta敷金保証金, tbl敷金保証金, "tbl敷金保証金", CommandType.TableDirect, SchemaType.Source, True)
            DpfDataFillSchemaDa作成(con, ta建設協力金, tbl建設協力金, "tbl建設協力金", CommandType.TableDirect, SchemaType.Source, True)
            DpfDataFillSchemaDa作成(con, ta長期借入金, tbl長期借入金, "tbl長期借入金", CommandType.TableDirect, SchemaType.Source, True)
            DpfDataFillSchemaDa作成(con, ta営業収入, tbl営業収入, "tbl営業収入", CommandType.TableDirect, SchemaType.Source, True)
            DpfDataFillSchemaDa作成(con, ta営業支出, tbl営業支出, "tbl営業支出", CommandType.TableDirect, SchemaType.Source, True)
            DpfDataFillSchemaDa作成(con, ta不定期収支, tbl不定期収支, "tbl不定期収支", CommandType.TableDirect, SchemaType.Source, True)
            DpfDataFillSchemaDa作成(con, ta不定期収支_詳細, tbl不定期収支_詳細, "tbl不定期収支_詳細", CommandType.TableDirect, SchemaType.Source, True)
            ' The DataTable name and the database table name differ here; the select statements in
            ' データ読込 use tbl税金 as well.
            DpfDataFillSchemaDa作成(con, ta租税公課, tbl租税公課, "tbl税金", CommandType.TableDirect, SchemaType.Source, True)
            DpfDataFillSchemaDa作成(con, ta減価償却, tbl減価償却, "tbl減価償却", CommandType.TableDirect, SchemaType.Source, True)

            m_StctDaAdptInfo = New List(Of cls共通DB処理.StctDaAdptInfo)
            With (m_StctDaAdptInfo)
                ' Each entry binds an adapter to its table; SaveDB later works on the tables in
                ' this list.
                .Add(New cls共通DB処理.StctDaAdptInfo(ta物件基本情報, tbl物件基本情報, Nothing, Nothing))
                .Add(New cls共通DB処理.StctDaAdptInfo(ta計画概要, tbl計画概要, Nothing, Nothing))
                .Add(New cls共通DB処理.StctDaAdptInfo(ta事業費, tbl事業費, Nothing, Nothing))
                .Add(New cls共通DB処理.StctDaAdptInfo(ta自己資金, tbl自己資金, Nothing, Nothing))
                .Add(New cls共通DB処理.StctDaAdptInfo(ta敷金保証金, tbl敷金保証金, Nothing, Nothing))
                .Add(New cls共通DB処理.StctDaAdptInfo(ta建設協力金, tbl建設協力金, Nothing, Nothing))
                .Add(New cls共通DB処理.StctDaAdptInfo(ta長期借入金, tbl長期借入金, Nothing, Nothing))
                .Add(New cls共通DB処理.StctDaAdptInfo(ta営業収入, tbl営業収入, Nothing, Nothing))
                .Add(New cls共通DB処理.StctDaAdptInfo(ta営業支出, tbl営業支出, Nothing, Nothing))
                .Add(New cls共通DB処理.StctDaAdptInfo(ta不定期収支, tbl不定期収支, Nothing, Nothing))
                .Add(New cls共通DB処理.StctDaAdptInfo(ta不定期収支_詳細, tbl不定期収支_詳細, Nothing, Nothing))
                .Add(New cls共通DB処理.StctDaAdptInfo(ta租税公課, tbl租税公課, Nothing, Nothing))
                .Add(New cls共通DB処理.StctDaAdptInfo(ta減価償却, tbl減価償却, Nothing, Nothing))
            End With
            With (m_DB処理)
                .P_Message = False
                ' The connection, the adapter list and the caption and message strings are handed
                ' over once here and reused on every save.
                .Set接続情報(con, m_StctDaAdptInfo, "物件データの保存", "物件データを更新しました。", Nothing)
            End With

        Catch ex As Exception
            Trace.WriteLine("cls物件データ " & ex.Message)
            Throw
        Finally
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Because the function returns Integer, Return True becomes -1 and Return False becomes 0. So
    ''' -1 means loaded (or the sentinel), and 0 means failure, either from データ読込 or from an
    ''' exception. Callers test the result against 0. prm物件区分 only affects the status and title
    ''' text; when it is empty, the title uses the name looked up from P_物件用途区分CD.
    ''' </summary>
    Function 物件データ読込設定(ByVal prmDB区分 As DB区分, ByVal prm物件区分 As String, _
                          ByVal prm物件名 As String, ByVal prm計画番号 As Integer) As Integer
        ' The Finally block restores the cursor on every path, including the early returns.
        G_frmMain.Cursor = System.Windows.Forms.Cursors.WaitCursor

        Try
            表示クリア()

            ' This sentinel name resets the change flags without touching the database. Nothing is
            ' loaded, so the property type is set by hand, nothing of the previous plan is kept, and
            ' the plan is marked as a new one under the sentinel name with number -1, so, like a
            ' template, 上書保存 asks for a new name.
            If prm物件名 = "*空のデータ*" Then
                G_物件データ.P_物件用途区分 = "賃貸マンション"
                P_物件用途区分CD = 0
                P_dr物件基本情報 = Nothing
                P_表示計画名称 = ""
                P_物件番号 = -1
                P_物件名 = prm物件名
                P_計画番号 = prm計画番号
                P_物件読込完了 = True
                G_データ変更Lst.P_Changed = False
                G_データ変更Lst.P_GO = True
                G_稼働率データ検査完了 = False
                Return -1
            End If

            ' The forms have already been cleared at this point, so a failed load leaves them
            ' empty.
            If データ読込(prmDB区分, prm物件名, prm計画番号) = False Then
                StatusMessage("物件を読み込むとこができません。", MessageBoxIcon.Exclamation)
                Return 0
            End If
            ' The name and plan number are read back from the instance, which データ読込 has just set.
            StatusMessage(String.Format("物件データ　{1} - {2}  ({0})　を読み込みました。", prm物件区分, G_物件データ.P_物件名, G_物件データ.P_計画番号), MessageBoxIcon.Information)

            ' P_GO stays False while the forms are filled. Only after every データ設定 call are
            ' P_Changed cleared and P_GO set back to True.
            G_データ変更Lst.P_GO = False

            With (G_frmMain)
                If prm物件区分 <> "" Then
                    .txt事業名.Text = String.Format("物件名 = {1} - 計画番号 {2}  ( {0} )", prm物件区分, G_物件データ.P_物件名, G_物件データ.P_計画番号)
                Else
                    .txt事業名.Text = String.Format("物件名 = {1} - 計画番号 {2}  ( {0} )", GetName(PF.建物用途区分, G_物件データ.P_物件用途区分CD), G_物件データ.P_物件名, G_物件データ.P_計画番号)
                End If

                ' Depends on P_dr物件基本情報, which データ読込 sets only when a base row is found.
                .txtEx計算年.Text = CStr(G_物件データ.P_計算年)
            End With

            ' The forms are filled in the same order 表示クリア cleared them.
            G_frm計画概要.データ設定()
            G_frm事業費.データ設定()
            G_frm事業資金.データ設定()

            G_frm営業収入.データ設定()
            G_frm営業支出.データ設定()

            G_frm租税公課.データ設定()
            G_frm減価償却.データ設定()
            G_frm不定期収支.データ設定()

            G_frm稼働率等.データ設定()

            G_データ変更Lst.P_Changed = False
            G_データ変更Lst.P_GO = True
            G_稼働率データ検査完了 = False
            Return True

        Catch ex As Exception
            ' The exception is not rethrown; the caller sees 0.
            Trace.WriteLine(ex.Message)
            Return False

        Finally
            G_frmMain.Cursor = System.Windows.Forms.Cursors.Default
        End Try

    End Function

    ''' <summary>
    ''' Clears the main form and the same forms that 物件データ読込設定 fills afterwards.
    ''' </summary>
    Sub 表示クリア()
        G_frmMain.MainClear()
        G_frm計画概要.表示クリア()

        G_frm事業費.表示クリア()
        G_frm事業資金.表示クリア()

        G_frm営業収入.表示クリア()
        G_frm営業支出.表示クリア()

        G_frm租税公課.表示クリア()
        G_frm減価償却.表示クリア()
        G_frm不定期収支.表示クリア()

        G_frm稼働率等.表示クリア()
    End Sub

    ''' <summary>
    ''' The result is True only when a base row is found. The system branch negates every loaded
    ''' 物件番号 and disables 上書保存; the user branch keeps the numbers and enables it. Both branches
    ''' select the child rows by the number read from the first base row.
    ''' </summary>
    Private Function データ読込(ByVal prmDbSet As DB区分, ByVal prm物件名 As String, ByVal prm計画番号 As Integer) As Boolean
        Dim dr物件 As System.Data.DataRow = Nothing

        データ読込 = False

        P_物件読込完了 = False


        ' Empties every registered table at once, so rows from the previous plan can't be mixed
        ' into the new one.
        Call m_物件Dataset.Clear()

        ' 検査データセット
        With G_検査済データ.検査DS
            ' Lets the key columns of the check dataset hold nulls; each column named here must
            ' exist in its table.
            FieldNull許可(.tbl物件基本情報, {"物件番号"})
            FieldNull許可(.tbl計画概要, {"物件番号", "行番号"})

            FieldNull許可(.tbl事業費, {"物件番号", "テーブル番号", "行番号"})

            FieldNull許可(.tbl自己資金, {"物件番号", "行番号"})
            FieldNull許可(.tbl敷金保証金, {"物件番号", "行番号"})
            FieldNull許可(.tbl建設協力金, {"物件番号", "行番号"})
            FieldNull許可(.tbl長期借入金, {"物件番号", "行番号"})

            FieldNull許可(.tbl営業収入, {"物件番号", "行番号"})
            FieldNull許可(.tbl営業支出, {"物件番号", "行番号"})

            FieldNull許可(.tbl税金, {"物件番号", "行番号"})
            FieldNull許可(.tbl減価償却, {"物件番号", "行番号"})
        End With

        If prmDbSet = DB区分.SystemData Then
            ' Templates use their own connection, which is disposed at End Using; the shared con
            ' stays untouched.
            Using con2 As DbConnection = MakeConnection(clsAccessInfo.GetInstance.P_SysConnectionString)
                'ユーザー
                DpfDataFill(con2, ta物件基本情報, tbl物件基本情報 _
                        , String.Format("select * From tbl物件基本情報 Where 物件名='{0}' AND 計画番号={1}", Replace(prm物件名, "'", "''"), prm計画番号) _
                        , CommandType.Text)

                '物件番号の取得
                If tbl物件基本情報 Is Nothing OrElse tbl物件基本情報.Rows.Count = 0 Then
                    ' Returning here skips the updates at the end of the function, so P_物件読込完了
                    ' stays False and the change flags are not reset.
                    Return False
                End If
                ' Only the first row is used; the name and plan number are expected to identify
                ' one plan.
                dr物件 = tbl物件基本情報.Rows(0)

                Dim 物件番号 As Integer
                物件番号 = DB2Int(dr物件("物件番号"))

                DpfDataFill(con2, ta計画概要, tbl計画概要 _
                        , "Select * From tbl計画概要 Where 物件番号=" & 物件番号 _
                        , CommandType.Text)
                DpfDataFill(con2, ta事業費, tbl事業費 _
                        , "Select * From tbl事業費 Where 物件番号=" & 物件番号 _
                        , CommandType.Text)

                DpfDataFill(con2, ta自己資金, tbl自己資金 _
                        , "Select * From tbl自己資金 Where 物件番号=" & 物件番号 _
                        , CommandType.Text)
                DpfDataFill(con2, ta自己資金, tbl敷金保証金 _
                        , "Select * From tbl敷金保証金 Where 物件番号=" & 物件番号 _
                        , CommandType.Text)
                DpfDataFill(con2, ta自己資金, tbl建設協力金 _
                        , "Select * From tbl建設協力金 Where 物件番号=" & 物件番号 _
                        , CommandType.Text)
                DpfDataFill(con2, ta長期借入金, tbl長期借入金 _
                        , "Select * From tbl長期借入金 Where 物件番号=" & 物件番号 _
                        , CommandType.Text)

                DpfDataFill(con2, ta営業収入, tbl営業収入 _
                        , "Select * From tbl営業収入 Where 物件番号=" & 物件番号 _
                        , CommandType.Text)
                DpfDataFill(con2, ta営業支出, tbl営業支出 _
                        , "Select * From tbl営業支出 Where 物件番号=" & 物件番号 _
                        , CommandType.Text)

                DpfDataFill(con2, ta不定期収支, tbl不定期収支 _
                        , "Select * From tbl不定期収支 Where 物件番号=" & 物件番号 _
                        , CommandType.Text)
                DpfDataFill(con2, ta不定期収支_詳細, tbl不定期収支_詳細 _
                        , "Select * From tbl不定期収支_詳細 Where 物件番号=" & 物件番号 _
                        , CommandType.Text)


                DpfDataFill(con2, ta租税公課, tbl租税公課 _
                        , "Select * From tbl税金 Where 物件番号=" & 物件番号 _
                        , CommandType.Text)

                ' Every child table is filled with the same number before any of them is negated
                ' below.
                DpfDataFill(con2, ta減価償却, tbl減価償却 _
                        , "Select * From tbl減価償却 Where 物件番号=" & 物件番号 _
                        , CommandType.Text)

                '旧物件番号の変更
                物件番号変更(物件番号, tbl物件基本情報)
                物件番号変更(物件番号, tbl計画概要)

                物件番号変更(物件番号, tbl事業費)

                物件番号変更(物件番号, tbl自己資金)
                物件番号変更(物件番号, tbl敷金保証金)
                物件番号変更(物件番号, tbl建設協力金)
                物件番号変更(物件番号, tbl長期借入金)


                物件番号変更(物件番号, tbl営業収入)
                物件番号変更(物件番号, tbl営業支出)

                物件番号変更(物件番号, tbl不定期収支)
                物件番号変更(物件番号, tbl不定期収支_詳細)

                物件番号変更(物件番号, tbl租税公課)
                物件番号変更(物件番号, tbl減価償却)

                ' 新しい物件番号を-にして設定

                P_物件番号 = -物件番号
            End Using
            ' A template can't be overwritten in place. For example, template number 5 ends as -5
            ' in every loaded row and in P_物件番号, and the overwrite menu is turned off.
            G_frmMain.tsmi上書保存.Enabled = False
            P_読込Dataset = DB区分.SystemData
            データ読込 = True
        Else
            Try
                ' The shared connection is opened for this load only, and the Finally block closes
                ' it again.
                con.Open()
                'ユーザー
                DpfDataFill(con, ta物件基本情報, tbl物件基本情報 _
                        , String.Format("select * From tbl物件基本情報 Where 物件名='{0}' AND 計画番号={1}", Replace(prm物件名, "'", "''"), prm計画番号) _
                        , CommandType.Text)

                '物件番号の取得
                If tbl物件基本情報 Is Nothing OrElse tbl物件基本情報.Rows.Count = 0 Then
                    データ読込 = False
                    ' Unlike the system branch, this leaves through Finally and reaches the end of
                    ' the function. There dr物件 is still Nothing, so the result is False, but the
                    ' name and change flags are still set.
                    Exit Try
                End If
                ' As in the system branch, only the first matching base row is used.
                dr物件 = tbl物件基本情報.Rows(0)

                Dim 物件番号 As Integer
                物件番号 = DB2Int(dr物件("物件番号"))

                DpfDataFill(con, ta計画概要, tbl計画概要 _
                        , "Select * From tbl計画概要 Where 物件番号=" & 物件番号 _
                        , CommandType.Text)

                DpfDataFill(con, ta事業費, tbl事業費 _
                        , "Select * From tbl事業費 Where 物件番号=" & 物件番号 _
                        , CommandType.Text)

                DpfDataFill(con, ta自己資金, tbl自己資金 _
                        , "Select * From tbl自己資金 Where 物件番号=" & 物件番号 _
                        , CommandType.Text)
                DpfDataFill(con, ta自己資金, tbl敷金保証金 _
                        , "Select * From tbl敷金保証金 Where 物件番号=" & 物件番号 _
                        , CommandType.Text)
                DpfDataFill(con, ta自己資金, tbl建設協力金 _
                        , "Select * From tbl建設協力金 Where 物件番号=" & 物件番号 _
                        , CommandType.Text)
                DpfDataFill(con, ta長期借入金, tbl長期借入金 _
                        , "Select * From tbl長期借入金 Where 物件番号=" & 物件番号 _
                        , CommandType.Text)

                DpfDataFill(con, ta営業収入, tbl営業収入 _
                        , "Select * From tbl営業収入 Where 物件番号=" & 物件番号 _
                        , CommandType.Text)
                DpfDataFill(con, ta営業支出, tbl営業支出 _
                        , "Select * From tbl営業支出 Where 物件番号=" & 物件番号 _
                        , CommandType.Text)

                DpfDataFill(con, ta不定期収支, tbl不定期収支 _
                        , "Select * From tbl不定期収支 Where 物件番号=" & 物件番号 _
                        , CommandType.Text)
                DpfDataFill(con, ta不定期収支_詳細, tbl不定期収支_詳細 _
                        , "Select * From tbl不定期収支_詳細 Where 物件番号=" & 物件番号 _
                        , CommandType.Text)


                DpfDataFill(con, ta租税公課, tbl租税公課 _
                        , "Select * From tbl税金 Where 物件番号=" & 物件番号 _
                        , CommandType.Text)

                DpfDataFill(con, ta減価償却, tbl減価償却 _
                        , "Select * From tbl減価償却 Where 物件番号=" & 物件番号 _
                        , CommandType.Text)
                ' 新しい物件番号を設定
                P_物件番号 = 物件番号
                ' A plan from the user database keeps its positive number, and 上書保存 is enabled for
                ' it.
                G_frmMain.tsmi上書保存.Enabled = True
                P_読込Dataset = DB区分.UserData
                データ読込 = True
            Catch ex As Exception
                データ読込 = False
                Trace.WriteLine(ex.Message)
                Throw
            Finally
                con.Close()
            End Try

        End If

        ' These are set whenever the end of the function is reached, including a user-branch miss
        ' with no base row.
        P_物件名 = prm物件名
        P_計画番号 = prm計画番号

        If dr物件 IsNot Nothing Then
            ' The type code, type name, display name and base row all come from the same first
            ' row.
            P_物件用途区分CD = DB2Int(dr物件("物件区分CD"))
            P_物件用途区分 = GetName(PF.建物用途区分, P_物件用途区分CD)
            P_表示計画名称 = DB2Str(dr物件("計画名称"))
            P_dr物件基本情報 = dr物件

            P_物件読込完了 = True
            データ読込 = True
        Else
            データ読込 = False
        End If

        ' Loading counts as no change, and change tracking is switched back on.
        G_データ変更Lst.P_Changed = False
        G_データ変更Lst.P_GO = True
    End Function
    ''' <summary>
    ''' Negates 物件番号 on every row that still holds the positive number. For example, with 5, rows
    ''' holding 5 become -5; rows already holding -5 no longer match, so a second call changes
    ''' nothing.
    ''' </summary>
    Private Sub 物件番号変更(ByVal prm物件番号 As Integer, ByRef prmDataTable As DataTable)
        Dim dr物件基本情報 As DataRow

        Dim m_dr() As DataRow
        ' The filter compares numbers, so the integer is put into the expression as it stands.
        m_dr = prmDataTable.Select("物件番号=" & prm物件番号)


        For Each dr物件基本情報 In m_dr
            '- にする
            dr物件基本情報("物件番号") = -prm物件番号
        Next
    End Sub
    ''' <summary>
    ''' Sets AllowDBNull on each named column; a name the table lacks makes Columns return Nothing
    ''' and the loop fails.
    ''' </summary>
    Private Sub FieldNull許可(ByRef prmDataTable As DataTable, ByVal prm列名s() As String)
        Dim s_列名 As String
        For Each s_列名 In prm列名s
            prmDataTable.Columns(s_列名).AllowDBNull = True
        Next
    End Sub

    '*****************************************************************
    '*****************************************************************
    ' 関数：保存
    '*****************************************************************
    Function 名前をつけて保存(ByVal prm新物件名 As String _
                           , ByVal prm新計画番号 As Integer _
                           ) As Integer
        Dim result As DialogResult
        Dim ret As Integer
        Dim old物件番号 As Integer
        Dim i_物件番号 As Integer


        ' Returned as it is when the user declines, or when データ保存 does not report success.
        ret = Row変更.変更無

        ' The same name and plan number as the loaded, stored plan means an overwrite, with its own
        ' confirmation. A new plan (negative number) already carries its new name.
        If 0 < P_物件番号 AndAlso P_物件名 = prm新物件名 AndAlso P_計画番号 = prm新計画番号 Then
            Return 上書保存()
        End If

        ' old物件番号の取得
        old物件番号 = CInt(列値取得(String.Format("select 物件番号 from tbl物件基本情報 where 物件名='{0}' and 計画番号={1}", _
                        Replace(prm新物件名, "'", "''"), prm新計画番号)))
        ' Any non-zero number read back counts as True here, so a non-zero number means a stored
        ' plan already has the target name and plan number.
        If old物件番号 Then
            result = MyMessageBox("同名の物件データがあります。上書き保存しますか", "", _
                MessageBoxButtons.YesNo, MessageBoxIcon.Information, True)
            If result <> System.Windows.Forms.DialogResult.Yes Then Return CInt(ret)
        Else
            ' No stored row has the target key. A user plan passes -1 and a template passes its
            ' negative P_物件番号, so データ保存 deletes no stored row in either case.
            If P_読込Dataset = DB区分.UserData Then
                old物件番号 = -1
            Else
                old物件番号 = P_物件番号
            End If
            ' Turns 0 into -1 so that the next step assigns a fresh plan number.
            If prm新計画番号 = 0 Then prm新計画番号 = -1
        End If

        ' A plan number of 0 or less is replaced by the highest number stored for this name plus
        ' one. For example, if that name has plans 1 and 3, the new plan is 4.
        If prm新計画番号 <= 0 Then prm新計画番号 = 最大値取得("tbl物件基本情報", "計画番号", _
                        String.Format("物件名='{0}'", Replace(prm新物件名, "'", "''"))) + 1

        '稼働率テキストボックスの更新
        Dim s_DataBind稼働率番号 As String = G_frm稼働率等.txt読込稼働率番号.Text
        If s_DataBind稼働率番号 <> "" Then
            ' The text is expected to read "name.plan…". For example, "A.1.x" saved as B plan 2
            ' becomes "B.2.x"; the text needs at least one "." for index 1 to exist.
            Dim sv稼働率番号() As String = Split(s_DataBind稼働率番号, ".")

            sv稼働率番号(0) = prm新物件名
            sv稼働率番号(1) = CStr(prm新計画番号)

            Dim s_DataBind稼働率番号_new1 As String
            s_DataBind稼働率番号_new1 = Join(sv稼働率番号, ".")

            G_frm稼働率等.txt読込稼働率番号.Text = s_DataBind稼働率番号_new1
        End If

        ' データ保存
        Dim s旧物件名番号 As String = String.Format("{0}.{1}", P_物件名, P_計画番号)
        ' The value returned is the Row変更 result cast to Integer, not a plan number.
        i_物件番号 = データ保存(old物件番号, prm新物件名, prm新計画番号)

        ' Files under the target key are removed first because File.Copy without overwrite throws
        ' when the target exists; then the files under the old key are copied to the new key.
        If i_物件番号 = 1 Then
            '稼働率ファイルの削除
            稼働率ファイルの削除(String.Format("{0}.{1}", prm新物件名, prm新計画番号))
            稼働率ファイルコピー(s旧物件名番号, String.Format("{0}.{1}", prm新物件名, prm新計画番号))

            ' データ保存 has already set P_物件名 and P_計画番号 to the new key, so the plan is reloaded from
            ' the user database under that key, and success returns -1.
            If G_物件データ.物件データ読込設定(DB区分.UserData, String.Empty, P_物件名, P_計画番号) <> 0 _
                Then
                StatusMessage("正常にデータを保存しました。", MessageBoxIcon.Information)
                Return Row変更.変更有
            Else
                StatusMessage("データの再読込に失敗しました。システムエラー。", MessageBoxIcon.Error)
                Return Row変更.変更無
            End If
        End If

        Return CInt(ret)
    End Function

    '*****************************************************************
    '*****************************************************************
    ' 関数：上書保存
    '*****************************************************************
    Function 上書保存() As Integer
        ' Returns the Row変更 result as an Integer; nothing is saved when no change is flagged or
        ' the user declines.
        Dim result As DialogResult
        Dim bl_result As mdlDB.Row変更
        Dim i_prm As Integer

        bl_result = Row変更.変更無

        Try
            ' チェックデータがない
            If G_データ変更Lst.P_Changed = False Then
                StatusMessage("データに変更がありません。", MessageBoxIcon.Information)
                Exit Try
            End If

            result = MyMessageBox(GetMsg(MSG.上書保存確認), "物件の上書き保存" _
                     , MessageBoxButtons.YesNo, MessageBoxIcon.Information, True)
            If result = System.Windows.Forms.DialogResult.Yes Then
                ' A positive number makes データ保存 delete the stored base row before it writes the
                ' plan again under a fresh number.
                i_prm = P_物件番号
                bl_result = データ保存(i_prm, P_物件名, P_計画番号)
                If bl_result = Row変更.変更有 Then
                    StatusMessage("正常にデータを保存しました。", MessageBoxIcon.Information)
                    Return CInt(bl_result)
                End If
                StatusMessage("データの保存に失敗しました。", MessageBoxIcon.Exclamation)
            End If

        Catch ex As Exception
            Trace.WriteLine(ex.Message)
            bl_result = Row変更.エラー
            ' The exception is rethrown, so the エラー value set on the line above never reaches the
            ' caller.
            Throw

        End Try

        Return CInt(bl_result)
    End Function

    '*****************************************************************
    '*****************************************************************
    ' 関数：保存
    '*****************************************************************
    Function データ保存(ByVal prm旧物件番号 As Integer, ByVal prm物件名 As String, ByVal prm計画番号 As Integer) As Integer
        ' All writes share one transaction. It is committed only when ret is not エラー at the end,
        ' so a failed form save also undoes the deletion of the old base row.
        Dim ret As mdlDB.Row変更
        Dim trs As DbTransaction = Nothing


        ret = Row変更.変更無

        Try

            ' The constructor closed con, so it is reopened here and closed again in Finally.
            If con.State = ConnectionState.Closed Then con.Open()
            trs = con.BeginTransaction()

            ' Only a positive number deletes a stored base row. Template numbers are negative, and
            ' -1 means there is no old row.
            If 0 < prm旧物件番号 Then
                ' 消しておく
                mdlDB.CmdExecNonQuery(con, trs, String.Format("delete from tbl物件基本情報 where 物件番号={0}", prm旧物件番号))
            End If

            ' From here on, every Exit Try after a failed form save returns エラー and rolls back.
            ret = Row変更.エラー

            ' Every save, including an overwrite, gives the plan a fresh number, and the forms
            ' write their rows under it.
            Dim i_物件番号 As Integer
            ' 物件番号の取得
            i_物件番号 = 新規物件番号取得()

            ' テーブル計画概要
            If G_frm計画概要.データ保存(i_物件番号, prm物件名, prm計画番号) = False Then Exit Try
            ' テーブル事業費
            If G_frm事業費.データ保存(i_物件番号) = False Then Exit Try
            If G_frm事業資金.データ保存(i_物件番号) = False Then Exit Try
            If G_frm営業収入.データ保存(i_物件番号) = False Then Exit Try
            If G_frm営業支出.データ保存(i_物件番号) = False Then Exit Try
            If G_frm不定期収支.データ保存(i_物件番号) = False Then Exit Try
            If G_frm租税公課.データ保存(i_物件番号) = False Then Exit Try
            If G_frm減価償却.データ保存(i_物件番号) = False Then Exit Try

            ' The filter names the new number, and SaveDB then writes through the open
            ' transaction.
            m_DB処理.SetDataFilter("物件番号=" & i_物件番号)
            ret = m_DB処理.SaveDB(con, trs)

            If ret = Row変更.変更有 Then
                ' 削除 receives the old number as a filter, for example "物件番号 =-5" after a template
                ' load. Only when it returns True are the DataSet's changes accepted.
                If (m_DB処理.削除("物件番号 =" & prm旧物件番号) = True) Then
                    Call m_物件Dataset.AcceptChanges()
                End If
                ' 新しい物件番号を設定
                P_物件番号 = i_物件番号
                P_物件名 = prm物件名
                P_計画番号 = prm計画番号
            End If

            ' An Exit Try after a failed form save skips this line, so the change flag stays set.
            G_データ変更Lst.P_Changed = False
        Catch ex As Exception
            Trace.WriteLine(ex.Message)
            ' Rolling back here and clearing trs keeps the Finally block from committing or
            ' rolling back a second time.
            If trs IsNot Nothing Then
                trs.Rollback()
                trs = Nothing
            End If
            StatusMessage("データの保存に失敗しました。", MessageBoxIcon.Error)
            ret = Row変更.エラー
        Finally
            If trs IsNot Nothing Then
                ' ret is 変更有 or 変更無 from SaveDB when every form saved, and エラー after an Exit Try
                ' or a caught exception.
                If ret = Row変更.エラー Then trs.Rollback() Else trs.Commit()
                trs = Nothing
            End If

            con.Close()
            ' Restores the cursor that 物件データ読込設定 may have left as a wait cursor.
            G_frmMain.Cursor = System.Windows.Forms.Cursors.Default
        End Try

        Return CInt(ret)
    End Function

    ''' <summary>
    ''' Returns the smallest unused positive number by walking the stored numbers in ascending
    ''' order. With 1, 2 and 4 stored, the counter reaches 3, finds 3 &lt; 4 and returns 3. With 1,
    ''' 2 and 3 stored, the loop ends at 3 and the result is 4. With no rows, the result is 1.
    ''' </summary>
    Private Function 新規物件番号取得() As Integer
        Dim index As Integer = -1
        Dim insert_flag As Boolean
        Dim dr物件 As System.Data.DataRow
        Dim i物件番号 As Integer
        Dim dt物件番号 As New DataTable

        DpfDataFillEx(dt物件番号 _
                , "select 物件番号 from tbl物件基本情報 order by 物件番号", CommandType.Text)

        insert_flag = False
        i物件番号 = 0

        For Each dr物件 In dt物件番号.Rows
            i物件番号 += 1

            ' The first stored number larger than the counter shows a gap at the counter's value.
            If i物件番号 < dr物件("物件番号") Then
                index = i物件番号
                insert_flag = True

                Exit For
            ElseIf dr物件("物件番号") < i物件番号 Then
                ' ありえない
                StatusMessage("新規物件番号の取得に失敗しました。システムエラー。", MessageBoxIcon.Error)
            End If

        Next

        ' With no gap found, the number after the count of rows is used.
        If insert_flag = False Then
            ' 挿入でも追加
            index = i物件番号 + 1
        End If

        Return index
    End Function

    ''' <summary>
    ''' Swaps the leading characters, as many as the old name has, for the new name. Example: old
    ''' "A.1", new "B.2", file "A.1.x-zenvatro.xls" becomes "B.2.x-zenvatro.xls". DBPath must end with
    ''' a path separator, and File.Move throws if the target exists.
    ''' </summary>
    Sub 稼働率ファイルの名前変更(ByVal prm旧名前 As String, ByVal prm新名前 As String)
        Dim listfile As String
        Dim files As String()
        Dim f As String
        Dim orgFileName As String
        Dim newFileName As String
        Dim 物件名長さ As Integer

        物件名長さ = prm旧名前.Length

        ' For example, old name "A.1" gives the pattern "A.1*-zenvatro.xls".
        listfile = prm旧名前 + "*" + "-zenvatro.xls"
        ' With a three-letter extension in the pattern, Directory.GetFiles also matches longer
        ' extensions, so "-zenvatro.xlsx" files are picked up too.
        files = Directory.GetFiles(DBPath, listfile)

        For Each f In files
            orgFileName = Path.GetFileName(f)

            newFileName = prm新名前 + orgFileName.Remove(0, 物件名長さ)
            File.Move(f, DBPath + newFileName)

        Next
    End Sub
    ''' <summary>
    ''' Called with "name.plan", so for example "B.2" deletes the files matching
    ''' "B.2.*-zenvatro.xls" in DBPath.
    ''' </summary>
    Sub 稼働率ファイルの削除(ByVal prm物件名 As String)
        Dim listfile As String
        Dim files As String()
        Dim f As String
        Dim orgFileName As String

        listfile = prm物件名 + ".*" + "-zenvatro.xls"
        files = Directory.GetFiles(DBPath, listfile)

        For Each f In files
            orgFileName = Path.GetFileName(f)
            File.Delete(f)
        Next
    End Sub
    ''' <summary>
    ''' The destination name is the new key plus the part of the file name after the source key.
    ''' Example: "A.1.x-zenvatro.xls" copied to "B.2" becomes "B.2.x-zenvatro.xls".
    ''' </summary>
    Sub 稼働率ファイルコピー(ByVal prmコピー元物件名番号 As String, ByVal prm新物件名番号 As String)
        Dim listfile As String
        Dim files As String()
        Dim f As String
        Dim orgFileName As String
        Dim コピー先ファイル As String
        Dim 物件名長さ As Integer

        物件名長さ = prmコピー元物件名番号.Length

        listfile = prmコピー元物件名番号 + "*" + "-zenvatro.xls"
        files = Directory.GetFiles(DBPath, listfile)

        For Each f In files
            orgFileName = Path.GetFileName(f)
            コピー先ファイル = DBPath + prm新物件名番号 + orgFileName.Remove(0, 物件名長さ)
            ' Called only after 稼働率ファイルの削除 has removed files under the new key, so a copy whose
            ' target name was among those files finds no file in the way.
            File.Copy(f, コピー先ファイル)
        Next
    End Sub

End Class
