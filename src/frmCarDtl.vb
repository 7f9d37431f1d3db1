' Collects a car rental's pickup and drop dates, car type, rental company, city, confirmation,
' rate and commission, and turns them into host terminal commands. The Ok click checks each field
' and fills the shared bkg object. It then builds the car sell command, and send_cmds sends it and
' finds the new car segment's element number. Next come the RII, RIA and RIU lines and the RM*MS
' accounting lines, which send_msCmds sends last. The command strings, msNum, SubmitTo and the two
' error flags are form fields shared by these methods. The change handlers keep pickup date, drop
' date, day count, booking total and prepaid amount in step, and shade empty required fields light
' yellow.
Imports k1aHostToolKit
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports S1aPNR
Imports System.Drawing.Printing

Partial Public Class frmCarDtl
    Inherits System.Windows.Forms.Form
    'This dialog box allows the user to enter car depart date, cardrop date and city code
    'The confirmation number for the car rental and  Commission Amount to display the reservation,
    'The enhanced dialog box will allow the user to track the commission or deduct the commission.
    Public bkg As clsBkg, oMV As clsGlobalVars
    ''' <summary>
    ''' Command and numbering state shared across methods: send_cmds sets carSegNo and msNum, msNum
    ''' numbers every RM*MS line, and SubmitTo ("S" prepaid, "C" otherwise) follows the number in
    ''' each first MS line.
    ''' </summary>
    Dim carSegNo, carcompany, carCmd, carMsCmd, carRiaCmd, carRiiCmd, msNum, msNum2, SubmitTo As String
    ''' <summary>
    ''' Set by send_cmds from the host reply text and cleared by btnOk_Click once the message is
    ''' shown.
    ''' </summary>
    Dim cartypeerror, cardateerror As Boolean

    Private oResp As HostResponse
    ''' <summary>
    ''' Stays Nothing until the Load handler creates it; every Send and the PNR retrieval in this
    ''' form go through it.
    ''' </summary>
    Private oSess As HostSession = Nothing
    Private oSessions As HostSessions = New HostSessionsClass
    Private oHosts As Hosts
    Private oHost As Host

    Public Sub New()
        InitializeComponent()
        ' The Load handler is attached here rather than through a Handles clause, so it runs once
        ' when the form is first shown.
        AddHandler Load, AddressOf frmCarDtl_Load
    End Sub

    ''' <summary>
    ''' Opens the session the car is booked through and sets the defaults no designer control
    ''' holds: a daily rate picked up at the airport, commission tracked, not prepaid (no card fields).
    ''' </summary>
    Private Sub frmCarDtl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        oSess = New HostSession
        rdoDaily.Checked = True
        rdoApt.Checked = True
        ' Called directly because setting rdoApt only raises rdoNonApt's change event if that
        ' button actually changes state, so the address fields might otherwise stay enabled.
        rdoNonApt_CheckedChanged(sender, e)
        rdoTrack.Checked = True
        ckBxPPD.Checked = False
        ' Same reason: unchecking an already unchecked box raises no event, and this call is what
        ' hides the prepaid group and sets SubmitTo to "C".
        ckBxPPD_CheckedChanged(sender, e)
        ' With the pay method still empty this hides the credit card group, which also turns off
        ' card validation in the Ok handler.
        cboPayMethod_SelectedIndexChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Sends the built car sell command and reads the host reply for two known error phrases; if
    ''' neither appears it retrieves the PNR and records which car segment carries this confirmation
    ''' number.
    ''' </summary>
    Private Sub send_cmds()

        Dim mypnr As New S1aPNR.PNRClass
        Dim car As AuxCarSegment
        Dim i As Integer = 1

        oSess.Send(carCmd, True)

        ' InStr returns 0 when the phrase is absent, so any positive position means the host
        ' refused the car type.
        If InStr(oSess.LastResponse.Text, "INVALID OR MISSING CAR TYPE") > 0 Then
            cartypeerror = True
            Exit Sub
        End If

        If InStr(oSess.LastResponse.Text, "CHECK DATE") > 0 Then
            cardateerror = True
            lblErr.Text = "Invalid Date"
            Exit Sub
        End If
        'get the segment number of the car
        mypnr.RetrievePNR(oSess, "RTIC")
        ' Takes the first auxiliary car segment whose text contains the confirmation number; if
        ' none matches, carSegNo keeps whatever value it had before.
        For Each car In mypnr.AuxCarSegments
            If InStr(car.Text, bkg.cfm) > 0 Then
                carSegNo = CType(car.ElementNo, String)
                Exit For
            End If
            i = i + 1

        Next

        ' For example a matching segment with element number 3 gives msNum "3", so the accounting
        ' remarks start "RM*MS3".
        If CType(carSegNo, Integer) > 0 Then
            msNum = carSegNo
        End If
        ' "21" is the fallback remark number when no segment number was found; the
        ' tracked-commission branch pairs it with "22".
        If Len(msNum) = 0 Then msNum = "21"
    End Sub
    Private Sub send_msCmds()
        'Sends the reserved car booking in the minus segment format so that we can find the pnr to update in the future
        If carMsCmd <> "" Then
            ' An empty command sends nothing, so a call before btnOk_Click has built the remarks
            ' does no harm to the booking.
            oSess.Send(carMsCmd, True)
        End If
    End Sub
    ''' <summary>
    ''' Checks the fields in a fixed order; the first failure shows a message, focuses the field and
    ''' exits. Once all pass it fills bkg, sends the sell command, then the remark lines, and closes
    ''' the dialog with OK.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        ' commtype later carries the commission amount when a tracked prepaid booking moves it
        ' onto a second MS line.
        Dim amount, bkgratedaily As Double, carco As String = "", carad As String = "", commamt As String, commtype As String = "", vpc As String = ""

        lblErr.Text = ""
        If cboDays.Text.Length = 0 Then
            lblErr.Text = "Number of days required"
            cboDays.Focus()
            Exit Sub
        End If
        ' cboDays_TextChanged erases non-numeric text, so by here the box holds either nothing,
        ' already rejected above, or a number.
        If CType(cboDays.Text, Integer) < 0 Then
            lblErr.Text = "Invalid number of days"
            cboDays.Focus()
            Exit Sub
        End If
        If txtCarType.TextLength = 0 Then
            lblErr.Text = "Car Type is required"
            txtCarType.Focus()
            Exit Sub
        End If
        ' The four-character car type goes into the sell command twice: after the drop date and
        ' again after "/RO-".
        If txtCarType.TextLength <> 4 Then
            lblErr.Text = "Car type must be 4 characters. Must be a valid car type"
            txtCarType.Focus()
            Exit Sub
        End If
        If cboCarCo.Text.Length = 0 Then
            lblErr.Text = "Car Company is required"
            cboCarCo.Focus()
            Exit Sub
        End If
        ' Street address and city are required only for an off-airport pickup.
        If rdoNonApt.Checked Then
            If txtCarAddr.TextLength = 0 Then
                lblErr.Text = "Car Address is required"
                txtCarAddr.Focus()
                Exit Sub
            End If

            If txtCarCity.TextLength = 0 Then
                lblErr.Text = "Car City is required"
                txtCarCity.Focus()
                Exit Sub
            End If

        End If
        ' Any length other than exactly three characters is rejected, not only an empty box.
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
        If txtAmt.TextLength = 0 Then
            lblErr.Text = "Amount is required"
            txtAmt.Focus()
            Exit Sub
        End If
        If txtcurr.TextLength = 0 Then
            lblErr.Text = "Currency Code is required"
            txtcurr.Focus()
            Exit Sub
        End If
        ' "%" makes the commission a percentage of the booking total; any other single character
        ' treats txtComm as a flat amount.
        If cboCtype.Text.Length <> 1 Then
            lblErr.Text = "Commission type is required"
            cboCtype.Focus()
            Exit Sub
        End If
        If txtComm.TextLength = 0 Then
            lblErr.Text = "Commission is required"
            txtComm.Focus()
            Exit Sub
        End If
        ' send_cmds sets cartypeerror or cardateerror when the terminal refuses the car; this
        ' handler then runs again at once to report it here, before any remark is sent.
        If cartypeerror Then
            ' Cleared before exiting so the next Ok click sends the sell command again instead of
            ' stopping here.
            cartypeerror = False
            lblErr.Text = "Invalid Car Type"
            txtCarType.Focus()
            Exit Sub

        End If
        If cardateerror Then
            cardateerror = False
            lblErr.Text = "Invalid Date"
            txtCarType.Focus()
            ' Focus ends on the pickup date picker; the car type focus just before it is replaced
            ' at once.
            dtpPickUp.Focus()
            Exit Sub

        End If

        'Validate CC information
        If gbxCC.Visible Then
            ' The two-character card type is placed right after "CC" in bkg.fop and starts the vpc
            ' payment text.
            If cboCardType.Text.Length <> 2 Then
                lblErr.Text = "Invalid Credit Card Type"
                cboCardType.Focus()
                Exit Sub
            End If
            ' Only a minimum of 15 characters is checked; longer numbers and non-digit characters
            ' pass.
            If txtCCNum.TextLength < 15 Then
                lblErr.Text = "Invalid Credit Card Number"
                txtCCNum.Focus()
                Exit Sub
            End If
            ' Expiry must be four digits in MMYY form; \z anchors the match at the very end of the
            ' text.
            If txtCCExp.TextLength <> 4 Or Not System.Text.RegularExpressions.Regex.IsMatch(txtCCExp.Text, "^[0-9]+\z") Then
                lblErr.Text = "Invalid Expiration Date"
                txtCCExp.Focus()
                Exit Sub
            End If
            ' The first two digits must be a month from 01 to 12.
            If CInt(Mid(txtCCExp.Text, 1, 2)) > 12 Or CInt(Mid(txtCCExp.Text, 1, 2)) < 1 Then
                lblErr.Text = "Invalid Expiration Date"
                txtCCExp.Focus()
                Exit Sub
            End If
            ' Only the two-digit year is compared, so a card expiring in an earlier month of the
            ' current year still passes.
            If CInt(Mid(txtCCExp.Text, 3, 2)) < CInt(Mid(Today.Year.ToString, 3, 2)) Then
                lblErr.Text = "Invalid Expiration Date"
                txtCCExp.Focus()
                Exit Sub
            End If
        End If

        'validate Prepaid Info
        If ckBxPPD.Checked = True Then
            If txtPpdAmt.TextLength = 0 Then
                lblErr.Text = "Prepaid Amount is required"
                txtPpdAmt.Focus()
                Exit Sub
            End If
            If cboPayMethod.Text.Length = 0 Then
                lblErr.Text = "Pay Method is required"
                cboPayMethod.Focus()
                Exit Sub
            End If
            ' Sets the payment text per method: "Cash" stays "Cash", "Check" becomes "CK", and any
            ' other method builds card type, number and " *XP" plus expiry, with " *CP4" added for
            ' "CC Merchant".
            If cboPayMethod.Text = "Cash" Then
                bkg.fop = "Cash"
                vpc = bkg.fop
            ElseIf cboPayMethod.Text = "Check" Then
                bkg.fop = "Check"
                vpc = "CK"
            Else
                bkg.fop = "CC" + cboCardType.Text + bkg.mask_cc(txtCCNum.Text)
                ' bkg.fop gets the card number passed through bkg.mask_cc, while vpc keeps it as
                ' typed; vpc goes into the *FP remark as it is, and into the RIU line masked.
                vpc = cboCardType.Text + txtCCNum.Text + " *XP" + txtCCExp.Text

                If cboPayMethod.Text = "CC Merchant" Then vpc = vpc + " *CP4"

            End If
        End If
        ' A company entry such as "AB - Sample Rentals" splits into code "AB" and name "Sample
        ' Rentals". Text without " - " at position 3 is used whole as the name with no code, which
        ' later selects *VN instead of *VC.
        If Mid(cboCarCo.Text, 3, 3) = " - " Then
            carco = Mid(cboCarCo.Text, 1, 2)
            carcompany = Trim(Mid(cboCarCo.Text, 6, cboCarCo.Text.Length - 5))
        Else
            carco = ""
            carcompany = Trim(cboCarCo.Text)
        End If

        ' Relies on the pickers' displayed text converting back to a Date.
        bkg.depdate = CType(dtpPickUp.Text, Date)
        bkg.retdate = CType(dtpDrop.Text, Date)

        bkg.segcity = txtSegCity.Text
        bkg.numnts = CType(cboDays.Text, Double)
        bkg.cfm = UCase(txtConf.Text)
        If txtAmt.Text <> "" Then
            amount = CType(txtAmt.Text, Double)
        End If

        ' Daily rate: the total is rate times days. Total rate: the daily figure is total divided
        ' by days, so 150.00 over 3 days gives 50.00. The divided figure is used only in the daily
        ' branch of the sell command.
        If rdoDaily.Checked Then
            bkg.ttlprice = (amount * (bkg.numnts))
            bkgratedaily = amount
        Else
            bkg.ttlprice = amount
            bkgratedaily = (amount / bkg.numnts)
        End If

        ' Percentage is taken from the displayed booking total, not from bkg.ttlprice: a total of
        ' 149.97 at 10 gives 14.997, formatted "F" as "15.00".
        If cboCtype.Text = "%" Then
            commamt = Format((CType(lblBkgTtl.Text, Double) * CType(txtComm.Text, Double)) / 100, "F")
        Else
            commamt = Format(CType(txtComm.Text, Double), "F")
        End If
        ' Sell command prefix: the city code, then pickup and drop as ddMMM joined by "-", then
        ' the car type, then "/" and the company name.
        carCmd = "CU1AHK1" & bkg.segcity & Format(bkg.depdate, "ddMMM") & "-" & Format(bkg.retdate, "ddMMM") & txtCarType.Text
        carCmd = carCmd & "/" & carcompany
        ' Each non-empty address part is prefixed with a comma, so carad starts with a comma, or
        ' stays empty when every part is blank.
        If txtCarAddr.Text <> "" Then carad = carad & "," & txtCarAddr.Text
        If txtCarCity.Text <> "" Then carad = carad & "," & txtCarCity.Text
        If txtState.Text <> "" Then carad = carad & "," & txtState.Text
        If txtZip.Text <> "" Then carad = carad & "," & txtZip.Text
        If txtCountry.Text <> "" Then carad = carad & "," & txtCountry.Text
        carCmd = carCmd & carad

        ' "/RQ-" carries the currency and the daily rate in daily mode but the entered total in
        ' total mode; the confirmation and car type go into "/CF-" and "/RO-".
        If rdoDaily.Checked Then
            carCmd = carCmd & "/CF-" & bkg.cfm & "/RQ-" & txtcurr.Text & Format(bkgratedaily, "F") & "/RO-" & txtCarType.Text & "/SI-"
        Else
            carCmd = carCmd & "/CF-" & bkg.cfm & "/RQ-" & txtcurr.Text & Format(amount, "F") & "/RO-" & txtCarType.Text & "/SI-"
        End If

        send_cmds()
        ' On a host error the handler calls itself; that second pass reaches the error flag check,
        ' shows the message, clears the flag and exits, and then this pass exits without sending
        ' any remarks.
        If cartypeerror Or cardateerror Then btnOk_Click(sender, e) : Exit Sub

        'Send RII message
        If txtRII1.TextLength > 0 Then carRiiCmd = "RII" & carcompany & " " & txtRII1.Text & ";"
        ' The second RII line is appended after the first with a semicolon between them, so both
        ' go in one Send; txtRII2 is enabled only while txtRII1 has text.
        If txtRII2.TextLength > 0 Then carRiiCmd = carRiiCmd & "RII" & carcompany & " " & txtRII2.Text & ";"
        If carRiiCmd <> "" Then oResp = oSess.Send(carRiiCmd, True)

        If ckBxPPD.Checked = True Then

            bkg.rcvdate = Now
            bkg.invtotal = CType(txtPpdAmt.Text, Double)

            ' For a prepaid amount of 149.97 the lines read "RIA149.97-CPrepaid Car with <name>
            ' Total" and "RIA -149.97-CCar Paid by <fop> on <long date>", then an RIU line with
            ' the payment text.
            carRiaCmd = "RIA" & Format(bkg.invtotal, "F") & "-C" & "Prepaid Car with " & carcompany & " Total;"
            carRiaCmd = carRiaCmd & "RIA -" & Format(bkg.invtotal, "F") & "-C" & "Car Paid by " & bkg.fop
            carRiaCmd = carRiaCmd & " on " & Format(bkg.rcvdate, "MMMM d yyyy")
            ' When the card group is shown, the card number inside vpc is replaced by its masked
            ' form for the RIU line only.
            carRiaCmd = carRiaCmd & ";RIU " & If(gbxCC.Visible, vpc.Replace(txtCCNum.Text, bkg.mask_cc(txtCCNum.Text)), vpc)
            oResp = oSess.Send(carRiaCmd, True)

            SubmitTo = "S"
            ' Tracked commission on a prepaid car moves the amount into commtype and puts *CM$0 on
            ' the first MS line; deducted commission stays on the first line.
            If rdoTrack.Checked Then
                commtype = commamt
                commamt = "0"
            End If
        Else
            SubmitTo = "C"
        End If

        ' With msNum "3", SubmitTo "C", code "AB", total 149.97 and commission 15.00, the first
        ' line is "RM*MS3C *VCAB *TF149.97 *CM$15.00 *TT3 *NR1 *CF<confirmation>".
        carMsCmd = "RM*MS" + msNum + SubmitTo
        If carco <> "" Then
            carMsCmd = carMsCmd + " *VC" + carco
        Else
            carMsCmd = carMsCmd + " *VN" + carcompany
        End If
        carMsCmd = carMsCmd + " *TF" + Format(CType(lblBkgTtl.Text, Double), "F") + " *CM$" + commamt + " *TT3 *NR1 *CF" + bkg.cfm
        ' Second line carries pickup and drop as ddMMMyy; the optional third names the company and
        ' the comma-led address.
        carMsCmd = carMsCmd + ";RM*MS" + msNum + "*SD" + Format(bkg.depdate, "ddMMMyy") + " *ED" + Format(bkg.retdate, "ddMMMyy")
        If carad.Length > 0 Then carMsCmd = carMsCmd + ";RM*MS" + msNum + "*VR" + carcompany + " " + carad

        If ckBxPPD.Checked = True Then
            carMsCmd = carMsCmd + ";RM*MS" + msNum + " *FP" + vpc
            If rdoTrack.Checked Then
                ' The second remark number is "22" after the default "21"; otherwise the string
                ' repeats itself, so "3" becomes "33".
                If msNum = "21" Then
                    msNum2 = "22"
                Else
                    msNum2 = msNum + msNum
                End If
                ' This second line is always submitted with "C", shows *TF0.00, and uses carco
                ' even when it is empty.
                carMsCmd = carMsCmd + ";RM*MS" + msNum2 + "C *VC" + carco + " *TF0.00 *CM$" + commtype + " *TT3 *NR1 *CF" + bkg.cfm
                carMsCmd = carMsCmd + ";RM*MS" + msNum2 + "*SD" + Format(bkg.depdate, "ddMMMyy") + " *ED" + Format(bkg.retdate, "ddMMMyy")
            End If
        End If

        send_msCmds()

        ' Setting DialogResult closes the modal dialog and returns OK to the caller, which can
        ' then read the filled bkg.
        DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    ''' <summary>
    ''' Clears the built commands, segment number and submit flag on this form and two command
    ''' fields on bkg, then closes with No.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        carCmd = ""
        carRiaCmd = ""
        carMsCmd = ""
        carSegNo = ""
        carRiiCmd = ""
        msNum = ""
        SubmitTo = ""
        bkg.g_carCmd = ""
        bkg.g_htlRiaCmd = ""

        DialogResult = Windows.Forms.DialogResult.No

    End Sub

    ''' <summary>
    ''' Empty required fields are shaded light yellow and turn white once they hold text; the other
    ''' TextChanged and SelectedIndexChanged handlers below follow the same pattern.
    ''' </summary>
    Private Sub txtConf_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtConf.TextChanged

        If txtConf.TextLength > 0 Then
            txtConf.BackColor = Color.White
        Else
            txtConf.BackColor = Color.LightYellow
        End If

    End Sub

    Private Sub txtSegCity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSegCity.TextChanged

        If txtSegCity.TextLength > 0 Then
            txtSegCity.BackColor = Color.White
        Else
            txtSegCity.BackColor = Color.LightYellow
        End If
    End Sub


    Private Sub dtpPickUp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpPickUp.Leave
        ' Shows the message and refocuses the picker but does not block Ok, which clears lblErr
        ' when clicked.
        If dtpPickUp.Value < Today Then
            lblErr.Text = "Invalid date"
            dtpPickUp.Focus()
        Else
        End If
    End Sub


    Private Sub dtpCkIn_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpPickUp.ValueChanged
        If cboDays.Text <> "" Then
            ' Moving the pickup date moves the drop date to pickup plus the day count, which in
            ' turn raises the drop handler and keeps the two dates the same distance apart.
            dtpDrop.Value = DateAdd(DateInterval.Day, CType(cboDays.Text, Double), dtpPickUp.Value)
        End If
    End Sub

    Private Sub dtpCkOut_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpDrop.ValueChanged
        ' Counts whole days between the pickers, so a drop three days after pickup writes "3";
        ' writing the text raises cboDays_TextChanged, which resets the drop date and recalculates
        ' the total.
        If cboDays.Text <> "" Then cboDays.Text = DateDiff(DateInterval.Day, dtpPickUp.Value, dtpDrop.Value)
    End Sub


    Private Sub txtAmt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmt.TextChanged

        If txtAmt.TextLength = 0 Then
            txtAmt.BackColor = Color.LightYellow
            Exit Sub

        End If
        txtAmt.BackColor = Color.White
        ' Only a numeric day count in daily mode produces a computed total.
        If rdoDaily.Checked And IsNumeric(cboDays.Text) Then
            ' For example, 3 days at 49.99 shows "149.97"; with Total selected the entry is shown
            ' as typed. With no days yet the total waits for them.
            lblBkgTtl.Text = Format(CType(cboDays.Text, Double) * CType(txtAmt.Text, Double), "F")
        ElseIf rdoTotal.Checked Then
            lblBkgTtl.Text = txtAmt.Text
        End If

    End Sub

    Private Sub txtcurr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcurr.TextChanged

        If txtcurr.TextLength = 0 Then
            txtcurr.BackColor = Color.LightYellow
        Else
            txtcurr.BackColor = Color.White
        End If
    End Sub

    Private Sub cboCtype_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCtype.SelectedIndexChanged
        If cboCtype.Text.Length = 0 Then
            cboCtype.BackColor = Color.LightYellow
        Else
            cboCtype.BackColor = Color.White
        End If

    End Sub

    Private Sub txtComm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtComm.TextChanged
        If txtComm.TextLength = 0 Then
            txtComm.BackColor = Color.LightYellow
        Else
            txtComm.BackColor = Color.White
        End If

    End Sub

    Private Sub cboPayMethod_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPayMethod.SelectedIndexChanged
        If cboPayMethod.Text.Length = 0 Then
            cboPayMethod.BackColor = Color.LightYellow
        Else
            cboPayMethod.BackColor = Color.White
        End If
        ' Any pay method whose text starts with "CC" shows the card group; the Ok handler
        ' validates card fields only while that group is visible.
        If Mid(cboPayMethod.Text, 1, 2) = "CC" Then 'show the credit card fields
            gbxCC.Visible = True
            lblCCtype.Visible = True
            lblCCNum.Visible = True
            lblCCExp.Visible = True
            cboCardType.Visible = True
            txtCCNum.Visible = True
            txtCCExp.Visible = True
        Else 'hide the credit card fields
            gbxCC.Visible = False
            lblCCtype.Visible = False
            lblCCNum.Visible = False
            lblCCExp.Visible = False
            cboCardType.Visible = False
            txtCCNum.Visible = False
            txtCCExp.Visible = False

        End If
    End Sub

    Private Sub cboCardType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCardType.SelectedIndexChanged
        If cboCardType.Text.Length = 0 Then
            cboCardType.BackColor = Color.LightYellow
        Else
            cboCardType.BackColor = Color.White
        End If

    End Sub

    Private Sub cboCardType_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCardType.TextChanged
        If cboCardType.Text.Length = 0 Then
            cboCardType.BackColor = Color.LightYellow
        Else
            cboCardType.BackColor = Color.White
        End If

    End Sub

    Private Sub txtCCNum_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCCNum.TextChanged
        If txtCCNum.TextLength = 0 Then
            txtCCNum.BackColor = Color.LightYellow
        Else
            txtCCNum.BackColor = Color.White
        End If

    End Sub

    Private Sub txtCCExp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCCExp.TextChanged
        If txtCCExp.TextLength = 0 Then
            txtCCExp.BackColor = Color.LightYellow
        Else
            txtCCExp.BackColor = Color.White
        End If


    End Sub

    Private Sub txtPpdAmt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPpdAmt.Leave
        ' Reformats a numeric prepaid amount to two decimals on leaving the box, so "150" becomes
        ' "150.00".
        If IsNumeric(txtPpdAmt.Text) Then txtPpdAmt.Text = Format(CType(txtPpdAmt.Text, Double), "F")

    End Sub
    Private Sub txtPpdAmt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPpdAmt.TextChanged
        ' Any non-numeric entry is erased as soon as it is typed.
        If IsNumeric(txtPpdAmt.Text) = False Then
            txtPpdAmt.Text = ""
            txtPpdAmt.Focus()
            Exit Sub
        End If
        If txtPpdAmt.TextLength = 0 Then
            txtPpdAmt.BackColor = Color.LightYellow
        Else
            txtPpdAmt.BackColor = Color.White
        End If

    End Sub


    Private Sub txtcarAddr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCarAddr.TextChanged
        ' Address shading applies only to off-airport pickups, where the address is required.
        If rdoNonApt.Checked Then
            If txtCarAddr.TextLength = 0 Then
                txtCarAddr.BackColor = Color.LightYellow
            Else
                txtCarAddr.BackColor = Color.White

            End If
        End If
    End Sub

    Private Sub txtRII1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRII1.TextChanged
        ' Disabling the second box leaves its text in place, and the Ok handler checks only its
        ' length.
        If txtRII1.TextLength > 0 Then
            txtRII2.Enabled = True
        Else
            txtRII2.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' Prepaid shows the amount and pay-method fields, enables the Deduct option and pre-fills the
    ''' amount from the booking total when it is empty; unchecking hides them and clears both. The
    ''' Ok handler sets SubmitTo again from the box.
    ''' </summary>
    Private Sub ckBxPPD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckBxPPD.CheckedChanged
        If ckBxPPD.Checked Then
            rdoDeduct.Enabled = True
            gbxPpd.Visible = True
            lblppdamt.Visible = True
            txtPpdAmt.Visible = True
            lblPayMethod.Visible = True
            cboPayMethod.Visible = True
            cboPayMethod.Text = ""
            If txtPpdAmt.TextLength = 0 Then
                If lblBkgTtl.Text <> "" Then
                    txtPpdAmt.Text = lblBkgTtl.Text
                End If
            End If
            SubmitTo = "S"
        Else
            rdoDeduct.Enabled = False
            gbxPpd.Visible = False
            lblppdamt.Visible = False
            txtPpdAmt.Visible = False
            lblPayMethod.Visible = False
            cboPayMethod.Text = ""
            txtPpdAmt.Text = ""
            cboPayMethod.Visible = False
            SubmitTo = "C"
        End If


    End Sub

    Private Sub txtCarType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCarType.TextChanged
        If txtCarType.TextLength = 0 Then
            txtCarType.BackColor = Color.LightYellow
        Else
            txtCarType.BackColor = Color.White
        End If
    End Sub

    Private Sub txtCarCity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCarCity.TextChanged
        If rdoNonApt.Checked Then
            If txtCarCity.TextLength = 0 Then
                txtCarCity.BackColor = Color.LightYellow
            Else
                txtCarCity.BackColor = Color.White
            End If
        End If

    End Sub

    Private Sub cboDays_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDays.SelectedIndexChanged
        If cboDays.Text.Length = 0 Then
            cboDays.BackColor = Color.LightYellow
        Else
            cboDays.BackColor = Color.White
        End If

        If Not IsNumeric(cboDays.Text) Then
            cboDays.Text = ""
            cboDays.Focus()
            Exit Sub
        End If
        ' Sets the drop date from pickup plus the day count, then recomputes the daily total; with
        ' the prepaid box shown its amount is overwritten by the new total, even if the user had
        ' typed a different amount.
        dtpDrop.Value = DateAdd(DateInterval.Day, (CType(cboDays.Text, Double)), dtpPickUp.Value)
        If txtAmt.TextLength > 0 And rdoDaily.Checked Then
            lblBkgTtl.Text = Format(CType(cboDays.Text, Double) * CType(txtAmt.Text, Double), "F")
        End If
        If txtPpdAmt.Visible = True Then
            txtPpdAmt.Text = lblBkgTtl.Text
        End If

    End Sub

    Private Sub cboDays_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDays.TextChanged
        If cboDays.Text.Length = 0 Then
            cboDays.BackColor = Color.LightYellow
        Else
            cboDays.BackColor = Color.White
        End If

        If Not IsNumeric(cboDays.Text) Then
            cboDays.Text = ""
            cboDays.Focus()
            Exit Sub

        End If
        ' A negative day count is left in the box with focus returned and the drop date unchanged;
        ' the Ok handler rejects it.
        If CType(cboDays.Text, Integer) < 0 Then
            cboDays.Focus()
            Exit Sub
        Else
            dtpDrop.Value = DateAdd(DateInterval.Day, (CType(cboDays.Text, Double)), dtpPickUp.Value)
        End If
        If txtAmt.TextLength > 0 And rdoDaily.Checked Then
            ' For example 3 days at 49.99 daily gives a total of "149.97".
            lblBkgTtl.Text = Format(CType(cboDays.Text, Double) * CType(txtAmt.Text, Double), "F")
        End If
        If txtPpdAmt.Visible = True Then
            txtPpdAmt.Text = lblBkgTtl.Text
        End If

    End Sub

    Private Sub rdoApt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoApt.CheckedChanged
        ' Unchecking rdoNonApt raises its handler, which disables the address fields and turns
        ' them white.
        If rdoApt.Checked Then rdoNonApt.Checked = False
    End Sub

    Private Sub rdoNonApt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoNonApt.CheckedChanged
        ' Off-airport enables address, city, state, zip and country; the shading below then
        ' depends on whether address and city already hold text.
        If rdoNonApt.Checked Then
            txtCarAddr.Enabled = True
            txtCarCity.Enabled = True
            txtState.Enabled = True
            txtZip.Enabled = True
            txtCarAddr.BackColor = Color.LightYellow
            txtCarCity.BackColor = Color.LightYellow
            txtCountry.Enabled = True
        Else
            txtCarAddr.Enabled = False
            txtCarCity.Enabled = False
            txtState.Enabled = False
            txtZip.Enabled = False
            txtCountry.Enabled = False

        End If
        If rdoNonApt.Checked Then
            If txtCarAddr.TextLength = 0 Then
                txtCarAddr.BackColor = Color.LightYellow
            Else
                txtCarAddr.BackColor = Color.White
            End If
            If txtCarCity.TextLength = 0 Then
                txtCarCity.BackColor = Color.LightYellow
            Else
                txtCarCity.BackColor = Color.White
            End If

        Else
            txtCarAddr.BackColor = Color.White
            txtCarCity.BackColor = Color.White
        End If

    End Sub


    Private Sub cboCarCo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCarCo.TextChanged
        If cboCarCo.Text.Length = 0 Then
            cboCarCo.BackColor = Color.LightYellow
        Else
            cboCarCo.BackColor = Color.White
        End If

    End Sub

    Private Sub cboCarCo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCarCo.SelectedIndexChanged
        If cboCarCo.Text.Length = 0 Then
            cboCarCo.BackColor = Color.LightYellow
        Else
            cboCarCo.BackColor = Color.White
        End If

    End Sub

    Private Sub rdoTotal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoTotal.CheckedChanged

    End Sub
End Class
