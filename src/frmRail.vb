''' <summary>
''' Collects a booking's passenger count, vendor, fare, taxes, receive date and payment method, and
''' checks them. On OK it copies the values into the shared bkg object and builds a
''' semicolon-separated command string, which it leaves in bkg.g_payCmd before closing with
''' DialogResult OK. Back clears that string and closes with No. Callers must set bkg and oMV, and
''' should set vendorsource, before showing the form, because Load reads oMV and OK writes to bkg.
''' The TextChanged handlers tint empty boxes light yellow and wipe invalid entries, and the payment
''' combo's index decides whether the card fields are shown and checked.
''' </summary>
Public Class frmRail

    ''' <summary>
    ''' Booking record that btnOk_Click fills and that receives the finished command in g_payCmd;
    ''' btnBack_Click clears that command.
    ''' </summary>
    Public bkg As LorneZo.clsBkg
    ''' <summary>
    ''' Settings object: Load reads NonARCTT for the default transaction type, and OK reads
    ''' SupplierCC to choose the submit target.
    ''' </summary>
    Public oMV As LorneZo.clsGlobalVars
    ''' <summary>
    ''' Command text assembled in btnOk_Click, copied into bkg.g_payCmd, and cleared by
    ''' btnBack_Click.
    ''' </summary>
    Private payCmd As String
    ''' <summary>
    ''' Set True when assigned vendor data leaves the binding source empty; the form never reads it,
    ''' so it is for the caller to check.
    ''' </summary>
    Public novendors As Boolean
    ''' <summary>
    ''' The setter rebinds the vendor binding source to the new data set; if that yields no rows, it
    ''' warns the user and sets novendors. The getter returns the same data set.
    ''' </summary>
    Public Property vendorsource() As DataSet1
        Get
            Return DataSet11
        End Get
        Set(ByVal value As DataSet1)
            DataSet11 = value
            AVendorBindingSource1.DataSource = DataSet11
            If Me.AVendorBindingSource1.Count < 1 Then
                MsgBox("No Non ARC Air vendors found." & vbCrLf & "Add Non ARC Vendors and Try again")
                Me.novendors = True
            End If
        End Set
    End Property

    ''' <summary>
    ''' Defaults are a dollar commission of 0.00 and card-direct payment. The transaction type comes
    ''' from oMV.NonARCTT in two digits (5 gives "05"), or "1" when that value is zero or less.
    ''' </summary>
    Private Sub frmNonArc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboPcnt.Text = "$"
        txtComm.Text = "0.00"
        cboPayMethod.Text = "CC Direct to Vendor"
        If oMV.NonARCTT > 0 Then
            cboTT.Text = Format(oMV.NonARCTT, "00")
        Else
            cboTT.Text = "1"
        End If

    End Sub
    ''' <summary>
    ''' Separator between the command segments built in btnOk_Click; the RIA segment writes a
    ''' literal ";" instead.
    ''' </summary>
    Private enditem As Char = ";"
    ''' <summary>
    ''' Checks the fields in order and stops at the first failure, putting a message in lblErr and
    ''' focus on that control. It then copies values into bkg, builds payCmd and closes with OK. An
    ''' invalid amount paid exits after some bkg fields have already been set.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim tmpComm As String
        Dim tmpCharge As String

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
            If txtTotalFare.Text < 0 Then
                If IsNumeric(txtTotalFare.Text) Then
                    lblErr.Text = "Positive Amount is required"
                    txtTotalFare.Focus()
                    Exit Sub
                End If
            End If
        End If
        ' Rejects a date at or beyond the picker's own MinDate or MaxDate bounds.
        If Me.dtpRcvDt.Value <= Me.dtpRcvDt.MinDate Or Me.dtpRcvDt.Value >= Me.dtpRcvDt.MaxDate Then
            lblErr.Text = "Invalid Receive Date"
            dtpRcvDt.Focus()
            Exit Sub
        End If

        If cboPayMethod.Text.Length = 0 Then
            lblErr.Text = "Payment Method is required"
            cboPayMethod.Focus()
            Exit Sub

        Else
            ' Card fields are checked only while visible, i.e. when the payment index is above 1.
            ' The number needs at least 15 characters, which txtCCNum_TextChanged limits to
            ' digits, and the expiry needs exactly 4.
            If txtCCNum.Visible Then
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
            'payment info
            If txtNumPax.TextLength > 0 Then bkg.numpax = CInt(txtNumPax.Text) Else bkg.numpax = 0
            ' Segment number is "3" plus the first character of cboWhichCon, so "2nd" gives "32";
            ' "1st" gives "31".
            If Me.cboWhichCon.Text <> "1st" Then bkg.msNum = "3" & Mid(cboWhichCon.Text, 1, 1) Else bkg.msNum = "31"
            If cboTT.Text <> "" Then bkg.ttnum = cboTT.Text Else bkg.ttnum = "1"
            bkg.cfm = txtRecloc.Text
            bkg.venname = cboVendor.Text
            bkg.vencode = cboVendor.SelectedValue
            bkg.rcvdate = dtpRcvDt.Value
            ' The pay type comes from frmMain's default instance, not from this form.
            bkg.paytype = frmMain.msType

            If txtTaxTtl.TextLength > 0 Then
                If IsNumeric(txtTaxTtl.Text) Then
                    bkg.ttltaxes = txtTaxTtl.Text
                End If
            End If

            ' Amount paid may be blank, which leaves bkg.invtotal unchanged; otherwise it must be
            ' numeric.
            If txtPaid.Text <> "" AndAlso Not IsNumeric(txtPaid.Text) Then
                lblErr.Text = "Amount Paid must be numeric"
                txtPaid.Focus()
                Exit Sub
            End If
            If txtPaid.Text <> "" Then bkg.invtotal = CDbl(txtPaid.Text)

            ' Commission is taken only when numeric. With "$" in cboPcnt, 25 becomes "*CM$25";
            ' otherwise it becomes "*CM25". Zero or less adds no token.
            If txtComm.TextLength > 0 Then If IsNumeric(txtComm.Text) Then bkg.invcomm = txtComm.Text
            If bkg.invcomm > 0 Then
                If cboPcnt.Text = "$" Then
                    tmpComm = "*CM$" & bkg.invcomm
                Else
                    tmpComm = "*CM" & bkg.invcomm
                End If
            Else
                tmpComm = ""
            End If
            ' Cash and Check clear the card fields. Any index above 1 is treated as a card,
            ' storing type and number joined, plus the expiry. Other selections leave bkg.fop as
            ' it was.
            If cboPayMethod.SelectedItem = "Cash" Then
                bkg.fop = "CASH" : bkg.fpccstr = "" : bkg.fpccmask = "" : bkg.fpxp = ""
            ElseIf cboPayMethod.SelectedItem = "Check" Then
                bkg.fop = "CHECK" : bkg.fpccstr = "" : bkg.fpccmask = "" : bkg.fpxp = ""
            ElseIf cboPayMethod.SelectedIndex > 1 Then
                bkg.fop = "CC"
                bkg.fpccstr = txtCCType.Text & txtCCNum.Text
                bkg.fpxp = txtCCExp.Text
            End If

            ' Only "CC Merchant" adds " *CP4" to the payment segment, and that also keeps submitto
            ' at "S" below.
            If cboPayMethod.SelectedItem = "CC Merchant" Then tmpCharge = " *CP4" Else tmpCharge = ""
            bkg.submitto = "S"

            ' The submit target becomes "C" only when SupplierCC is "C", the payment is a card and
            ' the method is not CC Merchant; otherwise it stays "S".
            If oMV.SupplierCC = "C" Then 'if c, then send to Concur if Payment Type is CC
                If bkg.fop = "CC" And tmpCharge = "" Then
                    bkg.submitto = "C"
                End If
            End If
            ' Example: msNum 31, submitto S, vencode V1, ttnum 1 and total 100 give "RM*MS31S
            ' *VCV1 *TT1 *TF100.00". Format "F" always writes two decimals.
            payCmd = "RM*MS" & bkg.msNum & bkg.submitto & " *VC" & bkg.vencode & " *TT" & bkg.ttnum _
                                              & " *TF" & Format(bkg.invtotal, "F") & tmpComm

            ' Taxes are appended only when positive, and the confirmation only when non-empty.
            If bkg.ttltaxes > 0 Then payCmd = payCmd & " *TX" & bkg.ttltaxes
            If bkg.cfm <> "" Then payCmd = payCmd & " *CF" & bkg.cfm

            ' The passenger count closes the first segment; the payment segment that follows
            ' reuses msNum.
            payCmd = payCmd & " *NP" & bkg.numpax & "*SG" & enditem

            If bkg.fop = "CC" Then
                payCmd = payCmd & "RM*MS" & bkg.msNum & " *FP" & bkg.fpccstr & " *XP" & bkg.fpxp & tmpCharge & enditem
            Else
                payCmd = payCmd & "RM*MS" & bkg.msNum & " *FP" & bkg.fop & tmpCharge & enditem
            End If
            ' Invoice segment holding the total and a fixed description.
            payCmd = payCmd & "RIA" & Format(bkg.invtotal, "F") & "-F" & "Non ARC Air Charges" & ";"
            If bkg.fop = "CC" Then
                ' Masked text is the card type, mask_cc of the number, "/" and the expiry. It goes
                ' in the RIU line, while the FP segment above carries the full number.
                If bkg.fpccstr <> "" Then bkg.fpccmask = txtCCType.Text & bkg.mask_cc(txtCCNum.Text) & "/" & bkg.fpxp
                payCmd = payCmd & "RIU " & bkg.fop & " " & bkg.fpccmask & enditem
            Else
                payCmd = payCmd & "RIU " & bkg.fop & enditem
            End If

            ' The caller reads the finished command from bkg.g_payCmd; setting DialogResult closes
            ' the modal form.
            bkg.g_payCmd = payCmd
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If


    End Sub

    ''' <summary>
    ''' Clears both copies of the command so the caller sees an empty string, then returns No.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        payCmd = ""
        bkg.g_payCmd = ""
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

    ''' <summary>
    ''' Rewrites the total with two decimals and copies it to the amount paid. Base fare is the
    ''' total minus tax, so 120.00 with tax 20 gives 100.00. A non-numeric tax leaves the base fare
    ''' unchanged.
    ''' </summary>
    Private Sub txtTotalFare_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotalFare.Leave
        If txtTotalFare.TextLength > 0 Then
            Try
                txtTotalFare.Text = Format(CDbl(txtTotalFare.Text), "F")
            Catch ex As Exception

            End Try
            txtPaid.Text = txtTotalFare.Text
            If txtTaxTtl.TextLength = 0 Then
                txtBaseFare.Text = Format(CDbl(txtTotalFare.Text) - 0, "F")
            ElseIf IsNumeric(txtTaxTtl.Text) Then
                txtBaseFare.Text = Format(CDbl(txtTotalFare.Text) - CDbl(txtTaxTtl.Text), "F")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Non-numeric text is cleared, which raises this handler again with empty text; on that pass
    ''' the box is only tinted yellow.
    ''' </summary>
    Private Sub txtTotalFare_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotalFare.TextChanged
        If txtTotalFare.TextLength = 0 Then
            txtTotalFare.BackColor = Color.LightYellow
        Else
            txtTotalFare.BackColor = Color.White
        End If
        If Not IsNumeric(txtTotalFare.Text) Then
            txtTotalFare.Text = ""
            txtTotalFare.Focus()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the total fare: tint when empty and clear non-numeric text.
    ''' </summary>
    Private Sub txtBaseFare_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBaseFare.TextChanged
        If txtBaseFare.TextLength = 0 Then
            txtBaseFare.BackColor = Color.LightYellow
        Else
            txtBaseFare.BackColor = Color.White
        End If
        If Not IsNumeric(txtBaseFare.Text) Then
            txtBaseFare.Text = ""
            txtBaseFare.Focus()
        Else
        End If
    End Sub


    ''' <summary>
    ''' An index above 1 shows the card labels and boxes. btnOk_Click uses that visibility to decide
    ''' whether to check card fields, so the first two items act as non-card methods.
    ''' </summary>
    Private Sub cboPayMethod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPayMethod.SelectedIndexChanged
        If cboPayMethod.Text.Length = 0 Then
            cboPayMethod.BackColor = Color.LightYellow
        Else
            cboPayMethod.BackColor = Color.White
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

    ''' <summary>
    ''' IsNumeric accepts decimals here; btnOk_Click converts the text with CInt.
    ''' </summary>
    Private Sub txtNumPax_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNumPax.TextChanged
        If txtNumPax.TextLength = 0 Then
            txtNumPax.BackColor = Color.LightYellow
        Else
            txtNumPax.BackColor = Color.White
        End If
        If Not IsNumeric(txtNumPax.Text) Then
            txtNumPax.Text = ""
            txtNumPax.Focus()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Only tints the box; the numeric check happens in btnOk_Click.
    ''' </summary>
    Private Sub txtPaid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPaid.TextChanged
        If txtPaid.TextLength = 0 Then
            txtPaid.BackColor = Color.LightYellow
        Else
            txtPaid.BackColor = Color.White
        End If

    End Sub

    Private Sub txtCCType_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCCType.TextChanged
        If txtCCType.TextLength = 0 Then
            txtCCType.BackColor = Color.LightYellow
        Else
            txtCCType.BackColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' Allows only ASCII digits; any other character clears the whole box.
    ''' </summary>
    Private Sub txtCCNum_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCCNum.TextChanged
        If txtCCNum.TextLength = 0 Then
            txtCCNum.BackColor = Color.LightYellow
        Else
            txtCCNum.BackColor = Color.White
        End If
        If Not System.Text.RegularExpressions.Regex.IsMatch(txtCCNum.Text, "^[0-9]+\z") Then
            txtCCNum.Text = ""
            txtCCNum.Focus()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Same digits-only rule for the expiry; its length of 4 is checked on OK.
    ''' </summary>
    Private Sub txtCCExp_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCCExp.TextChanged
        If txtCCExp.TextLength = 0 Then
            txtCCExp.BackColor = Color.LightYellow
        Else
            txtCCExp.BackColor = Color.White
        End If
        If Not System.Text.RegularExpressions.Regex.IsMatch(txtCCExp.Text, "^[0-9]+\z") Then
            txtCCExp.Text = ""
            txtCCExp.Focus()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the base fare as the user types, once both tax and total are numeric; total
    ''' 150.00 with tax 12.5 gives 137.50.
    ''' </summary>
    Private Sub txtTaxTtl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTaxTtl.TextChanged
        If txtTaxTtl.TextLength > 0 Then
            If IsNumeric(txtTaxTtl.Text) AndAlso IsNumeric(txtTotalFare.Text) Then
                txtBaseFare.Text = Format(CDbl(txtTotalFare.Text) - CDbl(txtTaxTtl.Text), "F")
            End If
        End If
    End Sub
End Class
