Imports System.Reflection
Imports System.Xml

<Collection("app")>
Public Class ScreenTests
    ''' <summary>
    ''' A new instance per test means the reset also closes the details, admin and tray forms left
    ''' by an earlier test.
    ''' </summary>
    Public Sub New()
        ResetRunFolder()
    End Sub

    ''' <summary>
    ''' Writes three tab-separated allotment lines (date, count, remark) for R100, opens the details
    ''' form through asCallSMSDetails, and ticks the allotment option. The grid rows used below are
    ''' those three lines.
    ''' </summary>
    Private Shared Function AllotmentView() As asFrmSMSDetails
        SetServiceState("R100.allotment", "2026-12-01" & vbTab & "500" & vbTab & "Annual" & vbLf & "2026-12-05" & vbTab & "50" & vbTab & "Trial" & vbLf & "2026-12-10" & vbTab & "100" & vbTab & "Top-up")
        Call New pmsService().asCallSMSDetails("R100", "First Party")
        ' Single fails unless exactly one details form is open; the constructor's reset makes the
        ' count start from zero.
        Dim frm As asFrmSMSDetails = Application.OpenForms.OfType(Of asFrmSMSDetails).Single()
        frm.rbSMSAllotmentDetails.Checked = True
        Return frm
    End Function

    ''' <summary>
    ''' Button2 exports to Book1.txt in the run folder as tab-separated lines, which are read back
    ''' here.
    ''' </summary>
    Private Shared Function Sheet() As String()
        Return File.ReadAllLines(Path.Combine(Dir, "Book1.txt"))
    End Function

    <Fact>
    Public Sub ToExcelWritesTheHeadersAndEveryRow()
        Dim frm As asFrmSMSDetails = AllotmentView()
        ' With no row selected, the export takes the header and every row, and each date cell
        ' begins with a space.
        frm.dg.ClearSelection()
        frm.Button2.PerformClick()
        Assert.Equal({"Allotment Date" & vbTab & "No Of SMS" & vbTab & "Remark",
                      " 2026-12-01" & vbTab & "500" & vbTab & "Annual",
                      " 2026-12-05" & vbTab & "50" & vbTab & "Trial",
                      " 2026-12-10" & vbTab & "100" & vbTab & "Top-up"}, Sheet())
        ' Once first-row cells 1 and 2 are red, only those columns are exported, so the date
        ' column drops out of the header and the rows.
        MarkRed(frm, 1, 2)
        frm.Button2.PerformClick()
        Assert.Equal({"No Of SMS" & vbTab & "Remark", "500" & vbTab & "Annual", "50" & vbTab & "Trial", "100" & vbTab & "Top-up"}, Sheet())
    End Sub

    ''' <summary>A red first-row cell marks its column for export.</summary>
    Private Shared Sub MarkRed(ByVal frm As asFrmSMSDetails, ParamArray columns() As Integer)
        For Each col As Integer In columns
            frm.dg.Rows(0).Cells(col).Style.BackColor = Color.Red
        Next
    End Sub

    <Fact>
    Public Sub ToExcelWritesOnlyTheSelectedRowsWhenSeveralAreSelected()
        Dim frm As asFrmSMSDetails = AllotmentView()
        frm.dg.ClearSelection()
        ' Rows are selected out of order, but the export still follows grid order, 0 then 2. Dates
        ' now begin with an apostrophe instead of the space seen in a full export.
        frm.dg.Rows(2).Selected = True
        frm.dg.Rows(0).Selected = True
        frm.Button2.PerformClick()
        Assert.Equal({"Allotment Date" & vbTab & "No Of SMS" & vbTab & "Remark",
                      "'2026-12-01" & vbTab & "500" & vbTab & "Annual",
                      "'2026-12-10" & vbTab & "100" & vbTab & "Top-up"}, Sheet())
        MarkRed(frm, 1, 2)
        frm.Button2.PerformClick()
        Assert.Equal({"No Of SMS" & vbTab & "Remark", "500" & vbTab & "Annual", "100" & vbTab & "Top-up"}, Sheet())
    End Sub

    <Fact>
    Public Sub AdminFormTakesPlaceholdersAndShowsTemplates()
        ' An empty URL is enough here; the Transaction SMS menu item opens the admin template
        ' form.
        Dim tray As asFrmSMS = TrayTests.StartTray("")
        tray.TransactionSMSToolStripMenuItem.PerformClick()
        Dim frm As asFrmSMSToAdmin = Application.OpenForms.OfType(Of asFrmSMSToAdmin).Single()
        frm.txtAdminTemplateSetting.Text = "Dear , paid"
        ' Index 5 falls just after "Dear ", so the placeholder goes in before the comma and is
        ' left selected.
        frm.txtAdminTemplateSetting.SelectionStart = 5
        frm.TOTAMOUNTToolStripMenuItem.PerformClick()
        Assert.Equal("Dear <AMT>, paid", frm.txtAdminTemplateSetting.Text)
        Assert.Equal("<AMT>", frm.txtAdminTemplateSetting.SelectedText)
        ' LinkClicked is raised through the protected OnLinkClicked by reflection. Two clicks show
        ' that the link toggles pnlNewTemp on and off.
        Dim click As MethodInfo = GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim args As New LinkLabelLinkClickedEventArgs(frm.LinkLabel1.Links(0))
        click.Invoke(frm.LinkLabel1, {args})
        Assert.True(frm.pnlNewTemp.Visible)
        click.Invoke(frm.LinkLabel1, {args})
        Assert.False(frm.pnlNewTemp.Visible)
    End Sub

    <Fact>
    Public Sub CheckFormQueuesNumberedMessagesAndReadsTheQueueFolder()
        Dim frm As New frmCheck()
        frm.Show()
        ' Each Button1 click queues one message into xmlSMSCollection.xml, numbered from 0.
        frm.Button1.PerformClick()
        frm.Button1.PerformClick()
        Dim doc As New XmlDocument()
        doc.Load(Path.Combine(Dir, "xmlSMSCollection.xml"))
        Assert.Equal({"Message No: 0", "Message No: 1"}, doc.SelectNodes("/PMSSMS/SMS/SMSText").Cast(Of XmlNode).Select(Function(n) n.InnerText))
        ' The queue folder only appears once Button2 runs, which also creates the read-list log.
        Assert.False(Directory.Exists(Path.Combine(Dir, "operation", "SMSMAIL")))
        frm.Button2.PerformClick()
        Assert.True(Directory.Exists(Path.Combine(Dir, "operation", "SMSMAIL")))
        Assert.True(File.Exists(asMdlMain.logPath))
    End Sub

    <Fact>
    Public Sub QueueReadsOneUnreadFileACallAndRemovesEntriesByTheirStamp()
        Dim service As New pmsService()
        ' Called with no arguments, this leaves the queue empty.
        service.asCreateXMLFileForSMSCollection()
        Assert.Empty(TrayTests.QueuedStamps())
        Dim first As String = TrayTests.Queue("PROM", "5550100123", "One")
        TrayTests.Queue("IEMAIL", "agent@example.com", "Two")
        ' Listing the first queue file in the read list makes asReadXMLFileForSMS skip it, so only
        ' the IEMAIL entry comes back.
        File.AppendAllText(asMdlMain.logPath, first & Environment.NewLine)
        Dim table As DataTable = service.asReadXMLFileForSMS()
        Assert.Equal(1, table.Rows.Count)
        ' Column 3 is left out; the others checked are type, address, text, subject, body,
        ' sign-off and an empty last field.
        Assert.Equal({"IEMAIL", "agent@example.com", "Two", "Subject of Two", "Two", "Regards", ""}, {0, 1, 2, 4, 5, 6, 7}.Select(Function(i) table.Rows(0)(i).ToString()))
        Dim stamps As List(Of String) = TrayTests.QueuedStamps()
        ' An unknown stamp returns False and removes nothing. A queued stamp returns True and
        ' leaves only the other entry.
        Assert.False(service.asRemoveXMLFileForSMS("000000000000000"))
        Assert.True(service.asRemoveXMLFileForSMS(stamps(0)))
        Assert.Equal({stamps(1)}, TrayTests.QueuedStamps())
        ' Text containing & and < is escaped on write and reads back unchanged.
        service.asCreateXMLFileForSMSCollection("5550100125", "Tom & Jerry <3")
        Dim doc As New XmlDocument()
        doc.Load(Path.Combine(Dir, "xmlSMSCollection.xml"))
        Assert.Equal("Tom & Jerry <3", doc.SelectSingleNode("/PMSSMS/SMS[MobileNo='5550100125']/SMSText").InnerText)
    End Sub

    <Fact>
    Public Sub NotificationShowsItsBalloonWithTheIconBesideTheProgram()
        Dim note As New clsNotification()
        note.showSMSNotification("Queued 3 SMS")
        Assert.Equal("Queued 3 SMS", TrayTests.Balloon())
        ' The notification's icon is loaded at 16 pixels wide.
        Assert.Equal(16, note.NI.Icon.Width)
        ' Disposed here so no tray icon outlives the test.
        note.NI.Dispose()
        Dim service As New pmsService()
        Assert.False(service.isSMSAppRunning("PMS SMS Utility"))
        service.asShowNotification("first")
        ' Both calls go through the service's single NI icon, so the balloon shows the last text.
        ' That icon is disposed by reflection below.
        service.asShowNotification("done")
        Assert.Equal("done", TrayTests.Balloon())
        CType(GetType(pmsService).GetField("NI", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(service), NotifyIcon).Dispose()
    End Sub

    <Fact>
    Public Sub SkinMakesTheFormBorderlessAndDragsIt()
        Dim frm As New Form() With {.Text = "Skinned", .StartPosition = FormStartPosition.Manual, .Location = New Point(100, 100)}
        Dim skin As New asFrmSkin()
        frm.Controls.Add(skin)
        frm.Show()
        ' Adding the skin and showing the form makes it borderless, sets the transparency key to
        ' gray 121,121,121, and copies the form's caption into lblFormCaption.
        Assert.Equal(FormBorderStyle.None, frm.FormBorderStyle)
        Assert.Equal(Color.FromArgb(121, 121, 121), frm.TransparencyKey)
        Assert.Equal("Skinned", skin.lblFormCaption.Text)
        Dim start As Point = frm.Location
        Dim mouse As Type = GetType(Control)
        ' Pressing the left button at (10,5) and moving to (14,7) drags the form by (4,2). After
        ' the button is released, a move to (30,30) must not move it further.
        mouse.GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(skin.Panel3, {New MouseEventArgs(MouseButtons.Left, 1, 10, 5, 0)})
        mouse.GetMethod("OnMouseMove", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(skin.Panel3, {New MouseEventArgs(MouseButtons.Left, 0, 14, 7, 0)})
        mouse.GetMethod("OnMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(skin.Panel3, {New MouseEventArgs(MouseButtons.Left, 1, 14, 7, 0)})
        mouse.GetMethod("OnMouseMove", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(skin.Panel3, {New MouseEventArgs(MouseButtons.None, 0, 30, 30, 0)})
        Assert.Equal(New Point(start.X + 4, start.Y + 2), frm.Location)
    End Sub
End Class
