' Appends profiling trace messages to PROFILE.LOG in GLB.DBPath, flushing after every write.
' WriteLine sets NeedIndent so the next Write begins a timestamped, indented line; Dispose closes
' the file.
Option Compare Text

Imports System.IO
Imports System.Text

Public Class ProfileTraceListener : Inherits Diagnostics.TraceListener
    Private m_StreamWriter As StreamWriter

    Public Sub New()
        ' True opens in append mode, so earlier log contents are kept.
        m_StreamWriter = New StreamWriter(GLB.DBPath + "PROFILE.LOG", True, Encoding.Default)

    End Sub

    Public Overloads Overrides Sub Write(ByVal prmMessage As String)
        If NeedIndent Then
            m_StreamWriter.Write("[" & Now.ToString & " " & Now.Millisecond & "] ")
            WriteIndent()
        End If

        m_StreamWriter.Write(prmMessage)
        ' Flushing each message puts it on disk at once.
        m_StreamWriter.Flush()
    End Sub

    Public Overloads Overrides Sub WriteLine(ByVal prmMessage As String)
        Write(prmMessage + vbCrLf)
        ' The base WriteIndent clears this flag, so only a line's first Write is stamped.
        NeedIndent = True
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso m_StreamWriter IsNot Nothing Then
            m_StreamWriter.Close()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
