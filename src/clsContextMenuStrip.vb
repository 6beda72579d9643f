' Attaches a right-click menu to one sheet of a FarPoint spread that inserts, copies, cuts,
' pastes, clears or deletes whole rows. CellClick records the clicked row, and each menu handler
' acts on that row only when P_Init is True and the row lies within the SetRowRange bounds,
' inclusive. Copy and cut only remember a source row; paste copies its values onto the active row
' and, after a cut, clears the source. Cut, paste, clear and delete set P_Changed on the object
' given to SetEvent, so SetEvent must be called before those items are used.
Option Compare Text
Option Strict Off
Option Explicit On
Imports FarPoint.Win.Spread
Public Class clsContextMenuStrip
    ''' <summary>
    ''' Every handler, including CellClick, exits while this is False, so the active row is not
    ''' tracked until P_Init is set.
    ''' </summary>
    Private blninit As Boolean
    Private m_clsSetChanged As clsSetChanged
    ''' <summary>
    ''' コンテクストメニューを使用するスプレッド
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Private WithEvents m_Spd As FarPoint.Win.Spread.FpSpread
    ''' <summary>
    ''' コンテクストメニューを使用するスプレッドのシート
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Private WithEvents m_Sheet As SheetView
    ''' <summary>
    ''' 　ContextMenuStrip
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ContextMenuStrip As New System.Windows.Forms.ContextMenuStrip

    Private WithEvents m_tsmi挿入 As New System.Windows.Forms.ToolStripMenuItem
    Private WithEvents m_tsmiコピー As New System.Windows.Forms.ToolStripMenuItem
    Private WithEvents m_tsmi切取 As New System.Windows.Forms.ToolStripMenuItem
    Private WithEvents m_tsmi貼付 As New System.Windows.Forms.ToolStripMenuItem
    Private WithEvents m_tsmiクリア As New System.Windows.Forms.ToolStripMenuItem
    Private WithEvents m_tsmi削除 As New System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' These bounds form an inclusive row range for menu actions; the defaults cover rows 0 through
    ''' 999.
    ''' </summary>
    Private m_FromRow As Integer = 0
    Private m_ToRow As Integer = 999

    'シートのアクティブ状態を保持
    Private m_activeRow As Integer

    'コピー元を保持
    Private m_コピー元 As Integer = -1
    ''' <summary>
    ''' True after copy, False after cut. Before any copy or cut, there is no source (-1) and the mode
    ''' is cut.
    ''' </summary>
    Private m_コピー中 As Boolean

    Public Property P_Init() As Boolean
        Get
            Return blninit
        End Get
        Set(ByVal Value As Boolean)
            blninit = Value
        End Set
    End Property
    Public Sub New(ByRef prmSpd As FarPoint.Win.Spread.FpSpread, ByVal prmShtIdx As Integer)
        m_Spd = prmSpd
        ' prmShtIdx indexes the spread's Sheets collection, so it must name an existing sheet.
        m_Sheet = prmSpd.Sheets(prmShtIdx)
        'ContextMenuStripの設定
        m_Spd.ContextMenuStrip = m_ContextMenuStrip

        'メニュータイトルの設定
        m_tsmi挿入.Text = "挿入"
        m_tsmiコピー.Text = "コピー"
        m_tsmi切取.Text = "切取"
        m_tsmi貼付.Text = "貼付"
        m_tsmiクリア.Text = "クリア"
        m_tsmi削除.Text = "削除"
        'メニュー項目の追加
        m_ContextMenuStrip.Items.Add(m_tsmi挿入)
        m_ContextMenuStrip.Items.Add(New System.Windows.Forms.ToolStripSeparator)
        m_ContextMenuStrip.Items.Add(m_tsmiコピー)
        m_ContextMenuStrip.Items.Add(m_tsmi切取)
        m_ContextMenuStrip.Items.Add(m_tsmi貼付)
        m_ContextMenuStrip.Items.Add(m_tsmiクリア)
        m_ContextMenuStrip.Items.Add(New System.Windows.Forms.ToolStripSeparator)
        m_ContextMenuStrip.Items.Add(m_tsmi削除)
    End Sub

    Private Sub FpSpead_CellClick(ByVal sender As Object, _
        ByVal e As FarPoint.Win.Spread.CellClickEventArgs) Handles m_Spd.CellClick
        If Not blninit Then Exit Sub
        m_activeRow = e.Row
    End Sub
    ''' <summary>
    ''' 明細部の行番号の範囲
    ''' </summary>
    ''' <param name="prmFrom"></param>
    ''' <param name="prmToRow"></param>
    ''' <remarks></remarks>
    Public Sub SetRowRange(ByVal prmFrom As Integer, Optional ByVal prmToRow As Integer = 999)
        m_FromRow = prmFrom
        m_ToRow = prmToRow
    End Sub
    ''' <summary>
    ''' メニュークリック後の処理設定
    ''' </summary>
    ''' <param name="prmSetChanged"></param>
    ''' <remarks></remarks>
    Public Sub SetEvent(ByVal prmSetChanged As clsSetChanged)
        m_clsSetChanged = prmSetChanged
    End Sub
    ''' <summary>
    ''' 挿入
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsmi挿入_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_tsmi挿入.Click
        If Not blninit Then Exit Sub
        '明細部の範囲内である場合
        If m_activeRow >= m_FromRow Then
            If m_ToRow < m_activeRow Then Exit Sub
            ' This is captured before AddRows, so it holds the original last index. With 20 rows
            ' it is 19: AddRows makes 21 rows, RemoveRows then drops index 17, and the sheet ends
            ' with 20 rows again.
            Dim row_cnt As Integer = m_Sheet.RowCount - 1
            m_Spd.SuspendLayout()
            '行の挿入
            m_Sheet.AddRows(m_activeRow, 1)
            '合計行の分を、最終行のエクセルからの更新結果を消去
            Call m_Sheet.RemoveRows(row_cnt - 2, 1)

            m_Spd.ResumeLayout()

        End If
    End Sub
    ''' <summary>
    ''' コピー
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsmiコピー_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_tsmiコピー.Click
        If Not blninit Then Exit Sub
        '明細部の範囲内である場合
        If m_activeRow >= m_FromRow Then
            If m_ToRow < m_activeRow Then Exit Sub
            m_コピー元 = m_activeRow   'コピー元を格納
            ' Copy records the source row only and does not set the changed flag.
            m_コピー中 = True
        End If
    End Sub
    ''' <summary>
    ''' 切り取り
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsmi切取_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_tsmi切取.Click
        If Not blninit Then Exit Sub
        '明細部の範囲内である場合
        If m_activeRow >= m_FromRow Then
            If m_ToRow < m_activeRow Then Exit Sub
            m_コピー元 = m_activeRow   'コピー元を格納
            m_コピー中 = False
            ' The flag is set at cut time, although the source row stays intact until paste clears
            ' it.
            m_clsSetChanged.P_Changed = True    '変更フラグON
        End If
    End Sub
    ''' <summary>
    ''' 貼り付け
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsmi貼付_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_tsmi貼付.Click
        If Not blninit Then Exit Sub
        '明細部の範囲内である場合
        If m_activeRow >= m_FromRow Then
            If m_ToRow < m_activeRow Then Exit Sub
            If m_コピー元 < 0 Then Exit Sub
            'コピーだった場合
            If m_コピー中 Then
                CopyLine(m_Sheet, m_コピー元, m_activeRow)
            Else
                ' Values are copied before ClearRange so the cut row's data reaches the target
                ' first. m_コピー元 is not reset, so a later paste copies from the same row again.
                CopyLine(m_Sheet, m_コピー元, m_activeRow)
                '切取だった場合は、元行をクリア
                m_Sheet.ClearRange(m_コピー元, 0, 1, m_Sheet.ColumnCount, True)
            End If
            m_clsSetChanged.P_Changed = True    '変更フラグON
        End If
    End Sub
    ''' <summary>
    ''' クリア
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub m_tsmiクリア_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_tsmiクリア.Click
        If Not blninit Then Exit Sub
        '明細部の範囲内である場合
        If m_activeRow >= m_FromRow Then
            If m_ToRow < m_activeRow Then Exit Sub
            'クリア
            m_Sheet.ClearRange(m_activeRow, 0, 1, m_Sheet.ColumnCount, True)
            m_clsSetChanged.P_Changed = True    '変更フラグON 
        End If
    End Sub
    ''' <summary>
    ''' 削除
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsmi削除_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_tsmi削除.Click
        If Not blninit Then Exit Sub
        '明細部の範囲内である場合

        If m_activeRow >= m_FromRow Then
            If m_ToRow < m_activeRow Then Exit Sub
            ' With 20 rows this is 19: RemoveRows leaves 19 rows, and AddRows at index 19 appends
            ' a blank row, so the count returns to 20.
            Dim row_cnt As Integer = m_Sheet.RowCount - 1
            '行の削除
            m_Sheet.RemoveRows(m_activeRow, 1)
            '合計行の分を、最終行のエクセルからの更新結果を消去
            Call m_Sheet.AddRows(row_cnt, 1)
            m_clsSetChanged.P_Changed = True    '変更フラグON 
        End If
    End Sub
    ''' <summary>
    ''' 行のコピー
    ''' </summary>
    ''' <param name="Sheet"></param>
    ''' <param name="FromRow"></param>
    ''' <param name="ToRow"></param>
    ''' <remarks></remarks>
    Private Sub CopyLine(ByRef Sheet As SheetView, _
                         ByVal FromRow As Integer, _
                         ByVal ToRow As Integer)

        ' Copies values only, for columns 0 through the sheet's last column holding data. Cells of
        ' the target row beyond that column are left as they were.
        For column As Integer = 0 To Sheet.GetLastNonEmptyColumn(NonEmptyItemFlag.Data)
            Sheet.Cells(ToRow, column).Value = Sheet.Cells(FromRow, column).Value
        Next column

    End Sub
End Class
