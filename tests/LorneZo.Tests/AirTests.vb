''' <summary>Non-ARC air, Consolidator and GK air segments, from their buttons on the main window.</summary>
Public Class AirTests

    ''' <summary>
    ''' The card as TypeCard enters it, type then number; the expected *FP remarks carry it whole,
    ''' followed by *XP and the expiry 0528.
    ''' </summary>
    Private Const Card As String = "VI4111111111111111"
    ''' <summary>
    ''' The same card as the RIU lines show it: the first four and last four digits kept, the rest
    ''' X, then /0528 from the expiry box.
    ''' </summary>
    Private Const Masked As String = "VI4111XXXXXXXX1111/0528"

    ''' <summary>
    ''' Answers the client-options dialog with no client details, so the job goes on without the
    ''' client-info form; every test that enters no client uses it.
    ''' </summary>
    Private Shared Sub NoClientInfo(f As LorneZo.frmCliOpts)
        f.rdoNoCliInfo.Checked = True
        f.btnOk.PerformClick()
    End Sub

    ''' <summary>Types the total fare, then the taxes, leaving each box as an agent tabs on.</summary>
    Private Shared Sub TypeFare(total As TextBox, taxes As TextBox, fare As String, Optional tax As String = "")
        ' Focusing each box before typing moves focus off the one before, so whatever the form
        ' does when an agent leaves the total box runs with the fare in place; with 250 and 38.60
        ' the base-fare box then reads 211.40, as the commission theory checks.
        total.Focus() : total.Text = fare
        taxes.Focus() : taxes.Text = tax
    End Sub

    ''' <summary>
    ''' Sets the three card boxes without moving focus; together they give the Card and Masked
    ''' constants.
    ''' </summary>
    Private Shared Sub TypeCard(type As TextBox, num As TextBox, exp As TextBox)
        type.Text = "VI" : num.Text = "4111111111111111" : exp.Text = "0528"
    End Sub

    ''' <summary>
    ''' Fills GK row n as an agent tabs through it; a date or departure city left Nothing keeps what
    ''' the form put there.
    ''' </summary>
    Private Shared Sub GkRow(f As LorneZo.frmAirGK, n As Integer, al As String, flt As String, cls As String,
                             dep As Date?, from As String, [to] As String, departs As String, arrives As String)
        ' Finds a row's control by name plus row number, so row 2's airline box is txtAL2; the
        ' string indexer of Controls searches only the form's direct children and gives Nothing
        ' when no control has that name.
        Dim c = Function(name As String) f.Controls(name & n)
        c("txtAL").Focus() : c("txtAL").Text = al
        c("txtFlt").Focus() : c("txtFlt").Text = flt
        DirectCast(c("cboClass"), ComboBox).SelectedItem = cls
        ' A date left out keeps what the form filled in; in both GK tests row 2 then carries row
        ' 1's date, as the expected entries show.
        If dep.HasValue Then DirectCast(c("dtpDepDate"), DateTimePicker).Value = dep.Value
        ' A city left Nothing likewise keeps the form's value, which the expected entries show to
        ' be the previous row's arrival city (LAX for row 2 after JFK-LAX).
        If from IsNot Nothing Then c("txtDepCity").Text = from
        c("txtArrCity").Text = [to]
        ' Only the time of day counts: the date part is fixed, and the entries carry hours and
        ' minutes run together, so 08:30 and 11:45 give 08301145.
        DirectCast(c("dtpDepTime"), DateTimePicker).Value = Date.Parse("2027-03-05 " & departs)
        DirectCast(c("dtpArrTime"), DateTimePicker).Value = Date.Parse("2027-03-05 " & arrives)
    End Sub

    Private Shared Function Day(d As Date) As String
        ' VB's Format follows the current culture, so the expected segments spell the month as the
        ' machine does, e.g. 09Apr for 9 April 2027 under an English culture.
        Return Format(d, "ddMMM")
    End Function

    <Fact>
    Public Sub NonArc_two_tickets_reach_the_PNR_after_an_empty_fare_is_refused()
        Using host As New TestHost()
            Dim main = host.StartMain()
            ' refused stays Nothing until the non-ARC handler's first call, which presses OK on an
            ' empty fare, keeps the error text and returns; the handler's next call finds it set
            ' and fills in the fare and card.
            Dim refused As String = Nothing
            ' 1st ticket: no client info, card paid to the airline; an empty fare is refused first.
            Using drv = New ModalDriver().On(Of LorneZo.frmCliOpts)(AddressOf NoClientInfo) _
                    .On(Of LorneZo.frmNonArc)(Sub(f)
                                                  ' Two passengers and locator ABC123 come back as
                                                  ' *NP2 and *CFABC123 in element 9 and as the
                                                  ' record-locator remark in element 12.
                                                  f.txtNumPax.Text = "2"
                                                  f.txtRecloc.Text = "ABC123"
                                                  If refused Is Nothing Then
                                                      f.btnOk.PerformClick()
                                                      refused = f.lblErr.Text
                                                      Return
                                                  End If
                                                  ' 250 and 38.60 come back as *TF250.00 and *TX38.6,
                                                  ' and as the 250.00 air-charge RIA in element 11.
                                                  TypeFare(f.txtTotalFare, f.txtTaxTtl, "250", "38.60")
                                                  TypeCard(f.txtCCType, f.txtCCNum, f.txtCCExp)
                                                  f.btnOk.PerformClick()
                                              End Sub) _
                    .On(Of LorneZo.frmInvCmd)(Sub(f) f.btnOk.PerformClick()) _
                    .On(Of LorneZo.frmSending)(Sub(f) f.btnOk.PerformClick())
                ' Clicking the non-ARC button starts the job whose forms the handlers above fill
                ' in; AssertClean runs once the click returns.
                main.btnNonArc.PerformClick()
                drv.AssertClean()
            End Using
            ' 2nd ticket: the client's details are entered, paid by check to the other airline.
            Using drv = New ModalDriver().On(Of LorneZo.frmCliOpts)(Sub(f)
                                                                      f.rdoEnterClient.Checked = True
                                                                      f.btnOk.PerformClick()
                                                                  End Sub) _
                    .On(Of LorneZo.frmClientInfo)(Sub(f)
                                                      ' Focus moves from box to box as in TypeFare for the
                                                      ' name and first address line; city, state, zip and
                                                      ' phone are set without it.
                                                      f.txtFirstName.Focus() : f.txtFirstName.Text = "JANE"
                                                      f.txtLastName.Focus() : f.txtLastName.Text = "DOE"
                                                      f.txtAddr1.Focus() : f.txtAddr1.Text = "12 PALM AVE"
                                                      f.txtCity.Text = "MIAMI"
                                                      f.txtState.Text = "FL"
                                                      f.txtZip.Text = "33101"
                                                      f.txtPhArea.Text = "305"
                                                      ' Area 305 and number 5551234 come back joined as
                                                      ' AIAN 3055551234 and formatted as 305-555-1234 in
                                                      ' the AP element and the *PH remark.
                                                      f.txtPhNum.Text = "5551234"
                                                      ' Focusing the empty e-mail box takes focus off the
                                                      ' last box typed into before OK is pressed.
                                                      f.txtEmail.Focus()
                                                      f.btnOk.PerformClick()
                                                  End Sub) _
                    .On(Of LorneZo.frmNonArc)(Sub(f)
                                                  f.txtNumPax.Text = "1"
                                                  ' Picks the vendor by its exact list text; a missing
                                                  ' name gives -1, which leaves nothing selected. The
                                                  ' chosen vendor shows as *VCBPA in element 21.
                                                  f.cboVendor.SelectedIndex = f.cboVendor.FindStringExact("BLUE PELICAN AIRWAYS")
                                                  ' The 2nd choice moves this ticket's remarks from
                                                  ' *MS31 to *MS32.
                                                  f.cboWhichCon.SelectedItem = "2nd"
                                                  ' With no tax typed, element 21 has no *TX; paying
                                                  ' by check gives *FPCHECK and RIU CHECK.
                                                  TypeFare(f.txtTotalFare, f.txtTaxTtl, "180")
                                                  f.cboPayMethod.SelectedItem = "Check"
                                                  f.btnOk.PerformClick()
                                              End Sub) _
                    .On(Of LorneZo.frmInvCmd)(Sub(f) f.btnOk.PerformClick()) _
                    .On(Of LorneZo.frmSending)(Sub(f) f.btnOk.PerformClick())
                main.btnNonArc.PerformClick()
                drv.AssertClean()
            End Using
            Assert.Equal("Positive Amount is required", refused)
            ' Only the tail of the PNR is compared, after line ends become LF and one blank before
            ' each line end is dropped. Numbers are right-aligned in two columns and a blank
            ' follows each element keyword, so the entry RM*MS31 displays as RM *MS31.
            Assert.EndsWith(" 8 AIAN 100245" & vbLf &
                " 9 RM *MS31S *VCSKL *TT10 *TF250.00 *TX38.6 *CFABC123 *NP2 *SG" & vbLf &
                "10 RM *MS31 *FP" & Card & " *XP0528" & vbLf &
                "11 RIA 250.00-F Air Charges" & vbLf &
                "12 RII SKYLARK AIR record locator is ABC123" & vbLf &
                "13 RIU CC " & Masked & vbLf &
                "14 AIAN 3055551234" & vbLf &
                "15 AB JANE DOE" & vbLf &
                "16 AB 12 PALM AVE" & vbLf &
                "17 AB MIAMI FL 33101" & vbLf &
                "18 AP 305-555-1234" & vbLf &
                "19 RM *PH305-555-1234" & vbLf &
                "20.DOE/JANE" & vbLf &
                "21 RM *MS32S *VCBPA *TT10 *TF180.00 *NP1 *SG" & vbLf &
                "22 RM *MS32 *FPCHECK" & vbLf &
                "23 RIA 180.00-F Air Charges" & vbLf &
                "24 RIU CHECK", host.Pnr().Replace(vbCrLf, vbLf).Replace(" " & vbLf, vbLf).TrimEnd())
            ' Splitting the transcript on the RF;ER entry followed directly by the INVJ entry
            ' gives one piece more than there are matches, so 2 means both tickets ended with
            ' received-from and end-and-retrieve, then the invoice entry.
            Assert.Equal(2, host.Transcript().Split({"> RFLORNEZO;ER" & Environment.NewLine & "> INVJ"}, StringSplitOptions.None).Length - 1)
        End Using
    End Sub

    <Fact>
    Public Sub Consolidator_two_tickets_reach_the_PNR_and_Previous_on_the_invoice_goes_back_to_the_fare()
        Using host As New TestHost()
            Dim main = host.StartMain()
            ' consolRuns counts the consolidator handler's calls and invoiceShown the invoice
            ' handler's: the first call is refused for its empty fare, the second types fare and
            ' card, and the invoice's first showing presses Back.
            Dim refused As String = Nothing, invoiceShown = 0, consolRuns = 0
            Using drv = New ModalDriver().On(Of LorneZo.frmCliOpts)(AddressOf NoClientInfo) _
                    .On(Of LorneZo.frmConsolidator)(Sub(f)
                                                        consolRuns += 1
                                                        If consolRuns = 1 Then
                                                            f.txtNumPax.Text = "2"
                                                            f.txtRecloc.Text = "QX7P2A"
                                                            f.btnOk.PerformClick()
                                                            refused = f.lblErr.Text
                                                            Return
                                                        End If
                                                        ' On the third call, after Back, nothing is typed
                                                        ' again: OK goes through with the fare already in
                                                        ' the boxes, and the PNR tail shows the first
                                                        ' ticket's 450.00 and 62.4.
                                                        If consolRuns = 2 Then
                                                            TypeFare(f.txtTotalFare, f.txtTaxTtl, "450", "62.40")
                                                            TypeCard(f.txtCCType, f.txtCCNum, f.txtCCExp)
                                                        End If
                                                        f.btnOk.PerformClick()
                                                    End Sub) _
                    .On(Of LorneZo.frmInvCmd)(Sub(f)
                                                  invoiceShown += 1
                                                  If invoiceShown = 1 Then f.btnBack.PerformClick() Else f.btnOk.PerformClick()
                                              End Sub) _
                    .On(Of LorneZo.frmSending)(Sub(f) f.btnOk.PerformClick())
                main.btnConsol.PerformClick()
                drv.AssertClean()
            End Using
            Using drv = New ModalDriver().On(Of LorneZo.frmCliOpts)(AddressOf NoClientInfo) _
                    .On(Of LorneZo.frmConsolidator)(Sub(f)
                                                        ' Vendor SKYNET WHOLESALE TRAVEL gives *VCSKYNET,
                                                        ' the 2nd choice gives *MS52, and cash gives
                                                        ' *FPCASH, the paid-by-CASH RIA and RIU CASH in
                                                        ' elements 15 to 18.
                                                        f.txtNumPax.Text = "1"
                                                        f.cboVendor.SelectedIndex = f.cboVendor.FindStringExact("SKYNET WHOLESALE TRAVEL")
                                                        f.cboWhichCon.SelectedItem = "2nd"
                                                        TypeFare(f.txtTotalFare, f.txtTaxTtl, "199")
                                                        f.cboPayMethod.SelectedItem = "Cash"
                                                        f.btnOk.PerformClick()
                                                    End Sub) _
                    .On(Of LorneZo.frmInvCmd)(Sub(f) f.btnOk.PerformClick()) _
                    .On(Of LorneZo.frmSending)(Sub(f) f.btnOk.PerformClick())
                main.btnConsol.PerformClick()
                drv.AssertClean()
            End Using
            Assert.Equal("Positive Amount is required", refused)
            ' Three consolidator calls and two invoice showings show that Back reopened the fare
            ' form exactly once.
            Assert.Equal({3, 2}, {consolRuns, invoiceShown})
            ' The payment RIAs end with today's date written as MMMM d yyyy in the current
            ' culture, e.g. " on March 5 2027".
            Dim paid = " on " & Format(Today, "MMMM d yyyy")
            ' Unlike the non-ARC lines, *NP2*SG has no blank between, and each ticket adds a
            ' negative RIA that cancels its charge (450.00 and -450.00). This tail is compared
            ' without dropping blanks before line ends.
            Assert.EndsWith(" 8 AIAN 100245" & vbLf &
                " 9 RM *MS51C *RMConsolidator *VCATLCON *TT11 *TF450.00 *TX62.4 *CFQX7P2A *NP2*SG" & vbLf &
                "10 RM *MS51 *FP" & Card & " *XP0528" & vbLf &
                "11 RIA 450.00-F Air Charges" & vbLf &
                "12 RIA -450.00-F Paid by CC" & paid & vbLf &
                "13 RIU CC " & Masked & vbLf &
                "14 RM *MS52S *RMConsolidator *VCSKYNET *TT11 *TF199.00 *NP1*SG" & vbLf &
                "15 RM *MS52 *FPCASH" & vbLf &
                "16 RIA 199.00-F Air Charges" & vbLf &
                "17 RIA -199.00-F Paid by CASH" & paid & vbLf &
                "18 RIU CASH", host.Pnr().Replace(vbCrLf, vbLf).TrimEnd())
        End Using
    End Sub

    <Fact>
    Public Sub GK_air_enters_two_segments_after_a_bad_city_then_goes_on_to_the_NonArc_job()
        Using host As New TestHost()
            Dim main = host.StartMain()
            ' ticked keeps the accounting box's state before anything is typed; with it checked,
            ' the GK job goes on to the non-ARC job, as the second message box and the non-ARC
            ' handler show.
            Dim refused As String = Nothing, ticked As Boolean
            Dim d = New Date(2027, 3, 5)
            Using drv = New ModalDriver().On(Of LorneZo.frmAirGK)(Sub(f)
                                                                    If refused Is Nothing Then
                                                                        ticked = f.cbxAcctng.Checked
                                                                        f.cboNumPax.SelectedItem = "2"
                                                                        GkRow(f, 1, "AA", "100", "Y", d, "JFK", "LAX", "08:30", "11:45")
                                                                        ' Row 2 takes row 1's date and departure city and
                                                                        ' arrives at the two-letter SF, which OK refuses as
                                                                        ' Arrive City 2 error; the next call puts SFO in its
                                                                        ' place and presses OK again.
                                                                        GkRow(f, 2, "AA", "200", "Y", Nothing, Nothing, "SF", "13:00", "14:20")
                                                                        f.btnOk.PerformClick()
                                                                        refused = f.lblErr.Text
                                                                        Return
                                                                    End If
                                                                    f.txtArrCity2.Text = "SFO"
                                                                    f.btnOk.PerformClick()
                                                                End Sub) _
                    .OnMessageBox(DialogResult.OK, "Air Flights Entered") _
                    .OnMessageBox(DialogResult.OK, "Calling Non ARC Air Script") _
                    .On(Of LorneZo.frmCliOpts)(AddressOf NoClientInfo) _
                    .On(Of LorneZo.frmNonArc)(Sub(f)
                                                  f.txtNumPax.Text = "2"
                                                  TypeFare(f.txtTotalFare, f.txtTaxTtl, "300")
                                                  f.cboPayMethod.SelectedItem = "Cash"
                                                  f.btnOk.PerformClick()
                                              End Sub) _
                    .On(Of LorneZo.frmInvCmd)(Sub(f) f.btnOk.PerformClick()) _
                    .On(Of LorneZo.frmSending)(Sub(f) f.btnOk.PerformClick())
                ' One click runs the GK job and then the non-ARC job; OnMessageBox answers OK to
                ' the two messages shown between them.
                main.btnGkAir.PerformClick()
                drv.AssertClean()
            End Using
            Assert.True(ticked)
            Assert.Equal("Arrive City 2 error", refused)
            ' With no locator typed the segments end in /Tscript; GK2 follows the two passengers
            ' chosen, and element 10 departs from LAX, row 1's arrival.
            Assert.EndsWith(" 8 AIAN 100245" & vbLf &
                " 9 SS AA100Y" & Day(d) & "JFKLAXGK2/08301145/Tscript" & vbLf &
                "10 SS AA200Y" & Day(d) & "LAXSFOGK2/13001420/Tscript" & vbLf &
                "11 RM *MS31S *VCSKL *TT10 *TF300.00 *NP2 *SG" & vbLf &
                "12 RM *MS31 *FPCASH" & vbLf &
                "13 RIA 300.00-F Air Charges" & vbLf &
                "14 RIU CASH", host.Pnr().Replace(vbCrLf, vbLf).TrimEnd())
            ' The main window is still visible once both jobs are done.
            Assert.True(main.Visible)
        End Using
    End Sub

    ''' <summary>
    ''' Clear Form gives a fresh form; a locator shorter than six is padded on the left; each row
    ''' after the first starts on the previous row's date from its arrival city; without accounting
    ''' the segments are entered and the PNR is left open.
    ''' </summary>
    <Fact>
    Public Sub GK_entries_are_laid_out_from_the_rows_and_the_locator()
        Using host As New TestHost()
            Dim main = host.StartMain()
            Dim shown = 0
            Dim d1 = New Date(2027, 4, 9), d3 = New Date(2027, 4, 16)
            Using drv = New ModalDriver().On(Of LorneZo.frmAirGK)(Sub(f)
                                                                    shown += 1
                                                                    ' The first call types an airline, presses Clear
                                                                    ' Form and returns; the second call asserts that the
                                                                    ' airline box is empty before filling the rows.
                                                                    If shown = 1 Then
                                                                        f.txtAL1.Text = "XX"
                                                                        f.btnClear.PerformClick()
                                                                        Return
                                                                    End If
                                                                    Assert.Equal("", f.txtAL1.Text)
                                                                    f.cboNumPax.SelectedItem = "1"
                                                                    ' AB12 has four characters; the entries carry it
                                                                    ' padded on the left with two blanks to six.
                                                                    f.txtRecLoc.Text = "AB12"
                                                                    GkRow(f, 1, "UA", "55", "J", d1, "MIA", "ORD", "07:00", "09:55")
                                                                    ' Row 2 keeps the form's date and departure, which
                                                                    ' come out as row 1's date d1 and row 1's arrival
                                                                    ' ORD; row 3 has its own date d3 and departs from
                                                                    ' row 2's arrival DEN.
                                                                    GkRow(f, 2, "UA", "1420", "J", Nothing, Nothing, "DEN", "11:30", "13:05")
                                                                    GkRow(f, 3, "DL", "8", "Q", d3, Nothing, "MIA", "18:15", "23:59")
                                                                    ' With accounting off, the job stops after the Air
                                                                    ' Flights Entered message, and no client or non-ARC
                                                                    ' forms are handled.
                                                                    f.cbxAcctng.Checked = False
                                                                    f.btnOk.PerformClick()
                                                                End Sub) _
                    .OnMessageBox(DialogResult.OK, "Air Flights Entered")
                main.btnGkAir.PerformClick()
                drv.AssertClean()
            End Using
            Dim entries = {"SSUA55J" & Day(d1) & "MIAORDGK1/07000955/  AB12",
                           "SSUA1420J" & Day(d1) & "ORDDENGK1/11301305/  AB12",
                           "SSDL8Q" & Day(d3) & "DENMIAGK1/18152359/  AB12"}
            ' The transcript must end with the three segment entries and nothing after them, so no
            ' ER or ET followed.
            Assert.EndsWith(String.Join("", entries.Select(Function(e) "> " & e & Environment.NewLine)), host.Transcript())
            ' A new session asks the one terminal shared by the process for RT; the segments are
            ' in the PNR in work, the third as element 11, and the display puts a blank after SS.
            Dim rt = New k1aHostToolKit.HostSession().Send("RT").Text
            Assert.Contains("11 SS " & entries(2).Substring(2), rt)
            ' The stored PNR has none of the segments, since the terminal writes pnr.txt only on
            ' ER or ET.
            Assert.DoesNotContain("SSUA", host.Pnr())
        End Using
    End Sub

    ''' <summary>
    ''' The non-ARC line: a flat ($) or percent commission, none at zero; *TF and the RIA take the
    ''' amount paid (a net fare the agent types over the total); the base is the total less taxes.
    ''' </summary>
    <Theory>
    <InlineData("25", "$", "", False, "*TF250.00*CM$25 *TX38.6 *CFABC123 *NP2 *SG;", "RIA250.00")>
    <InlineData("10", "%", "", True, "*TF250.00*CM10 *TX38.6 *CFABC123 *NP2 *SG *VRAGYCC;", "RIA250.00")>
    <InlineData("0.00", "$", "212.50", False, "*TF212.50 *TX38.6 *CFABC123 *NP2 *SG;", "RIA212.50")>
    Public Sub NonArc_commission_and_net_amounts(comm As String, pcnt As String, net As String, agencyCard As Boolean,
                                                 line As String, ria As String)
        Using host As New TestHost()
            Dim main = host.StartMain()
            Dim cmd As String = Nothing, base As String = Nothing
            Using drv = New ModalDriver().On(Of LorneZo.frmCliOpts)(AddressOf NoClientInfo) _
                    .On(Of LorneZo.frmNonArc)(Sub(f)
                                                  f.txtNumPax.Text = "2"
                                                  f.txtRecloc.Text = "ABC123"
                                                  TypeFare(f.txtTotalFare, f.txtTaxTtl, "250", "38.60")
                                                  ' base is read right after the fare is typed: 250
                                                  ' less 38.60 gives 211.40.
                                                  base = f.txtBaseFare.Text
                                                  ' A net amount typed over the paid box, 212.50 in
                                                  ' the third case, makes *TF and the RIA carry 212.50
                                                  ' instead of 250.00.
                                                  If net <> "" Then f.txtPaid.Text = net
                                                  ' A flat 25 gives *CM$25, 10 percent gives *CM10,
                                                  ' and 0.00 leaves *CM out.
                                                  f.txtComm.Text = comm
                                                  f.cboPcnt.SelectedItem = pcnt
                                                  ' The agency card adds *VRAGYCC to the line, as in
                                                  ' the second case.
                                                  f.cbxUseTACC.Checked = agencyCard
                                                  TypeCard(f.txtCCType, f.txtCCNum, f.txtCCExp)
                                                  f.btnOk.PerformClick()
                                                  ' The command is read from the form's bkg right
                                                  ' after OK, before the invoice step.
                                                  cmd = f.bkg.g_payCmd
                                              End Sub) _
                    .On(Of LorneZo.frmInvCmd)(Sub(f) f.DialogResult = DialogResult.Cancel)
                ' The invoice handler cancels, so the job ends there; only the command is checked,
                ' not the PNR.
                main.btnNonArc.PerformClick()
                drv.AssertClean()
            End Using
            Assert.Equal("211.40", base)
            ' The command holds the raw entries joined by ";", with no blank after a keyword; each
            ' case's line goes between the MS31S start and the MS31 payment remark.
            Assert.Equal("RM*MS31S *VCSKL *TT10 " & line & "RM*MS31 *FP" & Card & " *XP0528;" & ria &
                         "-F Air Charges;RIISKYLARK AIR record locator is ABC123;RIU CC " & Masked & ";", cmd)
        End Using
    End Sub

    ''' <summary>A travel-type setting given as a number selects the type of that number.</summary>
    <Fact>
    Public Sub NonArc_takes_a_numeric_travel_type_setting_as_the_type_number()
        Using host As New TestHost()
            Dim cfg = Path.Combine(host.Dir, "profiles", "TCONFIG.txt")
            ' The profile file is edited before StartMain, so the main window starts with NONARCTT
            ' set to the number 13 instead of a type name.
            File.WriteAllText(cfg, File.ReadAllText(cfg).Replace("NONARCTT:NON ARC AIR", "NONARCTT:13"))
            Dim main = host.StartMain()
            Dim tt As String = Nothing
            Using drv = New ModalDriver().On(Of LorneZo.frmCliOpts)(AddressOf NoClientInfo) _
                    .On(Of LorneZo.frmNonArc)(Sub(f)
                                                  tt = f.cboTT.Text
                                                  f.DialogResult = DialogResult.Cancel
                                              End Sub)
                main.btnNonArc.PerformClick()
                drv.AssertClean()
            End Using
            ' Type number 13 shows in the type box as RAIL.
            Assert.Equal("RAIL", tt)
        End Using
    End Sub

    ''' <summary>
    ''' The consolidator's accounting: with the agency's card and a commission, a supplier line at
    ''' *CM0 and a commission line (C, the next number) at *TF0.00; otherwise one line, submitted to
    ''' the consolidator (C, the SUPPLIERCC setting) when the airline charged the card, unless the
    ''' agent overrides it; and a charge and a payment RIA that net to nothing.
    ''' </summary>
    <Theory>
    <InlineData("CC Direct to Vendor", True, "25", "", "RM*MS51S *RMConsolidator *VCATLCON *TT11 *TF450.00*CM0 *TX62.4 *CFABC *NP2*SG *VRAGYCC ;RM*MS51 *FP{card} *XP0528;RM*MS52C *VCATLCON *TT11 *TF0.00*CM$25 *CFABC *NP2*SG *VRAGYCC ;", "CC", "RIU CC {masked};")>
    <InlineData("CC Direct to Vendor", False, "25", "", "RM*MS51C *RMConsolidator *VCATLCON *TT11 *TF450.00*CM$25 *TX62.4 *CFABC *NP2*SG;RM*MS51 *FP{card} *XP0528;", "CC", "RIU CC {masked};")>
    <InlineData("CC Direct to Vendor", False, "0", "Supplier", "RM*MS51S *RMConsolidator *VCATLCON *TT11 *TF450.00 *TX62.4 *CFABC *NP2*SG;RM*MS51 *FP{card} *XP0528;", "CC", "RIU CC {masked};")>
    <InlineData("CC Merchant", False, "0", "", "RM*MS51S *RMConsolidator *VCATLCON *TT11 *TF450.00 *TX62.4 *CFABC *NP2*SG;RM*MS51 *FP{card} *XP0528 *CP4;", "CC", "RIU CC {masked};")>
    <InlineData("Cash", False, "0", "Comm Track", "RM*MS51C *RMConsolidator *VCATLCON *TT11 *TF450.00 *TX62.4 *CFABC *NP2*SG;RM*MS51 *FPCASH;", "CASH", "RIU CASH;")>
    Public Sub Consolidator_accounting_pair(pay As String, agencyCard As Boolean, comm As String, override As String,
                                            lines As String, paidBy As String, riu As String)
        Using host As New TestHost()
            Dim main = host.StartMain()
            Dim cmd As String = Nothing
            Using drv = New ModalDriver().On(Of LorneZo.frmCliOpts)(AddressOf NoClientInfo) _
                    .On(Of LorneZo.frmConsolidator)(Sub(f)
                                                        f.txtNumPax.Text = "2"
                                                        ' The three-character locator is carried as *CFABC,
                                                        ' without the left padding the GK segments get.
                                                        f.txtRecloc.Text = "ABC"
                                                        TypeFare(f.txtTotalFare, f.txtTaxTtl, "450", "62.40")
                                                        ' With the agency card and a commission of 25, the
                                                        ' first case splits into a supplier line MS51S at
                                                        ' *CM0 and a commission line MS52C at *TF0.00*CM$25.
                                                        f.txtComm.Text = comm
                                                        f.cbxUseTACC.Checked = agencyCard
                                                        ' CC Merchant, the fourth case, stays S and adds
                                                        ' *CP4 to the card remark.
                                                        f.cboPayMethod.SelectedItem = pay
                                                        ' An empty override leaves the choice to the
                                                        ' payment: CC Direct to Vendor with commission gives
                                                        ' C in case two, while Supplier forces S in case
                                                        ' three and Comm Track gives C for cash in case
                                                        ' five.
                                                        f.cboSubmit.SelectedItem = override
                                                        TypeCard(f.txtCCType, f.txtCCNum, f.txtCCExp)
                                                        f.btnOk.PerformClick()
                                                        cmd = f.bkg.g_payCmd
                                                    End Sub) _
                    .On(Of LorneZo.frmInvCmd)(Sub(f) f.DialogResult = DialogResult.Cancel)
                main.btnConsol.PerformClick()
                drv.AssertClean()
            End Using
            ' Every case ends with a 450.00 charge RIA and a matching -450.00 payment RIA dated
            ' today, paid by CC or CASH; the {card} and {masked} marks from InlineData are swapped
            ' for Card and Masked.
            Assert.Equal((lines & "RIA450.00-F Air Charges;RIA -450.00-F Paid by " & paidBy & " on " &
                          Format(Today, "MMMM d yyyy") & ";" & riu).Replace("{card}", Card).Replace("{masked}", Masked), cmd)
        End Using
    End Sub
End Class
