''' <summary>
''' Drives the pathology counter and super-user forms by their buttons against a freshly reset
''' database, using the masters and receipts from PatientRegistrationTests, then checks grids,
''' tables and the registry. The super-user steps run in order on one open form, because each button
''' acts on the data left by the step before.
''' </summary>
Public Class CounterAndSuperUserTests
    <Fact>
    Public Sub PathoCounterConsolidatedCountsEveryTest()
        TestDb.Reset()
        PatientRegistrationTests.AddMasters()
        PatientRegistrationTests.Register("Ram", "Dr A", Now, "", "CBC", "SUGAR")
        PatientRegistrationTests.Register("Sita", "Dr B", Now, "", "CBC")
        ' Gita's receipt is dated two days back, and the expected count of 2 for CBC shows it
        ' falls outside the counter's default range.
        PatientRegistrationTests.Register("Gita", "Dr B", Now.AddDays(-2), "", "CBC")
        Dim counter As New FrmPathTestCount
        counter.Show()
        counter.CbxConsolidated.Checked = True
        counter.Button1.PerformClick()
        ' Consolidated rows are serial, test, count and count times rate: CBC 2 × 200 = 400 and
        ' SUGAR 1 × 100 = 100, so TextBox1 totals 500.
        Assert.Equal({"1|CBC|2|400", "2|SUGAR|1|100"}, Grid(counter.DgvDateWise))
        Assert.Equal("500", counter.TextBox1.Text)
        Assert.Equal("N/A", counter.TextBox2.Text)
        counter.Close()
    End Sub

    <Fact>
    Public Sub SuperUserSetsLabadminPasswordCleansDataAndSetsDemoValues()
        TestDb.Reset()
        PatientRegistrationTests.AddMasters()
        PatientRegistrationTests.Register("Ram", "Dr A", Now, "", "CBC")
        ' A second user, stored with a plain id, lets the test show that cleaning leaves only
        ' labadmin.
        ClassCommon.execute_query("insert into TblUID(cID,cPassword,nADM) values('x','y',0)")
        UID = "weltara"
        Dim form As New FrmSuperUser
        form.Show()
        Using d As New Dialogs
            ' Saving before any new password is typed is refused with the mismatch message, and
            ' labadmin's stored hash must still be that of admin123.
            form.BtnSv.PerformClick()
            Assert.Equal({"New Password and Re-Entered Password does not matches"}, d.Texts)
        End Using
        Assert.Equal(ClassCommon.MD5Encrypt("admin123"), ClassCommon.return_dt("select cPassword from TblUID where cID=@p0", ClassCommon.MD5Encrypt("labadmin")).Rows(0)(0))
        Using d As New Dialogs
            form.txtNewPassword.Text = "fresh"
            form.txtRNewPassword.Text = "fresh"
            form.BtnSv.PerformClick()
            ' Button2 cleans the data and Button1 writes the registry values; the assertions below
            ' show patient entries and doctors emptied, every test master row set to rate 1 and
            ' cut 0, Name "Libra" and Bit 7 taken from Txtnouse.
            form.Button2.PerformClick()
            form.Txtnouse.Text = "7"
            form.Button1.PerformClick()
        End Using
        Dim users As DataTable = ClassCommon.return_dt("select cID,cPassword from TblUID")
        ' Both the id and the password are kept as MD5 hashes, so the one remaining row is
        ' compared hash to hash.
        Assert.Equal({ClassCommon.MD5Encrypt("labadmin") & "|" & ClassCommon.MD5Encrypt("fresh")}, users.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
        Assert.Equal(0, ClassCommon.return_dt("select * from TblPatientTestentry").Rows.Count)
        Assert.Equal(0, ClassCommon.return_dt("select * from TblDoc").Rows.Count)
        Assert.Equal({"1|0", "1|0"}, ClassCommon.return_dt("select nRate,nCut from TblTestMaster").Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
        Assert.Equal("Libra", Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\LANVIVIA", "Name", Nothing))
        Assert.Equal(7, Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\LANVIVIA", "Bit", Nothing))
    End Sub
End Class
