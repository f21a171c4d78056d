''' <summary>
''' Receipts (bills) of valid entries between two dates, one row each, with "Done" where results are
''' saved for it in TblPathReport.
''' </summary>
Public Class FRmPathologyReportREcord

    ''' <summary>
    ''' Load and BtnReset both go through resetdata, so the form opens with today's dates and an
    ''' empty list.
    ''' </summary>
    Private Sub FRmPathologyReportREcord_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        resetdata()
    End Sub

    Sub resetdata()
        DtpFrom.Value = Now
        DtpTo.Value = Now
        DgvReport.Rows.Clear()
        TxtTotal.Text = ""
    End Sub

    Private Sub BtnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnShow.Click
        showreport()
    End Sub

    Sub showreport()
        DgvReport.Rows.Clear()
        ' Each test of a receipt is its own TblPatientTestentry row carrying the same date, name,
        ' doctor and net payable, so distinct gives one row per receipt. Column 6 counts the
        ' results saved for that receipt and year. intj holds CalDate of the receipt date, so the
        ' range is compared on CalDate of both picker dates.
        Dim dt As DataTable = ClassCommon.return_dt("select distinct nTestId,nfiyear,cTestDate,cPatientName,cRefferedBy,nNetPayable,(select count(*) from TblPathReport where nRepId=nTestId and nYear=nfiyear) from TblPatientTestentry where intj>=@p0 and intj<=@p1 and nok=1 order by nfiyear,nTestId", ClassCommon.CalDate(DtpFrom.Value.Date), ClassCommon.CalDate(DtpTo.Value.Date))
        Dim total As Double = 0
        For i As Integer = 0 To dt.Rows.Count - 1
            Dim rpt As String = ""
            If dt.Rows(i)(6) > 0 Then rpt = "Done"
            DgvReport.Rows.Add(i + 1, Format(dt.Rows(i)(2), "dd/MMM/yyyy"), dt.Rows(i)(0), dt.Rows(i)(1), dt.Rows(i)(3), dt.Rows(i)(4), dt.Rows(i)(5), rpt)
            ' Each receipt's net payable is counted once. For example, receipts of 500 and 300
            ' give a total of 800.
            total = total + dt.Rows(i)(5)
        Next
        TxtTotal.Text = total
    End Sub

    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click
        ClassCommon.ExpToExcel(DgvReport, "List of Reports", "Report of Bills between " & DtpFrom.Text & " to " & DtpTo.Text)
    End Sub

    Private Sub BtnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReset.Click
        resetdata()
    End Sub
End Class
