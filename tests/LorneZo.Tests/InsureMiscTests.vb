''' <summary>The Insure, Misc and Client Info buttons, through their dialogs to the terminal's PNR.</summary>
Public Class InsureMiscTests

    ''' <summary>Sets one agency setting in the copied TCONFIG before the program reads it.</summary>
    Private Shared Sub Setting(host As TestHost, was As String, now As String)
        ' Plain text replacement on the copied profile. If the old text is absent, the file is
        ' written back unchanged and the setting keeps its current value.
        Dim cfg = Path.Combine(host.Dir, "profiles", "TCONFIG.txt")
        File.WriteAllText(cfg, File.ReadAllText(cfg).Replace(was, now))
    End Sub

    Private Shared Function Entries(host As TestHost) As String()
        ' Sent entries only, with their "> " prefix removed so the checks compare bare terminal
        ' commands.
        Return host.TranscriptLines().
            Where(Function(l) l.StartsWith("> ")).Select(Function(l) l.Substring(2)).ToArray()
    End Function

    ''' <summary>The entries of the job: those after the main window's start-up reads.</summary>
    Private Shared Function JobEntries(host As TestHost, started As Integer) As String()
        ' started is the entry count taken right after the main window opened, so the result holds
        ' only what the job sent.
        Return Entries(host).Skip(started).ToArray()
    End Function

    ''' <summary>Two travellers insured with GUARDWAY for 179.00 in all, paid by card, 10% commission.</summary>
    Private Shared Sub FillInsurance(f As LorneZo.frmIns3Pty)
        ' Vendor index 1 and pay method index 2 choose the vendor and the card payment the checks
        ' expect.
        f.cboVendor.SelectedIndex = 1
        f.txtConf.Text = "P77"
        f.txtSegCity.Text = "MIA"
        f.cboNumPax.Text = "2"
        f.txtTtlPrice.Text = "179.00"
        f.txtComm.Text = "10"
        f.cboPayMethod.SelectedIndex = 2
        f.txtCCType.Text = "VI"
        f.txtCCNum.Text = "4111111111111111"
        f.txtCCExp.Text = "0829"
        f.txtDesc.Text = "Trip cancellation and medical"
    End Sub

    <Fact>
    Public Sub Insurance_for_two_travellers_reaches_the_PNR()
        Using host As New TestHost()
            Dim main = host.StartMain()
            ' Entries sent during start-up are counted here and skipped later by JobEntries.
            Dim started = Entries(host).Length
            Dim err = ""
            TestHost.Run(main.btnInsure, New ModalDriver(30) _
                .On(Of LorneZo.frmIns3Pty)(Sub(f)
                                               FillInsurance(f)
                                               ' Price and commission are both wrong at first, yet
                                               ' the errors come one per OK: the amount first, then
                                               ' the commission, then the missing Insure For. Each
                                               ' OK reports only the first failing field, in that
                                               ' order.
                                               f.txtTtlPrice.Text = "179.0O" : f.txtComm.Text = "10%"
                                               f.btnOk.PerformClick()
                                               err = f.lblErr.Text
                                               f.txtTtlPrice.Text = "179.00"
                                               f.btnOk.PerformClick()
                                               err &= "|" & f.lblErr.Text
                                               f.txtComm.Text = "10"
                                               f.btnOk.PerformClick()
                                               err &= "|" & f.lblErr.Text
                                               f.cboInsureFor.Text = "Air"
                                               f.btnOk.PerformClick()
                                           End Sub) _
                .On(Of LorneZo.frmSending)(Sub(f) f.btnOk.PerformClick()))
            Assert.Equal("Amount is required and must be a positive number|Commission is required|Insure For is required", err)
            Dim day = Format(Today, "ddMMM")
            ' Four entries: RT, the RU segment with the policy text, the invoice lines joined with
            ' ';' (card masked on RIU), then RF;ER. With INS3PTY left at N no RM accounting line
            ' is sent.
            Assert.Equal({"RT", "RU1AHK2MIA" & day & "/Travel Insurance from GUARDWAY TRIP PROTECTION at a cost of 179.00 " &
                          "Policy number P77 Please ask your agent or see brochure for details. Some restrictions apply.",
                          "RIA179.00-F GUARDWAY TRIP PROTECTION insurance;RIA-179.00-F Paid by Credit Card on " &
                          Format(Today, "MMMM d yyyy") & ";RIITrip cancellation and medical;RIU CC VI4111XXXXXXXX1111",
                          "RFLORNEZO;ER"}, JobEntries(host, started))
            Assert.Contains("RIU CC VI4111XXXXXXXX1111", host.Pnr())
            Assert.True(main.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Insurance_window_closed_sends_nothing()
        Using host As New TestHost()
            Dim main = host.StartMain()
            Dim started = Entries(host).Length
            Dim before = host.Pnr()
            TestHost.Run(main.btnInsure, New ModalDriver(30).On(Of LorneZo.frmIns3Pty)(Sub(f)
                                                                                 FillInsurance(f)
                                                                                 f.cboInsureFor.Text = "Air"
                                                                                 ' Closing with X after filling every field must send
                                                                                 ' nothing and leave the PNR as it was.
                                                                                 f.Close()
                                                                             End Sub))
            Assert.Empty(JobEntries(host, started))
            Assert.Equal(before, host.Pnr())
        End Using
    End Sub

    ''' <summary>
    ''' With INS3PTY:Y the sale is booked for the back office too, under the insurance travel type (8);
    ''' a price per passenger is multiplied, a percent commission is not.
    ''' </summary>
    <Theory>
    <InlineData(2, False, "RM*MS60C*VCGUARDWAY*TF179.00*CM10.00 *TT8;RM*MS60 *CFP77 *FPCCVI4111111111111111 *XP0829")>
    <InlineData(3, True, "RM*MS60S *VCGUARDWAY *TF179.00 *CM0 *TT8;RM*MS60 *CFP77 *FPCCVI4111111111111111 *XP0829*CP4;" &
                         "RM*MS61C*VCGUARDWAY*TF0.00*CM$17.90 *TT8;RM*MS61 *CFP77 VI4111111111111111 *XP0829*CP4")>
    Public Sub Insurance_accounting_lines_follow_the_INS3PTY_setting(payMethod As Integer, twoBookings As Boolean, expected As String)
        Using host As New TestHost()
            Setting(host, "INS3PTY:N", "INS3PTY:Y")
            Dim main = host.StartMain()
            Dim started = Entries(host).Length
            TestHost.Run(main.btnInsure, New ModalDriver(30) _
                .On(Of LorneZo.frmIns3Pty)(Sub(f)
                                               FillInsurance(f)
                                               f.cboInsureFor.Text = "Air"
                                               ' Single booking: 89.50 per passenger for two gives
                                               ' TF179.00, and the commission stays as 10.00. Two
                                               ' bookings: the sale line has CM0 and the tracking
                                               ' line CM$17.90, a tenth of 179.00.
                                               If Not twoBookings Then f.txtTtlPrice.Text = "89.50" : f.rboBtnPer.Checked = True
                                               f.cboPayMethod.SelectedIndex = payMethod
                                               f.cbo2Bkgs.Checked = twoBookings
                                               f.btnOk.PerformClick()
                                           End Sub) _
                .On(Of LorneZo.frmSending)(Sub(f) f.btnOk.PerformClick()))
            ' Index 2 is the job's third entry, the one the accounting remarks go into when
            ' INS3PTY is Y.
            Assert.Equal(expected, JobEntries(host, started)(2))
            Assert.Contains("RM *MS60", host.Pnr())
        End Using
    End Sub

    <Fact>
    Public Sub Misc_invoice_with_two_charges_reaches_the_PNR()
        Using host As New TestHost()
            Dim main = host.StartMain()
            Dim started = Entries(host).Length
            Dim err = ""
            Dim vendors As String() = Nothing
            TestHost.Run(main.btnMisc, New ModalDriver(30) _
                .On(Of LorneZo.frmInvType)(Sub(f) f.btnFull.PerformClick()) _
                .On(Of LorneZo.frmDelRmks)(Sub(f) f.btnOK.PerformClick()) _
                .On(Of LorneZo.frmMisc)(Sub(f)
                                            ' Captures the texts the vendor list displays before
                                            ' any choice is made. Selections are made by
                                            ' SelectedValue, using codes rather than names.
                                            vendors = f.cboVendor.Items.Cast(Of Object).Select(Function(r) f.cboVendor.GetItemText(r)).ToArray()
                                            f.cboVendor.SelectedValue = "PIT"
                                            f.cboTT.SelectedValue = "2"
                                            f.txtArrCity.Text = "NAS"
                                            f.dtpDep.Value = New Date(2027, 5, 1)
                                            f.dtpRet.Value = New Date(2027, 5, 4)
                                            f.txtConf.Text = "M55"
                                            f.txtDesc.Text = "Snorkel excursion"
                                            ' First OK without a passenger count gives the
                                            ' required message; "two" gives the invalid message;
                                            ' "2" goes through.
                                            f.btnOk.PerformClick()
                                            err = f.lblErr.Text
                                            f.txtNumPax.Text = "two"
                                            f.btnOk.PerformClick()
                                            err &= "|" & f.lblErr.Text
                                            f.txtNumPax.Text = "2"
                                            f.btnOk.PerformClick()
                                        End Sub) _
                .On(Of LorneZo.frmPricing)(Sub(f)
                                               ' A 300.00 fare and a 45.00 charge give 345.00. The
                                               ' payment receives exactly that, with 34.50
                                               ' commission, ten percent of it.
                                               f.txtFare.Text = "300.00"
                                               f.txtOC1Amt.Text = "45.00"
                                               f.txtOc1Desc.Text = "PARK FEES"
                                               f.btnOk.PerformClick()
                                           End Sub) _
                .On(Of LorneZo.frmPayment)(Sub(f)
                                               f.txtAmtRcvd.Text = "345.00"
                                               f.txtComm.Text = "34.50"
                                               f.btnOK.PerformClick()
                                           End Sub) _
                .On(Of LorneZo.frmInvCmd)(Sub(f) f.btnOk.PerformClick()) _
                .On(Of LorneZo.frmSending)(Sub(f) f.btnOk.PerformClick()))
            Assert.Equal("Number of passengers is required|Invalid Number of passengers", err)
            ' The air, consolidator, tour and insurance vendors in one list, by name.
            Assert.Equal({"ATLAS CONSOLIDATED FARES", "BLUE PELICAN AIRWAYS", "GLOBEWAY VACATIONS", "GUARDWAY TRIP PROTECTION",
                          "MAYAN COAST HOLIDAYS", "PALM ISLAND TOURS", "SKYLARK AIR", "SKYNET WHOLESALE TRAVEL",
                          "TRAVELSAFE INSURANCE"}, vendors)
            Dim pnr = host.Pnr()
            ' The RU text says three nights because departure and return are three days apart.
            ' TF345.00 is the fare plus the park fees, and the cash payment adds the FP remark and
            ' the paid and RIU lines.
            For Each el In {"RU1A HK2NAS01May*MISC/3 night tour with PALM ISLAND TOURS departing on May 1 2027",
                            "RII Confirmation number is M55", "RII Snorkel excursion", "RIA 300.00-MMisc Total", "RIA 45.00-MPARK FEES",
                            "RM *MS41S *RMMisc *VCPIT *TT2 *TF345.00 *CM$34.50 *ITNAS *SD01May27 *ED04May27 *CFM55",
                            "RM *MS41 *FPCASH", "RIA -345.00-MFull Paid by CASH", "RIU CASH"}
                Assert.Contains(el, pnr)
            Next
            ' INVJ comes last, after the invoice entry was confirmed.
            Assert.Equal("INVJ", Entries(host).Last())
        End Using
    End Sub

    ''' <summary>
    ''' A Misc final with a discount; the balance read from the deposit gets the taxes once, though
    ''' a zero fare stops the first Next; Previous on the invoice entry returns to the payment.
    ''' </summary>
    <Fact>
    Public Sub Misc_discount_and_going_back_from_the_invoice_entry()
        Using host As New TestHost()
            ' Seeds a deposit remark under the misc element number before start-up. It is the
            ' remark the payment reads its amount from.
            File.AppendAllLines(Path.Combine(host.Dir, "pnr.txt"), {" 9 RM *MS41*FA250.00 *FC25.00 *FD05Jan27"})
            Dim main = host.StartMain()
            Dim started = Entries(host).Length
            ' invs counts invoice entries, so the first one can go back. received keeps only the
            ' first value the payment form shows.
            Dim invs = 0
            Dim received = ""
            Dim drv = New ModalDriver(30) _
                .On(Of LorneZo.frmInvType)(Sub(f) f.btnFinal.PerformClick()) _
                .On(Of LorneZo.frmDelRmks)(Sub(f) f.btnOK.PerformClick()) _
                .On(Of LorneZo.frmMisc)(Sub(f)
                                            f.cboVendor.SelectedValue = "SKL"
                                            f.txtNumPax.Text = "2"
                                            f.btnOk.PerformClick()
                                        End Sub) _
                .On(Of LorneZo.frmPricing)(Sub(f)
                                               f.txtTaxes.Text = "10.00"
                                               f.txtFare.Text = "0"
                                               ' A zero fare stops this first OK. The fare is then
                                               ' set and the discount box is checked before the
                                               ' second OK.
                                               f.btnOk.PerformClick()
                                               f.txtFare.Text = "300.00"
                                               f.cbxDiscount.Checked = True
                                               f.btnOk.PerformClick()
                                           End Sub) _
                .On(Of LorneZo.frmDiscounts)(Sub(f)
                                                 f.txtDisc1Amt.Text = "20.00"
                                                 f.btnOk.PerformClick()
                                             End Sub) _
                .On(Of LorneZo.frmPayment)(Sub(f)
                                               ' On the second visit the field already holds what
                                               ' was typed, so only the first visit's value is
                                               ' kept.
                                               If received = "" Then received = f.txtAmtRcvd.Text
                                               f.txtAmtRcvd.Text = f.lblInvTTl.Text
                                               f.txtComm.Text = "28.00"
                                               f.btnOK.PerformClick()
                                           End Sub) _
                .On(Of LorneZo.frmInvCmd)(Sub(f)
                                              invs += 1
                                              ' Previous on the first invoice entry reopens
                                              ' frmPayment, which gives the two payment entries
                                              ' counted in the driver's log.
                                              If invs = 1 Then f.btnBack.PerformClick() Else f.btnOk.PerformClick()
                                          End Sub) _
                .On(Of LorneZo.frmSending)(Sub(f) f.btnOk.PerformClick())
            TestHost.Run(main.btnMisc, drv)
            Assert.Equal(2, drv.Log.Where(Function(s) s.StartsWith("frmPayment")).Count())
            ' 260.00 is the deposit's 250.00 plus the 10.00 taxes, added once even though the
            ' zero-fare attempt came first.
            Assert.Equal("260.00", received)
            Dim pnr = host.Pnr()
            Assert.Contains("RIA -20.00-MAgency Discount", pnr)
            ' TF290.00 is the 300.00 fare plus 10.00 taxes minus the 20.00 discount.
            Assert.Contains("RM *MS41S *RMMisc *VCSKL *TT1 *TF290.00 *CM$28.00", pnr)
            Assert.Contains("RIA -290.00-MFinal Paid by CASH", pnr)
        End Using
    End Sub

    <Fact>
    Public Sub Client_info_for_two_passengers_reaches_the_PNR()
        Using host As New TestHost()
            Dim main = host.StartMain()
            Dim started = Entries(host).Length
            Dim err = ""
            TestHost.Run(main.btnCInfo, New ModalDriver(30) _
                .On(Of LorneZo.frmClientInfo)(Sub(f)
                                                  f.txtFirstName.Text = "ANN"
                                                  f.txtLastName.Text = "JONES"
                                                  f.cboTitle.Text = "MS"
                                                  f.txtAddressee.Text = "ANN JONES"
                                                  f.txtAddr1.Text = "12 OCEAN DR"
                                                  f.txtCity.Text = "MIAMI"
                                                  f.txtState.Text = "FL"
                                                  f.txtPhArea.Text = "305"
                                                  f.txtPhNum.Text = "5550199"
                                                  f.cboPhDesc.Text = "H"
                                                  f.txtAIAN.Text = "200777"
                                                  ' Checking the add-passenger box makes frmPaxNames
                                                  ' open after the client form for the second name.
                                                  f.cbAddPax.Checked = True
                                                  f.btnOk.PerformClick()
                                                  ' The first OK leaves out the zip and is stopped
                                                  ' with the zip message; the second OK has it.
                                                  err = f.lblErr.Text
                                                  f.txtZip.Text = "33139"
                                                  f.btnOk.PerformClick()
                                              End Sub) _
                .On(Of LorneZo.frmPaxNames)(Sub(f)
                                                f.txtFirstName2.Text = "BOB"
                                                f.txtLastName2.Text = "JONES"
                                                f.cboTitle2.Text = "MR"
                                                f.btnOk.PerformClick()
                                            End Sub) _
                .On(Of LorneZo.frmSending)(Sub(f) f.btnOk.PerformClick()))
            Assert.Equal("Zip Required", err)
            Dim pnr = host.Pnr()
            ' The phone typed as area plus seven digits is written as 305-555-0199 with the H
            ' type, both as AP and as the RM phone remark, and each passenger gets a name line.
            For Each el In {"AIAN 200777", "AB ANN JONES", "AB 12 OCEAN DR", "AB MIAMI FL 33139", "AP 305-555-0199-H",
                            "RM *PH305-555-0199-H", ".JONES/ANN MS", ".JONES/BOB MR"}
                Assert.Contains(el, pnr)
            Next
            Assert.Equal("RFLORNEZO;ER", Entries(host).Last())
            ' No entry holds two ';' in a row, so fields left empty are skipped rather than sent
            ' as empty entries.
            Assert.DoesNotContain(Entries(host), Function(e) e.Contains(";;"))
            Assert.True(main.Visible)
        End Using
    End Sub

    ''' <summary>Without PRINTAIAN the account goes in a remark; e-mail, second phone and fax get their entries.</summary>
    <Fact>
    Public Sub Client_entries_without_the_accounting_line()
        Using host As New TestHost()
            ' The copied profile holds PRINTAIAN:Y; switching it to N before start-up sends the
            ' account number as an RM remark.
            Setting(host, "PRINTAIAN:Y", "PRINTAIAN:N")
            Dim main = host.StartMain()
            Dim started = Entries(host).Length
            TestHost.Run(main.btnCInfo, New ModalDriver(30) _
                .On(Of LorneZo.frmClientInfo)(Sub(f)
                                                  f.txtFirstName.Text = "ANN"
                                                  f.txtLastName.Text = "JONES"
                                                  f.cboAge.Text = "ADT"
                                                  f.txtAddressee.Text = "ANN JONES"
                                                  f.txtAddr1.Text = "12 OCEAN DR"
                                                  f.txtAddr2.Text = "APT 4"
                                                  f.txtCity.Text = "MIAMI"
                                                  f.txtState.Text = "FL"
                                                  f.txtZip.Text = "33139"
                                                  f.txtPhArea.Text = "305"
                                                  f.txtPhNum.Text = "555-0199"
                                                  f.txtAltPhArea.Text = "786"
                                                  f.txtAltPhNum.Text = "5550100"
                                                  f.cboAltPhDesc.Text = "C"
                                                  f.txtFaxArea.Text = "305"
                                                  f.txtFaxNum.Text = "5550111"
                                                  f.txtEmail.Text = "ANN@EXAMPLE.COM"
                                                  f.txtAIAN.Text = "200777"
                                                  f.btnOk.PerformClick()
                                              End Sub) _
                .On(Of LorneZo.frmSending)(Sub(f) f.btnOk.PerformClick()))
            ' The second job entry, in this order: account remark, four address lines, home phone,
            ' alternate phone with C, fax with no type, RM phone, e-mail as remark and as APE, and
            ' the name with the age in brackets. The phone typed as 555-0199 comes out in the same
            ' form as one typed without a dash.
            Assert.Equal("RM*AN200777;ABANN JONES;AB12 OCEAN DR;ABAPT 4;ABMIAMI FL 33139;AP305-555-0199;AP786-555-0100-C;" &
                         "AP305-555-0111;RM*PH305-555-0199;RM*EUANN@EXAMPLE.COM;APE-ANN@EXAMPLE.COM;NM1JONES/ANN  (ADT);",
                         JobEntries(host, started)(1))
            Assert.Contains("RM *AN200777", host.Pnr())
        End Using
    End Sub
End Class
