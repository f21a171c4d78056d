''' <summary>
''' Registers one patient's tests as one receipt: one TblPatientTestentry row per test, each
''' carrying the receipt's total, discount and net payable.
''' </summary>
Public Class FrmPatientTest

    Private Sub FrmPatientTest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        resetdata()
    End Sub

    Sub resetdata()
        CmbRefferedBy.Items.Clear()
        ' The lists are reloaded on every reset, so doctors and tests added since show up.
        ' Distinct drops repeated names.
        Dim dt As DataTable = ClassCommon.return_dt("select distinct cDocName from TblDoc")
        For i As Integer = 0 To dt.Rows.Count - 1
            CmbRefferedBy.Items.Add(dt.Rows(i)(0).ToString)
        Next
        CmbTest.Items.Clear()
        dt = ClassCommon.return_dt("select distinct cTest from TblTestMaster")
        For i As Integer = 0 To dt.Rows.Count - 1
            CmbTest.Items.Add(dt.Rows(i)(0).ToString)
        Next
        TxtName.Text = ""
        TxtAge.Text = ""
        DtpDate.Value = Now
        DgvTests.Rows.Clear()
        TxtDiscount.Text = ""
        ' Clearing TxtDiscount only fires TextChanged if the text changes. This call makes sure
        ' the emptied grid sets total and net payable to 0.
        calculate()
        TxtName.Focus()
    End Sub

    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        If CmbTest.Text = "" Then Exit Sub
        ' The rate comes from the first master row with that test name. A typed name that is not
        ' in TblTestMaster adds nothing. The same test can be added twice and is then counted
        ' twice.
        Dim dt As DataTable = ClassCommon.return_dt("select nRate from TblTestMaster where cTest=@p0", CmbTest.Text)
        If dt.Rows.Count > 0 Then
            DgvTests.Rows.Add(CmbTest.Text, dt.Rows(0)(0))
            calculate()
        End If
    End Sub

    Private Sub BtnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRemove.Click
        If DgvTests.CurrentRow IsNot Nothing Then
            DgvTests.Rows.Remove(DgvTests.CurrentRow)
            calculate()
        End If
    End Sub

    ''' <summary>
    ''' Net payable is the total of the rates less the discount, an empty discount counting as 0.
    ''' </summary>
    Sub calculate()
        Dim total As Double = 0
        For i As Integer = 0 To DgvTests.Rows.Count - 1
            ' Cells(1) holds the rate put there by BtnAdd. For example, rates 200 and 350 with a
            ' discount of 50 give a total of 550 and a net payable of 500.
            total = total + DgvTests.Rows(i).Cells(1).Value
        Next
        TxtTotal.Text = total
        TxtNetPayable.Text = total - Val(TxtDiscount.Text)
    End Sub

    Private Sub TxtDiscount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDiscount.TextChanged
        calculate()
    End Sub

    Private Sub TxtDiscount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtDiscount.KeyPress
        ' Only digits and control keys such as Backspace get through, as in the other money boxes.
        If Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        submitdata()
    End Sub

    ''' <summary>
    ''' The receipt number is the year's highest nTestId plus one, the year being fyear of the date.
    ''' </summary>
    Sub submitdata()
        If TxtName.Text = "" Then
            MsgBox("Please Enter Patient Name !!")
            TxtName.Focus()
            Exit Sub
        End If
        If DgvTests.Rows.Count = 0 Then
            MsgBox("Please Add A Test !!")
            CmbTest.Focus()
            Exit Sub
        End If
        Dim dy As Date = DtpDate.Value.Date
        Dim yr As Integer = ClassCommon.fyear(dy)
        ' Numbering restarts in each year given by fyear. If the year's highest receipt is 41, the
        ' next is 42. A year with no receipts gives 1, through isnull.
        Dim rid As Integer = ClassCommon.return_dt("select isnull(max(nTestId),0)+1 from TblPatientTestentry where nfiyear=@p0", yr).Rows(0)(0)
        For i As Integer = 0 To DgvTests.Rows.Count - 1
            ' Every test row gets the same receipt number, year, patient and receipt-level totals.
            ' The reports collapse these rows with distinct or read them per test. nok is written
            ' as 1, the flag the reports and FrmTestReport select on. intj gets CalDate of the
            ' date for the date-range report.
            ClassCommon.execute_query("insert into TblPatientTestentry(nTestId,nfiyear,cTestDate,intj,cPatientName,cAge,cRefferedBy,cTestName,nCost,nTotalCharge,nDiscount,nNetPayable,nMot,nok,cUID) values(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,0,1,@p12)", _
                rid, yr, dy, ClassCommon.CalDate(dy), TxtName.Text, TxtAge.Text, CmbRefferedBy.Text, DgvTests.Rows(i).Cells(0).Value, DgvTests.Rows(i).Cells(1).Value, CDbl(TxtTotal.Text), Val(TxtDiscount.Text), CDbl(TxtNetPayable.Text), UID)
        Next
        MsgBox("Receipt No. " & rid & " of " & yr & " Saved Successfully !!")
        ' Resetting after a save empties the grid, so the next receipt starts fresh.
        resetdata()
    End Sub

    Private Sub BtnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReset.Click
        resetdata()
    End Sub

    Private Sub TxtName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtName.KeyDown, TxtAge.KeyDown, CmbRefferedBy.KeyDown, TxtDiscount.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If
    End Sub
End Class
