''' <summary>
''' Drives pmsService and its forms against the test web service, whose per-registration balance,
''' allotment, connection string and sent log are set and read as service state. Each fact starts
''' from a reset run folder and a new database. LoadedService inserts a company row and loads the
''' service, which then answers balance and send calls for that registration. Tests that stop the
''' web server restart it in Finally so later tests find it up.
''' </summary>
<Collection("app")>
Public Class WebServiceTests
    Private ReadOnly conStr As String

    Public Sub New()
        ResetRunFolder()
        conStr = NewDatabase("pms4.mdb")
    End Sub

    ''' <summary>
    ''' asLoadSMSForm gets an empty registration, so the balance in the tests below comes from the
    ''' company row inserted here.
    ''' </summary>
    Private Function LoadedService(ByVal regno As String) As pmsService
        Exec("pms4.mdb", "insert into company (regno) values (?)", regno)
        Dim service As New pmsService()
        service.asLoadSMSForm(conStr, "")
        Return service
    End Function

    <Fact>
    Public Sub AuthenticationGivesTheBalanceOfTheCompanyRegistration()
        SetServiceState("R100.balance", "7")
        Dim service As pmsService = LoadedService("R100")
        Assert.Equal(conStr, service.asGetConnectionString())
        Assert.Equal(7, service.asGetSMSAuthentication())
    End Sub

    ''' <summary>
    ''' With the web server stopped, a zero balance shows that a blank registration is answered
    ''' without a call.
    ''' </summary>
    <Fact>
    Public Sub BlankRegistrationGivesNoBalanceWithoutACall()
        Servers.StopWeb()
        Try
            Assert.Equal(0, LoadedService("").asGetSMSAuthentication())
        Finally
            Servers.StartWeb()
        End Try
    End Sub

    <Fact>
    Public Sub SendSmsSpendsTheBalanceAndIsRefusedWithoutOne()
        ' A balance of 1 allows one send: OK leaves 0, the second send gets FAIL, and only the
        ' first reaches sent.txt.
        SetServiceState("R100.balance", "1")
        Dim service As pmsService = LoadedService("R100")
        service.asGetSMSAuthentication()
        Assert.Equal("OK", service.asSendSMS("5550100123", "Your bill is ready"))
        Assert.Equal("0", ServiceState("R100.balance"))
        Assert.Equal("FAIL", service.asSendSMS("5550100124", "Second"))
        Dim sent() As String = ServiceState("sent.txt").Trim().Split(ControlChars.Lf)
        Assert.Single(sent)
        Assert.StartsWith("R100" & vbTab & "5550100123" & vbTab & "Your bill is ready" & vbTab & "SMS", sent(0))
    End Sub

    <Fact>
    Public Sub DetailsFormShowsBalanceAllotmentAndSentHistory()
        SetServiceState("R100.balance", "3")
        SetServiceState("R100.allotment", "01/12/2026" & vbTab & "500" & vbTab & "Annual" & vbLf & "10/12/2026" & vbTab & "100" & vbTab & "Top-up")
        Dim service As pmsService = LoadedService("R100")
        service.asGetSMSAuthentication()
        service.asSendSMS("5550100129", "later")
        service.asSendSMS("5550100121", "earlier")
        service.asCallSMSDetails("R100", "First Party")
        Dim frm As asFrmSMSDetails = Application.OpenForms.OfType(Of asFrmSMSDetails).Single()
        Assert.Equal("First Party", frm.lblPartyName.Text)

        frm.rbBalanceSMS.Checked = True
        ' A balance of 3 less the two sends above leaves one row showing 1.
        Assert.Equal(1, frm.dg.Rows.Count)
        Assert.Equal(1, CInt(frm.dg.Rows(0).Cells(0).Value))

        frm.rbSMSAllotmentDetails.Checked = True
        Assert.Equal({"500", "100"}, frm.dg.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value.ToString()))

        frm.rbSentSMSHistory.Checked = True
        Assert.True(frm.pnlSMSHistoryDetails.Visible)
        ' With order index 3 the rows come out 5550100121 then 5550100129, opposite to the send
        ' order.
        frm.cbOrderBy.SelectedIndex = 3
        frm.btnShow.PerformClick()
        Assert.Equal({"5550100121", "5550100129"}, frm.dg.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("Mobile No").Value.ToString()))
        Assert.False(frm.pnlProblem.Visible)

        ' A to-date of yesterday excludes today's sends, leaving no rows.
        frm.dtToDate.Value = Today.AddDays(-1)
        frm.btnShow.PerformClick()
        Assert.Equal(0, frm.dg.Rows.Count)
    End Sub

    <Fact>
    Public Sub DetailsFormSaysSoWhenTheServiceIsOutOfReach()
        Dim service As New pmsService()
        service.asCallSMSDetails("R100", "First Party")
        Dim frm As asFrmSMSDetails = Application.OpenForms.OfType(Of asFrmSMSDetails).Single()
        ' The form is already open when the web server stops, so the failure comes when the
        ' balance view is chosen.
        Servers.StopWeb()
        Try
            frm.rbBalanceSMS.Checked = True
        Finally
            Servers.StartWeb()
        End Try
        Assert.True(frm.pnlProblem.Visible)
        Assert.Equal("Problem found!" & vbNewLine & "Try after some times.", frm.Label7.Text)
        Assert.Equal(0, frm.dg.Rows.Count)
    End Sub

    <Fact>
    Public Sub CheckFormTurnsALicenceIntoItsConnectionString()
        SetServiceState("L100.constr", conStr)
        Dim frm As New frmCheck()
        frm.Show()
        frm.TextBox1.Text = "L100"
        frm.Button3.PerformClick()
        Assert.Equal(conStr, frm.TextBox2.Text)
        ' An unknown licence leaves the connection string box empty.
        frm.TextBox1.Text = "L999"
        frm.Button3.PerformClick()
        Assert.Equal("", frm.TextBox2.Text)
    End Sub
End Class
