''' <summary>
''' A Windows form for maintaining the TblTestMaster table, opened only when
''' ModuleGlobalVariable.ADM is 1. The test-name combo box drives the form: any change to its text
''' runs SelectInText, which copies the first matching row into the edit fields and the single-page
''' check box. Submit either inserts a new row with nType 1 or, after confirmation, runs updatedata.
''' That method rewrites the nType 1 and nType 3 rows with the same name. The rtyp field mirrors the
''' check box and is what gets stored as nReport; each action ends with resetdata, which reloads the
''' grid and both combo lists.
''' </summary>
Public Class FrmTestName
    Public row As Integer
    Public col As Integer
    Public index1 As String
    Public index2 As String
    Public index3 As String
    Public rtyp As Integer = 0
    Private Sub FrmTestName_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any other ADM value closes the form before anything is loaded.
        If ModuleGlobalVariable.ADM = 1 Then
            autotestname()
            resetdata()
            fillgrid()
        Else
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Doubles each single quote so the value stays inside its SQL string literal, e.g. O'Neil
    ''' becomes O''Neil.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function
    Sub autotestname()
        Dim sql As String
        Dim dt As DataTable
        CmbTestName.Items.Clear()
        ' Distinct removes names repeated across rows with different nType values.
        sql = "select Distinct cTest from TblTestMaster "
        dt = ClassCommon.return_dt(sql)
        If dt.Rows.Count > 0 Then
            For I As Integer = 0 To dt.Rows.Count - 1
                CmbTestName.Items.Add(dt.Rows(I).Item(0).ToString)
            Next
        End If
    End Sub
    Sub filspecimen()
        Dim sql As String
        Dim dt As DataTable
        CmbSpecimen.Items.Clear()
        sql = "select Distinct cSpecimen from TblTestMaster "
        dt = ClassCommon.return_dt(sql)
        If dt.Rows.Count > 0 Then
            For I As Integer = 0 To dt.Rows.Count - 1
                CmbSpecimen.Items.Add(dt.Rows(I).Item(0).ToString)
            Next
        End If
    End Sub
    Private Sub BtnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReset.Click
        resetdata()
    End Sub
    Sub resetdata()
        ' Clearing the name raises TextChanged, but SelectInText returns at once on empty text, so
        ' the other fields are cleared by the lines below.
        CmbTestName.Text = ""
        TxtNormal.Text = ""
        TxtCost.Text = ""
        CmbTestName.Focus()
        fillgrid()
        autotestname()
        filspecimen()
        TxtCut.Text = ""
        CmbSpecimen.Text = ""
        CbxSinglepage.Checked = False
    End Sub
    Sub fillgrid()
        Dim sql As String
        Dim dt As DataTable
        ' The DataTable is bound only when it has rows.
        DgvTestReport.Columns.Clear()
        sql = "select cTest as [Test],cRange as [Range],cUnit as [Unit],nRate as [Price],nCut as [Cut],cSpecimen as [Specimen] from TblTestMaster "
        dt = ClassCommon.return_dt(sql)
        If dt.Rows.Count > 0 Then
            DgvTestReport.DataSource = dt
        End If
    End Sub
    Private Sub BtnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSubmit.Click
        submitdata()
    End Sub
    Sub submitdata()
        If CmbTestName.Text = "" Then
            MsgBox("Please Insert TestName !!")
            CmbTestName.Focus()
        Else
            Dim sql, sql1 As String
            Dim dt As DataTable
            ' Existence is checked by name alone, across every nType.
            sql = "select cTest from TblTestMaster where cTest='" & SqlText(CmbTestName.Text) & "' "
            dt = ClassCommon.return_dt(sql)
            If dt.Rows.Count > 0 Then
                Dim resp As DialogResult
                resp = MessageBox.Show("Do You Want To Update It ?", "CONFIRMAITION", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
                If resp = DialogResult.OK Then
                    updatedata()
                End If
            Else
                ' New rows always get nType 1; nReport takes rtyp, so the check box state at
                ' submit time decides it.
                sql1 = "insert into TblTestMaster(cTest,cRange,nRate,cUnit,nType,nCut,nReport,cSpecimen) values ('" & SqlText(CmbTestName.Text) & "','" & SqlText(TxtNormal.Text) & "','" & SqlText(TxtCost.Text) & "','" & SqlText(CmbUnit.Text) & "','1','" & SqlText(TxtCut.Text) & "','" & rtyp & "','" & SqlText(CmbSpecimen.Text) & "')"
                ClassCommon.execute_query(sql1)
                MsgBox("Data Submited Successfull !!")
            End If
        End If
        ' Runs on every path, including the empty-name and cancelled-update cases, so the form is
        ' reset even when nothing was saved.
        resetdata()
    End Sub
    Private Sub TsmReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TlsReset.Click, TsmReset.Click
        resetdata()
    End Sub
    Private Sub TsmDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TsmDelete.Click
        Dim resp As DialogResult
        resp = MessageBox.Show("Do You Want To Delete It ?", "CONFIRMAITION", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
        If resp = DialogResult.OK Then
            ' deldata shows its own confirmation, so this menu path asks the user twice.
            deldata()
            resetdata()
        End If
    End Sub
    Sub deldata()
        If CmbTestName.Text = "" Then
            MsgBox("Please Select TestName !!")
            CmbTestName.Focus()
            Exit Sub
        End If
        Dim stx As String
        Dim resp As DialogResult
        resp = MessageBox.Show("Do You Want To Delete This Test !!", "CONFIRMATION", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
        If resp = DialogResult.OK Then
            ' Only nType 1 rows with this name are removed; rows of other types remain, and the
            ' name stays in the combo list after the reset.
            stx = "delete from TblTestMaster where cTest='" & SqlText(CmbTestName.Text) & "' and nType='1'"
            ClassCommon.execute_query(stx)
        End If
    End Sub
    Sub updatedata()
        If CmbTestName.Text = "" Then
            MsgBox("Please Select TestName !!")
            CmbTestName.Focus()
            Exit Sub
        End If
        Dim sql1 As String
        ' The nType 1 rows receive every edited field, including range and unit.
        sql1 = "update TblTestMaster set nReport='" & rtyp & "', cRange='" & SqlText(TxtNormal.Text) & "',nRate='" & SqlText(TxtCost.Text) & "',cUnit='" & SqlText(CmbUnit.Text) & "',nCut='" & SqlText(TxtCut.Text) & "',cSpecimen='" & SqlText(CmbSpecimen.Text) & "' where cTest='" & SqlText(CmbTestName.Text) & "' and nType='1'"
        ClassCommon.execute_query(sql1)
        ' The nType 3 rows get price, cut, specimen and report flag but keep their own range and
        ' unit.
        sql1 = "update TblTestMaster set nReport='" & rtyp & "', nRate='" & SqlText(TxtCost.Text) & "',nCut='" & SqlText(TxtCut.Text) & "',cSpecimen='" & SqlText(CmbSpecimen.Text) & "' where cTest='" & SqlText(CmbTestName.Text) & "' and nType='3'"
        ClassCommon.execute_query(sql1)
    End Sub
    Private Sub TlsDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TlsDelete.Click
        deldata()
        resetdata()
    End Sub
    Private Sub DgvTestReport_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgvTestReport.CellContentClick
        ' A negative row index means the header was clicked.
        If e.RowIndex < 0 Then Exit Sub
        row = e.RowIndex
        col = e.ColumnIndex
        index1 = Convert.ToString(DgvTestReport.Rows(row).Cells(0).Value)
        index2 = Convert.ToString(DgvTestReport.Rows(row).Cells(1).Value)
        ' Column 3 is the Price column of the grid query, so index3 holds the rate.
        index3 = Convert.ToString(DgvTestReport.Rows(row).Cells(3).Value)
        ' Setting the name first triggers SelectInText, which loads all fields from the database;
        ' the next two lines then overwrite range and price with the grid's values for the same
        ' row.
        CmbTestName.Text = index1
        TxtNormal.Text = index2
        TxtCost.Text = index3
    End Sub
    Private Sub CmbTestName_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CmbTestName.KeyDown, TxtNormal.KeyDown, TxtCost.KeyDown, BtnSubmit.KeyDown, BtnReset.KeyDown, CmbUnit.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter behaves like Tab, moving forward through tab stops and wrapping past the last
            ' control.
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If
    End Sub
    Private Sub TxtCost_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtCost.KeyPress, TxtCut.KeyPress
        ' Only digits and control keys such as Backspace are accepted, so a typed decimal point is
        ' rejected.
        If Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        My.Forms.FRMHELP.Show()
    End Sub
    Private Sub ContactCybezoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactCybezoToolStripMenuItem.Click
        My.Forms.frmmridaz.ShowDialog()
    End Sub
    Private Sub CmbTestName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbTestName.SelectedIndexChanged
        SelectInText()
    End Sub
    Sub SelectInText()
        If CmbTestName.Text = "" Then
            Exit Sub
        End If
        Dim sql As String
        Dim dt As DataTable
        Dim rty As Integer
        ' A name shared by several rows loads only the first row returned.
        sql = "select cRange,nRate,cUnit,nCut,cSpecimen,nreport from TblTestMaster where cTest='" & SqlText(CmbTestName.Text) & "'"
        dt = ClassCommon.return_dt(sql)
        If dt.Rows.Count > 0 Then
            TxtNormal.Text = dt.Rows(0).Item(0).ToString
            TxtCost.Text = dt.Rows(0).Item(1).ToString
            CmbUnit.Text = dt.Rows(0).Item(2).ToString
            CmbSpecimen.Text = dt.Rows(0).Item(4).ToString
            TxtCut.Text = dt.Rows(0).Item(3).ToString
            ' Only an nReport of 1 ticks the box; any other number clears it, and changing the box
            ' updates rtyp through CbxSinglepage_CheckedChanged.
            rty = CInt(dt.Rows(0).Item(5))
            If rty = 1 Then
                CbxSinglepage.Checked = True
            Else
                CbxSinglepage.Checked = False
            End If
        End If
    End Sub
    Private Sub CmbTestName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbTestName.TextChanged
        ' Fires on every keystroke, so typing an existing name loads its data; text that matches
        ' nothing leaves the fields as they were.
        SelectInText()
    End Sub
    Private Sub CbxSinglepage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbxSinglepage.CheckedChanged
        If CbxSinglepage.Checked Then
            ' rtyp always follows the check box and is written as nReport by both insert and
            ' update.
            rtyp = 1
        Else
            rtyp = 0
        End If
    End Sub
End Class
