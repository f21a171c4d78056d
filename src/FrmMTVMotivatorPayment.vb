' Builds, saves, reloads, cancels and prints motivator payment vouchers. A referrer is picked, and
' its unpaid test entries (nMot '0') fill the MR list. Each MR added becomes a grid row whose
' motivation is the sum of its test cuts less discount and reduction. The grid events keep the MR,
' discount and motivation totals in step, and the payable amount follows as motivation minus TDS.
' Saving writes detail rows, stamps each test entry's nMot and inserts the header under the number
' in rid. Putting that number in TxtCRN reloads the voucher, and PrintPage draws it from the
' form's controls.
Imports System.Drawing.Printing
Public Class FrmMTVMotivatorPayment
    ''' <summary>
    ''' Header strings for the printed voucher. ReadInvoiceHead sets the six title lines to empty
    ''' before every drawing, so their centred lines are skipped; InvImage is drawn only when it
    ''' names an existing file.
    ''' </summary>
    Dim InvTitle, InvSubTitle1, InvSubTitle2, InvSubTitle3, INVSUBTITLE4, INVSUBTITLE5, InvImage, adfrm As String
    ''' <summary>
    ''' Filled by prnDocument_PrintPage from the page margins before drawing. CurrentY is the
    ''' running vertical position that SetOrderData advances block by block, and its final value
    ''' sets the paper height.
    ''' </summary>
    Private CurrentY, CurrentX, leftMargin, rightMargin, topMargin, bottomMargin As Integer
    Private InvoiceWidth, InvoiceHeight As Integer
    Private SellerName, SaleID As String
    Private SaleFreight, SubTotal As Decimal
    Dim ReadInvoice As Boolean
    Private InvTitleFont As New Font("Arial", 24, FontStyle.Regular) : Private InvTitleHeight As Integer
    Private InvSubTitleFont As New Font("Arial", 16, FontStyle.Regular) : Private InvSubTitleHeight As Integer
    Private InvoiceFont As New Font("Arial", 12, FontStyle.Regular)
    Private InvFont As New Font("Arial", 14, FontStyle.Regular)
    Private headfont As New Font("Arial", 12, FontStyle.Bold)
    Private hfnt As New Font("Arial", 10, FontStyle.Bold)
    Private pfont As New Font("Arial", 8, FontStyle.Regular)
    Dim InvoiceFontHeight As Integer
    Dim invfontheight, headfontheight, hfnthgt As Integer
    Dim TitleBrush As SolidBrush = New SolidBrush(Color.Black)
    Dim BlackBrush As SolidBrush = New SolidBrush(Color.Black)
    ''' <summary>
    ''' Voucher number from AutoID. SaveData writes it into every detail row and the header, and
    ''' BtnSave then puts it into TxtCRN to reload the saved voucher.
    ''' </summary>
    Dim rid As Integer = 0
    ''' <summary>
    ''' The form stays open only when ADM equals 1; any other value closes it at once. The lists are
    ''' filled before ClearData resets the entry fields.
    ''' </summary>
    Private Sub FrmMTVMotivatorPayment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If ADM = 1 Then
            LoadPayTo()
            LoadDoc()
            ClearData()
        Else
            Close()
        End If
    End Sub
    ''' <summary>
    ''' Resets the date to today, empties the grid and sets the year box from fyear of today.
    ''' Setting TxtFiYear raises TxtCRN_TextChanged, which with an empty number calls back here.
    ''' That second pass writes the same year text, so no further change event follows.
    ''' </summary>
    Sub ClearData()
        TxtCRN.Focus()
        DtDtae.Value = Now.Date
        TxtDate.Text = DtDtae.Text
        DgvAmtDetls.Rows.Clear()
        TxtFiYear.Text = fyear(Now.Date).ToString()
    End Sub
    ''' <summary>
    ''' Offers as payees the distinct names already stored on earlier vouchers; an empty table
    ''' leaves the list empty.
    ''' </summary>
    Sub LoadPayTo()
        CmbPayTo.Items.Clear()
        Dim dt As DataTable
        Dim str As String = "select distinct cPayTo from TblMotivatorVoucher"
        dt = ClassCommon.return_dt(str)
        If dt.Rows.Count > 0 Then
            For i As Integer = 0 To dt.Rows.Count - 1
                CmbPayTo.Items.Add(dt.Rows(i)(0))
            Next
        End If
    End Sub
    ''' <summary>
    ''' Lists each referrer that still has at least one test entry with nMot '0', meaning one not
    ''' yet on a voucher. It runs once at load, so the list is not refreshed after a save or a
    ''' cancel.
    ''' </summary>
    Sub LoadDoc()
        CmbRefferedBy.Items.Clear()
        Dim dt As DataTable
        Dim str As String = "select distinct cRefferedBy from TblPatientTestentry where nMot='0'"
        dt = ClassCommon.return_dt(str)
        If dt.Rows.Count > 0 Then
            For i As Integer = 0 To dt.Rows.Count - 1
                CmbRefferedBy.Items.Add(dt.Rows(i)(0))
            Next
        End If
    End Sub
    ''' <summary>
    ''' Lists the test ids for the chosen referrer that are unpaid (nMot '0') and have nok '1'. A
    ''' blank first item lets the choice return to empty. Because distinct covers the pair of id and
    ''' year, an id used in two years appears twice.
    ''' </summary>
    Sub LoadMrMotive()
        CmbMrMotivation.Items.Clear()
        Dim dt As DataTable
        ' SqlText doubles any single quote, so names containing an apostrophe stay inside the
        ' quoted literal.
        Dim str As String = "select distinct nTestId,nfiYear from TblPatientTestentry where cRefferedBy='" & SqlText(CmbRefferedBy.Text) & "' and nMot='0' and nok='1'"
        dt = ClassCommon.return_dt(str)
        If dt.Rows.Count > 0 Then
            CmbMrMotivation.Items.Add("")
            For i As Integer = 0 To dt.Rows.Count - 1
                CmbMrMotivation.Items.Add(dt.Rows(i)(0).ToString)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Shows the nNetPayable of the first matching unpaid entry. When nothing matches, such as for
    ''' a partly typed id, TxtAmount keeps its previous value.
    ''' </summary>
    Sub AddAmount()
        Dim dt As DataTable
        Dim str As String = "select nNetPayable,nfiyear from TblPatientTestentry where cRefferedBy='" & SqlText(CmbRefferedBy.Text) & "' and nTestId='" & SqlText(CmbMrMotivation.Text) & "' and nMot='0'"
        dt = ClassCommon.return_dt(str)
        If dt.Rows.Count > 0 Then
            TxtAmount.Text = dt.Rows(0)(0)
        End If
    End Sub
    Private Sub CmbMrMotivation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbMrMotivation.SelectedIndexChanged
        AddAmount()
    End Sub
    ''' <summary>
    ''' Adds one grid row for the chosen MR. Columns: 0 is the MR id, 1 is nTotalCharge, 2 is the
    ''' discount, 3 is the motivation, 4 is motivation plus reduction, 5 is the reduction and 6 is
    ''' the MR year. The totals are then recomputed and the MR is taken off the list.
    ''' </summary>
    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        Dim amtt, Discountt, Motivationn, amtd, Discount, motive As Double
        If CmbMrMotivation.Text = "" Then
            MsgBox("Please Fill Add MR For Motivation !")
            CmbMrMotivation.Focus()
        Else
            motive = 0
            Discount = 0
            amtd = 0
            Motivationn = 0
            Discountt = 0
            amtt = 0
            Dim Cut As Integer = 0
            Dim stc As Integer = 0
            Dim TCt As Integer = 0

            Dim Disc2t As Integer = 0
            Dim Str As String = ""
            Dim Red As Integer = 0
            Dim dt, dt1 As DataTable
            ' A blank reduction counts as 0. The KeyPress handler limits typing in this box to
            ' digits and control keys.
            If txtreduction.Text = "" Then
                Red = 0
            Else
                Red = CInt(txtreduction.Text)
            End If
            Str = "select nTotalCharge,cTestName,nDiscount,nfiyear from TblPatientTestentry  where nTestId='" & SqlText(CmbMrMotivation.Text) & "' and nMot='0'  and cRefferedBy='" & SqlText(CmbRefferedBy.Text) & "'"
            dt = return_dt(Str)
            If dt.Rows.Count > 0 Then
                ' Discount, charge and year come from the first matching entry only. Because they
                ' are stored into Integer variables, any fractional amount is rounded to a whole
                ' number.
                Disc2t = dt.Rows(0)(2)
                Cut = dt.Rows(0)(0)
                ' Adds the nCut of the test master row named by each matching entry; a test name
                ' with no master row adds nothing.
                For i As Integer = 0 To dt.Rows.Count - 1
                    Str = "select nCut from TblTestMaster where cTest='" & SqlText(dt.Rows(i)(1)) & "'"

                    dt1 = return_dt(Str)
                    If dt1.Rows.Count > 0 Then
                        stc = dt1.Rows(0)(0)
                        TCt = TCt + stc
                    End If
                Next
                ' Example: cuts of 200 and 150 with a discount of 50 and a reduction of 30 give
                ' 350 - 50 - 30 = 270, so column 3 holds 270 and column 4 holds 300. If the cuts
                ' sum to 60 instead, 60 - 50 - 30 = -20 is raised to 0, and column 4 then holds
                ' 30.
                TCt = TCt - Disc2t - Red
                If TCt < 0 Then
                    TCt = 0
                End If
                DgvAmtDetls.Rows.Add()
                ' The grid's last row is the empty new-row placeholder, so the row just added sits
                ' second from last. Every loop over the grid stops at Count - 2 for the same
                ' reason.
                Dim selr As Integer = DgvAmtDetls.Rows.Count - 2
                DgvAmtDetls.Rows(selr).Cells(0).Value = CmbMrMotivation.Text
                DgvAmtDetls.Rows(selr).Cells(1).Value = Cut
                DgvAmtDetls.Rows(selr).Cells(2).Value = Disc2t
                DgvAmtDetls.Rows(selr).Cells(3).Value = TCt
                DgvAmtDetls.Rows(selr).Cells(4).Value = TCt + Red
                DgvAmtDetls.Rows(selr).Cells(5).Value = Red
                DgvAmtDetls.Rows(selr).Cells(6).Value = dt.Rows(0)(3)
            End If
        End If
        ' Runs on both branches, so the totals are refreshed even when no MR was chosen.
        amtt = 0
        amtd = 0
        Discountt = 0
        Discount = 0
        Motivationn = 0
        motive = 0
        For i As Integer = 0 To DgvAmtDetls.Rows.Count - 2

            amtt = DgvAmtDetls.Rows(i).Cells(1).Value
            amtd = amtd + amtt

            Discountt = DgvAmtDetls.Rows(i).Cells(2).Value
            Discount = Discount + Discountt

            Motivationn = DgvAmtDetls.Rows(i).Cells(3).Value
            motive = motive + Motivationn
        Next
        TxtMrTotal.Text = amtd.ToString
        TxtDiscountTotal.Text = Discount.ToString
        TxtMotivTotal.Text = motive.ToString

        ' Removing the used id from the list keeps it from being added twice to this voucher.
        ' Items.Remove drops only the first matching entry, and clearing the text fires AddAmount
        ' on an empty id.
        Dim M As String = ""
        M = CmbMrMotivation.Text
        CmbMrMotivation.Text = ""
        CmbMrMotivation.Items.Remove(M)
        TxtAmount.Text = ""
        CmbMrMotivation.Focus()

    End Sub

    ''' <summary>
    ''' Typing an id fetches its amount just as picking one from the list does.
    ''' </summary>
    Private Sub CmbMrMotivation_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbMrMotivation.TextChanged
        AddAmount()
    End Sub
    ''' <summary>
    ''' Shared by the TDS and motivation boxes: payable is motivation minus TDS, with a blank box
    ''' read as 0. For example, 270 and 27 give 243. A TDS larger than the motivation gives a
    ''' negative payable.
    ''' </summary>
    Private Sub TxtTDSTotal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtTDSTotal.TextChanged, TxtMotivTotal.TextChanged
        Dim d As Double = 0
        If TxtMotivTotal.Text = "" Then
            d = 0
        Else
            d = CDbl(TxtMotivTotal.Text)
        End If
        Dim t As Double = 0
        If TxtTDSTotal.Text = "" Then
            t = 0
        Else
            t = CDbl(TxtTDSTotal.Text)
        End If
        Dim p As Double
        p = d - t
        TxtAmtPayable.Text = p.ToString
    End Sub
    ''' <summary>
    ''' Takes the largest nCRN for the current fiscal year and adds 1, or 1 when the year has none.
    ''' Numbering therefore restarts each year, and it is read at save time from the table.
    ''' </summary>
    Sub AutoID()
        Dim dt As DataTable
        Dim Str As String = "select isnull(max(nCRN),0)+1  from TblMotivatorVoucher where nYear='" & fyear(Now.Date).ToString & "'"
        dt = ClassCommon.return_dt(Str)
        If dt.Rows.Count > 0 Then
            rid = dt.Rows(0)(0)
        End If
    End Sub
    ''' <summary>
    ''' The guard needs a referrer, at least one real grid row (a count below 2 means only the
    ''' placeholder), and a payable amount that is neither blank nor "0". It returns False with a
    ''' message and writes nothing; on success rid holds the new number.
    ''' </summary>
    Function SaveData() As Boolean

        If CmbRefferedBy.Text = "" Or DgvAmtDetls.Rows.Count < 2 Or TxtAmtPayable.Text = "" Or TxtAmtPayable.Text = "0" Then
            MsgBox("Some fields are not filled properly")
            Return False
        End If


        ' The number is fetched just before the inserts, so all detail rows and the header share
        ' it.
        AutoID()
        Dim Str, Str1 As String
        For i As Integer = 0 To DgvAmtDetls.Rows.Count - 2

            ' Maps grid cells to detail columns: 4 to nMTotal, 5 to nReduction, 0 to cMRno, 1 to
            ' nAmount, 3 to nMotivation, 2 to nDiscount and 6 to nMRYear. cService is left blank,
            ' and intj gets CalDate of today.
            Str = "insert into TblAcMotivationVoucherDetails(nMTotal,nReduction,nCRN,nYear,cMRno,nAmount,nMotivation,cService,nDiscount,intj,nMRYear) values('" & SqlText(DgvAmtDetls.Rows(i).Cells(4).Value) & "','" & SqlText(DgvAmtDetls.Rows(i).Cells(5).Value) & "','" & rid & "','" & fyear(Now.Date) & "','" & SqlText(DgvAmtDetls.Rows(i).Cells(0).Value) & "','" & SqlText(DgvAmtDetls.Rows(i).Cells(1).Value) & "','" & SqlText(DgvAmtDetls.Rows(i).Cells(3).Value) & "','','" & SqlText(DgvAmtDetls.Rows(i).Cells(2).Value) & "','" & CalDate(Now.Date) & "','" & SqlText(DgvAmtDetls.Rows(i).Cells(6).Value) & "')"
            execute_query(Str)
            ' Writing CalDate of today into nMot takes the entry out of every nMot '0' query here,
            ' so it no longer appears for new vouchers. Cancelling writes '0' back.
            Str1 = "update TblPatientTestentry set nMot='" & CalDate(Now.Date) & "' where nTestId='" & SqlText(DgvAmtDetls.Rows(i).Cells(0).Value) & "' and nfiyear='" & SqlText(DgvAmtDetls.Rows(i).Cells(6).Value) & "' and nMot='0'   and cRefferedBy='" & SqlText(CmbRefferedBy.Text) & "'"
            execute_query(Str1)
        Next
        Dim Q As String = ""
        ' nBitActive '1' marks the voucher as active, and TxtCRN_TextChanged loads detail rows
        ' only for that value. cCancleDate starts out holding the voucher date, nHisab is '0', and
        ' cUID comes from UID.
        Q = "insert into TblMotivatorVoucher(nCRN,nYear,cDate,cPayTo,cReffBy,cNaration,nMRAmtTotal,nDiscountTotal,nMotiveTotal,nTDSTotal,nPayableAmt,nBitActive,intj,intj1,cCancleDate,nHisab,cUID) values('" & rid & "','" & fyear(Now.Date) & "','" & SqlText(TxtDate.Text) & "','" & SqlText(CmbPayTo.Text) & "','" & SqlText(CmbRefferedBy.Text) & "','" & SqlText(TxtNaration.Text) & "','" & SqlText(TxtMrTotal.Text) & "','" & SqlText(TxtDiscountTotal.Text) & "','" & SqlText(TxtMotivTotal.Text) & "','" & SqlText(TxtTDSTotal.Text) & "','" & SqlText(TxtAmtPayable.Text) & "','" & "1" & "','" & CalDate(Now.Date) & "','" & CalDate(Now.Date) & "','" & SqlText(TxtDate.Text) & "','" & "0" & "','" & SqlText(UID) & "')"
        execute_query(Q)
        MsgBox("Values Inserted Successfully !")
        Return True
    End Function
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If Not SaveData() Then Exit Sub
        ReadInvoice = False
        ' Writing the number raises TxtCRN_TextChanged, which clears the grid and reloads the
        ' voucher from the tables by this number and the year box; the voucher then prints with it.
        TxtCRN.Text = rid
        ' The preview draws from the controls that the reload has just refilled.
        DisplayInvoice()
        BtnReset.Focus()
    End Sub
    Private Sub BtnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReset.Click
        ClearData()
    End Sub
    ''' <summary>
    ''' Fires on every change to the number or the year box, including each keystroke. The grid is
    ''' cleared first, so an unknown number leaves it empty while the other fields keep their old
    ''' values. A cancelled voucher shows its header with no rows.
    ''' </summary>
    Private Sub TxtCRN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtCRN.TextChanged, TxtFiYear.TextChanged
        DgvAmtDetls.Rows.Clear()
        If TxtCRN.Text = "" Or TxtFiYear.Text = "" Then

            ClearData()
        Else
            Dim a As Integer
            Dim dt, dt1 As DataTable
            Dim Str As String = "select cDate,cPayTo,cReffBy,cNaration,nMrAmtTotal,nDiscountTotal,nMotiveTotal,nTDSTotal,nPayableAmt,nBitActive from TblMotivatorVoucher where nCRN='" & SqlText(TxtCRN.Text) & "' and nYear='" & SqlText(TxtFiYear.Text) & "'"
            dt = return_dt(Str)
            a = 0
            If dt.Rows.Count > 0 Then
                TxtDate.Text = dt.Rows(0)(0)
                CmbPayTo.Text = dt.Rows(0)(1)
                ' The referrer is added to the list when missing, so a voucher whose entries are
                ' all paid can still show its referrer.
                If Not CmbRefferedBy.Items.Contains(dt.Rows(0)(2)) Then CmbRefferedBy.Items.Add(dt.Rows(0)(2))
                CmbRefferedBy.Text = dt.Rows(0)(2)
                TxtNaration.Text = dt.Rows(0)(3)
                TxtMrTotal.Text = dt.Rows(0)(4)
                TxtDiscountTotal.Text = dt.Rows(0)(5)
                ' Setting the motivation and TDS boxes recomputes the payable amount, and the
                ' stored payable then overwrites it. The rows added below raise the grid events,
                ' which recompute the three totals from the loaded rows, and the payable follows
                ' from them.
                TxtMotivTotal.Text = dt.Rows(0)(6)
                TxtTDSTotal.Text = dt.Rows(0)(7)
                TxtAmtPayable.Text = dt.Rows(0)(8)
                a = CInt(dt.Rows(0)(9))
                If a = 1 Then
                    Str = "select cMRno,nAmount,nDiscount,nMotivation,nMTotal,nReduction,nMRYear from TblAcMotivationVoucherDetails where nCRN='" & SqlText(TxtCRN.Text) & "' and nYear='" & SqlText(TxtFiYear.Text) & "'"
                    dt1 = return_dt(Str)
                    If dt1.Rows.Count > 0 Then

                        For i As Integer = 0 To dt1.Rows.Count - 1

                            DgvAmtDetls.Rows.Add()
                            ' Rows(i) is the row just added, because each new row goes in before
                            ' the placeholder.
                            DgvAmtDetls.Rows(i).Cells(0).Value = dt1.Rows(i)(0)
                            DgvAmtDetls.Rows(i).Cells(1).Value = dt1.Rows(i)(1)
                            DgvAmtDetls.Rows(i).Cells(2).Value = dt1.Rows(i)(2)
                            DgvAmtDetls.Rows(i).Cells(3).Value = dt1.Rows(i)(3)
                            DgvAmtDetls.Rows(i).Cells(4).Value = dt1.Rows(i)(4)
                            DgvAmtDetls.Rows(i).Cells(5).Value = dt1.Rows(i)(5)
                            DgvAmtDetls.Rows(i).Cells(6).Value = dt1.Rows(i)(6)
                        Next
                    End If
                Else
                    MsgBox("This Voucher was cancled")
                End If
            Else

            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the same print preview as printreceipt.
    ''' </summary>
    Private Sub BtnPrint1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ReadInvoice = False
        DisplayInvoice()
    End Sub

    ''' <summary>
    ''' Clears the six title lines before each drawing; adfrm and InvImage are left as they are.
    ''' </summary>
    Private Sub ReadInvoiceHead()

        InvTitle = ""
        InvSubTitle1 = ""
        InvSubTitle2 = ""
        InvSubTitle3 = ""
        INVSUBTITLE4 = ""
        INVSUBTITLE5 = ""
    End Sub

    Private Sub SetInvoiceHead(ByVal g As Graphics)

    End Sub

    ''' <summary>
    ''' Draws the voucher from top to bottom in one pass. Each block advances CurrentY, and the
    ''' values come from the form's controls rather than the tables, so the print shows whatever is
    ''' on screen. The leftMargin and rightMargin fields must already be set by PrintPage.
    ''' </summary>
    Private Sub SetOrderData(ByVal g As Graphics)
        ReadInvoiceHead()
        CurrentY = 40
        CurrentX = leftMargin

        Dim Str As String

        Dim imgheight As Integer = 0
        ' The image is drawn at the top-left position only when the file exists.
        If System.IO.File.Exists(InvImage) Then
            Dim myImage As New Bitmap(InvImage)
            g.DrawImage(myImage, CurrentX, 40)
            imgheight = myImage.Height
        End If

        ' Line heights are measured on this Graphics, so spacing follows the device being drawn
        ' to.
        InvoiceFontHeight = Convert.ToInt32(InvoiceFont.GetHeight(g))
        InvTitleHeight = Convert.ToInt32(InvTitleFont.GetHeight(g))
        InvSubTitleHeight = Convert.ToInt32(InvSubTitleFont.GetHeight(g))
        invfontheight = Convert.ToInt32(InvFont.GetHeight(g))
        hfnthgt = Convert.ToInt32(hfnt.GetHeight(g))
        headfontheight = Convert.ToInt32(headfont.GetHeight(g))
        Dim X4 As Integer
        Dim sizetitle, sizesubtitle1, sizesubtitle2, sizesubtitle3, sizeinvsubtitle4, sizeinvsubtitle5, sizesubtitleadfrm As SizeF
        sizetitle = g.MeasureString(InvTitle, InvTitleFont)
        X4 = Convert.ToInt32(sizetitle.Width)

        sizesubtitle1 = g.MeasureString(InvSubTitle1, hfnt)
        Dim X1 As Integer = Convert.ToInt32(sizesubtitle1.Width)

        sizesubtitle2 = g.MeasureString(InvSubTitle2, hfnt)
        Dim X2 As Integer = Convert.ToInt32(sizesubtitle2.Width)

        sizesubtitle3 = g.MeasureString(InvSubTitle3, hfnt)
        Dim X3 As Integer = Convert.ToInt32(sizesubtitle3.Width)

        sizeinvsubtitle4 = g.MeasureString(INVSUBTITLE4, hfnt)
        Dim X5 As Integer = Convert.ToInt32(sizeinvsubtitle4.Width)

        sizeinvsubtitle5 = g.MeasureString(INVSUBTITLE5, hfnt)
        Dim X6 As Integer = Convert.ToInt32(sizeinvsubtitle5.Width)

        sizesubtitleadfrm = g.MeasureString(adfrm, InvSubTitleFont)
        Dim X7 As Integer = Convert.ToInt32(sizesubtitleadfrm.Width)

        ' Each line is centred across a fixed width of 850 rather than the margins. Example: a
        ' title 250 wide starts at (850 - 250) / 2 = 300.
        Dim RightShift4 As Integer = (850 - X4) / 2

        Dim RightShift1 As Integer = (850 - X1) / 2
        Dim RightShift2 As Integer = (850 - X2) / 2
        Dim RightShift3 As Integer = (850 - X3) / 2
        Dim RightShift5 As Integer = (850 - X5) / 2
        Dim RightShift6 As Integer = (850 - X6) / 2
        Dim RightShift7 As Integer = (850 - X7) / 2

        ' Subtitle 1 and the title sit at fixed heights of 16 and 47. CurrentY only places the
        ' lines after them.
        If InvSubTitle1 <> "" Then g.DrawString(InvSubTitle1, hfnt, TitleBrush, RightShift1, 16)
        If InvTitle <> "" Then
            CurrentY = CurrentY + 47
            g.DrawString(InvTitle, InvTitleFont, TitleBrush, RightShift4, 47)
        End If
        If INVSUBTITLE4 <> "" Then
            g.DrawString(INVSUBTITLE4, hfnt, TitleBrush, RightShift5, CurrentY)
        End If
        If INVSUBTITLE5 <> "" Then
            CurrentY = CurrentY + invfontheight
            g.DrawString(INVSUBTITLE5, hfnt, TitleBrush, RightShift6, CurrentY)
        End If
        If InvSubTitle2 <> "" Then
            CurrentY = CurrentY + invfontheight
            g.DrawString(InvSubTitle2, hfnt, TitleBrush, RightShift2, CurrentY)
        End If
        If InvSubTitle3 <> "" Then
            CurrentY = CurrentY + invfontheight
            g.DrawString(InvSubTitle3, hfnt, TitleBrush, RightShift3, CurrentY)
        End If
        CurrentY = CurrentY + invfontheight + 8


        Using linePen As New Pen(Brushes.Black, 2)
            g.DrawLine(linePen, CurrentX, CurrentY, rightMargin, CurrentY)
        End Using

        Dim strng As String = ""
        InvoiceFontHeight = Convert.ToInt32(InvoiceFont.GetHeight(g))

        CurrentY = CurrentY + 8
        CurrentX = leftMargin

        ' Labels start at the left margin, values at +150, the date label at +410 and the date at
        ' +500.
        strng = "No:  "
        g.DrawString(strng, headfont, BlackBrush, CurrentX, CurrentY)

        CurrentX = leftMargin + 150
        strng = TxtCRN.Text
        g.DrawString(strng, InvFont, BlackBrush, CurrentX, CurrentY)

        CurrentX = leftMargin + 410
        strng = "Date:  "
        g.DrawString(strng, headfont, BlackBrush, CurrentX, CurrentY)

        CurrentX = leftMargin + 500
        strng = TxtDate.Text
        g.DrawString(strng, InvFont, BlackBrush, CurrentX, CurrentY)

        CurrentY = CurrentY + invfontheight
        CurrentX = leftMargin
        strng = "Paid to:  "
        g.DrawString(strng, headfont, BlackBrush, CurrentX, CurrentY)

        CurrentX = leftMargin + 150
        strng = CmbPayTo.Text & " from Dr. " & CmbRefferedBy.Text
        g.DrawString(strng, InvFont, BlackBrush, CurrentX, CurrentY)

        CurrentY = CurrentY + invfontheight
        CurrentX = leftMargin
        strng = "In account of "
        g.DrawString(strng, headfont, BlackBrush, CurrentX, CurrentY)

        CurrentX = leftMargin + 150
        strng = "Motivator Payment "
        g.DrawString(strng, InvFont, BlackBrush, CurrentX, CurrentY)

        CurrentY = CurrentY + invfontheight
        CurrentX = leftMargin
        Dim st, st1 As String
        st = "Naration: Payment against"
        ' The narration names every MR id in the grid, each one after a comma.
        For i As Integer = 0 To DgvAmtDetls.Rows.Count - 2
            st = st & ", " & DgvAmtDetls.Rows(i).Cells(0).Value
        Next
        st1 = st

        ' Text longer than 65 characters is split into 65-character pieces; shorter text is drawn
        ' on one line. Both branches first add a gap of one line plus 8.
        If st1.Length > 65 Then
            CurrentY = CurrentY + InvoiceFontHeight + 8
            ' Each pass prints the next 65 characters, until none is left. A 150-character
            ' narration prints as lines of 65, 65 and 20.
            Do While st1.Length > 0
                Dim Arr As Integer
                If st1.Length > 65 Then
                    Arr = 65
                Else
                    Arr = st1.Length
                End If

                Dim M As String = st1.Remove(Arr, st1.Length - Arr)
                g.DrawString(M, InvoiceFont, BlackBrush, CurrentX, CurrentY)

                CurrentY += InvoiceFontHeight
                st1 = st1.Remove(0, Arr)
            Loop
        Else
            CurrentY = CurrentY + InvoiceFontHeight + 8
            g.DrawString(st1, InvoiceFont, BlackBrush, CurrentX, CurrentY)
        End If


        CurrentY = CurrentY + invfontheight + 8

        g.DrawLine(Pens.Black, leftMargin, CurrentY, rightMargin, CurrentY)


        CurrentX = leftMargin
        CurrentY = CurrentY + invfontheight + 8
        ' The amounts are printed exactly as the text boxes show them.
        Str = "Motivation Amount: RS: " & TxtMotivTotal.Text & "/- Only"
        g.DrawString(Str, InvoiceFont, BlackBrush, CurrentX, CurrentY)


        CurrentX = leftMargin
        CurrentY = CurrentY + invfontheight + 8
        Str = "TDS Amount: RS: " & TxtTDSTotal.Text & "/- Only"
        g.DrawString(Str, InvoiceFont, BlackBrush, CurrentX, CurrentY)


        CurrentX = leftMargin
        CurrentY = CurrentY + invfontheight + 8
        Str = "Payable Amount: RS: " & TxtAmtPayable.Text & "/- Only"
        g.DrawString(Str, InvoiceFont, BlackBrush, CurrentX, CurrentY)


        CurrentY = CurrentY + InvoiceFontHeight + 8
        g.DrawLine(Pens.Black, leftMargin, CurrentY, rightMargin, CurrentY)

        ' The extra 38 leaves space for hand signatures above the labels.
        CurrentY = CurrentY + InvoiceFontHeight + 38

        CurrentX = leftMargin + 500
        Str = "Auth. By " & UID
        g.DrawString(Str, headfont, BlackBrush, CurrentX, CurrentY)

        CurrentX = leftMargin
        Str = "Signature"
        g.DrawString(Str, headfont, BlackBrush, CurrentX, CurrentY)

        CurrentX = leftMargin + 250
        Str = "Checked By"
        g.DrawString(Str, headfont, BlackBrush, CurrentX, CurrentY)


        CurrentX = leftMargin
        CurrentY = CurrentY + InvoiceFontHeight + 4
        Str = "Voucher Generated by " & uids
        g.DrawString(Str, pfont, BlackBrush, CurrentX, CurrentY)


        ' After this step, CurrentY is read by PrintPage to size the paper.
        CurrentY = CurrentY + 150

    End Sub

    ''' <summary>
    ''' Shows the print dialog and prints only when OK is chosen. Any error is shown in full in a
    ''' message box.
    ''' </summary>
    Private Sub DisplayDialog()
        Try
            prnDialog.Document = prnDocument
            Dim result As DialogResult = prnDialog.ShowDialog()
            If result = DialogResult.OK Then prnDocument.Print()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' The preview calls PrintPage to render the voucher, and any error is shown in a message box.
    ''' </summary>
    Private Sub DisplayInvoice()

        prnPreview.Document = prnDocument
        Try
            prnPreview.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Prints straight to the document's current printer without a dialog.
    ''' </summary>
    Private Sub PrintReport()
        Try
            prnDocument.Print()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' The margins must be read before SetOrderData runs, because drawing starts from them.
    ''' HasMorePages is never set, so the voucher prints as one page.
    ''' </summary>
    Private Sub prnDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles prnDocument.PrintPage
        leftMargin = e.MarginBounds.Left
        rightMargin = e.MarginBounds.Right
        topMargin = e.MarginBounds.Top
        bottomMargin = e.MarginBounds.Bottom
        InvoiceWidth = e.MarginBounds.Width
        InvoiceHeight = e.MarginBounds.Height
        SetInvoiceHead(e.Graphics)
        SetOrderData(e.Graphics)

        'Adjust Paper height
        Dim rawPaper As New System.Drawing.Printing.PaperSize()
        ' PaperSize is measured in hundredths of an inch. A final CurrentY of 620 gives a page 900
        ' wide and 770 high. The page being drawn already has its settings, so this size applies
        ' to pages set up afterwards, such as the next preview or print.
        With rawPaper
            .RawKind = CInt(System.Drawing.Printing.PaperKind.Custom)
            .Width = 900
            .Height = CurrentY + 150
        End With

        prnDocument.DefaultPageSettings.PaperSize = rawPaper

    End Sub

    Private Sub BtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrint.Click
        printreceipt()
    End Sub
    ''' <summary>
    ''' Opens the preview for the voucher currently shown.
    ''' </summary>
    Sub printreceipt()

        ReadInvoice = False
        DisplayInvoice()
    End Sub

    ''' <summary>
    ''' Sums columns 1, 2 and 3 over all real rows into the three totals, with empty cells read as
    ''' 0. Setting TxtMotivTotal then recomputes the payable amount. This handler, the two row
    ''' handlers below and BtnAdd_Click hold the same loop, so a change must be made in all four.
    ''' </summary>
    Private Sub DgvAmtDetls_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgvAmtDetls.CellValueChanged
        Dim amtd, Discount, motive, amtt, Discountt, Motivationn As Double
        amtt = 0
        Discountt = 0
        Motivationn = 0
        amtd = 0
        Discount = 0
        motive = 0
        For i As Integer = 0 To DgvAmtDetls.Rows.Count - 2

            amtt = DgvAmtDetls.Rows(i).Cells(1).Value
            amtd = amtd + amtt

            Discountt = DgvAmtDetls.Rows(i).Cells(2).Value
            Discount = Discount + Discountt

            Motivationn = DgvAmtDetls.Rows(i).Cells(3).Value
            motive = motive + Motivationn
        Next
        TxtMrTotal.Text = amtd.ToString
        TxtDiscountTotal.Text = Discount.ToString
        TxtMotivTotal.Text = motive.ToString
    End Sub

    ''' <summary>
    ''' Fires when Rows.Add runs, before its cells are filled. The totals computed here leave out
    ''' the new row, and CellValueChanged corrects them as each cell is set.
    ''' </summary>
    Private Sub DgvAmtDetls_RowsAdded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles DgvAmtDetls.RowsAdded
        Dim amtd, Discount, motive, amtt, Discountt, Motivationn As Double
        amtt = 0
        Discountt = 0
        Motivationn = 0
        amtd = 0
        Discount = 0
        motive = 0
        For i As Integer = 0 To DgvAmtDetls.Rows.Count - 2

            amtt = DgvAmtDetls.Rows(i).Cells(1).Value
            amtd = amtd + amtt

            Discountt = DgvAmtDetls.Rows(i).Cells(2).Value
            Discount = Discount + Discountt

            Motivationn = DgvAmtDetls.Rows(i).Cells(3).Value
            motive = motive + Motivationn
        Next
        TxtMrTotal.Text = amtd.ToString
        TxtDiscountTotal.Text = Discount.ToString
        TxtMotivTotal.Text = motive.ToString
    End Sub

    ''' <summary>
    ''' Also fires when rows are deleted or cleared. A removed MR is not put back into the MR list.
    ''' </summary>
    Private Sub DgvAmtDetls_RowsRemoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DgvAmtDetls.RowsRemoved
        Dim amtd, Discount, motive, amtt, Discountt, Motivationn As Double
        amtt = 0
        Discountt = 0
        Motivationn = 0
        amtd = 0
        Discount = 0
        motive = 0
        For i As Integer = 0 To DgvAmtDetls.Rows.Count - 2

            amtt = DgvAmtDetls.Rows(i).Cells(1).Value
            amtd = amtd + amtt

            Discountt = DgvAmtDetls.Rows(i).Cells(2).Value
            Discount = Discount + Discountt

            Motivationn = DgvAmtDetls.Rows(i).Cells(3).Value
            motive = motive + Motivationn
        Next
        TxtMrTotal.Text = amtd.ToString
        TxtDiscountTotal.Text = Discount.ToString
        TxtMotivTotal.Text = motive.ToString
    End Sub

    ''' <summary>
    ''' TxtDate holds the date that is saved and printed, so it follows the picker's text.
    ''' </summary>
    Private Sub DtDtae_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DtDtae.ValueChanged
        TxtDate.Text = DtDtae.Text
    End Sub
    ''' <summary>
    ''' Picking a referrer reloads that referrer's unpaid MR list.
    ''' </summary>
    Private Sub CmbRefferedBy_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbRefferedBy.SelectedIndexChanged
        LoadMrMotive()
    End Sub

    ''' <summary>
    ''' Works on the voucher named by the number and year boxes, using the rows loaded into the
    ''' grid. Detail rows are deleted, each MR's nMot goes back to '0' so it can be paid again, and
    ''' the header is marked inactive. A voucher with no grid rows only gets its header updated.
    ''' </summary>
    Private Sub BtnCancle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancle.Click
        Dim result As DialogResult = MessageBox.Show("Do You Want To Cancle This Voucher !!", "CONFIRMATION", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
        If result = DialogResult.OK Then
            Dim Str, Str1, Str2 As String
            For i As Integer = 0 To DgvAmtDetls.Rows.Count - 2

                Str2 = "Delete from TblAcMotivationVoucherDetails  where nCRN='" & SqlText(TxtCRN.Text) & "' and nYear='" & SqlText(TxtFiYear.Text) & "'"
                execute_query(Str2)
                ' Matches on MR id, year and referrer without the nMot condition, so it clears
                ' whatever date the save wrote.
                Str = "update TblPatientTestentry set nMot='0' where nTestId='" & SqlText(DgvAmtDetls.Rows(i).Cells(0).Value) & "' and nfiyear='" & SqlText(DgvAmtDetls.Rows(i).Cells(6).Value) & "'   and cRefferedBy='" & SqlText(CmbRefferedBy.Text) & "'"
                execute_query(Str)
            Next

            ' nBitActive '0' makes a reload show the cancelled message; intj1 and cCancleDate
            ' receive today's date.
            Str1 = "update TblMotivatorVoucher set nBitActive='0',intj1='" & CalDate(Now.Date) & "',cCancleDate='" & Now.Date & "' where nCRN='" & SqlText(TxtCRN.Text) & "' and nYear='" & SqlText(TxtFiYear.Text) & "'"
            execute_query(Str1)
            MsgBox("Values Cancled Successfully !")
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Shared by five boxes: digits and control keys such as Backspace pass through, and every
    ''' other key is swallowed.
    ''' </summary>
    Private Sub txtreduction_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtreduction.KeyPress, TxtTDSTotal.KeyPress, TxtAmtPayable.KeyPress, TxtCRN.KeyPress, TxtFiYear.KeyPress
        If Char.IsNumber(e.KeyChar) = True Or Char.IsControl(e.KeyChar) = True Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub

    'Doubles single quotes so a value can be placed inside a quoted SQL literal
    Private Function SqlText(ByVal value As Object) As String
        ' Concatenating with an empty string turns numbers and Nothing into text before the quotes
        ' are doubled.
        Dim s As String = "" & value
        Return s.Replace("'", "''")
    End Function
End Class
