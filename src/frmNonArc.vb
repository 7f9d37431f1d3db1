''' <summary>
''' Collects a non-ARC air sale (vendor, travel type, fare, taxes, commission, passengers and
''' payment) and turns it into a semicolon-separated command string stored on the shared booking
''' object bkg. The caller sets vendorsource before showing the form so the vendor and travel-type
''' lists bind, and Load then applies defaults from oMV. btnOk_Click checks fields in a fixed order,
''' copies values into bkg, builds payCmd, stores it in bkg.g_payCmd and closes with OK, while
''' btnBack clears the command and closes with No. TextChanged handlers shade empty boxes light
''' yellow and blank out invalid entries, and leaving the total fare fills in the paid and base fare
''' boxes.
''' </summary>
Public Class frmNonArc
    Public bkg As clsBkg
    Public oMV As clsGlobalVars
    Private payCmd As String
    ''' <summary>
    ''' Terminates each command segment appended to payCmd.
    ''' </summary>
    Dim enditem As Char = ";"c
    ''' <summary>
    ''' Setting rebinds both binding sources to the given dataset; an empty vendor list shows a
    ''' message and sets novendors, which the caller can test before showing the form.
    ''' </summary>
    Public Property vendorsource() As DataSet1
        Get
            Return Me.DataSet11
        End Get
        Set(ByVal Value As DataSet1)
            DataSet11 = Value
            Me.TravelTypesBindingSource.DataSource = DataSet11
            Me.AVendorBindingSource1.DataSource = DataSet11
            If Me.AVendorBindingSource1.Count < 1 Then
                MsgBox("No Non ARC Air vendors found." & vbCrLf & "Add Non ARC Vendors and Try again")
                novendors = True
            End If
        End Set
    End Property
    ''' <summary>
    ''' Only the vendorsource setter sets this, so it stays False unless an empty vendor list was
    ''' bound.
    ''' </summary>
    Public novendors As Boolean
    Private Sub frmNonArc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting these from the global vars settings.
        If oMV.NonARCTT <> "" Then
            ' A numeric setting is matched against the TvlNum value. Otherwise the first entry
            ' starting with it is selected, and no match leaves nothing selected.
            If IsNumeric(oMV.NonARCTT) = True Then
                cboTT.SelectedValue = oMV.NonARCTT
            Else
                cboTT.SelectedIndex = cboTT.FindString(oMV.NonARCTT)
            End If
        End If
        ' If the stored value raises an exception it is swallowed, and the empty-text check below
        ' then falls back to Supplier.
        Try
            cboSubmit.SelectedItem = oMV.NonARCSubmit
        Catch ex As Exception

        End Try
        If cboSubmit.Text = "" Then
            cboSubmit.SelectedItem = "Supplier"
        End If
        ' Each load resets commission to zero dollars, payment to direct card and the connection
        ' to the first.
        cboPcnt.SelectedItem = "$"
        txtComm.Text = "0.00"
        cboPayMethod.SelectedItem = "CC Direct to Vendor"
        cboWhichCon.SelectedItem = "1st"
    End Sub
    ''' <summary>
    ''' Each failed check writes lblErr, focuses the control and returns without closing the dialog,
    ''' so the user can correct the field and press OK again.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' No validation for recloc, or confirmation #.
        If txtNumPax.TextLength = 0 Then
            lblErr.Text = "Number of Passengers"
            txtNumPax.Focus()
            Return
        End If
        If cboVendor.Text.Length = 0 Then
            lblErr.Text = "Carrier is required"
            cboVendor.Focus()
            Return
        End If
        If txtTotalFare.TextLength = 0 Then
            lblErr.Text = "Positive Amount is required"
            txtTotalFare.Focus()
            Return
        End If
        ' Only a negative numeric total is rejected here; zero passes.
        If txtTotalFare.Text < 0 Then
            If IsNumeric(txtTotalFare.Text) = True Then
                lblErr.Text = "Positive Amount is required"
                txtTotalFare.Focus()
                Return
            End If
        End If
        If cboTT.Text = "" Then
            lblErr.Text = "Travel Type is required"
            cboTT.Focus()
            Return
        End If
        If cboSubmit.Text = "" Then
            lblErr.Text = "Submit To is required"
            cboSubmit.Focus()
            Return
        End If
        ' A date exactly at the picker's minimum or maximum also counts as invalid.
        If dtpRcvDt.Value <= dtpRcvDt.MinDate Or dtpRcvDt.Value >= dtpRcvDt.MaxDate Then
            lblErr.Text = "Invalid Receive Date"
            dtpRcvDt.Focus()
            Return
        End If
        If cboPayMethod.Text.Length = 0 Then
            lblErr.Text = "Payment Method is required"
            cboPayMethod.Focus()
            Return
        End If
        ' Card fields are checked only while visible, which cboPayMethod_SelectedIndexChanged ties
        ' to a payment index above 1; digits-only input is enforced as the user types.
        If txtCCNum.Visible = True Then
            If txtCCType.TextLength = 0 Then
                lblErr.Text = "CC Type is required"
                txtCCType.Focus()
                Return
            End If
            If txtCCNum.TextLength = 0 Then
                lblErr.Text = "CC Number is required"
                txtCCNum.Focus()
                Return
            End If
            If txtCCNum.TextLength < 15 Then
                lblErr.Text = "Invalid CC Number"
                txtCCNum.Focus()
                Return
            End If
            If txtCCExp.TextLength <> 4 Then
                lblErr.Text = "CC Expire must be MMYY"
                txtCCExp.Focus()
                Return
            End If
        End If
        If txtNumPax.TextLength > 0 Then
            bkg.numpax = txtNumPax.Text
        Else : bkg.numpax = 0
        End If
        ' The segment number is "3" plus the first character of the connection choice, so "2nd"
        ' gives "32" and "1st" gives "31".
        If cboWhichCon.Text <> "1st" Then
            bkg.msNum = "3" & Mid(cboWhichCon.Text, 1, 1)
        Else : bkg.msNum = "31"
        End If
        If cboTT.Text <> "" Then : bkg.ttnum = cboTT.Text
        Else : bkg.ttnum = "1"
        End If
        ' The command uses the selected value, while bkg.ttnum above keeps the displayed text.
        Dim ttnum As String = cboTT.SelectedValue
        Dim invcmcmd As String
        bkg.cfm = txtRecloc.Text
        bkg.venname = cboVendor.Text
        bkg.vencode = cboVendor.SelectedValue
        bkg.rcvdate = dtpRcvDt.Value
        bkg.paytype = frmMain.msType
        If txtTaxTtl.TextLength > 0 Then
            If IsNumeric(txtTaxTtl.Text) Then
                bkg.ttltaxes = CDbl(txtTaxTtl.Text)
            End If
        End If
        ' This check comes after several bkg fields are already assigned, so those keep the new
        ' values when it returns.
        If txtPaid.Text <> "" Then
            If IsNumeric(txtPaid.Text) = False Then
                lblErr.Text = "Paid amount must be numeric"
                txtPaid.Focus()
                Return
            End If
            bkg.invtotal = CDbl(txtPaid.Text)
        End If
        If txtComm.TextLength > 0 Then
            If IsNumeric(txtComm.Text) Then
                bkg.invcomm = CDbl(txtComm.Text)
            End If
        End If
        ' A dollar selection with commission 25 yields "*CM$25", any other selection with 10
        ' yields "*CM10", and zero or negative commission adds nothing.
        If bkg.invcomm > 0 Then
            If cboPcnt.SelectedItem = "$" Then
                invcmcmd = "*CM$" & bkg.invcomm
            Else : invcmcmd = "*CM" & bkg.invcomm
            End If
        Else : invcmcmd = ""
        End If
        ' Cash and Check clear the card fields; any other selection past index 1 is treated as a
        ' card payment.
        If cboPayMethod.SelectedItem = "Cash" Then
            bkg.fop = "CASH"
            bkg.fpccstr = ""
            bkg.fpccmask = ""
            bkg.fpxp = ""
        ElseIf cboPayMethod.SelectedItem = "Check" Then
            bkg.fop = "CHECK"
            bkg.fpccstr = ""
            bkg.fpccmask = ""
            bkg.fpxp = ""
        ElseIf cboPayMethod.SelectedIndex > 1 Then
            bkg.fop = "CC"
            bkg.fpccstr = txtCCType.Text & txtCCNum.Text
            bkg.fpxp = txtCCExp.Text
        End If
        Dim v_or_s_opt As String
        ' Only CC Merchant adds " *CP4" to the payment segment.
        If cboPayMethod.SelectedItem = "CC Merchant" Then
            v_or_s_opt = " *CP4"
        Else
            v_or_s_opt = ""
        End If
        ' Keeps the first letter uppercased, so "Supplier" becomes "S".
        bkg.submitto = UCase(Mid(cboSubmit.SelectedItem.ToString, 1, 1))
        ' With segment 31, submit S and paid 250, this starts as "RM*MS31S *VC" plus vendor code,
        ' " *TT" plus travel type and " *TF250.00", using fixed-point format.
        payCmd = "RM*MS" & bkg.msNum & bkg.submitto & " *VC" & bkg.vencode & " *TT" & ttnum & " *TF" & Format(bkg.invtotal, "F") & invcmcmd
        If bkg.ttltaxes > 0 Then : payCmd &= " *TX" & bkg.ttltaxes
        End If
        If bkg.cfm <> "" Then : payCmd &= " *CF" & bkg.cfm
        End If
        payCmd &= " *NP" & bkg.numpax & " *SG"
        ' The agency-card flag goes at the end of the first segment, just before its terminator.
        If cbxUseTACC.Checked = True Then
            payCmd &= " *VRAGYCC" & enditem
        Else
            payCmd &= enditem
        End If
        ' The second segment carries the form of payment: card type and number plus expiry for
        ' cards, otherwise CASH or CHECK.
        If bkg.fop = "CC" Then
            payCmd &= "RM*MS" & bkg.msNum & " *FP" & bkg.fpccstr & " *XP" & bkg.fpxp & v_or_s_opt & enditem
        Else : payCmd &= "RM*MS" & bkg.msNum & " *FP" & bkg.fop & v_or_s_opt & enditem
        End If
        ' The literal ";" here matches enditem.
        If cbxNoRIA.Checked = False Then : payCmd &= "RIA" & Format(bkg.invtotal, "F") & "-F Air Charges;"
        End If
        ' The record-locator line is added only when not suppressed and a confirmation number was
        ' entered.
        If cbxNoRII.Checked = True Then
            'no action
        ElseIf bkg.cfm <> "" Then : payCmd &= "RII" & bkg.venname & " record locator is " & bkg.cfm & enditem
        End If
        ' The RIU line shows the card through bkg.mask_cc followed by "/" and the expiry.
        If bkg.fop = "CC" Then
            If bkg.fpccstr <> "" Then
                bkg.fpccmask = txtCCType.Text & bkg.mask_cc(txtCCNum.Text) & "/" & bkg.fpxp
            End If
            payCmd &= "RIU " & bkg.fop & " " & bkg.fpccmask & enditem
        Else
            payCmd &= "RIU " & bkg.fop & enditem
        End If
        ' The caller reads the finished command from bkg after the dialog returns OK.
        bkg.g_payCmd = payCmd
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Clearing both copies ensures the caller sees no command after a back-out.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        payCmd = ""
        bkg.g_payCmd = ""
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

    ''' <summary>
    ''' On leaving, the total is reformatted (a failed conversion leaves the text as typed), copied
    ''' to Paid, and base fare is computed; e.g. total 250 with tax 30.5 gives base 219.50, and
    ''' blank or non-numeric tax gives base equal to total.
    ''' </summary>
    Private Sub txtTotalFare_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalFare.Leave
        If txtTotalFare.TextLength > 0 Then
            Try
                txtTotalFare.Text = Format(CDbl(txtTotalFare.Text), "F")
            Catch ex As Exception
            End Try
            txtPaid.Text = txtTotalFare.Text
            If txtTaxTtl.TextLength = 0 OrElse IsNumeric(txtTaxTtl.Text) = False Then
                txtBaseFare.Text = Format(CDbl(txtTotalFare.Text) - 0, "F")
            Else
                txtBaseFare.Text = Format(CDbl(txtTotalFare.Text) - CDbl(txtTaxTtl.Text), "F")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Non-numeric text is cleared and focus returned, so the box only ever holds a number or
    ''' nothing.
    ''' </summary>
    Private Sub txtTotalFare_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalFare.TextChanged
        If txtTotalFare.TextLength = 0 Then
            txtTotalFare.BackColor = Color.LightYellow
        Else : txtTotalFare.BackColor = Color.White
        End If
        If IsNumeric(txtTotalFare.Text) = False Then
            txtTotalFare.Text = ""
            txtTotalFare.Focus()
        End If
    End Sub

    Private Sub txtBaseFare_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBaseFare.TextChanged
        If txtBaseFare.TextLength = 0 Then
            txtBaseFare.BackColor = Color.LightYellow
        Else : txtBaseFare.BackColor = Color.White
        End If
        If IsNumeric(txtBaseFare.Text) = False Then
            txtBaseFare.Text = ""
            txtBaseFare.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Index above 1 shows the card fields, and that visibility also decides whether btnOk_Click
    ''' validates them.
    ''' </summary>
    Private Sub cboPayMethod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPayMethod.SelectedIndexChanged
        If cboPayMethod.Text.Length = 0 Then
            cboPayMethod.BackColor = Color.LightYellow
        Else : cboPayMethod.BackColor = Color.White
        End If
        If cboPayMethod.SelectedIndex > 1 Then
            lblCCtype.Visible = True
            lblCCNum.Visible = True
            lblCCExp.Visible = True
            txtCCType.Visible = True
            txtCCNum.Visible = True
            txtCCExp.Visible = True
        Else
            lblCCtype.Visible = False
            lblCCNum.Visible = False
            lblCCExp.Visible = False
            txtCCType.Visible = False
            txtCCNum.Visible = False
            txtCCExp.Visible = False
        End If
    End Sub

    Private Sub txtNumPax_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNumPax.TextChanged
        If txtNumPax.TextLength = 0 Then
            txtNumPax.BackColor = Color.LightYellow
        Else : txtNumPax.BackColor = Color.White
        End If
        If IsNumeric(txtNumPax.Text) = False Then
            txtNumPax.Text = ""
            txtNumPax.Focus()
        End If
    End Sub

    Private Sub txtPaid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPaid.TextChanged
        If txtPaid.TextLength = 0 Then
            txtPaid.BackColor = Color.LightYellow
        Else : txtPaid.BackColor = Color.White
        End If
    End Sub

    Private Sub txtCCType_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCCType.TextChanged
        If txtCCType.TextLength = 0 Then
            txtCCType.BackColor = Color.LightYellow
        Else : txtCCType.BackColor = Color.White
        End If
    End Sub

    Private Sub txtCCNum_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCCNum.TextChanged
        If txtCCNum.TextLength = 0 Then
            txtCCNum.BackColor = Color.LightYellow
        Else : txtCCNum.BackColor = Color.White
        End If
        ' Any non-digit clears the whole box rather than the last character, so a pasted number
        ' with spaces is erased.
        If System.Text.RegularExpressions.Regex.IsMatch(txtCCNum.Text, "^[0-9]+\z") = False Then
            txtCCNum.Text = ""
            txtCCNum.Focus()
        End If
    End Sub

    Private Sub txtCCExp_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCCExp.TextChanged
        If txtCCExp.TextLength = 0 Then
            txtCCExp.BackColor = Color.LightYellow
        Else : txtCCExp.BackColor = Color.White
        End If
        ' Same digits-only rule for the expiry; the four-character MMYY length is only checked on
        ' OK.
        If System.Text.RegularExpressions.Regex.IsMatch(txtCCExp.Text, "^[0-9]+\z") = False Then
            txtCCExp.Text = ""
            txtCCExp.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Keeps base fare in step as tax is typed, but only while both tax and total are numeric.
    ''' </summary>
    Private Sub txtTaxTtl_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTaxTtl.TextChanged
        If txtTaxTtl.TextLength > 0 Then
            If IsNumeric(txtTaxTtl.Text) AndAlso IsNumeric(txtTotalFare.Text) Then
                txtBaseFare.Text = Format(CDbl(txtTotalFare.Text) - CDbl(txtTaxTtl.Text), "F")
            End If
        End If

    End Sub
End Class
