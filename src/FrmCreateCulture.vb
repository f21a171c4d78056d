''' <summary>
''' A form for maintaining the type '2' rows of TblTestMaster, which are labelled Culture in the
''' grid. Load fills the test-name and specimen lists and the grid only when ADM equals 1; otherwise
''' the form closes. Typing or picking a name looks up its price, cut and specimen. Submit inserts a
''' new name or updates an existing one, and delete removes rows by name after confirmation. Submit
''' and delete both end in resetdata, which clears the inputs and reloads the lists and grid.
''' </summary>
Public Class FrmCreateCulture
    ''' <summary>
    ''' These hold the row and column of the last clicked grid cell, plus the culture, specimen and
    ''' price values read from that row.
    ''' </summary>
    Public row, col As Integer
    Public index1, index2, index3 As String
    Private Sub FrmCreateCulture_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If ADM = 1 Then
            Call autotestname()
            filspecimen()
            Call fillgrid()
        Else
            Me.Close()
        End If

    End Sub
    Public Sub autotestname()
        CmbTestName.Items.Clear()
        Dim dt As DataTable
        ' Only type '2' names are offered, while the specimen list below draws from rows of every
        ' type.
        Dim sql As String = "select Distinct cTest from TblTestMaster where nType='2'"
        dt = ClassCommon.return_dt(sql)
        If dt.Rows.Count > 0 Then
            For i As Integer = 0 To dt.Rows.Count - 1
                CmbTestName.Items.Add(dt.Rows(i).Item(0).ToString())
            Next
        End If
    End Sub
    Public Sub filspecimen()
        CmbSpecimen.Items.Clear()
        Dim dt As DataTable
        Dim sql As String = "select Distinct cSpecimen from TblTestMaster "
        dt = ClassCommon.return_dt(sql)
        If dt.Rows.Count > 0 Then
            For i As Integer = 0 To dt.Rows.Count - 1
                CmbSpecimen.Items.Add(dt.Rows(i).Item(0).ToString())
            Next
        End If
    End Sub
    Private Sub BtnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReset.Click, TsmReset.Click, TlsReset.Click
        Call resetdata()
    End Sub
    Public Sub resetdata()
        CmbTestName.Text = ""
        CmbSpecimen.Text = ""
        TxtCost.Text = ""
        TxtCut.Text = ""
        CmbSpecimen.Text = ""
        Call fillgrid()
        filspecimen()
        autotestname()
        CmbTestName.Focus()
    End Sub

    Public Sub fillgrid()
        ' Columns are cleared before rebinding so the grid regenerates them from the query
        ' aliases; with no rows, DataSource is not assigned.
        DgvTestReport.Columns.Clear()
        Dim dt As DataTable
        Dim sql As String = "select cTest as [Culture],nRate as [Price],nCut as [Cut],cSpecimen as [Specimen] from TblTestMaster where nType='2'"
        dt = ClassCommon.return_dt(sql)
        If dt.Rows.Count > 0 Then
            DgvTestReport.DataSource = dt
        End If
    End Sub

    Private Sub BtnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSubmit.Click, TsmSubmit.Click, TlsSubmit.Click
        Call submitdata()
    End Sub
    Public Sub submitdata()
        Dim dt As DataTable
        If CmbTestName.Text = "" Then
            MsgBox("Please Insert TestName !!")
            CmbTestName.Focus()
        Else
            ' Apostrophes are doubled so a name like O'Brien stays inside the quoted literal. This
            ' existence check ignores nType, so a matching name of any type is updated rather than
            ' inserted.
            Dim sql As String = "select cTest from TblTestMaster where cTest='" & CmbTestName.Text.Replace("'", "''") & "' "
            dt = ClassCommon.return_dt(sql)
            If dt.Rows.Count > 0 Then
                Call updatedata()
            Else
                ' Cost and cut go in as quoted text; cRange and cUnit are blank, nType is '2' and
                ' nReport is '1'.
                Dim inquery As String = "insert into TblTestMaster(cTest,cRange,nRate,cUnit,nType,nCut,nReport,cSpecimen) values ('" & CmbTestName.Text.Replace("'", "''") & "','','" & TxtCost.Text.Replace("'", "''") & "','','2','" & TxtCut.Text.Replace("'", "''") & "','1','" & CmbSpecimen.Text.Replace("'", "''") & "')"
                ClassCommon.execute_query(inquery)
                MsgBox("Culture Created Successfull !!")
            End If
        End If
        ' This runs on every path, including after the empty-name warning, so the entered values
        ' are cleared either way.
        resetdata()
    End Sub


    Private Sub TsmDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TsmDelete.Click, TlsDelete.Click
        Call deldata()
        ' The reset runs whether or not the deletion was confirmed.
        resetdata()
    End Sub
    Public Sub deldata()

        Dim result As DialogResult
        If CmbTestName.Text = "" Then
            MsgBox("Please Select TestName !!")
            CmbTestName.Focus()
        Else
            result = MessageBox.Show("Do You Want To Delete This Test !!", "CONFIRMATION", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
            ' The delete matches on cTest alone, so every row with that name goes, whatever its
            ' nType.
            If result = vbOK Then
                Dim delquery As String = "delete from TblTestMaster where cTest='" & CmbTestName.Text.Replace("'", "''") & "'"
                ClassCommon.execute_query(delquery)
            End If
        End If
    End Sub
    Public Sub updatedata()
        If CmbTestName.Text = "" Then
            MsgBox("Please Select TestName !!")
            CmbTestName.Focus()
        Else
            Dim updquery As String = "update TblTestMaster set nRate='" & TxtCost.Text.Replace("'", "''") & "',nCut='" & TxtCut.Text.Replace("'", "''") & "',cSpecimen='" & CmbSpecimen.Text.Replace("'", "''") & "' where cTest='" & CmbTestName.Text.Replace("'", "''") & "'"
            ClassCommon.execute_query(updquery)
        End If
    End Sub

    Private Sub DgvTestReport_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgvTestReport.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        row = e.RowIndex
        col = e.ColumnIndex
        ' Cells 0, 3 and 1 are the Culture, Specimen and Price columns from fillgrid. Cut is not
        ' copied here, but setting CmbTestName.Text fires TextChanged, which reloads price, cut
        ' and specimen from the table.
        index1 = Convert.ToString(DgvTestReport.Rows(row).Cells(0).Value)
        index2 = Convert.ToString(DgvTestReport.Rows(row).Cells(3).Value)
        index3 = Convert.ToString(DgvTestReport.Rows(row).Cells(1).Value)
        CmbTestName.Text = index1
        CmbSpecimen.Text = index2
        TxtCost.Text = index3
    End Sub

    Private Sub CmbTestName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CmbTestName.KeyDown, TxtCost.KeyDown, BtnReset.KeyDown, BtnSubmit.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter moves focus to the next control in tab order and wraps past the last one.
            Me.SelectNextControl(ActiveControl, True, True, True, True)
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        FRMHELP.Show()
    End Sub

    Private Sub ContactCybezoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactCybezoToolStripMenuItem.Click
        frmmridaz.ShowDialog()
    End Sub

    Private Sub CmbTestName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbTestName.SelectedIndexChanged
        Call SelectInText()
    End Sub
    Public Sub SelectInText()
        ' This runs on every keystroke through TextChanged. When the text matches no row, the
        ' other fields keep their previous values.
        If CmbTestName.Text = "" Then Exit Sub
        Dim dt As DataTable
        Dim sql As String = "select nRate,nCut,cSpecimen from TblTestMaster where cTest='" & CmbTestName.Text.Replace("'", "''") & "'"
        dt = ClassCommon.return_dt(sql)
        If dt.Rows.Count > 0 Then
            CmbSpecimen.Text = dt.Rows(0).Item(2).ToString
            TxtCost.Text = dt.Rows(0).Item(0).ToString
            TxtCut.Text = dt.Rows(0).Item(1).ToString

        End If
    End Sub
    Private Sub CmbTestName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbTestName.TextChanged
        Call SelectInText()
    End Sub

    Private Sub TxtCost_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtCost.KeyPress, TxtCut.KeyPress
        ' Only digits and control keys such as Backspace get through, so a decimal point is
        ' rejected; for example, "12.5" can only be typed as "125".
        If Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
End Class
