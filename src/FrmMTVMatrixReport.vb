''' <summary>
''' Builds a per-referrer matrix of motivation amounts for test entries dated within the two date
''' pickers, and can settle the unsettled ones into motivation vouchers. showreport puts each
''' distinct referrer in column 0 of the grid. ClinicalReport, paidreport, unpaidreport and
''' zeroreport then query the database once per referrer row, each filling its own columns, and
''' calculategrid runs last to sum those columns into the total boxes. A receipt is a distinct
''' nTestId and nfiyear pair. Its amount is the TblTestMaster cuts of its test names less the
''' discount on its first entry row. unpaidreportsettle turns receipts whose nMot is 0 into voucher
''' rows, marks them through nMot and rebuilds the report.
''' </summary>
Public Class FrmMTVMatrixReport
    ''' <summary>
    ''' Turns any value into text and doubles each single quote so it can sit inside a quoted SQL
    ''' literal, so "St. Mary's" becomes "St. Mary''s". Every referrer, test id, year and test name
    ''' put into the queries below passes through here.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As Object) As String
        Return Convert.ToString(value).Replace("'", "''")
    End Function
    Private Sub BtnSave_Click(sender As System.Object, e As System.EventArgs) Handles BtnSave.Click
        showreport()
    End Sub
    ''' <summary>
    ''' Rebuilds the whole grid from scratch. The column fillers rely on column 0 being filled
    ''' first, and calculategrid relies on the fillers having run, so the call order here matters.
    ''' </summary>
    Sub showreport()
        DgvRefferalReport3.Rows.Clear()
        Dim dt As DataTable
        Dim sql As String
        ' Both bounds are inclusive and take only the picker dates through ClassCommon.CalDate.
        ' Every query in this form repeats the same intj range, so all columns cover the same
        ' period.
        sql = "select distinct cRefferedBy from TblPatientTestentry where intj>='" & ClassCommon.CalDate(DtDtae.Value.Date) & "' and intj<='" & ClassCommon.CalDate(DtTo.Value.Date) & "'"
        dt = ClassCommon.return_dt(sql)
        If dt.Rows.Count > 0 Then
            For i = 0 To dt.Rows.Count - 1
                Dim cnt As Integer
                DgvRefferalReport3.Rows.Add()
                ' The index arithmetic assumes the grid keeps a trailing new-row entry, so the row
                ' just added sits at Count - 2. The same assumption is why every later loop stops
                ' at Count - 2.
                cnt = DgvRefferalReport3.Rows.Count - 2
                DgvRefferalReport3.Rows(cnt).Cells(0).Value = dt.Rows(i)(0)
            Next
        End If
        ClinicalReport()
        paidreport()
        unpaidreport()
        zeroreport()
        calculategrid()
    End Sub
    ''' <summary>
    ''' Adds columns 1 to 5 over all referrer rows into the five total boxes. It shows 0 in each box
    ''' when the grid holds only the trailing new row.
    ''' </summary>
    Sub calculategrid()
        If DgvRefferalReport3.Rows.Count > 1 Then
            Dim clin As Integer = 0
            Dim potm As Integer = 0
            Dim rdc As Integer = 0
            Dim rdctm As Integer = 0
            Dim pdt As Integer = 0
            Dim pdtm As Integer = 0
            Dim unpt As Integer = 0
            Dim unptm As Integer = 0
            Dim setz As Integer = 0
            Dim setztm As Integer = 0
            For i = 0 To DgvRefferalReport3.Rows.Count - 2
                ' A cell that no filler set, such as column 5 for a referrer with no nMot 1
                ' receipts, converts to 0 here.
                clin = DgvRefferalReport3.Rows(i).Cells(1).Value
                potm = potm + clin
                rdc = DgvRefferalReport3.Rows(i).Cells(2).Value
                rdctm = rdctm + rdc
                pdt = DgvRefferalReport3.Rows(i).Cells(3).Value
                pdtm = pdtm + pdt
                unpt = DgvRefferalReport3.Rows(i).Cells(4).Value
                unptm = unptm + unpt
                setz = DgvRefferalReport3.Rows(i).Cells(5).Value
                setztm = setztm + setz

                ' The boxes are rewritten on each pass, so only the values from the last row's
                ' pass, which hold the full sums, remain on screen.
                Me.TxtCli.Text = potm
                Me.Txtpaid.Text = pdtm
                Me.Txtredc.Text = rdctm
                Me.Txtunpaid.Text = unptm
                Me.TxtZero.Text = setztm
            Next
        Else
            Me.TxtCli.Text = 0
            Me.Txtpaid.Text = 0
            Me.Txtredc.Text = 0
            Me.Txtunpaid.Text = 0
            Me.TxtZero.Text = 0
        End If
    End Sub
    ''' <summary>
    ''' Fills column 1 with the clinical cut total and column 6 with summed net payable for each
    ''' referrer. It counts every receipt with nok 1 in the range, whatever its nMot state.
    ''' </summary>
    Sub ClinicalReport()
        If DgvRefferalReport3.Rows.Count > 1 Then
            Dim cintotal As Integer = 0
            Dim cintest As Integer = 0

            For s = 0 To DgvRefferalReport3.Rows.Count - 2
                Dim qry As String = "select distinct nTestId,nfiyear from TblPatientTestentry  where  intj>='" & ClassCommon.CalDate(DtDtae.Value.Date) & "' and intj<='" & ClassCommon.CalDate(DtTo.Value.Date) & "'and nok='1' and cRefferedBy='" & SqlText(DgvRefferalReport3.Rows(s).Cells(0).Value) & "'"
                Dim dt As DataTable = ClassCommon.return_dt(qry)
                If dt.Rows.Count > 0 Then
                    Dim discttotal As Integer = 0
                    Dim ditest As Integer = 0
                    Dim ditot As Integer = 0
                    Dim cuttotal As Integer = 0
                    Dim cuttest As Integer
                    For i = 0 To dt.Rows.Count - 1
                        ' This inner query matches the receipt only by test id, year, range and
                        ' nok. It does not filter by referrer, so every entry row of the receipt
                        ' is read.
                        Dim qryinner As String = "select cTestName,nDiscount,nNetPayable from TblPatientTestentry  where intj>='" & ClassCommon.CalDate(DtDtae.Value.Date) & "' and intj<='" & ClassCommon.CalDate(DtTo.Value.Date) & "'  and  nTestId='" & SqlText(dt.Rows(i)(0)) & "' and nfiyear='" & SqlText(dt.Rows(i)(1)) & "' and nok='1' "
                        Dim dtinner As DataTable = ClassCommon.return_dt(qryinner)
                        If dtinner.Rows.Count > 0 Then
                            ' Discount and net payable come from the first entry row only. For
                            ' receipts whose first rows show 500 and 300 net payable, column 6
                            ' gets 800.
                            discttotal = dtinner.Rows(0)(1)
                            ditest = dtinner.Rows(0)(2)
                            ditot = ditot + ditest
                            cuttest = 0
                            cuttotal = 0
                            cintest = ditot
                            For j = 0 To dtinner.Rows.Count - 1
                                ' The cut is looked up by test name. A name with no TblTestMaster
                                ' row adds nothing.
                                Dim cutsql As String = "select nCut from TblTestMaster where cTest='" & SqlText(dtinner.Rows(j)(0)) & "'"
                                Dim dtcut As DataTable = ClassCommon.return_dt(cutsql)
                                If dtcut.Rows.Count > 0 Then
                                    cuttest = dtcut.Rows(0)(0)
                                    cuttotal = cuttotal + cuttest
                                End If
                            Next
                            ' The discount is taken once per receipt, not per test, and a negative
                            ' result is clamped to 0 for that receipt alone, as settlement books it.
                            ' Cuts 150 + 100 with discount 60 give 190, and with discount 300 give 0.
                            cuttotal = cuttotal - discttotal
                            If cuttotal < 0 Then
                                cuttotal = 0
                            End If
                            cintotal = cintotal + cuttotal
                        End If
                    Next
                End If

                ' Both running totals are declared outside the loop and are zeroed after writing,
                ' so each referrer row starts from 0.
                DgvRefferalReport3.Rows(s).Cells(1).Value = cintotal
                DgvRefferalReport3.Rows(s).Cells(6).Value = cintest
                cintest = 0
                cintotal = 0

            Next

        End If
    End Sub
    Sub paidreport()
        If DgvRefferalReport3.Rows.Count > 1 Then
            For s = 0 To DgvRefferalReport3.Rows.Count - 2
                Dim pdttest As Integer = 0
                Dim pdttot As Integer = 0
                Dim rdctest As Integer = 0
                Dim rdctot As Integer = 0
                ' Receipts whose nMot compares above '1' are taken as settled. unpaidreportsettle
                ' writes today's CalDate value into nMot when it settles a receipt.
                Dim qry As String = "select Distinct nTestId,nfiyear from TblPatientTestentry where intj>='" & ClassCommon.CalDate(DtDtae.Value.Date) & "' and intj<='" & ClassCommon.CalDate(DtTo.Value.Date) & "'  and  nok='1' and cRefferedBy='" & SqlText(DgvRefferalReport3.Rows(s).Cells(0).Value) & "' and nMot>'1'"
                Dim dt As DataTable = ClassCommon.return_dt(qry)
                If dt.Rows.Count > 0 Then
                    For i = 0 To dt.Rows.Count - 1
                        ' A voucher row is joined to a receipt by cMRno equal to the test id and
                        ' nMRYear equal to the year. These are the same keys that
                        ' unpaidreportsettle inserts.
                        Dim pdtsql As String = "select  nMotivation,nReduction from TblAcMotivationVoucherDetails where cMRno='" & SqlText(dt.Rows(i)(0)) & "' and nMRYear='" & SqlText(dt.Rows(i)(1)) & "'"
                        Dim pdtdt As DataTable = ClassCommon.return_dt(pdtsql)
                        If pdtdt.Rows.Count > 0 Then
                            ' Only the first voucher row per receipt is counted. Its nMotivation
                            ' goes to the paid column 3 and its nReduction to column 2.
                            pdttest = pdtdt.Rows(0)(0)
                            pdttot = pdttest + pdttot
                            rdctest = pdtdt.Rows(0)(1)
                            rdctot = rdctot + rdctest
                        End If
                    Next
                End If
                DgvRefferalReport3.Rows(s).Cells(3).Value = pdttot
                DgvRefferalReport3.Rows(s).Cells(2).Value = rdctot
                pdttest = 0
                pdttot = 0
                rdctest = 0
                rdctot = 0
            Next
        End If
    End Sub
    ''' <summary>
    ''' Fills column 4 with the same cut-less-discount figure as ClinicalReport, limited to receipts
    ''' whose nmot is 0, which are the ones unpaidreportsettle would settle.
    ''' </summary>
    Sub unpaidreport()
        If DgvRefferalReport3.Rows.Count > 1 Then
            Dim cintotal As Integer = 0

            For s = 0 To DgvRefferalReport3.Rows.Count - 2
                Dim qry As String = "select distinct nTestId,nfiyear from TblPatientTestentry  where nmot=0 and intj>='" & ClassCommon.CalDate(DtDtae.Value.Date) & "' and intj<='" & ClassCommon.CalDate(DtTo.Value.Date) & "'and nok='1' and cRefferedBy='" & SqlText(DgvRefferalReport3.Rows(s).Cells(0).Value) & "'"
                Dim dt As DataTable = ClassCommon.return_dt(qry)
                If dt.Rows.Count > 0 Then
                    Dim discttotal As Integer = 0
                    Dim cuttotal As Integer = 0
                    Dim cuttest As Integer
                    For i = 0 To dt.Rows.Count - 1
                        Dim qryinner As String = "select cTestName,nDiscount,nNetPayable from TblPatientTestentry  where intj>='" & ClassCommon.CalDate(DtDtae.Value.Date) & "' and intj<='" & ClassCommon.CalDate(DtTo.Value.Date) & "'  and  nTestId='" & SqlText(dt.Rows(i)(0)) & "' and nfiyear='" & SqlText(dt.Rows(i)(1)) & "' and nok='1' "
                        Dim dtinner As DataTable = ClassCommon.return_dt(qryinner)
                        If dtinner.Rows.Count > 0 Then
                            discttotal = dtinner.Rows(0)(1)
                            cuttest = 0
                            cuttotal = 0
                            For j = 0 To dtinner.Rows.Count - 1
                                Dim cutsql As String = "select nCut from TblTestMaster where cTest='" & SqlText(dtinner.Rows(j)(0)) & "'"
                                Dim dtcut As DataTable = ClassCommon.return_dt(cutsql)
                                If dtcut.Rows.Count > 0 Then
                                    cuttest = dtcut.Rows(0)(0)
                                    cuttotal = cuttotal + cuttest
                                End If
                            Next
                            cuttotal = cuttotal - discttotal
                            If cuttotal < 0 Then
                                cuttotal = 0
                            End If
                            cintotal = cintotal + cuttotal
                        End If
                    Next
                End If

                DgvRefferalReport3.Rows(s).Cells(4).Value = cintotal
                cintotal = 0

            Next

        End If

    End Sub
    ''' <summary>
    ''' Fills column 5 with the cut-less-discount figure for receipts whose nMot is 1. Declaring an
    ''' Integer as Nothing starts it at 0.
    ''' </summary>
    Sub zeroreport()
        Dim ditest As Integer = Nothing
        Dim cntotal As Integer = 0
        Dim cntestcut As Integer = 0
        Dim dittotal As Integer = Nothing
        Dim dittotaled As Integer = Nothing
        Dim zeroreporttotal As Integer = Nothing
        ' When the grid holds only the trailing new row, the loop below runs no passes, just as
        ' the Count > 1 guards elsewhere would.
        If DgvRefferalReport3.Rows.Count > 0 Then
            For bn = 0 To DgvRefferalReport3.Rows.Count - 2
                Dim cinsql As String
                Dim cnnsqltow As String
                Dim cnsql As String = "select distinct nTestId,nfiyear from TblPatientTestentry where  intj>='" & ClassCommon.CalDate(DtDtae.Value.Date) & "' and intj<='" & ClassCommon.CalDate(DtTo.Value.Date) & "' and nMot='1' and cRefferedBy='" & SqlText(DgvRefferalReport3.Rows(bn).Cells(0).Value) & "' and nok='1'"
                Dim dt As DataTable = ClassCommon.return_dt(cnsql)
                If dt.Rows.Count > 0 Then
                    For i = 0 To dt.Rows.Count - 1
                        ' Unlike the other fillers, this inner query also filters by referrer and
                        ' nMot 1 but not by nok.
                        cinsql = "select cTestName,nDiscount from TblPatientTestentry where nTestId='" & SqlText(dt.Rows(i)(0)) & "' and nfiyear='" & SqlText(dt.Rows(i)(1)) & "' and  intj>='" & ClassCommon.CalDate(DtDtae.Value.Date) & "' and intj<='" & ClassCommon.CalDate(DtTo.Value.Date) & "' and nMot='1' and cRefferedBy='" & SqlText(DgvRefferalReport3.Rows(bn).Cells(0).Value) & "'"
                        Dim dtinsql As DataTable = ClassCommon.return_dt(cinsql)
                        If dtinsql.Rows.Count > 0 Then
                            ditest = dtinsql.Rows(0)(1)
                            For j = 0 To dtinsql.Rows.Count - 1
                                cnnsqltow = "select nCut from TblTestMaster where cTest='" & SqlText(dtinsql.Rows(j)(0)) & "'"
                                Dim dttestcut As DataTable = ClassCommon.return_dt(cnnsqltow)
                                If dttestcut.Rows.Count > 0 Then
                                    cntestcut = dttestcut.Rows(0)(0)
                                    dittotal = dittotal + cntestcut
                                End If
                            Next
                        End If
                        ' If the inner query found no rows, both values are still 0 here, so the
                        ' receipt adds 0.
                        dittotal = dittotal - ditest
                        If dittotal < 0 Then
                            dittotal = 0
                        End If
                        dittotaled = dittotaled + dittotal
                        dittotal = 0
                        ditest = 0
                        zeroreporttotal = zeroreporttotal + dittotaled
                        ' The cell is rewritten after each receipt with the running sum. Receipts
                        ' worth 40, 0 and 70 leave 40, 40 and then 110. Referrers with no matching
                        ' receipts keep an empty cell.
                        DgvRefferalReport3.Rows(bn).Cells(5).Value = zeroreporttotal
                        dittotaled = 0
                        cntestcut = 0
                        dittotal = 0
                        cntotal = 0
                        dittotaled = 0
                    Next
                End If
                zeroreporttotal = 0
            Next
        End If

    End Sub
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Exports the grid as currently shown, so it reflects the dates of the last showreport
        ' call.
        ClassCommon.ExpToExcel(Me.DgvRefferalReport3, "MILANEX", "Motivator Matrix Report")
    End Sub
    ''' <summary>
    ''' Settlement runs only if both Yes/No prompts are answered Yes.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Dim ret As DialogResult = MessageBox.Show("Do you want to setle all the Motivation against default motivation rates", "CONFIRMATION", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        If ret = Windows.Forms.DialogResult.Yes Then
            Dim cnt As DialogResult = MessageBox.Show("We are going to settle the m-recipts between " & Me.DtDtae.Text & " to " & Me.DtTo.Text & " . You will not able to revert this  action afterward. Please click OK if you are confirm to do so or cliick cancle. !!!!", "CONFIRMATION", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If cnt = Windows.Forms.DialogResult.Yes Then
                unpaidreportsettle()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Walks the referrers in the grid as last built by showreport, but reads the date pickers
    ''' afresh. Changing the dates without rebuilding can therefore leave referrers out. For each
    ''' receipt whose nMot is 0, it inserts one voucher and then marks the receipt.
    ''' </summary>
    Sub unpaidreportsettle()
        Dim ditest As Integer = Nothing
        Dim cntotal As Integer = 0
        Dim cntestcut As Integer = 0
        Dim dittotal As Integer = Nothing
        Dim dittotaled As Integer = Nothing
        Dim zeroreporttotal As Integer = Nothing
        If DgvRefferalReport3.Rows.Count > 0 Then
            For bn = 0 To DgvRefferalReport3.Rows.Count - 2
                Dim cinsql As String
                Dim cnnsqltow As String
                ' The outer and inner queries both take only nMot 0 receipts for this referrer and
                ' range.
                Dim cnsql As String = "select distinct nTestId,nfiyear from TblPatientTestentry where  intj>='" & ClassCommon.CalDate(DtDtae.Value.Date) & "' and intj<='" & ClassCommon.CalDate(DtTo.Value.Date) & "' and nMot='0' and cRefferedBy='" & SqlText(DgvRefferalReport3.Rows(bn).Cells(0).Value) & "' and nok='1'"
                Dim dt As DataTable = ClassCommon.return_dt(cnsql)
                If dt.Rows.Count > 0 Then
                    For i = 0 To dt.Rows.Count - 1
                        cinsql = "select cTestName,nDiscount from TblPatientTestentry where nTestId='" & SqlText(dt.Rows(i)(0)) & "' and nfiyear='" & SqlText(dt.Rows(i)(1)) & "' and  intj>='" & ClassCommon.CalDate(DtDtae.Value.Date) & "' and intj<='" & ClassCommon.CalDate(DtTo.Value.Date) & "' and nMot='0' and cRefferedBy='" & SqlText(DgvRefferalReport3.Rows(bn).Cells(0).Value) & "'"
                        Dim dtinsql As DataTable = ClassCommon.return_dt(cinsql)
                        If dtinsql.Rows.Count > 0 Then
                            ditest = dtinsql.Rows(0)(1)
                            For j = 0 To dtinsql.Rows.Count - 1
                                cnnsqltow = "select nCut from TblTestMaster where cTest='" & SqlText(dtinsql.Rows(j)(0)) & "'"
                                Dim dttestcut As DataTable = ClassCommon.return_dt(cnnsqltow)
                                If dttestcut.Rows.Count > 0 Then
                                    cntestcut = dttestcut.Rows(0)(0)
                                    dittotal = dittotal + cntestcut
                                End If
                            Next
                        End If
                        ' Same rule as the report columns. Cuts of 80 with discount 20 give 60,
                        ' and any negative result becomes 0.
                        dittotal = dittotal - ditest
                        If dittotal < 0 Then
                            dittotal = 0
                        End If
                        dittotaled = dittotaled + dittotal
                        ' The clamped amount is stored as both nMTotal and nMotivation with
                        ' nReduction 0. The year fills nYear and nMRYear and the test id fills
                        ' cMRno, which is where paidreport later looks.
                        Dim insts As String = "insert into TblAcMotivationVoucherDetails(nMTotal,nReduction,nCRN,nYear,cMRno,nAmount,nMotivation,cService,nDiscount,intj,nMRYear) values('" & dittotal & "','0','0','" & SqlText(dt.Rows(i)(1)) & "','" & SqlText(dt.Rows(i)(0)) & "','0','" & dittotal & "','','" & ditest & "','" & ClassCommon.CalDate(Now.Date) & "','" & SqlText(dt.Rows(i)(1)) & "')"
                        ClassCommon.execute_query(insts)
                        ' The update is keyed only on test id and year, so every entry row of the
                        ' receipt is marked, whatever its date or referrer. Its new nMot value
                        ' also keeps it out of the nMot 0 queries that unpaidreport and this
                        ' routine use.
                        Dim updtsts As String = "update TblPatientTestentry set nMot='" & ClassCommon.CalDate(Now.Date) & "' where  nTestId='" & SqlText(dt.Rows(i)(0)) & "' and nfiyear='" & SqlText(dt.Rows(i)(1)) & "'"
                        ClassCommon.execute_query(updtsts)
                        dittotal = 0
                        ditest = 0
                        dittotaled = 0
                        cntestcut = 0
                        dittotal = 0
                        cntotal = 0
                        zeroreporttotal = 0
                        dittotaled = 0
                    Next
                End If
                dittotal = 0
                ditest = 0
                cntestcut = 0
                dittotal = 0
                cntotal = 0
                zeroreporttotal = 0
                dittotaled = 0
            Next
        End If

        ' Rebuilds the grid so settled receipts move out of the unpaid column.
        showreport()
        MsgBox("The reciepts ware settled for default rate between given date range")
    End Sub

    ''' <summary>
    ''' The form closes itself on load unless ADM equals 1.
    ''' </summary>
    Private Sub FrmMTVMatrixReport_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If ADM = 1 Then
        Else : Me.Close()
        End If
    End Sub
End Class
