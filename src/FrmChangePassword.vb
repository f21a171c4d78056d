Public Class FrmChangePassword

    ''' <summary>
    ''' An admin (ADM 1) may change any user's password without the old one; any other user changes
    ''' only their own and must give the old password.
    ''' </summary>
    Private Sub BtnChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnChange.Click
        If TxtNewPassword.Text = "" Or TxtNewPassword.Text <> TxtRePassword.Text Then
            MsgBox("New Password and Re-Entered Password does not matches")
            TxtNewPassword.Focus()
        ElseIf ADM <> 1 And TxtUserId.Text <> UID Then
            MsgBox("You may change only your own password !!")
        ElseIf ClassCommon.execute_query("update TblUID set cPassword=@p0 where cID=@p1 and (@p2=1 or cPassword=@p3)", ClassCommon.MD5Encrypt(TxtNewPassword.Text), ClassCommon.MD5Encrypt(TxtUserId.Text), ADM, ClassCommon.MD5Encrypt(TxtOldPassword.Text)) > 0 Then
            MsgBox("Password Change Successfully")
            Me.Close()
        Else
            MsgBox("Wrong User ID Or Old Password !!")
        End If
    End Sub

    Private Sub TxtUserId_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtUserId.KeyDown, TxtOldPassword.KeyDown, TxtNewPassword.KeyDown, TxtRePassword.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If
    End Sub
End Class
