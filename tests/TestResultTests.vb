''' <summary>
''' Follows one receipt through the test report form. It loads the receipt with three tests, types
''' results into the grid, enters a differential count through the LabDLC form, and saves twice. It
''' then reloads the receipt and tries a receipt number that does not exist. The helpers below run
''' the grid's and the entry form's own handlers through Raise, because setting a value in code does
''' not fire them.
''' </summary>
Public Class TestResultTests
    Const DLC As String = "DIFFERENTIAL LEUCOCYTE COUNT"

    ''' <summary>
    ''' Setting Value in code does not end an edit, so OnCellEndEdit is called directly for the
    ''' Result column (1) to run the form's own handling.
    ''' </summary>
    Private Shared Sub TypeResult(ByVal report As FrmTestReport, ByVal row As Integer, ByVal result As String)
        report.DgvTestReport.Rows(row).Cells(1).Value = result
        Raise(report.DgvTestReport, "OnCellEndEdit", New DataGridViewCellEventArgs(1, row))
    End Sub

    ''' <summary>
    ''' Puts 8000 into TextBox11 and the five percentages into TextBox1 to TextBox5, then presses
    ''' Enter on TextBox5, which is what submits the entry.
    ''' </summary>
    Private Shared Sub EnterDlc(ByVal dlc As LabDLC, ByVal ParamArray percents() As String)
        dlc.TextBox11.Text = "8000"
        dlc.TextBox1.Text = percents(0)
        dlc.TextBox2.Text = percents(1)
        dlc.TextBox3.Text = percents(2)
        dlc.TextBox4.Text = percents(3)
        dlc.TextBox5.Text = percents(4)
        Raise(dlc, "TextBox5_KeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    <Fact>
    Public Sub ResultsAndADlcAreSavedOnceAndLoadAgain()
        TestDb.Reset()
        PatientRegistrationTests.AddMasters()
        ' Adds the differential count as its own test in the master with nType 1, next to the
        ' tests that AddMasters adds.
        ClassCommon.execute_query("insert into TblTestMaster(cTest,cRange,nRate,cUnit,nType,nCut,nReport,cSpecimen) values(@p0,'',80,'%',1,10,0,'Blood')", DLC)
        PatientRegistrationTests.Register("Ram", "Dr A", Now, "", DLC, "CBC", "SUGAR")
        Dim report As FrmTestReport = Global.PrineLia.My.MyProject.Forms.FrmTestReport
        report.Show()
        report.TxtRctNo.Text = "1"
        report.BtnLoad.PerformClick()
        Assert.Equal("Ram", report.TxtName.Text)
        ' One grid row for each registered test, in the order they were registered: the
        ' differential count, then CBC, then SUGAR.
        Assert.Equal(3, report.DgvTestReport.Rows.Count)
        Assert.Equal("mg/dl", report.DgvTestReport.Rows(2).Cells(3).Value)
        Assert.Equal("70-110", report.DgvTestReport.Rows(2).Cells(4).Value)
        TypeResult(report, 1, "Normal")
        TypeResult(report, 2, "95")
        Assert.Equal("Done", report.DgvTestReport.Rows(2).Cells(2).Value)

        ' Only Result is typed, so a double-click on the DLC row, also the first one, opens the entry.
        report.DgvTestReport.CurrentCell = report.DgvTestReport.Rows(0).Cells(0)
        ' Only the Result column can be edited, so BeginEdit on column 0 fails.
        Assert.False(report.DgvTestReport.BeginEdit(False))
        Dim entry As LabDLC = Global.PrineLia.My.MyProject.Forms.LabDLC
        Using d As New Dialogs
            Raise(report.DgvTestReport, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, 0))
            Assert.True(entry.Visible)
            Assert.Equal("", entry.TextBox1.Text)
            ' The "x" in the last box is rejected with a message. DLCS stays at 0 and the entry
            ' form stays open.
            EnterDlc(entry, "60", "30", "5", "4", "x")
            Assert.Equal({"CHECK THE VALUES !!"}, d.Texts)
        End Using
        Assert.Equal(0, DLCS)
        Assert.True(entry.Visible)
        ' These five values add to 100 and are accepted. The entry closes, DLCS becomes 1, and row
        ' 0 is marked Done.
        EnterDlc(entry, "60", "30", "5", "4", "1")
        Assert.Equal(1, DLCS)
        Assert.False(entry.Visible)
        Assert.True(report.Enabled)
        Assert.Equal("Done", report.DgvTestReport.Rows(0).Cells(2).Value)

        Using d As New Dialogs
            report.BtnSave.PerformClick()
            ' Saving a second time must not add rows, so TblPathReport still holds three after two
            ' saves.
            report.BtnSave.PerformClick()
            Assert.Equal({"Report Saved Successfully !!", "Report Saved Successfully !!"}, d.Texts)
        End Using
        Assert.Equal(3, ClassCommon.return_dt("select * from TblPathReport").Rows.Count)
        ' fld6 holds 60% of the count of 8000, which is 4800.
        Assert.Equal("4800", ClassCommon.return_dt("select fld6 from TblPathReport where cTest=@p0", DLC).Rows(0)(0))

        report.BtnLoad.PerformClick()
        ' Loading the receipt again sets DLCS back to 0 and reads the saved results into the grid.
        Assert.Equal(0, DLCS)
        Assert.Equal("95", report.DgvTestReport.Rows(2).Cells(1).Value)
        Assert.Equal("60", report.DgvTestReport.Rows(0).Cells(1).Value)
        Assert.True(report.DgvTestReport.Rows.Cast(Of DataGridViewRow).All(Function(r) r.Cells(2).Value = "Done"))

        Using d As New Dialogs
            report.TxtRctNo.Text = "99"
            report.BtnLoad.PerformClick()
            Assert.Equal({"No Receipt Found !!"}, d.Texts)
        End Using
        ' An unknown receipt shows a message and clears the grid.
        Assert.Equal(0, report.DgvTestReport.Rows.Count)
        report.Close()
    End Sub
End Class
