Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one UI thread, as the program does, and answers its modal dialogs
''' (message boxes, file dialogs, the program's own dialogs) with the answers a test queues.
''' </summary>
Public Module UI
    Private ReadOnly m_Work As New BlockingCollection(Of Action)
    Private m_Main As zenvatro.frmMain
    Private ReadOnly m_Answers As New Queue(Of Func(Of Form, Boolean))
    Private ReadOnly m_Seen As New HashSet(Of Form)
    ''' <summary>Dialogs that appeared with no answer queued: "title: text".</summary>
    Public ReadOnly Unexpected As New List(Of String)

    Sub New()
        Dim th As New Thread(AddressOf Loop処理) With {.IsBackground = True}
        th.SetApartmentState(ApartmentState.STA)
        th.Start()
    End Sub

    Private Sub Loop処理()
        Dim t As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler t.Tick, AddressOf 応答
        t.Start()
        For Each a As Action In m_Work.GetConsumingEnumerable()
            a()
        Next
    End Sub

    ''' <summary>Runs a on the UI thread and waits; an exception is thrown again here.</summary>
    Public Sub Run(a As Action)
        Dim err As Exception = Nothing
        Using done As New ManualResetEventSlim
            m_Work.Add(Sub()
                           Try
                               a()
                               Application.DoEvents()
                           Catch ex As Exception
                               err = ex
                           Finally
                               done.Set()
                           End Try
                       End Sub)
            done.Wait()
        End Using
        If err IsNot Nothing Then Throw New Exception(err.Message, err)
    End Sub

    ''' <summary>The main window, started once as the program starts it.</summary>
    Public ReadOnly Property Main As zenvatro.frmMain
        Get
            If m_Main Is Nothing Then
                Run(Sub()
                        m_Main = New zenvatro.frmMain
                        m_Main.Show()
                    End Sub)
            End If
            Return m_Main
        End Get
    End Property

    ''' <summary>Queues an answer for the next modal dialog; f returns False to leave it.</summary>
    Public Sub Answer(f As Func(Of Form, Boolean))
        SyncLock m_Answers
            m_Answers.Enqueue(f)
        End SyncLock
    End Sub

    Public Sub Reset()
        SyncLock m_Answers
            m_Answers.Clear()
            Unexpected.Clear()
        End SyncLock
    End Sub

    Public ReadOnly Property Pending As Integer
        Get
            SyncLock m_Answers
                Return m_Answers.Count
            End SyncLock
        End Get
    End Property

    Private Sub 応答(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal OrElse m_Seen.Contains(f) OrElse Not f.Visible Then Continue For
            Dim a As Func(Of Form, Boolean) = Nothing
            SyncLock m_Answers
                If m_Answers.Count > 0 Then a = m_Answers.Peek()
            End SyncLock
            If a Is Nothing Then
                m_Seen.Add(f)
                Unexpected.Add(f.Text & ": " & MessageText(f))
                If Not (Click(f, "Cancel") OrElse Click(f, "No") OrElse Click(f, "OK")) Then f.Close()
            ElseIf a(f) Then
                m_Seen.Add(f)
                SyncLock m_Answers
                    m_Answers.Dequeue()
                End SyncLock
            End If
        Next
    End Sub

    ''' <summary>The text of a message box.</summary>
    Public Function MessageText(f As Form) As String
        Dim fi As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return If(fi Is Nothing, "", CStr(fi.GetValue(f)))
    End Function

    ''' <summary>Clicks the button of f whose text starts with text.</summary>
    Public Function Click(f As Control, text As String) As Boolean
        For Each c As Control In f.Controls
            If TypeOf c Is Button AndAlso c.Text.Replace("&", "").StartsWith(text) Then
                CType(c, Button).PerformClick()
                Return True
            End If
            If c.HasChildren AndAlso Click(c, text) Then Return True
        Next
        Return False
    End Function

    ''' <summary>Answers a message box with the button that starts with button.</summary>
    Public Sub AnswerMessage(button As String, Optional seen As List(Of String) = Nothing)
        Answer(Function(f)
                   If f.GetType().Name <> "MessageBoxForm" Then Return False
                   If seen IsNot Nothing Then seen.Add(MessageText(f))
                   Return Click(f, button)
               End Function)
    End Sub

    ''' <summary>Answers a file dialog with the full path, or cancels it when path is Nothing.</summary>
    Public Sub AnswerFile(path As String)
        Answer(Function(f)
                   If f.GetType().Name <> "DialogForm" Then Return False
                   If path Is Nothing Then Return Click(f, "Cancel")
                   Dim box As ComboBox = f.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                   box.Text = path
                   Return Click(f, "Save") OrElse Click(f, "Open")
               End Function)
    End Sub

    ''' <summary>Waits on the UI thread until cond holds or the time runs out.</summary>
    Public Function WaitFor(cond As Func(Of Boolean), Optional seconds As Integer = 20) As Boolean
        Dim ok As Boolean = False
        Dim until As Date = Now.AddSeconds(seconds)
        Do
            Run(Sub() ok = cond())
            If ok OrElse Now > until Then Return ok
            Thread.Sleep(100)
        Loop
    End Function
    ''' <summary>Types text into cell (r, c) of the grid of spd as a user does (UI thread); the tab page
    ''' that holds the spread is selected first.</summary>
    Public Sub 入力(spd As FarPoint.Win.Spread.FpSpread, r As Integer, c As Integer, text As String)
        Dim p As Control = spd.Parent
        While p IsNot Nothing
            If TypeOf p Is TabPage Then CType(p.Parent, TabControl).SelectedTab = CType(p, TabPage)
            p = p.Parent
        End While
        Application.DoEvents()
        Dim g As DataGridView = spd.Controls.OfType(Of DataGridView)().First()
        g.CurrentCell = g(c, r)
        g.BeginEdit(True)
        g.EditingControl.Text = text
        g.EndEdit()
    End Sub
    ''' <summary>ファイル > 新規作成: picks building type and sample in frm新規物件, types the name, OK.</summary>
    Public Sub 新規作成(名前 As String, Optional サンプル As String = "サンプル賃貸マンション", Optional 区分 As Integer = 0)
        Answer(Function(f)
                   Dim d = TryCast(f, frm新規物件)
                   If d Is Nothing Then Return False
                   d.lst物件区分.SelectedIndex = 区分
                   d.lstサンプル.SelectedItem = サンプル
                   d.txt物件名.Text = 名前
                   d.btnOK.PerformClick()
                   Return True
               End Function)
        Run(AddressOf Main.tsmi新規作成.PerformClick)
    End Sub

    ''' <summary>Answers the next frm物件管理 with a name, a plan number and then its button.</summary>
    Public Sub 物件管理(名前 As String, 番号 As Integer, ボタン As Func(Of frm物件管理, Button), Optional 終了 As Boolean = False)
        Answer(Function(f)
                   Dim d = TryCast(f, frm物件管理)
                   If d Is Nothing Then Return False
                   d.txt物件名.Text = 名前
                   d.txtEx番号.Text = 番号.ToString
                   d.BeginInvoke(Sub()
                                     ボタン(d).PerformClick()
                                     If 終了 AndAlso d.Visible Then d.btn終了.PerformClick()
                                 End Sub)
                   Return True
               End Function)
    End Sub

    Public Sub 名前をつけて保存(名前 As String, 番号 As Integer)
        物件管理(名前, 番号, Function(d) d.btn新規保存)
        Run(AddressOf Main.tsmi名前をつけて保存.PerformClick)
    End Sub
End Module
