' Stand-in for NorthernApex.Logger, the maker's logging library, which is not to be had here.
' AppLogger hands every message to each logger added; FileLogger appends it, with the time and
' level, to AppLog.txt in the program's folder.
Imports System.IO

Namespace Logger

    Public Enum LogLevel
        Critical
        ERR
        INFO
        DEBUG
    End Enum

    Public Class FileLogger

        ' The level a conditional message would be filtered by; unconditional messages are all written.
        Private ReadOnly mLevel As LogLevel

        Public Sub New(ByVal Level As LogLevel)
            mLevel = Level
        End Sub

        Public Sub Write(ByVal Level As LogLevel, ByVal Message As String)
            File.AppendAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AppLog.txt"),
                               String.Format("{0:yyyy-MM-dd HH:mm:ss} [{1}] {2}{3}", Date.Now, Level, Message, Environment.NewLine))
        End Sub

    End Class

    Public NotInheritable Class AppLogger

        Private Shared ReadOnly mLoggers As New List(Of FileLogger)

        Public Shared Sub Clear()
            mLoggers.Clear()
        End Sub

        Public Shared Sub Add(ByVal NewLogger As FileLogger)
            mLoggers.Add(NewLogger)
        End Sub

        ''' <summary>
        ''' Formats the message and writes it to every logger, whatever its level.
        ''' </summary>
        Public Shared Sub LogMsgUncond(ByVal Level As LogLevel, ByVal Format As String, ByVal ParamArray Args() As Object)
            Dim Message As String = String.Format(Format, Args)
            For Each L As FileLogger In mLoggers
                L.Write(Level, Message)
            Next
        End Sub

    End Class

End Namespace
