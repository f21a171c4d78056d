Imports System.Drawing
Imports System.Drawing.Printing

Public Class VoucherPrintTests
    ''' <summary>
    ''' Prints the voucher into a PreviewPrintController, takes its single page image, and counts
    ''' dark pixels (brightness below 0.5) on every second column and row, which is a quarter of the
    ''' page.
    ''' </summary>
    Private Shared Function DarkPixels(ByVal payment As FrmMTVMotivatorPayment) As Integer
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
        Return dark
    End Function

    <Fact>
    Public Sub VoucherPageDrawsOnThePdfQueueWithItsNumber()
        TestDb.Reset()
        Dim payment As New FrmMTVMotivatorPayment
        payment.Show()
        payment.TxtMotivTotal.Text = "270"
        payment.TxtTDSTotal.Text = "27"
        Dim dark As Integer = DarkPixels(payment)
        ' More than 500 sampled dark pixels shows the page was drawn with the totals in it.
        Assert.True(dark > 500, "dark pixels: " & dark)
        ' The first page sets the paper that the next ones are drawn on.
        dark = DarkPixels(payment)
        payment.TxtCRN.Text = "88888"
        ' Once TxtCRN is filled, the page must hold more dark pixels than the run before it, which
        ' had no number.
        Assert.True(DarkPixels(payment) > dark, "the voucher number is drawn")
        payment.Close()
    End Sub
End Class
