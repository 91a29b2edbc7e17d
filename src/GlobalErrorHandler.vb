' Logs first-chance exceptions, including ones that are caught later, as JSON-like entries
' appended to ErrorLog.txt in the base directory. This happens only if InitGlobalErrorHandler
' finds ErrorLogA.txt or ErrorLogM.txt there at startup. When ErrorLogM.txt is present, each entry
' is also shown in a message box before it is written.
Imports System.IO
Imports System.Windows.Forms

Module GlobalErrorHandler
    ' Set while an exception is logged: an exception thrown by the logging itself raises the
    ' event again on this thread, and is not logged.
    <ThreadStatic> Private isLogging As Boolean

    Public Sub InitGlobalErrorHandler()
        Dim baseDir As String = AppDomain.CurrentDomain.BaseDirectory

        Dim errorLogAExists As Boolean = File.Exists(Path.Combine(baseDir, "ErrorLogA.txt"))
        Dim errorLogMExists As Boolean = File.Exists(Path.Combine(baseDir, "ErrorLogM.txt"))

        ' The marker files are checked only here, so a file created later has no effect until this
        ' runs again; each call adds one more handler.
        If errorLogAExists OrElse errorLogMExists Then
            AddHandler AppDomain.CurrentDomain.FirstChanceException, AddressOf LogException
        End If
    End Sub

    Private Sub LogException(sender As Object, e As System.Runtime.ExceptionServices.FirstChanceExceptionEventArgs)
        If isLogging Then Exit Sub
        isLogging = True

        Dim baseDir As String = AppDomain.CurrentDomain.BaseDirectory
        Dim logPath As String = Path.Combine(baseDir, "ErrorLog.txt")

        Dim timeStamp As String = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")
        Dim message As String = e.Exception.Message
        Dim source As String = If(e.Exception.Source, "Unknown Source")
        Dim target As String = If(e.Exception.TargetSite?.ToString(), "Unknown Method")
        Dim stackTrace As String = If(e.Exception.StackTrace, "No Stack Trace Available")

        Dim logEntry As String
        ' Quotes become apostrophes and CRLFs in the stack trace become spaces, so each of those
        ' values stays inside one quoted string.
        logEntry =
        "{" & vbCrLf &
        """timestamp"":""" & timeStamp & """," & vbCrLf &
        """message"":""" & message.Replace("""", "'") & """," & vbCrLf &
        """source"":""" & source & """," & vbCrLf &
        """target"":""" & target & """," & vbCrLf &
        """stackTrace"":""" & stackTrace.Replace(vbCrLf, " ").Replace("""", "'") & """" & vbCrLf &
        "}" & vbCrLf

        Dim isDisplayException As Boolean = False
        ' This is checked on every exception, so adding or removing ErrorLogM.txt while the
        ' program runs turns the message box on or off.
        If File.Exists(Path.Combine(Application.StartupPath, "ErrorLogM.txt")) Then
            isDisplayException = True
        End If

        If isDisplayException Then
            MessageBox.Show(logEntry)
        End If

        ' A failed write is swallowed, so the handler does not throw out of the logging itself.
        Try
            File.AppendAllText(logPath, logEntry)
        Catch ex As Exception

        End Try
        isLogging = False

    End Sub
End Module
