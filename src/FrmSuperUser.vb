''' <summary>
''' Gives one fixed operator an admin screen that resets the lab database, changes a fixed account's
''' password and writes setup values to the registry. On load, any other UID closes the form;
''' otherwise the fixed account id is hashed with MD5Encrypt into iuid, the key for both the
''' password update and the user purge. The new-password box re-hashes its text into ipsw on every
''' change, so saving sends the stored hash. The number box parses into permit, which the registry
''' button stores.
''' </summary>
Public Class FrmSuperUser
    Dim ipermit As Integer
    Dim permit As Integer
    Dim uuser, userid, upsw As String
    Dim iuid, iuser, ipsw As String

    Private Sub FrmSuperUser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If ModuleGlobalVariable.UID = "weltara" Then
            userid = "labadmin"
            iuid = ClassCommon.MD5Encrypt(userid)
        Else
            Me.Close()
        End If
    End Sub


    Private Sub BtnSv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSv.Click
        Dim sql As String
        ' Saving needs a non-empty new password that equals the confirmation, e.g. "abc"/"abc"
        ' saves while "abc"/"" shows the mismatch message.
        If txtNewPassword.Text <> "" And txtNewPassword.Text = txtRNewPassword.Text Then
            sql = "Update tblUID set cPassword='" & ipsw & "' where cID='" & iuid & "'"
            ClassCommon.execute_query(sql)
            MsgBox("Password Change Successfully")
        Else
            MessageBox.Show("New Password and Re-Entered Password does not matches")
            txtNewPassword.Focus()
        End If


    End Sub

    ''' <summary>
    ''' Empties the transaction tables, resets every test's rate to 1 and cut to 0, then deletes
    ''' every login except the hashed fixed account, so that account survives.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim sql As String = ""
        sql = "truncate table TblAcMotivationVoucherDetails"
        ClassCommon.execute_query(sql)
        sql = "truncate table TblCltrReport"
        ClassCommon.execute_query(sql)
        sql = "truncate table TblDoc"
        ClassCommon.execute_query(sql)
        sql = "truncate table TblMotivatorVoucher"
        ClassCommon.execute_query(sql)
        sql = "truncate table TblPathreport"
        ClassCommon.execute_query(sql)
        sql = "truncate table TblPatientTestentry"
        ClassCommon.execute_query(sql)

        sql = "update TblTestMaster set nRate='1', ncut='0'"
        ClassCommon.execute_query(sql)

        sql = "delete from TblUID where cid !='" & iuid & "'"
        ClassCommon.execute_query(sql)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The per-user key is created before values are written under it; Bit gets permit.
        My.Computer.Registry.CurrentUser.CreateSubKey("LANVIVIA")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\LANVIVIA", "Name", "Libra")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\LANVIVIA", "Version", "5.0")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\LANVIVIA", "Bit", permit)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\LANVIVIA", "Bit1", "1")
        MsgBox("Your Software Is Installed And Ready To Use !! Thankyou For Using MLab")
        Me.Close()

    End Sub

    Private Sub txtuserid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtuserid.TextChanged

    End Sub

    Private Sub txtNewPassword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNewPassword.TextChanged
        upsw = txtNewPassword.Text
        ipsw = ClassCommon.MD5Encrypt(upsw)

    End Sub

    Private Sub Txtnouse_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txtnouse.TextChanged
        ' On failure TryParse sets permit to 0, so "12a" stores 0.
        Integer.TryParse(Txtnouse.Text, permit)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

    End Sub
End Class
