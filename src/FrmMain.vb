''' <summary>
''' Acts as the main window after login: it shows the logged-in user ID from the shared UID value,
''' runs a timer that keeps a date picker current and resets the shared acstq value during the first
''' hour of the day, and routes clicks to the program's other forms. Most features have several
''' entry points, a menu item plus labels and a button, joined to one handler through multi-event
''' Handles clauses, so each path opens the same form. Forms opened with ShowDialog block this
''' window until they close, while those opened with Show run alongside it. Closing this window also
''' closes the login form.
''' </summary>
Public Class FrmMain

    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the user "weltara" sees this menu item. Its click handler checks UID again, so
        ' making the item visible alone does not open FrmSuperUser.
        If UID = "weltara" Then
            WeltaraToolStripMenuItem.Visible = True
        Else
            WeltaraToolStripMenuItem.Visible = False
        End If
        ' The timer starts only here, so the date picker refresh and the acstq reset in
        ' Timer1_Tick begin once the form has loaded.
        Timer1.Start()
        ' Giving the menu strip focus lets keyboard navigation begin at the menu instead of at
        ' whichever control would get focus first.
        MenuStrip1.Focus()
        LblUID.Text = UID
        ' LblTime is set only once, at load; nothing in this class refreshes it, unlike
        ' DateTimePicker1, which every timer tick updates.
        LblTime.Text = Now.TimeOfDay.ToString
    End Sub

 
#Region "changepass"
    ''' <summary>
    ''' The menu item, both labels and the button share this handler, so every one of them opens the
    ''' same change-password dialog.
    ''' </summary>
    Private Sub FrmChangePassOpen(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangePasswordToolStripMenuItem.Click, LblChangepassword1.Click, BtnChangePassword.Click, LblChangePassword2.Click
        ' The user ID is written into the dialog's default instance before ShowDialog, so the
        ' dialog opens already holding the logged-in user.
        FrmChangePassword.TxtUserId.Text = UID
        FrmChangePassword.ShowDialog()


    End Sub
#End Region


    Private Sub TsmLabReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TsmLabReport.Click
        ' Show is modeless, so the report form runs beside this window; with a VB default
        ' instance, a repeated click reuses the form that is already open instead of creating a
        ' second one.
        FrmTestReport.Show()
    End Sub

#Region "createtest"
    Private Sub FrmCreateTestOpen(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateTestToolStripMenuItem.Click
        FrmTestName.ShowDialog()
    End Sub
#End Region

    Private Sub FrmCultureChemicalOpen(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FieldsToolStripMenuItem.Click
        FrmCultureChamical.ShowDialog()
    End Sub

    Private Sub FrmPathBillReportOpen(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FRmPathologyReportREcord.ShowDialog()
    End Sub

#Region "create user"
    Private Sub FrmCreateUserOpen(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateUserToolStripMenuItem.Click
        FrmCreateUser.ShowDialog()


    End Sub
#End Region

    Private Sub btn_calculator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("www.cybezo.com")
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        DateTimePicker1.Value = Now
        ' CInt rounds TotalHours to the nearest integer rather than truncating, and the next line
        ' corrects for this. At 10:45, TotalHours is 10.75 and CInt gives 11; minutes are 45,
        ' which is at least 30, so hr becomes 10. At 10:15, 10.25 rounds to 10 and no correction
        ' is made.
        Dim hr As Integer = CInt(Now.TimeOfDay.TotalHours)
        Dim mi As Integer = Now.TimeOfDay.Minutes
        If mi >= 30 Then hr = hr - 1
        ' Within the first hour after midnight, for example at 00:40, 0.67 rounds to 1 and the
        ' correction brings it back to 0, so acstq is set to 0 on every tick during that hour, not
        ' just once.
        If hr = 0 Then acstq = 0

    End Sub


    Private Sub WeltaraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeltaraToolStripMenuItem.Click
        ' The check is repeated here so FrmSuperUser opens only for that user ID, even if the menu
        ' item becomes visible some other way.
        If UID = "weltara" Then
            FrmSuperUser.ShowDialog()
        End If
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        FRmPathologyReportREcord.ShowDialog()
    End Sub

    Private Sub PathoCounterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        FrmPathTestCount.ShowDialog()
    End Sub

    Private Sub FrmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The login form is closed together with the main window, so it does not stay open behind
        ' the main form after the main form goes away.
        FrmLogin.Close()
    End Sub

    Private Sub TsmPatientTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TsmPatientTest.Click
        ' FrmPatientTest can be reached from this menu item, from two labels and from a button;
        ' all of them open it modelessly.
        FrmPatientTest.Show()
    End Sub

    Private Sub LblLabEntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblLabEntry.Click, LblLabentry2.Click
        FrmPatientTest.Show()
    End Sub

    Private Sub BtnLabEntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLabEntry.Click
        FrmPatientTest.Show()
    End Sub

    Private Sub LblPathocounter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblPathocounter1.Click, LblPathocounter2.Click
        FrmPathTestCount.ShowDialog()
    End Sub

    Private Sub BtnPathoCounter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPathoCounter.Click
        FrmPathTestCount.ShowDialog()
    End Sub

    Private Sub LblList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbllist2.Click, LblList1.Click
        FRmPathologyReportREcord.ShowDialog()
    End Sub

    Private Sub BtnListofReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnListofReport.Click
        FRmPathologyReportREcord.ShowDialog()
    End Sub

    Private Sub LblLabReports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblLabReports.Click, LblLabReport2.Click
        FrmTestReport.Show()
    End Sub

    Private Sub BtnLabReports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLabReports.Click
        FrmTestReport.Show()
    End Sub

    Private Sub LblChemical_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lblchemical1.Click, LblChemical2.Click, BtnChemical.Click
        FrmCultureChamical.ShowDialog()
    End Sub

    Private Sub BtnNewTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNewTest.Click, LblNewTest2.Click, LblNewTest1.Click
        FrmTestName.ShowDialog()
    End Sub

    Private Sub TsmThisForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TsmThisForm.Click
        FRMHELP.Show()
    End Sub

    Private Sub TsmCybezo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TsmCybezo.Click
        frmmridaz.ShowDialog()
    End Sub

    Private Sub NewCultureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewCultureToolStripMenuItem.Click
        FrmCreateCulture.ShowDialog()


    End Sub

    Private Sub PrinterSettingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrinterSettingToolStripMenuItem.Click
        FrmSettingsPrinter.ShowDialog()
    End Sub

    Private Sub CreateMotivatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateMotivatorToolStripMenuItem.Click, LblCreateMotivator1.Click, LblCreateMotivator2.Click, BtnCreateMotivator.Click
        ' Each motivator handler below covers one menu item, two labels and one button, and all
        ' four controls open the same modal form.
        FrmMTVCreateRefferalDoc.ShowDialog()

    End Sub

    Private Sub MotivatorPaymentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotivatorPaymentToolStripMenuItem.Click, LblMotivatorPayment1.Click, LblMotivatorPayment2.Click, BtnMotivatorPayment.Click
        FrmMTVMotivatorPayment.ShowDialog()

    End Sub

    Private Sub MotivatorMatrixToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotivatorMatrixToolStripMenuItem.Click, LblMatrix1.Click, LblMatrix2.Click, BtnMatrix.Click
        FrmMTVMatrixReport.ShowDialog()

    End Sub

    Private Sub ReportToDoctorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportToDoctorToolStripMenuItem.Click, LblDocReport1.Click, LblDocReport2.Click, BtnDocReport.Click
        FrmMTVReporttoRefferal.ShowDialog()

    End Sub

    Private Sub PaymentReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaymentReportToolStripMenuItem.Click, LblPaymentReport1.Click, LblPaymentReport2.Click, BtnPaymentReport.Click
        FrmMtvVoucherReport.ShowDialog()

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click, Label4.Click, Button1.Click
        ' Label5, Label4 and Button1 open the same culture form as NewCultureToolStripMenuItem,
        ' but through a separate handler.
        FrmCreateCulture.ShowDialog()
    End Sub

   
End Class
