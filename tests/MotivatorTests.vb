''' <summary>
''' Exercises motivator payment vouchers, the matrix report and the voucher report over receipts
''' made with PatientRegistrationTests.Register, where CBC has rate 200 and cut 50 and SUGAR rate
''' 100 and cut 20. A doctor's cut per receipt is its tests' cuts less the discount, never below
''' zero; saving a voucher sets nMot on the entries it pays and cancelling sets it back. Tests rely
''' on receipt numbering by year, so entries are matched on both receipt number and nfiyear.
''' </summary>
Public Class MotivatorTests
    Private Shared Sub RegisterTwoForDrAAndOneForDrB()
        TestDb.Reset()
        PatientRegistrationTests.AddMasters()
        ' Receipts: 1 is Ram, Dr A, CBC and SUGAR, discount 10; 2 is Sita, Dr A, CBC; 3 is Gita,
        ' Dr B, CBC.
        PatientRegistrationTests.Register("Ram", "Dr A", Now, "10", "CBC", "SUGAR")
        PatientRegistrationTests.Register("Sita", "Dr A", Now, "", "CBC")
        PatientRegistrationTests.Register("Gita", "Dr B", Now, "", "CBC")
    End Sub

    <Fact>
    Public Sub PaymentAddsSavesLoadsAndCancelsAVoucher()
        RegisterTwoForDrAAndOneForDrB()
        Dim yr As Integer = Now.Year
        ' A test with no row in the test master adds no cut.
        ClassCommon.execute_query("insert into TblPatientTestentry(nTestId,nfiyear,cRefferedBy,cTestName,nTotalCharge,nDiscount,nNetPayable,nMot,nok) values(1,@p0,'Dr A','XRAY',300,10,290,0,1)", yr)
        Dim payment As New FrmMTVMotivatorPayment
        payment.Show()
        payment.CmbRefferedBy.SelectedItem = "Dr A"
        For Each reduction In {"30", "100"}
            payment.CmbMrMotivation.SelectedIndex = 1
            payment.txtreduction.Text = reduction
            payment.BtnAdd.PerformClick()
        Next
        Assert.Equal({"1|300|10|30|60|30|" & yr, "2|200|0|0|100|100|" & yr}, Grid(payment.DgvAmtDetls))
        ' Each receipt added leaves CmbMrMotivation, so after both only one item remains.
        Assert.Equal(1, payment.CmbMrMotivation.Items.Count)
        Using d As New Dialogs
            payment.TxtTDSTotal.Text = "30"
            payment.BtnSave.PerformClick()
            ' A TDS of 30 would take the whole payable amount, and the save is refused with the
            ' grid left as it was.
            Assert.Equal({"Some fields are not filled properly"}, d.Texts)
        End Using
        Assert.Equal(2, Grid(payment.DgvAmtDetls).Length)
        payment.TxtTDSTotal.Text = "3"
        ' The added rows total 30, so a TDS of 3 leaves 30 − 3 = 27 payable.
        Assert.Equal("27", payment.TxtAmtPayable.Text)
        Using d As New Dialogs
            payment.BtnSave.PerformClick()
            Assert.Equal("Values Inserted Successfully !", d.Texts(0))
        End Using
        payment.Close()
        ' After saving, no Dr A entry is left unpaid, not even the XRAY entry, and voucher 1 has
        ' one detail row per receipt.
        Assert.Equal(0, ClassCommon.return_dt("select * from TblPatientTestentry where cRefferedBy='Dr A' and nMot=0").Rows.Count)
        Assert.Equal(2, ClassCommon.return_dt("select * from TblAcMotivationVoucherDetails where nCRN=1").Rows.Count)

        payment = New FrmMTVMotivatorPayment
        payment.Show()
        ' Dr A no longer has unpaid entries, so only Dr B is offered.
        Assert.Equal({"Dr B"}, payment.CmbRefferedBy.Items.Cast(Of Object).Select(Function(x) x.ToString))
        payment.TxtCRN.Text = "1"
        ' Typing CRN 1 reloads the saved voucher: its doctor, its two rows and the 27 payable.
        Assert.Equal("27", payment.TxtAmtPayable.Text)
        Assert.Equal("Dr A", payment.CmbRefferedBy.Text)
        Assert.Equal(2, Grid(payment.DgvAmtDetls).Length)
        Using d As New Dialogs
            payment.BtnCancle.PerformClick()
        End Using
        payment.Close()
        ' Cancelling sets all five entries (CBC and SUGAR of receipt 1, the XRAY row, and the CBC
        ' of receipts 2 and 3) back to nMot 0, marks the voucher inactive and deletes its details.
        Assert.Equal(5, ClassCommon.return_dt("select * from TblPatientTestentry where nMot=0").Rows.Count)
        Assert.Equal(0, ClassCommon.return_dt("select nBitActive from TblMotivatorVoucher").Rows(0)(0))
        Assert.Equal(0, ClassCommon.return_dt("select * from TblAcMotivationVoucherDetails").Rows.Count)
    End Sub

    <Fact>
    Public Sub PaymentMarksPaidOnlyTheReceiptOfItsYear()
        RegisterTwoForDrAAndOneForDrB()
        ' Receipt 2 becomes receipt 1 of the previous year, so two receipts share number 1 in
        ' different years.
        ClassCommon.execute_query("update TblPatientTestentry set nTestId=1, nfiyear=nfiyear-1 where nTestId=2")
        Dim payment As New FrmMTVMotivatorPayment
        payment.Show()
        payment.CmbRefferedBy.SelectedItem = "Dr A"
        payment.CmbMrMotivation.SelectedIndex = 1
        payment.BtnAdd.PerformClick()
        Using d As New Dialogs
            payment.BtnSave.PerformClick()
        End Using
        payment.Close()
        ' Only the current year's receipt 1 is marked paid; last year's entry keeps nMot 0.
        Assert.Equal({Now.Year - 1}, ClassCommon.return_dt("select nfiyear from TblPatientTestentry where cRefferedBy='Dr A' and nMot=0").Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))))
    End Sub

    <Fact>
    Public Sub MatrixShowsCutsAndSettlesTheUnpaid()
        RegisterTwoForDrAAndOneForDrB()
        ' A discount larger than its receipt's cut takes nothing from the other receipts.
        PatientRegistrationTests.Register("Mohan", "Dr A", Now, "100", "SUGAR")
        Dim matrix As New FrmMTVMatrixReport
        matrix.Show()
        matrix.BtnSave.PerformClick()
        ' Dr A's cut is 60 + 50 + 0 = 110 and Dr B's is 50; the last column sums the net amounts,
        ' 290 + 200 + 0 = 490 for Dr A, and TxtCli totals 110 + 50 = 160.
        Assert.Equal({"Dr A|110|0|0|110||490", "Dr B|50|0|0|50||200"}, Grid(matrix.DgvRefferalReport3))
        Assert.Equal("160", matrix.TxtCli.Text)
        Assert.Equal("160", matrix.Txtunpaid.Text)
        Using d As New Dialogs(DialogResult.Yes)
            ' Settling answers Yes to the prompt and moves each doctor's amount from the unpaid
            ' column into the paid column.
            matrix.Button3.PerformClick()
        End Using
        Assert.Equal({"Dr A|110|0|110|0||490", "Dr B|50|0|50|0||200"}, Grid(matrix.DgvRefferalReport3))
        Assert.Equal("0", matrix.Txtunpaid.Text)
        ' Settling writes one voucher detail per receipt: three for Dr A and one for Dr B.
        Assert.Equal(4, ClassCommon.return_dt("select * from TblAcMotivationVoucherDetails").Rows.Count)
        ClassCommon.execute_query("update TblPatientTestentry set nMot=1 where cRefferedBy='Dr B'")
        matrix.BtnSave.PerformClick()
        ' With nMot forced to 1 directly, Dr B's 50 leaves both the paid and unpaid columns and
        ' shows in the sixth column, which TxtZero totals.
        Assert.Equal("Dr B|50|0|0|0|50|200", Grid(matrix.DgvRefferalReport3)(1))
        Assert.Equal("50", matrix.TxtZero.Text)
        matrix.Close()
    End Sub

    <Fact>
    Public Sub PaymentReportListsActiveVouchersOfTheRange()
        TestDb.Reset()
        Dim today As Integer = ClassCommon.CalDate(Now.Date)
        ' Voucher 1 is active and dated today, voucher 2 is inactive and voucher 3 is active but
        ' five days back; intj holds the CalDate day number that the date range is matched
        ' against.
        For Each v In {New Object() {1, "Dr A", 243.5, 1, today}, New Object() {2, "Dr B", 100, 0, today}, New Object() {3, "Dr C", 50, 1, today - 5}}
            ClassCommon.execute_query("insert into TblMotivatorVoucher(nCRN,nYear,cDate,cPayTo,cReffBy,cNaration,nPayableAmt,nBitActive,intj) values(@p0,2026,'today','Self',@p1,'',@p2,@p3,@p4)", v)
        Next
        Dim report As New FrmMtvVoucherReport
        report.Show()
        report.BtnSave.PerformClick()
        ' Only voucher 1 is listed, after an empty first grid row, and its amount is the total.
        Assert.Equal({"||||||", "1|today|1|Self|Dr A|243.5|"}, Grid(report.DgvAcExpReport))
        Assert.Equal("243.5", report.TxtTotal.Text)
        report.DtDtae.Value = Now.AddDays(-30)
        report.DtTo.Value = Now.AddDays(-20)
        report.BtnSave.PerformClick()
        ' A range from 30 to 20 days back matches no voucher, so the total is 0.
        Assert.Equal("0", report.TxtTotal.Text)
        report.Close()
    End Sub
End Class
