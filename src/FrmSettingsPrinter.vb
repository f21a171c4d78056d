''' <summary>
''' Keeps one printer settings record in TblPrinter: loading fills the form from its first row,
''' typing inches fills the pixel box at 96 pixels per inch, and saving updates the row or inserts
''' the first one.
''' </summary>
Public Class FrmSettingsPrinter

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim nAligned As Integer = 0
        ' The check box is stored in nAlg as 1 or 0.
        If CheckBox1.Checked = True Then
            nAligned = 1
        Else
            nAligned = 0
        End If
        Dim Sql As String
        Sql = "select * from TblPrinter"
        Dim Dt As DataTable
        Dt = ClassCommon.return_dt(Sql)
        ' With no filter, the update rewrites every row; an insert happens only when the table is
        ' empty.
        If Dt.Rows.Count > 0 Then
            Sql = "update TblPrinter set nPix='" & Replace(TxtPixel.Text, "'", "''") & "',nLine='" & Replace(TxtLine.Text, "'", "''") & "',nAlg='" & nAligned & "'"
            ClassCommon.execute_query(Sql)
        Else
            Sql = "insert into TblPrinter (nPix,nLine,nAlg)values('" & Replace(TxtPixel.Text, "'", "''") & "','" & Replace(TxtLine.Text, "'", "''") & "','" & nAligned & "')"
            ClassCommon.execute_query(Sql)
        End If
    End Sub

    Private Sub TxtInches_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtInches.TextChanged
        ' Blank or non-numeric input leaves the pixel box unchanged.
        If TxtInches.Text = "" OrElse Not IsNumeric(TxtInches.Text) Then
            Exit Sub
        End If
        Dim nInches As Double = 0
        nInches = CDbl(TxtInches.Text)
        Dim nPixels As Integer = 0
        ' Assigning the Double to an Integer rounds, e.g. 2.5 inches gives 240 and 1.01 gives 97.
        nPixels = nInches * 96
        TxtPixel.Text = nPixels
    End Sub

    Private Sub FrmSettingsPrinter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim Sql As String
        Sql = "select * from TblPrinter"
        Dim Dt As DataTable
        Dt = ClassCommon.return_dt(Sql)
        Dim nAli As Integer
        Dim nPix As Integer
        Dim nLin As Integer
        Dim dInch As Double
        nAli = 0
        nPix = 0
        dInch = 0
        nLin = 0
        ' With no rows, every box shows 0 and the check box is cleared.
        If Dt.Rows.Count > 0 Then
            ' Columns are read by position, so select * must return nPix, nLine, nAlg in that
            ' order.
            nAli = Dt.Rows(0).Item(2)
            nPix = Dt.Rows(0).Item(0)
            nLin = Dt.Rows(0).Item(1)
        End If
        dInch = nPix / 96
        ' This raises TxtInches_TextChanged, which fills the pixel box before the next line sets
        ' it from the stored value.
        TxtInches.Text = dInch
        TxtPixel.Text = nPix
        TxtLine.Text = nLin
        If nAli = 1 Then
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False
        End If
    End Sub
End Class
