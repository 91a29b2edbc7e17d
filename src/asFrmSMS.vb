' Runs as a tray-resident sender that works through a local XML queue file, sending each entry as
' an SMS through a web service or as a mail through SMTP settings held in this form's labels.
' Timer1 checks that xmlSMSCollection.xml exists, stops itself and calls asSendSMS, then starts
' Timer2, whose tick restarts Timer1. A missing queue file, a failed name lookup or a server
' out-of-memory error stops that cycle and starts Timer3, which restarts Timer1 once after five or
' fifteen minutes. Party code, client URL, operator name and mail settings are read from label
' text, so they must be filled before the timers run. Results are shown as balloon tips on the
' tray icon and written to local XML history files.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Data.OleDb
Imports System.Text

Public Class asFrmSMS
    ''' <summary>
    ''' Tray icon that shows every status balloon; Load gives it the form's icon and
    ''' ContextMenuStrip1 and makes it visible.
    ''' </summary>
    Dim ni1 As New NotifyIcon
    Dim MobilePort As String
    ''' <summary>
    ''' Text that AS_showLogFile types into Notepad.
    ''' </summary>
    Dim msgLog As New StringBuilder()
    Dim asDt As New DataTable()
    ''' <summary>
    ''' Web service proxy used only by Load to check whether the two mail services are enabled.
    ''' </summary>
    Dim asObj As New com.telsavia.www.pmsWebService()
    Dim nTime As Integer = 0
    ''' <summary>
    ''' Public so the caller can set it; it is passed on as the connection string argument of
    ''' asSendSMSFromInvoice.
    ''' </summary>
    Public cnString As String
    ''' <summary>
    ''' These two flags gate the MAIL and IEMAIL branches of asSendSMSMail; only Load sets them to
    ''' True.
    ''' </summary>
    Dim asIsMailActivated As Boolean = False
    Dim asIsIE_MailActivated As Boolean = False


    ''' <summary>
    ''' Escape closes the message panel and clears both labels, so the next double-click starts from
    ''' empty text.
    ''' </summary>
    Private Sub asFrmSMS_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            If pnlMsg.Visible = True Then
                lblMobileNo.Text = ""
                lblSMS.Text = ""
                pnlMsg.Visible = False
            End If
        End If
    End Sub
    Private Sub asFrmSMS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' ToolStripMenuItem2 mirrors cbFullSMs and ToolStripMenuItem3 mirrors cbFullMail, so
            ' each pair is reset together to keep the menu ticks and the checkboxes in step.
            cbFullSMs.Checked = False
            ToolStripMenuItem2.Checked = False
            ToolStripMenuItem3.Checked = False
            ' Runs before the tray icon is created, so only this process is left to poll the
            ' queue. If Kill throws, the Catch below skips the rest of setup.
            asKillProcessOfMyAnotherInstance()
            ni1.Icon = Me.Icon
            ni1.ContextMenuStrip = ContextMenuStrip1
            ni1.Visible = True
            ' Called while loading, so the form appears at its computed position without a border.
            AS_FormPosition_020311()
            asIsMailActivated = False
            asIsIE_MailActivated = False

            Dim strx_m As String = ""
            ' With this off, web service POSTs send their body at once instead of first waiting
            ' for a 100-Continue reply.
            System.Net.ServicePointManager.Expect100Continue = False
            ' Mail sending is enabled only when the check with code 5 returns exactly "OK", and
            ' IEMAIL only when code 6 does. If anything throws, the rest of the load is skipped and
            ' both flags stay False, but Timer1 is still started.
            strx_m = asObj.asWSCheckServices(5, lblPartyCode.Text, Format(Now.Date, "dd/MM/yyyy"), True)
            If strx_m = "OK" Then
                asIsMailActivated = True
            End If
            strx_m = ""
            strx_m = asObj.asWSCheckServices(6, lblPartyCode.Text, Format(Now.Date, "dd/MM/yyyy"), True)
            If strx_m = "OK" Then
                asIsIE_MailActivated = True
            End If
            ' Timer2 and Timer3 are stopped so that the cycle always begins with a Timer1 tick.
            Timer2.Stop()
            Timer3.Stop()
            Timer1.Start()
        Catch ex As Exception
            Timer1.Start()
        End Try

    End Sub
    ''' <summary>
    ''' Walks from the last index down to 0, so removing a row never shifts the rows still to be
    ''' visited; with 3 rows it removes index 2, then 1, then 0.
    ''' </summary>
    Public Sub RemoveRow()
        Dim rowNo = 0
        For rowNo = dg.Rows.Count - 1 To 0 Step -1
            dg.Rows.RemoveAt(rowNo)
        Next
    End Sub
    ''' <summary>
    ''' AppActivate brings Notepad to the front by the process id that Shell returns, so SendKeys
    ''' types into it. SendKeys reads characters such as +, ^, %, ~ and braces as key codes, not as
    ''' literal text.
    ''' </summary>
    Public Sub AS_showLogFile()
        Dim procId As Integer
        procId = Shell("notepad.exe", vbNormalFocus) 'View log file
        AppActivate(procId)
        My.Computer.Keyboard.SendKeys(msgLog.ToString(), False)        'send log msg
    End Sub
    ''' <summary>
    ''' Keeps a 10 px gap from the right edge and sets the top 100 px below the working area's
    ''' bottom. Example: right 1920, width 300 gives X = 1610; bottom 1040 gives Y = 1140.
    ''' </summary>
    Private Sub AS_FormPosition_020311()
        Dim computer As New Microsoft.VisualBasic.Devices.Computer
        Dim screen_bottom As Integer = (computer.Screen).WorkingArea.Bottom
        Dim screen_right As Long = (computer.Screen).WorkingArea.Right
        Me.Location = New Point(screen_right - (Me.Width + 10), screen_bottom + 100)
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
    End Sub

    Private Sub ViewLogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AS_showLogFile()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    ''' <summary>
    ''' Reads cell 2 as the mobile number and cell 3 as the message from the current row and shows
    ''' them in pnlMsg. The leading spaces indent the text in lblSMS. Disabling Timer2 pauses the
    ''' cycle if it is in its wait between sends, because only Timer2's tick restarts Timer1.
    ''' </summary>
    Private Sub dg_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellDoubleClick
        Dim msgMobileNo As String = ""
        Dim msg As String = ""

        msgMobileNo = dg.CurrentRow.Cells.Item(2).Value
        msg = dg.CurrentRow.Cells.Item(3).Value
        lblMobileNo.Text = ""
        lblSMS.Text = ""
        lblMobileNo.Text = msgMobileNo
        lblSMS.Text = "             " + msg
        ' Hiding the panel before showing it again makes it redisplay even when it was already
        ' open.
        If pnlMsg.Visible = True Then
            pnlMsg.Visible = False
        End If
        pnlMsg.Visible = True
        Me.Timer2.Enabled = False
    End Sub

    Private Sub dg_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dg.KeyDown
        If e.KeyCode = Keys.Delete Then
            asDeleteMsg()
        End If
    End Sub
    ''' <summary>
    ''' Returns at once if there is no current row. The confirmation defaults to No (Button2), so
    ''' pressing Enter by accident keeps the message.
    ''' </summary>
    Private Sub asDeleteMsg()
        If dg.CurrentRow Is Nothing Then Exit Sub
        Dim msg As String = "Are you sure to delete following msg? " & vbCrLf & vbCrLf & "Mobile No: " & dg.CurrentRow.Cells.Item(2).Value & vbCrLf & "Message  : " & dg.CurrentRow.Cells.Item(3).Value
        Dim DialogResult As Windows.Forms.DialogResult = MessageBox.Show(Me, msg, "Delete Msg", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If DialogResult = Windows.Forms.DialogResult.Yes Then
            'Delete Message from DB
            Dim query As String = ""
            Dim cn As System.Data.OleDb.OleDbConnection = clsGlobalData.asOpenDB(Me.lblConnectionString.Text)
            ' Cell 0 holds the message number. It goes into the SQL text only when IsNumeric
            ' accepts it; otherwise no query runs, but the connection is still opened and closed.
            ' The displayed row itself is not removed here.
            Dim msgNo As Object = dg.CurrentRow.Cells.Item(0).Value
            If IsNumeric(msgNo) Then
                query = "Delete * from mailsmslist where msgno=" & msgNo
                clsGlobalData.as_RunQuery(query, cn, False)
            End If
            clsGlobalData.asCloseDB(cn)

        End If
    End Sub
    ''' <summary>
    ''' Hovering pauses the cycle the same way a double-click does, by stopping the timer that
    ''' restarts Timer1.
    ''' </summary>
    Private Sub dg_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles dg.MouseHover
        Me.Timer2.Enabled = False
    End Sub


    Private Sub RefreshMsgToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DeleteCurrentMessageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        asDeleteMsg()
    End Sub
    ''' <summary>
    ''' Label4 acts as the panel's close button. It returns focus and leaves Timer2 off, so the
    ''' cycle stays paused until something starts Timer1 again.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        lblSMS.Text = ""
        lblMobileNo.Text = ""
        pnlMsg.Visible = False
        dg.Focus()
        Timer2.Enabled = False
    End Sub
    ''' <summary>
    ''' Label4 turns grey on hover and back to red on leave, as feedback for a clickable label.
    ''' </summary>
    Private Sub Label4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseHover
        Label4.ForeColor = Color.DimGray
    End Sub
    Private Sub Label4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseLeave
        Label4.ForeColor = Color.Red
    End Sub

    Private Sub BW_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BW.DoWork

    End Sub

    ''' <summary>
    ''' Acts only when the queue read returns exactly one row; with zero or several rows nothing is
    ''' sent or logged. The Type column selects the branch in asSendSMSMail.
    ''' </summary>
    Public Sub asSendSMS()
        If Me.lblVerifyGUID.Text = "" Then
        End If
        Dim asMobileNo As String = ""
        Dim asSMSText As String = ""
        Dim asDateTime As String = ""
        Dim asEmailTo As String = ""

        Dim nRows As DataTable
        Dim clsPms As New pmsService()

        Dim asAttPath As String = ""
        Dim asMailSubject As String = ""
        Dim asMailMatter As String = ""
        Dim asMailFooter As String = ""

        Dim strType As String = ""
        nRows = clsPms.asReadXMLFileForSMS()


        If nRows.Rows.Count = 1 Then
            ' These columns must be present and non-null; only AttAddress, CC and BCC are guarded
            ' below.
            strType = nRows.Rows(0)("Type")
            asMobileNo = nRows.Rows(0)("MobileNo")
            asSMSText = nRows.Rows(0)("SMSText")
            asDateTime = nRows.Rows(0)("DateTime")

            ' The MobileNo column also serves as the mail recipient, so a MAIL or IEMAIL row
            ' carries the address in that column.
            asEmailTo = nRows.Rows(0)("MobileNo")
            asMailSubject = nRows.Rows(0)("MailSubject")
            asMailMatter = nRows.Rows(0)("MailMatter")
            asMailFooter = nRows.Rows(0)("MailFooter")


            If Not IsDBNull(nRows.Rows(0)("AttAddress")) Then
                asAttPath = nRows.Rows(0)("AttAddress")
            Else
                asAttPath = ""
            End If
            Dim asCC As String = ""
            Dim asBCC As String = ""
            ' CC and BCC are optional columns. The Try swallows a failed conversion such as
            ' DBNull, leaving the value empty.
            Try

                If nRows.Columns.Contains("CC") = True Then
                    asCC = nRows.Rows(0)("CC")
                End If

            Catch ex As Exception

            End Try
            Try
                If nRows.Columns.Contains("BCC") = True Then
                    asBCC = nRows.Rows(0)("BCC")
                End If

            Catch ex As Exception

            End Try
            ' The MAILDOC folder is created first, so later runs find the directory even when no
            ' attachment is queued.
            If Not System.IO.Directory.Exists(Application.StartupPath + "\OPERATION\MAILDOC") Then
                System.IO.Directory.CreateDirectory(Application.StartupPath + "\OPERATION\MAILDOC")
            End If

            ' Replaces the bare name with a full path only if the file exists under
            ' OPERATION\MAILDOC. Example: "inv1.pdf" becomes
            ' StartupPath\OPERATION\MAILDOC\inv1.pdf. If the file is not found, the raw value is
            ' passed on unchanged.
            If Not asAttPath.Trim = "" Then
                If System.IO.Directory.Exists(Application.StartupPath + "\OPERATION") Then
                    If System.IO.Directory.Exists(Application.StartupPath + "\OPERATION\MAILDOC") Then
                        If Not asAttPath.Trim = "" Then
                            If System.IO.File.Exists(Application.StartupPath + "\OPERATION\MAILDOC\" & nRows.Rows(0)("AttAddress")) Then
                                asAttPath = Application.StartupPath + "\OPERATION\MAILDOC\" & nRows.Rows(0)("AttAddress")
                            End If
                        End If
                    End If
                End If
            End If

            asSendSMSMail(strType, asMobileNo, asSMSText, asDateTime, asEmailTo, asMailSubject, asMailMatter, asMailFooter, asAttPath, asCC, asBCC)
            ' Appended after the send attempt returns; an exception thrown during sending skips
            ' this line.
            IO.File.AppendAllText(asMdlMain.logPath, pmsUtility4.asMdlMain.fileNameOnly + Environment.NewLine)
        End If
    End Sub
    ''' <summary>
    ''' Dispatches on the type string: "SMS" and "PROM" go through the web service, "MAIL" and
    ''' "IEMAIL" go through pmsService.asSendMail, and only when their activation flag is set. Any
    ''' other type, or a mail type whose flag is False, sends and records nothing.
    ''' </summary>
    Private Sub asSendSMSMail(ByVal asSMSType As String, ByVal asMobileNo As String, ByVal asSMSText As String, ByVal asDateTime As String, ByVal asEmailTo As String, ByVal asEmailSubject As String, ByVal asEmailMatter As String, ByVal asEmailFooter As String, ByVal asAttPath As String, Optional ByVal CC As String = "", Optional ByVal BCC As String = "")
        Dim clsPms As New pmsService()

        Dim Comp As String = ""
        Dim myComputer As New Microsoft.VisualBasic.Devices.Computer
        Comp = myComputer.Name

        Dim strStatus As String = ""
        If asSMSType = "SMS" Or asSMSType = "PROM" Then
            strStatus = asSendSMSFromInvoice(asMobileNo, asSMSText, asDateTime, Me.lblLink.Text, cnString, asSMSType)
            ' "-1" means asSendSMSFromInvoice found no remaining balance. That entry has still
            ' been removed from the queue.
            If strStatus = "-1" Then
                ni1.ShowBalloonTip(1000, "SMS Service", "You do not have SMS Balance to send SMS." + vbNewLine + "Please Contact to PMS Central Support Number.", ToolTipIcon.Info)
            End If
            ' Only "OK" and "FAIL" are written to the local SMS history. "INVALID" comes from an
            ' exception in sending, so it gets a balloon but no history entry.
            If strStatus = "OK" Then
                clsPms.asCreateXMLFileForSMSHistoryList(asMobileNo, asSMSText, "SUCCESS", Me.lblOperatorName.Text, Comp)

                ni1.ShowBalloonTip(1000, "SMS Service", "Message sent successfully to " + asMobileNo, ToolTipIcon.Info)
            ElseIf strStatus = "FAIL" Then
                clsPms.asCreateXMLFileForSMSHistoryList(asMobileNo, asSMSText, "FAILED", Me.lblOperatorName.Text, Comp)

                ni1.ShowBalloonTip(1000, "SMS Service", "Message sent failed to " + asMobileNo, ToolTipIcon.Info)
            ElseIf strStatus = "INVALID" Then
                ni1.ShowBalloonTip(1000, "SMS Service", "Message sent failed to " + asMobileNo, ToolTipIcon.Info)
            Else
                ' Matches the uppercase text returned by asSendSMSFromInvoice's Catch. Both cases
                ' pause the cycle for 900000 ms (15 minutes) until Timer3_Tick restarts Timer1.
                ' The queue entry was not removed, because the exception skipped that step, so it
                ' is tried again.
                If strStatus.ToUpper().Contains("REMOTE NAME COULD NOT BE RESOLVED") Then
                    ni1.ShowBalloonTip(1000, "SMS Service", "No internet connection found. We Are Trying To Resolve It.", ToolTipIcon.Error)
                    Timer1.Stop()
                    Timer2.Stop()
                    Timer3.Interval = 900000
                    Timer3.Start()
                    Exit Sub
                ElseIf strStatus.ToUpper().Contains("WEB SERVER OUT OF MEMORY") Then
                    ni1.ShowBalloonTip(1000, "SMS Service", "Unable To Send SMS This Due To Server Problem (OOM). After Some Times, It Will Work Properply.", ToolTipIcon.Error)
                    Timer1.Stop()
                    Timer2.Stop()
                    Timer3.Interval = 900000
                    Timer3.Start()
                    Exit Sub
                End If
            End If

            ' This runs on the UI thread, so DoEvents lets the balloon and form repaint before the
            ' next step.
            System.Windows.Forms.Application.DoEvents()
        End If
        If asSMSType = "MAIL" Then

            If asIsMailActivated = True Then
                Dim asFromEmail As String = Me.lblFromMail.Text
                Dim asMailPassword As String = Me.lblMailPassword.Text
                Dim asSMTPServer As String = Me.lblSMTPServer.Text
                Dim asSMTPPortNo As String = Me.lblSMTPPortNo.Text
                Dim asSSL As String = Me.lblSSL.Text

                Dim mailClass As New pmsService()
                Dim asMailSubject As String = ""
                Dim asMailMatter As String = ""
                Dim asMailFooter As String = ""
                asMailFooter = asEmailFooter
                asMailSubject = asEmailSubject
                asMailMatter = asEmailMatter
                ' The footer is joined to the body after three line breaks, and the combined text
                ' is what goes into the history and the balloon.
                If Not asMailFooter = "" Then
                    asMailMatter += vbNewLine + vbNewLine + vbNewLine + asMailFooter
                End If
                ' Only the exact string "OK" counts as success; any other returned text is treated
                ' as a failure below.
                strStatus = mailClass.asSendMail(asFromEmail, asEmailTo, asMailSubject, asMailMatter, "", asAttPath, asMailPassword, asSMTPPortNo, asSMTPServer, asSSL, CC, BCC)
                ' The log lists sender, recipient, subject, body, port, server and status, but not
                ' the password. WriteAllText replaces the whole file, so each day's file holds
                ' only that day's last mail. The Operation\ErrorLog folder must already exist,
                ' because WriteAllText does not create directories.
                Dim sbMailStatus As New System.Text.StringBuilder()
                sbMailStatus.AppendLine("EmailFrom:" + asFromEmail + vbNewLine)
                sbMailStatus.AppendLine("EmailTo:" + asEmailTo + vbNewLine)
                sbMailStatus.AppendLine("EmailSubJect:" + asMailSubject + vbNewLine)
                sbMailStatus.AppendLine("Matter:" + asMailMatter + vbNewLine)
                sbMailStatus.AppendLine("SMTP Port:" + asSMTPPortNo + vbNewLine)
                sbMailStatus.AppendLine("SMTp Server:" + asSMTPServer + vbNewLine)
                sbMailStatus.AppendLine("MsgStatus:" + strStatus + vbNewLine)
                System.IO.File.WriteAllText(Application.StartupPath + "\Operation\ErrorLog\PMSUtilityMailLog_" + Format(Now(), "ddMMyyyy") + ".txt", sbMailStatus.ToString())

                If strStatus = "OK" Then
                    ' Attachment is recorded "YES" whenever the path is non-empty, even when the
                    ' file was not found under MAILDOC and the raw name was passed.
                    clsPms.asCreateXMLFileForMailHistoryList(asEmailTo, asMailSubject, asMailMatter, asMailFooter, IIf(Not asAttPath = "", "YES", "NO"), "SUCCESS", Me.lblOperatorName.Text, Comp)

                Else
                    clsPms.asCreateXMLFileForMailHistoryList(asEmailTo, asMailSubject, asMailMatter, asMailFooter, IIf(Not asAttPath = "", "YES", "NO"), "FAILED", Me.lblOperatorName.Text, Comp)

                End If
                If strStatus = "OK" Then
                    Dim str As String = ""
                    ' cbFullMail, driven by ToolStripMenuItem3, decides whether the balloon also
                    ' shows the subject and body.
                    If cbFullMail.Checked = True Then
                        str = "Mail sent SUCCESSFULLY to " + asEmailTo + vbNewLine + vbNewLine + vbNewLine + "Subject:" + vbNewLine + asMailSubject + vbNewLine + vbNewLine + "Mail:" + vbNewLine + asMailMatter
                    Else
                        str = "Mail sent SUCCESSFULLY to " + asEmailTo
                    End If
                    ni1.ShowBalloonTip(1000, "Mail Service", str, ToolTipIcon.Info)
                Else
                    Dim str As String = ""
                    If cbFullMail.Checked = True Then
                        str = "Mail sent FAILED to " + asEmailTo + vbNewLine + vbNewLine + vbNewLine + "Subject:" + vbNewLine + asMailSubject + vbNewLine + vbNewLine + "Mail:" + vbNewLine + asMailMatter
                    Else
                        str = "Mail sent FAILED to " + asEmailTo
                    End If
                    ni1.ShowBalloonTip(1000, "Mail Service", str, ToolTipIcon.Info)
                End If

                System.Windows.Forms.Application.DoEvents()
            End If

        End If
        ' Same steps as MAIL, but CC and BCC are sent empty, no mail log file is written, and the
        ' balloons name the attachment path under an IMPORT/EXPORT title.
        If asSMSType = "IEMAIL" Then
            If asIsIE_MailActivated = True Then
                Dim asFromEmail As String = Me.lblFromMail.Text
                Dim asMailPassword As String = Me.lblMailPassword.Text
                Dim asSMTPServer As String = Me.lblSMTPServer.Text
                Dim asSMTPPortNo As String = Me.lblSMTPPortNo.Text
                Dim asSSL As String = Me.lblSSL.Text

                Dim mailClass As New pmsService()
                Dim asMailSubject As String = ""
                Dim asMailMatter As String = ""
                Dim asMailFooter As String = ""
                asMailFooter = asEmailFooter
                asMailSubject = asEmailSubject
                asMailMatter = asEmailMatter
                If Not asMailFooter = "" Then
                    asMailMatter += vbNewLine + vbNewLine + vbNewLine + asMailFooter
                End If
                System.Windows.Forms.Application.DoEvents()

                strStatus = mailClass.asSendMail(asFromEmail, asEmailTo, asMailSubject, asMailMatter, "", asAttPath, asMailPassword, asSMTPPortNo, asSMTPServer, asSSL, "", "")

                If strStatus = "OK" Then
                    clsPms.asCreateXMLFileForMailHistoryList(asEmailTo, asMailSubject, asMailMatter, asMailFooter, IIf(Not asAttPath = "", "YES", "NO"), "SUCCESS", Me.lblOperatorName.Text, Comp)


                Else

                    clsPms.asCreateXMLFileForMailHistoryList(asEmailTo, asMailSubject, asMailMatter, asMailFooter, IIf(Not asAttPath = "", "YES", "NO"), "FAILED", Me.lblOperatorName.Text, Comp)
                End If

                If strStatus = "OK" Then
                    Dim str As String = ""
                    If cbFullMail.Checked = True Then
                        str = "Mail sent SUCCESSFULLY to " + asEmailTo + vbNewLine + vbNewLine + vbNewLine + "Subject:" + vbNewLine + asMailSubject + vbNewLine + vbNewLine + "Mail:" + vbNewLine + asMailMatter + vbNewLine + vbNewLine + "Attached File: " + asAttPath
                    Else
                        str = "Mail sent SUCCESSFULLY to " + asEmailTo + vbNewLine + "Attached File: " + asAttPath
                    End If
                    ni1.ShowBalloonTip(1000, "Mail Service: IMPORT/EXPORT", str, ToolTipIcon.Info)
                Else
                    Dim str As String = ""
                    If cbFullMail.Checked = True Then
                        str = "Mail sent FAILED for IMPORT/EXPORT to " + asEmailTo + vbNewLine + vbNewLine + vbNewLine + "Subject:" + vbNewLine + asMailSubject + vbNewLine + vbNewLine + "Mail:" + vbNewLine + asMailMatter
                    Else
                        str = "Mail sent FAILED for IMPORT/EXPORT to " + asEmailTo + vbNewLine + "Attached File: " + asAttPath
                    End If
                    ni1.ShowBalloonTip(1000, "Mail Service: IMPORT/EXPORT", str, ToolTipIcon.Info)
                End If

                System.Windows.Forms.Application.DoEvents()
            End If
        End If


    End Sub
    ''' <summary>
    ''' Returns "OK", "FAIL" or whatever the service sends back, "-1" for no balance, or one of
    ''' three fixed strings from the Catch. The queue entry, keyed by asDateTime, is removed on
    ''' every path that does not throw, including "-1" and failures.
    ''' </summary>
    Private Function asSendSMSFromInvoice(ByVal MobileNo As String, ByVal Msg As String, ByVal asDateTime As String, ByVal url As String, ByVal asConnectionString As String, Optional ByVal SMStype As String = "SMS") As String
        Try
            Dim asPmsObj As New com.telsavia.www.pmsWebService()
            Dim str As String = ""

            Dim AvlSMS As Integer = 0
            ' With a client URL, the balance check is bypassed by treating the balance as 1.
            ' Without one, the web service supplies the remaining count.
            If Me.lblClientURL.Text.Trim = "" Then
                AvlSMS = asPmsObj.asWSGetRemainingSMS(Me.lblPartyCode.Text)
            Else
                AvlSMS = 1
            End If
            ' Starting at "-1" means a balance of zero or less returns "-1" without sending.
            str = "-1"
            If AvlSMS > 0 Then

                ' Only "SMS" uses the transactional call; "PROM" and any other value use the
                ' promotional one.
                If SMStype = "SMS" Then
                    str = asPmsObj.asWSSendClientSMS(Me.lblPartyCode.Text, MobileNo, Msg, Me.lblClientURL.Text)
                Else
                    str = asPmsObj.asWSSendClientSMSPROMOTIONAL(Me.lblPartyCode.Text, MobileNo, Msg, Me.lblClientURL.Text)
                End If
                If str = "OK" Then
                    Dim myComputer As New Microsoft.VisualBasic.Devices.Computer
                    Dim Activity As String = ""
                    ' The remote history marks sends made through a client URL with Activity
                    ' "CLIENT URL"; otherwise Activity is empty.
                    If Not Me.lblClientURL.Text.Trim = "" Then
                        Activity = "CLIENT URL"
                    End If
                    asPmsObj.asSaveSMSHistory(Me.lblPartyCode.Text, MobileNo, Msg, Activity, myComputer.Name, Me.lblOperatorName.Text)
                End If
            End If
            Dim clsPms As New pmsService()
            clsPms.asRemoveXMLFileForSMS(asDateTime)
            Return str
        Catch ex As System.Exception
            ' Errors are classified by searching the exception text. The name-resolution text is
            ' returned in uppercase because the caller matches it with ToUpper().Contains.
            If ex.ToString().ToLower().Contains("outofmemoryexception") Then
                Return "WEB SERVER OUT OF MEMORY"
            ElseIf ex.ToString().ToUpper().Contains("The remote name could not be resolved".ToUpper()) Then
                Return "The remote name could not be resolved".ToUpper()
            End If
            Return "INVALID"
        End Try
    End Function
    Private Sub bw1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bw1.DoWork


    End Sub

    Private Sub BW_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BW.RunWorkerCompleted


    End Sub

    ''' <summary>
    ''' Timer2 is one-shot: its interval is the pause between two sends, after which polling
    ''' resumes.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Stop()
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' A missing queue file stops polling and starts Timer3 at 300000 ms (5 minutes). Timer1 is
    ''' stopped before sending, so a slow send cannot cause a second tick to run asSendSMS again.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Not IO.File.Exists(Application.StartupPath + "\xmlSMSCollection.xml") Then
            Timer1.Stop()
            Timer2.Stop()
            Timer3.Interval = 300000
            Timer3.Start()
            Exit Sub
        End If
        Timer1.Stop()

        asSendSMS()
        Timer2.Start()
    End Sub
    ''' <summary>
    ''' The balance display is delegated to pmsService with the party code and the party name held
    ''' in asMdlMain.
    ''' </summary>
    Private Sub tsmShowBalance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmShowBalance.Click
        Dim clsPms As New pmsService()
        clsPms.asCallSMSDetails(Me.lblPartyCode.Text, asMdlMain.PartyName)
    End Sub

    Private Sub tsmConsumedSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("Menu To show consumed SMS")
        Exit Sub
    End Sub
    ''' <summary>
    ''' Timer3 stops itself, so each long wait ends in exactly one restart of Timer1.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Timer1.Start()
        Timer3.Stop()
    End Sub
    Private Sub sysMonTray_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles sysMonTray.MouseDoubleClick

    End Sub

    ''' <summary>
    ''' The timers are stopped while the question is open, so no send starts behind the dialog. On
    ''' No, all three timers are restarted, whatever state they were in before.
    ''' </summary>
    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        On Error Resume Next
        Timer1.Stop()
        Timer2.Stop()
        Timer3.Stop()
        If MsgBox("Are you sure to exit PMS SMS Service Tool?" + vbNewLine + vbNewLine + "Please note that, if you exit, SMS send will be stoped untill you not start PMS!", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Close PMS SMS Service") = MsgBoxResult.Yes Then
            System.Windows.Forms.Application.Exit()
        Else
            Timer1.Start()
            Timer2.Start()
            Timer3.Start()

        End If
    End Sub

    ''' <summary>
    ''' Names are compared in uppercase and the current process id is skipped, so every other
    ''' process with the same name is killed, including ones run by other users if access allows.
    ''' </summary>
    Sub asKillProcessOfMyAnotherInstance()
        Dim myProcessId As Integer
        Dim residingProcess As String = Process.GetCurrentProcess().ProcessName.ToUpper()
        myProcessId = Process.GetCurrentProcess().Id
        Dim allOtherProc() As Process = Process.GetProcesses()
        For i As Integer = 0 To allOtherProc.Length - 1
            Dim proc As Process = allOtherProc(i)
            If proc.ProcessName.ToUpper() = residingProcess Then
                If Not myProcessId = proc.Id Then
                    proc.Kill()
                End If
            End If

        Next
    End Sub
    Private Sub lblMSGText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMSGText.Click

    End Sub

    ''' <summary>
    ''' Toggles the menu tick and copies it to cbFullSMs, so the two always match.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        If Not ToolStripMenuItem2.Checked = True Then
            ToolStripMenuItem2.Checked = True
        Else
            ToolStripMenuItem2.Checked = False
        End If
        Me.cbFullSMs.Checked = ToolStripMenuItem2.Checked
    End Sub
    ''' <summary>
    ''' Toggles the menu tick and copies it to cbFullMail, which asSendSMSMail reads to decide how
    ''' much text a mail balloon shows.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        If Not ToolStripMenuItem3.Checked = True Then
            ToolStripMenuItem3.Checked = True
        Else
            ToolStripMenuItem3.Checked = False
        End If
        Me.cbFullMail.Checked = ToolStripMenuItem3.Checked
    End Sub

    Private Sub lblSSL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSSL.Click

    End Sub

    ''' <summary>
    ''' Each click opens a new, non-modal window.
    ''' </summary>
    Private Sub TransactionSMSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransactionSMSToolStripMenuItem.Click
        Dim frm As New asFrmSMSToAdmin()
        frm.Show()
    End Sub

    ''' <summary>
    ''' History index 0 is the SMS list and 1 is the mail list. Panel3 is hidden in both history
    ''' views.
    ''' </summary>
    Private Sub SMSSentHistoryLocalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SMSSentHistoryLocalToolStripMenuItem.Click
        Dim clsPms As New pmsService()
        Dim dt As System.Data.DataTable = clsPms.asReadXMLFileForHistory(0)
        Dim frm As New asFrmSMSDetails()
        frm.lblPartyCode.Text = Me.lblPartyCode.Text
        frm.lblPartyName.Text = Me.lblPartyName.Text
        frm.lblOtherTitle.Text = "SMS History (Local)"
        frm.dg.DataSource = dt
        frm.Panel3.Visible = False
        frm.Show()
        frm.Focus()
    End Sub

    Private Sub MailSentHistoryLocalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MailSentHistoryLocalToolStripMenuItem.Click
        Dim clsPms As New pmsService()
        Dim dt As System.Data.DataTable = clsPms.asReadXMLFileForHistory(1)
        Dim frm As New asFrmSMSDetails()
        frm.lblPartyCode.Text = Me.lblPartyCode.Text
        frm.lblPartyName.Text = Me.lblPartyName.Text
        frm.lblOtherTitle.Text = "Mail History (Local)"
        frm.dg.DataSource = dt
        frm.Panel3.Visible = False
        frm.Show()
        frm.Focus()
    End Sub
End Class
