''' <summary>
''' Drives the tray form's menus: local history views, the full-mail balloon toggle, and closing.
''' Where sending is needed, each test gives L100 a service count of 5, starts the tray through
''' TrayTests.StartTray and queues items with TrayTests.Queue. It then calls asSendSMS directly
''' instead of waiting on the timers, one queued item per call. Views opened from the menu are found
''' as the last asFrmSMSDetails in Application.OpenForms.
''' </summary>
<Collection("app")>
Public Class TrayMenuTests
    Public Sub New()
        ResetRunFolder()
    End Sub

    <Fact>
    Public Sub HistoryMenusShowWhatTheCyclesWroteAndDetailsOpenForTheRegistration()
        SetServiceState("L100.services", "5")
        Dim tray As asFrmSMS = TrayTests.StartTray("http://localhost/clientsms")
        TrayTests.Queue("SMS", "5550100123", "Your bill is ready")
        TrayTests.Queue("MAIL", "customer@example.com", "Invoice 21")
        ' Two calls, one per queued entry, so both the SMS and the mail reach the local history.
        tray.asSendSMS()
        tray.asSendSMS()

        tray.SMSSentHistoryLocalToolStripMenuItem.PerformClick()
        Dim smsView As asFrmSMSDetails = Application.OpenForms.OfType(Of asFrmSMSDetails).Last()
        Assert.Equal("SMS History (Local)", smsView.lblOtherTitle.Text)
        Assert.Equal({"5550100123"}, smsView.dg.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("MOBILENO").Value.ToString()))

        tray.MailSentHistoryLocalToolStripMenuItem.PerformClick()
        Dim mailView As asFrmSMSDetails = Application.OpenForms.OfType(Of asFrmSMSDetails).Last()
        Assert.Equal("Mail History (Local)", mailView.lblOtherTitle.Text)
        Assert.Equal({"customer@example.com"}, mailView.dg.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("EMAIL TO").Value.ToString()))

        tray.tsmShowBalance.PerformClick()
        Dim details As asFrmSMSDetails = Application.OpenForms.OfType(Of asFrmSMSDetails).Last()
        Assert.Equal("L100", details.lblPartyCode.Text)
    End Sub

    <Fact>
    Public Sub ShowFullMailToggleAddsSubjectAndMatterToTheBalloon()
        SetServiceState("L100.services", "5")
        Dim tray As asFrmSMS = TrayTests.StartTray("")
        TrayTests.Queue("MAIL", "customer@example.com", "Invoice 22")
        tray.asSendSMS()
        Assert.Equal("Mail sent SUCCESSFULLY to customer@example.com", TrayTests.Balloon())
        ' Ticking ToolStripMenuItem3 makes later mail notices add the subject and body.
        tray.ToolStripMenuItem3.PerformClick()
        Assert.True(tray.ToolStripMenuItem3.Checked)
        TrayTests.Queue("MAIL", "customer@example.com", "Invoice 23")
        tray.asSendSMS()
        Assert.Contains("Subject:" & vbNewLine & "Subject of Invoice 23", TrayTests.Balloon())
        Assert.Contains("Mail:" & vbNewLine & "Invoice 23", TrayTests.Balloon())
    End Sub

    <Fact>
    Public Sub CloseAsksAndEndsTheRunOnlyOnYes()
        Dim tray As asFrmSMS = TrayTests.StartTray("")
        ' Answering No keeps the tray alive with its timer running; Yes disposes it.
        Assert.StartsWith("Are you sure to exit PMS SMS Service Tool?", Answering(DialogResult.No, Sub() tray.CloseToolStripMenuItem.PerformClick()).Single())
        Assert.True(tray.Timer1.Enabled)
        Assert.False(tray.IsDisposed)
        Answering(DialogResult.Yes, Sub() tray.CloseToolStripMenuItem.PerformClick())
        Assert.Empty(Application.OpenForms.OfType(Of asFrmSMS))
    End Sub
End Class
