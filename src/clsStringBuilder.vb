Option Compare Text

''' <summary>
''' StringBuilder wrapper for messages and SQL. Append* add text as it is, *SP put a space before
''' it, Conc* add a whole line ending with CrLf. A True second argument clears the text first.
''' </summary>
Public Class clsStringBuilder
    Private m_SB As New System.Text.StringBuilder

    Public Sub Reset(ByVal prmCapacity As Integer)
        m_SB.Length = 0
        If m_SB.Capacity < prmCapacity Then m_SB.Capacity = prmCapacity
    End Sub

    Public Sub Append(ByVal prmStr As String, ByVal prmClear As Boolean)
        If prmClear Then m_SB.Length = 0
        m_SB.Append(prmStr)
    End Sub

    Public Sub AppendSP(ByVal prmStr As String, ByVal prmClear As Boolean)
        If prmClear Then m_SB.Length = 0
        m_SB.Append(" ").Append(prmStr)
    End Sub

    Public Sub AppendFormat(ByVal prmFormat As String, ByVal ParamArray args() As Object)
        m_SB.AppendFormat(prmFormat, args)
    End Sub

    Public Sub AppendFormatSP(ByVal prmFormat As String, ByVal ParamArray args() As Object)
        m_SB.Append(" ").AppendFormat(prmFormat, args)
    End Sub

    Public Sub Conc(ByVal prmStr As String, ByVal prmClear As Boolean)
        If prmClear Then m_SB.Length = 0
        m_SB.Append(prmStr).Append(ControlChars.CrLf)
    End Sub

    Public Sub ConcFormat(ByVal prmFormat As String, ByVal ParamArray args() As Object)
        m_SB.AppendFormat(prmFormat, args).Append(ControlChars.CrLf)
    End Sub

    Public Sub NL()
        m_SB.Append(ControlChars.CrLf)
    End Sub

    Public ReadOnly Property Length() As Integer
        Get
            Return m_SB.Length
        End Get
    End Property

    Public Overrides Function ToString() As String
        Return m_SB.ToString
    End Function

End Class
