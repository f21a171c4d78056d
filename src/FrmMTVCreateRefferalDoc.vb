''' <summary>
''' Maintains the TblDoc table of doctor names and their From values, in a form that stays open only
''' when ADM equals 1. Saving looks up the typed name: a match rewrites its From, and a miss takes
''' the next id from AutoID through the shared rid field, then inserts a row stamped with UID.
''' Typing or picking a name copies its id into TxtId, and TxtId's change handler fills the name and
''' From back from the table. Deletes go by TxtId, and each save or delete reloads the grid from a
''' fresh query.
''' </summary>
Public Class FrmMTVCreateRefferalDoc
    ''' <summary>
    ''' Holds the id that AutoID computes; AddUpdate reads it straight after calling AutoID, so
    ''' those two calls must stay in that order.
    ''' </summary>
    Dim rid As Integer = 0
    Private Sub FrmMTVCreateRefferalDoc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If ADM = 1 Then
            Call Loadgridview()
        Else
            Me.Close()
        End If

    End Sub

    Sub AddUpdate()
        Dim sql As String = ""
        Dim dt As DataTable
        Dim query As String
        query = "select cDocName from TblDoc where cDocName='" & Replace(CmbName.Text, "'", "''") & "' "
        dt = return_dt(query)

        If dt.Rows.Count > 0 Then
            ' A name already there takes the typed From as its update.
            execute_query("update TblDoc set cFrom=@p0 where cDocName=@p1", TxtFrom.Text, CmbName.Text)
            MsgBox("Updated Successfully")
            Loadgridview()
        Else
            Call AutoID()

            sql = "insert into TblDoc( nDocId,cDocName,cFrom,cUID ) values('" & rid & "','" & Replace(CmbName.Text, "'", "''") & "','" & Replace(TxtFrom.Text, "'", "''") & "' ,'" & Replace(UID, "'", "''") & "')"
            execute_query(sql)
            MsgBox("Inserted Successfully")
            ' Setting TxtId fires TxtId_TextChanged, which reloads the name and From of the new
            ' row.
            TxtId.Text = rid.ToString
            Loadgridview()
        End If
    End Sub

    Private Sub BtnAdUpdt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdUpdt.Click
        Call AddUpdate()
    End Sub

    Private Sub TxtId_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtId.TextChanged
        Dim d As DataTable
        Dim q As String
        q = "select cDocName,cFrom from TblDoc where nDocId='" & Replace(TxtId.Text, "'", "''") & "'"
        d = return_dt(q)

        If d.Rows.Count > 0 Then
            ' Setting CmbName here raises CmbName_TextChanged, which looks the name up and writes
            ' its id back to TxtId.
            CmbName.Text = d.Rows(0)(0)
            TxtFrom.Text = d.Rows(0)(1)
        End If
    End Sub

    Sub AutoID()
        Dim qu As String
        Dim dt As DataTable

        ' The next id is one past the current maximum, or 1 on an empty table because isnull turns
        ' the null max into 0; ids 3 and 7 give 8.
        qu = "select isnull(max(nDocId),0)+ 1 from TblDoc"
        dt = return_dt(qu)

        If dt.Rows.Count > 0 Then
            rid = dt.Rows(0)(0)
        End If

    End Sub

    Private Sub CmbName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbName.SelectedIndexChanged
        Dim dt As DataTable
        Dim s As String

        s = "select nDocId from TblDoc where cDocName='" & Replace(CmbName.Text, "'", "''") & "'"
        dt = return_dt(s)

        If dt.Rows.Count > 0 Then
            TxtId.Text = dt.Rows(0)(0)
        End If

    End Sub

    ''' <summary>
    ''' Runs on every keystroke, so TxtId follows the typed text only once it matches a stored name;
    ''' a new name leaves the previous id in place.
    ''' </summary>
    Private Sub CmbName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbName.TextChanged
        Dim dt As DataTable
        Dim s As String

        s = "select nDocId from TblDoc where cDocName='" & Replace(CmbName.Text, "'", "''") & "'"
        dt = return_dt(s)

        If dt.Rows.Count > 0 Then
            TxtId.Text = dt.Rows(0)(0)
        End If


    End Sub

    Sub Loadgridview()
        Dim s As String
        Dim dt As DataTable

        s = "select nDocId as[Doctor Id],cDocName as [Doctor],cFrom as [From] from TblDoc"
        dt = return_dt(s)

        If dt.Rows.Count > 0 Then
            DgvDoc.DataSource = dt

        End If
    End Sub

    Private Sub TlsReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TlsReset.Click
        ' TxtId is not cleared, so a later delete still targets the last id shown.
        CmbName.Text = ""
        TxtFrom.Text = ""
    End Sub

    Sub DelData()
        ' Only an empty id is refused; any other text reaches the delete, and a positive result
        ' from execute_query counts as a deletion.
        If TxtId.Text = "" Then
            MsgBox("Please Insert ID First ! ")
            Exit Sub
        End If
        Dim q As String

        q = "delete from TblDoc where nDocId='" & Replace(TxtId.Text, "'", "''") & "'"
        If execute_query(q) > 0 Then
            MsgBox("Deleted Successfully !")
        Else
            MsgBox("No Doctor With This ID !")
        End If
        ' Unbound first, so a grid left with no doctor shows none.
        DgvDoc.DataSource = Nothing
        Loadgridview()

    End Sub

    Private Sub TlsDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TlsDelete.Click
        Call DelData()
    End Sub

    Private Sub TsmDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TsmDelete.Click
        Call DelData()
    End Sub


    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
