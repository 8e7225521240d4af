Imports System.IO

Namespace Global.DB.Base.Log
    Public Enum LogType
        [Error]
    End Enum

    Public Enum LogLevel
        Low
        Hight
    End Enum

    Public Interface ILogger
        Sub Write(ByVal type As LogType, ByVal level As LogLevel, ByVal message As String, ByVal detail As String)
    End Interface

    ''' <summary>
    ''' 日志写入程序目录下的 Log\yyyyMMdd.log
    ''' </summary>
    Public Class FileLogger
        Implements ILogger

        ''' <summary>
        ''' Each entry is one line with the time, the type and level names and the message, then the
        ''' detail on its own line, so an Error entry at Low level shows "Error Low".
        ''' </summary>
        Public Sub Write(ByVal type As LogType, ByVal level As LogLevel, ByVal message As String, ByVal detail As String) Implements ILogger.Write
            Dim folder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Log")
            ' Locking on the type object rather than the instance serialises writes from every
            ' FileLogger, which matters because LoggerFactory hands out a new one on each call.
            SyncLock GetType(FileLogger)
                Directory.CreateDirectory(folder)
                File.AppendAllText(Path.Combine(folder, Now.ToString("yyyyMMdd") & ".log"), _
                    String.Format("{0:yyyy-MM-dd HH:mm:ss} {1} {2} {3}{4}{5}{4}", Now, type, level, message, Environment.NewLine, detail))
            End SyncLock
        End Sub
    End Class

    Public Class LoggerFactory
        Public Shared Function GetLogger() As ILogger
            Return New FileLogger
        End Function
    End Class
End Namespace
