' Shows SMS details for the party code in lblPartyCode, fetched from a web service into the grid
' dg, and can export that grid to Excel. Three radio buttons select a mode from 1 to 3. Modes 1
' and 2 load at once through asInfoClick and then asBindGrid, while mode 3 only resets the filter
' controls and waits for btnShow. Around each load, pnlLoad is shown and DoEvents lets it paint
' before the blocking call. Failures show pnlProblem instead.
Imports pmsUtility4.com.telsavia.www
Public Class asFrmSMSDetails
    ''' <summary>
    ''' Every type resets the date range to one month back through today, so on 15 March the
    ''' from-date becomes 15 February. Only type 3 shows the history filter panel and preselects
    ''' order index 1; the other types hide it and select index 0.
    ''' </summary>
    Public Sub asInfoClick(ByVal type As Integer)
        If type = 1 Then
            Application.DoEvents()
        End If

        If type = 2 Then
            Application.DoEvents()
        End If
        Application.DoEvents()
        If type = 3 Then
            pnlSMSHistoryDetails.Visible = True
            cbOrderBy.SelectedIndex = 1
            dtFromDate.Value = Now.Date.AddMonths(-1)
            dtToDate.Value = Now.Date
        Else
            pnlSMSHistoryDetails.Visible = False
            cbOrderBy.SelectedIndex = 0
            dtFromDate.Value = Now.Date.AddMonths(-1)
            dtToDate.Value = Now.Date
        End If
    End Sub
    ''' <summary>
    ''' CheckedChanged also fires when this button becomes unchecked, so switching away from it runs
    ''' this load as well.
    ''' </summary>
    Private Sub rbBalanceSMS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbBalanceSMS.CheckedChanged
        pnlProblem.Visible = False
        pnlLoad.Visible = True
        ' Pumping messages here lets pnlLoad appear before the web call blocks the UI thread.
        Application.DoEvents()
        asInfoClick(1)
        asBindGrid(1)
        ' This also runs after a failed load, because asBindGrid catches its own exceptions.
        pnlLoad.Visible = False
        Application.DoEvents()
    End Sub
    Private Sub rbSMSAllotmentDetails_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSMSAllotmentDetails.CheckedChanged
        pnlProblem.Visible = False
        pnlLoad.Visible = True
        Application.DoEvents()
        asInfoClick(2)
        asBindGrid(2)
        pnlLoad.Visible = False
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' History mode only clears the grid and resets the filters; data arrives only when btnShow is
    ''' clicked.
    ''' </summary>
    Private Sub rbSentSMSHistory_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSentSMSHistory.CheckedChanged
        pnlProblem.Visible = False
        dg.DataSource = Nothing
        dg.Rows.Clear()
        asInfoClick(3)
    End Sub
    ''' <summary>
    ''' The second argument to asGetClientsSMSDetails is the mode. Modes 1 and 2 pass zeros and
    ''' today's date as both dates, and mode 3 passes the filter values. Any other type leaves ds as
    ''' a new empty DataTable, so the grid ends up empty.
    ''' </summary>
    Public Sub asBindGrid(ByVal type As Integer)
        Try
            Dim obApp As com.telsavia.www.pmsWebService = New com.telsavia.www.pmsWebService
            Dim ds As New DataTable
            dg.DataSource = Nothing
            dg.Rows.Clear()
            Application.DoEvents()
            If type = 1 Then
                ds = obApp.asGetClientsSMSDetails(lblPartyCode.Text, 1, 0, 0, Now.Date, Now.Date)
            ElseIf type = 2 Then
                ds = obApp.asGetClientsSMSDetails(lblPartyCode.Text, 2, 0, 0, Now.Date, Now.Date)
            ElseIf type = 3 Then
                Dim fromDate As New DateTime
                Dim toDate As New DateTime
                Dim orderBy As Integer = 0
                ' Taking .Date drops the time part, so the range is whole days.
                fromDate = dtFromDate.Value.Date
                toDate = dtToDate.Value.Date
                ' orderBy is the combo box position itself, which asInfoClick set to 1 when
                ' history mode was entered.
                orderBy = cbOrderBy.SelectedIndex
                ds = obApp.asGetClientsSMSDetails(lblPartyCode.Text, 3, 0, orderBy, fromDate, toDate)
            End If
            dg.DataSource = Nothing
            dg.Rows.Clear()
            dg.DataSource = ds
            dg.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Catch ee As Exception
            ' The grid was cleared before the call, so after a failure it stays empty behind the
            ' problem panel.
            pnlLoad.Visible = False
            ' The exception text is upper-cased so the name-resolution message matches whatever
            ' its casing.
            Dim itemText = ee.ToString.ToUpper
            If itemText.Contains("THE REMOTE NAME COULD NOT BE RESOLVED") Then
                pnlProblem.Visible = True
                Label7.Text = "Internet connection not found!" + vbNewLine + "Try after some times."
            Else
                pnlProblem.Visible = True
                Label7.Text = "Problem found!" + vbNewLine + "Try after some times."
            End If
        End Try
    End Sub
    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        pnlProblem.Visible = False
        pnlLoad.Visible = True
        Application.DoEvents()
        Application.DoEvents()
        asBindGrid(3)
        pnlLoad.Visible = False
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' The else branch covers history mode and also the case where no radio button is checked.
    ''' Dates are written as day/month/year.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim rTitle As String = ""
        If rbBalanceSMS.Checked Then
            rTitle = "Balance SMS"
        ElseIf rbSMSAllotmentDetails.Checked Then
            rTitle = "SMS Allotment Details"
        Else
            rTitle = "Sent SMS History From: " + Format(dtFromDate.Value.Date, "dd/MM/yyyy") + " To: " + Format(dtToDate.Value.Date, "dd/MM/yyyy")
        End If
        asExportToExcel(dg, 1, 1, rTitle)
    End Sub
    ''' <summary>
    ''' Converts a 1-based column number to Excel column letters for 1 through 702 (A through ZZ).
    ''' For 28, num becomes 27, 27 \ 26 = 1 gives "A", and 27 Mod 26 = 1 gives "B", so the result is
    ''' "AB". For 702, num 701 gives 26 → "Z" and 25 → "Z", so the result is "ZZ". Anything outside
    ''' that range returns "-".
    ''' </summary>
    Private Function ConvertToLetter(ByVal num As Integer) As String
        num -= 1
        If num < 0 Or num >= 702 Then
            Return "-"
        Else
            If (num < 26) Then
                Return Chr(num + 65)
            Else
                Return Chr(num \ 26 + 64) & Chr(num Mod 26 + 65)
            End If
        End If
    End Function
    Private Sub releaseObject(ByVal obj As Object)
        Try
            ' Any exception from the release is swallowed, and a garbage collection is forced
            ' either way.
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub
    ''' <summary>
    ''' Late-bound Excel automation writes a header row at StRow1/StCol1 and the body from the next
    ''' row down. Because of On Error Resume Next, any failing statement is skipped and the export
    ''' carries on.
    ''' </summary>
    Private Sub asExportToExcel(ByVal target As DataGridView, Optional ByVal StRow1 As Long = 1, Optional ByVal StCol1 As Long = 1, Optional ByVal RTitle As String = Nothing, Optional ByVal ReportDescription As String = "")
        On Error Resume Next

        Dim StartRowRTitle As Long = StRow1
        Dim StartColumnRTitle As Long = StCol1

        Dim intI As Integer

        'get column that dont need to display like ENCRYPT value
        Dim prbCol As New ArrayList

        Dim prbColNot As New ArrayList
        ' Columns whose first-row cell has a red background are collected; if there are none,
        ' every column index from 0 upward is used.
        For intI = 0 To target.Columns.Count - 1
            If target.Rows(0).Cells(intI).Style.BackColor.Equals(Color.Red) Then
                prbCol.Add(intI)
            End If
            prbColNot.Add(intI)
        Next
        Dim colInclude As New ArrayList
        If prbCol.Count = 0 Then
            colInclude = prbColNot
        Else
            colInclude = prbCol
        End If
        Dim excel = CreateObject("Excel.Application")
        excel.Workbooks.Add(Type.Missing)
        ' With more than one selected row, only the selected rows are exported; otherwise every
        ' grid row is.
        If target.SelectedRows.Count > 1 Then
            '1. build table header into excel
            Dim sels As New ArrayList
            Dim row As DataGridViewRow
            For Each row In target.SelectedRows
                sels.Add(row.Index)
            Next
            ' SelectedRows does not come in grid order, so the indexes are sorted to write rows
            ' top to bottom.
            sels.Sort()

            If prbCol.Count > 0 Then
                For intI = 0 To colInclude.Count - 1
                    With target.Rows(0).Cells(colInclude(intI))
                        If .Style.BackColor.Equals(Color.Red) Then
                            excel.cells(StRow1, StCol1) = target.Columns(colInclude(intI)).HeaderText
                            excel.cells(StRow1, StCol1).Font.Bold = True
                            excel.cells(StRow1, StCol1).BorderAround(1)
                            StCol1 += 1
                        End If
                    End With
                Next
            Else
                ' colInclude holds 0..n-1 in order here, so intI addresses the same column.
                For intI = 0 To colInclude.Count - 1
                    excel.cells(StRow1, StCol1) = target.Columns(intI).HeaderText
                    excel.cells(StRow1, StCol1).Font.Bold = True
                    excel.cells(StRow1, StCol1).BorderAround(1)
                    StCol1 += 1
                Next
            End If

            '2.build table body //chi select row trong group
            StRow1 = StartRowRTitle + 1
            StCol1 = StartColumnRTitle
            For iRow As Integer = 0 To sels.Count - 1

                StCol1 = StartColumnRTitle
                For iCell As Integer = 0 To colInclude.Count - 1

                    ' Prefixing date-like values with an apostrophe makes Excel keep the grid's
                    ' text instead of converting it to a date.
                    If IsDate(target.Rows(sels.Item(iRow)).Cells(colInclude.Item(iCell)).Value) Then
                        excel.cells(StRow1, StCol1) = "'" + target.Rows(sels.Item(iRow)).Cells(colInclude.Item(iCell)).Value.ToString
                    Else
                        excel.cells(StRow1, StCol1) = target.Rows(sels.Item(iRow)).Cells(colInclude.Item(iCell)).Value
                    End If
                    StCol1 += 1
                Next
                StRow1 += 1
            Next
            '3.Format as a table
            StRow1 = StartRowRTitle
            StCol1 = StartColumnRTitle
            excel.columns.AutoFit()
            ' The workbook is shown only after all cells are written, which leaves Excel open for
            ' the user.
            excel.visible = True
            ' The description goes in the row above the header at the starting column; Button2
            ' passes none, so it stays empty.
            excel.Cells(StRow1 - 1, StCol1) = ReportDescription
            excel.Cells(StRow1 - 1, StCol1).Font.Bold = True
        Else
            'export all rows to excel

            For intI = 0 To colInclude.Count - 1
                excel.cells(StRow1, StCol1) = target.Columns(colInclude(intI)).HeaderText
                excel.cells(StRow1, StCol1).Font.Bold = True
                excel.cells(StRow1, StCol1).BorderAround(1)
                StCol1 += 1
            Next

            '2.build table body //chi select row trong group

            StRow1 = StartRowRTitle + 1
            StCol1 = StartColumnRTitle
            ' For Each over target.Rows visits every grid row in display order, regardless of
            ' selection.
            For Each rows As DataGridViewRow In target.Rows
                StCol1 = StartColumnRTitle
                For iCell As Integer = 0 To colInclude.Count - 1
                    If IsDate(rows.Cells(colInclude.Item(iCell)).Value) Then
                        ' Here a leading space, not an apostrophe, keeps date-like values from
                        ' being converted.
                        excel.cells(StRow1, StCol1) = " " + rows.Cells(colInclude.Item(iCell)).Value.ToString
                    Else
                        excel.cells(StRow1, StCol1) = rows.Cells(colInclude.Item(iCell)).Value
                    End If
                    StCol1 += 1
                Next
                StRow1 += 1
            Next

            '3.Format as a table
            StRow1 = StartRowRTitle
            StCol1 = StartColumnRTitle
            excel.columns.AutoFit()
            excel.visible = True
            excel.Cells(StRow1 - 1, StCol1) = ReportDescription
            excel.Cells(StRow1 - 1, StCol1).Font.Bold = True
        End If

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closing the form ignores any error raised by its closing handlers.
        On Error Resume Next
        Me.Close()
    End Sub
    ''' <summary>
    ''' Binds an empty DataTable, which leaves the grid with no rows and no columns.
    ''' </summary>
    Private Sub asShowLocalInfo()
        Dim ds As New DataTable
        dg.DataSource = Nothing
        dg.Rows.Clear()
        Application.DoEvents()
        dg.DataSource = Nothing
        dg.Rows.Clear()
        dg.DataSource = ds
        dg.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
    End Sub
End Class
