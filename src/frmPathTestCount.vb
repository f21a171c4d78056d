''' <summary>
''' Reports entries with nok=1 from TblPatientTestEntry whose intj falls within a date range, either
''' for one chosen test or consolidated across every test in TblTestMaster. Both the button and the
''' menu item branch on the consolidated checkbox: ConsData fills DgvDateWise with a count and cost
''' total per test, while SubmitData lists each entry of the chosen test in DgVPathTest. Each turns
''' the pickers' dates into integers with ClassCommon.CalDate, matches them against intj, and sums a
''' cost column into TextBox1. Export and grid visibility follow the checkbox too, so the checkbox
''' should still match the grid last filled.
''' </summary>
Public Class FrmPathTestCount

    Private Sub FrmPathTestCount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CmbTest.Text = ""
        DtpDateFrom.Value = Now
        DtPDateTo.Value = Now
        ' The combo is filled at load so a test can be picked before the first submit.
        SelectTest()
    End Sub


    Sub SelectTest()
        ' Clearing first keeps a reset from adding every name a second time.
        CmbTest.Items.Clear()
        Dim dtTestName As DataTable
        Dim strSql As String
        strSql = "select distinct ctest from TblTestMaster"
        dtTestName = ClassCommon.return_dt(strSql)
        If dtTestName.Rows.Count > 0 Then
            For i As Integer = 0 To dtTestName.Rows.Count - 1
                CmbTest.Items.Add(dtTestName.Rows(i).Item(0).ToString)
            Next
        End If
    End Sub

    Sub ConsData()
        Dim dtFrom As Date
        Dim dtTo As Date
        Dim dateFrom As Integer
        Dim dateTo As Integer
        Dim testname As String
        Dim sql As String
        Dim dt As DataTable
        Dim sql1 As String
        Dim dt1 As DataTable
        Dim cost As Integer
        Dim totalcost As Integer

        dtFrom = DtpDateFrom.Value.Date
        dtTo = DtPDateTo.Value.Date
        ' Only the date part is passed, so the time of day on the pickers never shifts the range,
        ' and the query keeps both bounds inclusive.
        dateFrom = ClassCommon.CalDate(dtFrom)
        dateTo = ClassCommon.CalDate(dtTo)
        DgvDateWise.Rows.Clear()
        sql = "select distinct cTest from TblTestMaster"
        dt = ClassCommon.return_dt(sql)
        If dt.Rows.Count > 0 Then
            For i As Integer = 0 To dt.Rows.Count - 1
                ' Every distinct test gets a row even with no entries, and grid row i lines up
                ' with dt row i because the grid was cleared just before.
                testname = dt.Rows(i).Item(0)
                DgvDateWise.Rows.Add()
                ' Quotes in the name are doubled so the literal stays well formed, and the integer
                ' dates are compared as quoted values.
                sql1 = "select nCost from TblPatientTestEntry where intj>='" & dateFrom _
                & "' and intj<='" & dateTo _
                & "' and cTestName='" & Replace(testname, "'", "''") & "' and nok=1"
                dt1 = ClassCommon.return_dt(sql1)
                ' Visual Basic keeps a loop-local variable's value between passes unless it is
                ' assigned, so the three zero assignments stop one test's count and cost from
                ' carrying into the next.
                Dim cPat, nCost, totalCost1 As Integer
                cPat = 0
                nCost = 0
                totalCost1 = 0
                If dt1.Rows.Count > 0 Then
                    For j As Integer = 0 To dt1.Rows.Count - 1
                        ' Each cost is converted to Integer; with costs 150 and 200 the row shows
                        ' a count of 2 and a total of 350.
                        nCost = dt1.Rows(j).Item(0)
                        cPat = cPat + 1
                        totalCost1 = totalCost1 + nCost
                    Next
                End If
                DgvDateWise.Rows(i).Cells(0).Value = i + 1
                DgvDateWise.Rows(i).Cells(1).Value = testname
                DgvDateWise.Rows(i).Cells(2).Value = cPat
                DgvDateWise.Rows(i).Cells(3).Value = totalCost1
            Next
        End If
        cost = 0
        totalcost = 0
        ' The loop stops before the grid's last row; with three filled rows plus that last row,
        ' Count is 4 and indexes 0 to 2 are summed.
        For i As Integer = 0 To DgvDateWise.Rows.Count - 2
            cost = DgvDateWise.Rows(i).Cells(3).Value
            totalcost = cost + totalcost
        Next
        TextBox1.Text = totalcost
        ' The consolidated view has no single entry count, so TextBox2 shows N/A instead.
        TextBox2.Text = "N/A"
    End Sub

    Sub SubmitData()
        Dim dtFrom As Date
        Dim dtTo As Date
        Dim dateFrom As Integer
        Dim dateTo As Integer
        dtFrom = DtpDateFrom.Value.Date
        dtTo = DtPDateTo.Value.Date
        dateFrom = ClassCommon.CalDate(dtFrom)
        dateTo = ClassCommon.CalDate(dtTo)
        DgVPathTest.Rows.Clear()
        Dim strSql As String
        Dim dt As DataTable

        ' Ordering by intj makes the serial numbers follow date order.
        strSql = "select cTestDate,ntestId,cTestName,nCost, intj from TblPatientTestEntry where intj>='" & dateFrom _
        & "' and intj<='" & dateTo _
        & "' and cTestName='" & Replace(CmbTest.Text, "'", "''") & "' and nok=1 order by intj asc"
        dt = ClassCommon.return_dt(strSql)
        ' A run that finds no entries shows 0 and 0, not the totals of the run before.
        TextBox1.Text = 0
        TextBox2.Text = 0
        If dt.Rows.Count > 0 Then
            If dt.Rows.Count > 0 Then
                For i As Integer = 0 To dt.Rows.Count - 1
                    DgVPathTest.Rows.Add()
                    DgVPathTest.Rows(i).Cells(0).Value = i + 1
                    ' The stored date is routed through the dton picker so the cell shows it in
                    ' that control's display format.
                    dton.Value = dt.Rows(i).Item(0)
                    DgVPathTest.Rows(i).Cells(1).Value = dton.Text
                    DgVPathTest.Rows(i).Cells(2).Value = dt.Rows(i).Item(1)
                    DgVPathTest.Rows(i).Cells(3).Value = dt.Rows(i).Item(2)
                    DgVPathTest.Rows(i).Cells(4).Value = dt.Rows(i).Item(3)
                Next
            End If
            Dim cost As Integer
            Dim totalCost As Integer
            cost = 0
            totalCost = 0
            For i As Integer = 0 To DgVPathTest.Rows.Count - 2
                cost = DgVPathTest.Rows(i).Cells(4).Value
                totalCost = cost + totalCost
            Next
            TextBox1.Text = totalCost
            ' The count leaves out the last grid row, the same row the cost loop skips.
            TextBox2.Text = DgVPathTest.Rows.Count - 1
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' After filling, only the grid that was just filled is made visible.
        If CbxConsolidated.Checked = True Then
            ConsData()
            DgvDateWise.Visible = True
            DgVPathTest.Visible = False
        Else
            SubmitData()
            DgvDateWise.Visible = False
            DgVPathTest.Visible = True
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Unlike the Reset menu item, this clears the inputs without reloading the test list.
        CmbTest.Text = ""
        DtpDateFrom.Value = Now
        DtPDateTo.Value = Now


    End Sub

    Private Sub TsmSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TsmSubmit.Click
        If CbxConsolidated.Checked = True Then
            ConsData()
            DgvDateWise.Visible = True
            DgVPathTest.Visible = False
        Else
            SubmitData()
            DgvDateWise.Visible = False
            DgVPathTest.Visible = True
        End If
    End Sub

    Private Sub TsmReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TsmReset.Click
        CmbTest.Text = ""
        DtpDateFrom.Value = Now
        DtPDateTo.Value = Now
        SelectTest()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub ExportToExcelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToExcelToolStripMenuItem.Click
        If CbxConsolidated.Checked = True Then
            ' The consolidated title names only the date range, since the report spans all tests.
            ClassCommon.ExpToExcel(DgvDateWise, " ", "Report of Services between " & DtpDateFrom.Text & " to " & DtPDateTo.Text)
        Else
            ClassCommon.ExpToExcel(DgVPathTest, " ", "Report of " & CmbTest.Text & " between " & DtpDateFrom.Text & " to " & DtPDateTo.Text)
        End If

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        FRMHELP.Show()
    End Sub

    Private Sub ContactCybezoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactCybezoToolStripMenuItem.Click
        frmmridaz.ShowDialog()
    End Sub



End Class
