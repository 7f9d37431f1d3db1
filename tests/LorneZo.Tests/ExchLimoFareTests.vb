''' <summary>Exchange, Limo and Fare savings, from their buttons on the main window.</summary>
Public Class ExchLimoFareTests

    ''' <summary>
    ''' Lines are appended to the end of the host's pnr.txt exactly as given, so each must already
    ''' carry its element number padded the way the PNR file lists it, as in " 9" for a single
    ''' digit.
    ''' </summary>
    Private Shared Sub AddElements(host As TestHost, ParamArray lines As String())
        File.AppendAllLines(Path.Combine(host.Dir, "pnr.txt"), lines)
    End Sub

    ''' <summary>The entries sent from the first one starting with <paramref name="first"/> on.</summary>
    Private Shared Function EntriesFrom(host As TestHost, first As String) As String()
        ' Only transcript lines beginning with "> " are entries sent, so the responses between
        ' them are dropped before the search.
        Dim all = host.TranscriptLines().
            Where(Function(l) l.StartsWith("> ")).ToList()
        ' If no entry starts with the prefix, FindIndex gives -1 and Skip(-1) skips nothing, so
        ' the whole entry list comes back rather than an empty one.
        Return all.Skip(all.FindIndex(Function(l) l.StartsWith("> " & first))).ToArray()
    End Function

    <Fact>
    Public Sub Exchange_deletes_the_checked_old_remarks_and_writes_the_exchange_for_passenger_2()
        Using host As New TestHost()
            ' Elements 9 and 11 are exchange remarks (*EXA and *CM) and element 10 is a plain note
            ' between them, so renumbering and the pre-checked list can both be checked.
            AddElements(host, " 9 RM *EXA*100.00", "10 RM NOTE", "11 RM *CM$10.00")
            Dim main = host.StartMain()
            Dim listed As String() = Nothing, errShown As String = Nothing, lists = 0
            ' The list form counts its visits and records which items were already checked when it
            ' opened, without the test checking any itself.
            Using drv = New ModalDriver().On(Of LorneZo.frmDelExRmks)(
                    Sub(f)
                        lists += 1
                        listed = f.clbRmks.CheckedItems.Cast(Of String)().ToArray()
                        f.btnOK.PerformClick()
                    End Sub) _
                .On(Of LorneZo.frmExchTrams)(
                    Sub(f)
                        ' On the first visit, Back returns to the remark list, so that list must
                        ' open a second time; this is what makes lists equal 2.
                        If lists = 1 Then f.btnBack.PerformClick() : Return
                        ' Only the first pass after the list is reopened presses OK with no
                        ' amount, to capture the error, and then fills the fields; the OK below is
                        ' the one that succeeds.
                        If errShown Is Nothing Then
                            f.btnOk.PerformClick()
                            errShown = f.lblErr.Text
                            ' "125.5" and "12" are expected back as 125.50 and 12.00, and choosing
                            ' passenger "2" with the associate box ticked adds the /P2 suffix to
                            ' the exchange remark.
                            f.tbAmount.Text = "125.5"
                            f.tbTtlTaxes.Text = "12"
                            f.tbComm.Text = "25"
                            f.cbxPsgrAssociate.Checked = True
                            f.cboPsgr.SelectedItem = "2"
                        End If
                        f.btnOk.PerformClick()
                    End Sub)
                main.btnExchange.PerformClick()
                drv.AssertClean()
            End Using
            Assert.Equal(2, lists)
            ' Only the *EXA and *CM remarks come pre-checked; the note at 10 is left out. The list
            ' shows each item as the element number, two spaces, then the text.
            Assert.Equal({"9  RM *EXA*100.00", "11  RM *CM$10.00"}, listed)
            Assert.Equal("Amount is required", errShown)
            ' Both old remarks go in a single XE, before the new ones are written and the PNR is
            ' ended with RFP;ER.
            Assert.Equal({"> XE9,11", "> RM*EXA*125.50*12.00/P2", "> RM*CM$25.00", "> RFP;ER"}, EntriesFrom(host, "XE"))
            Dim pnr = host.Pnr()
            ' After 9 and 11 are deleted, the note moves up to 9 and the two new remarks take 10
            ' and 11.
            Assert.Contains(" 9 RM NOTE", pnr)
            Assert.Contains("10 RM *EXA*125.50*12.00/P2", pnr)
            Assert.Contains("11 RM *CM$25.00", pnr)
            Assert.DoesNotContain("100.00", pnr)
        End Using
    End Sub

    ''' <summary>With no old exchange remarks the list closes by itself; then the amounts decide the remark.</summary>
    <Theory>
    <InlineData("Even", "", "", "", "> RM*EXE", "")>
    <InlineData("Refund", "50", "", "x", "> RM*EXR*50.00", "")>
    <InlineData("Even", "10", "", "", Nothing, "Even exchange amount should be zero")>
    <InlineData("Even", "", "5", "", Nothing, "Taxes not allowed on Even Exchange")>
    Public Sub Exchange_amounts(type As String, amount As String, taxes As String, comm As String, sent As String, err As String)
        Using host As New TestHost()
            Dim main = host.StartMain()
            Dim errShown As String = Nothing
            ' No handler for the remark list is registered; with no old exchange remarks that list
            ' closes by itself, and AssertClean would fail if it had to be driven.
            Using drv = New ModalDriver().On(Of LorneZo.frmExchTrams)(
                    Sub(f)
                        f.cboExchType.SelectedItem = type
                        ' A blank amount leaves the field's starting value in place instead of
                        ' clearing it, so the Even row with "" is sent as RM*EXE.
                        If amount <> "" Then f.tbAmount.Text = amount
                        f.tbTtlTaxes.Text = taxes
                        f.tbComm.Text = comm
                        f.btnOk.PerformClick()
                        errShown = f.lblErr.Text
                        ' DialogResult still None after OK means the form refused the input and
                        ' stayed open, so Back is pressed to leave it; no remark is then sent.
                        If f.DialogResult = DialogResult.None Then f.btnBack.PerformClick()
                    End Sub)
                main.btnExchange.PerformClick()
                drv.AssertClean()
            End Using
            Assert.Equal(err, errShown)
            ' Entries are taken after the first TQT, so only what the exchange itself sent is
            ' compared.
            Dim after = EntriesFrom(host, "TQT").Skip(1).ToArray()
            ' In the Refund row the commission "x" produces no error and no *CM entry, so the only
            ' remark is RM*EXR*50.00 followed by RFP;ER.
            If sent Is Nothing Then Assert.Empty(after) Else Assert.Equal({sent, "> RFP;ER"}, after)
            Assert.True(main.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Limo_two_prepaid_rides_for_passenger_2_reach_the_PNR()
        Using host As New TestHost()
            ' The existing limo accounting remark names vendor PIT; checking it in the delete list
            ' below produces the XE9 entry.
            AddElements(host, " 9 RM *MS71C *RMLimo *VCPIT *TT12 *TF90.00 *CF1 *SG")
            Dim main = host.StartMain()
            Dim errShown As String = Nothing
            Using drv = New ModalDriver().On(Of LorneZo.frmDelRmks)(
                    Sub(f)
                        f.clbRmks.SetItemChecked(1, True)
                        f.btnOK.PerformClick()
                    End Sub) _
                .On(Of LorneZo.frmLimo)(
                    Sub(f)
                        If errShown Is Nothing Then
                            ' Index 1 is the company whose vendor code GWV and name GLOBEWAY
                            ' VACATIONS appear in the expected remarks; index 0 in Limo_charges
                            ' gives PIT.
                            f.cboLimoCo.SelectedIndex = 1
                            f.txtAPCodeOut.Text = "MIA"
                            f.dtpDep.Value = New Date(2027, 1, 15)
                            f.dtpDepTimeOut.Value = New Date(2027, 1, 15, 10, 30, 0)
                            f.txtFromOut.Text = "MIA"
                            f.txtToOut.Text = "1 OCEAN DR"
                            f.txtSplInstOut.Text = "CHILD SEAT" & vbCrLf & "TWO BAGS"
                            f.txtOutProvCtc.Text = "305-555-1212"
                            f.txtVehTypeOut.Text = "SEDAN"
                            f.txtAmountOut.Text = "150"
                            f.txtCommOut.Text = "15"
                            f.txtConfOut.Text = "C123"
                            ' With round trip ticked, Copy fills the return leg from the outbound
                            ' one; the PNR checks show it dated the day after (16Jan) and with
                            ' pickup and drop-off swapped.
                            f.cbxRT.Checked = True
                            f.btnCopy.PerformClick()
                            f.txtAmountIn.Text = "120"
                            f.txtConfIn.Text = "C124"
                            f.cboPsgrAssoc1.SelectedItem = "2"
                            f.txtRII.Text = "MEET AT BAGGAGE CLAIM" & vbCrLf & "DRIVER HOLDS SIGN"
                            f.cbxPPD.Checked = True
                            f.cboPayMethod.SelectedItem = "CC Merchant"
                            f.txtCCType.Text = "VI"
                            f.txtCCNum.Text = "41111111"
                            f.txtCCExp.Text = "0829"
                            ' Three inputs are wrong at once: the amount "15O" has a letter O, the
                            ' return vehicle type is blank and the card number is short. Each OK
                            ' below fixes one of them, so the errors appear one at a time in that
                            ' order.
                            f.txtAmountOut.Text = "15O"
                            f.txtVehTypeIn.Text = ""
                            f.btnOk.PerformClick()
                            errShown = f.lblErr.Text
                            f.txtAmountOut.Text = "150"
                            f.btnOk.PerformClick()
                            errShown &= "|" & f.lblErr.Text
                            f.txtVehTypeIn.Text = "SEDAN"
                            f.btnOk.PerformClick()
                            errShown &= "|" & f.lblErr.Text
                            ' With the full card number, the OK outside this block is the first
                            ' that passes and goes on to the invoice and sending forms.
                            f.txtCCNum.Text = "4111111111111111"
                        End If
                        f.btnOk.PerformClick()
                    End Sub) _
                .On(Of LorneZo.frmInvCmd)(Sub(f) f.btnOk.PerformClick()) _
                .On(Of LorneZo.frmSending)(Sub(f) f.btnOk.PerformClick())
                main.btnLimo.PerformClick()
                drv.AssertClean()
            End Using
            Assert.Equal("Invalid Amount|Vehicle type is required|Credit card number is required", errShown)
            ' Entries are matched only by prefix, since the full segment and remark texts are
            ' long; the length check first rules out any extra or missing entry.
            Dim sent = EntriesFrom(host, "XE"), want = {"> XE9", "> RU1AHK1MIA15Jan*LIMO/", "> RU1AHK1MIA16Jan*LIMO/", "> RIIMEET",
                                                         "> RM*MS71S", "> RFLORNEZO;ER", "> INVJ"}
            Assert.Equal(want.Length, sent.Length)
            For i = 0 To want.Length - 1
                Assert.StartsWith(want(i), sent(i))
            Next
            Dim pnr = host.Pnr()
            ' Carriage returns are removed so the line can be matched against a bare LF ending.
            ' The two special-instruction lines are joined with commas, and 150 and 10:30 become
            ' $150.00 and 10:30 AM.
            Assert.Contains(" 9 RU1A HK1MIA15Jan*LIMO/GLOBEWAY VACATIONS at 305-555-1212,Conf #: C123 Est. Ttl: $150.00" &
                            ",Vehicle Type: SEDAN,Pickup from: MIA,Pickup at: 10:30 AM,Drop Off at: 1 OCEAN DR,CHILD SEAT,TWO BAGS/P2" & vbLf, pnr.Replace(vbCr, ""))
            Assert.Contains("Pickup from: 1 OCEAN DR,", pnr)
            Assert.Contains("Drop Off at: MIA/P2", pnr)
            ' Each line of the RII text becomes its own /P2 element. The RIU line shows only the
            ' first and last four card digits. A prepaid ride gives a charge line and a matching
            ' negative line, and the return ride, which has no commission, carries no *CM.
            For Each el In {"RII MEET AT BAGGAGE CLAIM/P2", "RII DRIVER HOLDS SIGN/P2",
                            "RM *MS71S *RMLimo *VCGWV *TT12 *TF150.00 *CM15.00 *CFC123 *SG *SD15Jan27 *ED15Jan27 /P2",
                            "RM *MS71 *FPVI4111111111111111 *XP0829 *CP4/P2", "RIU CC VI4111XXXXXXXX1111/0829/P2",
                            "RIA 150.00-MLimo 1 Charges/P2", "RIA -150.00-MLimo Prepaid by CC/P2",
                            "RM *MS72S *RMLimo *VCGWV *TT12 *TF120.00 *CFC124 *SG *SD16Jan27 *ED16Jan27 /P2",
                            "RIA 120.00-MLimo 2 Charges/P2", "RIA -120.00-MLimo 2 Prepaid by CC/P2"}
                Assert.Contains(el, pnr)
            Next
            ' The old PIT remark is gone once element 9 is deleted.
            Assert.DoesNotContain("*VCPIT", pnr)
        End Using
    End Sub

    ''' <summary>The accounting lines a limo gives, not prepaid (one per ride) or prepaid by cash; Back from the invoice entry leaves.</summary>
    <Theory>
    <InlineData(False, "RM*MS71C *RMLimo *VCPIT *TT12 *TF150.00 *CM15.00 *CF *SG *SD15Jan27 *ED15Jan27 ;RM*MS72C *RMLimo *VCPIT *TT12 *TF120.00 *CF *SG *SD16Jan27 *ED16Jan27 ;")>
    <InlineData(True, "RM*MS71S *RMLimo *VCPIT *TT12 *TF150.00 *CM15.00 *CF *SG *SD15Jan27 *ED15Jan27 ;RM*MS71 *FPCASH;RIU CASH;RIA 150.00-MLimo Charges")>
    Public Sub Limo_charges(prepaid As Boolean, payCmd As String)
        Using host As New TestHost()
            Dim main = host.StartMain()
            Dim built As String = Nothing
            ' Pressing OK on the delete list with nothing checked leaves the PNR unchanged.
            Using drv = New ModalDriver().On(Of LorneZo.frmDelRmks)(Sub(f) f.btnOK.PerformClick()) _
                .On(Of LorneZo.frmLimo)(
                    Sub(f)
                        f.cboLimoCo.SelectedIndex = 0
                        f.dtpDep.Value = New Date(2027, 1, 15)
                        f.txtFromOut.Text = "MIA"
                        f.txtToOut.Text = "1 OCEAN DR"
                        f.txtOutProvCtc.Text = "305-555-1212"
                        f.txtVehTypeOut.Text = "SEDAN"
                        f.txtAmountOut.Text = "150"
                        f.txtCommOut.Text = "15"
                        ' Prepaid by cash gives one S remark, then *FPCASH, RIU CASH and a single
                        ' RIA charge line with no negative line. Not prepaid gives one C remark
                        ' per ride, each with an empty *CF.
                        If prepaid Then
                            f.cbxPPD.Checked = True
                            f.cboPayMethod.SelectedItem = "Cash"
                        Else
                            f.cbxRT.Checked = True
                            f.btnCopy.PerformClick()
                            f.txtAmountIn.Text = "120"
                        End If
                        f.btnOk.PerformClick()
                        ' g_payCmd is read straight after OK, before the invoice form opens, so it
                        ' holds the built command even though Back then drops it.
                        built = f.bkg.g_payCmd
                    End Sub) _
                .On(Of LorneZo.frmInvCmd)(Sub(f) f.btnBack.PerformClick())
                main.btnLimo.PerformClick()
                drv.AssertClean()
            End Using
            Assert.Equal(payCmd, built)
            Assert.True(main.Visible)
            ' Back from the invoice form leaves without sending, so no limo accounting remark
            ' reaches the host and the main window shows again.
            Assert.DoesNotContain("> RM*MS7", host.Transcript())
        End Using
    End Sub

    <Fact>
    Public Sub FareSave_reads_the_picked_TST_and_the_lowest_fare_for_the_remark()
        Using host As New TestHost()
            ' The old fare remark holds FF300.00, LF250.00 and reason EX, and every part of it
            ' must be replaced.
            AddElements(host, " 9 RM *FF300.00*LF250.00*FJEX")
            File.AppendAllLines(Path.Combine(host.Dir, "screens", "TQT.txt"), {"                       TOTAL  572.90"})
            Dim main = host.StartMain()
            Dim errShown As String = Nothing, picks As String() = Nothing
            Using drv = New ModalDriver().On(Of LorneZo.frmDelRmks)(
                    Sub(f)
                        ' Checking the item at index 1 selects element 9, which shows up as the
                        ' XE9 entry.
                        f.clbRmks.SetItemChecked(1, True)
                        f.btnOK.PerformClick()
                    End Sub) _
                .On(Of LorneZo.frmFarSavP)(
                    Sub(f)
                        ' Reading the TST leads to the TST pick form, which offers "1" and "2".
                        ' Picking "2" sends TQT/T2, whose 286.45 becomes the full fare.
                        f.cbxReadTQT.Checked = True
                        f.btnNext.PerformClick()
                    End Sub) _
                .On(Of LorneZo.frmtqtPick)(
                    Sub(f)
                        picks = f.cboWhichTQT.Items.Cast(Of String)().ToArray()
                        f.cboWhichTQT.SelectedItem = "2"
                        f.btnNext.PerformClick()
                    End Sub) _
                .On(Of LorneZo.frmFareSave)(
                    Sub(f)
                        If errShown Is Nothing Then
                            ' Next with no reason code is refused with an error, then reason LF is
                            ' chosen and written as *FJLF.
                            f.btnNext.PerformClick()
                            errShown = f.lblErr.Text
                            f.cboReason.SelectedValue = "LF"
                        End If
                        f.btnNext.PerformClick()
                    End Sub) _
                .On(Of LorneZo.frmSending)(Sub(f) f.btnOk.PerformClick())
                main.btnFareSave.PerformClick()
                drv.AssertClean()
            End Using
            Assert.Equal({"1", "2"}, picks)
            Assert.Equal("Reason Code is Required", errShown)
            ' The full fare comes from the picked TST and the lowest fare from the FXL screen
            ' (248.90). Only then is the PNR redisplayed, the old remark deleted and the new one
            ' written.
            Assert.Equal({"> TQT", "> TQT/T2", "> FXL", "> RT", "> XE9", "> RM*FF286.45*LF248.90*FJLF", "> RFLORNEZO;ER"}, EntriesFrom(host, "TQT"))
            Assert.Contains(" 9 RM *FF286.45*LF248.90*FJLF", host.Pnr())
            Assert.DoesNotContain("FF300.00", host.Pnr())
        End Using
    End Sub

    ''' <summary>
    ''' Cancelling the TST pick stays on the pricing form; then FXX gives the full fare and FXL the lowest.
    ''' A single TST is read without a pick, and the segments it was priced on restrict FXL.
    ''' </summary>
    <Theory>
    <InlineData(False, "286.45", "248.90", "> FXX|> FXL")>
    <InlineData(True, "512.30", "199.00", "> TQT|> FXL/S3-4")>
    Public Sub FareSave_full_and_lowest_fare_from_the_pricing_screens(oneTst As Boolean, full As String, low As String, priced As String)
        Using host As New TestHost()
            Dim screens = Path.Combine(host.Dir, "screens")
            ' A single TST is built from the T1 screen with its pricing command restricted to
            ' segments 3-4 and its total changed to 512.30. An FXL screen for those segments gives
            ' the 199.00 lowest fare.
            If oneTst Then
                File.WriteAllLines(Path.Combine(screens, "TQT.txt"),
                    File.ReadAllLines(Path.Combine(screens, "TQT_T1.txt")).Select(Function(l) l.Replace("FXP/P1", "FXP/S3-4/P1").Replace("286.45", "512.30")))
                File.WriteAllLines(Path.Combine(screens, "FXL_S3-4.txt"), {"--RECOMMENDATION 1 (USD 199.00)"})
            End If
            Dim main = host.StartMain()
            Dim shown As String = Nothing, showings = 0
            Using drv = New ModalDriver().On(Of LorneZo.frmDelRmks)(Sub(f) f.btnOK.PerformClick()) _
                .On(Of LorneZo.frmFarSavP)(
                    Sub(f)
                        showings += 1
                        ' The first showing reads the TST. Prev on the pick form brings this form
                        ' back, and the second showing leaves the box clear, so FXX is used for
                        ' the full fare instead.
                        f.cbxReadTQT.Checked = oneTst OrElse showings = 1
                        f.btnNext.PerformClick()
                    End Sub) _
                .On(Of LorneZo.frmtqtPick)(Sub(f) f.btnPrev.PerformClick()) _
                .On(Of LorneZo.frmFareSave)(
                    Sub(f)
                        shown = f.txtHighFare.Text & "|" & f.txtLoFare.Text
                        ' Setting Cancel closes the fare form without going further, so no remark
                        ' or end-of-transaction entry is sent.
                        f.DialogResult = DialogResult.Cancel
                    End Sub)
                main.btnFareSave.PerformClick()
                drv.AssertClean()
            End Using
            Assert.Equal(full & "|" & low, shown)
            ' Two showings prove that Prev on the pick returned to this form. With one TST there
            ' is no pick and the form opens only once.
            Assert.Equal(If(oneTst, 1, 2), showings)
            ' With one TST, the segment restriction read from it is carried over to FXL as /S3-4.
            Assert.Equal(priced, String.Join("|", EntriesFrom(host, If(oneTst, "TQT", "FXX"))))
        End Using
    End Sub

    <Fact>
    Public Sub FareSave_without_fare_codes_says_so_and_opens_nothing()
        Using host As New TestHost()
            ' Removing the fare-code profile makes Fare Save stop before any form opens.
            File.Delete(Path.Combine(host.Dir, "profiles", "TFARECODES.txt"))
            Dim main = host.StartMain()
            Using drv = New ModalDriver().OnMessageBox(DialogResult.OK, "No Fare Codes found")
                main.btnFareSave.PerformClick()
                drv.AssertClean()
                ' The log holds only the message box, so no form opened after it.
                Assert.Equal(1, drv.Log.Count)
            End Using
            Assert.True(main.Visible)
        End Using
    End Sub
End Class
