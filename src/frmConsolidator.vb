''' <summary>
''' A dialog that gathers a consolidator booking's passenger count, vendor, fares, receive date and
''' payment method, checks them, and turns them into one semicolon-separated command string stored
''' in bkg.g_payCmd. The caller must assign bkg and oMV before the form loads, because Load reads
''' oMV.DefConsolTT, and sets vendorsource and ttsource to bind the vendor and travel-type lists;
''' those setters raise novendors or nottypes when a list comes back empty. OK validates, fills bkg,
''' builds the string and returns DialogResult.OK, while Back clears the string and returns No. The
''' TextChanged handlers colour empty fields yellow and wipe input that fails their numeric or digit
''' test, and leaving the total fare fills the paid and base fare boxes.
''' </summary>
Public Class frmConsolidator

    Public bkg As clsBkg, oMV As clsGlobalVars
    ''' <summary>
    ''' payCmd is only assembled in btnOk_Click; enditem is the semicolon that closes each command
    ''' segment.
    ''' </summary>
    Dim payCmd As String, enditem As Char = ";"c
    ''' <summary>
    ''' Both flags are only ever set True here, by the property setters, so a caller reusing the
    ''' form sees them stay raised.
    ''' </summary>
    Public novendors As Boolean, nottypes As Boolean
    ''' <summary>
    ''' Both properties get and set the same DataSet11 field, so whichever was set last is what
    ''' either getter returns.
    ''' </summary>
    Public Property vendorsource() As DataSet1
        Get
            Return DataSet11
        End Get
        Set(ByVal value As DataSet1)
            DataSet11 = value
            ConBindingSource.DataSource = DataSet11
            ' An empty list still keeps the assignment; the message and flag are the only effect.
            If ConBindingSource.Count < 1 Then
                MsgBox("No Consolidator vendors found." & vbCrLf _
                & "Add Consolidator Vendors and Try again")
                novendors = True
            End If
        End Set
    End Property
    Public Property ttsource() As DataSet1
        Get
            Return DataSet11
        End Get
        Set(ByVal value As DataSet1)
            DataSet11 = value
            ttBindingSource.DataSource = DataSet11
            If ttBindingSource.Count < 1 Then
                MsgBox("No Travel Types found." & vbCrLf _
                & "Add Travel Types and Try again")
                nottypes = True
            End If
        End Set
    End Property
    Private Sub frmConsolidator_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A numeric default selects by the combo's value member, while text selects the first item
        ' starting with it; when FindString finds nothing it returns -1, which leaves no
        ' selection.
        If oMV.DefConsolTT <> "" Then
            If IsNumeric(oMV.DefConsolTT) Then
                cboTT.SelectedValue = oMV.DefConsolTT
            Else
                cboTT.SelectedIndex = cboTT.FindString(oMV.DefConsolTT)
            End If
        End If
        cboPcnt.Text = "$"
        txtComm.Text = "0.00"
        cboPayMethod.Text = "CC Direct to Vendor"
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure with a message in lblErr and focus
    ''' on that field; only after all pass is bkg filled and payCmd built.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim creditcXt As String, commdef As String, submitTopaidcc As String = ""
        If txtNumPax.TextLength = 0 Then
            lblErr.Text = "Number of Passengers"
            txtNumPax.Focus()
            Exit Sub
        End If

        If cboVendor.Text.Length = 0 Then
            lblErr.Text = "Carrier is required"
            cboVendor.Focus()
            Exit Sub
        End If

        If txtTotalFare.TextLength = 0 Then
            lblErr.Text = "Positive Amount is required"
            txtTotalFare.Focus()
            Exit Sub
        Else
            ' txtTotalFare_TextChanged already blanks non-numeric text, so a value reaching CDbl
            ' here is normally numeric and only a negative amount is rejected.
            If CDbl(txtTotalFare.Text) < 0 Then
                If IsNumeric(txtTotalFare.Text) Then
                    lblErr.Text = "Positive Amount is required"
                    txtTotalFare.Focus()
                    Exit Sub
                End If
            End If
        End If


        ' Comparisons include equality, so a picker sitting exactly on its MinDate or MaxDate is
        ' refused.
        If dtpRcvDt.Value <= dtpRcvDt.MinDate Or dtpRcvDt.Value >= dtpRcvDt.MaxDate Then
            lblErr.Text = "Invalid Receive Date"
            dtpRcvDt.Focus()
            Exit Sub
        End If
        If cboPayMethod.Text.Length = 0 Then
            lblErr.Text = "Payment Method is required"
            cboPayMethod.Focus()
            Exit Sub
        Else
            ' The card fields are only visible for payment choices past the first two, so card
            ' checks apply only then; digits-only input is enforced by the TextChanged regexes,
            ' and here length must be at least 15 for the number and exactly 4 for the expiry.
            If txtCCNum.Visible = True Then
                If txtCCType.TextLength = 0 Then
                    lblErr.Text = "CC Type is required"
                    txtCCType.Focus()
                    Exit Sub
                End If
                If txtCCNum.TextLength = 0 Then
                    lblErr.Text = "CC Number is required"
                    txtCCNum.Focus()
                    Exit Sub
                End If
                If txtCCNum.TextLength < 15 Then
                    lblErr.Text = "Invalid CC Number"
                    txtCCNum.Focus()
                    Exit Sub
                End If
                If txtCCExp.TextLength <> 4 Then
                    lblErr.Text = "CC Expire must be MMYY"
                    txtCCExp.Focus()
                    Exit Sub
                End If
            End If
        End If

        If txtNumPax.TextLength > 0 Then
            bkg.numpax = txtNumPax.Text
        Else
            bkg.numpax = 0
        End If

        ' msNum is "5" plus the first character of the choice, e.g. "2nd" gives "52" and "1st"
        ' gives "51"; an empty choice gives just "5".
        If cboWhichCon.Text <> "1st" Then
            bkg.msNum = "5" & Mid(cboWhichCon.Text, 1, 1)
        Else
            bkg.msNum = "51"
        End If

        ' With no travel type selected the number falls back to "1".
        If cboTT.SelectedIndex > -1 Then
            bkg.ttnum = cboTT.SelectedValue
        Else
            bkg.ttnum = "1"
        End If
        bkg.cfm = txtRecloc.Text
        bkg.venname = cboVendor.Text
        bkg.vencode = cboVendor.SelectedValue
        bkg.rcvdate = dtpRcvDt.Value
        bkg.paytype = frmMain.msType
        ' Tax text that is not numeric is ignored silently, leaving bkg.ttltaxes at whatever it
        ' already held.
        If txtTaxTtl.TextLength > 0 Then
            If IsNumeric(txtTaxTtl.Text) Then
                bkg.ttltaxes = txtTaxTtl.Text
            End If
        End If
        ' An empty paid box leaves bkg.invtotal unchanged rather than zeroing it.
        If txtPaid.Text <> "" Then
            If Not IsNumeric(txtPaid.Text) Then
                lblErr.Text = "Paid amount must be numeric"
                txtPaid.Focus()
                Exit Sub
            End If
            bkg.invtotal = CDbl(txtPaid.Text)
        End If
        If txtComm.TextLength > 0 Then
            If IsNumeric(txtComm.Text) Then
                bkg.invcomm = CDbl(txtComm.Text)
            End If
        End If

        ' A commission of 25 gives "*CM$25" with "$" chosen and "*CM25" otherwise; zero or less
        ' gives no commission element.
        If bkg.invcomm > 0 Then
            If cboPcnt.Text = "$" Then
                commdef = "*CM$" & bkg.invcomm
            Else
                commdef = "*CM" & bkg.invcomm
            End If
        Else
            commdef = ""
        End If

        ' If the selection matches none of these branches, bkg.fop and the card fields keep their
        ' previous values; the card branch leaves fpccmask to be set later.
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
        ' The " *CP4" suffix is added only for "CC Merchant" and is later appended to the
        ' form-of-payment segment.
        If cboPayMethod.SelectedItem = "CC Merchant" Then
            creditcXt = " *CP4"
        Else
            creditcXt = ""
        End If


        ' Look for Override to submit
        bkg.submitto = "S" ' set default to S for Supplier
        ' A card payment that is not "CC Merchant" switches submission to C only when
        ' oMV.SupplierCC is "C".
        If oMV.SupplierCC = "C" Then ' Default for Consolidator Submission if not Supplier
            If bkg.fop = "CC" And creditcXt = "" Then ' Agency CC used
                bkg.submitto = "C"
            End If
        End If
        ' A choice in Override Submit To replaces the default by its first letter: S or C.
        If cboSubmit.Text <> "" Then bkg.submitto = UCase(Mid(cboSubmit.Text, 1, 1))


        ' When the agency card is used and there is commission, the first segment is forced to S
        ' with "*CM0", and a second segment further down carries the commission.
        If cbxUseTACC.Checked = True Then
            submitTopaidcc = " *VRAGYCC "
            If bkg.invcomm > 0 Then
                payCmd = "RM*MS" & bkg.msNum & "S " _
                    & "*RM" & bkg.paytype & " *VC" & bkg.vencode _
                    & " *TT" & bkg.ttnum & " *TF" & Format(bkg.invtotal, "F") & "*CM0"
            Else
                ' Without commission, the agency-card case builds the same first segment as the
                ' normal path, only adding " *VRAGYCC " at its end.
                payCmd = "RM*MS" & bkg.msNum & bkg.submitto & " *RM" & bkg.paytype _
            & " *VC" & bkg.vencode & " *TT" & bkg.ttnum _
            & " *TF" & Format(bkg.invtotal, "F") & commdef
            End If
        Else
            submitTopaidcc = ""
            payCmd = "RM*MS" & bkg.msNum & bkg.submitto & " *RM" & bkg.paytype _
            & " *VC" & bkg.vencode & " *TT" & bkg.ttnum _
            & " *TF" & Format(bkg.invtotal, "F") & commdef
        End If

        ' Taxes are added only when positive and the record locator only when not empty.
        If bkg.ttltaxes > 0 Then payCmd = payCmd & " *TX" & bkg.ttltaxes
        If bkg.cfm <> "" Then payCmd = payCmd & " *CF" & bkg.cfm
        payCmd = payCmd & " *NP" & bkg.numpax & "*SG" & submitTopaidcc & enditem
        ' The second segment holds the form of payment: for cards, type plus number after *FP and
        ' the four-character expiry after *XP.
        If bkg.fop = "CC" Then
            payCmd = payCmd & "RM*MS" & bkg.msNum & " *FP" & bkg.fpccstr _
                  & " *XP" & bkg.fpxp & creditcXt & enditem
        Else
            payCmd = payCmd & "RM*MS" & bkg.msNum & " *FP" & bkg.fop & creditcXt & enditem
        End If
        If cbxUseTACC.Checked = True Then
            If bkg.invcomm > 0 Then
                ' The string msNum is added to 1 numerically, so "51" yields a segment numbered
                ' 52, submitted as C, with a zero fare and the commission element.
                payCmd = payCmd & "RM*MS" & Format(CInt(bkg.msNum + 1), "0") & "C " _
                & "*VC" & bkg.vencode & " *TT" & bkg.ttnum _
                & " *TF0.00" & commdef
                If bkg.cfm <> "" Then payCmd = payCmd & " *CF" & bkg.cfm
                payCmd = payCmd & " *NP" & bkg.numpax & "*SG" & submitTopaidcc & enditem

            End If
        End If
        ' Format "F" gives two decimals, so an invtotal of 1234.5 writes "RIA1234.50-F Air
        ' Charges;" followed by a negative line of the same amount naming the payment type.
        payCmd = payCmd & "RIA" & Format(bkg.invtotal, "F") & "-F Air Charges;"

        payCmd = payCmd & "RIA -" & Format(bkg.invtotal, "F") & "-F" & bkg.invtype _
        & " Paid by " & bkg.fop
        payCmd = payCmd & " on " & Format(bkg.rcvdate, "MMMM d yyyy") & enditem
        If bkg.fop = "CC" Then
            ' The masked card text is type, mask_cc of the number, "/" and expiry; it is only
            ' rebuilt when a card string exists.
            If bkg.fpccstr <> "" Then bkg.fpccmask = txtCCType.Text & bkg.mask_cc(txtCCNum.Text) _
            & "/" & bkg.fpxp
            payCmd = payCmd & "RIU " & bkg.fop & " " & bkg.fpccmask & enditem
        Else
            payCmd = payCmd & "RIU " & bkg.fop & enditem
        End If
        ' The finished string is handed back through bkg.g_payCmd for the caller to read after the
        ' dialog closes.
        bkg.g_payCmd = payCmd

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' Clearing both copies keeps a cancelled dialog from leaving an earlier command behind.
        payCmd = ""
        bkg.g_payCmd = ""
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

    ''' <summary>
    ''' Reformatting errors are swallowed, leaving the text as typed; the total is copied to paid
    ''' and the base is total minus tax, e.g. 500 and 45.20 give 454.80, or the total itself when
    ''' tax is not numeric.
    ''' </summary>
    Private Sub txtTotalFare_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotalFare.Leave
        If txtTotalFare.TextLength > 0 Then
            Try
                txtTotalFare.Text = Format(CDbl(txtTotalFare.Text), "F")
            Catch ex As Exception
            End Try
            txtPaid.Text = txtTotalFare.Text
            If Not IsNumeric(txtTaxTtl.Text) Then
                txtBaseFare.Text = Format(CDbl(txtTotalFare.Text) - 0, "F")
            Else
                txtBaseFare.Text = Format(CDbl(txtTotalFare.Text) - CDbl(txtTaxTtl.Text), "F")
            End If
        End If
    End Sub

    Private Sub txtTotalFare_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotalFare.TextChanged
        If txtTotalFare.TextLength = 0 Then
            txtTotalFare.BackColor = Color.LightYellow
        Else
            txtTotalFare.BackColor = Color.White
        End If
        ' An entry that is not yet numeric is wiped at once and focus returned, so only numeric
        ' text stays in the box.
        If Not (IsNumeric(txtTotalFare.Text)) Then
            txtTotalFare.Text = ""
            txtTotalFare.Focus()
        End If
    End Sub

    Private Sub txtBaseFare_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBaseFare.TextChanged
        If txtBaseFare.TextLength = 0 Then
            txtBaseFare.BackColor = Color.LightYellow
        Else
            txtBaseFare.BackColor = Color.White
        End If
        ' The base fare gets the same wipe on non-numeric text, which the Leave and tax handlers
        ' then overwrite with a computed value.
        If Not (IsNumeric(txtBaseFare.Text)) Then
            txtBaseFare.Text = ""
            txtBaseFare.Focus()
        End If
    End Sub

    Private Sub cboPayMethod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPayMethod.SelectedIndexChanged
        If cboPayMethod.Text.Length = 0 Then
            cboPayMethod.BackColor = Color.LightYellow
        Else
            cboPayMethod.BackColor = Color.White
        End If
        ' Index 0 and 1 hide the card fields; any later choice shows them, which is what turns on
        ' the card checks in btnOk_Click.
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
        Else
            txtNumPax.BackColor = Color.White
        End If
        ' A non-numeric passenger count is wiped, so btnOk_Click only sees a number or empty text.
        If Not (IsNumeric(txtNumPax.Text)) Then
            txtNumPax.Text = ""
            txtNumPax.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Only the colour changes here; the numeric check on paid happens in btnOk_Click.
    ''' </summary>
    Private Sub txtPaid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPaid.TextChanged
        If txtPaid.TextLength = 0 Then
            txtPaid.BackColor = Color.LightYellow
        Else
            txtPaid.BackColor = Color.White
        End If
    End Sub
    Private Sub txtCCType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCCType.TextChanged
        If txtCCType.TextLength = 0 Then
            txtCCType.BackColor = Color.LightYellow
        Else
            txtCCType.BackColor = Color.White
        End If
    End Sub

    Private Sub txtCCNum_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCCNum.TextChanged
        If txtCCNum.TextLength = 0 Then
            txtCCNum.BackColor = Color.LightYellow
        Else
            txtCCNum.BackColor = Color.White
        End If
        ' The pattern allows only digits to the very end, so any other character clears the whole
        ' number.
        If Not (System.Text.RegularExpressions.Regex.IsMatch(txtCCNum.Text, "^[0-9]+\z")) Then
            txtCCNum.Text = ""
            txtCCNum.Focus()
        End If
    End Sub

    Private Sub txtCCExp_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCCExp.TextChanged
        If txtCCExp.TextLength = 0 Then
            txtCCExp.BackColor = Color.LightYellow
        Else
            txtCCExp.BackColor = Color.White
        End If
        ' Only digits pass; the four-character MMYY length is checked later in btnOk_Click.
        If Not (System.Text.RegularExpressions.Regex.IsMatch(txtCCExp.Text, "^[0-9]+\z")) Then
            txtCCExp.Text = ""
            txtCCExp.Focus()
        End If
    End Sub

    Private Sub txtTaxTtl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTaxTtl.TextChanged
        ' Base fare is recomputed only when both tax and total are numeric, using the same
        ' subtraction as txtTotalFare_Leave.
        If txtTaxTtl.TextLength > 0 Then
            If IsNumeric(txtTaxTtl.Text) AndAlso IsNumeric(txtTotalFare.Text) Then
                txtBaseFare.Text = Format(CDbl(txtTotalFare.Text) - CDbl(txtTaxTtl.Text), "F")
            End If
        End If
    End Sub
End Class
