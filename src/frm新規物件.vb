Option Compare Text

''' <summary>
''' Modal dialog of ファイル > 新規作成. It lists the sample plans of the system database (tbl物件基本情報 rows
''' with 計画番号 = 0) by building type, plus "*空のデータ*" for an empty plan. frmMain reads txt物件名,
''' P_サンプル物件区分 and P_サンプル物件名 after OK and loads the sample through cls物件データ.
''' </summary>
Public Class frm新規物件

    Public Const 空のデータ As String = "*空のデータ*"

    Private m_tblサンプル As New DataTable

    Public Sub New()

        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The display name of the selected building type, "" when none is selected.
    ''' </summary>
    Public ReadOnly Property P_サンプル物件区分() As String
        Get
            If lst物件区分.SelectedItem Is Nothing Then Return ""
            Return CType(lst物件区分.SelectedItem, BoxItem).DisplayMember
        End Get
    End Property

    ''' <summary>
    ''' The 物件名 of the selected sample, or "*空のデータ*" when the empty plan or nothing is selected.
    ''' </summary>
    Public ReadOnly Property P_サンプル物件名() As String
        Get
            If lstサンプル.SelectedItem Is Nothing Then Return 空のデータ
            Return lstサンプル.SelectedItem.ToString
        End Get
    End Property

    ''' <summary>
    ''' The list is read when the dialog opens, not at construction, so start-up does not depend on the
    ''' system database.
    ''' </summary>
    Private Sub frm新規物件_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True
        txt物件名.Text = ""
        Try
            DTblCearEx(m_tblサンプル)
            Using con As Common.DbConnection = MakeConnection(clsAccessInfo.GetInstance.P_SysConnectionString)
                DpfDataFill(con, m_tblサンプル, "select 物件名, 物件区分CD, 計画名称 From tbl物件基本情報 Where 計画番号=0 Order By 物件名", CommandType.Text)
            End Using
        Catch ex As Exception
            Trace.WriteLine("frm新規物件 : サンプル取得 " & ex.Message)
        End Try

        Try
            SetLstItemsEx(lst物件区分, clsシステムデータ.GetInstance.BIC建物用途区分.P_BI.ToArray)
        Catch ex As Exception
            Trace.WriteLine("frm新規物件 : 建物用途区分 " & ex.Message)
            サンプル表示(-1)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the samples of one building type, then the empty plan, and selects the first entry.
    ''' </summary>
    Private Sub サンプル表示(ByVal prm区分CD As Integer)
        lstサンプル.Items.Clear()
        If prm区分CD > 0 AndAlso m_tblサンプル.Columns.Contains("物件区分CD") Then
            For Each r As DataRow In m_tblサンプル.Select("物件区分CD=" & prm区分CD, "物件名")
                Dim s As String = DB2Str(r("物件名"))
                If s <> "" AndAlso Not lstサンプル.Items.Contains(s) Then lstサンプル.Items.Add(s)
            Next
        End If
        lstサンプル.Items.Add(空のデータ)
        lstサンプル.SelectedIndex = 0
    End Sub

    Private Sub lst物件区分_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst物件区分.SelectedIndexChanged
        If lst物件区分.SelectedItem Is Nothing Then
            サンプル表示(-1)
        Else
            サンプル表示(CType(lst物件区分.SelectedItem, BoxItem).ValueMember)
        End If
    End Sub

    Private Sub lstサンプル_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstサンプル.SelectedIndexChanged
        lbl計画名称.Text = ""
        If lstサンプル.SelectedItem Is Nothing OrElse P_サンプル物件名 = 空のデータ Then Exit Sub
        For Each r As DataRow In m_tblサンプル.Select(String.Format("物件名='{0}'", Replace(P_サンプル物件名, "'", "''")))
            lbl計画名称.Text = DB2Str(r("計画名称"))
            Exit For
        Next
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
