Imports System.Xml

<Collection("app")>
Public Class DatabaseTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so this reset runs before every test and clears
    ''' forms, queue files and history left behind by the previous one.
    ''' </summary>
    Public Sub New()
        ResetRunFolder()
    End Sub

    <Fact>
    Public Sub DefaultDatabaseIsOpenedQueriedAndClosed()
        ' The connection string returned here is ignored because asOpenDB with no argument is
        ' expected to open pms1.mdb in the run folder.
        NewDatabase("pms1.mdb")
        Dim con = clsGlobalData.asOpenDB()
        clsGlobalData.as_RunQuery("insert into mailsmslist (msgno) values (7)", con)
        clsGlobalData.as_RunQuery("insert into mailsmslist (msgno) values (9)", con)
        ' as_GetValue yields the first column of the first row. With ascending order, 7 comes
        ' before 9, and it arrives as a Long, hence 7L.
        Assert.Equal(7L, clsGlobalData.as_GetValue("select msgno from mailsmslist order by msgno", con))
        ' A query that matches no rows gives Nothing, not DBNull and not an exception.
        Assert.Null(clsGlobalData.as_GetValue("select msgno from mailsmslist where msgno = 8", con))
        Dim table As DataTable = clsGlobalData.as_TableDataListInDataTable("select msgno from mailsmslist order by msgno desc", con)
        Assert.Equal({9L, 7L}, table.Rows.Cast(Of DataRow).Select(Function(r) CLng(r(0))))
        ' The trailing True makes as_RunQuery close the connection after the delete. The next line
        ' checks that, and asCloseDB must then accept an already closed connection.
        clsGlobalData.as_RunQuery("Delete * from mailsmslist where msgno=7", con, True)
        Assert.Equal(ConnectionState.Closed, con.State)
        clsGlobalData.asCloseDB(con)
        ' A fresh default connection counts one row, only 9, so the delete was kept after the
        ' first connection closed.
        Assert.Equal(1L, CLng(clsGlobalData.as_GetValue("select count(*) from mailsmslist", clsGlobalData.asOpenDB())))
    End Sub

    <Fact>
    Public Sub OpeningAMissingDatabaseFails()
        ' With the file removed, opening must throw and must not leave a new empty database
        ' behind.
        File.Delete(Path.Combine(Dir, "pms1.mdb"))
        Assert.ThrowsAny(Of Exception)(Function() clsGlobalData.asOpenDB())
        Assert.False(File.Exists(Path.Combine(Dir, "pms1.mdb")))
    End Sub

    <Fact>
    Public Sub ComboBoxTakesValueAndDisplayFromTheQuery()
        ' The connection string is passed in here, so list.mdb is opened instead of the default
        ' file.
        Dim con = clsGlobalData.asOpenDB(NewDatabase("list.mdb"))
        clsGlobalData.as_RunQuery("create table party (code text, name text)", con)
        clsGlobalData.as_RunQuery("insert into party values ('P1', 'First'), ('P2', 'Second')", con)
        Dim combo As New ComboBox()
        Dim frm As New Form()
        frm.Controls.Add(combo)
        ' Showing the form gives the combo a binding context, which SelectedValue needs to resolve
        ' against the bound rows.
        frm.Show()
        clsGlobalData.as_AddItemInListBox_DropDown(combo, "select code, name from party order by code", con)
        ' With two columns, the first becomes the value member and the second the display member.
        Assert.Equal("code", combo.ValueMember)
        Assert.Equal("name", combo.DisplayMember)
        combo.SelectedIndex = 1
        Assert.Equal("P2", combo.SelectedValue)
        Assert.Equal("Second", combo.Text)
        ' A single-column query uses that column for both value and display.
        clsGlobalData.as_AddItemInListBox_DropDown(combo, "select name from party order by code", con)
        Assert.Equal("name", combo.ValueMember)
        Assert.Equal("name", combo.DisplayMember)
        ' True with a caption puts that caption ahead of the query rows, giving three items for
        ' two rows.
        clsGlobalData.as_AddItemInListBox_DropDown(combo, "select code, name from party order by code", con, True, "(Select)")
        Assert.Equal({"(Select)", "First", "Second"}, combo.Items.Cast(Of Object).Select(Function(item) combo.GetItemText(item)))
        frm.Close()
    End Sub

    <Fact>
    Public Sub TextBecomesDateOrTheCompanyFinancialYear()
        ' Text is read day first, so 05/03/2024 is 5 March.
        Assert.Equal(New Date(2024, 3, 5), clsGlobalData.as_ConvertTextToDate("05/03/2024"))
        NewDatabase("pms1.mdb")
        ' The company table gets a finyearfrom value because blank text falls back to the company
        ' column named in the call.
        Exec("pms1.mdb", "alter table company add column finyearfrom text")
        Exec("pms1.mdb", "insert into company (regno, finyearfrom) values (?, ?)", "R1", "2024-04-01")
        ' The empty mask "/  /" counts as blank, so the company's finyearfrom value is returned
        ' instead.
        Assert.Equal(New Date(2024, 4, 1), clsGlobalData.as_ConvertTextToDate("/  /", "finyearfrom"))
        ' Blank text with no column named gives the default Date value.
        Assert.Equal(Nothing, clsGlobalData.as_ConvertTextToDate("/  /"))
    End Sub

    <Fact>
    Public Sub DateTextRulesGiveTheirMessages()
        ' The messages are compared word for word, so rewording any of them breaks this test.
        Assert.Equal("Invalid Date! Enter proper date please.", clsGlobalData.as_CheckTextProperForDateType(""))
        ' The length rule refuses unpadded dates such as 1/1/2024, even though the date itself is
        ' real.
        Assert.Equal("Date length must be 10 in DD/MM/YYYY format!", clsGlobalData.as_CheckTextProperForDateType("1/1/2024"))
        Assert.Equal("Date Range should be in between 1 and 31!", clsGlobalData.as_CheckTextProperForDateType("32/01/2024"))
        Assert.Equal("Month Range should be in between 1 and 12!", clsGlobalData.as_CheckTextProperForDateType("10/13/2024"))
        ' The upper year bound moves with the clock: fifty years past the current year.
        Assert.Equal("Year Range should be from 1900 to " & (Today.Year + 50), clsGlobalData.as_CheckTextProperForDateType("10/12/1899"))
        ' The separator rule is what reports 10-12-2024, whose day, month and year are each in
        ' range.
        Assert.Equal("Please separate the Date with '/' (ex: dd/mm/yyyy)!", clsGlobalData.as_CheckTextProperForDateType("10-12-2024"))
        ' February is leap-aware: 29 fails in 2023 but passes with an empty string in 2024. The
        ' message names the month by number and short name.
        Assert.Equal("29 is not the maximum date for the month of 2[Feb], 2023", clsGlobalData.as_CheckTextProperForDateType("29/02/2023"))
        Assert.Equal("", clsGlobalData.as_CheckTextProperForDateType("29/02/2024"))
        ' Non-numeric day or month text is reported with the range message, not a separate error.
        Assert.Equal("Date Range should be in between 1 and 31!", clsGlobalData.as_CheckTextProperForDateType("ab/01/2020"))
        Assert.Equal("Month Range should be in between 1 and 12!", clsGlobalData.as_CheckTextProperForDateType("01/ab/2020"))
    End Sub

    <Fact>
    Public Sub GridSelectionFollowsTheTickedBoxes()
        ' With AllowUserToAddRows off, the grid holds exactly the three added rows and no blank
        ' new-row line.
        Dim grid As New DataGridView() With {.AllowUserToAddRows = False}
        grid.Columns.Add(New DataGridViewCheckBoxColumn())
        grid.Columns.Add("code", "code")
        For Each code As String In {"7", "8", "9"}
            grid.Rows.Add(False, code)
        Next
        ' With nothing ticked, the default mode returns every value of column 1 joined by "::".
        Assert.Equal("7::8::9", clsGlobalData.asGetGridSelectedItem(grid, 1))
        ' ReturnOnlySelectedItem returns an empty string when nothing is ticked.
        Assert.Equal("", clsGlobalData.asGetGridSelectedItem(grid, 1, clsGlobalData.asGridItemSelectionType.ReturnOnlySelectedItem))
        grid.Rows(0).Cells(0).Value = True
        grid.Rows(2).Cells(0).Value = True
        ' Once a box in column 0 is ticked, the default mode narrows to the ticked rows, 7 and 9.
        Assert.Equal("7::9", clsGlobalData.asGetGridSelectedItem(grid, 1))
        Assert.Equal("7::9", clsGlobalData.asGetGridSelectedItem(grid, 1, clsGlobalData.asGridItemSelectionType.ReturnOnlySelectedItem))
        ' ReturnAll_IgnoreSelection returns all rows regardless of ticks.
        Assert.Equal("7::8::9", clsGlobalData.asGetGridSelectedItem(grid, 1, clsGlobalData.asGridItemSelectionType.ReturnAll_IgnoreSelection))
    End Sub

    <Fact>
    Public Sub SmsQueueOnANewFolderHoldsBothEntries()
        ' A fresh empty folder checks that the first write creates the queue file and the second
        ' appends to it.
        Dim folder As String = Path.Combine(Dir, "newque")
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
        Directory.CreateDirectory(folder)
        Dim before As String = Environment.CurrentDirectory
        ' asWriteSMSQue writes relative to the current directory, so that directory is switched
        ' here and restored in Finally even if a write throws.
        Environment.CurrentDirectory = folder
        Try
            clsGlobalData.asWriteSMSQue("5550100123", "first")
            clsGlobalData.asWriteSMSQue("5550100124", "second")
        Finally
            Environment.CurrentDirectory = before
        End Try
        ' Only one file exists, so both writes share pmsSMSQue.xml.
        Assert.Equal({"pmsSMSQue.xml"}, Directory.GetFiles(folder).Select(Function(f) Path.GetFileName(f)))
        Dim doc As New XmlDocument()
        doc.Load(Path.Combine(folder, "pmsSMSQue.xml"))
        ' Only SMSMOB elements carrying MobileNO are taken, in document order, so write order is
        ' checked as well.
        Dim entries = doc.SelectNodes("/Setting/SMSMOB[@MobileNO]").Cast(Of XmlElement)
        Assert.Equal({"5550100123:first", "5550100124:second"}, entries.Select(Function(x) x.GetAttribute("MobileNO") & ":" & x.GetAttribute("Msg")))
    End Sub
End Class
