''' <summary>
''' Checks that FrmSettingsPrinter stores the inch, line and checkbox values, shows them again on a
''' new form and keeps them in a single TblPrinter row.
''' </summary>
Public Class PrinterSettingTests
    <Fact>
    Public Sub SetStoresTheValuesAndASecondSetUpdatesTheOneRow()
        TestDb.Reset()
        Dim form As New FrmSettingsPrinter
        form.Show()
        form.TxtInches.Text = "1.5"
        form.TxtLine.Text = "40"
        form.CheckBox1.Checked = True
        form.Button1.PerformClick()
        form.Close()

        form = New FrmSettingsPrinter
        form.Show()
        ' The pixel value is worked out from the inches: 1.5 × 96 = 144.
        Assert.Equal("144", form.TxtPixel.Text)
        Assert.Equal("1.5", form.TxtInches.Text)
        Assert.Equal("40", form.TxtLine.Text)
        Assert.True(form.CheckBox1.Checked)
        form.TxtLine.Text = "50"
        form.Button1.PerformClick()
        form.Close()

        Dim dt As DataTable = ClassCommon.return_dt("select nPix,nLine,nAlg from TblPrinter")
        ' The second Set updates the existing row instead of adding one.
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal(50, CInt(dt.Rows(0)(1)))
    End Sub
End Class
