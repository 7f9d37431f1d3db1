''' <summary>
''' Collects a one-way or round-trip limousine booking in a dialog and turns it into host command
''' strings stored on the shared bkg object. On load it reads the passenger names from the PNR to
''' count travellers and presets the travel type from omv. The change and leave handlers keep the
''' return-leg controls, payment fields and date pickers consistent and upper-case the address
''' fields. btnOk_Click validates the required fields, builds an outbound line, an optional return
''' line and the payment commands, writes them into bkg and closes with OK; btnBack_Click clears
''' those bkg values and closes with No. The caller must set bkg and omv before the form loads,
''' since Load reads both directly.
''' </summary>
Public Class frmLimo
    ''' <summary>
    ''' Shared booking object: Load writes numpax, and the OK handler writes the vendor, payment and
    ''' command fields that the caller reads after the dialog closes.
    ''' </summary>
    Public bkg As clsBkg
    ''' <summary>
    ''' Read only in Load, for LimoTT, the preset travel type.
    ''' </summary>
    Public omv As clsGlobalVars
    ''' <summary>
    ''' Outbound and return itinerary lines built by the OK handler; the return line is rebuilt only
    ''' when the round-trip box is checked.
    ''' </summary>
    Private tfraRUCmd As String
    Private tfrbRUCmd As String
    Private tfraCmd As String
    Private tfrbCmd As String
    Private riiaCmd As String
    Private riibCmd As String
    Private atfrRiaCmd As String
    Private btfrRiaCmd As String

    ''' <summary>
    ''' Passenger association suffix such as /P2, appended to every generated command; empty means
    ''' no association.
    ''' </summary>
    Private psgrAssoc1 As String
    ''' <summary>
    ''' Whole payment text, several commands joined by semicolons, copied to bkg.g_payCmd on OK.
    ''' </summary>
    Private payCmd As String

    ''' <summary>
    ''' The getter returns the form's DataSet1; the setter also points both binding sources at the
    ''' new dataset, so the vendor and travel type lists show its data.
    ''' </summary>
    Public Property limosource() As DataSet1
        Get
            Return DataSet1
        End Get

        Set(ByVal value As DataSet1)
            DataSet1 = value

            VendorBindingSrc.DataSource = DataSet1
            TvlTypeBindingSrc.DataSource = DataSet1
        End Set
    End Property
    ''' <summary>
    ''' Presets controls from omv, counts passengers from the PNR and hides the payment and
    ''' return-leg inputs until they are needed.
    ''' </summary>
    Private Sub frmLimo_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim PNR As New s1aPNR.PNR
        Dim pName As s1aPNR.NameElement
        Dim ho As New k1aHostToolKit.HostSession


        ' Stays hidden until Cash or Check is chosen as the prepaid pay method.
        cbxUseTACC.Visible = False
        ' A numeric LimoTT is matched against the travel type values; any other text selects the
        ' first item whose text begins with it, and FindString returns -1, leaving no selection,
        ' when none does.
        If omv.LimoTT <> "" Then
            If IsNumeric(omv.LimoTT) Then
                cboTT.SelectedValue = omv.LimoTT

            Else
                cboTT.SelectedIndex = cboTT.FindString(omv.LimoTT)
            End If
        End If
        ' Fetches the current PNR through a new host session; the passenger count below depends on
        ' its name elements.
        PNR.RetrievePNR(ho, "RTN")
        Dim lname As String
        Dim x As Integer
        ' Counts the name elements, one per loop pass; if enumeration throws, the exception is
        ' swallowed and bkg.numpax keeps whatever value it had before.
        Try
            x = 0
            For Each pName In PNR.NameElements
                lname = pName.LastName
                x += 1
            Next
            bkg.numpax = x
        Catch a As Exception

        End Try
        ' Passenger association only matters with two or more travellers, so the picker is
        ' disabled otherwise.
        If bkg.numpax < 2 Then
            cboPsgrAssoc1.Enabled = False
        End If

        ' Starts with no vendor selected, so the OK check forces a choice.
        cboLimoCo.SelectedIndex = -1
        btnCopy.Enabled = False
        ' Setting True then False guarantees CheckedChanged runs with False at least once,
        ' whatever the designer default, which disables the return-leg inputs and the Copy button.
        cbxRT.Checked = True
        cbxRT.Checked = False
        ' Payment fields stay hidden until the prepaid box is checked.
        lblPayMethod.Visible = False
        txtCCExp.Visible = False
        txtCCNum.Visible = False
        txtCCType.Visible = False
        lblCCExp.Visible = False
        lblCCNum.Visible = False
        psgrAssoc1 = ""
    End Sub

    ''' <summary>
    ''' Validates in a fixed order and stops at the first failure, with a message in lblErr and
    ''' focus moved to the field; only when every check passes are the commands built, stored in bkg
    ''' and the dialog closed with OK.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Dim outTransfersFrom As String = ""
        Dim inTransfersTo As String = ""
        Dim outSplInst As String = ""
        Dim payReconcile As String = ""


        lblErr.Text = ""

        ' Outbound leg checks; each branch reports only the first missing value.
        If cboLimoCo.SelectedIndex < 0 Then
            lblErr.Text = "Limo Vendor is required"
            cboLimoCo.Focus()
        ElseIf cboTT.SelectedIndex < 0 Then
            lblErr.Text = "Travel Type is required"
            cboTT.Focus()
        ElseIf txtFromOut.TextLength = 0 Then
            lblErr.Text = "From is required"
            txtFromOut.Focus()
        ElseIf txtToOut.TextLength = 0 Then
            lblErr.Text = "To is required"
            txtToOut.Focus()
        ElseIf txtProvOut.TextLength = 0 Then
            lblErr.Text = "Provider is required"
            txtProvOut.Focus()
        ElseIf txtOutProvCtc.Text = "" Then
            lblErr.Text = "Limo Contact is required"
            txtOutProvCtc.Focus()
        ElseIf txtVehTypeOut.TextLength = 0 Then
            lblErr.Text = "Vehicle type is required"
            txtVehTypeOut.Focus()
        ElseIf txtAmountOut.Text = "" Then
            lblErr.Text = "Amount is required"
            txtAmountOut.Focus()
        ElseIf Not IsNumeric(txtAmountOut.Text) Then
            lblErr.Text = "Invalid Amount"
            txtAmountOut.Focus()
        Else
            ' Return-leg fields are checked only for a round trip and mirror the outbound checks.
            If cbxRT.Checked Then
                If txtFromIn.TextLength = 0 Then
                    lblErr.Text = "From is required"
                    txtFromIn.Focus()

                    Exit Sub
                End If
                If txtToIn.TextLength = 0 Then
                    lblErr.Text = "To is required"
                    txtToIn.Focus()

                    Exit Sub
                End If
                If txtProvIn.TextLength = 0 Then
                    lblErr.Text = "Provider is required"
                    txtProvIn.Focus()

                    Exit Sub
                End If
                If txtInProvCtc.Text = "" Then
                    lblErr.Text = "Limo Contact is required"
                    txtInProvCtc.Focus()

                    Exit Sub
                End If
                If txtVehTypeIn.TextLength = 0 Then
                    lblErr.Text = "Vehicle type is required"
                    txtVehTypeIn.Focus()

                    Exit Sub
                End If
                If txtAmountIn.Text = "" Then
                    lblErr.Text = "Amount is required"
                    txtAmountIn.Focus()

                    Exit Sub
                End If
                If Not IsNumeric(txtAmountIn.Text) Then
                    lblErr.Text = "Invalid Amount"
                    txtAmountIn.Focus()

                    Exit Sub
                End If
            End If

            Dim AOut As Double
            Dim AIn As Double
            Dim commOut As Double
            Dim commIn As Double

            ' Amounts were already proved numeric above; a blank return amount stays 0. Commission
            ' is optional, and a non-numeric value is treated as 0, which also drops the
            ' commission part from the payment command.
            If txtAmountOut.Text <> "" Then
                AOut = CType(txtAmountOut.Text, Double)
            End If
            If txtAmountIn.Text <> "" Then
                AIn = CType(txtAmountIn.Text, Double)
            End If
            If txtCommOut.Text <> "" Then
                If IsNumeric(txtCommOut.Text) Then
                    commOut = CDbl(txtCommOut.Text)
                End If
            End If
            If txtCommIn.Text <> "" Then
                If IsNumeric(txtCommIn.Text) Then
                    commIn = CDbl(txtCommIn.Text)
                End If
            End If

            ' Payment remarks start at MS number 71; a round trip raises it to 72 for the second
            ' leg below.
            bkg.msNum = "71"
            bkg.ttnum = cboTT.SelectedValue
            bkg.venname = cboLimoCo.Text
            bkg.vencode = cboLimoCo.SelectedValue
            ' Pay type comes from frmMain.msType and is repeated in every remark line built here.
            bkg.paytype = frmMain.msType

            If cbxPPD.Checked Then
                If cboPayMethod.SelectedIndex < 0 Then
                    lblErr.Text = "Pay Method required for Prepaid Limo"
                    cboPayMethod.Focus()

                    Exit Sub
                Else
                    ' Compares the selected item with each known method; an item outside these
                    ' three leaves bkg.fop as it was.
                    If cboPayMethod.SelectedItem = "Cash" Then
                        bkg.fop = "CASH"
                        bkg.fpccstr = ""
                        bkg.fpccmask = ""
                        bkg.fpxp = ""
                        payReconcile = ""
                    ElseIf cboPayMethod.SelectedItem = "Check" Then
                        bkg.fop = "CHECK"
                        bkg.fpccstr = ""
                        bkg.fpccmask = ""
                        bkg.fpxp = ""
                        payReconcile = ""
                    ElseIf cboPayMethod.SelectedItem = "CC Merchant" Then
                        bkg.fop = "CC"
                        bkg.fpccstr = txtCCType.Text + txtCCNum.Text
                        bkg.fpxp = txtCCExp.Text
                        payReconcile = " *CP4" ' settlement required, merchant Heartland
                        ' The masked form keeps card type and expiry but passes the number through
                        ' bkg.mask_cc; it is used only in the RIU line.
                        bkg.fpccmask = txtCCType.Text + bkg.mask_cc(txtCCNum.Text) + "/" + bkg.fpxp
                    End If

                    ' Card type must be exactly 2 characters, the number at least 15 and the
                    ' expiry exactly 4; on failure bkg already holds the fop and card fields set
                    ' above, but no command is stored.
                    If bkg.fop = "CC" Then
                        If txtCCType.TextLength <> 2 Then
                            lblErr.Text = "Credit Card type is required"
                            txtCCType.Focus()

                            Exit Sub
                        End If
                        If txtCCNum.TextLength < 15 Then
                            lblErr.Text = "Credit card number is required"
                            txtCCNum.Focus()

                            Exit Sub
                        End If
                        If txtCCExp.TextLength <> 4 Then
                            lblErr.Text = "CC Expire Date is required. MMDD"
                            txtCCExp.Focus()

                            Exit Sub
                        End If

                    End If
                End If
            End If


            ' Outbound line: fixed prefix, airport code text, departure day as two-digit day plus
            ' abbreviated month, then provider, contact, confirmation and the amount in the
            ' culture's currency format, each segment ending with a comma.
            tfraRUCmd = "RU1AHK1" + txtAPCodeOut.Text + Format(dtpDep.Value, "ddMMM") + "*LIMO/" & txtProvOut.Text + " at " + txtOutProvCtc.Text + ",Conf #: " + txtConfOut.Text + " Est. Ttl: " & Format(AOut, "C") + ","
            tfraRUCmd = tfraRUCmd + "Vehicle Type: " + txtVehTypeOut.Text + ","
            If txtFromOut.Lines.Length > 1 Then
                Dim t As Integer

                While t < txtFromOut.Lines.Length
                    If Trim(txtFromOut.Lines(t)) <> "" Then
                        outTransfersFrom += (txtFromOut.Lines(t) + ",")
                        t += 1
                    Else
                        Exit While
                    End If

                End While
            Else
                outTransfersFrom = txtFromOut.Text + ","
            End If
            tfraRUCmd = tfraRUCmd + "Pickup from: " + outTransfersFrom
            ' Pickup time uses a 12-hour clock with the AM/PM designator.
            tfraRUCmd = tfraRUCmd + "Pickup at: " + Format(dtpDepTimeOut.Value, "hh:mm tt") + ","

            If txtToOut.Lines.Length > 1 Then
                Dim t As Integer

                While t < txtToOut.Lines.Length
                    If Trim(txtToOut.Lines(t)) <> "" Then
                        inTransfersTo += (txtToOut.Lines(t) + ",")
                        t += 1
                    Else
                        Exit While
                    End If
                End While
            Else
                inTransfersTo = txtToOut.Text + ","
            End If
            tfraRUCmd = tfraRUCmd + "Drop Off at: " + inTransfersTo
            ' Special instructions follow the same joining rule; when the box is empty nothing is
            ' appended.
            If txtSplInstOut.Lines.Length > 1 Then
                Dim t As Integer

                While t < txtSplInstOut.Lines.Length
                    If Trim(txtSplInstOut.Lines(t)) <> "" Then
                        outSplInst += (txtSplInstOut.Lines(t) + ",")
                        t += 1
                    Else
                        Exit While
                    End If
                End While
            Else
                outSplInst = txtSplInstOut.Text + ","
            End If

            ' The special instructions go into the line joined with commas, like the addresses.
            If txtSplInstOut.Text <> "" Then
                tfraRUCmd = tfraRUCmd + outSplInst
            End If
            ' Removes the one trailing comma left by the last segment before the association
            ' suffix is added.
            If tfraRUCmd.EndsWith(",") Then
                tfraRUCmd = Mid(tfraRUCmd, 1, Len(tfraRUCmd) - 1)
            End If
            tfraRUCmd = tfraRUCmd + psgrAssoc1

            ' The return line is built the same way from the In fields and the return date; the
            ' shared working strings are reset first so outbound text does not carry over.
            If cbxRT.Checked = True Then
                tfrbRUCmd = "RU1AHK1" + txtAPcodeIn.Text + Format(dtpRet.Value, "ddMMM") + "*LIMO/" & txtProvIn.Text + " at " + txtInProvCtc.Text + ",Conf #: " + txtConfIn.Text + " Est. Ttl: " & Format(AIn, "C") + ","
                tfrbRUCmd = tfrbRUCmd + "Vehicle Type: " + txtVehTypeIn.Text + ","
                outTransfersFrom = ""
                If txtFromIn.Lines.Length > 1 Then
                    Dim t As Integer

                    While t < txtFromIn.Lines.Length
                        If Trim(txtFromIn.Lines(t)) <> "" Then
                            outTransfersFrom += (txtFromIn.Lines(t) + ",")
                            t += 1
                        Else
                            Exit While
                        End If

                    End While
                Else
                    outTransfersFrom = txtFromIn.Text + ","
                End If
                tfrbRUCmd = tfrbRUCmd + "Pickup from: " + outTransfersFrom
                tfrbRUCmd = tfrbRUCmd + "Pickup at: " + Format(dtpDepTimeIn.Value, "hh:mm tt") + ","

                inTransfersTo = ""
                If txtToIn.Lines.Length > 1 Then
                    Dim t As Integer

                    While t < txtToIn.Lines.Length
                        If Trim(txtToIn.Lines(t)) <> "" Then
                            inTransfersTo += (txtToIn.Lines(t) + ",")
                            t += 1
                        Else
                            Exit While
                        End If
                    End While
                Else
                    inTransfersTo = txtToIn.Text + ","
                End If
                tfrbRUCmd = tfrbRUCmd + "Drop Off at: " + inTransfersTo
                outSplInst = ""
                If txtSplInstIn.Lines.Length > 1 Then
                    Dim t As Integer

                    While t < txtSplInstIn.Lines.Length
                        If Trim(txtSplInstIn.Lines(t)) <> "" Then
                            outSplInst += (txtSplInstIn.Lines(t) + ",")
                            t += 1
                        Else
                            Exit While
                        End If
                    End While
                Else
                    outSplInst = txtSplInstIn.Text + ","
                End If
                If txtSplInstIn.Text <> "" Then
                    tfrbRUCmd = tfrbRUCmd + outSplInst
                End If
                If tfrbRUCmd.EndsWith(",") Then
                    tfrbRUCmd = Mid(tfrbRUCmd, 1, Len(tfrbRUCmd) - 1)
                End If
                tfrbRUCmd = tfrbRUCmd + psgrAssoc1
            End If
            ' Each line is limited to 219 characters and the message shows the excess, e.g. a
            ' 230-character line reports 11. An unset return line has length 0 and passes.
            If Len(tfraRUCmd) > 219 Then
                lblErr.Text = "Limo 1 data is too long. Please shorten some fields and try again " + (Len(tfraRUCmd) - 219).ToString
                Exit Sub
            End If
            If Len(tfrbRUCmd) > 219 Then
                lblErr.Text = "Limo 2 data is too long. Please shorten some fields and try again " + (Len(tfrbRUCmd) - 219).ToString
                Exit Sub
            End If
            ' Not prepaid: only the MS remark with submit code C, one per leg.
            If cbxPPD.Checked = False Then
                bkg.submitto = "C"
                ' The remark holds the MS number with submit code, pay type, vendor code, travel
                ' type and fixed-point amount, then optional commission, confirmation and the
                ' service date twice as day, month abbreviation and two-digit year, ending with a
                ' semicolon.
                payCmd = "RM*MS" + bkg.msNum + bkg.submitto + " *RM" + bkg.paytype + " *VC" + bkg.vencode + " *TT" + bkg.ttnum + " *TF" + Format(AOut, "F")
                If commOut > 0 Then
                    payCmd += " *CM" + Format(commOut, "F")
                End If
                payCmd += " *CF" + txtConfOut.Text + " *SG *SD" + Format(dtpDep.Value, "ddMMMyy") + " *ED" + Format(dtpDep.Value, "ddMMMyy") + " " + psgrAssoc1 + ";"
                If cbxRT.Checked = True Then
                    ' Converts 71 to 72 through Double and back, so the return leg gets its own MS
                    ' number.
                    bkg.msNum = Format(CDbl(bkg.msNum) + 1, "0")
                    payCmd += "RM*MS" + bkg.msNum + bkg.submitto + " *RM" + bkg.paytype + " *VC" + bkg.vencode + " *TT" + bkg.ttnum + " *TF" + Format(AIn, "F")
                    If commIn > 0 Then
                        payCmd += " *CM" + Format(commIn, "F")
                    End If
                    payCmd += " *CF" + txtConfIn.Text + " *SG *SD" + Format(dtpRet.Value, "ddMMMyy") + " *ED" + Format(dtpRet.Value, "ddMMMyy") + " " + psgrAssoc1 + ";"
                End If
            Else
                ' Prepaid: submit code S, then a form-of-payment remark and RIA amount lines per
                ' leg, with one RIU line for the outbound part.
                bkg.submitto = "S"
                payCmd = "RM*MS" + bkg.msNum + bkg.submitto + " *RM" + bkg.paytype + " *VC" + bkg.vencode + " *TT" + bkg.ttnum + " *TF" + Format(AOut, "F")
                If commOut > 0 Then
                    payCmd += " *CM" + Format(commOut, "F")
                End If
                ' The agency card flag is honoured only while the checkbox is visible, that is for
                ' Cash or Check; a check left from an earlier pay method choice is ignored.
                If cbxUseTACC.Visible Then
                    If cbxUseTACC.Checked Then
                        payCmd += " *VRAGYCC"
                    End If
                End If
                payCmd += " *CF" + txtConfOut.Text + " *SG *SD" + Format(dtpDep.Value, "ddMMMyy") + " *ED" + Format(dtpDep.Value, "ddMMMyy") + " " + psgrAssoc1 + ";"
                If bkg.fop = "CC" Then
                    ' The card variant carries the full card string and expiry; payReconcile is
                    ' empty except for card payments.
                    payCmd += "RM*MS" + bkg.msNum + " *FP" + bkg.fpccstr + " *XP" + bkg.fpxp + payReconcile + psgrAssoc1 + ";"
                Else
                    payCmd += "RM*MS" + bkg.msNum + " *FP" + bkg.fop + payReconcile + psgrAssoc1 + ";"
                End If
                If bkg.fop = "CC" Then
                    payCmd += "RIU " + bkg.fop + " " + bkg.fpccmask + psgrAssoc1 + ";"
                Else
                    payCmd += "RIU " + bkg.fop + psgrAssoc1 + ";"
                End If
                ' The charge label names Limo 1 only when a second leg follows.
                If cbxRT.Checked = True Then
                    payCmd += "RIA " + Format(AOut, "F") + "-MLimo 1 Charges" + psgrAssoc1
                Else
                    payCmd += "RIA " + Format(AOut, "F") + "-MLimo Charges" + psgrAssoc1
                End If
                ' Card payments get a matching negative RIA line, so an amount of 125 yields lines
                ' reading 125.00 and -125.00 with two decimal digits. These RIA lines end without
                ' a semicolon, and the return block below begins with one to separate them.
                If bkg.fop = "CC" Then
                    payCmd += ";RIA -" + Format(AOut, "F") + "-MLimo Prepaid by " + bkg.fop + psgrAssoc1
                End If

                ' Return leg repeats the remark and payment lines with the incremented MS number;
                ' no second RIU line is added.
                If cbxRT.Checked = True Then
                    bkg.msNum = Format(CDbl(bkg.msNum) + 1, "0")
                    payCmd += ";RM*MS" + bkg.msNum + bkg.submitto + " *RM" + bkg.paytype + " *VC" + bkg.vencode + " *TT" + bkg.ttnum + " *TF" + Format(AIn, "F")
                    If commIn > 0 Then
                        payCmd += " *CM" + Format(commIn, "F")
                    End If
                    payCmd += " *CF" + txtConfIn.Text + " *SG *SD" + Format(dtpRet.Value, "ddMMMyy") + " *ED" + Format(dtpRet.Value, "ddMMMyy") + " " + psgrAssoc1 + ";"
                    If bkg.fop = "CC" Then
                        payCmd += "RM*MS" + bkg.msNum + " *FP" + bkg.fpccstr + " *XP" + bkg.fpxp + payReconcile + psgrAssoc1 + ";"
                    Else
                        payCmd += "RM*MS" + bkg.msNum + " *FP" + bkg.fop + payReconcile + psgrAssoc1 + ";"
                    End If
                    payCmd += "RIA " + Format(AIn, "F") + "-MLimo 2 Charges" + psgrAssoc1
                    If bkg.fop = "CC" Then
                        payCmd += ";RIA -" + Format(AIn, "F") + "-MLimo 2 Prepaid by " + bkg.fop + psgrAssoc1
                    End If
                End If

            End If
            ' Optional free-text lines, at most 4; an empty box has no lines and leaves
            ' bkg.g_tfrRIICmd as it was. A trailing line break counts as an extra, empty line.
            If txtRII.Lines.Length > 0 Then
                Dim RIIDocs As String = ""
                If txtRII.Lines.Length > 4 Then
                    lblErr.Text = "Maximum of 4 RII lines. Please delete extra lines. Each line must be less than 68 letters"
                    txtRII.Focus()
                    Exit Sub
                End If
                ' With several lines each must be at most 65 characters, and the first too-long
                ' one is reported by its 1-based number; a single line is taken whole.
                If txtRII.Lines.Length > 1 Then
                    Dim j As Integer = 0
                    While j < txtRII.Lines.Length

                        If Len(txtRII.Lines(j)) > 65 Then
                            lblErr.Text = "Line " & (j + 1) & " length error. Please fix"
                            txtRII.Focus()

                            Exit Sub
                        Else

                            RIIDocs += "RII" + txtRII.Lines(j) + psgrAssoc1 + ";"
                        End If
                        j += 1
                    End While
                Else

                    RIIDocs = "RII" + txtRII.Text + psgrAssoc1 + ";"
                End If

                bkg.g_tfrRIICmd = RIIDocs
            End If
            ' Publishes the results to bkg for the caller; setting DialogResult on a modally shown
            ' form closes it.
            bkg.g_payCmd = payCmd
            bkg.g_tfraRUCmd = tfraRUCmd
            bkg.g_tfrbRUCmd = tfrbRUCmd
            bkg.g_tfraCmd = tfraCmd
            bkg.g_tfrbCmd = tfrbCmd
            bkg.g_tfrRiaCmd = atfrRiaCmd + btfrRiaCmd

            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    ''' <summary>
    ''' Clears the command strings in bkg and the transfer count so the caller sees no limo data,
    ''' then closes with No.
    ''' </summary>
    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        tfraCmd = ""
        tfrbCmd = ""
        atfrRiaCmd = ""
        bkg.g_payCmd = ""
        bkg.g_tfraCmd = ""
        bkg.g_tfrbCmd = ""
        bkg.g_tfrRiaCmd = ""
        bkg.g_tfraRUCmd = ""
        bkg.g_tfrbRUCmd = ""

        bkg.ttltransfers = 0
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

    ''' <summary>
    ''' Prefills the return leg by swapping the outbound From and To and setting the return date one
    ''' day after departure; amount, confirmation and instructions are left for the user.
    ''' </summary>
    Private Sub btnCopy_Click(sender As Object, e As EventArgs) Handles btnCopy.Click
        dtpRet.Value = DateAdd(DateInterval.Day, 1, dtpDep.Value)
        txtAPcodeIn.Text = txtAPCodeOut.Text
        txtFromIn.Text = txtToOut.Text
        txtToIn.Text = txtFromOut.Text
        txtProvIn.Text = txtProvOut.Text
        txtInProvCtc.Text = txtOutProvCtc.Text
        txtVehTypeIn.Text = txtVehTypeOut.Text

        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Shows or hides every payment control together with the prepaid box; OK reads them only when
    ''' it is checked.
    ''' </summary>
    Private Sub cbxPPD_CheckedChanged(sender As Object, e As EventArgs) Handles cbxPPD.CheckedChanged
        If cbxPPD.Checked = False Then
            cboPayMethod.Visible = False
            lblPayMethod.Visible = False
            lblCCtype.Visible = False
            lblCCNum.Visible = False
            lblCCExp.Visible = False
            txtCCType.Visible = False
            txtCCNum.Visible = False
            txtCCExp.Visible = False
        Else
            cboPayMethod.Visible = True
            lblPayMethod.Visible = True
            lblCCtype.Visible = True
            lblCCNum.Visible = True
            lblCCExp.Visible = True
            txtCCType.Visible = True
            txtCCNum.Visible = True
            txtCCExp.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The agency card option applies only to Cash or Check.
    ''' </summary>
    Private Sub cboPayMethod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPayMethod.SelectedIndexChanged
        If cboPayMethod.SelectedItem = "Cash" Or cboPayMethod.SelectedItem = "Check" Then
            cbxUseTACC.Visible = True
        Else
            cbxUseTACC.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Enables the return-leg inputs and turns their labels red when round trip is on, or disables
    ''' them with black labels when off; enabling dtpRet also fires dtpRet_EnabledChanged.
    ''' </summary>
    Private Sub cbxRT_CheckedChanged(sender As Object, e As EventArgs) Handles cbxRT.CheckedChanged
        If cbxRT.Checked = False Then
            btnCopy.Enabled = False
            dtpRet.Enabled = False
            txtAPcodeIn.Enabled = False
            txtFromIn.Enabled = False
            txtToIn.Enabled = False
            txtProvIn.Enabled = False
            txtInProvCtc.Enabled = False
            txtSplInstIn.Enabled = False
            dtpArrTimeIn.Enabled = False
            dtpDepTimeIn.Enabled = False
            txtVehTypeIn.Enabled = False
            txtAmountIn.Enabled = False
            txtConfIn.Enabled = False
            lblFromIn.ForeColor = Color.Black
            lbToIn.ForeColor = Color.Black
            lbProvIn.ForeColor = Color.Black
            lblInProvCtc.ForeColor = Color.Black
            lblDepTimeIn.ForeColor = Color.Black
            lblArrTimeIn.ForeColor = Color.Black
            lbVehTypeIn.ForeColor = Color.Black
            lblAmountIn.ForeColor = Color.Black
            lblConfIn.ForeColor = Color.Black
        Else
            btnCopy.Enabled = True
            dtpRet.Enabled = True
            txtAPcodeIn.Enabled = True
            txtFromIn.Enabled = True
            txtToIn.Enabled = True
            txtProvIn.Enabled = True
            txtInProvCtc.Enabled = True
            txtSplInstIn.Enabled = True
            dtpArrTimeIn.Enabled = True
            dtpDepTimeIn.Enabled = True
            txtVehTypeIn.Enabled = True
            txtAmountIn.Enabled = True
            txtConfIn.Enabled = True
            lblFromIn.ForeColor = Color.Red
            lbToIn.ForeColor = Color.Red
            lbProvIn.ForeColor = Color.Red
            lblInProvCtc.ForeColor = Color.Red
            lblDepTimeIn.ForeColor = Color.Red
            lblArrTimeIn.ForeColor = Color.Red
            lbVehTypeIn.ForeColor = Color.Red
            lblAmountIn.ForeColor = Color.Red
            lblConfIn.ForeColor = Color.Red

        End If
    End Sub

    ''' <summary>
    ''' Keeps the return date no earlier than departure while the return leg is active.
    ''' </summary>
    Private Sub dtpDep_ValueChanged(sender As Object, e As EventArgs) Handles dtpDep.ValueChanged
        If dtpRet.Enabled Then
            If dtpRet.Value < dtpDep.Value Then
                dtpRet.Value = dtpDep.Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies the same rule when the return leg is switched on, since departure may have moved
    ''' while dtpRet was disabled.
    ''' </summary>
    Private Sub dtpRet_EnabledChanged(sender As Object, e As EventArgs) Handles dtpRet.EnabledChanged
        If dtpRet.Enabled Then
            If dtpRet.Value < dtpDep.Value Then
                dtpRet.Value = dtpDep.Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' An empty field is tinted light yellow on leave; this is only visual, and OK does the real
    ''' check.
    ''' </summary>
    Private Sub txtAmountOut_Leave(sender As Object, e As EventArgs) Handles txtAmountOut.Leave
        If txtAmountOut.TextLength = 0 Then
            txtAmountOut.BackColor = Color.LightYellow
        Else
            txtAmountOut.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' OK does not require a confirmation number, but an empty one is still highlighted.
    ''' </summary>
    Private Sub txtConfOut_Leave(sender As Object, e As EventArgs) Handles txtConfOut.Leave
        If txtConfOut.TextLength = 0 Then
            txtConfOut.BackColor = Color.LightYellow
        Else
            txtConfOut.BackColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' Copies the chosen vendor name into the outbound provider box, where the user can still edit
    ''' it.
    ''' </summary>
    Private Sub cboLimoCo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboLimoCo.SelectedIndexChanged
        If cboLimoCo.SelectedIndex > -1 Then
            txtProvOut.Text = cboLimoCo.Text
        End If
    End Sub

    ''' <summary>
    ''' Address boxes are upper-cased on leave and tinted when left empty; the In and vehicle type
    ''' handlers below follow the same pattern.
    ''' </summary>
    Private Sub txtFromOut_Leave(sender As Object, e As EventArgs) Handles txtFromOut.Leave
        If txtFromOut.TextLength > 0 Then

            txtFromOut.Text = txtFromOut.Text.ToUpper
            txtFromOut.BackColor = Color.White
        Else
            txtFromOut.BackColor = Color.LightYellow
        End If
    End Sub

    Private Sub txtToOut_Leave(sender As Object, e As EventArgs) Handles txtToOut.Leave
        If txtToOut.TextLength > 0 Then

            txtToOut.Text = txtToOut.Text.ToUpper

            txtToOut.BackColor = Color.White
        Else
            txtToOut.BackColor = Color.LightYellow
        End If
    End Sub

    ''' <summary>
    ''' Special instructions are upper-cased but never tinted, since OK does not require them.
    ''' </summary>
    Private Sub txtSplInstOut_Leave(sender As Object, e As EventArgs) Handles txtSplInstOut.Leave
        If txtSplInstOut.TextLength > 0 Then
            txtSplInstOut.Text = txtSplInstOut.Text.ToUpper

        End If
    End Sub

    Private Sub txtFromIn_Leave(sender As Object, e As EventArgs) Handles txtFromIn.Leave
        If txtFromIn.TextLength > 0 Then

            txtFromIn.Text = txtFromIn.Text.ToUpper
            txtFromIn.BackColor = Color.White
        Else
            txtFromIn.BackColor = Color.LightYellow
        End If
    End Sub

    Private Sub txtToIn_Leave(sender As Object, e As EventArgs) Handles txtToIn.Leave
        If txtToIn.TextLength > 0 Then

            txtToIn.Text = txtToIn.Text.ToUpper

            txtToIn.BackColor = Color.White
        Else
            txtToIn.BackColor = Color.LightYellow
        End If
    End Sub

    Private Sub txtSplInstIn_Leave(sender As Object, e As EventArgs) Handles txtSplInstIn.Leave
        If txtSplInstIn.TextLength > 0 Then
            txtSplInstIn.Text = txtSplInstIn.Text.ToUpper

        End If
    End Sub

    Private Sub txtVehTypeIn_Leave(sender As Object, e As EventArgs) Handles txtVehTypeIn.Leave
        If txtVehTypeIn.TextLength > 0 Then

            txtVehTypeIn.Text = txtVehTypeIn.Text.ToUpper
            txtVehTypeIn.BackColor = Color.White
        Else
            txtVehTypeIn.BackColor = Color.LightYellow
        End If
    End Sub

    Private Sub txtVehTypeOut_Leave(sender As Object, e As EventArgs) Handles txtVehTypeOut.Leave
        If txtVehTypeOut.TextLength > 0 Then

            txtVehTypeOut.Text = txtVehTypeOut.Text.ToUpper
            txtVehTypeOut.BackColor = Color.White
        Else
            txtVehTypeOut.BackColor = Color.LightYellow
        End If
    End Sub

    ''' <summary>
    ''' Builds the association suffix from the chosen item, e.g. item 2 gives /P2; clearing the
    ''' selection removes it. Commands pick it up only when OK builds them.
    ''' </summary>
    Private Sub cboPsgrAssoc1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPsgrAssoc1.SelectedIndexChanged
        If cboPsgrAssoc1.SelectedIndex >= 0 Then
            psgrAssoc1 = "/P" & cboPsgrAssoc1.SelectedItem
        Else
            psgrAssoc1 = ""
        End If

    End Sub
End Class
