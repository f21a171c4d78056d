''' <summary>
''' Checks a user ID and password against TblUID by comparing MD5Encrypt of both. On a match it sets
''' the shared UID, ADM and uids, shows FrmMain and hides itself. ADM holds nADM, and
''' FrmChangePassword reads it to decide whether the old password is needed.
''' </summary>
Public Class FrmLogin

    Private Sub BtnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLogin.Click
        If TxtUserId.Text = "" Or TxtPassword.Text = "" Then
            MsgBox("Please Enter Login ID And Password !!")
            TxtUserId.Focus()
            Exit Sub
        End If
        Dim dt As DataTable = ClassCommon.return_dt("select nADM from TblUID where cID=@p0 and cPassword=@p1", ClassCommon.MD5Encrypt(TxtUserId.Text), ClassCommon.MD5Encrypt(TxtPassword.Text))
        If dt.Rows.Count > 0 Then
            UID = TxtUserId.Text
            ADM = dt.Rows(0)(0)
            uids = UID
            ' Clearing the password means it is empty if this form is shown again.
            TxtPassword.Text = ""
            FrmMain.Show()
            Me.Hide()
        Else
            MsgBox("Wrong Login ID Or Password !!")
            TxtPassword.Focus()
        End If
    End Sub

    Private Sub TxtUserId_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtUserId.KeyDown, TxtPassword.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If
    End Sub
End Class
