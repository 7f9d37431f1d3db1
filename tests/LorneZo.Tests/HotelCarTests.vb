''' <summary>Hotel (frmHotel, frmHotSel, frmHotView, frmHotDtl, frmGenReq) and Car (frmCarDtl).</summary>
Public Class HotelCarTests

    ''' <summary>
    ''' Forty days ahead, so a check-in set from it never equals today. Only the pass that leaves
    ''' the date untouched meets the check-in-today prompt.
    ''' </summary>
    Private Shared ReadOnly CkIn As Date = Today.AddDays(40)

    ''' <summary>The saved PNR's element that holds the confirmation number, and its element number.</summary>
    Private Shared Function Segment(host As TestHost, cf As String, ByRef no As String) As String
        ' Splits on either line ending and takes the first element containing "CF-" plus the
        ' number; First throws if none does. The element number is read from the first two
        ' characters and trimmed, so " 9" becomes "9" and "11" stays "11".
        Dim line = host.Pnr().Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries).First(Function(l) l.Contains("CF-" & cf))
        no = Trim(line.Substring(0, 2))
        Return line
    End Function

    ''' <summary>
    ''' Formats a date with ddMMMyy unless another pattern is given; the checks use it for the SD/ED
    ''' dates and the segment dates.
    ''' </summary>
    Private Shared Function D(dt As Date, Optional fmt As String = "ddMMMyy") As String
        Return Format(dt, fmt)
    End Function

    <Fact>
    Public Sub Hotel_two_nights_for_two_guests_at_a_listed_property()
        Using host As New TestHost()
            Dim main = host.StartMain()
            ' lists counts how often frmHotSel opens. seen collects, in order, each frmHotView
            ' detail text and each frmHotDtl error label, and the frmHotDtl handler branches on
            ' seen.Count.
            Dim lists = 0, seen As New List(Of String)
            Using drv = New ModalDriver(30) _
                .On(Of LorneZo.frmHotel)(Sub(f)
                                             f.txtCityCode.Text = "MIA"
                                             f.btnNext.PerformClick()
                                         End Sub) _
                .On(Of LorneZo.frmHotSel)(Sub(f)
                                              ' Run 1 closes the list so the search form reopens;
                                              ' runs 2 and 3 pick the third entry and open its
                                              ' details, which gives the expected three lists.
                                              lists += 1
                                              If lists = 1 Then f.Close() : Return ' closed with X: back to the search
                                              f.lstChoice.SelectedIndex = 2
                                              f.btnDetails.PerformClick()
                                          End Sub) _
                .On(Of LorneZo.frmHotView)(Sub(f)
                                               ' seen(0) and seen(2) are the detail texts from the
                                               ' two views that reach Select.
                                               seen.Add(f.txtDetails.Text)
                                               f.btnSelect.PerformClick()
                                           End Sub) _
                .OnMessageBox(DialogResult.No, "check-in date today") _
                .On(Of LorneZo.frmHotDtl)(Sub(f)
                                              ' Each entry shows the error left by the previous
                                              ' Next. Count 2 is the first pass and goes back to
                                              ' search. Count 4 is the pass after the third list.
                                              ' Count 5 shows "" because the count-4 Next stopped
                                              ' only at the check-in prompt, answered No. Counts 6
                                              ' to 8 then show the errors from the passes at
                                              ' counts 5, 6 and 7.
                                              seen.Add(f.lblErr.Text)
                                              If seen.Count = 2 Then f.btnBack.PerformClick() : Return ' Previous: back to the search
                                              ' On this pass the check-in is left as the form set
                                              ' it, and the passenger count, name and property
                                              ' code are checked as the form filled them from the
                                              ' chosen listing.
                                              If seen.Count = 4 Then ' check-in left on today
                                                  Assert.Equal({"2", "BAYFRONT GRAND HOTEL", "BZMIA123"}, {f.cboNumpax.Text, f.txtHotelName.Text, f.lbPropCode.Text})
                                                  f.btnNext.PerformClick()
                                                  Return
                                              End If
                                              f.dtpCkIn.Value = CkIn
                                              f.txtConf.Text = "bz55501"
                                              f.cboRO.SelectedItem = "KING"
                                              f.rdoGTDCC.Checked = True
                                              f.cboCardType.Text = "VI"
                                              f.txtCCNum.Text = "4111111111111111"
                                              f.txtCCExp.Text = "0829"
                                              f.cboXlBy.SelectedItem = "6 pm day of arrival"
                                              ' Bad expiry (08A9) and an amount with a letter O.
                                              ' Only the expiry error shows, because the expiry is
                                              ' checked first; the bad amount stays in the box for
                                              ' the next pass.
                                              If seen.Count = 5 Then f.txtCCExp.Text = "08A9" : f.txtAmt.Text = "189.0O"
                                              ' The amount is corrected, but split rate is chosen
                                              ' without its dialog, so the amount is still
                                              ' reported as required.
                                              If seen.Count = 7 Then f.txtAmt.Text = "189.00" : f.rdoSplitRate.Checked = True ' split rate, its dialog not opened
                                              ' Nightly rate with a valid amount is the first pass
                                              ' that gets past validation to frmSending.
                                              If seen.Count = 8 Then f.rdoNightly.Checked = True : f.txtAmt.Text = "189.00"
                                              f.btnNext.PerformClick()
                                          End Sub) _
                .On(Of LorneZo.frmSending)(Sub(f) f.btnOk.PerformClick())
                main.btnHotel.PerformClick()
                drv.AssertClean()
            End Using
            Assert.Equal(3, lists)
            Assert.StartsWith("PROPERTY   BZ MIA123   BAYFRONT GRAND HOTEL", seen(0))
            ' seen(4) to seen(7): the empty label after the prompt, then the expiry error from
            ' count 5, then the amount error from count 6 (the 189.0O amount was still there),
            ' then the split-rate amount error from count 7.
            Assert.Equal({"", "Invalid Expiration Date", "Amount is required", "Amount is required"}, seen.Skip(4))
            Dim n As String = Nothing
            ' Substring(3) drops the element number. The segment is tagged /P1, and the
            ' confirmation is stored upper-cased although it was typed in lower case.
            Assert.Equal("11AHS BZMIA123" & D(CkIn, "ddMMM") & "-2/CF-BZ55501/RQ-USD189.00/RO-KING/P1", Segment(host, "BZ55501", n).Substring(3))
            Dim pnr = host.Pnr()
            Assert.Contains("RII Cancel by 6 pm day of arrival/S" & n, pnr)
            Assert.Contains("RII Guaranteed to VI ending in 1111/S" & n, pnr)
            ' Two nights at 189.00 give TF378.00, and CM$37.80 is a tenth of that. ED is two days
            ' after SD.
            Assert.Contains("RM *MS" & n & "C *VCBZMIA123 *TF378.00 *CM$37.80 *TT2 *NR1 *CFBZ55501 *NP2 *SD" & D(CkIn) & " *ED" & D(CkIn.AddDays(2)), pnr)
            ' Split gives pieces minus one as the count of occurrences. The single hit means the
            ' booking wrote the card only in masked form, as in the RII line above.
            Assert.Equal(1, pnr.Split({"4111111111111111"}, StringSplitOptions.None).Length - 1) ' only the PNR's own FP
            ' RF and ER go in one entry, so the PNR is ended after the hotel sale.
            Assert.Contains("> RFLORNEZO;ER", host.Transcript())
        End Using
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub Hotel_not_in_Amadeus_prepaid_in_cash_with_its_invoice(goBack As Boolean)
        Using host As New TestHost()
            Dim main = host.StartMain()
            ' errs records the error label each time frmHotDtl opens. The first entry is the label
            ' on the first showing.
            Dim errs As New List(Of String)
            Using drv = New ModalDriver(30) _
                .On(Of LorneZo.frmHotel)(Sub(f)
                                             f.txtCityCode.Text = "MIA"
                                             f.cbxNotIn.Checked = True
                                             f.btnNext.PerformClick()
                                         End Sub) _
                .On(Of LorneZo.frmHotDtl)(Sub(f)
                                              errs.Add(f.lblErr.Text)
                                              f.dtpCkIn.Value = CkIn
                                              f.txtHotelName.Text = "CASA LUNA INN"
                                              f.txtHtlAddr.Text = "100 OCEAN DR"
                                              f.txthtlCity.Text = "MIAMI BEACH"
                                              f.txtState.Text = "FL"
                                              f.txtHotelPhone.Text = "305-555-0199"
                                              f.txtConf.Text = "CL7788"
                                              f.cboRO.SelectedItem = "QUEEN"
                                              f.txtAmt.Text = "150.00"
                                              f.rdoPpd.Checked = True
                                              f.cboPayMethod.SelectedItem = "Cash"
                                              ' After the Add, errs.Count is 1 on the first pass,
                                              ' so the prepaid amount is mistyped. On the second
                                              ' pass the commission is mistyped. The third pass is
                                              ' valid, which yields the two expected messages
                                              ' after the first entry.
                                              f.txtPpdAmt.Text = If(errs.Count = 1, "300.0O", "300.00")
                                              f.txtComm.Text = If(errs.Count = 2, "1O", "10")
                                              f.btnNext.PerformClick()
                                          End Sub) _
                .OnMessageBox(DialogResult.Yes, "print an invoice") _
                .On(Of LorneZo.frmInvCmd)(Sub(f) If goBack Then f.btnBack.PerformClick() Else f.btnOk.PerformClick()) _
                .On(Of LorneZo.frmSending)(Sub(f) f.btnOk.PerformClick())
                main.btnHotel.PerformClick()
                drv.AssertClean()
            End Using
            Assert.Equal({"Prepaid Amount is required", "Commission is required"}, errs.Skip(1))
            If goBack Then ' Previous on the invoice step: back at the main window, the PNR not ended
                Assert.True(main.Visible)
                Assert.DoesNotContain("CL7788", host.Pnr())
                Return
            End If
            Dim n As String = Nothing
            ' HK2 and the two-night stay come from the form's own values, since the test sets
            ' neither. The segment joins name, address, city, state and phone with commas.
            Assert.Equal("HU1A HK2MIA" & D(CkIn, "ddMMM") & "-" & D(CkIn.AddDays(2), "ddMMM") & "/CASA LUNA INN,100 OCEAN DR,MIAMI BEACH,FL,305-555-0199/CF-CL7788/RQ-USD150.00/RO-QUEEN/P1",
                         Segment(host, "CL7788", n).Substring(3))
            Dim pnr = host.Pnr()
            ' Prepaid with the commission tracked: the sale line carries none, the tracking line all of it.
            Assert.Contains("RM *MS" & n & "S *VCCASA_LUNA_ *TF300.00 *CM$0 *TT2 *NR1 *CFCL7788 *NP2 *SD" & D(CkIn), pnr)
            Assert.Contains("RM *MS" & n & "*VRCASA LUNA INN,100 OCEAN DR,MIAMI BEACH,FL,305-555-0199", pnr)
            Assert.Contains("RM *MS" & n & " *FP CASH", pnr)
            ' The tracking line doubles the element number (n & n) and carries CM$30.00, ten
            ' percent of 300.00, with TF0.00.
            Assert.Contains("RM *MS" & n & n & "C *VCCASA_LUNA_ *TF0.00 *CM$30.00 *TT2", pnr)
            Assert.Contains("RIA 300.00-HPrepaid CASA LUNA INN Total", pnr)
            ' The paid line uses today's long date, the same Format pattern that the RIA entries
            ' contain.
            Assert.Contains("RIA -300.00-HHotel Paid by Cash on " & Format(Now, "MMMM d yyyy"), pnr)
            ' INVJ is sent after RF;ER only because the invoice prompt was answered Yes and the
            ' invoice entry got OK.
            Assert.EndsWith("> RFLORNEZO;ER" & Environment.NewLine & "> INVJ" & Environment.NewLine, host.Transcript())
        End Using
    End Sub

    ''' <summary>The car form filled for two days at 55.00 a day with Hertz at MIA, picked up on CkIn.</summary>
    Private Shared Sub FillCar(f As LorneZo.frmCarDtl)
        ' Two days at 55.00 with percent commission 10. The company text carries the code prefix
        ' and trailing padding, which the entries show as code alone in VC and the bare name in
        ' the segment.
        f.dtpPickUp.Value = CkIn
        f.cboDays.Text = "2"
        f.dtpDrop.Value = CkIn.AddDays(2)
        f.txtCarType.Text = "ICAR"
        f.cboCarCo.Text = "ZE - HERTZ CORP         "
        f.txtSegCity.Text = "MIA"
        f.txtConf.Text = "H4455"
        f.txtAmt.Text = "55.00"
        f.cboCtype.Text = "%"
        f.txtComm.Text = "10"
    End Sub

    <Fact>
    Public Sub Car_for_two_days()
        Using host As New TestHost()
            Dim main = host.StartMain()
            Dim errs As New List(Of String)
            Using drv = New ModalDriver(30) _
                .On(Of LorneZo.frmCarDtl)(Sub(f)
                                              errs.Add(f.lblErr.Text)
                                              ' First pass only: clearing the days and re-entering
                                              ' the amount before FillCar sets the days back to 2.
                                              If errs.Count = 1 Then f.cboDays.Text = "" : f.txtAmt.Text = "55.00" ' amount before the days
                                              FillCar(f)
                                              ' After FillCar, drop-off is moved a day before
                                              ' pick-up, which gives the days error. The second
                                              ' pass keeps FillCar's dates and goes through.
                                              If errs.Count = 1 Then f.dtpDrop.Value = CkIn.AddDays(-1) ' drop-off before pick-up
                                              f.txtRII1.Text = "Unlimited mileage"
                                              f.btnOk.PerformClick()
                                          End Sub) _
                .On(Of LorneZo.frmSending)(Sub(f) f.btnOk.PerformClick())
                main.btnCar.PerformClick()
                drv.AssertClean()
            End Using
            ' The first label is empty, and the second shows the error left by the first pass.
            Assert.Equal({"", "Invalid number of days"}, errs)
            Dim n As String = Nothing
            ' The segment has check-out two days after pick-up and the rate per day; the
            ' confirmation is found by Segment.
            Assert.Equal("CU1A HK1MIA" & D(CkIn, "ddMMM") & "-" & D(CkIn.AddDays(2), "ddMMM") & "ICAR/HERTZ CORP/CF-H4455/RQ-USD55.00/RO-ICAR/SI-",
                         Segment(host, "H4455", n).Substring(3))
            Dim pnr = host.Pnr()
            Assert.Contains("RII HERTZ CORP Unlimited mileage", pnr)
            ' Two days at 55.00 give TF110.00, and 10 percent of it gives CM$11.00.
            Assert.Contains("RM *MS" & n & "C *VCZE *TF110.00 *CM$11.00 *TT3 *NR1 *CFH4455", pnr)
            ' The dates go in a separate remark under the same element number, with no C or S
            ' flag.
            Assert.Contains("RM *MS" & n & "*SD" & D(CkIn) & " *ED" & D(CkIn.AddDays(2)), pnr)
            Assert.Contains("> RFLORNEZO;ER", host.Transcript())
        End Using
    End Sub

    ''' <summary>The terminal's entries (typed keys left out).</summary>
    Private Shared Function Entries(host As TestHost) As String()
        ' Keeps the sent entries with their "> " prefix. Nothing is skipped here, so callers use
        ' Skip, Last or an index to reach the entries they check.
        Return host.TranscriptLines().Where(Function(l) l.StartsWith(">")).ToArray()
    End Function

    ''' <summary>frmHotDtl on its own for a hotel already chosen, filled by fill, then Next.</summary>
    Private Shared Sub BookHotel(propertycode As String, cf As String, fill As Action(Of LorneZo.frmHotDtl), Optional genreq As String() = Nothing)
        ' The booking already carries what the search forms would set, and hotelInAma True takes
        ' the path for a listed hotel.
        Dim bkg As New LorneZo.clsBkg With {.hotelInAma = True, .propertycode = propertycode, .hotelname = "BAYFRONT GRAND HOTEL", .segcity = "MIA"}
        ' asked indexes the answers given to frmGenReq; runs counts frmHotDtl passes.
        Dim asked = 0, runs = 0
        Using f As New LorneZo.frmHotDtl With {.bkg = bkg},
              drv = New ModalDriver(30) _
                .On(Of LorneZo.frmHotDtl)(Sub(x)
                                              x.dtpCkIn.Value = CkIn
                                              x.txtConf.Text = cf
                                              x.cboRO.SelectedItem = "KING"
                                              fill(x)
                                              runs += 1
                                              x.btnNext.PerformClick()
                                          End Sub) _
                .On(Of LorneZo.frmGenReq)(Sub(x)
                                              ' Each prompt consumes the next answer.
                                              ' genreq(asked) throws if the form asks more often
                                              ' than answers were given, or asks at all when
                                              ' genreq is Nothing.
                                              x.txtInfo.Text = genreq(asked) : asked += 1
                                              x.btnOk.PerformClick()
                                          End Sub) _
                .OnMessageBox(DialogResult.No, "print an invoice")
            ' ShowDialog blocks while the driver's handlers fill and submit the form.
            f.ShowDialog()
            drv.AssertClean()
            ' One array comparison checks both facts: the form closed with OK, and the handler ran
            ' once, so no validation error reopened it.
            Assert.Equal({DialogResult.OK, 1}, {f.DialogResult, runs}) ' sold once
        End Using
        ' Every answer supplied must have been asked for.
        If genreq IsNot Nothing Then Assert.Equal(genreq.Length, asked)
    End Sub

    <Fact>
    Public Sub Hotel_total_rate_is_spread_over_the_nights_and_a_deducted_commission_stays_on_the_sale()
        Using host As New TestHost()
            BookHotel("BZMIA123", "T300", Sub(f)
                                              f.rdoTotal.Checked = True
                                              f.rdoPpd.Checked = True
                                              f.rdoDeduct.Checked = True
                                              f.txtAmt.Text = "300.00"
                                              f.cboNts.Text = "3"
                                              f.txtPpdAmt.Text = "300.00"
                                              f.cboPayMethod.SelectedItem = "Check"
                                          End Sub)
            ' A total of 300.00 over 3 nights gives RQ-USD100.00 per night and ED three days after
            ' SD. With the commission deducted, the sale line keeps CM$30.00 beside TF300.00. The
            ' check payment adds the paid invoice line with today's long date and an RIU line.
            ' Skip(1) passes over the first entry sent.
            Assert.Equal({"> 11AHSBZMIA123" & D(CkIn, "ddMMM") & "-3/CF-T300/RQ-USD100.00/RO-KING/P1", "> RTIH",
                          "> RM*MS9S *VCBZMIA123 *TF300.00 *CM$30.00 *TT2 *NR1 *CFT300 *NP2 *SD" & D(CkIn) & " *ED" & D(CkIn.AddDays(3)) & ";RM*MS9 *FP CHECK",
                          "> RIA 300.00-HPrepaid BAYFRONT GRAND HOTEL Total;RIA -300.00-HHotel Paid by Check on " & Format(Now, "MMMM d yyyy") & ";RIU  *FP CHECK"},
                         Entries(host).Skip(1))
            ' Paid by card, the invoice line shows the card masked.
            BookHotel("BZMIA123", "T301", Sub(f)
                                              f.rdoPpd.Checked = True
                                              f.txtAmt.Text = "300.00"
                                              f.txtPpdAmt.Text = "300.00"
                                              f.cboPayMethod.SelectedItem = "CC Merchant"
                                              f.cboCardType.Text = "VI"
                                              f.txtCCNum.Text = "4111111111111111"
                                              f.txtCCExp.Text = "0829"
                                          End Sub)
            ' The second booking uses the same host, so Last() is the latest entry of the
            ' card-paid booking.
            Assert.EndsWith(";RIU  *FPVI4111XXXXXXXX1111 *XP0829 *CP4", Entries(host).Last())
        End Using
    End Sub

    <Fact>
    Public Sub Hotel_segment_is_found_by_property_and_confirmation_else_the_agent_is_asked_until_he_answers()
        Using host As New TestHost()
            ' Seeds two hotel segments. The first has the wanted confirmation under another
            ' property code; the second has the wanted property under another confirmation.
            ' Neither matches on both.
            File.AppendAllLines(Path.Combine(host.Dir, "pnr.txt"), {" 9 11AHS BZMIA45601JAN-2/CF-BZ55501/RQ-USD215.00/RO-KING",
                                                                    "10 11AHS BZMIA12301JAN-2/CF-BZ11111/RQ-USD189.00/RO-KING"})
            BookHotel("BZMIA123", "BZ55501", Sub(f) f.txtAmt.Text = "189.00")
            ' Element 11 is the segment just sold, the first that matches property and
            ' confirmation together.
            Assert.StartsWith("> RM*MS11C *VCBZMIA123", Entries(host).Last())
            ' A property code longer than the segment keeps: no segment matches, so the agent gives it.
            BookHotel("BZMIA1234", "BZ55502", Sub(f) f.txtAmt.Text = "189.00", {"", "012"})
            ' The empty first answer is asked again. The answer 012 then gives MS12, so the reply
            ' is read as a number without its leading zero.
            Assert.StartsWith("> RM*MS12C *VCBZMIA1234", Entries(host).Last())
        End Using
    End Sub

    <Fact>
    Public Sub Car_type_the_terminal_refuses_sends_nothing_more_and_a_card_shows_masked_in_the_paid_line()
        Using host As New TestHost()
            Dim errs As New List(Of String)
            ' frmCarDtl is shown directly with a new booking object, without going through the
            ' main window.
            Using f As New LorneZo.frmCarDtl With {.bkg = New LorneZo.clsBkg},
                  drv = New ModalDriver(30).On(Of LorneZo.frmCarDtl)(
                    Sub(x)
                        errs.Add(x.lblErr.Text)
                        FillCar(x)
                        ' First pass: a car type the terminal refuses. The segment entry is sent
                        ' (e(0)) and the form reopens with the car type error.
                        If errs.Count = 1 Then x.txtCarType.Text = "XXXX"
                        x.ckBxPPD.Checked = True
                        x.cboPayMethod.SelectedItem = "CC Merchant"
                        x.cboCardType.Text = "VI"
                        x.txtCCNum.Text = "4111111111111111"
                        ' Second pass: the car type is good but the expiry has a letter, giving
                        ' the expiry error. The third pass uses 0829.
                        x.txtCCExp.Text = If(errs.Count = 2, "08A9", "0829")
                        ' Total rate 110.00 is chosen, then the days go to 3 and back to 2, so the
                        ' form ends on two days with that total.
                        x.rdoTotal.Checked = True : x.txtAmt.Text = "110.00" : x.cboDays.Text = "3" : x.cboDays.Text = "2"
                        x.btnOk.PerformClick()
                    End Sub)
                f.ShowDialog()
                drv.AssertClean()
            End Using
            Assert.Equal({"", "Invalid Car Type", "Invalid Expiration Date"}, errs)
            Dim e = Entries(host)
            Assert.Matches("^> CU1A.*XXXX/HERTZ", e(0))
            Assert.Matches("^> CU1A.*ICAR/HERTZ", e(1))
            ' Five entries: the refused segment, the accepted one, then three more. The refused
            ' type stops its pass after its first entry.
            Assert.Equal(5, e.Length)
            ' The paid line shows the card masked with its CC type prefix; the RIU line keeps the
            ' masked number with the expiry.
            Assert.StartsWith("> RIA110.00-CPrepaid Car with HERTZ CORP Total;RIA -110.00-CCar Paid by CCVI4111XXXXXXXX1111 on ", e(3))
            Assert.EndsWith(";RIU VI4111XXXXXXXX1111 *XP0829 *CP4", e(3))
            ' The sale line carries CM$0. The tracking line repeats the captured element number
            ' twice (\1\1), with TF0.00 and the 11.00 commission.
            Assert.Matches("^> RM\*MS(\d+)S \*VCZE \*TF110.00 \*CM\$0 .*;RM\*MS\1\1C \*VCZE \*TF0.00 \*CM\$11.00 ", e(4))
        End Using
    End Sub
End Class
