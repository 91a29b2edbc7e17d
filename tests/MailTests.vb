''' <summary>
''' Exercises pmsService's mail sending and its rolling mail and SMS history files. asSendMail takes
''' a sender, comma-separated recipients, subject, body texts, password, SMTP port and host, an SSL
''' flag and an optional copy address. It answers "OK" on success and a text describing the problem
''' otherwise, but throws FormatException for a sender that is not an address at all. Delivery is
''' confirmed through what the local SMTP server printed. Once the current history file grows past
''' 256 KB, asGetCurrentSMSMailHistoryFile moves on to the next numbered file, and later SMS and
''' mail history writes land there and read back unescaped.
''' </summary>
<Collection("app")>
Public Class MailTests
    Public Sub New()
        ResetRunFolder()
    End Sub

    <Fact>
    Public Sub SendMailReachesTheLocalServer()
        Dim answer As String = New pmsService().asSendMail("office@example.com", "one@example.com,two@example.com", "Statement 5", "Your statement", "Regards", "", "secret", Servers.SmtpPort.ToString(), "127.0.0.1", "0", "copy@example.com")
        Assert.Equal("OK", answer)
        Assert.True(TrayTests.WaitForMail("Subject: Statement 5"))
        Assert.True(TrayTests.WaitForMail("To: one@example.com, two@example.com"))
        Assert.True(TrayTests.WaitForMail("Cc: copy@example.com"))
    End Sub

    <Fact>
    Public Sub SendMailAnswersWhatWentWrong()
        Dim service As New pmsService()
        Assert.Equal("Invalid sender email", service.asSendMail("a@b", "one@example.com", "s", "m", "", "", "", "25", "127.0.0.1", "0"))
        Assert.Equal("No recipient email", service.asSendMail("office@example.com", "x@y", "s", "m", "", "", "", "25", "127.0.0.1", "0"))
        Dim refused As String = service.asSendMail("office@example.com", "one@example.com", "s", "m", "", "", "", "1", "127.0.0.1", "0")
        Assert.NotEqual("OK", refused)
        Assert.NotEqual("", refused)
        Assert.Throws(Of FormatException)(Function() service.asSendMail("not an address", "one@example.com", "s", "m", "", "", "", "25", "127.0.0.1", "0"))
    End Sub

    <Fact>
    Public Sub HistoryRollsOverToTheNextFilePast256KB()
        Dim service As New pmsService()
        File.Delete(Path.Combine(Dir, "xmlMailSMSHistory.xml"))
        service.asCreateXMLFileForSMSMailHistory()
        Assert.Equal("PMSSMS", XDocument.Load(Path.Combine(Dir, "xmlMailSMSHistory.xml")).Root.Name.LocalName)
        Dim first As String = service.asGetCurrentSMSMailHistoryFile()
        Assert.EndsWith("xmlMailSMSHistory_1.xml", first)
        File.WriteAllText(first, "<PMSSMS>" & New String(" "c, 256 * 1024 + 600) & "</PMSSMS>")
        Assert.EndsWith("xmlMailSMSHistory_2.xml", service.asGetCurrentSMSMailHistoryFile())
        service.asCreateXMLFileForSMSHistoryList("5550100123", "After roll-over", "SUCCESS", "op", "pc")
        Assert.Contains("After roll-over", File.ReadAllText(Path.Combine(Dir, "operation", "SMSMailHistory", "xmlMailSMSHistory_2.xml")))
        service.asCreateXMLFileForSMSHistoryList("5550100124", "Tom & Jerry <3", "SUCCESS", "op", "pc")
        service.asCreateXMLFileForMailHistoryList("one@example.com", "Q&A", "a < b", "", "NO", "SUCCESS", "op", "pc")
        Assert.Equal({"After roll-over", "Tom & Jerry <3"}, service.asReadXMLFileForHistory(0).Rows.Cast(Of DataRow).Select(Function(r) r("SMSTEXT").ToString()))
        Assert.Equal({"Q&A:a < b"}, service.asReadXMLFileForHistory(1).Rows.Cast(Of DataRow).Select(Function(r) r("SUBJECT") & ":" & r("MATTER")))
    End Sub
End Class
