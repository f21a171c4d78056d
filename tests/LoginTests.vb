''' <summary>
''' Drives the login, password-change and super-user forms by their buttons and checks the UID, ADM
''' and uids globals they set, the messages shown and the stored hashes. Each test first resets the
''' database, which leaves labadmin with the password admin123, and sets UID itself, because the
''' forms read it.
''' </summary>
Public Class LoginTests
    <Fact>
    Public Sub GoodLoginOpensTheMainWindowWithTheUser()
        TestDb.Reset()
        ' Clearing the globals first means the asserts below can only pass if the login itself set
        ' them.
        UID = "" : ADM = 0
        Dim login As New FrmLogin
        login.Show()
        login.TxtUserId.Text = "labadmin"
        login.TxtPassword.Text = "admin123"
        login.BtnLogin.PerformClick()
        Assert.Equal("labadmin", UID)
        Assert.Equal(1, ADM)
        Assert.Equal("labadmin", uids)
        ' A good login shows the default FrmMain instance with the user's id in LblUID and hides
        ' the login form, without closing it.
        Assert.True(Global.PrineLia.My.MyProject.Forms.FrmMain.Visible)
        Assert.Equal("labadmin", Global.PrineLia.My.MyProject.Forms.FrmMain.LblUID.Text)
        Assert.False(login.Visible)
        Global.PrineLia.My.MyProject.Forms.FrmMain.Close()
    End Sub

    <Fact>
    Public Sub WrongPasswordOrEmptyBoxIsRefused()
        TestDb.Reset()
        UID = ""
        Dim login As New FrmLogin
        login.Show()
        Using d As New Dialogs
            login.TxtUserId.Text = "labadmin"
            login.TxtPassword.Text = "wrong"
            login.BtnLogin.PerformClick()
            login.TxtPassword.Text = ""
            ' The wrong password and the empty box get different messages, in this order, and UID
            ' stays empty after both.
            login.BtnLogin.PerformClick()
            Assert.Equal({"Wrong Login ID Or Password !!", "Please Enter Login ID And Password !!"}, d.Texts)
        End Using
        Assert.Equal("", UID)
        Assert.True(login.Visible)
        login.Close()
    End Sub

    <Fact>
    Public Sub NonAdminChangesOwnPasswordOnlyWithTheOldOne()
        TestDb.Reset()
        ' The id and the password are both stored as MD5 hashes, with nADM 0 for a non-admin.
        ClassCommon.execute_query("insert into TblUID(cID,cPassword,nADM) values(@p0,@p1,0)", ClassCommon.MD5Encrypt("tech"), ClassCommon.MD5Encrypt("old"))
        UID = "tech" : ADM = 0
        Dim form As New FrmChangePassword
        form.Show()
        Using d As New Dialogs
            form.TxtUserId.Text = "labadmin"
            form.TxtNewPassword.Text = "new1"
            form.TxtRePassword.Text = "new1"
            ' No old password is typed yet, so the first refusal comes from the id not matching
            ' UID for a non-admin.
            form.BtnChange.PerformClick()
            form.TxtUserId.Text = "tech"
            form.TxtOldPassword.Text = "wrong"
            form.BtnChange.PerformClick()
            form.TxtOldPassword.Text = "old"
            form.BtnChange.PerformClick()
            Assert.Equal({"You may change only your own password !!", "Wrong User ID Or Old Password !!", "Password Change Successfully"}, d.Texts)
        End Using
        ' Exactly one row must carry tech's id hash together with the hash of the new password.
        Assert.Equal(1, ClassCommon.return_dt("select * from TblUID where cID=@p0 and cPassword=@p1", ClassCommon.MD5Encrypt("tech"), ClassCommon.MD5Encrypt("new1")).Rows.Count)
    End Sub

    <Fact>
    Public Sub SuperUserFormStaysOpenForWeltara()
        TestDb.Reset()
        ' With UID set to weltara, the form must still be visible once Show returns.
        UID = "weltara"
        Dim form As New FrmSuperUser
        form.Show()
        Assert.True(form.Visible)
        form.Close()
    End Sub
End Class
