' Shared OleDb helpers for a password-protected Jet database in the startup folder. They open and
' close connections, run statements, fill tables and list controls, and read scalars. Other
' helpers validate and convert dd/mm/yyyy text, join grid column values with "::", and append SMS
' entries to an XML queue file. Most helpers take a connection the caller has already opened and
' leave it open, so the caller owns closing it through asCloseDB. as_ConvertTextToDate is the
' exception, since it opens and closes its own. The SMS queue file is created by asWriteSMSQue
' before asAppendDataForSMS loads it.
Imports System.Data.OleDb
Imports System.Xml
Public Class clsGlobalData

    Private Shared WArea As String = Application.StartupPath
    ''' <summary>
    ''' The path has no extension. asOpenDB appends ".mdb" when it builds the default connection
    ''' string.
    ''' </summary>
    Private Shared dbFileName As String = WArea & "\pms1"
    Private Shared D_Pwd As String = "YOUR_DB_PASSWORD"
    Public Sub New()

    End Sub
    Public Sub Test()

    End Sub
    ''' <summary>
    ''' Chooses which rows asGetGridSelectedItem collects, based on the check box in grid column 0.
    ''' </summary>
    Public Enum asGridItemSelectionType
        ReturnAll_IgnoreSelection
        ReturnOnlySelectedItem
        ReturnAllIfNoItemSelected
    End Enum
#Region "Connection"
    ''' <summary>
    ''' An empty argument selects the default database. Any other string is used as the full
    ''' connection string. Each call returns a new, already opened connection that the caller must
    ''' close. If Open fails, the exception reaches the caller.
    ''' </summary>
    Public Shared Function asOpenDB(Optional ByVal asConStr As String = "") As OleDbConnection
        Dim dblConn As New OleDbConnection
        Dim xcon As String = ""
        If asConStr = "" Then
            xcon = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dbFileName &
                 ".mdb;Persist Security Info=False;Jet OLEDB:Database Password=" & D_Pwd
        Else
            xcon = asConStr
        End If
        If dblConn.State = ConnectionState.Open Then
            dblConn.Close()
        End If
        dblConn.ConnectionString = xcon
        dblConn.Open()
        Return dblConn
    End Function
    ''' <summary>
    ''' Closes only an open connection, so calling it twice is harmless.
    ''' </summary>
    Public Shared Sub asCloseDB(ByVal asCon As OleDbConnection)

        If asCon.State = ConnectionState.Open Then
            asCon.Close()
        End If
    End Sub
#End Region

#Region "Supporting Functions"
    ' Main function for running Insert,Update Query
    Public Shared Sub as_RunQuery(ByVal SqlQuery As String, ByVal con As OleDbConnection, Optional ByVal CloseConnection As Boolean = False)
        '> con : Name of connection to use (This depends where do you want to read data from a database, because you can many connections)
        '> SqlQuery : the sql query
        Dim sqlCMD As New OleDbCommand(SqlQuery, con)
        Try
            sqlCMD.ExecuteNonQuery()
        Finally
            sqlCMD.Dispose()
            ' By default the connection stays open so several statements can share it. It is
            ' closed on request even when ExecuteNonQuery throws.
            If CloseConnection Then
                If con.State = ConnectionState.Open Then con.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' obj is late-bound, so any list control with DataSource, Items, DisplayMember and ValueMember
    ''' works. A control without them fails at run time. With two columns, the first is the value
    ''' and the second is shown. One column serves as both. Any other column count leaves both
    ''' members unchanged.
    ''' </summary>
    Public Shared Sub as_AddItemInListBox_DropDown(ByVal obj As Object, ByVal query As String, _
                                      ByVal con As OleDbConnection, Optional ByVal AddZeroIndex As Boolean = False, Optional ByVal IndexZeroText As String = "")
        Dim Adapter As New OleDbDataAdapter(query, con)
        Dim DT As New DataTable
        Adapter.Fill(DT)
        Adapter.Dispose()
        ' DataSource is cleared before Items.Clear because the items of a bound list cannot be
        ' changed while it is bound.
        obj.DataSource = Nothing
        obj.Items.Clear()
        obj.DataSource = DT
        If DT.Columns.Count = 2 Then
            obj.DisplayMember = DT.Columns(1).ColumnName
            obj.ValueMember = DT.Columns(0).ColumnName
        ElseIf DT.Columns.Count = 1 Then
            obj.DisplayMember = DT.Columns(0).ColumnName
            obj.ValueMember = DT.Columns(0).ColumnName
        End If
        ' A bound list takes no Items.Insert, so the first entry is a row put first in the table.
        If AddZeroIndex Then
            Dim DR As DataRow = DT.NewRow
            ' Only the shown column gets the text. In a two-column query the value column of this
            ' row stays DBNull, so a caller that reads SelectedValue sees DBNull for the first
            ' entry.
            DR(If(DT.Columns.Count = 2, 1, 0)) = IndexZeroText
            DT.Rows.InsertAt(DR, 0)
        End If
    End Sub
    ''' <summary>
    ''' Returns "" for a valid date, or else the first failing message. The checks run in this
    ''' order: length, day, month, year, separators, then days in the month. For "31/02/2024", every
    ''' range passes, but DaysInMonth(2024, 2) is 29, so it returns "31 is not the maximum date for
    ''' the month of 2[...], 2024" with the short month name. For "1/2/2024", the length is 8 and it
    ''' fails first.
    ''' </summary>
    Public Shared Function as_CheckTextProperForDateType(ByVal TextToCheck As String) As String
        If TextToCheck <> "" Then
            ' The parts below are read by position from the trimmed text.
            TextToCheck = Trim(TextToCheck)
            If Trim(TextToCheck).Length <> 10 Then
                Return "Date length must be 10 in DD/MM/YYYY format!"
            End If
            Dim sDay, sMonth As Integer, sYear As Integer
            ' A non-numeric day or month, such as "ab/01/2020", counts as 0 and gets the range message.
            sDay = If(IsNumeric(Mid(TextToCheck, 1, 2)), CInt(Mid(TextToCheck, 1, 2)), 0)
            sMonth = If(IsNumeric(Mid(TextToCheck, 4, 2)), CInt(Mid(TextToCheck, 4, 2)), 0)
            ' Val reads leading digits only. A non-numeric year gives 0 and gets the year message.
            sYear = Val(Mid(TextToCheck, 7, 4))
            If Val(sDay) > 31 Or Val(sDay) < 1 Then
                Return "Date Range should be in between 1 and 31!"
            ElseIf Val(sMonth) > 12 Or Val(sMonth) < 1 Then
                Return "Month Range should be in between 1 and 12!"
            ElseIf Val(sYear) > Today.Year + 50 Or Val(sYear) < 1900 Then
                Return "Year Range should be from 1900 to " & (Today.Year + 50).ToString
            ElseIf Mid(TextToCheck, 3, 1) <> "/" Or Mid(TextToCheck, 6, 1) <> "/" Then
                Return "Please separate the Date with '/' (ex: dd/mm/yyyy)!"
            Else
                Dim dayInTheMonth As Integer = DateTime.DaysInMonth(Val(sYear), Val(sMonth))
                If Val(sDay) > dayInTheMonth Then
                    Return sDay.ToString & " is not the maximum date for the month of " & _
                    sMonth.ToString & "[" & MonthName(Val(sMonth), True) & "], " & _
                    sYear.ToString
                Else
                    Return ""
                End If
            End If
        Else
            Return "Invalid Date! Enter proper date please."
        End If

    End Function
    ''' <summary>
    ''' Expects text already in dd/mm/yyyy form. Text that is "/  /" after trimming counts as empty.
    ''' Then, when FinYearField names a column, the value from [company] is used. Otherwise the
    ''' default Date is returned.
    ''' </summary>
    Public Shared Function as_ConvertTextToDate(ByVal TextToConvert As String, Optional ByVal FinYearField As String = "") As Date
        Dim RetDt As Date
        TextToConvert = TextToConvert.Trim
        If TextToConvert.Trim <> "/  /" Then
            ' Builds yyyy-mm-dd text and relies on implicit String-to-Date conversion. For
            ' example, "05/03/2024" becomes "2024-03-05", which is 5 March. Text that cannot
            ' convert throws InvalidCastException.
            RetDt = Right(TextToConvert, 4) & "-" & Mid(TextToConvert, 4, 2) & "-" & Left(TextToConvert, 2)
        Else
            If FinYearField <> "" Then
                Dim con As OleDbConnection = asOpenDB()
                ' This lookup opens and closes its own connection to the default database. A null
                ' field leaves the default Date.
                Try
                    Dim FinYear As Object = as_GetValue("select " & FinYearField & " from [company]", con)
                    If Not IsDBNull(FinYear) Then RetDt = FinYear
                Finally
                    asCloseDB(con)
                End Try
            End If
        End If
        Return RetDt
    End Function
    ''' <summary>
    ''' ExecuteScalar returns the first column of the first row. It gives Nothing when there are no
    ''' rows and DBNull when the value is null, so callers test for both. con must already be open.
    ''' </summary>
    Public Shared Function as_GetValue(ByVal strQuery As String, ByVal con As OleDbConnection) As Object
        '> con : Name of connection to use (This depends where do you want to read data from a database, because you can many connections)
        '> strQuery : the sql select query
        Dim result As Object = Nothing
        Dim sqlCMD As New OleDbCommand(strQuery, con)
        result = sqlCMD.ExecuteScalar
        sqlCMD.Dispose()
        Return result
    End Function
    Public Shared Function as_TableDataListInDataTable(ByVal Query As String, ByVal con As OleDbConnection) As DataTable
        '-------------------------------------------------------
        ' [con] : is Connection Object
        ' [Query] : is the select sql command
        '-------------------------------------------------------

        Dim Adapter As New OleDbDataAdapter(Query, con)
        Dim DT As New DataTable
        ' Fill opens a closed connection itself and closes it again afterwards. It leaves an open
        ' connection open.
        Adapter.Fill(DT)
        Adapter.Dispose()
        Return DT
    End Function
    ''' <summary>
    ''' Values from column ColNo are joined with "::". Take rows A, B and C with only B checked:
    ''' ReturnOnlySelectedItem and ReturnAllIfNoItemSelected both give "B". With no row checked,
    ''' they give "" and "A::B::C". If the first picked value is empty, SelItem stays "", so the
    ''' next value is added with no separator in front.
    ''' </summary>
    Public Shared Function asGetGridSelectedItem(ByVal dg As DataGridView, ByVal ColNo As Integer, _
                                              Optional ByVal ReturnType As asGridItemSelectionType = asGridItemSelectionType.ReturnAllIfNoItemSelected _
                                              ) As String
        '-------------------------------------------------------------------------------------------------------------
        'Either it should return [All items of the grid not depending upon the checkbox selection]
        'Or it should return [items whose checkbox has been checked]
        'Specify ColNo as the ColIndex of the grid's desired column to return
        'Make sure you have the checkbox field at the grid's 0 ColIndex
        '-------------------------------------------------------------------------------------------------------------
        Dim SelItem As String = ""
        If ReturnType = asGridItemSelectionType.ReturnAll_IgnoreSelection Then
            For i As Integer = 0 To dg.Rows.Count - 1
                If SelItem = "" Then
                    SelItem = dg.Rows(i).Cells(ColNo).Value
                Else
                    SelItem = SelItem & "::" & dg.Rows(i).Cells(ColNo).Value
                End If
            Next
        End If
        If ReturnType = asGridItemSelectionType.ReturnAllIfNoItemSelected Then
            Dim SelIndicator As Boolean = False
            ' This first pass only detects whether any row is checked. It stops at the first one.
            For i As Integer = 0 To dg.Rows.Count - 1
                If dg.Rows(i).Cells(0).Value = True Then
                    SelIndicator = True
                    Exit For
                End If
            Next
            If SelIndicator Then
                For i As Integer = 0 To dg.Rows.Count - 1
                    If dg.Rows(i).Cells(0).Value = True Then
                        If SelItem = "" Then
                            SelItem = dg.Rows(i).Cells(ColNo).Value
                        Else
                            SelItem = SelItem & "::" & dg.Rows(i).Cells(ColNo).Value
                        End If
                    End If
                Next
            Else
                For i As Integer = 0 To dg.Rows.Count - 1
                    If SelItem = "" Then
                        SelItem = dg.Rows(i).Cells(ColNo).Value
                    Else
                        SelItem = SelItem & "::" & dg.Rows(i).Cells(ColNo).Value
                    End If
                Next
            End If
        End If
        If ReturnType = asGridItemSelectionType.ReturnOnlySelectedItem Then
            For i As Integer = 0 To dg.Rows.Count - 1
                If dg.Rows(i).Cells(0).Value = True Then
                    If SelItem = "" Then
                        SelItem = dg.Rows(i).Cells(ColNo).Value
                    Else
                        SelItem = SelItem & "::" & dg.Rows(i).Cells(ColNo).Value
                    End If
                End If
            Next
        End If

        Return SelItem
    End Function
    ''' <summary>
    ''' The queue file path is relative to the current working directory, not the startup folder. A
    ''' new file gets a Setting root holding one empty SMSMOB element. Every call then appends
    ''' through asAppendDataForSMS, which needs that root in order to load.
    ''' </summary>
    Public Shared Sub asWriteSMSQue(ByVal Mob As String, ByVal msg As String)

        If System.IO.File.Exists("pmsSMSQue.xml") = False Then

            Dim writer As New XmlTextWriter("pmsSMSQue.xml", System.Text.Encoding.UTF8)
            writer.WriteStartDocument(True)
            writer.Formatting = Formatting.Indented
            writer.Indentation = 2
            asCreateNodeForSMS("SMSMOB", "Fake", "fake", writer)
            writer.WriteEndDocument()
            writer.Close()
            asAppendDataForSMS(Mob, msg)
        Else
            asAppendDataForSMS(Mob, msg)
        End If
    End Sub
    ''' <summary>
    ''' Writes &lt;Setting&gt;&lt;Nm/&gt;&lt;/Setting&gt; into the open writer. Mob and msg are not
    ''' written.
    ''' </summary>
    Public Shared Sub asCreateNodeForSMS(ByVal Nm As String, _
                     ByVal Mob As String, _
                     ByVal msg As String, _
                     ByVal writer As Xml.XmlTextWriter)

        writer.WriteStartElement("Setting")
        writer.WriteStartElement(Nm)

        writer.WriteEndElement()
        writer.WriteEndElement() 'Setting
    End Sub
    ''' <summary>
    ''' Loads the whole queue, appends one SMSMOB element under the root with MobileNO, Msg and a
    ''' tng time, and saves the whole file again. No date is stored. The time uses a 12-hour clock
    ''' with no AM/PM, so 14:05:09 is written as 02:05:09.
    ''' </summary>
    Public Shared Sub asAppendDataForSMS(ByVal Mob As String, ByVal msg As String)

        Dim doc As New Xml.XmlDocument()
        ' With no resolver, external resources referenced by the file are not fetched during Load.
        doc.XmlResolver = Nothing
        doc.Load("pmsSMSQue.xml")

        Dim root As Xml.XmlElement = doc.DocumentElement
        Dim elem As Xml.XmlElement = doc.CreateElement("SMSMOB")
        elem.SetAttribute("MobileNO", Mob)
        elem.SetAttribute("Msg", msg)
        elem.SetAttribute("tng", Format(Now(), "hh:mm:ss"))

        root.AppendChild(elem)
        doc.Save("pmsSMSQue.xml")

    End Sub
#End Region
End Class
