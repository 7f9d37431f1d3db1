''' <summary>
''' Collects one hotel stay, checks it, and writes it into the current PNR through a host session as
''' a hotel segment, remark lines and, for prepaid stays, accounting lines. On load it reads the
''' current PNR for its passenger count and fills defaults from the caller's bkg, making the name,
''' phone and address fields editable only when bkg.hotelInAma is false. Next runs one fixed chain:
''' validation, copying values into bkg, building htlCmd, then send_cmds, which sends it and finds
''' the segment number into msNum, then the RII, MS and RIA command strings, which all embed msNum
''' and so must come after send_cmds. The change handlers keep nights, check-out date, amount and
''' the booking total label in step, and show or hide the prepaid and card groups, whose visibility
''' Next later reads as state. When Next reaches its end DialogResult is OK and Back sets No; runinv
''' tells the caller whether an invoice was asked for.
''' </summary>
Public Class frmHotDtl
    ''' <summary>
    ''' Booking shared with the caller: Load reads hotel name, property code, segment city and
    ''' hotelInAma from it, and Next writes the entered pax count, dates, nights, price,
    ''' confirmation and form of payment back into it.
    ''' </summary>
    Public bkg As clsBkg
    Public oMV As clsGlobalVars
    ''' <summary>
    ''' Set to True only when a prepaid booking goes through and the user answers Yes to the invoice
    ''' prompt; it is not reset here, so the caller reads it after the dialog closes.
    ''' </summary>
    Public runinv As Boolean
    ''' <summary>
    ''' Created anew by btnSplits; in split mode txtAmt is disabled and filled only by this dialog,
    ''' so once Next passes its amount check in that mode, rione, ritwo and rithree can be read from
    ''' it.
    ''' </summary>
    Private frmHtlSplits As frmHtlSplits
    Private frmGenReqDialog As frmGenReq
    ''' <summary>
    ''' Remembers that the user confirmed a same-day check-in, so the prompt in Next appears only
    ''' once even if Next is pressed again after a later validation error.
    ''' </summary>
    Private todaychecked As Boolean = False
    ''' <summary>
    ''' Element number of the new hotel segment, as text, found by send_cmds in the retrieved PNR.
    ''' </summary>
    Private htlSegNo As String
    ''' <summary>
    ''' Segment command built by Next and sent first, by send_cmds; every later command depends on
    ''' its success.
    ''' </summary>
    Private htlCmd As String
    ''' <summary>
    ''' Remark lines joined by ";" so the host receives all of them in one Send.
    ''' </summary>
    Private htlMsCmd As String
    ''' <summary>
    ''' Accounting lines built only for prepaid bookings; empty otherwise, so send_RIACmds sends
    ''' nothing.
    ''' </summary>
    Private htlRiaCmd As String
    ''' <summary>
    ''' Built with += from RII entries each ending in ";", then sent in one call.
    ''' </summary>
    Private htlRiiCmd As String
    ''' <summary>
    ''' Segment number that the RII and MS lines attach to with /S or after RM*MS; set in send_cmds
    ''' from the found element or from the user's entry.
    ''' </summary>
    Private msNum As String
    ''' <summary>
    ''' Single letter placed straight after the segment number in the first MS line: the prepaid
    ''' handlers set S, the none and non-prepaid paths set C.
    ''' </summary>
    Private SubmitTo As String
    ''' <summary>
    ''' Outcome flag of send_cmds: set True only when the reply contains RP/, and False on a date or
    ''' invalid reply or when no segment number can be read; Next stops when it is False.
    ''' </summary>
    Private ittookit As Boolean = False
    ''' <summary>
    ''' Last host reply; each send overwrites it, and Next shows its first line when the booking
    ''' fails.
    ''' </summary>
    Private oResp As k1aHostToolKit.HostResponse
    ''' <summary>
    ''' Replaced with a new session inside send_cmds; the RII, MS and RIA senders reuse that
    ''' instance, so they must run after send_cmds.
    ''' </summary>
    Private oSess As k1aHostToolKit.HostSession = Nothing
    Private oSessions As k1aHostToolKit.HostSessions = New k1aHostToolKit.HostSessionsClass
    Private oHosts As k1aHostToolKit.Hosts
    Private oHost As k1aHostToolKit.Host
    ''' <summary>
    ''' Current PNR, read once at load only for its count of name elements.
    ''' </summary>
    Private oPnr As s1aPNR.PNR
    ''' <summary>
    ''' Number of passenger names in the current PNR; more than one forces a passenger association
    ''' choice.
    ''' </summary>
    Private totalpax As Integer

    ''' <summary>
    ''' Exposes the form's dataset; setting it also points TVendorBindingSource at the new dataset,
    ''' so controls bound through that source see the new data.
    ''' </summary>
    Public Property toursource As LorneZo.DataSet1
        Get
            Return Me.DataSet11
        End Get
        Set(value As LorneZo.DataSet1)
            Me.DataSet11 = value
            Me.TVendorBindingSource.DataSource = Me.DataSet11
        End Set
    End Property

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Reads the current PNR first because its name count drives the passenger defaults; with more
    ''' than one name, passenger association is preset to 1 and the user is told. It then hides the
    ''' vendor override, splits, prepaid and card controls, selects nightly, none and track, and
    ''' fills the hotel fields from bkg.
    ''' </summary>
    Private Sub frmHotDtl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        oPnr = New s1aPNR.PNR
        oSess = New k1aHostToolKit.HostSession
        oPnr.RetrieveCurrent(oSess)
        totalpax = oPnr.NameElements.count
        ' The count is selected by its text, so nothing is selected if the list lacks that value;
        ' the empty-text check below covers that case.
        cboNumpax.SelectedItem = CStr(totalpax)
        If totalpax > 1 Then
            cboPsgrAssoc.SelectedItem = "1"
            lblErr.Text = "Passenger Select Required. It has been set to 1"
        End If
        lbVendO_R.Visible = False
        cboTourCo.Visible = False
        btnSplits.Visible = False
        ' Checking these radio buttons raises their CheckedChanged handlers when the state
        ' changes, which is how SubmitTo and the prepaid panel get their first values.
        rdoNightly.Checked = True
        rdoNone.Checked = True
        rdoTrack.Checked = True
        ' Deduct is enabled only while prepaid is checked; the prepaid handlers turn it on and
        ' off.
        rdoDeduct.Enabled = False
        gbxPpd.Visible = False
        lblppdamt.Visible = False
        txtPpdAmt.Visible = False
        lblPayMethod.Visible = False
        cboPayMethod.Visible = False
        gbxCC.Visible = False
        lblCCtype.Visible = False
        lblCCNum.Visible = False
        lblCCExp.Visible = False
        cboCardType.Visible = False
        txtCCNum.Visible = False
        txtCCExp.Visible = False

        txtHotelName.Text = bkg.hotelname
        lbPropCode.Text = bkg.propertycode
        ' With the "%" default type set below, a commission of 10 means ten percent of the booking
        ' total in Next.
        txtComm.Text = "10"
        If cboNumpax.Text.Length = 0 Then
            cboNumpax.SelectedValue = "1"
        End If
        If cboCtype.Text.Length = 0 Then cboCtype.Text = "%"
        If cboNts.Text.Length = 0 Then cboNts.Text = "2"
        If bkg.segcity <> "" Then
            txtSegCity.Text = bkg.segcity
        End If
        ' A hotel not flagged hotelInAma has no property data behind it, so name, phone and
        ' address become editable, the phone vendor code box appears, and phone, address and city
        ' are tinted yellow as fields Next can require.
        If Not bkg.hotelInAma Then
            txtHotelName.Enabled = True
            cbUsePhVenCode.Visible = True
            txtHotelPhone.Enabled = True
            txtHtlAddr.Enabled = True
            txthtlCity.Enabled = True
            txtState.Enabled = True
            txtZip.Enabled = True
            txtCountry.Enabled = True
            txtHotelPhone.BackColor = Drawing.Color.LightYellow
            txtHtlAddr.BackColor = Drawing.Color.LightYellow
            txthtlCity.BackColor = Drawing.Color.LightYellow
        Else
            txtHotelName.Enabled = False
            cbUsePhVenCode.Visible = False
            txtHotelPhone.Enabled = False
            txtHtlAddr.Enabled = False
            txthtlCity.Enabled = False
            txtState.Enabled = False
            txtZip.Enabled = False
            txtCountry.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Validates fields in a fixed order, stopping at the first failure with a message and focus on
    ''' that field. It then fills bkg, builds and sends the segment command, and builds and sends
    ''' the RII, MS and, for prepaid, RIA commands. The segment send must succeed first because the
    ''' later lines all embed msNum from send_cmds.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim ttlamount, netamount As Double
        Dim vencode, vendet, remark1, remark2, phdata, tmpname As String
        vencode = ""
        remark1 = ""
        remark2 = ""
        phdata = ""
        lblErr.Text = ""
        ' A same-day check-in is asked about once; answering No returns focus to the date without
        ' booking.
        If dtpCkIn.Value.Date = Now.Date Then
            If Not todaychecked Then
                If MsgBox("Is check-in date today?", MsgBoxStyle.YesNo, "Verify Hotel Date") = MsgBoxResult.No Then
                    dtpCkIn.Focus()
                    Exit Sub
                Else
                    todaychecked = True
                End If
            End If
        End If
        If cboNts.Text.Length = 0 Then
            lblErr.Text = "Number of nights required"
            cboNts.Focus()
            Exit Sub
        End If
        ' City must be exactly three characters; content is not checked further.
        If txtSegCity.TextLength <> 3 Then
            lblErr.Text = "City code is Required"
            txtSegCity.Focus()
            Exit Sub
        End If
        If txtConf.TextLength = 0 Then
            lblErr.Text = "Confirmation is required"
            txtConf.Focus()
            Exit Sub
        End If
        If txtHotelName.TextLength = 0 Then
            lblErr.Text = "Hotel Name is required"
            txtHotelName.Focus()
            Exit Sub
        End If
        If cboRO.SelectedIndex < 0 Then
            lblErr.Text = "Room Type is required"
            cboRO.Focus()
            Exit Sub
        End If
        ' Card fields are validated only while the card group is visible, which the guarantee
        ' option or a CC pay method turns on.
        If gbxCC.Visible = True Then
            If cboCardType.Text.Length <> 2 Then
                lblErr.Text = "Invalid Credit Card Type"
                cboCardType.Focus()
                Exit Sub
            End If
            ' At least 15 characters are required; the characters are not checked to be digits.
            If txtCCNum.TextLength < 15 Then
                lblErr.Text = "Invalid Credit Card Number"
                txtCCNum.Focus()
                Exit Sub
            End If
            ' Four digits read as MMYY below: "0927" passes, while "927" or "09/27" fail here.
            If txtCCExp.TextLength <> 4 Or Not System.Text.RegularExpressions.Regex.IsMatch(txtCCExp.Text, "^[0-9]+\z") Then
                lblErr.Text = "Invalid Expiration Date"
                txtCCExp.Focus()
                Exit Sub
            End If
            ' The first two digits must be a month from 1 to 12, so "1327" or "0027" fails.
            If CInt(Mid(txtCCExp.Text, 1, 2)) > 12 Or CInt(Mid(txtCCExp.Text, 1, 2)) < 1 Then
                lblErr.Text = "Invalid Expiration Date"
                txtCCExp.Focus()
                Exit Sub
            End If
            ' Only the year is compared with the last two digits of the current year: an earlier
            ' year fails, while a card in the current year passes whatever its month.
            If CInt(Mid(txtCCExp.Text, 3, 2)) < CInt(Mid(Today.Year.ToString, 3, 2)) Then
                lblErr.Text = "Invalid Expiration Date"
                txtCCExp.Focus()
                Exit Sub
            End If
        End If
        If rdoPpd.Checked Then
            If Not IsNumeric(txtPpdAmt.Text) Then
                lblErr.Text = "Prepaid Amount is required"
                txtPpdAmt.Focus()
                Exit Sub
            End If
            If cboPayMethod.Text.Length = 0 Then
                lblErr.Text = "Pay Method is required"
                cboPayMethod.Focus()
                Exit Sub
            End If
        End If
        ' In split mode the amount comes only from the splits dialog, so focus goes to its button
        ' instead of the disabled box.
        If Not IsNumeric(txtAmt.Text) Then
            lblErr.Text = "Amount is required"
            If rdoSplitRate.Checked Then
                btnSplits.Focus()
            Else
                txtAmt.Focus()
            End If
            Exit Sub
        End If
        If txtcurr.TextLength = 0 Then
            lblErr.Text = "Currency Code is required"
            txtcurr.Focus()
            Exit Sub
        End If
        ' Exactly one character is required; "%" means a percentage later and any other single
        ' character means a flat amount.
        If cboCtype.Text.Length <> 1 Then
            lblErr.Text = "Commission type is required"
            cboCtype.Focus()
            Exit Sub
        End If
        If Not IsNumeric(txtComm.Text) Then
            lblErr.Text = "Commission is required"
            txtComm.Focus()
            Exit Sub
        End If
        ' Address, phone and city are demanded only when no property code is shown.
        If lbPropCode.Text.Length = 0 Then
            If txtHtlAddr.TextLength = 0 Then
                lblErr.Text = "Hotel Address is required"
                txtHtlAddr.Focus()
                Exit Sub
            End If
            If txtHotelPhone.TextLength = 0 Then
                lblErr.Text = "Hotel Phone is required"
                txtHotelPhone.Focus()
                Exit Sub
            End If
            If txthtlCity.TextLength = 0 Then
                lblErr.Text = "Hotel City is required"
                txthtlCity.Focus()
                Exit Sub
            End If
        End If

        ' An empty selection converts to 0 and is raised to 1 so the pax count is never zero.
        bkg.numpax = CInt(cboNumpax.SelectedItem)
        If bkg.numpax = 0 Then bkg.numpax = 1
        ' Dates are parsed from the pickers' displayed text.
        bkg.depdate = CDate(dtpCkIn.Text)
        bkg.retdate = CDate(dtpCkOut.Text)
        bkg.segcity = txtSegCity.Text
        bkg.hotelname = txtHotelName.Text
        bkg.numnts = CDbl(cboNts.Text)
        bkg.cfm = UCase(txtConf.Text)
        If txtAmt.Text <> "" Then ttlamount = CDbl(txtAmt.Text)
        ' Nightly mode treats txtAmt as the nightly rate: 120 for 3 nights gives ttlprice 360 and
        ' netamount 120. Total mode treats it as the stay total: 360 over 3 nights gives netamount
        ' 120. netamount is the per-night figure placed in /RQ- of htlCmd.
        If rdoNightly.Checked Then
            bkg.ttlprice = ttlamount * bkg.numnts
            netamount = ttlamount
        Else
            bkg.ttlprice = ttlamount
            netamount = ttlamount / bkg.numnts
        End If
        ' With "%" the commission is the booking total label times the rate, e.g. 360.00 × 10 /
        ' 100 = 36.00; otherwise txtComm is taken as the amount itself. Both are written with two
        ' decimals.
        If cboCtype.Text = "%" Then
            vendet = Format(CDbl(lblBkgTtl.Text) * CDbl(txtComm.Text) / 100, "F")
        Else
            vendet = Format(CDbl(txtComm.Text), "F")
        End If


        ' phdata holds the form-of-payment text appended to an MS line later and reused in the RIU
        ' line; Cash and Check also set bkg.fop, which decides whether a paid-by line is written.
        If rdoPpd.Checked Then
            If cboPayMethod.Text = "Cash" Then
                phdata = " *FP CASH"
                bkg.fop = "Cash"
            ElseIf cboPayMethod.Text = "Check" Then
                phdata = " *FP CHECK"
                bkg.fop = "Check"
            ElseIf cboPayMethod.Text = "CC Merchant" Then
                phdata = " *FP" + cboCardType.Text + txtCCNum.Text + " *XP" + txtCCExp.Text + " *CP4"
                ' The stored form of payment uses the card number passed through bkg.mask_cc. The
                ' full number goes into phdata, which the *FP remark carries as it is and the RIU
                ' line masked.
                bkg.fop = cboCardType.Text + bkg.mask_cc(txtCCNum.Text) + "/" + bkg.fpxp
            ElseIf cboPayMethod.Text = "CC Direct to Vendor" Then
                phdata = " *FP" + cboCardType.Text + txtCCNum.Text + " *XP" + txtCCExp.Text
                bkg.fop = cboCardType.Text + bkg.mask_cc(txtCCNum.Text) + "/" + bkg.fpxp
            End If
        End If
        ' While the override list is shown, its selection is the vendor code and nothing selected
        ' stops Next; otherwise the property code is used, and for hotels not flagged hotelInAma
        ' the code is rebuilt below.
        If cboTourCo.Visible Then
            If cboTourCo.SelectedIndex >= 0 Then
                bkg.vencode = cboTourCo.SelectedValue
                vencode = bkg.vencode
            Else
                lblErr.Text = "Please select vendor code or double click property code box to use that"
                Exit Sub
            End If
        Else
            vencode = bkg.propertycode
        End If

        'make a hdhotel hotel booking command
        If bkg.hotelInAma Then
            ' A hotelInAma segment is booked by property code, check-in as two-digit day and
            ' three-letter month, and a count of nights.
            htlCmd = "11AHS" + bkg.propertycode + Format(bkg.depdate, "ddMMM") + "-" + CStr(bkg.numnts)
            ' /RQ- carries currency and the per-night netamount, /RO- the room type; /SI- and /P
            ' follow only when special information or a passenger association is given.
            htlCmd = htlCmd + "/CF-" + bkg.cfm + "/RQ-" + txtcurr.Text + Format(netamount, "F") + "/RO-" & cboRO.SelectedItem
            If tbSI.TextLength > 0 Then
                htlCmd += "/SI-" & tbSI.Text
            End If
            If cboPsgrAssoc.SelectedIndex >= 0 Then
                htlCmd += "/P" + cboPsgrAssoc.SelectedItem.ToString
            End If
        Else
            ' Otherwise a segment is built from pax count, city, check-in and check-out dates and
            ' the hotel name, with address parts and phone appended below.
            htlCmd = "HU1AHK" + CStr(bkg.numpax) + bkg.segcity + Format(bkg.depdate, "ddMMM") + "-" + Format(bkg.retdate, "ddMMM")
            htlCmd += "/" + bkg.hotelname
            ' Each non-empty part is led by a comma, so remark1 begins with a comma, e.g. ",1 Main
            ' St,Springfield"; remark1 is reused unchanged in the *VR MS line.
            If txtHtlAddr.Text <> "" Then
                remark1 = remark1 + "," + txtHtlAddr.Text
            End If
            If txthtlCity.Text <> "" Then
                remark1 = remark1 + "," + txthtlCity.Text
            End If
            If txtState.Text <> "" Then
                remark1 = remark1 + "," + txtState.Text
            End If
            If txtZip.Text <> "" Then
                remark1 = remark1 + "," + txtZip.Text
            End If
            If txtCountry.Text <> "" Then
                remark1 = remark1 + "," + txtCountry.Text
            End If
            If txtHotelPhone.TextLength > 0 Then
                remark1 = remark1 + "," + txtHotelPhone.Text
            End If
            htlCmd = htlCmd + remark1
            'add a currency and amount per night and a room type
            htlCmd = htlCmd + "/CF-" + bkg.cfm + "/RQ-" + txtcurr.Text + Format(netamount, "F") + "/RO-" & cboRO.SelectedItem
            If tbSI.TextLength > 0 Then
                htlCmd += "/SI-" & tbSI.Text
            End If
            If cboPsgrAssoc.SelectedIndex >= 0 Then
                htlCmd += "/P" + cboPsgrAssoc.SelectedItem.ToString
            End If

            Dim i As Integer = 1
            ' With the phone box ticked, each digit of the phone is appended to vencode and the
            ' result cut to ten characters; a one-character code gets Z appended so it is at least
            ' two long.
            If cbUsePhVenCode.Checked Then
                While i <= txtHotelPhone.TextLength
                    If IsNumeric(Mid(txtHotelPhone.Text, i, 1)) Then
                        vencode = vencode & Mid(txtHotelPhone.Text, i, 1)
                    End If
                    i = i + 1
                End While
                If vencode.Length > 10 Then
                    vencode = Mid(vencode, 1, 10)
                End If
                If vencode.Length = 1 Then
                    vencode = vencode & "Z"
                End If
            Else
                vencode = ""
                ' A one-character name leaves vencode empty; longer names are copied, spaces
                ' become underscores and the result is cut to ten, e.g. "Grand Plaza Inn" becomes
                ' "Grand_Plaz".
                If txtHotelName.TextLength > 1 Then
                    While i <= txtHotelName.Text.Length
                        vencode = vencode & Mid(txtHotelName.Text, i, 1)
                        i = i + 1
                    End While
                End If
                vencode = vencode.Replace(" ", "_")
                If vencode.Length > 10 Then
                    vencode = Mid(vencode, 1, 10)
                End If
            End If
        End If
        'Send the hdhotel command
        send_cmds()
        ' A False flag means send_cmds saw an error, found no RP/ or got no usable segment number;
        ' the first reply line is added to the message and nothing further is sent.
        If Not ittookit Then
            lblErr.Text = lblErr.Text + vbCrLf + oResp.GetLineFromBuffer(1)
            Exit Sub
        Else
            ittookit = True
        End If
        ' Every RII line is tied to the hotel segment by /S and msNum and ends with ";", so all of
        ' them go in a single Send.
        If cboXlBy.Text <> "" Then 'add the RII xl by cmd
            htlRiiCmd = htlRiiCmd + "RIICancel by " + cboXlBy.Text + "/S" + msNum + ";"
        End If
        If rdoGTDCC.Checked = True Then
            ' Only the last four characters of the card number are written: a number ending 1234
            ' gives "ending in 1234".
            htlRiiCmd = htlRiiCmd + "RIIGuaranteed to " + cboCardType.Text + " ending in " + Mid(txtCCNum.Text, Len(txtCCNum.Text) - 3, 4) + "/S" + msNum + ";"
        End If
        If txtRII1.TextLength > 0 Then
            htlRiiCmd = htlRiiCmd + "RII" & txtRII1.Text & "/S" + msNum + ";"
        End If
        If txtRII2.TextLength > 0 Then
            htlRiiCmd = htlRiiCmd + "RII" & txtRII2.Text & "/S" + msNum + ";"
        End If
        ' Split mode adds a heading line and one line per non-empty rate from the splits dialog;
        ' the heading and rate 1 are written only when rione is set.
        If rdoSplitRate.Checked Then
            If Me.frmHtlSplits.rione <> "" Then
                tmpname = bkg.hotelname + " Amount is " + txtcurr.Text + " " + Format(CDbl(lblBkgTtl.Text), "F") + " Breakdown follows"
                ' The heading is kept to 64 characters by shortening the hotel name: a
                ' 70-character tmpname loses six characters from the name.
                If tmpname.Length > 65 Then
                    htlRiiCmd = htlRiiCmd + "RII" & Mid(bkg.hotelname, 1, bkg.hotelname.Length - (tmpname.Length - 64)) + " Amount is " + txtcurr.Text + " " + Format(CDbl(lblBkgTtl.Text), "F") + " Breakdown follows" & "/S" + msNum + ";"
                Else
                    htlRiiCmd = htlRiiCmd + "RII" + tmpname + "/S" + msNum + ";"
                End If
                htlRiiCmd = htlRiiCmd + "RII" & bkg.hotelname & " Rate 1 is " + txtcurr.Text + " " + Me.frmHtlSplits.rione + "/S" + msNum + ";"

            End If
            If Me.frmHtlSplits.ritwo <> "" Then
                htlRiiCmd = htlRiiCmd + "RII" & bkg.hotelname & " Rate 2 is " + txtcurr.Text + " " + Me.frmHtlSplits.ritwo + "/S" + msNum + ";"
            End If
            If Me.frmHtlSplits.rithree <> "" Then
                htlRiiCmd = htlRiiCmd + "RII" & bkg.hotelname & " Rate 3 is " + txtcurr.Text + " " + Me.frmHtlSplits.rithree + "/S" + msNum + ";"
            End If
        End If
        'Send the RII commands
        send_RIICmds()

        ' For prepaid with tracking, the commission moves to remark2 for the second MS pair and
        ' the first MS line carries commission 0.
        If rdoPpd.Checked Then
            SubmitTo = "S"
            If rdoTrack.Checked Then
                remark2 = vendet
                vendet = "0"
            End If
        End If
        'make a ms command
        htlMsCmd = "RM*MS" & msNum & SubmitTo & " *VC" & vencode & " *TF" + Format(CDbl(lblBkgTtl.Text), "F") & " *CM$" & vendet & " *TT2 *NR1 *CF" & bkg.cfm & " *NP" & CStr(bkg.numpax)
        ' The first MS line holds segment number, SubmitTo, vendor code, booking total,
        ' commission, confirmation and pax; this adds start and end dates as ddMMMyy.
        htlMsCmd = htlMsCmd & " *SD" + Format(bkg.depdate, "ddMMMyy") + " *ED" + Format(bkg.retdate, "ddMMMyy")
        ' The *VR line carries the hotel name and the comma-led address from remark1, only for
        ' hotels not flagged hotelInAma.
        If Not bkg.hotelInAma Then
            htlMsCmd = htlMsCmd & ";RM*MS" & msNum + "*VR" + bkg.hotelname & remark1
        End If
        ' Every listed method adds the same line with its own phdata; a method outside the list
        ' adds none.
        If rdoPpd.Checked Then
            If cboPayMethod.Text = "Cash" Then
                htlMsCmd = htlMsCmd & ";RM*MS" & msNum & phdata
            ElseIf cboPayMethod.Text = "Check" Then
                htlMsCmd = htlMsCmd & ";RM*MS" & msNum & phdata
            ElseIf cboPayMethod.Text = "CC Merchant" Then
                htlMsCmd = htlMsCmd & ";RM*MS" & msNum & phdata
            ElseIf cboPayMethod.Text = "CC Direct to Vendor" Then
                htlMsCmd = htlMsCmd & ";RM*MS" & msNum & phdata
            End If
            ' Tracking adds a second pair of MS lines with total 0.00, the commission kept in
            ' remark2 and the letter C.
            If rdoTrack.Checked Then
                ' The segment number is written twice over, e.g. 5 becomes 55; msNum keeps this
                ' value afterwards.
                msNum = msNum + msNum
                htlMsCmd = htlMsCmd & ";RM*MS" & msNum & "C *VC" & vencode & " *TF0.00 *CM$" & remark2 & " *TT2 *NR1 *CF" & bkg.cfm & " *NP" & CStr(bkg.numpax)
                htlMsCmd = htlMsCmd & ";RM*MS" & msNum & "*SD" + Format(bkg.depdate, "ddMMMyy") + " *ED" + Format(bkg.retdate, "ddMMMyy")
            End If
        End If
        'Send ms commands
        send_msCmds()
        ' Prepaid only: the receive time and invoice total are stamped from now and the prepaid
        ' amount, then the accounting lines are built.
        If rdoPpd.Checked Then
            bkg.rcvdate = Now
            bkg.invtotal = CDbl(txtPpdAmt.Text)
            htlRiaCmd = "RIA " & Format(bkg.invtotal, "F") & "-HPrepaid " & bkg.hotelname & " Total;"
            ' Cash and check add a negative paid-by line dated today unless the no-paid-line box
            ' is ticked; card payments never add it.
            If bkg.fop = "Cash" Or bkg.fop = "Check" Then
                If cbxNoPaidLine.Checked = False Then
                    htlRiaCmd = htlRiaCmd + "RIA -" & Format(bkg.invtotal, "F") & "-HHotel Paid by " & bkg.fop
                    htlRiaCmd = htlRiaCmd + " on " + Format(bkg.rcvdate, "MMMM d yyyy")
                End If
            End If
            ' For cash or check phdata holds no card number, so it goes into the RIU line as it
            ' is.
            htlRiaCmd = htlRiaCmd + ";RIU " + If(gbxCC.Visible, phdata.Replace(txtCCNum.Text, bkg.mask_cc(txtCCNum.Text)), phdata)
            'send ria command
            send_RIACmds()
            ' Yes sets runinv for the caller; No leaves it unchanged.
            Dim resp As MsgBoxResult = MsgBox("Do you want to print an invoice?", MsgBoxStyle.YesNo, "Hotel Entered")
            If resp = MsgBoxResult.Yes Then
                runinv = True
            End If
        End If
        ' The bkg command holders are cleared on both exits, and OK tells the caller the booking
        ' went through.
        bkg.g_htlcmd = ""
        bkg.g_htlRiaCmd = ""
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    ''' <summary>
    ''' Clears every built command, the segment number and the bkg holders, and returns No so the
    ''' caller can step back.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        htlCmd = ""
        htlRiaCmd = ""
        htlMsCmd = ""
        htlSegNo = ""
        htlRiiCmd = ""
        msNum = ""
        bkg.g_htlcmd = ""
        bkg.g_htlRiaCmd = ""
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

    ''' <summary>
    ''' Sends htlCmd on a new session and classifies the reply by substring: date or RESTRICTED
    ''' errors show CHECK DATE, other INVALID replies are shown raw, and RP/ marks success. It then
    ''' retrieves the PNR with RTIH and looks for the new segment's element number; if none is
    ''' found, the user is asked to type it until the box is not empty.
    ''' </summary>
    Private Sub send_cmds()
        Dim tPNR As New s1aPNR.PNR
        oSess = New k1aHostToolKit.HostSession
        Dim hseg As s1aPNR.HotelSegment
        Dim ahseg As s1aPNR.AuxHotelSegment
        Dim segct As Integer = 1
        Dim chk As Boolean
        Dim pvd As String
        If htlCmd <> "" Then
            oResp = oSess.Send(htlCmd, True)
            ' The date test must come first because "INVALID DATE" also contains "INVALID"; in the
            ' reverse order the raw reply would be shown instead of CHECK DATE.
            chk = InStr(oResp.Text, "CHECK DATE") > 0 Or InStr(oResp.Text, "INVALID DATE") > 0 Or InStr(oResp.Text, "RESTRICTED") > 0
            If chk = True Then
                lblErr.Text = "CHECK DATE"
                ittookit = False
                Exit Sub
            End If

            chk = InStr(oResp.Text, "INVALID") > 0
            If chk = True Then
                lblErr.Text = oResp.Text
                ittookit = False
                Exit Sub
            End If

            ' Only a reply containing RP/ sets ittookit; any other reply leaves its earlier value.
            chk = InStr(oResp.Text, "RP/") > 0
            If chk = True Then
                ittookit = True
            End If
        End If
        'retrieve the pnr and find the segment no for the hotel
        Try
            ' A retrieve error is only shown in a message box; the segment search below still
            ' runs.
            tPNR.RetrievePNR(oSess, "RTIH")
        Catch ex As Exception
            MsgBox("Err " & ex.Message)
        End Try
        If bkg.hotelInAma Then 'AMA hotel
            ' A hotelInAma segment matches when chain, city and property code joined equal
            ' bkg.propertycode and its confirmation equals bkg.cfm; the first match wins.
            For Each hseg In tPNR.HotelSegments
                pvd = hseg.ChainCode & hseg.City & hseg.PropetyCode
                If pvd = bkg.propertycode Then
                    If hseg.ConfirmationNo = bkg.cfm Then
                        htlSegNo = CStr(hseg.ElementNo)
                        Exit For
                    End If
                End If
                segct += 1
            Next
        Else 'non-ama htl
            ' Otherwise the first auxiliary segment whose text contains the confirmation is taken.
            For Each ahseg In tPNR.AuxHotelSegments
                If InStr(ahseg.Text, bkg.cfm) > 0 Then
                    htlSegNo = CStr(ahseg.ElementNo)
                    Exit For
                End If
                segct += 1
            Next
        End If

        ' A found number above zero becomes msNum directly; otherwise the number is asked for.
        If CInt(htlSegNo) > 0 Then
            msNum = htlSegNo
        Else
            frmGenReqDialog = New frmGenReq
            frmGenReqDialog.Text = "Hotel Segment Not Found"
            frmGenReqDialog.lblInfo.Text = "Enter the segment number for your hotel"
            frmGenReqDialog.txtInfo.Text = htlSegNo
            frmGenReqDialog.ShowDialog()
            ' The dialog is reopened for as long as its box is left empty.
            If Len(frmGenReqDialog.txtInfo.Text) = 0 Then
                Do While frmGenReqDialog.txtInfo.Text = ""
                    frmGenReqDialog.lblInfo.Text = "Enter the segment number for your hotel"
                    frmGenReqDialog.txtInfo.Text = htlSegNo
                    frmGenReqDialog.ShowDialog()
                Loop
            End If
            Try
                ' The entry is reduced to a whole number, e.g. "05" becomes "5"; text that is not
                ' a number lands in Catch, which clears ittookit so Next stops.
                msNum = Format(CInt(frmGenReqDialog.txtInfo.Text), "#")
            Catch ex As Exception
                lblErr.Text = "Unable to locate hotel segment"
                ittookit = False
            End Try
        End If


    End Sub
    ''' <summary>
    ''' Sends nothing unless the prepaid path built accounting lines; uses the session opened in
    ''' send_cmds.
    ''' </summary>
    Private Sub send_RIACmds()
        If htlRiaCmd <> "" Then
            oResp = oSess.Send(htlRiaCmd, True)
        End If
    End Sub
    ''' <summary>
    ''' Sends all accumulated RII lines in one call on the session opened in send_cmds.
    ''' </summary>
    Private Sub send_RIICmds()
        If htlRiiCmd <> "" Then
            oResp = oSess.Send(htlRiiCmd, True)
        End If
    End Sub
    ''' <summary>
    ''' Sends all MS lines in one call on the session opened in send_cmds.
    ''' </summary>
    Private Sub send_msCmds()
        If htlMsCmd <> "" Then
            oResp = oSess.Send(htlMsCmd, True)
        End If
    End Sub

    ''' <summary>
    ''' Yellow marks a required field still empty; the same pattern is used by the colour handlers
    ''' below.
    ''' </summary>
    Private Sub txtConf_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtConf.TextChanged
        If txtConf.TextLength > 0 Then
            txtConf.BackColor = Drawing.Color.White
        Else
            txtConf.BackColor = Drawing.Color.LightYellow
        End If
    End Sub
    Private Sub txtSegCity_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSegCity.TextChanged
        If txtSegCity.TextLength > 0 Then
            txtSegCity.BackColor = Drawing.Color.White
        Else
            txtSegCity.BackColor = Drawing.Color.LightYellow
        End If
    End Sub

    ''' <summary>
    ''' Check-out follows check-in by the current nights, e.g. nights 2 puts check-out two days
    ''' after check-in.
    ''' </summary>
    Private Sub dtpCkIn_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpCkIn.ValueChanged
        If cboNts.Text <> "" Then
            dtpCkOut.Value = DateAdd(DateInterval.Day, CDbl(cboNts.Text), dtpCkIn.Value)
        End If
    End Sub

    ''' <summary>
    ''' Moving check-out back-fills nights as the day difference, which raises the nights handlers;
    ''' they set check-out to the same date again.
    ''' </summary>
    Private Sub dtpCkOut_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpCkOut.ValueChanged
        If cboNts.Text <> "" Then
            cboNts.Text = CStr(DateDiff(DateInterval.Day, dtpCkIn.Value, dtpCkOut.Value))
        End If
    End Sub

    ''' <summary>
    ''' Same steps as cboNts_TextChanged, run when a value is picked from the list.
    ''' </summary>
    Private Sub cboNts_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboNts.SelectedIndexChanged
        If cboNts.Text.Length = 0 Then
            cboNts.BackColor = Drawing.Color.LightYellow
        Else
            cboNts.BackColor = Drawing.Color.White
        End If
        If Not IsNumeric(cboNts.Text) Then
            cboNts.Text = ""
            cboNts.Focus()
        Else
            dtpCkOut.Value = DateAdd(DateInterval.Day, CDbl(cboNts.Text), dtpCkIn.Value)
            If IsNumeric(txtAmt.Text) And rdoNightly.Checked Then
                lblBkgTtl.Text = Format(CDbl(cboNts.Text) * CDbl(txtAmt.Text), "F")
            End If
            If txtPpdAmt.Visible Then txtPpdAmt.Text = lblBkgTtl.Text
        End If
    End Sub

    ''' <summary>
    ''' Text that is not numeric is cleared. A valid number moves check-out and, for a nightly rate,
    ''' recomputes the total, e.g. 3 × 120.00 = 360.00. It also copies that total into the prepaid
    ''' amount while that field is shown.
    ''' </summary>
    Private Sub cboNts_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboNts.TextChanged
        If cboNts.Text.Length = 0 Then
            cboNts.BackColor = Drawing.Color.LightYellow
        Else
            cboNts.BackColor = Drawing.Color.White
        End If
        If Not IsNumeric(cboNts.Text) Then
            cboNts.Text = ""
            cboNts.Focus()
        Else
            dtpCkOut.Value = DateAdd(DateInterval.Day, CDbl(cboNts.Text), dtpCkIn.Value)
            If IsNumeric(txtAmt.Text) And rdoNightly.Checked Then
                lblBkgTtl.Text = Format(CDbl(cboNts.Text) * CDbl(txtAmt.Text), "F")
            End If
            If txtPpdAmt.Visible Then txtPpdAmt.Text = lblBkgTtl.Text
        End If
    End Sub

    ''' <summary>
    ''' The amount is normalised to two decimals on leaving the field, e.g. "99.5" becomes "99.50".
    ''' Text that is not a number is left for Next to refuse.
    ''' </summary>
    Private Sub txtAmt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmt.Leave
        If IsNumeric(txtAmt.Text) Then
            txtAmt.Text = Format(CDbl(txtAmt.Text), "F")
        End If
    End Sub

    ''' <summary>
    ''' In split-rate mode the amount is the split total, so it is copied to the booking total
    ''' without multiplying by nights. A nightly total waits for numbers in both boxes.
    ''' </summary>
    Private Sub txtAmt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmt.TextChanged
        If Not rdoSplitRate.Checked Then
            If txtAmt.TextLength = 0 Then
                txtAmt.BackColor = Drawing.Color.LightYellow
            Else
                txtAmt.BackColor = Drawing.Color.White
                If rdoNightly.Checked And IsNumeric(cboNts.Text) And IsNumeric(txtAmt.Text) Then
                    lblBkgTtl.Text = Format(CDbl(cboNts.Text) * CDbl(txtAmt.Text), "F")
                Else
                    ' Without a nightly rate and a numeric nights count, only total mode copies
                    ' the text; nightly mode with no nights leaves the total label as it was.
                    If rdoTotal.Checked Then
                        lblBkgTtl.Text = txtAmt.Text
                    End If
                End If
            End If
        Else
            lblBkgTtl.Text = txtAmt.Text
        End If
    End Sub

    Private Sub txtcurr_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcurr.TextChanged
        If txtcurr.TextLength = 0 Then
            txtcurr.BackColor = Drawing.Color.LightYellow
        Else
            txtcurr.BackColor = Drawing.Color.White
        End If
    End Sub

    Private Sub cboCtype_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCtype.SelectedIndexChanged
        If cboCtype.Text.Length = 0 Then
            cboCtype.BackColor = Drawing.Color.LightYellow
        Else
            cboCtype.BackColor = Drawing.Color.White
        End If
    End Sub

    Private Sub txtComm_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtComm.TextChanged
        If txtComm.TextLength = 0 Then
            txtComm.BackColor = Drawing.Color.LightYellow
        Else
            txtComm.BackColor = Drawing.Color.White
        End If
    End Sub

    Private Sub txtHotelName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHotelName.TextChanged
        If txtHotelName.TextLength = 0 Then
            txtHotelName.BackColor = Drawing.Color.LightYellow
        Else
            txtHotelName.BackColor = Drawing.Color.White
        End If
    End Sub

    ''' <summary>
    ''' Hides and empties the prepaid amount and pay method and sets SubmitTo to C.
    ''' </summary>
    Private Sub rdoNone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoNone.CheckedChanged
        If rdoNone.Checked = True Then
            gbxPpd.SendToBack()
            gbxPpd.Visible = False
            rdoDeduct.Enabled = False
            lblppdamt.Visible = False
            txtPpdAmt.Visible = False
            lblPayMethod.Visible = False
            cboPayMethod.Text = ""
            txtPpdAmt.Text = ""
            cboPayMethod.Visible = False
            gbxPpd.SendToBack()
            gbxPpd.Visible = False
            rdoDeduct.Enabled = False
            lblppdamt.Visible = False
            txtPpdAmt.Visible = False
            lblPayMethod.Visible = False
            cboPayMethod.Text = ""
            txtPpdAmt.Text = ""
            cboPayMethod.Visible = False
            SubmitTo = "C"
        End If
    End Sub

    ''' <summary>
    ''' Showing the card group makes Next validate the card and write the guarantee RII line;
    ''' unchecking hides it again.
    ''' </summary>
    Private Sub rdoGTDCC_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoGTDCC.CheckedChanged
        If rdoGTDCC.Checked = True Then
            gbxPpd.BringToFront()
            gbxCC.Visible = True
            lblCCtype.Visible = True
            lblCCNum.Visible = True
            lblCCExp.Visible = True
            cboCardType.Visible = True
            txtCCNum.Visible = True
            txtCCExp.Visible = True
        Else
            gbxPpd.SendToBack()
            gbxCC.Visible = False
            lblCCtype.Visible = False
            lblCCNum.Visible = False
            lblCCExp.Visible = False
            cboCardType.Visible = False
            txtCCNum.Visible = False
            txtCCExp.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Showing prepaid sets SubmitTo to S and clears the pay method so it must be picked again;
    ''' leaving it empties the prepaid amount and sets C.
    ''' </summary>
    Private Sub rdoPpd_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoPpd.CheckedChanged
        If rdoPpd.Checked = True Then
            gbxPpd.BringToFront()
            gbxPpd.Visible = True
            rdoDeduct.Enabled = True
            lblppdamt.Visible = True
            txtPpdAmt.Visible = True
            lblPayMethod.Visible = True
            cboPayMethod.Visible = True
            cboPayMethod.Text = ""
            ' The prepaid amount is prefilled from the booking total only when empty, e.g. a total
            ' of 360.00 is copied.
            If txtPpdAmt.TextLength = 0 Then
                If lblBkgTtl.Text <> "" Then
                    txtPpdAmt.Text = lblBkgTtl.Text
                End If
            End If
            SubmitTo = "S"
        Else
            gbxPpd.SendToBack()
            gbxPpd.Visible = False
            rdoDeduct.Enabled = False
            lblppdamt.Visible = False
            txtPpdAmt.Visible = False
            lblPayMethod.Visible = False
            cboPayMethod.Text = ""
            txtPpdAmt.Text = ""
            cboPayMethod.Visible = False
            SubmitTo = "C"
        End If
    End Sub

    ''' <summary>
    ''' A method starting with "CC" shows the card fields and hides the no-paid-line box, which Next
    ''' consults only for cash or check.
    ''' </summary>
    Private Sub cboPayMethod_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPayMethod.SelectedIndexChanged
        If cboPayMethod.Text.Length = 0 Then
            cboPayMethod.BackColor = Drawing.Color.LightYellow
        Else
            cboPayMethod.BackColor = Drawing.Color.White
        End If
        ' "CC Merchant" and "CC Direct to Vendor" both match this two-character test.
        If Mid(cboPayMethod.Text, 1, 2) = "CC" Then
            gbxCC.BringToFront()
            gbxCC.Visible = True
            lblCCtype.Visible = True
            lblCCNum.Visible = True
            lblCCExp.Visible = True
            cboCardType.Visible = True
            txtCCNum.Visible = True
            txtCCExp.Visible = True
            cbxNoPaidLine.Visible = False
        Else
            gbxCC.SendToBack()
            gbxCC.Visible = False
            lblCCtype.Visible = False
            lblCCNum.Visible = False
            lblCCExp.Visible = False
            cboCardType.Visible = False
            txtCCNum.Visible = False
            txtCCExp.Visible = False
            cbxNoPaidLine.Visible = True
        End If
    End Sub

    Private Sub cboCardType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCardType.SelectedIndexChanged
        If cboCardType.Text.Length = 0 Then
            cboCardType.BackColor = Drawing.Color.LightYellow
        Else
            cboCardType.BackColor = Drawing.Color.White
        End If
    End Sub

    Private Sub txtCCNum_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCCNum.TextChanged
        If txtCCNum.TextLength = 0 Then
            txtCCNum.BackColor = Drawing.Color.LightYellow
        Else
            txtCCNum.BackColor = Drawing.Color.White
        End If
    End Sub

    Private Sub txtCCExp_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCCExp.TextChanged
        If txtCCExp.TextLength = 0 Then
            txtCCExp.BackColor = Drawing.Color.LightYellow
        Else
            txtCCExp.BackColor = Drawing.Color.White
        End If
    End Sub

    Private Sub txtPpdAmt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPpdAmt.TextChanged
        If txtPpdAmt.TextLength = 0 Then
            txtPpdAmt.BackColor = Drawing.Color.LightYellow
        Else
            txtPpdAmt.BackColor = Drawing.Color.White
        End If
    End Sub

    Private Sub txtHtlAddr_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHtlAddr.TextChanged
        If txtHtlAddr.Enabled Then
            If txtHtlAddr.TextLength = 0 Then
                txtHtlAddr.BackColor = Drawing.Color.LightYellow
            Else
                txtHtlAddr.BackColor = Drawing.Color.White
            End If
        End If
    End Sub

    Private Sub txthtlCity_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txthtlCity.TextChanged
        If txthtlCity.Enabled Then
            If txthtlCity.TextLength = 0 Then
                txthtlCity.BackColor = Drawing.Color.LightYellow
            Else
                txthtlCity.BackColor = Drawing.Color.White
            End If
        End If
    End Sub

    Private Sub txtHotelPhone_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHotelPhone.TextChanged
        If txtHotelPhone.Enabled Then
            If txtHotelPhone.TextLength = 0 Then
                txtHotelPhone.BackColor = Drawing.Color.LightYellow
            Else
                txtHotelPhone.BackColor = Drawing.Color.White
            End If
        End If
    End Sub

    ''' <summary>
    ''' The second RII box is usable only while the first has text.
    ''' </summary>
    Private Sub txtRII1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRII1.TextChanged
        If txtRII1.TextLength > 0 Then
            txtRII2.Enabled = True
        Else
            txtRII2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Unchecking re-enables typing but keeps whatever amount the splits dialog put in.
    ''' </summary>
    Private Sub rdoSplitRate_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoSplitRate.CheckedChanged
        If rdoSplitRate.Checked Then
            btnSplits.Visible = True
            txtAmt.Enabled = False
            ' A split-rate amount comes only from the splits dialog, so one typed before is cleared.
            txtAmt.Text = ""
        Else
            btnSplits.Visible = False
            txtAmt.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Each click creates a fresh splits form, replacing rates from any earlier opening; cancelling
    ''' empties the amount, so Next refuses until splits are entered.
    ''' </summary>
    Private Sub btnSplits_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSplits.Click
        Me.frmHtlSplits = New frmHtlSplits
        Me.frmHtlSplits.ShowDialog()
        If Me.frmHtlSplits.DialogResult = Windows.Forms.DialogResult.OK Then
            txtAmt.Text = Me.frmHtlSplits.splittotal
        Else
            txtAmt.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Toggles the vendor override list; while it is shown, Next takes the vendor code from it and
    ''' stops if nothing is selected.
    ''' </summary>
    Private Sub lbPropCode_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbPropCode.DoubleClick
        If cboTourCo.Visible Then
            cboTourCo.Visible = False
            lbVendO_R.Visible = False
            TT1.SetToolTip(Me.lbPropCode, "Double Click to Override Vendor")
        Else
            cboTourCo.Visible = True
            lbVendO_R.Visible = True
            TT1.SetToolTip(Me.lbPropCode, "Double Click to Hide Vendor Override")
        End If

    End Sub

    ''' <summary>
    ''' Special information is uppercased before Next appends it to htlCmd as /SI-.
    ''' </summary>
    Private Sub tbSI_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbSI.Leave
        If tbSI.TextLength > 0 Then
            tbSI.Text = tbSI.Text.ToUpper
        End If
    End Sub

End Class
