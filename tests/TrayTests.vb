Imports System.Xml

''' <summary>
''' Shares the app xUnit collection with WebServiceTests, so these tests never run in parallel with
''' them; they share open forms, the run folder and the servers switched through Servers.
''' </summary>
<Collection("app")>
Public Class TrayTests
    ''' <summary>
    ''' xUnit creates a new instance for each fact, so every test begins from a freshly reset run
    ''' folder.
    ''' </summary>
    Public Sub New()
        ResetRunFolder()
    End Sub

    ''' <summary>
    ''' Starts the tray as the host does, from a database whose mailsms row names the client URL
    ''' and the local SMTP server. Its timers are stopped: the test runs each cycle itself.
    ''' </summary>
    Friend Shared Function StartTray(ByVal clientUrl As String) As asFrmSMS
        Dim conStr As String = NewDatabase("pms4.mdb")
        Exec("pms4.mdb", "insert into company (regno) values ('L100')")
        ' The two placeholders take clientUrl, which the tests pass either as a URL or as an empty
        ' string, and the port of the local SMTP server that the mail tests read back.
        Exec("pms4.mdb", "insert into mailsms (smsurl, frommail, mailpassword, smtpserver, smtpportno, ssl) values (?, 'office@example.com', 'secret', '127.0.0.1', ?, '0')", clientUrl, Servers.SmtpPort.ToString())
        Call New pmsService().asLoadSMSForm(conStr, "L100")
        Dim tray As asFrmSMS = Application.OpenForms.OfType(Of asFrmSMS).Single()
        ' With the timer stopped, a send cycle happens only when a test calls asSendSMS.
        tray.Timer1.Stop()
        Return tray
    End Function

    ''' <summary>
    ''' Queues an entry as the host does: in xmlSMSCollection.xml and as a file of OPERATION\SMSMAIL
    ''' whose name gives its type.
    ''' </summary>
    Friend Shared Function Queue(ByVal type As String, ByVal toAddress As String, ByVal text As String) As String
        Call New pmsService().asCreateXMLFileForSMSCollection(toAddress, text)
        ' The stamp is the last DateTime in the collection, so it relies on the new entry being
        ' appended at the end; the same stamp names the file, as in SMS_<stamp>.xml.
        Dim stamp As String = QueuedStamps().Last()
        Directory.CreateDirectory(Path.Combine(Dir, "operation", "SMSMAIL"))
        Dim name As String = type & "_" & stamp & ".xml"
        ' The Subject is the text prefixed with Subject of, which WaitForMail later looks for in
        ' the received mail.
        File.WriteAllText(Path.Combine(Dir, "operation", "SMSMAIL", name), "<PMSSMS><SMSMAIL><To>" & toAddress & "</To><Text>" & text & "</Text><DateTime>" & stamp & "</DateTime><Subject>Subject of " & text & "</Subject><Matter>" & text & "</Matter><Footer>Regards</Footer><Att></Att></SMSMAIL></PMSSMS>")
        Threading.Thread.Sleep(5)
        Return name
    End Function

    Friend Shared Function QueuedStamps() As List(Of String)
        Dim doc As New XmlDocument()
        doc.Load(Path.Combine(Dir, "xmlSMSCollection.xml"))
        Return doc.SelectNodes("/PMSSMS/SMS/DateTime").Cast(Of XmlNode).Select(Function(n) n.InnerText).ToList()
    End Function

    Friend Shared Function ReadList() As String()
        Return File.ReadAllLines(asMdlMain.logPath)
    End Function

    ''' <summary>
    ''' The text of the newest balloon: under Mono a balloon is a window of its own.
    ''' </summary>
    Friend Shared Function Balloon() As String
        ' Last throws when no balloon window is open.
        Return Application.OpenForms.Cast(Of Form).Last(Function(f) f.GetType().Name = "BalloonWindow").Text
    End Function

    Friend Shared Function WaitForMail(ByVal text As String) As Boolean
        ' Polls up to 50 times at 100 ms, so it gives up after about five seconds; a test
        ' expecting no mail therefore always waits that long.
        For i As Integer = 1 To 50
            SyncLock Servers.Mail
                If Servers.Mail.ToString().Contains(text) Then Return True
            End SyncLock
            Threading.Thread.Sleep(100)
        Next
        Return False
    End Function

    <Fact>
    Public Sub SmsAndPromGoThroughTheServiceWithAClientUrl()
        Dim tray As asFrmSMS = StartTray("http://localhost/clientsms")
        Dim sms As String = Queue("SMS", "5550100123", "Your bill is ready")
        Dim prom As String = Queue("PROM", "5550100124", "Sale today")
        tray.asSendSMS()
        ' The first cycle's balloon only needs to start with 555010012, a prefix shared by both
        ' queued numbers.
        Assert.StartsWith("Message sent successfully to 555010012", Balloon())
        tray.asSendSMS()
        tray.asSendSMS()
        ' After three cycles both files are listed; ordering by name puts PROM_ before SMS_.
        Assert.Equal({prom, sms}, ReadList().OrderBy(Function(n) n))
        Assert.Empty(QueuedStamps())
        ' Each line of sent.txt splits on tabs; ordering by field 1, the number, puts 5550100123
        ' (the SMS) before 5550100124 (the PROM).
        Dim sent = ServiceState("sent.txt").Trim().Split(ControlChars.Lf).Select(Function(l) l.Split(ControlChars.Tab)).OrderBy(Function(f) f(1)).ToList()
        Assert.Equal({"SMS", "PROM"}, sent.Select(Function(f) f(3)))
        ' Both lines carry the registration, the client URL, the machine name and lblOperatorName
        ' in fields 0, 4, 6 and 7.
        Assert.All(sent, Sub(f) Assert.Equal({"L100", "http://localhost/clientsms", Environment.MachineName, "lblOperatorName"}, {f(0), f(4), f(6), f(7)}))
        Dim history As DataTable = New pmsService().asReadXMLFileForHistory(0)
        Assert.Equal({"5550100123:Your bill is ready:SUCCESS", "5550100124:Sale today:SUCCESS"}, history.Rows.Cast(Of DataRow).Select(Function(r) r("MOBILENO") & ":" & r("SMSTEXT") & ":" & r("STATUS")).OrderBy(Function(s) s))
        Assert.Matches("^\d\d/12/\d\d \d\d:\d\d:\d\d (AM|PM)$", history.Rows(0)("DATE TIME").ToString())
    End Sub

    <Fact>
    Public Sub SmsWithoutClientUrlNeedsBalance()
        ' With an empty client URL the SMS is refused for lack of balance: nothing reaches
        ' sent.txt or the history, yet the entry still leaves the collection and is logged.
        Dim tray As asFrmSMS = StartTray("")
        Dim sms As String = Queue("SMS", "5550100123", "Your bill is ready")
        tray.asSendSMS()
        Assert.StartsWith("You do not have SMS Balance to send SMS.", Balloon())
        Assert.Equal("", ServiceState("sent.txt"))
        Assert.Equal(0, New pmsService().asReadXMLFileForHistory(0).Rows.Count)
        Assert.Empty(QueuedStamps())
        Assert.Equal({sms}, ReadList())
    End Sub

    <Fact>
    Public Sub MailAndIEmailGoToTheSmtpServerOnceActivated()
        ' Writes L100.services before the tray loads; MailIsSkippedWhileNotActivated runs without
        ' it and no mail is sent.
        SetServiceState("L100.services", "5" & vbLf & "6")
        Dim tray As asFrmSMS = StartTray("")
        Dim mail As String = Queue("MAIL", "customer@example.com", "Invoice 17")
        Dim iemail As String = Queue("IEMAIL", "agent@example.com", "Import file 4")
        tray.asSendSMS()
        tray.asSendSMS()
        ' The test polls for each subject, up to about five seconds each, instead of reading
        ' Servers.Mail once.
        Assert.True(WaitForMail("Subject: Subject of Invoice 17"))
        Assert.True(WaitForMail("Subject: Subject of Import file 4"))
        Assert.Equal({iemail, mail}, ReadList().OrderBy(Function(n) n))
        Dim history As DataTable = New pmsService().asReadXMLFileForHistory(1)
        Assert.Equal({"agent@example.com:SUCCESS", "customer@example.com:SUCCESS"}, history.Rows.Cast(Of DataRow).Select(Function(r) r("EMAIL TO") & ":" & r("STATUS")).OrderBy(Function(s) s))
        ' The mail log file is named for today's date in ddMMyyyy form.
        Assert.Contains("EmailTo:customer@example.com", File.ReadAllText(Path.Combine(Dir, "Operation", "ErrorLog", "PMSUtilityMailLog_" & Format(Now, "ddMMyyyy") & ".txt")))
    End Sub

    <Fact>
    Public Sub TrayPollsEvenWhenTheServiceCheckFailsAtLoad()
        ' The web server is stopped before the tray loads so the check made at load fails; Finally
        ' restarts it for the tests that follow.
        Servers.StopWeb()
        Try
            Call New pmsService().asLoadSMSForm(NewDatabase("pms4.mdb"), "")
            Dim tray As asFrmSMS = Application.OpenForms.OfType(Of asFrmSMS).Single()
            Assert.True(tray.Timer1.Enabled)
            tray.Timer1.Stop()
        Finally
            Servers.StartWeb()
        End Try
    End Sub

    <Fact>
    Public Sub MailIsSkippedWhileNotActivated()
        Dim tray As asFrmSMS = StartTray("")
        Dim mail As String = Queue("MAIL", "customer@example.com", "Not activated 9")
        tray.asSendSMS()
        Assert.Equal({mail}, ReadList())
        Assert.Equal(0, New pmsService().asReadXMLFileForHistory(1).Rows.Count)
        Assert.False(WaitForMail("Not activated 9"))
    End Sub
End Class
