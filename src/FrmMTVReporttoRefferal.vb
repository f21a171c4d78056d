''' <summary>
''' Lists valid patient test receipts between two dates, with the motivation paid against each one,
''' optionally narrowed to one doctor and to receipts with nMot zero or nonzero. Save picks a
''' variant from the radio buttons. Each variant clears the grid and calls fillreport with an extra
''' SQL condition. fillreport fills the grid and totals net payable into TxtTotal, and Button1
''' exports the grid to Excel.
''' </summary>
Public Class FrmMTVReporttoRefferal

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' If no radio button is checked, nothing runs and the grid keeps its old rows.
        If RdbUnpaid.Checked = True Then
            unpaidreport()
        ElseIf RdbPaid.Checked = True Then
            paidreport()
        ElseIf RdbAll.Checked = True Then
            allreports()
        End If
    End Sub
    Sub allreports()
        DgvRefferalReport3.Rows.Clear()
        ' An empty combo text means no doctor condition; otherwise the condition compares
        ' cRefferedBy with @p2, the combo text.
        If CmbMitivate.Text = "" Then
            AllServicereport()
        Else
            Alldocandservicereport()
        End If
    End Sub
    Sub UnpaidServicereport()
        fillreport(" and nMot=0")
    End Sub
    Sub unpaidDocRepot()
    End Sub
    Sub unpaiddocandservicereport()
        fillreport(" and nMot=0 and cRefferedBy=@p2")
    End Sub
    Sub AllServicereport()
        fillreport("")
    End Sub
    Sub AllDocRepot()
    End Sub
    Sub Alldocandservicereport()
        fillreport(" and cRefferedBy=@p2")
    End Sub
    Sub unpaidreport()
        DgvRefferalReport3.Rows.Clear()
        If CmbMitivate.Text = "" Then

            UnpaidServicereport()
        Else
            unpaiddocandservicereport()

        End If
    End Sub
    Sub PaidServicereport()
        fillreport(" and nMot<>0")
    End Sub
    Sub PaidDocRepot()
    End Sub
    Sub Paiddocandservicereport()
        fillreport(" and nMot<>0 and cRefferedBy=@p2")
    End Sub
    ''' <summary>
    ''' One row per receipt of valid entries between the two dates, with the motivation paid against
    ''' it; filter narrows the receipts, @p2 being the motivator chosen in CmbMitivate.
    ''' </summary>
    Sub fillreport(ByVal filter As String)
        ' Both dates go through CalDate and are compared inclusively with intj. @p2 is passed even
        ' when the filter does not use it. Column 6 sums nMotivation for the receipt and gives 0
        ' when no voucher rows exist.
        Dim dt As DataTable = ClassCommon.return_dt("select distinct nTestId,nfiyear,cTestDate,cPatientName,nDiscount,nNetPayable,(select isnull(sum(nMotivation),0) from TblAcMotivationVoucherDetails where cMRno=nTestId and nMRYear=nfiyear) from TblPatientTestentry where nok=1 and intj>=@p0 and intj<=@p1" & filter & " order by nfiyear,nTestId", ClassCommon.CalDate(DtDtae.Value.Date), ClassCommon.CalDate(DtTo.Value.Date), CmbMitivate.Text)
        Dim total As Double = 0
        For i As Integer = 0 To dt.Rows.Count - 1
            ' Grid columns are serial, date, patient, discount, net payable, motivation, test id
            ' and year.
            DgvRefferalReport3.Rows.Add(i + 1, Format(dt.Rows(i)(2), "dd/MMM/yyyy"), dt.Rows(i)(3), dt.Rows(i)(4), dt.Rows(i)(5), dt.Rows(i)(6), dt.Rows(i)(0), dt.Rows(i)(1))
            ' The total adds net payable, not motivation, so receipts of 500 and 300 show 800.
            total = total + dt.Rows(i)(5)
        Next
        TxtTotal.Text = total
    End Sub
    Sub paidreport()
        DgvRefferalReport3.Rows.Clear()
        If CmbMitivate.Text = "" Then

            PaidServicereport()
        Else
            Paiddocandservicereport()

        End If
    End Sub

    Private Sub FrmMTVReporttoRefferal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The form closes at once unless ADM equals 1.
        If ADM = 1 Then

            resetdata()
        Else
            Me.Close()
        End If
    End Sub

    Sub resetdata()
        DgvRefferalReport3.Rows.Clear()
        CmbMitivate.Items.Clear()


        Dim sselcet As String = "select distinct cDocName from TblDoc"
        Dim dtpat As DataTable = ClassCommon.return_dt(sselcet)
        If dtpat.Rows.Count > 0 Then
            For i As Integer = 0 To dtpat.Rows.Count - 1 Step 1
                CmbMitivate.Items.Add(dtpat.Rows(i)(0))
            Next
        End If


        Me.TxtTotal.Text = ""
        ' Both pickers start at today, so the default range covers today's receipts only.
        Me.DtDtae.Value = Now
        Me.DtTo.Value = Now
        Me.RdbAll.Checked = True
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        resetdata()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The sheet title takes the combo text as the doctor name, so it is blank when no doctor
        ' is chosen.
        ClassCommon.ExpToExcel(Me.DgvRefferalReport3, "RBM", "Report to Dr. " & Me.CmbMitivate.Text & " for date " & Me.DtDtae.Text & " to " & Me.DtTo.Text)

    End Sub
End Class
