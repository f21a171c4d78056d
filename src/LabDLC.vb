''' <summary>
''' Collects five percentage values and a base count, shows each percentage's share of that count,
''' and saves the set as one report row. The percentages, their derived absolutes and TLC live in
''' shared variables. Each box's TextChanged handler rewrites those variables as the user types.
''' DLCS records whether an accepted set exists: Load refills the boxes from the shared values when
''' it is 1, check sets it to 1, and Escape resets it to 0. Grid row rnow on FrmTestReport shows
''' "Done" or blank to match, and submitdata writes the boxes' text to TblPathReport for repid and
''' repyear.
''' </summary>
Public Class LabDLC

    ''' <summary>
    ''' Each percentage box follows this pattern: empty text counts as 0, and the absolute is the
    ''' percentage times TLC over 100. For example, 60 with TLC 8000 gives 4800, shown in the paired
    ''' box.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If TextBox1.Text = "" Then
            NEU = 0
        Else
            NEU = Val(TextBox1.Text)
        End If
        NEUABS = NEU * TLC / 100
        TextBox6.Text = NEUABS
    End Sub

    Private Sub DLC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' TLC is written before the percentage boxes so their TextChanged handlers compute
        ' absolutes from it. Writing TextBox11 also reruns its handler, which parses TLC back from
        ' the text.
        TextBox11.Text = TLC
        If DLCS = 1 Then
            TextBox1.Text = NEU
            TextBox2.Text = LYM
            TextBox3.Text = MON
            TextBox4.Text = EOS
            TextBox5.Text = BAS
            TextBox11.Text = TLC
            check()
            TextBox1.Focus()
        Else
            ' The percentage boxes are cleared while the old TLC still holds, and only then does
            ' clearing TextBox11 set TLC to 0.
            TextBox2.Text = ""
            TextBox3.Text = ""
            TextBox4.Text = ""
            TextBox5.Text = ""
            TextBox11.Text = ""
            TextBox1.Text = ""
            TextBox1.Focus()
        End If
        TextBox1.Focus()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If TextBox2.Text = "" Then
            LYM = 0
        Else
            LYM = Val(TextBox2.Text)
        End If
        LYMABS = LYM * TLC / 100
        TextBox7.Text = LYMABS
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        If TextBox3.Text = "" Then
            MON = 0
        Else
            MON = Val(TextBox3.Text)
        End If
        MONABS = MON * TLC / 100
        TextBox8.Text = MONABS
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        If TextBox4.Text = "" Then
            EOS = 0
        Else
            EOS = Val(TextBox4.Text)
        End If
        EOSABS = EOS * TLC / 100
        TextBox9.Text = EOSABS
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        If TextBox5.Text = "" Then
            BAS = 0
        Else
            BAS = Val(TextBox5.Text)
        End If
        BASABS = BAS * TLC / 100
        TextBox10.Text = BASABS
    End Sub
    ''' <summary>
    ''' Recomputes all five rows from the boxes and accepts only when the percentages sum to 100,
    ''' to six decimal places. Then it sets DLCS to 1 and hides the form rather than closing it. Otherwise the form
    ''' stays open with a message.
    ''' </summary>
    Private Sub check()
        If TextBox1.Text = "" Then
            ' Writing 0 into an empty box fires its TextChanged handler, which also recomputes
            ' that row.
            TextBox1.Text = 0
            NEU = 0
        Else
            ' Val reads the number the text starts with, and 0 when there is none.
            NEU = Val(TextBox1.Text)
        End If
        NEUABS = NEU * TLC / 100
        TextBox6.Text = NEUABS

        If TextBox2.Text = "" Then
            TextBox2.Text = 0
            LYM = 0
        Else
            LYM = Val(TextBox2.Text)
        End If
        LYMABS = LYM * TLC / 100
        TextBox7.Text = LYMABS

        If TextBox3.Text = "" Then
            TextBox3.Text = 0
            MON = 0
        Else
            MON = Val(TextBox3.Text)
        End If
        MONABS = MON * TLC / 100
        TextBox8.Text = MONABS

        If TextBox4.Text = "" Then
            TextBox4.Text = 0
            EOS = 0
        Else
            EOS = Val(TextBox4.Text)
        End If
        EOSABS = EOS * TLC / 100
        TextBox9.Text = EOSABS

        If TextBox5.Text = "" Then
            TextBox5.Text = 0
            BAS = 0
        Else
            BAS = Val(TextBox5.Text)
        End If
        BASABS = BAS * TLC / 100
        TextBox10.Text = BASABS

        Dim total As Double
        total = NEU + LYM + MON + EOS + BAS
        ' Rounding to six places absorbs floating-point error, so 33.3333333 + 33.3333333 +
        ' 33.3333334 is accepted.
        If Math.Round(total, 6) = 100 Then
            DLCS = 1
            ' Hide keeps the form instance and its box contents alive for the next showing.
            Me.Hide()
        Else
            MsgBox("CHECK THE VALUES !!")
        End If
        TextBox1.Focus()
    End Sub
    Private Function SqlText(ByVal value As String) As String
        ' Doubles single quotes so the value can sit inside a quoted SQL literal.
        Return Replace(value, "'", "''")
    End Function
    Public Sub submitdata()
        Dim str_insert As String

        ' Deleting any existing row for this report, year and test before inserting replaces the
        ' stored set rather than adding another.
        str_insert = "delete from tblpathreport where ctest='DIFFERENTIAL LEUCOCYTE COUNT' and nRepId='" & SqlText(repid) & "' and nYear='" & SqlText(repyear) & "'"
        ClassCommon.execute_query(str_insert)

        ' fld1 to fld5 take the percentage boxes, fld6 to fld10 the absolutes and fld11 the TLC
        ' box, all stored as the text shown.
        str_insert = "insert into TblPathReport (nRepId,nYear,cTest,fld1,fld2,fld3,fld4,fld5,fld6,fld7,fld8,fld9,fld10,fld11,cUid) values ('" & SqlText(repid) & "','" & SqlText(repyear) & "','DIFFERENTIAL LEUCOCYTE COUNT','" & SqlText(TextBox1.Text) & "','" & SqlText(TextBox2.Text) & "','" & SqlText(TextBox3.Text) & "','" & SqlText(TextBox4.Text) & "','" & SqlText(TextBox5.Text) & "','" & SqlText(TextBox6.Text) & "','" & SqlText(TextBox7.Text) & "','" & SqlText(TextBox8.Text) & "','" & SqlText(TextBox9.Text) & "','" & SqlText(TextBox10.Text) & "','" & SqlText(TextBox11.Text) & "','" & SqlText(UID) & "')"
        ClassCommon.execute_query(str_insert)

    End Sub
    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged
        If TextBox11.Text = "" Then
            TLC = 0
        Else
            ' CDbl raises an exception on non-numeric text, where Val would give 0. Changing TLC
            ' does not refresh the absolute boxes until a percentage box changes or check runs.
            TLC = CDbl(TextBox11.Text)
        End If
    End Sub
    ''' <summary>
    ''' Enter moves focus to the next tab stop, wrapping to the first. TextBox5 is not listed
    ''' because its own handler treats Enter as accept.
    ''' </summary>
    Private Sub TextBox11_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox11.KeyDown, TextBox4.KeyDown, TextBox3.KeyDown, TextBox2.KeyDown, TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If
        If e.KeyCode = Keys.Escape Then
            DLCS = 0
            ' Escape discards the accepted state and blanks column 2 of grid row rnow before
            ' closing.
            FrmTestReport.DgvTestReport.Rows(rnow).Cells(2).Value = ""
            Me.Close()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    Private Sub TextBox5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox5.KeyDown
        If e.KeyCode = Keys.Enter Then
            check()
            ' Only an accepted set marks the grid row Done. After a rejected set, the form stays
            ' open and the row is left unchanged.
            If DLCS = 1 Then FrmTestReport.DgvTestReport.Rows(rnow).Cells(2).Value = "Done"
        End If
        If e.KeyCode = Keys.Escape Then
            DLCS = 0
            FrmTestReport.DgvTestReport.Rows(rnow).Cells(2).Value = ""
            Me.Close()
        End If
    End Sub
    Private Sub DLC_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Focus returns to the first percentage box each time the form is reactivated.
        TextBox1.Focus()
    End Sub
End Class
