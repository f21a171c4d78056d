Imports System.IO

Public Class ExportTests
    ''' <summary>
    ''' Points PRINELIA_EXCEL_DIR at a new, uniquely named temp folder, runs the export, expects
    ''' only the completion message, then reads the one file written and deletes the folder; Single
    ''' throws if the export wrote no file or several.
    ''' </summary>
    Friend Shared Function Export(ByVal action As Action) As String()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "prinelia-export-" & Guid.NewGuid().ToString("N"))
        Environment.SetEnvironmentVariable("PRINELIA_EXCEL_DIR", folder)
        Using d As New Dialogs
            action()
            Assert.Equal({"Export to Excel Complete"}, d.Texts)
        End Using
        Dim lines() As String = File.ReadAllLines(Directory.GetFiles(folder).Single())
        Directory.Delete(folder, True)
        Return lines
    End Function

    <Fact>
    Public Sub PathoCounterExportWritesTitlesHeaderAndRows()
        TestDb.Reset()
        PatientRegistrationTests.AddMasters()
        PatientRegistrationTests.Register("Ram", "Dr A", Now, "", "CBC")
        PatientRegistrationTests.Register("Sita", "Dr B", Now, "", "CBC")
        Dim counter As New FrmPathTestCount
        counter.Show()
        counter.CmbTest.Text = "CBC"
        counter.Button1.PerformClick()
        Dim lines() As String = Export(Sub() counter.ExportToExcelToolStripMenuItem.PerformClick())
        ' Seven lines: the title sits at index 2 and the header at index 4, so the data rows are
        ' at indexes 5 and 6.
        Assert.Equal(7, lines.Length)
        Assert.Equal("Report of CBC between " & counter.DtpDateFrom.Text & " to " & counter.DtPDateTo.Text, lines(2).Split(","c)(0))
        Assert.Equal("S/L,Date,Test Id,Test Name,Cost", lines(4))
        ' Dates are written as dd/MMM/yyyy, and the test id is the receipt number, 1 then 2, with
        ' CBC's rate of 200.
        Assert.Equal("1," & Format(Now, "dd/MMM/yyyy") & ",1,CBC,200", lines(5))
        Assert.Equal("2," & Format(Now, "dd/MMM/yyyy") & ",2,CBC,200", lines(6))
        counter.Close()
    End Sub
End Class
