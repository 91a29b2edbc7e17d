<Collection("app")>
Public Class HostTests
    Public Sub New()
        ResetRunFolder()
    End Sub

    ''' <summary>
    ''' The example does the host program's part in a process of its own; its tray's timers take
    ''' one queue file a cycle, the first about 10 s after the start and the next 25 s later.
    ''' </summary>
    <Fact>
    Public Sub HostStartsTheTrayWhichSendsTheQueuedSmsAndMail()
        SetServiceState("L100.services", "5")
        Dim conStr As String = NewDatabase("pms4.mdb")
        Exec("pms4.mdb", "insert into mailsms (smsurl, frommail, mailpassword, smtpserver, smtpportno, ssl) values ('http://localhost/clientsms', 'office@example.com', 'secret', '127.0.0.1', ?, '0')", Servers.SmtpPort.ToString())
        Dim sms As String = TrayTests.Queue("SMS", "5550100123", "Your bill is ready")
        Dim mail As String = TrayTests.Queue("MAIL", "customer@example.com", "Invoice 31")
        Dim host As Process = Process.Start(New ProcessStartInfo("mono", "SmsHost.exe """ & conStr & """ L100") With {.UseShellExecute = False, .WorkingDirectory = Dir})
        Try
            For i As Integer = 1 To 120
                If File.Exists(asMdlMain.logPath) AndAlso TrayTests.ReadList().Length = 2 Then Exit For
                Threading.Thread.Sleep(500)
            Next
            Assert.False(host.HasExited)
        Finally
            host.Kill()
        End Try
        Assert.Equal({mail, sms}, TrayTests.ReadList().OrderBy(Function(n) n))
        Assert.True(TrayTests.WaitForMail("Subject: Subject of Invoice 31"))
        Assert.Contains("5550100123" & vbTab & "Your bill is ready", ServiceState("sent.txt"))
        Dim service As New pmsService()
        Assert.Equal("SUCCESS", service.asReadXMLFileForHistory(0).Rows(0)("STATUS"))
        Assert.Equal("SUCCESS", service.asReadXMLFileForHistory(1).Rows(0)("STATUS"))
    End Sub
End Class
