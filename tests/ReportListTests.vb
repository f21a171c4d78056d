''' <summary>
''' Checks the receipt list form: after three registrations and one saved report, the Show button
''' fills the grid with the receipts whose date falls in the chosen range, marks which ones have a
''' report, and shows their total.
''' </summary>
Public Class ReportListTests
    <Fact>
    Public Sub ListsTheReceiptsOfTheRangeWithTheirTotal()
        TestDb.Reset()
        PatientRegistrationTests.AddMasters()
        PatientRegistrationTests.Register("Ram", "Dr A", Now, "", "CBC")
        PatientRegistrationTests.Register("Sita", "Dr B", Now, "10", "SUGAR", "CBC")
        PatientRegistrationTests.Register("Gita", "Dr A", Now.AddDays(-3), "", "CBC")
        ClassCommon.execute_query("insert into TblPathReport(nRepId,nYear,cTest,fld1) values(1,@p0,'CBC','Normal')", Now.Year)

        Dim list As New FRmPathologyReportREcord
        list.Show()
        list.BtnShow.PerformClick()
        Dim rows = list.DgvReport.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).ToList()
        ' Gita's receipt is dated three days back and falls outside the range the form starts
        ' with, so only the two receipts from today are listed.
        Assert.Equal({"Ram", "Sita"}, rows.Select(Function(r) CStr(r.Cells(4).Value)))
        ' Only receipt 1 (Ram) has a TblPathReport row, so column 7 reads "Done" for it and stays
        ' empty for Sita.
        Assert.Equal({"Done", ""}, rows.Select(Function(r) CStr(r.Cells(7).Value)))
        Assert.Equal(Format(Now, "dd/MMM/yyyy"), rows(0).Cells(1).Value)
        Assert.Equal("490", list.TxtTotal.Text)

        ' A start date after today leaves no receipt in range, so the grid ends up with no rows.
        list.DtpFrom.Value = Now.AddDays(1)
        list.BtnShow.PerformClick()
        Assert.Equal(0, list.DgvReport.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        list.Close()
    End Sub
End Class
