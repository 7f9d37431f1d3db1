''' <summary>The Cruise and Tour invoices, from their buttons through frmMain's chain of dialogs to the PNR.</summary>
Public Class CruiseTourTests

    ''' <summary>Ticks the boxes and radio buttons given, then clicks the button.</summary>
    Private Shared Sub Tick(btn As Button, ParamArray boxes As ButtonBase())
        ' Each box is set before the click so the button's handler reads the final state. Anything
        ' passed that is neither a RadioButton nor a CheckBox fails the DirectCast.
        For Each b In boxes
            If TypeOf b Is RadioButton Then DirectCast(b, RadioButton).Checked = True Else DirectCast(b, CheckBox).Checked = True
        Next
        ' The click comes after every box is ticked, so a dialog that checks its options on OK
        ' sees all of them at once.
        btn.PerformClick()
    End Sub

    ''' <summary>
    ''' A valid cruise that later PNR lines are matched against: 5 to 12 March is 12 − 5 = 7 nights,
    ''' which appears as "7 night cruise" and "*SD05Mar27 *ED12Mar27". The 2 passengers give "HK2"
    ''' and "*NP2", and the cabin, deck and confirmation reappear in the "RII" remarks.
    ''' </summary>
    Private Shared Sub FillCruise(f As LorneZo.frmCruise)
        ' The line code shows up as "*VCSWC" and as "SUNWAVE CRUISES". Index 1 picks the second
        ' ship in the list, which the first test reads back as "SUNWAVE MERIDIAN".
        f.cboCruiseLine.SelectedValue = "SWC"
        f.cboShips.SelectedIndex = 1
        f.txtNumPax.Text = "2"
        f.txtSegCity.Text = "MIA"
        f.txtDebarkCity.Text = "MIA"
        f.dtpDep.Value = New Date(2027, 3, 5)
        f.dtpRet.Value = New Date(2027, 3, 12)
        f.txtCabin.Text = "8123"
        f.txtDeck.Text = "Lido"
        f.txtConf.Text = "AB12"
    End Sub

    ''' <summary>
    ''' A valid tour: 10 to 17 April is 17 − 10 = 7 nights, giving "7 night tour". "GWV" appears as
    ''' "*VCGWV" and "GLOBEWAY VACATIONS", and "MAP" is written as "Tour includes 2 meals per day".
    ''' </summary>
    Private Shared Sub FillTour(f As LorneZo.frmTour)
        f.cboTourCo.SelectedValue = "GWV"
        f.txtNumPax.Text = "2"
        f.txtArrCity.Text = "CUN"
        f.dtpDep.Value = New Date(2027, 4, 10)
        f.dtpRet.Value = New Date(2027, 4, 17)
        f.txtConf.Text = "GW778"
        f.txtHotel.Text = "Playa Grande"
        f.cboMP.Text = "MAP"
    End Sub

    ''' <summary>A deposit by check with the balance due on 5 January 2027.</summary>
    Private Shared Sub Deposit(f As LorneZo.frmPayment, amount As String, final As String)
        ' The amount received becomes the "*TF" of the deposit block and the "Deposit Paid" line.
        ' The final amount becomes "*FA", and the final invoice later pays exactly that sum.
        f.txtAmtRcvd.Text = amount
        f.txtFA.Text = final
        ' The 200.00 written as "*FC200.00" is what the final-payment block later carries as
        ' "*CM$200.00".
        f.txtFC.Text = "200.00"
        ' Index 1 is written to the PNR as CHECK ("*FPCHECK", "RIU CHECK").
        f.cboPayMethod.SelectedIndex = 1
        ' Appears as "*FD05Jan27" and "due by January 5 2027". OK is clicked last, after every
        ' field is set.
        f.dtpFD.Value = New Date(2027, 1, 5)
        f.btnOK.PerformClick()
    End Sub

    ''' <summary>
    ''' The answers a user gives each dialog of the chains when nothing else is asked of them: a
    ''' deposit, no client details, the product only, no insurance, no packages or transfers, a fare,
    ''' the invoice entry. A test puts its own rules first.
    ''' </summary>
    Private Shared Function Chain(drv As ModalDriver) As ModalDriver
        ' Each dialog gets one default answer, so a whole invoice can run from its button to the
        ' end. The defaults agree with each other: a 2000.00 fare less a 500.00 deposit leaves the
        ' 1500.00 final amount. Only the message box with the text "Commission is zero" is
        ' answered, with Yes. Callers pass a driver that already holds their own rules.
        Return drv.On(Of LorneZo.frmInvType)(Sub(f) f.btnDep.PerformClick()) _
            .On(Of LorneZo.frmDelRmks)(Sub(f) f.btnOK.PerformClick()) _
            .On(Of LorneZo.frmCliOpts)(Sub(f) Tick(f.btnOk, f.rdoNoCliInfo)) _
            .On(Of LorneZo.frmCruiseOnly)(Sub(f) Tick(f.btnOk, f.rdoCruiseOnly)) _
            .On(Of LorneZo.frmTourOnly)(Sub(f) Tick(f.btnOk, f.rdoTourOnly)) _
            .On(Of LorneZo.frmCruise)(Sub(f)
                                          FillCruise(f)
                                          f.btnOk.PerformClick()
                                      End Sub) _
            .On(Of LorneZo.frmTour)(Sub(f)
                                        FillTour(f)
                                        f.btnOk.PerformClick()
                                    End Sub) _
            .On(Of LorneZo.frmInsOpts)(Sub(f) Tick(f.btnOk, f.rdoBtnNoIns)) _
            .On(Of LorneZo.frmPrePostOpts)(Sub(f) f.btnOk.PerformClick()) _
            .On(Of LorneZo.frmTfrOpt)(Sub(f) Tick(f.btnOk, f.rdoNoTfr)) _
            .On(Of LorneZo.frmPricing)(Sub(f)
                                           ' Only the cruise or tour fare is set here. Taxes,
                                           ' surcharges and discounts stay empty unless a test
                                           ' sets them.
                                           f.txtFare.Text = "2000.00"
                                           f.btnOk.PerformClick()
                                       End Sub) _
            .On(Of LorneZo.frmPayment)(Sub(f) Deposit(f, "500.00", "1500.00")) _
            .OnMessageBox(DialogResult.Yes, "Commission is zero") _
            .On(Of LorneZo.frmCruAccting)(Sub(f) f.btnOK.PerformClick()) _
            .On(Of LorneZo.frmTurAccting)(Sub(f) f.btnOK.PerformClick()) _
            .On(Of LorneZo.frmInvCmd)(Sub(f) f.btnOk.PerformClick()) _
            .On(Of LorneZo.frmSending)(Sub(f) f.btnOk.PerformClick())
    End Function

    ''' <summary>
    ''' Transcript lines starting with "&gt; " are the entries sent, and Substring(2) strips that
    ''' marker. Tests then count or filter entries such as "INVJ", "XE12" or "RFLORNEZO;ER".
    ''' </summary>
    Private Shared Function Entries(host As TestHost) As String()
        Return host.TranscriptLines().
            Where(Function(l) l.StartsWith("> ")).Select(Function(l) l.Substring(2)).ToArray()
    End Function

    ''' <summary>The PNR's elements without their numbers.</summary>
    Private Shared Function Elements(host As TestHost) As String()
        ' Lines are split on CRLF or LF and blank ones are dropped. The file's first line is
        ' skipped. Substring(2) then TrimStart strips the element number: " 9 RM ..." becomes " RM
        ' ..." then "RM ...", and "10 RM ..." becomes the same way "RM ...". A three-digit number
        ' would leave its last digit behind.
        Return host.Pnr().Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries).Skip(1).
            Select(Function(l) l.Substring(2).TrimStart("."c, " "c)).ToArray()
    End Function

    ''' <summary>Each expected element stands in the PNR, in this order.</summary>
    Private Shared Sub InOrder(host As TestHost, ParamArray expected As String())
        ' The list is searched once per expected prefix. Each search begins after the previous
        ' match, so the order is enforced.
        Dim els = Elements(host).ToList()
        Dim at = -1
        For Each x In expected
            ' Matching is by prefix, so expected strings may stop early, as in "RM
            ' *MS91*FA2271.00". An expected string listed twice needs two distinct elements.
            Dim i = els.FindIndex(at + 1, Function(el) el.StartsWith(x))
            ' FindIndex returns -1 when nothing matches, and -1 is never greater than at. The
            ' failure message lists every element to show what the PNR did hold.
            Assert.True(i > at, "not found in order: " & x & vbLf & String.Join(vbLf, els))
            ' For example, a match at index 3 makes the next search start at index 4.
            at = i
        Next
    End Sub

    ''' <summary>
    ''' The deposit run adds a pre-cruise package, insurance remarks and a discount. Fare 2000 +
    ''' taxes 150 − discount 100 = 2050, and 2050 − deposit 500 = 1550 final. A second run on the
    ''' same PNR pays that 1550 as the final.
    ''' </summary>
    <Fact>
    Public Sub Cruise_deposit_with_a_pre_cruise_hotel_then_the_final_payment_reach_the_PNR()
        Using host As New TestHost()
            Dim main = host.StartMain()
            ' The handlers fill these so the assertions can check them after the chain has closed
            ' every dialog.
            Dim err = "", ships = ""
            TestHost.Run(main.btnCruise, Chain(New ModalDriver(40) _
                .On(Of LorneZo.frmCruise)(Sub(f)
                                              FillCruise(f)
                                              ' GetItemText gives each item's display text, so the
                                              ' joined list shows the ship names exactly as the
                                              ' combo shows them.
                                              ships = String.Join("|", f.cboShips.Items.Cast(Of Object).Select(AddressOf f.cboShips.GetItemText))
                                              ' Departure and return on the same day, one hour
                                              ' apart, must still be refused.
                                              f.dtpDep.Value = New Date(2027, 3, 5, 9, 0, 0)
                                              f.dtpRet.Value = New Date(2027, 3, 5, 10, 0, 0)
                                              f.btnOk.PerformClick()
                                              ' DialogResult None shows the OK click did not close
                                              ' the form, so the same handler can correct the date
                                              ' and click again.
                                              err = f.lblErr.Text & " " & f.DialogResult.ToString()
                                              ' Restoring 12 March gives the 7-night cruise that
                                              ' the expected PNR lines assume.
                                              f.dtpRet.Value = New Date(2027, 3, 12)
                                              f.btnOk.PerformClick()
                                          End Sub) _
                .On(Of LorneZo.frmInsOpts)(Sub(f) Tick(f.btnOk, f.rdoInsRmks)) _
                .On(Of LorneZo.frmInsRmk)(Sub(f) f.btnOk.PerformClick()) _
                .On(Of LorneZo.frmPrePostOpts)(Sub(f) Tick(f.btnOk, f.cbxPre)) _
                .On(Of LorneZo.frmPreCruise)(Sub(f)
                                                 ' 4 to 5 March is the night before the 5 March
                                                 ' sailing, and appears as "from Mar 4, 2027 to Mar
                                                 ' 5, 2027".
                                                 f.txtBoxPrePkg.Text = "at the Bayfront Hotel"
                                                 f.dtpDep.Value = New Date(2027, 3, 4)
                                                 f.dtpRet.Value = New Date(2027, 3, 5)
                                                 ' 150 per person, chosen by rboBtnPer, times the 2
                                                 ' passengers gives "RIA 300.00-MPre Cruise Package",
                                                 ' while the remark keeps "150.00 per person".
                                                 f.txtAmt.Text = "150"
                                                 Tick(f.btnOk, f.rdoHtlShpIncl, f.rboBtnPer)
                                             End Sub) _
                .On(Of LorneZo.frmPricing)(Sub(f)
                                               f.txtFare.Text = "2000.00"
                                               f.txtTaxes.Text = "150.00"
                                               ' Ticking cbxDiscount is what brings up frmDiscounts
                                               ' after pricing.
                                               Tick(f.btnOk, f.cbxDiscount)
                                           End Sub) _
                .On(Of LorneZo.frmDiscounts)(Sub(f)
                                                 f.txtDisc1Amt.Text = "100"
                                                 f.btnOk.PerformClick()
                                             End Sub) _
                .On(Of LorneZo.frmPayment)(Sub(f) Deposit(f, "500.00", "1550.00"))))
            Assert.Equal("Return Date Must be later than Depart Date None", err)
            Assert.Equal("SUNWAVE HARMONY|SUNWAVE MERIDIAN", ships)
            ' The main form must still be shown after the first invoice, since the second run
            ' clicks its cruise button again.
            Assert.True(main.Visible)
            ' Only the invoice type changes, to Final. Every other answer comes from Chain, and
            ' the deposit's data carries over to give the "*TT5 *TF1550.00 *CM$200.00" block.
            TestHost.Run(main.btnCruise, Chain(New ModalDriver(40).On(Of LorneZo.frmInvType)(Sub(f) f.btnFinal.PerformClick())))
            ' The deposit block uses "*TT4" and the final block "*TT5". The "RM *MS91 *FPCHECK"
            ' prefix is listed twice because each invoice writes its own.
            InOrder(host, "RU1A HK2MIA05Mar*CRUISE/7 night cruise on SUNWAVE CRUISES SUNWAVE MERIDIAN departing from MIAMI on March 5 2027",
                    "RII Price is Cruise Only", "RII Confirmation number is AB12", "RII Cabin number is 8123 on the Lido Deck",
                    "RII Returning to MIAMI on March 12 2027", "RII Your pre-cruise package at the Bayfront Hotel",
                    "RII ....is from Mar 4, 2027 to Mar 5, 2027", "RII Hotel to ship transfers are included",
                    "RII Pre Cruise package price is 150.00 per person", "RIA 300.00-MPre Cruise Package",
                    "RII PLEASE RECONFIRM ALL FLIGHTS 72 HOURS BEFORE DEPARTURE", "RII A VALID PASSPORT IS REQUIRED",
                    "RII THANK YOU FOR CHOOSING BAYSIDE TRAVEL", "RIA 2000.00-MCruise Total", "RIA 150.00-MMisc. Cruise Charges",
                    "RIA -100.00-MAgency Discount",
                    "RM *MS91S *RMCruise *VCSWC *TT4 *TF500.00 *CM$0.00 *ITMIA *SD05Mar27 *ED12Mar27 *CFAB12",
                    "RM *MS91 *FPCHECK", "RM *MS91*FA1550.00 *FC200.00 *FD05Jan27",
                    "RII Final Payment of $1550.00 is due by January 5 2027", "RIA -500.00-MDeposit Paid by CHECK", "RIU CHECK",
                    "RM *MS91S *RMCruise *VCSWC *TT5 *TF1550.00 *CM$200.00 *ITMIA *SD05Mar27 *ED12Mar27 *CFAB12 *NP2",
                    "RM *MS91 *FPCHECK", "RIA -1550.00-MFinal Paid by CHECK", "RIU CHECK")
            ' One "INVJ" is sent per invoice run, so two runs give exactly two.
            Assert.Equal(2, Entries(host).Count(Function(e) e = "INVJ"))
        End Using
    End Sub

    ''' <summary>
    ''' 89.50 insurance per person for two passengers gives 179.00. Breakdown pricing of 2 adults at
    ''' 900.00 gives 1800.00, and 1800 − deposit 400 = 1400 final. The insurance is paid on its own
    ''' line, "-179.00-M Paid by Check", outside the deposit and the final.
    ''' </summary>
    <Fact>
    Public Sub Tour_deposit_with_insurance_for_two_then_the_final_payment_reach_the_PNR()
        Using host As New TestHost()
            Dim main = host.StartMain()
            Dim err = "", dateErr = "", cityErr = "", calcErr = ""
            TestHost.Run(main.btnTour, Chain(New ModalDriver(40) _
                .On(Of LorneZo.frmTour)(Sub(f)
                                            FillTour(f)
                                            f.dtpRet.Value = New Date(2027, 4, 10, 10, 0, 0)
                                            f.btnOk.PerformClick()
                                            ' This tour form reports a bad date through its
                                            ' ErrorProvider on dtpRet rather than a label.
                                            ' DialogResult None shows it stayed open.
                                            dateErr = f.errProv.GetError(f.dtpRet) & " " & f.DialogResult.ToString()
                                            f.dtpRet.Value = New Date(2027, 4, 17)
                                            f.btnOk.PerformClick()
                                        End Sub) _
                .On(Of LorneZo.frmInsOpts)(Sub(f) Tick(f.btnOk, f.rdoBtn3ptyIns)) _
                .On(Of LorneZo.frmIns3Pty)(Sub(f)
                                               f.cboVendor.SelectedIndex = 1
                                               f.txtTtlPrice.Text = "89.50"
                                               f.txtComm.Text = "10"
                                               f.cboPayMethod.SelectedIndex = 1
                                               ' The first OK runs without a confirmation number
                                               ' and must be refused. Its message is kept before
                                               ' the number is filled in and OK is clicked again.
                                               Tick(f.btnOk, f.rboBtnPer)
                                               err = f.lblErr.Text
                                               f.txtConf.Text = "P77"
                                               f.btnOk.PerformClick()
                                           End Sub) _
                .On(Of LorneZo.frmPricing)(Sub(f)
                                               f.txtFare.Text = "1800.00"
                                               f.rdoBkdwn.Checked = True
                                               f.txtNumAdts.Text = "2" : f.txtPPAdt.Text = "900.00"
                                               ' Calc fills in the breakdown from adults times the
                                               ' per-adult price. The price is then cleared to show
                                               ' that OK checks the fields again rather than
                                               ' trusting the earlier calculation.
                                               f.btnCalc.PerformClick()
                                               f.txtPPAdt.Text = "" ' the price taken out again
                                               f.btnOk.PerformClick()
                                               calcErr = f.lblErr.Text & " " & f.DialogResult.ToString()
                                               f.txtPPAdt.Text = "900.00"
                                               f.btnOk.PerformClick()
                                           End Sub) _
                .On(Of LorneZo.frmPayment)(Sub(f) Deposit(f, "400.00", "1400.00"))))
            Assert.Equal("Confirmation/Policy Number required", err)
            Assert.Equal("Missing value None", calcErr)
            ' The final run keeps the default chain except for the Final choice and this
            ' accounting handler.
            TestHost.Run(main.btnTour, Chain(New ModalDriver(40).On(Of LorneZo.frmInvType)(Sub(f) f.btnFinal.PerformClick()) _
                .On(Of LorneZo.frmTurAccting)(Sub(f)
                                                  ' The tour choice is moved to "3rd" and back to
                                                  ' "1st" before the segment city is cleared. The
                                                  ' later "*ITCUN" line shows the first tour's data is
                                                  ' what gets written.
                                                  f.cboWhichTur.SelectedItem = "3rd"
                                                  f.cboWhichTur.SelectedItem = "1st"
                                                  f.txtSegCity.Text = ""
                                                  f.btnOK.PerformClick()
                                                  ' An empty segment city is refused with the form
                                                  ' left open (None). Setting "CUN" again lets the
                                                  ' second OK close it.
                                                  cityErr = f.lblErr.Text & " " & f.DialogResult.ToString()
                                                  f.txtSegCity.Text = "CUN"
                                                  f.btnOK.PerformClick()
                                              End Sub)))
            Assert.Equal("Return Date Must be later than Depart Date None", dateErr)
            Assert.Equal("Invalid Segment City None", cityErr)
            InOrder(host, "RU1A HK2CUN10Apr*TOUR/7 night tour with GLOBEWAY VACATIONS at Playa Grande departing on April 10 2027",
                    "RU1A HK2CUN" & Format(Today, "ddMMM") & "/Travel Insurance from GUARDWAY TRIP PROTECTION at a cost of 179.00 Policy number P77",
                    "RII Confirmation number is GW778", "RII Tour includes 2 meals per day",
                    "RII 2 Adults at 900.00 per person for a Total of 1800.00", "RIA 1800.00-MTour Total",
                    "RIA 179.00-M GUARDWAY TRIP PROTECTION insurance", "RIA -179.00-M Paid by Check", "RIU CHECK",
                    "RM *MS81S *RMTour *VCGWV *TT6 *TF400.00 *CM$0.00 *ITCUN *SD10Apr27 *ED17Apr27 *CFGW778",
                    "RM *MS81*FA1400.00 *FC200.00 *FD05Jan27", "RIA -400.00-MDeposit Paid by CHECK",
                    "RM *MS81S *RMTour *VCGWV *TT7 *TF1400.00 *CM$200.00 *ITCUN *SD10Apr27 *ED17Apr27 *CFGW778",
                    "RIA -1400.00-MFinal Paid by CHECK")
            ' INS3PTY:N in the sample settings: the insurance gets remarks only, no accounting line.
            Assert.DoesNotContain(Elements(host), Function(e) e.Contains("*MS60"))
        End Using
    End Sub

    ''' <summary>
    ''' Fare, charges, fuel surcharge and an other charge less a discount, then Previous from the
    ''' payment to the discount, on to the payment, back to the pricing and forward again: each time
    ''' the payment shows the same total, and the charges and the discount reach the PNR once.
    ''' </summary>
    <Fact>
    Public Sub Pricing_and_discount_totals_hold_when_going_back_and_forward()
        ' 1000 + 100 + 50 + 20 − 60 = 1110, and 1110 − deposit 300 = 810 final.
        Using host As New TestHost()
            Dim main = host.StartMain()
            Dim totals As New List(Of String)
            Dim discounts = 0
            ' Visits run pricing → discount 1 OK → payment 1 Back → discount 2 OK → payment 2 Back
            ' → discount 3 Back → pricing → discount 4 OK → payment 3 deposit. That gives three
            ' totals.
            TestHost.Run(main.btnCruise, Chain(New ModalDriver(40) _
                .On(Of LorneZo.frmPricing)(Sub(f)
                                               ' Pricing is filled again with the same values on
                                               ' its second visit, so the totals stay equal only if
                                               ' nothing from the first pass is added twice.
                                               f.txtFare.Text = "1000.00"
                                               f.txtTaxes.Text = "100.00"
                                               f.txtFuelSC.Text = "50.00"
                                               f.txtOC1Amt.Text = "20.00"
                                               f.txtOc1Desc.Text = "PORT FEE"
                                               Tick(f.btnOk, f.cbxDiscount)
                                           End Sub) _
                .On(Of LorneZo.frmDiscounts)(Sub(f)
                                                 discounts += 1
                                                 f.txtDisc1Amt.Text = "60.00"
                                                 ' Only the third visit goes back, which returns to
                                                 ' pricing. Every other visit moves forward to the
                                                 ' payment.
                                                 If discounts = 3 Then f.btnBack.PerformClick() Else f.btnOk.PerformClick()
                                             End Sub) _
                .On(Of LorneZo.frmPayment)(Sub(f)
                                               totals.Add(f.lblInvTTl.Text)
                                               ' The total is read on each payment visit before
                                               ' either going back or paying. So three totals are
                                               ' recorded and the deposit is paid once, on the
                                               ' third visit.
                                               If totals.Count < 3 Then f.btnBack.PerformClick() Else Deposit(f, "300.00", "810.00")
                                           End Sub)))
            Assert.Equal({"1110.00", "1110.00", "1110.00"}, totals)
            For Each el In {"RIA 1000.00-MCruise Total", "RIA 100.00-MMisc. Cruise Charges", "RIA 50.00-MFuel Surcharge",
                            "RIA 20.00-MPORT FEE", "RIA -60.00-MAgency Discount", "RM *MS91*FA810.00"}
                ' Assert.Single shows each charge and the discount were written once, despite the
                ' repeated passes through pricing, discount and payment.
                Assert.Single(Elements(host), Function(e) e.StartsWith(el))
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Previous from the pre-cruise package back to the options, the package unticked, transfers
    ''' chosen instead, then back from pricing to keep only the transfer from the ship: the chain goes
    ''' on once to the end, the transfer is dated on the return day, and an edited invoice entry is
    ''' the one sent.
    ''' </summary>
    <Fact>
    Public Sub Leaving_the_pre_cruise_package_for_transfers_goes_through_once()
        ' Visits run options (package ticked) → pre-cruise Back → options (package unticked) →
        ' transfer choice → transfers 1 → pricing Back → transfers 2 → pricing OK. Pricing is
        ' reached twice, but the invoice is written once.
        Using host As New TestHost()
            Dim main = host.StartMain()
            Dim opts = 0, tfrs = 0
            Dim back As Date
            Dim amountErr = ""
            Dim drv = Chain(New ModalDriver(40) _
                .On(Of LorneZo.frmPrePostOpts)(Sub(f)
                                                   opts += 1
                                                   ' Only the first visit ticks the pre-cruise package.
                                                   ' The revisit after Back unticks it, so the chain
                                                   ' turns to transfers instead.
                                                   f.cbxPre.Checked = (opts = 1)
                                                   f.btnOk.PerformClick()
                                               End Sub) _
                .On(Of LorneZo.frmPreCruise)(Sub(f) f.btnBack.PerformClick()) _
                .On(Of LorneZo.frmTfrOpt)(Sub(f) Tick(f.btnOk, f.rdoTfr)) _
                .On(Of LorneZo.frmTransfers)(Sub(f)
                                                 tfrs += 1
                                                 ' The return date the transfers form shows on its
                                                 ' first visit is kept, to check it defaults to the
                                                 ' cruise's 12 March return.
                                                 If tfrs = 1 Then back = f.dtpRet.Value.Date
                                                 f.txt2ShipFrom.Text = "MIA AIRPORT"
                                                 f.txt2ShipProv.Text = "BAY SHUTTLE"
                                                 f.txtFromShip2.Text = "MIA AIRPORT"
                                                 f.txtFromShipProv.Text = "BAY SHUTTLE"
                                                 If tfrs = 1 Then
                                                     ' "8O" ends in the letter O, not zero, so the amount
                                                     ' is refused and the label is read before the valid
                                                     ' 80 is entered.
                                                     f.txtAmount.Text = "8O"
                                                     f.btnOk.PerformClick()
                                                     amountErr = f.lblErr.Text
                                                 End If
                                                 f.txtAmount.Text = If(tfrs = 1, "80", "50")
                                                 ' The second visit sets 50 and turns off the
                                                 ' transfer to the ship, keeping only the leg from
                                                 ' the ship. That is why "to ship transfers" is
                                                 ' absent from the PNR and "Transfer total price is
                                                 ' 50.00" is present.
                                                 If tfrs = 2 Then f.rdo2ShipNo.Checked = True
                                                 f.btnOk.PerformClick()
                                             End Sub) _
                .On(Of LorneZo.frmPricing)(Sub(f)
                                               f.txtFare.Text = "2000.00"
                                               ' The transfer counter decides direction: after the
                                               ' first transfers visit pricing goes back, and after
                                               ' the second it goes on.
                                               If tfrs = 1 Then f.btnBack.PerformClick() Else f.btnOk.PerformClick()
                                           End Sub) _
                .On(Of LorneZo.frmInvCmd)(Sub(f) Tick(f.btnOk, f.rdoEditInvCmd)) _
                .On(Of LorneZo.frmInvEdit)(Sub(f)
                                               f.txtInvCmdLine.Text = "INVJ/RM"
                                               f.btnOk.PerformClick()
                                           End Sub))
            TestHost.Run(main.btnCruise, drv)
            Assert.Equal(2, drv.Log.Where(Function(l) l.StartsWith("frmPricing")).Count())
            Assert.Equal(New Date(2027, 3, 12), back)
            Assert.Equal("Invalid Amount", amountErr)
            ' Of the entries starting with "RF" or "IN", only the "RFLORNEZO;ER" entry and the
            ' edited "INVJ/RM" appear. So the plain invoice entry was not sent as well.
            Assert.Equal({"RFLORNEZO;ER", "INVJ/RM"}, Entries(host).Where(Function(e) e.StartsWith("RF") Or e.StartsWith("IN")))
            InOrder(host, "RII Ship to MIA AIRPORT transfers are included", "RII On March 12 2027 at", "RII provided by BAY SHUTTLE",
                    "RIA 2000.00-MCruise Total", "RII Transfer total price is 50.00", "RIA 50.00-MTransfers")
            ' Nothing from the abandoned pre-cruise package reaches the PNR.
            Assert.DoesNotContain("pre-cruise", host.Pnr())
            Assert.DoesNotContain("to ship transfers", host.Pnr())
        End Using
    End Sub

    ''' <summary>
    ''' A client entered, air by remarks, the cruise line's own insurance for two: the insurance is
    ''' named after the line and counted in the invoice total with the air fare.
    ''' </summary>
    <Fact>
    Public Sub Cruise_and_air_with_the_lines_insurance_count_every_charge()
        ' Insurance of 45.50 per person for two gives 91.00. The invoice total adds 2000 cruise +
        ' 600 air + 80 air taxes + 91 insurance = 2771. Then 2771 − deposit 500 = 2271 final.
        Using host As New TestHost()
            Dim main = host.StartMain()
            Dim total = ""
            TestHost.Run(main.btnCruise, Chain(New ModalDriver(40) _
                .On(Of LorneZo.frmCliOpts)(Sub(f) Tick(f.btnOk, f.rdoEnterClient)) _
                .On(Of LorneZo.frmClientInfo)(Sub(f)
                                                  f.txtFirstName.Text = "JOHN"
                                                  f.txtLastName.Text = "SMITH"
                                                  f.txtAddressee.Text = "JOHN SMITH"
                                                  f.txtAddr1.Text = "1 MAIN ST"
                                                  f.txtCity.Text = "MIAMI"
                                                  f.txtState.Text = "FL"
                                                  f.txtZip.Text = "33101"
                                                  f.txtPhArea.Text = "305"
                                                  f.txtPhNum.Text = "5550142"
                                                  ' The account number leads the client lines in the
                                                  ' PNR as "AIAN 100245", ahead of "AB JOHN SMITH" and
                                                  ' "SMITH/JOHN".
                                                  f.txtAIAN.Text = "100245"
                                                  f.btnOk.PerformClick()
                                              End Sub) _
                .On(Of LorneZo.frmCruiseOnly)(Sub(f) Tick(f.btnOk, f.rdoAir)) _
                .On(Of LorneZo.frmAirOpts)(Sub(f) Tick(f.btnOk, f.rdoRmksOnly)) _
                .On(Of LorneZo.frmAirRmks)(Sub(f)
                                               f.txtOutFrom.Text = "BOS"
                                               f.txtOutTo.Text = "MIA"
                                               f.txtRetFrom.Text = "MIA"
                                               f.txtRetTo.Text = "BOS"
                                               f.txtAirline.Text = "AA"
                                               f.dtpOut.Value = New Date(2027, 3, 4)
                                               f.dtpRet.Value = New Date(2027, 3, 12)
                                               f.btnOk.PerformClick()
                                           End Sub) _
                .On(Of LorneZo.frmInsOpts)(Sub(f) Tick(f.btnOk, f.rdoBtnVndrIns)) _
                .On(Of LorneZo.frmInsure)(Sub(f)
                                              f.txtAmt.Text = "45.50"
                                              Tick(f.btnOk, f.rboBtnPer)
                                          End Sub) _
                .On(Of LorneZo.frmPricing)(Sub(f)
                                               f.txtAirFare.Text = "600.00"
                                               f.txtFare.Text = "0.00" : f.txtAirTaxes.Text = "" ' no air taxes yet: a zero fare keeps the form open
                                               f.btnOk.PerformClick()
                                               f.txtFare.Text = "2000.00"
                                               f.txtAirTaxes.Text = "80.00"
                                               f.btnOk.PerformClick()
                                           End Sub) _
                .On(Of LorneZo.frmPayment)(Sub(f)
                                               total = f.lblInvTTl.Text
                                               Deposit(f, "500.00", "2271.00")
                                           End Sub)))
            Assert.Equal("2771.00", total)
            InOrder(host, "AIAN 100245", "AB JOHN SMITH", "SMITH/JOHN", "RU1A HK2MIA05Mar*CRUISE/",
                    "RII Air from BOS to MIA on March 4 2027 on AA", "RII Returns from MIA to BOS on March 12 2027",
                    "RII Price includes Cruise and Airfare", "RII SUNWAVE CRUISES travel insurance purchased 91.00",
                    "RIA 91.00-M SWC travel insurance", "RIA 2000.00-MCruise Total", "RIA 600.00-MAirfare",
                    "RIA 80.00-MGov taxes and fees", "RM *MS91S *RMCruise *VCSWC *TT4 *TF500.00", "RM *MS91*FA2271.00")
        End Using
    End Sub

    ''' <summary>
    ''' A final payment on a PNR holding an earlier deposit: the old remarks are listed again after
    ''' Previous from the accounting form, the checked one is deleted, and the accounting form is
    ''' filled from the deposit's remarks (line, city, balance, commission).
    ''' </summary>
    <Fact>
    Public Sub Final_payment_reads_the_deposit_and_deletes_the_checked_remarks()
        Using host As New TestHost()
            ' These elements stand for a deposit already made and are appended before the main
            ' form starts, so the final invoice reads its line, city, balance and commission from
            ' them. The padded " 9" keeps the two-character number prefix that Elements strips.
            File.AppendAllLines(Path.Combine(host.Dir, "pnr.txt"), {
                " 9 RM *MS91S *RMCruise *VCASL *TT4 *TF500.00 *CM$0.00 *ITFLL *SD05Mar27 *ED12Mar27 *CFAB12",
                "10 RM *MS91 *FPCHECK *PD14Dec26 *NP2", "11 RM *MS91*FA1550.00 *FC200.00 *FD05Jan27",
                "12 RII Final Payment of $1550.00 is due by January 5 2027"})
            Dim main = host.StartMain()
            Dim shown As New List(Of String)
            Dim drv = Chain(New ModalDriver(40) _
                .On(Of LorneZo.frmInvType)(Sub(f) f.btnFinal.PerformClick()) _
                .On(Of LorneZo.frmDelRmks)(Sub(f)
                                               ' If no listed remark contains "FinalPayment",
                                               ' FindIndex returns -1 and SetItemChecked throws.
                                               ' The handler runs again on the second visit, after
                                               ' Back, and checks the same remark again.
                                               Dim i = f.clbRmks.Items.Cast(Of String).ToList().FindIndex(Function(r) r.Contains("FinalPayment"))
                                               f.clbRmks.SetItemChecked(i, True)
                                               f.btnOK.PerformClick()
                                           End Sub) _
                .On(Of LorneZo.frmCruAccting)(Sub(f)
                                                  ' The line name, city, balance and commission are
                                                  ' taken from "*VCASL", "*ITFLL", "*FA1550.00" and
                                                  ' "*FC200.00", giving "ATLANTIC STAR LINE FLL
                                                  ' 1550.00 200.00".
                                                  shown.Add(f.cboCruiseLine.Text & " " & f.txtSegCity.Text & " " & f.txtTtlPrice.Text & " " & f.txtComm.Text)
                                                  ' The first visit goes back to the remarks list,
                                                  ' which makes frmDelRmks appear twice. The second
                                                  ' visit, which must show the same values, goes on.
                                                  If shown.Count = 1 Then f.btnBack.PerformClick() Else f.btnOK.PerformClick()
                                              End Sub))
            TestHost.Run(main.btnCruise, drv)
            Assert.Equal(2, drv.Log.Where(Function(l) l.StartsWith("frmDelRmks")).Count())
            Assert.Equal({"ATLANTIC STAR LINE FLL 1550.00 200.00", "ATLANTIC STAR LINE FLL 1550.00 200.00"}, shown)
            ' "XE12" removes element 12, the "Final Payment of ... is due" remark appended above.
            Assert.Contains("XE12", Entries(host))
            Assert.DoesNotContain("Final Payment of", host.Pnr())
            InOrder(host, "RM *MS91S *RMCruise *VCASL *TT4 *TF500.00",
                    "RM *MS91S *RMCruise *VCASL *TT5 *TF1550.00 *CM$200.00 *ITFLL *SD05Mar27 *ED12Mar27 *CFAB12 *NP2",
                    "RIA -1550.00-MFinal Paid by CHECK")
        End Using
    End Sub

    ''' <summary>
    ''' A final payment for the third cruise of a PNR, paid with the agency's card: the block number
    ''' follows the last choice (94, not 91 + 2 + 3), and the agency-card block carries the
    ''' commission as its own item.
    ''' </summary>
    <Fact>
    Public Sub Agency_card_payment_for_the_third_cruise_writes_both_blocks()
        Using host As New TestHost()
            File.AppendAllLines(Path.Combine(host.Dir, "pnr.txt"), {
                " 9 RM *MS91S *RMCruise *VCASL *TT4 *TF500.00 *CM$0.00 *ITFLL *SD05Mar27 *ED12Mar27 *CFAB12",
                "10 RM *MS91*FA1550.00 *FC200.00 *FD05Jan27"})
            Dim main = host.StartMain()
            TestHost.Run(main.btnCruise, Chain(New ModalDriver(40) _
                .On(Of LorneZo.frmInvType)(Sub(f) f.btnFinal.PerformClick()) _
                .On(Of LorneZo.frmCruAccting)(Sub(f)
                                                  ' The cruise choice is moved through index 1 to
                                                  ' index 2, so the block number must follow the last
                                                  ' selection only.
                                                  f.cboWhichCru.SelectedIndex = 1
                                                  f.cboWhichCru.SelectedIndex = 2
                                                  ' Paying with the agency card writes two blocks. The
                                                  ' "S" block has "*CM$0.00", and the "C" block has
                                                  ' "*TF0.00" with the 200.00 commission as
                                                  ' "*CM$200.00". Both are marked "*VRAGYCC".
                                                  Tick(f.btnOK, f.cbxUseTACC)
                                              End Sub)))
            InOrder(host, "RM *MS94S *RMCruise *VCASL *TT5 *TF1550.00 *CM$0.00 *VRAGYCC",
                    "RM *MS95C *RMCruise *VCASL *TT5 *TF0.00 *CM$200.00 *VRAGYCC *ITFLL")
        End Using
    End Sub
End Class
