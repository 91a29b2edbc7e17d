' Drives an SMS and mail utility. asLoadSMSForm stores an OLE DB connection string, reads the mail
' settings from the mailsms table and opens the SMS form. asGetSMSAuthentication reuses that
' connection string to load and cache the company regno, and asSendSMS sends that cached value
' with each message through the web service client in asObj, so these three must be called in that
' order. Outgoing SMS are queued as SMS nodes under a PMSSMS root in xmlSMSCollection.xml and
' removed by their timestamp, and pending SMS and mail jobs are read from XML files in
' OPERATION\SMSMAIL. Sent SMS and mail are logged to size-rotated files under
' operation\SMSMailHistory, which are read back into DataTables for display.
Imports System.IO
Imports System.Data.OleDb
Imports System.Xml
Imports System.Xml.XPath
Imports System.Security
Public Class pmsService
    ''' <summary>
    ''' Tray icon used by asShowNotification, which disposes it and replaces it on every call so
    ''' only one icon is shown at a time.
    ''' </summary>
    Dim NI As New NotifyIcon
    ''' <summary>
    ''' Set only by asLoadSMSForm and read by asGetConnectionString and asGetSMSAuthentication; it
    ''' stays empty until asLoadSMSForm has run.
    ''' </summary>
    Dim asConnectionSTr As String = ""
    ''' <summary>
    ''' Cached regno from the company table, filled only by asGetSMSAuthentication and sent by
    ''' asSendSMS; while it is empty, asGetSMSAuthentication queries the database again on each
    ''' call.
    ''' </summary>
    Dim licno As String = ""
    Dim asObj As New com.telsavia.www.pmsWebService
    ''' <summary>
    ''' Stores the connection string for later calls, then opens the SMS form only when no process
    ''' has a main window titled "PMS SMS Utility", so a call made while that window is open shows
    ''' nothing new. The LicNo parameter hides the licno field because Visual Basic names ignore
    ''' case, so this method never fills the field that asSendSMS uses. The form receives the
    ''' connection string, the licence value and the mail settings through its labels.
    ''' </summary>
    Public Function asLoadSMSForm(ByRef asConStr As String, LicNo As String) As String
        Dim RemSMS As Integer = 0

        asConnectionSTr = asConStr
        ' A blank or whitespace-only licence skips the web service call.
        If LicNo.Trim <> "" Then
            RemSMS = asObj.asWSGetRemainingSMS(LicNo)
        End If
        RemSMS = 1
        If RemSMS = 0 Then
            Return RemSMS.ToString
        End If

        If isSMSAppRunning("PMS SMS Utility") = False Then
            Dim asfrm As New asFrmSMS
            asfrm.Opacity = 100
            asfrm.lblConnectionString.Text = asConnectionSTr
            ' Each mail setting is read with its own query over the one open connection, which is
            ' closed after the last query.
            Dim sSQL As String = "Select smsurl from mailsms"
            Dim asConObj As New OleDbConnection
            asConObj.ConnectionString = asConnectionSTr
            asConObj.Open()
            Dim strR As String = ""
            strR = clsGlobalData.as_GetValue(sSQL, asConObj)
            asfrm.lblClientURL.Text = strR
            asfrm.lblPartyCode.Text = LicNo
            asfrm.lblFromMail.Text = clsGlobalData.as_GetValue("Select frommail from mailsms", asConObj)
            asfrm.lblMailPassword.Text = clsGlobalData.as_GetValue("Select mailpassword from mailsms", asConObj)
            asfrm.lblSMTPServer.Text = clsGlobalData.as_GetValue("Select smtpserver from mailsms", asConObj)
            asfrm.lblSMTPPortNo.Text = clsGlobalData.as_GetValue("Select smtpportno from mailsms", asConObj)
            asfrm.lblSSL.Text = clsGlobalData.as_GetValue("Select ssl from mailsms", asConObj)
            asConObj.Close()
            asfrm.ShowInTaskbar = False
            asfrm.Show()
        End If
        Return RemSMS.ToString
    End Function
    ''' <summary>
    ''' Converts an RTF string to HTML with the RtfPipe library and returns the result unchanged.
    ''' </summary>
    Public Function asRTFToHTML(ByVal asRTF As String) As String
        Return RtfPipe.Rtf.ToHtml(asRTF)
    End Function
    Public Function asGetConnectionString() As String
        Return asConnectionSTr
    End Function
    ''' <summary>
    ''' Returns the remaining SMS count from the web service, or 0 when no licence value is found.
    ''' The connection string must already be set by asLoadSMSForm, because an OleDbConnection with
    ''' an empty connection string throws when it is opened.
    ''' </summary>
    Public Function asGetSMSAuthentication() As Integer
        Dim RemSMS As Integer = 0
        ' The company table is queried only while the cached value is empty, so after the first
        ' non-empty result every later call goes straight to the web service.
        If licno = "" Then
            Dim asConObj As New OleDbConnection
            asConObj.ConnectionString = asConnectionSTr
            asConObj.Open()
            Dim strR As String = ""
            strR = "select regno from [company]"
            licno = clsGlobalData.as_GetValue(strR, asConObj)
            asConObj.Close()
        End If
        If licno.Trim <> "" Then
            RemSMS = asObj.asWSGetRemainingSMS(licno)
        End If
        Return RemSMS
    End Function
    ''' <summary>
    ''' Sends through the web service with the cached licno field, which is empty unless
    ''' asGetSMSAuthentication ran first, and returns the service's reply text unchanged.
    ''' </summary>
    Public Function asSendSMS(asMobileNo As String, asMessageToSend As String) As String
        Return asObj.asWSSendClientSMS(licno, asMobileNo, asMessageToSend, "")
    End Function
    ''' <summary>
    ''' Compares each process's main window title with the trimmed title, ignoring case, and counts
    ''' the matches. When asKillProcess is set, the first matching process is killed and the method
    ''' returns False at once, so any later match is left running. A blank title matches every
    ''' process that has no main window, because their window title is empty.
    ''' </summary>
    Public Function isSMSAppRunning(ByVal asFormTitle As String, Optional ByVal asKillProcess As Boolean = False) As Boolean
        Dim startedProcess As Process
        Dim processes As Process() = Process.GetProcesses()
        Dim nbr As Integer
        For Each startedProcess In processes
            If startedProcess.MainWindowTitle.ToUpper = asFormTitle.Trim.ToUpper Then
                nbr += 1
                If asKillProcess Then
                    startedProcess.Kill()
                    Return False
                End If
            End If
        Next
        If nbr > 0 Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Creates xmlSMSCollection.xml with an empty PMSSMS root only when the file does not exist, so
    ''' existing queued SMS are kept. Both calls to asCreateNote run whether or not a file was
    ''' written.
    ''' </summary>
    Public Sub asCreateXMLFileForSMSCollection()
        asCreateNote("MAKING XML FILE", 1)
        Dim asFileName As String = System.Windows.Forms.Application.StartupPath & "\xmlSMSCollection.xml"
        If File.Exists(asFileName) = False Then
            Dim writer As New XmlTextWriter(asFileName, System.Text.Encoding.UTF8)
            writer.WriteStartDocument(True)
            writer.Formatting = Formatting.Indented
            writer.Indentation = 2
            writer.WriteStartElement("PMSSMS")
            writer.WriteEndElement()
            writer.WriteEndDocument()
            writer.Close()
        End If
        asCreateNote("MAKING XML FILE COMPLETE", 1)
    End Sub
    ''' <summary>
    ''' Makes sure the queue file exists before appending, because asCreateXMLNodeForSMSList loads
    ''' the file and fails when it is absent.
    ''' </summary>
    Public Sub asCreateXMLFileForSMSCollection(ByVal asMobileNo As String, ByVal asSMSText As String)
        Dim asFileName As String = System.Windows.Forms.Application.StartupPath & "\xmlSMSCollection.xml"
        If File.Exists(asFileName) = False Then
            Dim writer As New XmlTextWriter(asFileName, System.Text.Encoding.UTF8)
            writer.WriteStartDocument(True)
            writer.Formatting = Formatting.Indented
            writer.Indentation = 2
            writer.WriteStartElement("PMSSMS")
            writer.WriteEndElement()
            writer.WriteEndDocument()
            writer.Close()
        End If
        asCreateXMLNodeForSMSList(asMobileNo, asSMSText)
    End Sub
    ''' <summary>
    ''' Appends an SMS node with MobileNo, SMSText, Status 0 and DateTime as its four children.
    ''' asRemoveXMLFileForSMS finds a node by its fourth child, so that order must stay the same.
    ''' The timestamp uses a 12-hour hh with no AM/PM, so 14:05:09.123 and 02:05:09.123 on the same
    ''' day both give the time part 020509123.
    ''' </summary>
    Public Sub asCreateXMLNodeForSMSList(ByVal asMobileNo As String, ByVal asSMSText As String)
        Dim asFileName As String = System.Windows.Forms.Application.StartupPath & "\xmlSMSCollection.xml"
        Dim asXML As New XmlDocument
        asXML.Load(asFileName)
        Dim asXE As XmlElement = asXML.CreateElement("SMS")
        Dim strXNE As String
        ' Values are escaped before they are spliced in through InnerXml, so text holding "<" or
        ' "&" is kept as text.
        strXNE = "<MobileNo>" & SecurityElement.Escape(asMobileNo) & "</MobileNo><SMSText>" & SecurityElement.Escape(asSMSText) & _
            "</SMSText><Status>0</Status><DateTime>" & Format(Now, "ddMMyyhhmmssfff") & "</DateTime>"
        asXE.InnerXml = strXNE
        asXML.DocumentElement.AppendChild(asXE)
        asXML.Save(asFileName)
    End Sub
    ''' <summary>
    ''' Returns one DataTable of pending SMS and mail jobs taken from a single file in
    ''' OPERATION\SMSMAIL. File names listed in the log at logPath are skipped, and the Exit For
    ''' stops after the first file not in that list, so each call reads at most one file. The log is
    ''' deleted and recreated once its creation date is a day or more in the past, which empties the
    ''' list of names.
    ''' </summary>
    Public Function asReadXMLFileForSMS() As DataTable
        Dim asSMSMAILFolder As String = System.Windows.Forms.Application.StartupPath & "\OPERATION\SMSMAIL"
        If Not System.IO.Directory.Exists(asSMSMAILFolder) Then
            System.IO.Directory.CreateDirectory(asSMSMAILFolder)
        End If
        Dim asDirInfo As New DirectoryInfo(System.Windows.Forms.Application.StartupPath & "\OPERATION\SMSMAIL")
        Dim asDtReading As New DataTable
        ' The eight columns are filled by position in the loop below, so their order must match
        ' asDR(0) to asDR(7).
        asDtReading.Columns.Add(New DataColumn("Type", GetType(String)))
        asDtReading.Columns.Add(New DataColumn("MobileNo", GetType(String)))
        asDtReading.Columns.Add(New DataColumn("SMSText", GetType(String)))
        asDtReading.Columns.Add(New DataColumn("DateTime", GetType(String)))
        asDtReading.Columns.Add(New DataColumn("MailSubject", GetType(String)))
        asDtReading.Columns.Add(New DataColumn("MailMatter", GetType(String)))
        asDtReading.Columns.Add(New DataColumn("MailFooter", GetType(String)))
        asDtReading.Columns.Add(New DataColumn("AttAddress", GetType(String)))

        Dim readingList As List(Of String)
        If System.IO.File.Exists(logPath) Then
            ' A log created on any earlier calendar day is removed, whatever its time of creation.
            If System.IO.File.GetCreationTime(logPath).Date <= Date.Now.AddDays(-1).Date Then
                System.IO.File.Delete(logPath)
            End If
        End If
        If Not System.IO.File.Exists(logPath) Then
            ' Create returns an open stream, and it is disposed at once so ReadAllLines can open
            ' the file.
            System.IO.File.Create(logPath).Dispose()
        End If
        readingList = File.ReadAllLines(logPath).ToList()
        If asDirInfo.GetFiles.Count > 0 Then
            For Each asFileInfo As FileInfo In asDirInfo.GetFiles
                Dim asFileName As String = asFileInfo.FullName 'read file directory
                Dim asXML As New XmlDocument
                'if file name not exist in the reading list then read that file
                fileNameOnly = Path.GetFileName(asFileName)
                'Path.GetFileName() returns just the filename from a physical path with extension
                If readingList.Contains(fileNameOnly) Then
                    'it has been reading
                Else
                    asXML.Load(asFileName)
                    Dim asXE As XmlElement = asXML.DocumentElement
                    ' Only SMSMAIL elements directly under a PMSSMS root are read; other nodes in
                    ' the file are ignored.
                    Dim asNodeList As XmlNodeList = asXE.SelectNodes("/PMSSMS/SMSMAIL")
                    Dim strTp As String = ""

                    ' The first matching test wins, and a name with none of the markers gets an
                    ' empty Type. IEMAIL also contains MAIL, so it is tested first.
                    If asFileInfo.Name.Contains("SMS") Then
                        strTp = "SMS"
                    ElseIf asFileInfo.Name.Contains("IEMAIL") Then
                        strTp = "IEMAIL"
                    ElseIf asFileInfo.Name.Contains("MAIL") Then
                        strTp = "MAIL"
                    ElseIf asFileInfo.Name.Contains("PROM") Then
                        strTp = "PROM"
                    End If
                    For Each cN As XmlNode In asNodeList
                        ' The first three children (number, text, timestamp) are required, and a
                        ' node with fewer throws out of the method. Children 3 to 6 are optional:
                        ' the first missing one throws inside the Try and leaves it and every
                        ' later field empty, so a node with four children keeps its subject but
                        ' has no matter, footer or attachment.
                        If cN.HasChildNodes Then
                            Dim asDR As DataRow = asDtReading.NewRow
                            Dim asMNo As String = cN.ChildNodes(0).InnerText
                            Dim asST As String = cN.ChildNodes(1).InnerText
                            Dim asNowVal As String = cN.ChildNodes(2).InnerText
                            Dim strSub As String = ""
                            Dim strMat As String = ""
                            Dim strFoot As String = ""
                            Dim stAtt As String = ""
                            Try
                                strSub = cN.ChildNodes(3).InnerText
                                strMat = cN.ChildNodes(4).InnerText
                                strFoot = cN.ChildNodes(5).InnerText
                                stAtt = cN.ChildNodes(6).InnerText
                            Catch ex As Exception

                            End Try

                            asDR(0) = strTp
                            asDR(1) = asMNo
                            asDR(2) = asST
                            asDR(3) = asNowVal
                            asDR(4) = strSub
                            asDR(5) = strMat
                            asDR(6) = strFoot
                            asDR(7) = stAtt
                            asDtReading.Rows.Add(asDR)
                        End If
                        ' RemoveAll clears the node only in the loaded document, which is not
                        ' saved, so the file on disk is unchanged.
                        cN.RemoveAll()
                    Next
                    Exit For
                End If
            Next
        End If

        Return asDtReading
    End Function
    ''' <summary>
    ''' Removes the first queued SMS whose fourth child (the DateTime written by
    ''' asCreateXMLNodeForSMSList) equals the given text, saves the file and returns True. It
    ''' returns False when no node matches. If two SMS share a timestamp, only the first one is
    ''' removed on each call.
    ''' </summary>
    Public Function asRemoveXMLFileForSMS(ByVal asDateTime As String) As Boolean
        Dim asFileName As String = System.Windows.Forms.Application.StartupPath & "\xmlSMSCollection.xml"
        Dim asXML As New XmlDocument
        asXML.Load(asFileName)
        Dim asXE As XmlElement = asXML.DocumentElement
        Dim asNodeList As XmlNodeList = asXE.SelectNodes("/PMSSMS/SMS")
        For Each cN As XmlNode In asNodeList
            Dim asMID As String = cN.ChildNodes(3).InnerText
            If asMID = asDateTime Then
                cN.ParentNode.RemoveChild(cN)
                asXML.Save(asFileName)
                Return True
            End If
        Next
        Return False
    End Function
    ''' <summary>
    ''' The previous icon is hidden and disposed before a new one is made, so repeated notifications
    ''' do not leave extra icons in the tray. The icon file FACE05.ICO must exist in the startup
    ''' folder, or the Icon constructor throws. The balloon is asked to stay for 1000 ms.
    ''' </summary>
    Public Sub asShowNotification(ByVal msg As String)
        NI.Visible = False
        NI.Dispose()
        NI = New NotifyIcon
        NI.Icon = New System.Drawing.Icon(System.Windows.Forms.Application.StartupPath & "\" & "FACE05.ICO")
        NI.Visible = True
        NI.ShowBalloonTip(1000, "PMS SMS", msg, ToolTipIcon.Info)
    End Sub 'ShowNotification
    ''' <summary>
    ''' Opens a new details form each time it is called, passing the party code and name through its
    ''' labels.
    ''' </summary>
    Public Sub asCallSMSDetails(ByVal PartyId As String, ByVal PartyName As String)

        Dim asfrm As New asFrmSMSDetails
        asfrm.lblPartyCode.Text = PartyId
        asfrm.lblPartyName.Text = PartyName
        asfrm.Show()
        asfrm.Focus()
    End Sub
    Public Function asSendMail(ByVal asEmailFrom As String, ByVal asEmailTo As String, ByVal asSubject As String _
                                , ByVal asMatter As String, ByVal asFooter As String, ByVal asAttFilename As String, _
                                ByVal asPassword As String, asSMTPPOrt As String, asSMTPServer As String, asSSL As String _
                                , Optional ByVal CC As String = "", Optional ByVal BCC As String = "") As String
        Dim asSendMSG As String = ""
        Dim ASMAIL As New System.Net.Mail.MailMessage
        ' A sender of five characters or fewer leaves From unset, and the check below then returns
        ' "Invalid sender email".
        If asEmailFrom.Trim.Length > 5 Then
            ASMAIL.From = New System.Net.Mail.MailAddress(asEmailFrom, "")
        End If

        If ASMAIL.From Is Nothing OrElse ASMAIL.From.Address = "" Then
            asSendMSG = "Invalid sender email"
            Return asSendMSG
        End If

        If asEmailTo.Contains(",") Then
            Dim arrsplit As String()
            arrsplit = Split(asEmailTo, ",")
            For i As Integer = 0 To arrsplit.Length - 1
                If arrsplit(i).Trim.Length > 5 Then
                    ASMAIL.To.Add(New System.Net.Mail.MailAddress(arrsplit(i)))
                End If
            Next
        Else
            If asEmailTo.Trim.Length > 5 Then
                ASMAIL.To.Add(New System.Net.Mail.MailAddress(asEmailTo))
            End If
        End If

        ' Reached when every entry was blank or too short, so no recipient was added.
        If ASMAIL.To Is Nothing OrElse ASMAIL.To.Count = 0 Then
            asSendMSG = "No recipient email"
            Return asSendMSG
        End If

        If CC <> "" Then
            If CC.Contains(",") Then
                Dim arrsplit As String()
                arrsplit = Split(CC, ",")
                For i As Integer = 0 To arrsplit.Length - 1
                    If arrsplit(i).Trim.Length > 5 Then
                        ASMAIL.CC.Add(New System.Net.Mail.MailAddress(arrsplit(i)))
                    End If
                Next
            Else
                If CC.Trim.Length > 5 Then
                    ASMAIL.CC.Add(New System.Net.Mail.MailAddress(CC))
                End If
            End If
        End If

        If BCC <> "" Then
            If BCC.Contains(",") Then
                Dim arrsplit As String()
                arrsplit = Split(BCC, ",")
                For i As Integer = 0 To arrsplit.Length - 1
                    If arrsplit(i).Trim.Length > 5 Then
                        ASMAIL.Bcc.Add(New System.Net.Mail.MailAddress(arrsplit(i)))
                    End If
                Next
            Else
                If BCC.Trim.Length > 5 Then
                    ASMAIL.Bcc.Add(New System.Net.Mail.MailAddress(BCC))
                End If
            End If
        End If

        Dim ASSMTPSRVR As New System.Net.Mail.SmtpClient
        Try
            ' The footer follows the body after three line breaks, and both are trimmed first.
            Dim asCombineMatter As String = asMatter.Trim + vbNewLine + vbNewLine + vbNewLine + asFooter.Trim
            With ASMAIL
                .Subject = asSubject.Trim
                .Body = asCombineMatter
            End With
            ' An attachment path that does not point to an existing file is skipped without
            ' notice, and the mail is still sent.
            If asAttFilename <> "" Then
                If System.IO.File.Exists(asAttFilename) Then
                    ASMAIL.Attachments.Add(New System.Net.Mail.Attachment(asAttFilename))
                End If
            End If
            ASMAIL.Priority = System.Net.Mail.MailPriority.Normal
            ' The sender address is also used as the SMTP user name.
            ASSMTPSRVR.Credentials = New System.Net.NetworkCredential(asEmailFrom, asPassword)
            ASSMTPSRVR.Host = asSMTPServer
            ' The string is converted to an Integer on assignment, so a non-numeric port throws
            ' inside the Try and its message is returned.
            ASSMTPSRVR.Port = asSMTPPOrt
            ASSMTPSRVR.DeliveryMethod = System.Net.Mail.SmtpDeliveryMethod.Network
            ' SSL is turned on only for the exact text "1"; any other value, including "true",
            ' sends without it.
            If asSSL = "1" Then
                ASSMTPSRVR.EnableSsl = True
            Else
                ASSMTPSRVR.EnableSsl = False
            End If


            ASSMTPSRVR.Send(ASMAIL)
            ASMAIL.Dispose()
            ASSMTPSRVR.Dispose()
            asSendMSG = "OK"
        Catch ex As Exception
            ASMAIL.Dispose()
            ASSMTPSRVR.Dispose()
            asSendMSG = "FAIL"
            asSendMSG = ex.Message.ToString
        End Try
        Return asSendMSG
    End Function

    ''' <summary>
    ''' Creates the single root-level history file xmlMailSMSHistory.xml with an empty PMSSMS root
    ''' when it is missing. Errors are logged through asCreateNote and do not reach the caller. Only
    ''' asCreateXMLFileForMailHistoryList_G111220 writes to this file.
    ''' </summary>
    Public Sub asCreateXMLFileForSMSMailHistory()
        Try
            Dim asFileName As String = System.Windows.Forms.Application.StartupPath & "\xmlMailSMSHistory.xml"
            asCreateNote("In asCreateXMLFileForSMSMailHistory() : " + asFileName, 1)
            If File.Exists(asFileName) = False Then
                Dim writer As New XmlTextWriter(asFileName, System.Text.Encoding.UTF8)
                writer.WriteStartDocument(True)
                writer.Formatting = Formatting.Indented
                writer.Indentation = 2
                writer.WriteStartElement("PMSSMS")
                writer.WriteEndElement()
                writer.WriteEndDocument()
                writer.Close()
                asCreateNote("In asCreateXMLFileForSMSMailHistory():DONE", 1)
            End If
        Catch ex As Exception
            If ex.InnerException IsNot Nothing Then
                asCreateNote("In asCreateXMLFileForSMSMailHistory() ERROR: " + ex.InnerException.ToString, 1)
            End If
            asCreateNote("In asCreateXMLFileForSMSMailHistory() ERROR: " + ex.Message, 1)
        End Try
    End Sub
    ''' <summary>
    ''' Picks the history file to append to and creates it with an empty PMSSMS root if needed.
    ''' Files over 256 KB count as full, and the next number after the highest full file is used.
    ''' For example, when xmlMailSMSHistory_1.xml and _2.xml are both full, _3.xml is returned. When
    ''' no file is full, _1.xml is returned. Returns the full path of the file.
    ''' </summary>
    Public Function asGetCurrentSMSMailHistoryFile() As String
        Dim asDIR As String = System.Windows.Forms.Application.StartupPath & "\operation"
        If Not System.IO.Directory.Exists(asDIR) Then
            System.IO.Directory.CreateDirectory(asDIR)
        End If
        asDIR = System.Windows.Forms.Application.StartupPath & "\operation\SMSMailHistory"
        If Not System.IO.Directory.Exists(asDIR) Then
            System.IO.Directory.CreateDirectory(asDIR)
        End If
        Dim asFI As New DirectoryInfo(asDIR)
        Dim asBaseFile As String = "xmlMailSMSHistory"
        Dim asMx As Integer
        For Each asFIl As FileInfo In asFI.GetFiles
            asBaseFile = asFIl.Name
            ' Size is rounded to whole kilobytes, so a 263,000-byte file gives 257 and counts as
            ' full, while 262,144 bytes gives exactly 256 and does not.
            Dim asFilesize As Integer = CInt(asFIl.Length / 1024)
            If asFilesize > 256 Then
                ' Val reads the leading digits after the last underscore and stops at ".xml", so
                ' "xmlMailSMSHistory_3.xml" gives 3. asMx keeps the largest number of a full file.
                asMx = Math.Max(asMx, CInt(Val(asFIl.Name.Substring(asFIl.Name.LastIndexOf("_") + 1))))
            End If
        Next
        ' A full file whose name has no number gives 0 from Val and does not change the numbering.
        If asMx = 0 Then
            asBaseFile = "xmlMailSMSHistory_1"
        Else
            asBaseFile = "xmlMailSMSHistory_" & (asMx + 1).ToString
        End If
        asBaseFile = asBaseFile + ".xml"
        asDIR = System.Windows.Forms.Application.StartupPath & "\operation\SMSMailHistory\" & asBaseFile
        If File.Exists(asDIR) = False Then
            Dim writer As New XmlTextWriter(asDIR, System.Text.Encoding.UTF8)
            writer.WriteStartDocument(True)
            writer.Formatting = Formatting.Indented
            writer.Indentation = 2
            writer.WriteStartElement("PMSSMS")
            writer.WriteEndElement()
            writer.WriteEndDocument()
            writer.Close()
        End If

        Return asDIR
    End Function
    ''' <summary>
    ''' Appends an SMS entry to the current history file. Its six children are MobileNo, SMSText,
    ''' status, operator, computer and DateTime, in that order, and asReadXMLFileForHistory reads
    ''' them by index. On Error Resume Next makes any failing step go on to the next statement
    ''' without reporting the error.
    ''' </summary>
    Public Sub asCreateXMLFileForSMSHistoryList(ByVal asMobileNo As String, ByVal asSMSText As String _
                                           , ByVal asSendStatus As String, ByVal asOperatorName As String _
                                           , ByVal asCompName As String)
        On Error Resume Next
        Dim asFileName As String = ""
        asFileName = asGetCurrentSMSMailHistoryFile()
        Dim asXML As New XmlDocument
        asXML.Load(asFileName)
        Dim asXE As XmlElement = asXML.CreateElement("SMS")
        Dim strXNE As String
        strXNE = "<MobileNo>" & SecurityElement.Escape(asMobileNo) & _
            "</MobileNo><SMSText>" & SecurityElement.Escape(asSMSText) & _
            "</SMSText><asSendStatus>" & SecurityElement.Escape(asSendStatus) & _
            "</asSendStatus><asOperatorName>" & SecurityElement.Escape(asOperatorName) & _
            "</asOperatorName><asComputerName>" & SecurityElement.Escape(asCompName) & _
            "</asComputerName>" & _
            "<DateTime>" & Format(Now, "dd/MM/yy hh:mm:ssfff") & _
            "</DateTime>"
        asXE.InnerXml = strXNE
        asXML.DocumentElement.AppendChild(asXE)
        asXML.Save(asFileName)
    End Sub
    ''' <summary>
    ''' Appends a MAIL entry with nine children: to, subject, matter, footer, attachment, status,
    ''' operator, computer and DateTime. asReadXMLFileForHistory reads the timestamp as child 8 and
    ''' skips the footer. Any error, including a failed load or save, is swallowed and the entry is
    ''' lost.
    ''' </summary>
    Public Sub asCreateXMLFileForMailHistoryList(ByVal asEmailTo As String, ByVal asSubject As String, _
                                                 ByVal asMatter As String, ByVal asFooter As String, _
                                                 ByVal asWithAtt As String, ByVal asSendStatus As String, _
                                                 ByVal asOperatorName As String, ByVal asCompName As String)
        Try
            Dim asFileName As String = ""
            asFileName = asGetCurrentSMSMailHistoryFile()
            Dim asXML As New XmlDocument
            asXML.Load(asFileName)
            Dim asXE As XmlElement = asXML.CreateElement("MAIL")
            Dim strXNE As String
            strXNE = "<asEmailTo>" & SecurityElement.Escape(asEmailTo) & "</asEmailTo><asSubject>" & SecurityElement.Escape(asSubject) & _
                "</asSubject><asMatter>" & SecurityElement.Escape(asMatter) & "</asMatter><asFooter>" & SecurityElement.Escape(asFooter) & _
                "</asFooter><asAtt>" & SecurityElement.Escape(asWithAtt) & "</asAtt><asSendStatus>" & SecurityElement.Escape(asSendStatus) & _
            "</asSendStatus><asOperatorName>" & SecurityElement.Escape(asOperatorName) & _
            "</asOperatorName><asComputerName>" & SecurityElement.Escape(asCompName) & _
            "</asComputerName>" & _
                 "<DateTime>" & Format(Now, "dd/MM/yy hh:mm:ssfff") & "</DateTime>"
            asXE.InnerXml = strXNE
            asXML.DocumentElement.AppendChild(asXE)
            asXML.Save(asFileName)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Writes the same MAIL entry as asCreateXMLFileForMailHistoryList, but into the single
    ''' root-level xmlMailSMSHistory.xml, which asReadXMLFileForHistory does not read. The file must
    ''' already exist, because Load throws otherwise and nothing here catches the error.
    ''' </summary>
    Public Sub asCreateXMLFileForMailHistoryList_G111220(ByVal asEmailTo As String, ByVal asSubject As String, _
                                                ByVal asMatter As String, ByVal asFooter As String, _
                                                ByVal asWithAtt As String, ByVal asSendStatus As String, _
                                                 ByVal asOperatorName As String, ByVal asCompName As String)
        Dim asFileName As String = System.Windows.Forms.Application.StartupPath & "\xmlMailSMSHistory.xml"
        Dim asXML As New XmlDocument
        asXML.Load(asFileName)
        Dim asXE As XmlElement = asXML.CreateElement("MAIL")
        Dim strXNE As String
        strXNE = "<asEmailTo>" & SecurityElement.Escape(asEmailTo) & "</asEmailTo><asSubject>" & SecurityElement.Escape(asSubject) & _
            "</asSubject><asMatter>" & SecurityElement.Escape(asMatter) & "</asMatter><asFooter>" & SecurityElement.Escape(asFooter) & _
            "</asFooter><asAtt>" & SecurityElement.Escape(asWithAtt) & "</asAtt><asSendStatus>" & SecurityElement.Escape(asSendStatus) & _
            "</asSendStatus><asOperatorName>" & SecurityElement.Escape(asOperatorName) & _
            "</asOperatorName><asComputerName>" & SecurityElement.Escape(asCompName) & _
            "</asComputerName>" & _
               "<DateTime>" & Format(Now, "dd/MM/yy hh:mm:ssfff") & "</DateTime>"
        asXE.InnerXml = strXNE
        asXML.DocumentElement.AppendChild(asXE)
        asXML.Save(asFileName)
    End Sub
    ''' <summary>
    ''' Builds the empty history table. tp 0 gives the seven SMS columns, and any other value gives
    ''' the nine mail columns. asReadXMLFileForHistory fills these columns by position.
    ''' </summary>
    Public Function asCreateHistoryTable(ByVal tp As Integer) As DataTable
        On Error Resume Next
        Dim asDtMain As New DataTable()
        If tp = 0 Then
            'Mobile No, SMS Text, Date Time
            asDtMain.Columns.Add(New DataColumn("SNO", GetType(String)))
            asDtMain.Columns.Add(New DataColumn("DATE TIME", GetType(String)))
            asDtMain.Columns.Add(New DataColumn("MOBILENO", GetType(String)))
            asDtMain.Columns.Add(New DataColumn("SMSTEXT", GetType(String)))
            asDtMain.Columns.Add(New DataColumn("STATUS", GetType(String)))
            asDtMain.Columns.Add(New DataColumn("OPERATOR", GetType(String)))
            asDtMain.Columns.Add(New DataColumn("COMPUTER", GetType(String)))
        Else
            'Mail To, Mail Subject, Mail Matter, ATt, Date, Time
            asDtMain.Columns.Add(New DataColumn("SNO", GetType(String)))
            asDtMain.Columns.Add(New DataColumn("DATE TIME", GetType(String)))
            asDtMain.Columns.Add(New DataColumn("EMAIL TO", GetType(String)))
            asDtMain.Columns.Add(New DataColumn("SUBJECT", GetType(String)))
            asDtMain.Columns.Add(New DataColumn("MATTER", GetType(String)))
            asDtMain.Columns.Add(New DataColumn("ATT", GetType(String)))
            asDtMain.Columns.Add(New DataColumn("STATUS", GetType(String)))
            asDtMain.Columns.Add(New DataColumn("OPERATOR", GetType(String)))
            asDtMain.Columns.Add(New DataColumn("COMPUTER", GetType(String)))
        End If
        Return asDtMain
    End Function
    ''' <summary>
    ''' Reads every file in Operation\SMSMailHistory and returns one row for each SMS node (tp 0) or
    ''' MAIL node (any other tp). When the folder is missing it is created and an empty table is
    ''' returned. Any exception shows a message box and returns the rows gathered so far, so one bad
    ''' file stops the remaining files from being read.
    ''' </summary>
    Public Function asReadXMLFileForHistory(ByVal tp As Integer) As DataTable
        Dim asDtMain As DataTable = asCreateHistoryTable(tp)
        Try
            Dim asDIR As String = System.Windows.Forms.Application.StartupPath & "\Operation\SMSMailHistory"
            If Not System.IO.Directory.Exists(asDIR) Then
                System.IO.Directory.CreateDirectory(asDIR)
                Return asDtMain
            End If
            Dim asDirI As New DirectoryInfo(asDIR)
            For Each asFIl As FileInfo In asDirI.GetFiles
                Dim asFilePath As String = asFIl.FullName
                Dim asXML As New XmlDocument
                asXML.Load(asFilePath)
                Dim asXE As XmlElement = asXML.DocumentElement
                Dim asNodeList As XmlNodeList
                If tp = 0 Then
                    asNodeList = asXE.SelectNodes("/PMSSMS/SMS")
                Else
                    asNodeList = asXE.SelectNodes("/PMSSMS/MAIL")
                End If

                ' Numbering restarts at 1 for each file, so the SNO column repeats across files.
                Dim nslno As Long = 0
                For Each cN As XmlNode In asNodeList
                    If cN.HasChildNodes Then
                        nslno += 1
                        Dim asDR As DataRow = asDtMain.NewRow
                        ' These reads need at least six children. Every SMS and MAIL entry written
                        ' by this class has that many, and a shorter node throws into the Catch.
                        Dim asMNo As String = cN.ChildNodes(0).InnerText
                        Dim asST As String = cN.ChildNodes(1).InnerText
                        Dim asNowVal As String = cN.ChildNodes(2).InnerText
                        Dim strSub As String = cN.ChildNodes(3).InnerText
                        Dim strMat As String = cN.ChildNodes(4).InnerText
                        Dim stAtt As String = cN.ChildNodes(5).InnerText

                        Dim ty As String = ""
                        ty = cN.Name

                        If ty = "MAIL" Then
                            asDR(0) = nslno.ToString
                            asDR(1) = cN.ChildNodes(8).InnerText
                            asDR(2) = cN.ChildNodes(0).InnerText
                            asDR(3) = cN.ChildNodes(1).InnerText
                            asDR(4) = cN.ChildNodes(2).InnerText
                            asDR(5) = cN.ChildNodes(4).InnerText
                            asDR(6) = cN.ChildNodes(5).InnerText
                            asDR(7) = cN.ChildNodes(6).InnerText
                            asDR(8) = cN.ChildNodes(7).InnerText
                        Else
                            asDR(0) = nslno.ToString
                            ' The stored SMS timestamp is parsed with the same pattern it was
                            ' written with, then shown to the second with an AM/PM designator,
                            ' dropping the milliseconds.
                            asDR(1) = Format(Date.ParseExact(cN.ChildNodes(5).InnerText, "dd/MM/yy hh:mm:ssfff", Globalization.CultureInfo.InvariantCulture), "dd/MM/yy hh:mm:ss tt")
                            asDR(2) = cN.ChildNodes(0).InnerText
                            asDR(3) = cN.ChildNodes(1).InnerText
                            asDR(4) = cN.ChildNodes(2).InnerText
                            asDR(5) = cN.ChildNodes(3).InnerText
                            asDR(6) = cN.ChildNodes(4).InnerText
                        End If

                        asDtMain.Rows.Add(asDR)
                    End If
                Next
                asNodeList = Nothing
                asXE = Nothing
                asXML = Nothing
            Next
            asDirI = Nothing
            Return asDtMain
        Catch ex As Exception
            MsgBox(ex.Message.ToString + vbNewLine + "There is problem found!")
            Return asDtMain
        End Try
    End Function
End Class
