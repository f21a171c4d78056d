''' <summary>
''' Checks the referral report by motivator and by paid, unpaid or all. Ram's receipt gets a voucher
''' of 50 and a stamped test entry, and the other two stay unpaid. Each filter is shown through one
''' helper, and the last listing is exported.
''' </summary>
Public Class ReportToDoctorTests
    ''' <summary>
    ''' Picks the motivator (Nothing for every one) and the filter, then clicks Save, and returns
    ''' each row as "name:amount" from columns 2 and 5.
    ''' </summary>
    Private Shared Function Show(ByVal form As FrmMTVReporttoRefferal, ByVal kind As RadioButton, ByVal doctor As String) As String()
        form.CmbMitivate.SelectedItem = doctor
        kind.Checked = True
        form.BtnSave.PerformClick()
        Dim rows = form.DgvRefferalReport3.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow)
        ' Every listing must show in TxtTotal the sum of its column 4, so the total is checked on
        ' each call.
        Assert.Equal(rows.Sum(Function(r) CDbl(r.Cells(4).Value)).ToString, form.TxtTotal.Text)
        Return rows.Select(Function(r) CStr(r.Cells(2).Value & ":" & r.Cells(5).Value)).ToArray()
    End Function

    <Fact>
    Public Sub AllPaidAndUnpaidForOneMotivatorOrAll()
        TestDb.Reset()
        PatientRegistrationTests.AddMasters()
        PatientRegistrationTests.Register("Ram", "Dr A", Now, "", "CBC")
        PatientRegistrationTests.Register("Sita", "Dr A", Now, "10", "SUGAR")
        PatientRegistrationTests.Register("Gita", "Dr B", Now, "", "CBC", "SUGAR")
        ClassCommon.execute_query("insert into TblAcMotivationVoucherDetails(cMRno,nMRYear,nMotivation) values('1',@p0,50)", Now.Year)
        ' The test entry with nTestId 1 gets nMot set from CalDate of today, and together with the
        ' voucher above this makes Ram the only paid row.
        ClassCommon.execute_query("update TblPatientTestentry set nMot=@p0 where nTestId=1", ClassCommon.CalDate(Now.Date))

        Dim form As New FrmMTVReporttoRefferal
        form.Show()
        Assert.Equal({"Ram:50", "Sita:0", "Gita:0"}, Show(form, form.RdbAll, Nothing))
        Assert.Equal({"Ram:50"}, Show(form, form.RdbPaid, Nothing))
        Assert.Equal({"Sita:0", "Gita:0"}, Show(form, form.RdbUnpaid, Nothing))
        Assert.Equal({"Ram:50", "Sita:0"}, Show(form, form.RdbAll, "Dr A"))
        Assert.Equal(New String() {}, Show(form, form.RdbPaid, "Dr B"))
        Assert.Equal({"Sita:0"}, Show(form, form.RdbUnpaid, "Dr A"))
        ' The last call listed only Sita as unpaid for Dr A, so the total left in TxtTotal is her
        ' column 4 value.
        Assert.Equal("90", form.TxtTotal.Text)
        Show(form, form.RdbAll, Nothing)
        ' The listing is set back to all motivators and all rows before Button1 exports it.
        Dim lines() As String = ExportTests.Export(Sub() form.Button1.PerformClick())
        Assert.Equal(8, lines.Length)
        form.Close()
    End Sub
End Class
