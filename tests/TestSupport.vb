Imports System.Net.Sockets
Imports Mono.Data.Sqlite

''' <summary>
''' Every test class belongs to this one collection, so the tests run one at a time against the
''' web-service stand-in and a local SMTP server, each started once for the run.
''' </summary>
<CollectionDefinition("app")>
Public Class AppCollection
    Implements ICollectionFixture(Of Servers)
End Class

Public Class Servers
    Implements IDisposable
    Public Const SmtpPort As Integer = 2525
    Private Shared web As Process
    Private smtp As Process
    ''' <summary>What the SMTP server printed of the mails it received.</summary>
    Public Shared ReadOnly Mail As New Text.StringBuilder()

    Public Sub New()
        StartWeb()
        smtp = Start("python3", "-u -W ignore -m smtpd -n -c DebuggingServer 127.0.0.1:" & SmtpPort, SmtpPort, True)
        AddHandler smtp.OutputDataReceived, Sub(s, e)
                                                SyncLock Mail
                                                    Mail.AppendLine(e.Data)
                                                End SyncLock
                                            End Sub
        smtp.BeginOutputReadLine()
    End Sub

    ''' <summary>The port of the URLs in app.config.</summary>
    Public Shared Sub StartWeb()
        web = Start("mono", "pmsWebService.exe 8731 wsdata", 8731, False)
    End Sub

    Public Shared Sub StopWeb()
        web.Kill()
        web.WaitForExit()
    End Sub

    Private Shared Function Start(ByVal file As String, ByVal args As String, ByVal port As Integer, ByVal readOutput As Boolean) As Process
        Dim info As New ProcessStartInfo(file, args) With {.UseShellExecute = False, .RedirectStandardOutput = readOutput, .WorkingDirectory = Application.StartupPath}
        Dim p As Process = Process.Start(info)
        For i As Integer = 1 To 100
            Try
                Using client As New TcpClient("127.0.0.1", port)
                    Return p
                End Using
            Catch ex As SocketException
                Threading.Thread.Sleep(200)
            End Try
        Next
        Throw New TimeoutException(file & " " & args & " did not start")
    End Function

    ''' <summary>
    ''' The tray icons left by the tests are disposed here, while the X connection is open: Mono's
    ''' NotifyIcon finalizer fails once it has closed, at the end of the process.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        StopWeb()
        smtp.Kill()
        ResetRunFolder()
    End Sub
End Class

Module TestData
    Public ReadOnly Dir As String = Application.StartupPath

    ''' <summary>
    ''' Makes the SQLite file from the shipped schema and returns its Jet connection string.
    ''' </summary>
    Public Function NewDatabase(ByVal name As String) As String
        File.Delete(Path.Combine(Dir, name))
        Exec(name, File.ReadAllText(Path.Combine(Dir, "schema.sql")))
        Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Dir & "\" & name & ";Jet OLEDB:Database Password=x"
    End Function

    Public Sub Exec(ByVal name As String, ByVal sql As String, ParamArray values() As Object)
        Using con As New SqliteConnection("Data Source=" & Path.Combine(Dir, name))
            con.Open()
            Using cmd As New SqliteCommand(sql, con)
                For Each value As Object In values
                    cmd.Parameters.Add(New SqliteParameter() With {.Value = value})
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Writes a state file of the web-service stand-in, as a test's own paid-for call does.
    ''' </summary>
    Public Sub SetServiceState(ByVal name As String, ByVal text As String)
        File.WriteAllText(Path.Combine(Dir, "wsdata", name), text)
    End Sub

    Public Function ServiceState(ByVal name As String) As String
        Dim file As String = Path.Combine(Dir, "wsdata", name)
        Return If(IO.File.Exists(file), IO.File.ReadAllText(file), "")
    End Function

    ''' <summary>
    ''' Clears the queue, history, export and stand-in state left by an earlier test, and closes
    ''' its forms and the tray's icon.
    ''' </summary>
    Public Sub ResetRunFolder()
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList()
            If TypeOf frm Is asFrmSMS Then CType(GetType(asFrmSMS).GetField("ni1", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(frm), NotifyIcon).Dispose()
            frm.Dispose()
        Next
        For Each folder As String In {"wsdata", "operation/SMSMAIL", "operation/SMSMailHistory"}
            If Directory.Exists(Path.Combine(Dir, folder)) Then Directory.Delete(Path.Combine(Dir, folder), True)
        Next
        Directory.CreateDirectory(Path.Combine(Dir, "wsdata"))
        For Each name As String In {"xmlSMSCollection.xml", "operation/SMSMAILReadList.txt", "Book1.txt"}
            File.Delete(Path.Combine(Dir, name))
        Next
    End Sub
End Module

Module Dialogs
    ''' <summary>
    ''' Runs the action, answering each message box it opens with the given button; returns the
    ''' boxes' texts, read from Mono's message box form.
    ''' </summary>
    Public Function Answering(ByVal answer As DialogResult, ByVal action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim timer As New Timer() With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim box As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso f.DialogResult = DialogResult.None)
                                   If box Is Nothing Then Return
                                   texts.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                                   box.DialogResult = answer
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return texts
    End Function
End Module
