''' <summary>
''' Lists motivator vouchers whose intj value falls between the two picked dates, totals their
''' payable amounts and can export the grid to Excel. Pressing BtnSave calls loadbygroupCash, which
''' runs the query and fills the grid, then always calls calgrid so TxtTotal is recomputed from
''' whatever rows the grid now holds. The form closes on load unless ADM is 1.
''' </summary>
Public Class FrmMtvVoucherReport

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click

        
        loadbygroupCash()
        
    End Sub
    Sub loadbygroupCash()
        Dim j, cn, ChkActive As Integer
        DgvAcExpReport.Rows.Clear()
        Dim d1 As Date = DtDtae.Value.Date
        Dim d2 As Date = DtTo.Value.Date
        ' CalDate turns both dates into integers that are compared with the intj column.
        j = CalDate(d1)
        cn = CalDate(d2)
        Dim d22 As Integer = cn - j
        ' The search runs only when the end is not before the start and the span is under 367. For
        ' example, the same day on both pickers gives 0 and passes. Otherwise the grid stays
        ' cleared and the total shows 0.
        If d22 < 367 And (cn >= j) Then
            Dim sql As String = "Select " _
                    & "cDate,nCRN,cPayTo,cReffBy,nPayableAmt,cnaration,nBitActive from TblMotivatorVoucher " _
                    & "where intj>='" & j & "' and intj<='" & cn & "' and nBitActive='1' "

            Dim dt As DataTable = return_dt(sql)

            If dt.Rows.Count > 0 Then

                ' Each loop pass adds a row and writes to index Rows.Count - 2. That is the row
                ' just before the grid's last row, so the row added here stays empty above the
                ' data.
                DgvAcExpReport.Rows.Add()
                Dim b1 As Integer = dt.Rows.Count - 1 'datatable rowcount
                For i As Integer = 0 To b1

                    DgvAcExpReport.Rows.Add()
                    Dim b As Integer = DgvAcExpReport.Rows.Count - 2
                    DgvAcExpReport.Rows(b).Cells(0).Value = i + 1
                    DgvAcExpReport.Rows(b).Cells(1).Value = dt.Rows(i)(0)
                    DgvAcExpReport.Rows(b).Cells(2).Value = dt.Rows(i)(1)
                    DgvAcExpReport.Rows(b).Cells(3).Value = dt.Rows(i)(2)
                    DgvAcExpReport.Rows(b).Cells(4).Value = dt.Rows(i)(3)
                    DgvAcExpReport.Rows(b).Cells(5).Value = dt.Rows(i)(4)
                    DgvAcExpReport.Rows(b).Cells(6).Value = dt.Rows(i)(5)


                    ChkActive = dt.Rows(i)(6)

                    If ChkActive = 1 Then
                        DgvAcExpReport.Rows(b).DefaultCellStyle.BackColor = Color.White
                    Else


                        DgvAcExpReport.Rows(b).DefaultCellStyle.BackColor = Color.Pink
                    End If
                Next


            End If
        End If
        calgrid()
    End Sub
    Sub calgrid()

        Dim AcAmt, totalCash As Double

        AcAmt = 0
        totalCash = 0


        ' Only the placeholder row means no data, and the total shows 0.
        TxtTotal.Text = totalCash
        If DgvAcExpReport.Rows.Count > 1 Then


            ' This skips the grid's last row. Cell 5 holds nPayableAmt.
            For i As Integer = 0 To DgvAcExpReport.Rows.Count - 2
                ' The blank row reads as 0.
                AcAmt = DgvAcExpReport.Rows(i).Cells(5).Value
                totalCash = totalCash + AcAmt
            Next


            TxtTotal.Text = totalCash


        End If
    End Sub

    Private Sub FrmMtvVoucherReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If ADM = 1 Then
            DtDtae.Value = Now
            DtTo.Value = Now
        Else
            Me.Close()
        End If

    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        DtDtae.Value = Now
        DtTo.Value = Now
        DgvAcExpReport.Rows.Clear()
        TxtTotal.Text = ""
    End Sub

    Private Sub BtnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReset.Click
        ' The export runs only when the grid has more than one row. The sheet title takes the
        ' start date from DtDtae.Value and the end date from DtTo.Text.
        If DgvAcExpReport.Rows.Count > 1 Then
            Dim sheet As String = "Report of Vouchers from " & DtDtae.Value & " to " & DtTo.Text
            ExpToExcel(DgvAcExpReport, "MILANEX", sheet)
        End If
    End Sub
End Class
