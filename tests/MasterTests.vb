''' <summary>
''' Drives the master-data forms for users, tests, cultures, culture chemicals and referral doctors
''' by their buttons and raised grid and key events, then checks the rows left in TblUID,
''' TblTestMaster, TblChemical and TblDoc. Each test resets the database and keeps one form open,
''' because later steps act on whatever the form's fields and grids still hold. The order inside
''' each test matters: updates need an existing row, and deletes use the name or id currently in the
''' fields.
''' </summary>
Public Class MasterTests
    <Fact>
    Public Sub CreateUserRefusesAUsedIdAndDeletes()
        TestDb.Reset()
        Dim form As New FrmCreateUser
        form.Show()
        Using d As New Dialogs
            form.TxtEmpID.Text = "tech"
            form.TxtName.Text = "Tech One"
            form.TxtPassword.Text = "pw"
            form.TxtRePassword.Text = "pw"
            ' With CheckBox1 ticked the user is stored with nADM 1, as the check on dt below
            ' shows.
            form.CheckBox1.Checked = True
            form.BtnSubmit.PerformClick()
            ' The same id submitted again is refused, so a user id can exist only once.
            form.BtnSubmit.PerformClick()
            Assert.Equal({"User Created Successfully !!", "User Id Already used please try another user id  !!!"}, d.Texts)
        End Using
        ' cID is stored hashed, so the lookup hashes "tech" too.
        Dim dt As DataTable = ClassCommon.return_dt("select nADM,cPassword from TblUID where cID=@p0", ClassCommon.MD5Encrypt("tech"))
        Assert.Equal(1, dt.Rows(0)(0))
        Assert.Equal(ClassCommon.MD5Encrypt("pw"), dt.Rows(0)(1))
        Using d As New Dialogs
            ' Delete uses the id still in TxtEmpID and must remove that user's row.
            form.TlsDelete.PerformClick()
        End Using
        Assert.Equal(0, ClassCommon.return_dt("select * from TblUID where cID=@p0", ClassCommon.MD5Encrypt("tech")).Rows.Count)
        form.Close()
    End Sub

    <Fact>
    Public Sub CreateTestInsertsUpdatesSharedRowsAndDeletes()
        TestDb.Reset()
        Dim form As New FrmTestName
        form.Show()
        Using d As New Dialogs
            form.CmbTestName.Text = "LFT"
            form.TxtNormal.Text = "see report"
            form.TxtCost.Text = "300"
            form.TxtCut.Text = "60"
            form.CbxSinglepage.Checked = True
            form.BtnSubmit.PerformClick()
            ' A second LFT row of nType 3 is inserted behind the form, so the next submit of the
            ' same name is an update that touches two rows.
            ClassCommon.execute_query("insert into TblTestMaster(cTest,cRange,nRate,cUnit,nType,nCut,nReport,cSpecimen) values('LFT','5-40',300,'U/L',3,60,1,'Blood')")
            form.CmbTestName.Text = "LFT"
            form.TxtNormal.Text = "new range"
            form.TxtCost.Text = "350"
            form.CbxSinglepage.Checked = False
            form.BtnSubmit.PerformClick()
            ' The second submit shows the update question instead of a success message.
            Assert.Equal({"Data Submited Successfull !!", "Do You Want To Update It ?"}, d.Texts)
        End Using
        Dim dt As DataTable = ClassCommon.return_dt("select nType,cRange,nRate,nCut,nReport from TblTestMaster order by nType")
        ' The update writes rate, cut and nReport to both LFT rows (nReport goes to 0 with the box
        ' cleared), but the range only to the nType 1 row the form edits, so the nType 3 row keeps
        ' 5-40.
        Assert.Equal({"1|new range|350|60|0", "3|5-40|350|60|0"}, dt.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
        ' Clicking grid row 1 loads the nType 3 row, shown by its 5-40 range and the shared rate
        ' of 350.
        Raise(form.DgvTestReport, "OnCellContentClick", New DataGridViewCellEventArgs(0, 1))
        Assert.Equal({"LFT", "5-40", "350"}, {form.CmbTestName.Text, form.TxtNormal.Text, form.TxtCost.Text})
        Using d As New Dialogs
            form.CmbTestName.Text = "LFT"
            form.TlsDelete.PerformClick()
        End Using
        ' Deleting by name removes only the nType 1 row; the nType 3 LFT row remains.
        Assert.Equal({3}, ClassCommon.return_dt("select nType from TblTestMaster").Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))))
        form.Close()
    End Sub

    <Fact>
    Public Sub CreateCultureInsertsUpdatesAndDeletes()
        TestDb.Reset()
        Dim form As New FrmCreateCulture
        form.Show()
        Using d As New Dialogs
            form.CmbTestName.Text = "URINE CULTURE"
            form.TxtCost.Text = "400"
            form.TxtCut.Text = "80"
            form.CmbSpecimen.Text = "Urine"
            ' Cultures are stored as nType 2; submitting the same name a second time updates the
            ' rate to 450 and keeps a single row with cut 80 and specimen Urine.
            form.BtnSubmit.PerformClick()
            form.CmbTestName.Text = "URINE CULTURE"
            form.TxtCost.Text = "450"
            form.BtnSubmit.PerformClick()
        End Using
        Dim dt As DataTable = ClassCommon.return_dt("select nType,nRate,nCut,cSpecimen from TblTestMaster")
        Assert.Equal({"2|450|80|Urine"}, dt.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
        Raise(form.DgvTestReport, "OnCellContentClick", New DataGridViewCellEventArgs(0, 0))
        Assert.Equal({"URINE CULTURE", "Urine", "450"}, {form.CmbTestName.Text, form.CmbSpecimen.Text, form.TxtCost.Text})
        Using d As New Dialogs
            form.CmbTestName.Text = "URINE CULTURE"
            form.TlsDelete.PerformClick()
        End Using
        ' Deleting by name leaves the table empty, since the culture was its only row.
        Assert.Equal(0, ClassCommon.return_dt("select * from TblTestMaster").Rows.Count)
        form.Close()
    End Sub

    <Fact>
    Public Sub CultureChemicalsSaveInGridOrderWithFunctionKeyDefaults()
        TestDb.Reset()
        Dim form As New FrmCultureChamical
        form.Show()
        ' Rows go in with empty first and third cells; on save nsl is numbered from 1 in grid
        ' order.
        form.DgvChem.Rows.Add("", "Amikacin", "")
        form.DgvChem.Rows.Add("", "Ceftriaxone", "")
        Raise(form.DgvChem, "OnCellClick", New DataGridViewCellEventArgs(2, 0))
        ' The handler is called with header row index -1 and must pass without throwing.
        Raise(form, "DgvChem_CellContentClick", New DataGridViewCellEventArgs(2, -1))
        ' F1 on the selected result cell fills it with R and F6 fills it with IMS, as the saved
        ' rows below show.
        Raise(form.DgvChem, "OnKeyDown", New KeyEventArgs(Keys.F1))
        Raise(form.DgvChem, "OnCellClick", New DataGridViewCellEventArgs(2, 1))
        Raise(form.DgvChem, "OnKeyDown", New KeyEventArgs(Keys.F6))
        Using d As New Dialogs
            form.Button1.PerformClick()
        End Using
        Dim dt As DataTable = ClassCommon.return_dt("select nsl,cChemical,cNormal from TblChemical order by nsl")
        Assert.Equal({"1|Amikacin|R", "2|Ceftriaxone|IMS"}, dt.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
        ' A 60-character result is too long to store, so the save throws before showing any
        ' message.
        form.DgvChem.Rows(1).Cells(2).Value = New String("S"c, 60)
        Using d As New Dialogs
            Assert.ThrowsAny(Of Exception)(Sub() form.Button1.PerformClick())
            Assert.Empty(d.Texts)
        End Using
        dt = ClassCommon.return_dt("select nsl,cChemical,cNormal from TblChemical order by nsl")
        ' After the failed save the table still holds the two rows of the last good save.
        Assert.Equal({"1|Amikacin|R", "2|Ceftriaxone|IMS"}, dt.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
        form.Close()
    End Sub

    <Fact>
    Public Sub CreateMotivatorAddsWithNextIdRefusesTwiceFindsAndDeletes()
        TestDb.Reset()
        Dim form As New FrmMTVCreateRefferalDoc
        form.Show()
        Using d As New Dialogs
            form.CmbName.Text = "Dr A"
            form.TxtFrom.Text = "Town"
            ' The first doctor gets id 1 and the next new name gets id 2; the same name with a new
            ' TxtFrom updates instead of adding.
            form.BtnAdUpdt.PerformClick()
            form.CmbName.Text = "Dr B"
            form.BtnAdUpdt.PerformClick()
            form.TxtFrom.Text = "City"
            form.BtnAdUpdt.PerformClick()
            Assert.Equal({"Inserted Successfully", "Inserted Successfully", "Updated Successfully"}, d.Texts)
        End Using
        Assert.Equal({"1|Dr A|Town", "2|Dr B|City"}, Grid(form.DgvDoc))
        Assert.Equal("2", form.TxtId.Text)
        ' Typing an id fills the name, and typing a name fills the id.
        form.TxtId.Text = "1"
        Assert.Equal("Dr A", form.CmbName.Text)
        form.CmbName.Text = "Dr B"
        Assert.Equal("2", form.TxtId.Text)
        Using d As New Dialogs
            form.TlsDelete.PerformClick()
            ' A second delete of id 2 finds no doctor, and the grid reloads with Dr A alone.
            form.TlsDelete.PerformClick()
            Assert.Equal({"Deleted Successfully !", "No Doctor With This ID !"}, d.Texts)
        End Using
        Assert.Equal({"Dr A"}, ClassCommon.return_dt("select cDocName from TblDoc").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
        Assert.Equal({"1|Dr A|Town"}, Grid(form.DgvDoc))
        form.Close()
    End Sub
End Class
