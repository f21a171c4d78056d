''' <summary>
''' Results of one receipt's tests. Column 0 is the test, 1 the result, 2 the status ("Done" once a
''' result is in), 3 the unit and 4 the normal range. The DLC row is entered through LabDLC.
''' </summary>
Public Class FrmTestReport
    ''' <summary>
    ''' A test row counts as DLC only when cTestName matches this text exactly.
    ''' </summary>
    Const DLC As String = "DIFFERENTIAL LEUCOCYTE COUNT"

    Private Sub FrmTestReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The year box defaults to fyear of today, the same year numbering FrmPatientTest gives
        ' receipts.
        TxtYear.Text = ClassCommon.fyear(Now.Date)
    End Sub

    Private Sub BtnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLoad.Click
        loaddata()
    End Sub

    Sub loaddata()
        DgvTestReport.Rows.Clear()
        TxtName.Text = ""
        ' A new receipt starts with no DLC entry, so LabDLC opens empty for it.
        DLCS = 0
        ' With the form's default instance disposed, the next LabDLC.Show builds a new one, so
        ' nothing from the previous receipt carries over.
        LabDLC.Dispose()
        ' Val turns text that is not a number into 0, which finds no receipt.
        repid = Val(TxtRctNo.Text)
        repyear = Val(TxtYear.Text)
        Dim dt As DataTable = ClassCommon.return_dt("select cPatientName,cTestName from TblPatientTestentry where nTestId=@p0 and nfiyear=@p1 and nok=1", repid, repyear)
        If dt.Rows.Count = 0 Then
            MsgBox("No Receipt Found !!")
            Exit Sub
        End If
        TxtName.Text = dt.Rows(0)(0).ToString
        For i As Integer = 0 To dt.Rows.Count - 1
            Dim test As String = dt.Rows(i)(1).ToString
            DgvTestReport.Rows.Add(test)
            ' Only the first stored result for the test is shown. savedata keeps one per receipt,
            ' year and test by deleting before it inserts.
            Dim dtres As DataTable = ClassCommon.return_dt("select fld1 from TblPathReport where nRepId=@p0 and nYear=@p1 and cTest=@p2", repid, repyear, test)
            If dtres.Rows.Count > 0 Then
                DgvTestReport.Rows(i).Cells(1).Value = dtres.Rows(0)(0).ToString
                DgvTestReport.Rows(i).Cells(2).Value = "Done"
            End If
            Dim dtmaster As DataTable = ClassCommon.return_dt("select cUnit,cRange from TblTestMaster where cTest=@p0", test)
            If dtmaster.Rows.Count > 0 Then
                DgvTestReport.Rows(i).Cells(3).Value = dtmaster.Rows(0)(0).ToString
                DgvTestReport.Rows(i).Cells(4).Value = dtmaster.Rows(0)(1).ToString
            End If
        Next
    End Sub

    Private Sub DgvTestReport_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgvTestReport.CellEndEdit
        If e.ColumnIndex = 1 Then
            ' Prefixing "" turns Nothing into "", so a cleared cell clears Done, and savedata then
            ' skips that row.
            If "" & DgvTestReport.Rows(e.RowIndex).Cells(1).Value = "" Then
                DgvTestReport.Rows(e.RowIndex).Cells(2).Value = ""
            Else
                DgvTestReport.Rows(e.RowIndex).Cells(2).Value = "Done"
            End If
        End If
    End Sub

    Private Sub DgvTestReport_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgvTestReport.CellDoubleClick
        If e.RowIndex >= 0 Then opendlc(e.RowIndex)
    End Sub

    Private Sub DgvTestReport_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DgvTestReport.KeyDown
        If e.KeyCode = Keys.Enter And DgvTestReport.CurrentRow IsNot Nothing Then opendlc(DgvTestReport.CurrentRow.Index)
    End Sub

    ''' <summary>
    ''' On the DLC row, LabDLC opens for this report; it marks the row Done and keeps its values.
    ''' </summary>
    Sub opendlc(ByVal r As Integer)
        If DgvTestReport.Rows(r).Cells(0).Value = DLC Then
            rnow = r
            LabDLC.Show()
        End If
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        savedata()
    End Sub

    Sub savedata()
        For i As Integer = 0 To DgvTestReport.Rows.Count - 1
            Dim test As String = DgvTestReport.Rows(i).Cells(0).Value
            ' Only rows marked Done are written. Rows without a result leave TblPathReport as it
            ' is.
            If DgvTestReport.Rows(i).Cells(2).Value = "Done" Then
                If test <> DLC Then
                    ' Delete then insert replaces any earlier result for this test. This keeps the
                    ' single row that loaddata reads and that the record report counts as Done.
                    ClassCommon.execute_query("delete from TblPathReport where nRepId=@p0 and nYear=@p1 and cTest=@p2", repid, repyear, test)
                    ClassCommon.execute_query("insert into TblPathReport(nRepId,nYear,cTest,fld1,cUid) values(@p0,@p1,@p2,@p3,@p4)", repid, repyear, test, "" & DgvTestReport.Rows(i).Cells(1).Value, UID)
                ElseIf DLCS = 1 Then
                    LabDLC.submitdata()
                End If
            End If
        Next
        MsgBox("Report Saved Successfully !!")
    End Sub
End Class
