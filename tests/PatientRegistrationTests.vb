''' <summary>
''' Holds the fixtures other test classes call, AddMasters to seed tests and doctors and Register to
''' save one receipt through FrmPatientTest, and tests the registration form itself. Register needs
''' AddMasters first, since it picks the doctor and tests by their names from the form's combos.
''' After a reset, receipts are numbered from 1 within the current year, which the later
''' expectations in other test classes depend on.
''' </summary>
Public Class PatientRegistrationTests
    Friend Shared Sub AddMasters()
        ' CBC has rate 200 and cut 50, and SUGAR has rate 100 and cut 20; the totals in other
        ' tests are built from these.
        ClassCommon.execute_query("insert into TblTestMaster(cTest,cRange,nRate,cUnit,nType,nCut,nReport,cSpecimen) values('CBC','',200,'',1,50,0,'Blood')")
        ClassCommon.execute_query("insert into TblTestMaster(cTest,cRange,nRate,cUnit,nType,nCut,nReport,cSpecimen) values('SUGAR','70-110',100,'mg/dl',1,20,0,'Blood')")
        ' The doctors get ids 1 and 2, both from Town.
        ClassCommon.execute_query("insert into TblDoc(nDocId,cDocName,cFrom,cUID) values(1,'Dr A','Town','labadmin')")
        ClassCommon.execute_query("insert into TblDoc(nDocId,cDocName,cFrom,cUID) values(2,'Dr B','Town','labadmin')")
    End Sub

    ''' <summary>
    ''' Registers one receipt through the form and returns the form's messages.
    ''' </summary>
    Friend Shared Function Register(ByVal name As String, ByVal doctor As String, ByVal day As Date, ByVal discount As String, ByVal ParamArray tests() As String) As List(Of String)
        Dim form As New FrmPatientTest
        form.Show()
        form.TxtName.Text = name
        form.TxtAge.Text = "30"
        form.CmbRefferedBy.SelectedItem = doctor
        form.DtpDate.Value = day
        For Each t In tests
            form.CmbTest.SelectedItem = t
            form.BtnAdd.PerformClick()
        Next
        ' An empty discount is how callers register a receipt with no discount, which later reads
        ' back as 0.
        form.TxtDiscount.Text = discount
        Using d As New Dialogs
            ' Messages are collected around both the save and the close, and the list is returned
            ' to the caller to compare.
            form.BtnSave.PerformClick()
            form.Close()
            Return d.Texts
        End Using
    End Function

    <Fact>
    Public Sub TwoTestsWithADiscountAreReadByPathoCounterAndMotivatorPayment()
        TestDb.Reset()
        AddMasters()
        Dim form As New FrmPatientTest
        form.Show()
        form.CmbTest.SelectedItem = "CBC"
        form.BtnAdd.PerformClick()
        form.CmbTest.SelectedItem = "SUGAR"
        form.BtnAdd.PerformClick()
        form.TxtDiscount.Text = "50"
        ' The totals update as tests are added, before any save: 200 + 100 = 300, less 50 gives
        ' 250.
        Assert.Equal("300", form.TxtTotal.Text)
        Assert.Equal("250", form.TxtNetPayable.Text)
        form.Close()

        ' Receipt numbers count up from 1 within the current year.
        Assert.Equal({"Receipt No. 1 of " & Now.Year & " Saved Successfully !!"}, Register("Ram", "Dr A", Now, "50", "CBC", "SUGAR"))
        Assert.Equal({"Receipt No. 2 of " & Now.Year & " Saved Successfully !!"}, Register("Sita", "Dr A", Now, "", "SUGAR"))

        Dim counter As New FrmPathTestCount
        counter.Show()
        counter.CmbTest.Text = "CBC"
        counter.Button1.PerformClick()
        Assert.Equal(1, counter.DgVPathTest.Rows(0).Cells(2).Value)
        ' The counter values a CBC at its full rate of 200, even though this receipt carries a
        ' discount.
        Assert.Equal(200, counter.DgVPathTest.Rows(0).Cells(4).Value)
        Assert.Equal("200", counter.TextBox1.Text)
        counter.CmbTest.Text = "ESR"
        counter.Button1.PerformClick()
        ' A test name with no entries gives "0" in both boxes, unlike the "N/A" of the
        ' consolidated view.
        Assert.Equal({"0", "0"}, {counter.TextBox1.Text, counter.TextBox2.Text})
        counter.Close()

        Dim payment As New FrmMTVMotivatorPayment
        payment.Show()
        Assert.Contains("Dr A", payment.CmbRefferedBy.Items.Cast(Of Object).Select(Function(x) x.ToString))
        payment.CmbRefferedBy.SelectedItem = "Dr A"
        ' The receipt combo starts with a blank item and then lists Dr A's receipts.
        Assert.Equal({"", "1", "2"}, payment.CmbMrMotivation.Items.Cast(Of Object).Select(Function(x) x.ToString).ToArray())
        payment.CmbMrMotivation.SelectedItem = payment.CmbMrMotivation.Items(1)
        ' Picking receipt 1 shows its net payable, 300 − 50 = 250.
        Assert.Equal("250", payment.TxtAmount.Text)
        payment.Close()
    End Sub

    <Fact>
    Public Sub NoNameOrNoTestIsRefusedAndSavesNothing()
        TestDb.Reset()
        AddMasters()
        Assert.Equal({"Please Enter Patient Name !!"}, Register("", "Dr A", Now, "", "CBC"))
        Assert.Equal({"Please Add A Test !!"}, Register("Ram", "Dr A", Now, ""))
        ' Neither refused save may leave an entry behind.
        Assert.Equal(0, ClassCommon.return_dt("select * from TblPatientTestentry").Rows.Count)
    End Sub
End Class
