' Stand-in for the SMS vendor's SOAP web service, which is an outside billing service: SOAP 1.1,
' document/literal wrapped, namespace http://tempuri.org/, served by HttpListener on localhost.
' Start: mono pmsWebService.exe PORT DATAFOLDER
' Its state lives in files in DATAFOLDER and starts empty, so every registration has 0 SMS, no
' allotment, no activated service and no connection string. Balance, allotment and activation are
' paid for: only a test's own call, writing that folder, sets them.
'   REG.balance    the SMS balance, a whole number
'   REG.allotment  one allotment a line: date, number of SMS, remark (tab separated)
'   REG.services   the activated service types, one a line
'   LICNO.constr   the connection string of a licence
'   sent.txt       every SMS sent: registration, mobile, text, SMS or PROM, client URL, time,
'                  computer, operator (tab separated); sent history is computed from it
Imports System.IO
Imports System.Net
Imports System.Xml.Serialization

Module Program
    Private Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const ServiceNs As String = "http://tempuri.org/"
    Private asData As String

    Sub Main(ByVal args() As String)
        asData = args(1)
        Directory.CreateDirectory(asData)
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://localhost:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("pmsWebService stand-in listening on port " & args(0))
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim answer As String
            Try
                context.Response.StatusCode = 200
                answer = asAnswer(context.Request.InputStream)
            Catch ex As Exception
                context.Response.StatusCode = 500
                answer = asEnvelope("<soap:Fault><faultcode>soap:Server</faultcode><faultstring>" & Global.System.Security.SecurityElement.Escape(ex.Message) & "</faultstring></soap:Fault>")
            End Try
            Dim bytes() As Byte = Text.Encoding.UTF8.GetBytes(answer)
            context.Response.ContentType = "text/xml; charset=utf-8"
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        Loop
    End Sub

    Private Function asEnvelope(ByVal body As String) As String
        Return "<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""" & SoapNs & """><soap:Body>" & body & "</soap:Body></soap:Envelope>"
    End Function

    ''' <summary>
    ''' Reads the operation and its parameters from the request body and answers it.
    ''' </summary>
    Private Function asAnswer(ByVal request As Stream) As String
        Dim doc As New XmlDocument()
        doc.Load(request)
        Dim ns As New XmlNamespaceManager(doc.NameTable)
        ns.AddNamespace("soap", SoapNs)
        Dim wrapper As XmlElement = CType(doc.SelectSingleNode("/soap:Envelope/soap:Body/*", ns), XmlElement)
        Dim p As New Dictionary(Of String, String)
        For Each param As XmlNode In wrapper.ChildNodes
            p(param.LocalName) = param.InnerText
        Next
        Dim op As String = wrapper.LocalName
        Dim result As Object
        Select Case op
            Case "asWSGetRemainingSMS"
                result = asBalance(p("asPartyReg"))
            Case "asWSCheckServices"
                result = If(asLines(p("asPartyReg") & ".services").Contains(p("asServiceType")), "OK", "NOT ACTIVATED")
            Case "asWSSendClientSMS", "asWSSendClientSMSPROMOTIONAL"
                result = asSend(p("asPartyReg"), p("asMobileNo"), p("asMessageToSend"), If(op = "asWSSendClientSMS", "SMS", "PROM"), p("asClientURL"))
            Case "asSaveSMSHistory"
                asSaveHistory(p("RegNo"), p("MobileNo"), p("SMSText"), p("FromComputer"), p("OperatorName"))
                result = Nothing
            Case "asGetClientsSMSDetails"
                result = asDetails(p("id"), CInt(p("asReturnType")), CInt(p("asOrderBy")), XmlConvert.ToDateTime(p("FromDate"), XmlDateTimeSerializationMode.Local), XmlConvert.ToDateTime(p("ToDate"), XmlDateTimeSerializationMode.Local))
            Case "asGetConnectionSTringAccordingToLicNo"
                Dim file As String = Path.Combine(asData, p("LicNo") & ".constr")
                result = If(IO.File.Exists(file), IO.File.ReadAllText(file).Trim(), "")
            Case Else
                Throw New InvalidOperationException("Unknown operation " & op)
        End Select
        Dim body As String = "<" & op & "Response xmlns=""" & ServiceNs & """>"
        If TypeOf result Is DataTable Then
            Dim text As New StringWriter()
            Using writer As XmlWriter = XmlWriter.Create(text, New XmlWriterSettings With {.OmitXmlDeclaration = True})
                Dim root As New XmlRootAttribute(op & "Result") With {.Namespace = ServiceNs}
                Call New XmlSerializer(GetType(DataTable), root).Serialize(writer, result)
            End Using
            body &= text.ToString()
        ElseIf result IsNot Nothing Then
            body &= "<" & op & "Result>" & Global.System.Security.SecurityElement.Escape(result.ToString()) & "</" & op & "Result>"
        End If
        Return asEnvelope(body & "</" & op & "Response>")
    End Function

    Private Function asLines(ByVal name As String) As List(Of String)
        Dim file As String = Path.Combine(asData, name)
        If Not IO.File.Exists(file) Then Return New List(Of String)
        Return IO.File.ReadAllLines(file).Where(Function(l) l.Trim() <> "").ToList()
    End Function

    Private Function asBalance(ByVal reg As String) As Integer
        Dim lines As List(Of String) = asLines(reg & ".balance")
        Return If(lines.Count = 0, 0, CInt(lines(0)))
    End Function

    ''' <summary>
    ''' Without a client URL the SMS goes through the vendor's gateway and spends one of the
    ''' balance; with one it goes through the client's own gateway and spends nothing.
    ''' </summary>
    Private Function asSend(ByVal reg As String, ByVal mobile As String, ByVal msg As String, ByVal type As String, ByVal clientUrl As String) As String
        If clientUrl.Trim() = "" Then
            Dim balance As Integer = asBalance(reg)
            If balance <= 0 Then Return "FAIL"
            File.WriteAllText(Path.Combine(asData, reg & ".balance"), (balance - 1).ToString())
        End If
        Dim fields() As String = {reg, mobile, msg, type, clientUrl, Format(Now, "yyyy-MM-dd HH:mm:ss"), "", ""}
        File.AppendAllLines(Path.Combine(asData, "sent.txt"), {String.Join(vbTab, fields.Select(Function(f) f.Replace(vbTab, " ").Replace(vbCr, " ").Replace(vbLf, " ")))})
        Return "OK"
    End Function

    ''' <summary>
    ''' Adds the computer and operator to the latest matching SMS that has none yet.
    ''' </summary>
    Private Sub asSaveHistory(ByVal reg As String, ByVal mobile As String, ByVal msg As String, ByVal computer As String, ByVal operatorName As String)
        Dim file As String = Path.Combine(asData, "sent.txt")
        Dim lines As List(Of String) = asLines("sent.txt")
        For i As Integer = lines.Count - 1 To 0 Step -1
            Dim f() As String = lines(i).Split(ControlChars.Tab)
            If f(0) = reg AndAlso f(1) = mobile AndAlso f(2) = msg.Replace(vbCr, " ").Replace(vbLf, " ") AndAlso f(6) = "" Then
                f(6) = computer
                f(7) = operatorName
                lines(i) = String.Join(vbTab, f)
                IO.File.WriteAllLines(file, lines)
                Return
            End If
        Next
    End Sub

    ''' <summary>
    ''' 1 the balance, 2 the allotments, 3 the SMS sent between the two dates, ordered by the index
    ''' of the details form's order list: 1 newest first, 2 oldest first, 3 mobile number,
    ''' 4 operator, 5 computer; 0 keeps the order of sending.
    ''' </summary>
    Private Function asDetails(ByVal reg As String, ByVal type As Integer, ByVal orderBy As Integer, ByVal fromDate As Date, ByVal toDate As Date) As DataTable
        Dim table As New DataTable("SMSDetails")
        If type = 1 Then
            table.Columns.Add("Balance SMS", GetType(Integer))
            table.Rows.Add(asBalance(reg))
        ElseIf type = 2 Then
            table.Columns.Add("Allotment Date")
            table.Columns.Add("No Of SMS", GetType(Integer))
            table.Columns.Add("Remark")
            For Each line As String In asLines(reg & ".allotment")
                Dim f() As String = line.Split(ControlChars.Tab)
                table.Rows.Add(f(0), CInt(f(1)), If(f.Length > 2, f(2), ""))
            Next
        ElseIf type = 3 Then
            For Each name As String In {"Sent On", "Mobile No", "SMS Text", "Type", "Operator", "Computer"}
                table.Columns.Add(name)
            Next
            Dim sent = asLines("sent.txt").Select(Function(l) l.Split(ControlChars.Tab)).Where(Function(f) f(0) = reg AndAlso Date.Parse(f(5)).Date >= fromDate.Date AndAlso Date.Parse(f(5)).Date <= toDate.Date)
            Select Case orderBy
                Case 1 : sent = sent.Reverse().OrderByDescending(Function(f) f(5))
                Case 2 : sent = sent.OrderBy(Function(f) f(5))
                Case 3 : sent = sent.OrderBy(Function(f) f(1))
                Case 4 : sent = sent.OrderBy(Function(f) f(7))
                Case 5 : sent = sent.OrderBy(Function(f) f(6))
            End Select
            For Each f() As String In sent
                table.Rows.Add(f(5), f(1), f(2), f(3), f(7), f(6))
            Next
        End If
        Return table
    End Function
End Module
