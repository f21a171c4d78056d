''' <summary>
''' Lets an administrator add or remove login records in the TblUID table. Each text box's
''' TextChanged handler keeps an encoded copy of its text, made by ClassCommon.MD5Encrypt, in a form
''' field. submitdata and deldata build their SQL from those cached fields rather than reading the
''' boxes again. Submit, reset and delete are each wired to a button, a toolbar item and a menu
''' item, and all of them call the same three methods. The form closes itself on load unless the
''' shared ADM value is 1.
''' </summary>
Public Class FrmCreateUser
    ''' <summary>
    ''' The fields come in pairs, each holding a box's raw text and its encoded form (uuser/iuser,
    ''' upsw/ipsw, deg/degr, iuid/userid). Only the encoded halves are written into queries.
    ''' </summary>
    Dim uuser As String
    Dim userid As String
    Dim upsw As String
    Dim iuid As String
    Dim iuser As String
    Dim ipsw As String
    Dim deg As String
    Dim degr As String

    Private Sub FrmCreateUser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If ADM = 1 Then
            If TxtEmpID.Text = "demo_user" Then TxtEmpID.Text = ""
        Else
            Me.Close()
        End If
    End Sub


    Private Sub TxtEmpID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtEmpID.TextChanged
        Dim dtcheckok As DataTable
        Dim chkstr As String
        ' When the box holds exactly this text it is cleared. Setting Text here raises this same
        ' handler again, this time with the cleared text.
        If TxtEmpID.Text = "demo_user" Then TxtEmpID.Text = ""
        iuid = TxtEmpID.Text
        ' userid is re-encoded on every change to the ID box, so submit and delete work with the
        ' ID as it was last typed.
        userid = ClassCommon.MD5Encrypt(iuid)
        chkstr = "select * from TblUID where cID ='" + userid + "'"
        dtcheckok = ClassCommon.return_dt(chkstr)
        If dtcheckok.Rows.Count > 0 Then
        End If
    End Sub


    Private Sub BtnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSubmit.Click
        submitdata()
    End Sub
    Public Sub submitdata()
        Dim dtcheckok As DataTable
        Dim chkstr As String
        ' The duplicate-ID lookup runs before any field validation. An ID already in the table is
        ' reported even when the password boxes are still empty.
        chkstr = "select * from TblUID where cID ='" + userid + "'"
        dtcheckok = ClassCommon.return_dt(chkstr)
        If dtcheckok.Rows.Count > 0 Then
            MsgBox("User Id Already used please try another user id  !!!")
            TxtEmpID.Focus()
        Else
            Dim ADQ As Integer = 0
            Dim iquery As String

            ' The checkbox fills the nADM column: checked stores 1 and unchecked stores 0.
            If CheckBox1.Checked = True Then
                ADQ = 1
            Else
                ADQ = 0
            End If

            If TxtEmpID.Text = "" Then
                MsgBox("Please Select An Employee First !!")
                TxtEmpID.Focus()
            ElseIf TxtPassword.Text = "" Or TxtRePassword.Text = "" Then
                MsgBox("Please Care Fully Enter the Passwords !!")
                TxtPassword.Focus()
            ElseIf TxtPassword.Text = TxtRePassword.Text Then
                ' Only the encoded password from TxtPassword is stored. The re-entry box is
                ' compared as raw text and never encoded. Name and designation are written in
                ' their encoded forms.
                iquery = "insert into tblUID (cID,cPassword,nADM,cname,cdesignation) values ('" & userid & "','" & ipsw & "','" & ADQ & "','" & iuser & "','" & degr & "')"
                ClassCommon.execute_query(iquery)
                MsgBox("User Created Successfully !!")
                BtnReset.Focus()
            Else
                MsgBox("Password And Re-Entered Password Are Not Matching. Please Re-Enter Properly !!")
                TxtRePassword.Focus()
            End If
        End If
    End Sub


    Private Sub BtnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReset.Click
        resetform()
    End Sub
    ''' <summary>
    ''' TxtEmpID is left as it is, so userid still refers to the last ID entered. Clearing a box
    ''' that held text raises its TextChanged handler, which refreshes iuser, ipsw or degr from the
    ''' new contents.
    ''' </summary>
    Public Sub resetform()
        TxtName.Text = ""
        TxtPassword.Text = ""
        TxtRePassword.Text = ""
        TxtDesignaton.Text = ""
    End Sub
    Public Sub deldata()
        Dim delquery As String
        If TxtEmpID.Text = "" Then
            MsgBox("Please Insert Id !!")
            TxtEmpID.Focus()
        Else
            Dim dtcheckdel As DataTable
            Dim delstr As String
            ' The row must exist before the confirmation prompt appears. An unknown ID goes
            ' straight to resetform without any message.
            delstr = "select * from TblUID where cID='" + userid + "'"
            dtcheckdel = ClassCommon.return_dt(delstr)

            If dtcheckdel.Rows.Count > 0 Then
                Dim YesNo As DialogResult
                YesNo = MessageBox.Show("Do You Want To Delete This User !!", "CONFIRMATION", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
                ' Only OK deletes the row. Cancel leaves it in place and still falls through to
                ' resetform.
                If YesNo = Windows.Forms.DialogResult.OK Then
                    delquery = "delete from TblUID where cID='" + userid + "'"
                    ClassCommon.execute_query(delquery)
                    BtnReset.Focus()
                End If
            End If
            resetform()
        End If
    End Sub

    Private Sub Tls_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        deldata()
        resetform()
    End Sub
    Private Sub Tsm_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        deldata()
        resetform()
    End Sub
    Private Sub TxtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtName.TextChanged
        uuser = TxtName.Text
        iuser = ClassCommon.MD5Encrypt(uuser)
    End Sub

    Private Sub TlsDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TlsDelete.Click
        deldata()
    End Sub

    Private Sub TlsReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TlsReset.Click
        resetform()
    End Sub
    Private Sub TsmSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TsmSubmit.Click
        submitdata()
    End Sub
    Private Sub TsmReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TsmReset.Click
        resetform()
    End Sub
    Private Sub TsmDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TsmDelete.Click
        deldata()
    End Sub
    Private Sub TlsSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TlsSubmit.Click
        submitdata()
    End Sub

    Private Sub TxtDesignaton_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDesignaton.TextChanged

        deg = TxtDesignaton.Text
        degr = ClassCommon.MD5Encrypt(deg)
    End Sub

    Private Sub TxtPassword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtPassword.TextChanged

        upsw = TxtPassword.Text
        ipsw = ClassCommon.MD5Encrypt(upsw)
    End Sub
    ''' <summary>
    ''' All five entry boxes share this handler. Enter moves focus to the next tab stop and wraps
    ''' from the last one back to the first.
    ''' </summary>
    Private Sub TxtEmpID_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtEmpID.KeyDown, TxtName.KeyDown, TxtDesignaton.KeyDown, TxtPassword.KeyDown, TxtRePassword.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If
    End Sub

    Private Sub TsmExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TsmExit.Click
        Me.Close()
    End Sub

    Private Sub TsmThisForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TsmThisForm.Click
        FRMHELP.Show()
    End Sub

    Private Sub ContactCybezoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactCybezoToolStripMenuItem.Click
        frmmridaz.ShowDialog()
    End Sub
End Class
