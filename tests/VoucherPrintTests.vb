Imports System.Drawing
Imports System.Drawing.Printing

Public Class VoucherPrintTests
    <Fact>
    Public Sub VoucherPageDrawsOnThePdfQueue()
        TestDb.Reset()
        Dim payment As New FrmMTVMotivatorPayment
        payment.Show()
        payment.TxtMotivTotal.Text = "270"
        payment.TxtTDSTotal.Text = "27"
        Dim preview As New PreviewPrintController
        payment.prnDocument.PrintController = preview
        payment.prnDocument.Print()
        Dim page As Bitmap = preview.GetPreviewPageInfo().Single().Image
        Dim dark As Integer = 0
        For x As Integer = 0 To page.Width - 1 Step 2
            For y As Integer = 0 To page.Height - 1 Step 2
                If page.GetPixel(x, y).GetBrightness() < 0.5 Then dark += 1
            Next
        Next
        Assert.True(dark > 500, "dark pixels: " & dark)
        payment.Close()
    End Sub
End Class
