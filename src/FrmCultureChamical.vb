''' <summary>
''' Shows the stored chemical list in a grid only when ADM is 1 and closes the form otherwise. Users
''' edit the grid, and cell events keep the serial column numbered and record the current cell in
''' row and col. Function keys fill the third column of that recorded row. Submitting replaces the
''' whole table with the grid's contents and then reloads the grid.
''' </summary>
Public Class FrmCultureChamical
    ''' <summary>
    ''' Set by the cell events; until one fires both are 0, so function keys act on the first row.
    ''' </summary>
    Public row, col As Integer
    Private Sub FrmCultureChamical_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If (ADM = 1) Then
            filgrid()
        Else
            Me.Close()
        End If
    End Sub
    Public Sub filgrid()
        ' Clearing first means a reload never adds to old rows; an empty result leaves the grid
        ' empty.
        DgvChem.Rows.Clear()

        Dim qry As String = "select cChemical,cNormal,nsl from TblChemical order by nsl asc"
        Dim dt As DataTable = ClassCommon.return_dt(qry)
        If dt.Rows.Count > 0 Then
            DgvChem.Rows.Clear()
            For i As Integer = 0 To dt.Rows.Count - 1
                DgvChem.Rows.Add()
                DgvChem.Rows(i).Cells(0).Value = dt.Rows(i).Item(2) 's.no
                DgvChem.Rows(i).Cells(1).Value = dt.Rows(i).Item(0) 'chemical
                DgvChem.Rows(i).Cells(2).Value = dt.Rows(i).Item(1) 'normal
            Next
        End If
    End Sub
    ''' <summary>
    ''' Doubles single quotes so a value like O'Neil becomes O''Neil inside the quoted literal;
    ''' Nothing becomes an empty string.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As Object) As String
        Return Convert.ToString(value).Replace("'", "''")
    End Function
    Public Sub savedata()
        ' The table is emptied before inserting, so the grid becomes the whole stored list. With
        ' only the blank row left, the table stays empty and no message shows. The delete and the
        ' inserts run as one transaction, so a failed insert leaves the stored list as it was.
        Dim qry As String = "delete from TblChemical"
        Dim batch As String = "set xact_abort on; begin transaction; " & qry
        If DgvChem.Rows.Count > 1 Then
            ' Stops at Count - 2 to skip the trailing new-row placeholder; with 4 grid rows,
            ' indices 0 to 2 give 3 inserts.
            For i As Integer = 0 To DgvChem.Rows.Count - 2
                ' The nsl value comes from column 0, which the cell events renumber, so stored
                ' order follows grid position.
                qry = "insert into TblChemical (cChemical,cNormal,nsl)values('" & SqlText(DgvChem.Rows(i).Cells(1).Value) & "','" & _
                       SqlText(DgvChem.Rows(i).Cells(2).Value) & "','" & SqlText(DgvChem.Rows(i).Cells(0).Value) & "')"

                batch = batch & "; " & qry
            Next
        End If
        ClassCommon.execute_query(batch & "; commit transaction")
        If DgvChem.Rows.Count > 1 Then
            MsgBox("Value Updated Successfully!!")
            filgrid()
        End If
    End Sub


    Private Sub DgvChem_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgvChem.CellClick, DgvChem.CellEnter, DgvChem.CellContentClick
        ' Runs before the header check, so clicking a header also renumbers rows from 1, leaving
        ' out the placeholder row.
        For j As Integer = 0 To DgvChem.Rows.Count - 2
            DgvChem.Rows(j).Cells(0).Value = j + 1
        Next
        If e.RowIndex < 0 Then Exit Sub
        row = e.RowIndex
        col = e.ColumnIndex
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, TsmSubmit.Click, TlsSubmit.Click
        savedata()
    End Sub

    Private Sub DgvChem_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DgvChem.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The next row may be the placeholder, which can still be selected.
            If row < DgvChem.Rows.Count - 1 Then
                DgvChem.Rows(row + 1).Cells(2).Selected = True
            End If
        End If

        ' Writes to the recorded row, not necessarily the focused cell, since row changes only on
        ' cell events.
        If e.KeyCode = Keys.F1 Then
            DgvChem.Rows(row).Cells(2).Value = "R"
        ElseIf e.KeyCode = Keys.F2 Then
            DgvChem.Rows(row).Cells(2).Value = "S (+)"
        ElseIf e.KeyCode = Keys.F3 Then
            DgvChem.Rows(row).Cells(2).Value = "S (++)"
        ElseIf e.KeyCode = Keys.F4 Then
            DgvChem.Rows(row).Cells(2).Value = "S (+++)"
        ElseIf e.KeyCode = Keys.F5 Then
            DgvChem.Rows(row).Cells(2).Value = "S (++++)"
        ElseIf e.KeyCode = Keys.F6 Then
            DgvChem.Rows(row).Cells(2).Value = "IMS"
        End If

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        FRMHELP.Show()

    End Sub

    Private Sub ContactCybezoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactCybezoToolStripMenuItem.Click
        frmmridaz.ShowDialog()

    End Sub

End Class
