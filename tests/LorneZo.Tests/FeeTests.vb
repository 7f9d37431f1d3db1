''' <summary>Service Fees (frmFeeSvc) and MCO Fees (frmFeeMCO, frmCC), and the clsBkg card rules they use.</summary>
Public Class FeeTests

    ''' <summary>
    ''' Today's date as two-digit day plus abbreviated month, computed once when the class loads.
    ''' The expected segment and MCO lines embed it, so they match only what the forms write on the
    ''' same day.
    ''' </summary>
    Private Shared ReadOnly Today5 As String = Format(Today, "ddMMM")

    ''' <summary>The PNR as the terminal holds it now (the fee forms end without ER).</summary>
    Private Shared Function CurrentPnr() As String
        ' Opens a new HostSession for each call. It sends RT with the second argument True and
        ' returns the reply text, which callers normalise (CRLF to LF, trailing blanks trimmed)
        ' before comparing.
        Return New k1aHostToolKit.HostSession().Send("RT", True).Text
    End Function

    ''' <summary>The entries and typed text from the fee form's PNR display on.</summary>
    Private Shared Function Entries(host As TestHost) As String()
        ' Bracketed lines are dropped, then everything before the first "> RT" line is skipped.
        ' This removes the main window's start-up reads, so the first item is the fee form's RT
        ' display, followed by the sent "> " entries and the "~ " typed text.
        Return host.TranscriptLines().
            Where(Function(l) Not l.StartsWith("[")).SkipWhile(Function(l) Not l.StartsWith("> RT")).ToArray()
    End Function

    ''' <summary>
    ''' Clicking starts the modal chain that the driver's handlers answer. AssertClean then runs on
    ''' that same driver before the Using block disposes it, so every fee run is checked on its own.
    ''' </summary>
    Private Shared Sub Run(btn As Button, drv As ModalDriver)
        btn.PerformClick()
        drv.AssertClean()
    End Sub

    <Fact>
    Public Sub Service_fees_one_per_passenger_by_card_then_cash()
        Using host As New TestHost()
            Dim main = host.StartMain()
            Using drv = New ModalDriver(20).On(Of LorneZo.frmFeeSvc)(
                Sub(f)
                    ' The form opens with 25.00 already in the amount. Only the passenger, card
                    ' and segment options are filled in before OK.
                    Assert.Equal("25.00", f.txtFeeAmt.Text)
                    f.cboPax.SelectedItem = "1"
                    f.cboPayMethod.SelectedItem = "CC Merchant"
                    f.txtCCType.Text = "VI" : f.txtCCNum.Text = "4111111111111111" : f.txtCCExp.Text = "0829"
                    f.cbxInclSeg.Checked = True
                    f.btnOk.PerformClick()
                End Sub).OnMessageBox(DialogResult.OK, "Service Fee added")
                Run(main.btnFeeSVC, drv)
            End Using
            ' The second fee, for passenger 2 in cash, keeps the first one; the amount is left empty once.
            Using drv = New ModalDriver(20).OnMessageBox(DialogResult.No, "Old Service Fees exist").On(Of LorneZo.frmFeeSvc)(
                Sub(f)
                    ' The amount is cleared first, so OK shows the required-amount message and the
                    ' form stays open for the valid second attempt. The "No" answer queued above
                    ' keeps fee 1 in the PNR.
                    f.txtFeeAmt.Text = ""
                    f.btnOk.PerformClick()
                    Assert.Equal("Amount is required", f.lblErr.Text)
                    f.txtFeeAmt.Text = "25.00"
                    ' Choosing the 2nd fee is what turns MS51S into MS52S in the expected element
                    ' 13.
                    f.cboWhichFee.SelectedItem = "2nd"
                    f.cboPax.SelectedItem = "2"
                    f.btnOk.PerformClick()
                End Sub).OnMessageBox(DialogResult.OK, "Service Fee added")
                Run(main.btnFeeSVC, drv)
            End Using
            Assert.True(main.Visible)
            ' Expected tail of the PNR after both runs. Fee 1 (card) left four elements: an RM
            ' line with the full card, an RIS amount line, an RIU line with the card masked, and
            ' an RU1A text segment. Fee 2 (cash) left only the RM and RIS lines, each tagged /P2.
            Assert.EndsWith(String.Join(vbLf, {
                " 9 RM *MS51S*VCBTFEE *TT9 *TF25.00 *SG *FPVI4111111111111111 *XP0829 *CP4/P1",
                "10 RIS 25.00-Service Fee/P1",
                "11 RIU VI4111XXXXXXXX1111/0829/P1",
                "12 RU1A HK1MIA" & Today5 & "/Service Fee",
                "13 RM *MS52S*VCBTFEE *TT9 *TF25.00 *SG *FPCash/P2",
                "14 RIS 25.00-Service Fee/P2"}), CurrentPnr().Replace(vbCrLf, vbLf).TrimEnd())
        End Using
    End Sub

    <Fact>
    Public Sub Old_service_fees_of_the_default_vendor_are_deleted_before_the_new_one()
        Using host As New TestHost()
            ' Seeds the PNR before the main window reads it. Elements 9 to 11 are an earlier fee
            ' under the same VC as the new one; element 12 is a fee under another VC.
            File.AppendAllLines(Path.Combine(host.Dir, "pnr.txt"), {" 9 RM *MS51S*VCBTFEE *TT9 *TF25.00 *SG *FPCash/P1", "10 RIS 25.00-Service Fee/P1",
                   "11 RIU CHECK/P1", "12 RM *MS51S*VCONLINE *TT9 *TF10.00 *SG *FPCash"})
            Dim main = host.StartMain()
            ' Answering Yes to the old-fees prompt lets the form delete the earlier fee before
            ' adding the 30.00 check payment.
            Using drv = New ModalDriver(20).OnMessageBox(DialogResult.Yes, "Old Service Fees exist").On(Of LorneZo.frmFeeSvc)(
                Sub(f)
                    f.txtFeeAmt.Text = "30.00"
                    f.cboPayMethod.SelectedItem = "Check"
                    f.btnOk.PerformClick()
                End Sub).OnMessageBox(DialogResult.OK, "Service Fee added")
                Run(main.btnFeeSVC, drv)
            End Using
            ' No passenger chosen: no /P on any line.
            Assert.Equal({"> RTY,B,F", "> XE10,11,9", "~ RM*MS51S*VCBTFEE *TT9 *TF30.00 *SG *FPCheck;",
                          "> RM*MS51S*VCBTFEE *TT9 *TF30.00 *SG *FPCheck;RIS30.00-Service Fee", "> RIUCHECK"}, Entries(host))
            ' After the three deletions the other vendor's remark moves up from 12 to 9, and the
            ' new RIU lands at 12. Because every /P1 was on the deleted elements and no passenger
            ' was chosen, no /P1 remains.
            Dim pnr = CurrentPnr()
            Assert.Contains(" 9 RM *MS51S*VCONLINE", pnr)
            Assert.EndsWith("12 RIU CHECK", pnr.TrimEnd())
            Assert.DoesNotContain("/P1", pnr)
        End Using
    End Sub

    <Fact>
    Public Sub MCO_fees_one_per_passenger_paid_by_the_PNR_card()
        Using host As New TestHost()
            Dim main = host.StartMain()
            Using drv = New ModalDriver(20).On(Of LorneZo.frmFeeMCO)(
                Sub(f)
                    ' The form preselects 25.00 and passenger 1, so OK alone is enough for the
                    ' first MCO.
                    Assert.Equal("25.00", f.txtFeeAmt.Text)
                    Assert.Equal("1", f.cboPsgrAssoc.SelectedItem)
                    f.btnOk.PerformClick()
                End Sub).OnMessageBox(DialogResult.OK, "Service Fee added")
                Run(main.btnFeeMco, drv)
            End Using
            Using drv = New ModalDriver(20).On(Of LorneZo.frmFeeMCO)(
                Sub(f)
                    ' Same validation pattern as the service fee: an empty amount gives the error
                    ' and keeps the form open, then passenger 2 is chosen for the second MCO.
                    f.txtFeeAmt.Text = ""
                    f.btnOk.PerformClick()
                    Assert.Equal("Amount is required", f.lblErr.Text)
                    f.txtFeeAmt.Text = "25.00"
                    f.cboPsgrAssoc.SelectedItem = "2"
                    f.btnOk.PerformClick()
                End Sub).OnMessageBox(DialogResult.OK, "Service Fee added")
                Run(main.btnFeeMco, drv)
            End Using
            Assert.True(main.Visible)
            ' The expected MCO entry without its passenger number; the checks below append 1 or 2.
            Dim mco = "IMCXDARC" & Today5 & "/USD25.00/*Service Fee/**-*TT9/P"
            ' Skip(4) passes over the first run's entries. The second run sends RT, the MCO for
            ' P2, RTM, and then an FP copied from the PNR's card with /L11. That link points at
            ' the new MCO, which becomes element 11 because the first MCO and its FP already fill
            ' 9 and 10.
            Assert.Equal({"> RTN,M,F", "> " & mco & "2", "> RTM", "> FPCCVI4111111111111111/0829/L11"}, Entries(host).Skip(4))
            ' Each MCO is followed by its own FP line, linked by /L to that MCO's element number:
            ' /L9 for P1 and /L11 for P2.
            Assert.EndsWith(String.Join(vbLf, {
                " 9 MCO XD ARC" & Today5 & "/USD25.00/*Service Fee/**-*TT9/P1",
                "10 FP CCVI4111111111111111/0829/L9",
                "11 MCO XD ARC" & Today5 & "/USD25.00/*Service Fee/**-*TT9/P2",
                "12 FP CCVI4111111111111111/0829/L11"}), CurrentPnr().Replace(vbCrLf, vbLf).TrimEnd())
        End Using
    End Sub

    <Fact>
    Public Sub An_issued_MCO_fee_is_deleted_and_a_cash_PNR_takes_the_card_typed_in()
        Using host As New TestHost()
            ' Rewrites the PNR. Lines naming the second passenger are dropped, only the first
            ' seven remaining lines are kept, any FP line becomes cash at element 6, and an issued
            ' MCO (with an FA line) is added as element 7.
            Dim p = Path.Combine(host.Dir, "pnr.txt")
            ' One passenger (so no /P), paid in cash, with an issued MCO fee.
            File.WriteAllLines(p, File.ReadAllLines(p).Where(Function(l) Not l.Contains("SMITH/MARY")).Take(7).
                               Select(Function(l) If(l.Contains(" FP "), " 6 FP CASH", l)).
                               Concat({" 7 MCO XD ARC01DEC/USD25.00/*Service Fee/**-*TT9 FA 890-1234567890/DTXD"}))
            Dim main = host.StartMain()
            ' Yes answers the issued-MCO prompt, then Yes answers the missing card prompt. frmCC
            ' therefore opens before frmFeeMCO, and the card typed there becomes the FP.
            Using drv = New ModalDriver(20).OnMessageBox(DialogResult.Yes, "Previously issued MCO Fee").
                    OnMessageBox(DialogResult.Yes, "CC FOP not found").On(Of LorneZo.frmCC)(
                Sub(f)
                    ' A three-digit expiry is refused with a message starting with the expiry
                    ' text; 0829 then passes.
                    f.txtCCType.Text = "AX" : f.txtCCNum.Text = "378282246310005" : f.txtCCExp.Text = "829"
                    f.btnOk.PerformClick()
                    Assert.StartsWith("CC Expire Date is required", f.lblErr.Text)
                    f.txtCCExp.Text = "0829"
                    f.btnOk.PerformClick()
                End Sub).On(Of LorneZo.frmFeeMCO)(
                Sub(f)
                    ' With a single passenger no association is preselected, so the MCO entry
                    ' carries no /P suffix.
                    Assert.Equal(-1, f.cboPsgrAssoc.SelectedIndex)
                    f.txtFeeAmt.Text = "40.00"
                    f.btnOk.PerformClick()
                End Sub).OnMessageBox(DialogResult.OK, "Service Fee added")
                Run(main.btnFeeMco, drv)
            End Using
            ' XE7 deletes the issued MCO first. The new MCO then takes element 7, and that is why
            ' the FP built from the typed card links with /L7.
            Assert.Equal({"> RTN,M,F", "> XE7", "> IMCXDARC" & Today5 & "/USD40.00/*Service Fee/**-*TT9", "> RTM",
                          "> FPCCAX378282246310005/0829/L7"}, Entries(host))
            Assert.DoesNotContain("FA 890-", CurrentPnr())
        End Using
    End Sub

    <Fact>
    Public Sub Without_a_PNR_the_MCO_fee_stops_at_once()
        Using host As New TestHost()
            ' Without pnr.txt the RT display returns no PNR.
            File.Delete(Path.Combine(host.Dir, "pnr.txt"))
            Dim main = host.StartMain()
            ' Only the not-found box is handled. The fee form never opens, and Entries shows that
            ' nothing beyond RT was sent.
            Using drv = New ModalDriver(20).OnMessageBox(DialogResult.OK, "PNR Not found")
                Run(main.btnFeeMco, drv)
            End Using
            Assert.True(main.Visible)
            Assert.Equal({"> RTN,M,F"}, Entries(host))
        End Using
    End Sub

    <Fact>
    Public Sub Card_rules_mask_expiry_and_form_of_payment()
        Dim bkg As New LorneZo.clsBkg
        ' Masking keeps the first four and last four digits and puts an X over each digit between
        ' them. A 16-digit number gets 8 X; a 15-digit number gets 7 X.
        Assert.Equal("4111XXXXXXXX1111", bkg.mask_cc("4111111111111111"))
        Assert.Equal("3782XXXXXXX0005", bkg.mask_cc("378282246310005"))

        ' Expiry is MMyy. The current month and a date a year ahead count as valid; last month
        ' does not.
        Dim thisMonth = Format(Today, "MMyy"), lastMonth = Format(Today.AddMonths(-1), "MMyy")
        Assert.True(bkg.CkXpDate(thisMonth))
        Assert.True(bkg.CkXpDate(Format(Today.AddYears(1), "MMyy")))
        Assert.False(bkg.CkXpDate(lastMonth))
        ' Month 13 is refused, and so is a three-digit text.
        Assert.False(bkg.CkXpDate("1399"))
        Assert.False(bkg.CkXpDate("829"))

        ' The text frmFeeMCO hands over: the FP element with its number cut off.
        Assert.Equal("CCVI4111111111111111/0829", bkg.ParseFOPLine(" FP CCVI4111111111111111/0829"))
        ' An expired card keeps its number, but its expiry is replaced by four spaces.
        Assert.Equal("CCVI4111111111111111/    ", bkg.ParseFOPLine(" FP CCVI4111111111111111/" & lastMonth))
        Assert.Equal("CASH", bkg.ParseFOPLine(" FP CASH"))
        ' With a split payment only the part before '+' is kept.
        Assert.Equal("CASH", bkg.ParseFOPLine(" FP CASH+CCVI4111111111111111"))
        ' A trailing /P passenger tag is removed.
        Assert.Equal("CHECK", bkg.ParseFOPLine(" FP CHECK/P2"))
        ' Empty input gives empty output rather than an error.
        Assert.Equal("", bkg.ParseFOPLine(""))
        ' ParseCCFOP keeps the type, number and expiry and drops what follows the second slash.
        Assert.Equal("CCAX378282246310005/0829", bkg.ParseCCFOP("CCAX378282246310005/0829/N12345"))
        ' A card text without an expiry part yields the error text instead of throwing.
        Assert.Equal("Invalid CC FOP", bkg.ParseCCFOP("CCVI41111111"))
    End Sub
End Class
