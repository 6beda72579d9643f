Option Compare Text

''' <summary>
''' Paths, trace switches, row colours and the calculation result store shared by the whole
''' program. The members are Shared and the project imports this class, so files use them
''' unqualified. Each path ends with a separator, so file names are simply appended.
''' </summary>
Public NotInheritable Class GLB

    Public Shared DBPath As String
    Public Shared DataPath As String
    Public Shared ImagesPath As String

    Public Shared 診断メッセージ表示可否 As BooleanSwitch
    Public Shared 診断メッセージ閾値 As TraceSwitch

    '計算結果シートの行の色
    Public Shared ReadOnly COLOR_GREY As Color = Color.FromArgb(230, 230, 230)
    Public Shared ReadOnly COLOR_BLUE As Color = Color.FromArgb(220, 235, 255)
    Public Shared ReadOnly COLOR_YELLOW As Color = Color.FromArgb(255, 255, 210)
    Public Shared ReadOnly COLOR_GREEN As Color = Color.FromArgb(220, 255, 220)
    Public Shared ReadOnly COLOR_PINK As Color = Color.FromArgb(255, 225, 235)

    ''' <summary>
    ''' Last row index of the result layout; 0 or less means nothing has been calculated.
    ''' </summary>
    Public Shared 項目MaxIdx As Integer
    ''' <summary>
    ''' (layout row, column): column 1 is the construction period and 1 + n is year n.
    ''' </summary>
    Public Shared 計算値(,) As Double
    ''' <summary>
    ''' Number of years held in 計算値 after the last calculation.
    ''' </summary>
    Public Shared 計算年 As Integer

    ' Made by the type initializer, so the paths are set before any member is first read.
    Private Shared ReadOnly m_GLB As New GLB

    Private Sub New()
        Dim base As String = AppDomain.CurrentDomain.BaseDirectory
        Dim sep As String = IO.Path.DirectorySeparatorChar
        DBPath = IO.Path.Combine(base, "DB") & sep
        DataPath = IO.Path.Combine(base, "Data") & sep
        ImagesPath = IO.Path.Combine(base, "Images") & sep
    End Sub

    Public Shared Function GetInstance() As GLB
        Return m_GLB
    End Function

End Class
