' Stand-in for the outside library SYRIREX, which can't be had here (nor can its target, the
' Windows event log). It holds only the members that JALDENIA calls. Write appends one line to
' <temp folder>/<log name>.log instead of writing to the event log.
Namespace SYRIREX

    Public Class SYRIREXTypes

        Public Enum errSourceCode
            DEBUG
        End Enum

    End Class

    Public Class EventLogTool

        Public Enum LogLevel
            Debug = 1
        End Enum

        Private ReadOnly source As String
        Private ReadOnly logName As String

        ' The level is taken as the real library takes it; this stand-in records every entry.
        Public Sub New(ByVal source As String, ByVal level As LogLevel, ByVal logName As String)
            Me.source = source
            Me.logName = logName
        End Sub

        Public Sub Write(ByVal message As String, ByVal entryType As System.Diagnostics.EventLogEntryType, ByVal code As SYRIREXTypes.errSourceCode)
            Dim line As String = String.Join(vbTab, Now.ToString("yyyy-MM-dd HH:mm:ss"), source, entryType.ToString(), code.ToString(), message.Replace(vbCrLf, " ").Replace(vbLf, " "))
            System.IO.File.AppendAllText(System.IO.Path.Combine(System.IO.Path.GetTempPath(), logName & ".log"), line & Environment.NewLine)
        End Sub

    End Class

End Namespace
