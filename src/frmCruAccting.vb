' Collects the accounting details for a cruise booking and turns them into one command string of
' semicolon-terminated remark entries, which it hands back through bkg.g_payCmd. Load first calls
' get_vars, which copies the shared booking object bkg into the controls. get_vars also shows the
' final-payment fields only for the "AddDep" invoice type, and the payment-method handler shows
' either the card fields or the pay date. The TextChanged handlers give empty required boxes a
' light yellow background. Changes to the total price keep the final amount equal to what remains
' of bkg.finalamt. btnOK checks the fields in a fixed order, writes them back into bkg and builds
' a one-block or two-block command, while btnBack clears the command and returns No.
Imports System.Windows.Forms
Public Class frmCruAccting
    ''' <summary>
    ''' Ends every entry of the command string, so the receiver can split the command back into its
    ''' separate remark lines.
    ''' </summary>
    Private Const enditem As String = ";"
    ''' <summary>
    ''' payCmd is the command being built by btnOK and cleared by btnBack; msNum2 holds the second
    ''' block number used only when the agency card option is checked.
    ''' </summary>
    Private payCmd, msNum2 As String

    ''' <summary>
    ''' Exposes the form's DataSet1; assigning a new one also rebinds CVendorBindingSource to it, so
    ''' the bound data follows the new dataset.
    ''' </summary>
    Public Property cruisesource As DataSet1
        Get
            Return Me.DataSet1
        End Get
        Set(ByVal value As DataSet1)
            Me.DataSet1 = value
            Me.CVendorBindingSource.DataSource = Me.DataSet1
        End Set
    End Property

    ''' <summary>
    ''' Runs get_vars before the booking values are copied in, so the controls get defaults first
    ''' and are then overwritten with whatever bkg already holds.
    ''' </summary>
    Private Sub frmCruAccting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        get_vars()

        lblITVar.Text = bkg.invtype

        ' The Try/Catch leaves the picker at its default when the stored date cannot be assigned,
        ' for example when it lies outside MinDate/MaxDate.
        If (bkg.depdate <> "#12:00:00 AM#") Then
            Try
                dtpDep.Value = bkg.depdate
            Catch ex As Exception

            End Try
        End If
        If (bkg.retdate <> "#12:00:00 AM#") Then
            Try
                dtpRet.Value = bkg.retdate
            Catch ex As Exception

            End Try
        End If
        If (bkg.vencode <> "") Then
            cboCruiseLine.SelectedValue = bkg.vencode
        End If
        ' A zero passenger count leaves the box empty, so the yellow marker and the btnOK check
        ' make the user enter a count.
        If (bkg.numpax > 0) Then
            txtNumPax.Text = bkg.numpax
        End If
        If (bkg.cfm <> "") Then
            txtConf.Text = bkg.cfm
        End If
        If (bkg.itin <> "") Then
            txtSegCity.Text = bkg.itin
        End If
        ' Load runs this after get_vars, so this decides the final-field visibility. Only for
        ' AddDep are the final fields shown, and btnOK then requires a final amount and
        ' a final due date.
        If bkg.invtype <> "AddDep" Then
            lblFamt.Visible = False
            lblFD.Visible = False
            txtFA.Visible = False
            dtpFD.Visible = False
        Else
            lblFamt.Visible = True
            lblFC.Visible = True
            lblFD.Visible = True
            txtFA.Visible = True
            txtFC.Visible = True
            dtpFD.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Moves the shared booking state into the controls and derives bkg.msNum from the cruise
    ''' selector; it reads bkg and frmMain.msType and writes only bkg.invtype and bkg.msNum.
    ''' </summary>
    Sub get_vars()
        lblMsType.Text = frmMain.msType
        lblITVar.Text = bkg.invtype
        ' Setting index 0 raises cboPayMethod_SelectedIndexChanged, which hides the card fields
        ' and shows the pay date until the stored form of payment below says otherwise.
        cboPayMethod.SelectedIndex = 0

        ' Writes back the same value it just showed, so bkg.invtype is unchanged here.
        bkg.invtype = lblITVar.Text
        If (bkg.vencode <> "") Then
            cboCruiseLine.SelectedValue = bkg.vencode
        End If
        ' For an additional deposit, the stored final amount, final commission and final due date
        ' are prefilled. Commission is forced to 0.00 and locked, so the deposit itself carries no
        ' commission.
        If bkg.invtype = "AddDep" Then
            lblFamt.Visible = True
            lblFC.Visible = True
            lblFD.Visible = True
            txtFA.Visible = True
            txtFA.Text = Format(bkg.finalamt, "F")
            txtFC.Visible = True
            txtFC.Text = Format(bkg.finalcomm, "F")
            dtpFD.Visible = True
            ' The range check is needed because a DateTimePicker throws when Value is set outside
            ' MinDate..MaxDate; the picker keeps its current date in that case.
            If ((bkg.fpdate >= dtpFD.MinDate) And (bkg.fpdate <= dtpFD.MaxDate)) Then
                dtpFD.Value = bkg.fpdate
            End If
            txtComm.Text = "0.00"
            txtComm.Enabled = False
        Else
            txtComm.Enabled = True
            lblFamt.Visible = False
            lblFC.Visible = False
            lblFD.Visible = False
            txtFA.Visible = False
            txtFC.Visible = False
            dtpFD.Visible = False
            ' Stored final figures are copied into empty boxes only, so text already typed is not
            ' overwritten.
            If (txtTtlPrice.TextLength = 0) Then
                If (bkg.finalamt > 0) Then
                    txtTtlPrice.Text = Format(bkg.finalamt, "F")
                End If
            End If
            If (txtComm.TextLength = 0) Then
                If (bkg.finalcomm > 0) Then
                    txtComm.Text = Format(bkg.finalcomm, "F")
                End If
            End If
        End If

        lblWhichCru.Text = "Cruise on this PNR"
        bkg.msNum = "91"
        ' Uses the same rule as cboWhichCru_SelectedIndexChanged, so the block number is right
        ' even if the selector never changes. "1st" keeps 91, while "2nd" takes its leading digit
        ' 2 and gives 93.
        If (cboWhichCru.SelectedItem <> "1st") Then
            bkg.msNum = bkg.msNum + CInt(Mid(cboWhichCru.SelectedItem, 1, 1))
        End If

        ' Setting Text to a list entry can change the selected index and raise the visibility
        ' handler, which is how "CC Direct to Vendor" makes the card fields appear.
        If bkg.fop = "CHECK" Then
            cboPayMethod.Text = "CHECK"
        Else
            If bkg.fop = "CASH" Then
                cboPayMethod.Text = "CASH"
            Else
                If bkg.fop = "CC" Then
                    cboPayMethod.Text = "CC Direct to Vendor"
                    ' The stored card string is the two-character type followed by the number. For
                    ' example, "AB123456" splits into "AB" and "123456".
                    txtCCType.Text = Mid(bkg.fpccstr, 1, 2)
                    txtCCNum.Text = Mid(bkg.fpccstr, 3, Len(bkg.fpccstr) - 2)
                    txtCCExp.Text = bkg.fpxp
                End If
            End If
        End If

        If (bkg.grpinvcode <> "") Then
            cboGroup.Text = bkg.grpinvcode
        End If

    End Sub

    ''' <summary>
    ''' The checks run top to bottom and stop at the first failure, which shows its message in
    ''' lblErr and focuses the offending control. Nothing in bkg is changed until every check has
    ''' passed.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click


        If (dtpDep.Value <= dtpDep.MinDate Or dtpDep.Value >= dtpDep.MaxDate) Then
            lblErr.Text = "Invalid Departure Date"
            dtpDep.Focus()
            Exit Sub
        End If
        If (dtpRet.Value <= dtpRet.MinDate Or dtpRet.Value >= dtpRet.MaxDate) Then
            lblErr.Text = "Invalid Return Date"
            dtpRet.Focus()
            Exit Sub
        End If
        If (txtNumPax.TextLength = 0) Then
            lblErr.Text = "Number of Passengers"
            txtNumPax.Focus()
            Exit Sub
        End If
        If (cboCruiseLine.Text.Length = 0) Then
            lblErr.Text = "Cruise Line is required"
            cboCruiseLine.Focus()
            Exit Sub
        End If
        ' The embarkation city must be exactly three characters; the value is then used as both
        ' segcity and itin.
        If (txtSegCity.TextLength <> 3) Then
            lblErr.Text = "Invalid Embarkation City"
            txtSegCity.Focus()
            Exit Sub
        End If
        If (txtConf.TextLength = 0) Then
            lblErr.Text = "Confirmation number required"
            txtConf.Focus()
            Exit Sub
        End If
        If (txtTtlPrice.TextLength = 0) Then
            lblErr.Text = "Positive Amount is required"
            txtTtlPrice.Focus()
            Exit Sub
        End If
        ' The text is converted to a number for this comparison, so "-5" is rejected and "0"
        ' passes.
        If (txtTtlPrice.Text < 0) Then
            lblErr.Text = "Positive Amount is required"
            txtTtlPrice.Focus()
            Exit Sub
        End If
        If (txtComm.TextLength = 0) Then
            lblErr.Text = "Commission is required"
            txtComm.Focus()
            Exit Sub
        End If
        If (bkg.invtype = "Final" Or bkg.invtype = "Full") Then
            ' Only final or full payments ask about low commission. Any value below 1, such as
            ' 0.50, prompts, and the No button is the default, so pressing Enter returns to the
            ' commission box.
            If txtComm.Text < 1 Then
                If (MessageBox.Show("Commission is zero on final payment. Is this correct?", "Zero Commission", _
                                    MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) _
                    = DialogResult.No) Then
                    txtComm.Focus()
                    Exit Sub
                End If
            End If
        End If

        If (dtpRcvDt.Value <= dtpRcvDt.MinDate Or dtpRcvDt.Value >= dtpRcvDt.MaxDate) Then
            lblErr.Text = "Invalid Receive Date"
            dtpRcvDt.Focus()
            Exit Sub
        End If
        If (cboPayMethod.Text.Length = 0) Then
            lblErr.Text = "Payment Method is required"
            cboPayMethod.Focus()
            Exit Sub
        End If

        ' The card fields are visible only when the payment method index is above 1, so these
        ' checks apply only to card payments. The number needs at least 15 characters and the
        ' expiry exactly four, as MMYY.
        If (txtCCNum.Visible) Then
            If (txtCCType.TextLength = 0) Then
                lblErr.Text = "CC Type is required"
                txtCCType.Focus()
                Exit Sub
            End If
            If (txtCCNum.TextLength = 0) Then
                lblErr.Text = "CC Number is required"
                txtCCNum.Focus()
                Exit Sub
            End If
            If (txtCCNum.TextLength < 15) Then
                lblErr.Text = "Invalid CC Number"
                txtCCNum.Focus()
                Exit Sub
            End If
            If (txtCCExp.TextLength <> 4) Then
                lblErr.Text = "CC Expire must be MMYY"
                txtCCExp.Focus()
                Exit Sub
            End If
        End If
        ' txtFA and txtFC are visible only for "AddDep", so a final amount, final due date and
        ' final commission are required just in that case.
        If (txtFA.Visible) Then
            If (txtFA.TextLength = 0) Then
                lblErr.Text = "Final Amount is rquired"
                txtFA.Focus()
                Exit Sub
            End If
            If (dtpFD.Value <= dtpFD.MinDate Or dtpFD.Value >= dtpFD.MaxDate) Then
                lblErr.Text = "Invalid Final Due Date"
                dtpFD.Focus()
                Exit Sub
            End If
        End If
        If (txtFC.Visible) Then
            If (txtFC.TextLength = 0) Then
                lblErr.Text = "Final Commission is required"
                txtFC.Focus()
                Exit Sub
            End If
        End If


        If (txtNumPax.TextLength > 0) Then
            bkg.numpax = txtNumPax.Text
        Else
            bkg.numpax = 0
        End If

        ' The dates are taken from the pickers' displayed text, not from Value. Nights are the
        ' whole-day difference: a departure on the 10th and a return on the 17th give numnts 7.
        bkg.depdate = CDate(dtpDep.Text)
        bkg.retdate = CDate(dtpRet.Text)
        bkg.segcity = txtSegCity.Text
        bkg.itin = bkg.segcity
        bkg.cfm = txtConf.Text
        bkg.cruiseline = cboCruiseLine.Text
        bkg.vencode = cboCruiseLine.SelectedValue
        bkg.numnts = DateDiff(DateInterval.Day, bkg.depdate, bkg.retdate)

        bkg.rcvdate = dtpRcvDt.Value
        bkg.duedate = dtpPayDate.Value
        ' The payment type written into the command comes from frmMain.msType, the same value
        ' shown in lblMsType.
        bkg.paytype = frmMain.msType

        If (txtTtlPrice.Text <> "") Then
            bkg.invtotal = txtTtlPrice.Text
        End If
        If (txtComm.TextLength > 0) Then
            bkg.invcomm = txtComm.Text
        End If

        ' Final values are copied only when their boxes hold text, so for other invoice types bkg
        ' keeps whatever final amount, date and commission it already had.
        If (txtFA.Text <> "") Then
            bkg.finalamt = CDbl(txtFA.Text)
            bkg.fpdate = dtpFD.Value
        End If
        If (txtFC.Text <> "") Then
            bkg.finalcomm = txtFC.Text
        End If

        ' Cash and check clear all stored card data. Any index above 1 is treated as a card, the
        ' same threshold that shows the card fields, and it rebuilds fpccstr as type plus number.
        If (cboPayMethod.SelectedItem = "Cash") Then
            bkg.fop = "CASH"
            bkg.fpccstr = ""
            bkg.fpccmask = ""
            bkg.fpxp = ""
        Else
            If (cboPayMethod.SelectedItem = "Check") Then
                bkg.fop = "CHECK"
                bkg.fpccstr = ""
                bkg.fpccmask = ""
                bkg.fpxp = ""
            Else
                If (cboPayMethod.SelectedIndex > 1) Then
                    bkg.fop = "CC"
                    bkg.fpccstr = txtCCType.Text + txtCCNum.Text
                    bkg.fpxp = txtCCExp.Text
                End If
            End If
        End If

        Dim s1 As String
        ' Only the "CC Merchant" entry appends "*CP4" to the card expiry in the form-of-payment
        ' remark.
        If (cboPayMethod.SelectedItem = "CC Merchant") Then
            s1 = "*CP4"
        Else
            s1 = ""
        End If

        ' The submit code is "S" unless the vendor's SupplierCC flag is "C" and a card pays a full
        ' or final invoice. For example, CC plus "Final" gives "C", while CHECK plus "Final" stays
        ' "S".
        bkg.submitto = "S"
        If (oMV.SupplierCC = "C") Then
            If ((bkg.fop <> "CHECK") And (bkg.fop <> "CASH")) Then
                If ((bkg.invtype = "Full") Or (bkg.invtype = "Final")) Then
                    bkg.submitto = "C"
                End If
            End If
        End If

        ' With the box unchecked, one block is built: the main remark, a form-of-payment remark,
        ' an optional final-payment remark, and the receipt lines. With msNum "91" and submit code
        ' "S", the command starts "RM*MS91S *RM".
        If (Not cbxUseTACC.Checked) Then
            ' not using TACC associate's CC
            payCmd = "RM*MS" & bkg.msNum & bkg.submitto & " *RM" & bkg.paytype & " *VC" & bkg.VenCode & _
                " *TT" & bkg.ttnum & " *TF" & Format(bkg.invtotal, "F") & " *CM$" & Format(bkg.invcomm, "F")
            payCmd = payCmd & " *IT" & bkg.itin & " *SD" & Format(bkg.depdate, "ddMMMyy") & _
                " *ED" & Format(bkg.retdate, "ddMMMyy") & " *CF" & bkg.cfm & " *NP" & bkg.numpax & enditem
            ' Card payments record the card string and expiry; cash and check record the pay-by
            ' date from dtpPayDate instead.
            If (bkg.fop = "CC") Then
                payCmd = payCmd & "RM*MS" & bkg.msNum & " *FP" & bkg.fpccstr & " *XP" & bkg.fpxp & s1 & enditem
            Else
                payCmd = payCmd & "RM*MS" & bkg.msNum & " *FP" & bkg.fop & " *PD" & Format(bkg.duedate, "ddMMMyy") & enditem
            End If
            ' An additional deposit adds a remark with the final amount, commission and due date,
            ' plus an itinerary line telling the traveller when the final payment is due.
            If (bkg.invtype = "AddDep") Then
                payCmd = payCmd & "RM*MS" & bkg.msNum & "*FA" & Format(bkg.finalamt, "F") & _
                    " *FC" & Format(bkg.finalcomm, "F") & " *FD" & Format(bkg.fpdate, "ddMMMyy") & enditem
                payCmd = payCmd & "RIIFinal Payment of $" & Format(bkg.finalamt, "F") & " is due by " & Format(bkg.fpdate, "MMMM d, yyyy") & enditem
            End If

            payCmd = payCmd & "RIA -" & Format(bkg.invtotal, "F") & "-M" & bkg.invtype & " Paid by " & bkg.fop
            payCmd = payCmd & " on " & Format(bkg.rcvdate, "MMMM d yyyy") & enditem
            ' The card line shows fpccmask, built here from the type, the bkg.mask_cc result for
            ' the number, and the expiry. The full number stays only in the *FP remark.
            If (bkg.fop = "CC") Then
                If (bkg.fpccstr <> "") Then
                    bkg.fpccmask = txtCCType.Text + bkg.mask_cc(txtCCNum.Text) + "/" + bkg.fpxp
                End If
                payCmd = payCmd & "RIU " & bkg.fop & " " & bkg.fpccmask & enditem
            Else
                payCmd = payCmd & "RIU " & bkg.fop & enditem
            End If
        Else
            ' now deal with using travel agency CC
            ' this invloves two mods
            ' the first is from the travel agency to the vendor as an unpaid balance
            ' the second is from the vendor to the vendor as a payment from the travel agency's CC
            payCmd = payCmd & "RM*MS" & bkg.msNum & "S *RM" & bkg.paytype & " *VC" & bkg.VenCode & _
                " *TT" & bkg.ttnum & " *TF" & Format(bkg.invtotal, "F") & " *CM$0.00 *VRAGYCC "
            payCmd = payCmd & " *IT" & bkg.itin & " *SD" & Format(bkg.depdate, "ddMMMyy") & _
                " *ED" & Format(bkg.retdate, "ddMMMyy") & " *CF" & bkg.cfm & " *NP" & bkg.numpax & enditem
            If (bkg.fop = "CC") Then
                payCmd = payCmd & "RM*MS" & bkg.msNum & " *FP" & bkg.fpccstr & " *XP" & bkg.fpxp & s1 & enditem
            Else
                payCmd = payCmd & "RM*MS" & bkg.msNum & " *FP" & bkg.fop & " *PD" & Format(bkg.duedate, "ddMMMyy") & enditem
            End If
            If (bkg.invtype = "AddDep") Then
                payCmd = payCmd & "RM*MS" & bkg.msNum & "*FA" & Format(bkg.finalamt, "F") & _
                    " *FC" & Format(bkg.finalcomm, "F") & " *FD" & Format(bkg.fpdate, "ddMMMyy") & enditem
                payCmd = payCmd & "RIIFinal Payment of $" & Format(bkg.finalamt, "F") & " is due by " & Format(bkg.fpdate, "MMMM d, yyyy") & enditem
            End If

            payCmd = payCmd & "RIA -" & Format(bkg.invtotal, "F") & "-M" & bkg.invtype & " Paid by " & bkg.fop
            payCmd = payCmd & " on " & Format(bkg.rcvdate, "MMMM d yyyy") & enditem

            ' The second block number is the first plus one. For example, "91" gives "92", and it
            ' is sent with code "C", total 0.00 and the full commission, so the commission is
            ' booked separately from the fare.
            msNum2 = Format(CInt(bkg.msNum) + 1, "#")
            payCmd = payCmd & "RM*MS" & msNum2 & "C *RM" & bkg.paytype & " *VC" & bkg.VenCode & _
               " *TT" & bkg.ttnum & " *TF0.00 *CM$" & Format(bkg.invcomm, "F") & " *VRAGYCC"
            payCmd = payCmd & " *IT" & bkg.itin & " *SD" & Format(bkg.depdate, "ddMMMyy") & _
                " *ED" & Format(bkg.retdate, "ddMMMyy") & " *CF" & bkg.cfm & " *NP" & bkg.numpax & enditem


        End If
        ' The caller reads the result from bkg.g_payCmd. Setting DialogResult on a modal form
        ' closes it and returns OK.
        bkg.g_payCmd = payCmd
        Me.DialogResult = DialogResult.OK

    End Sub


    ''' <summary>
    ''' Clears both the local and the shared command, so a caller that checks g_payCmd sees nothing
    ''' to send, and returns No.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        payCmd = ""
        bkg.g_payCmd = ""
        Me.DialogResult = DialogResult.No
    End Sub

    ''' <summary>
    ''' An empty price sends focus back, so the user cannot leave the box blank. With final fields
    ''' shown, the final amount becomes what remains: finalamt 1000 and a price of 250 give 750.00.
    ''' </summary>
    Private Sub txtTtlPrice_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTtlPrice.Leave
        If (txtTtlPrice.TextLength = 0) Then
            txtTtlPrice.Focus()
            Exit Sub
        End If
        If (txtFA.Visible) Then
            Dim s1 As String
            s1 = Format(txtTtlPrice.Text, "F")
            ' this is the partial ie first of 2 payments
            txtFA.Text = Format(bkg.finalamt - txtTtlPrice.Text, "F")
        End If
    End Sub

    ''' <summary>
    ''' While typing, the final amount is recalculated unformatted and only when it already holds
    ''' text and finalamt is positive. Clearing the price restores the full stored final amount, and
    ''' the Leave handler formats the value afterwards.
    ''' </summary>
    Private Sub txtTtlPrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTtlPrice.TextChanged
        If (txtTtlPrice.TextLength > 0) Then
            txtTtlPrice.BackColor = System.Drawing.Color.White
            If (txtFA.Visible = True) Then
                If (txtFA.TextLength > 0) Then
                    If (bkg.finalamt > 0) Then
                        txtFA.Text = bkg.finalamt - txtTtlPrice.Text
                    End If
                End If
            End If
        Else
            txtTtlPrice.BackColor = System.Drawing.Color.LightYellow
            If (txtFA.Visible) Then
                If (bkg.finalamt > 0) Then
                    txtFA.Text = Format(bkg.finalamt, "F")
                End If
            End If
        End If
    End Sub

    Private Sub txtFA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFA.TextChanged
        If (txtFA.TextLength > 0) Then
            txtFA.BackColor = System.Drawing.Color.White
        Else
            txtFA.BackColor = System.Drawing.Color.LightYellow
        End If
    End Sub
    Private Sub txtFC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFC.TextChanged
        If (txtFC.TextLength > 0) Then
            txtFC.BackColor = System.Drawing.Color.White
        Else
            txtFC.BackColor = System.Drawing.Color.LightYellow
        End If
    End Sub

    Private Sub txtCCType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCCType.TextChanged
        If (txtCCType.TextLength > 0) Then
            txtCCType.BackColor = System.Drawing.Color.White
        Else
            txtCCType.BackColor = System.Drawing.Color.LightYellow
        End If
    End Sub

    Private Sub txtCCNum_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCCNum.TextChanged
        If (txtCCNum.TextLength > 0) Then
            txtCCNum.BackColor = System.Drawing.Color.White
        Else
            txtCCNum.BackColor = System.Drawing.Color.LightYellow
        End If
    End Sub
    Private Sub txtCCExp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCCExp.TextChanged
        If (txtCCExp.TextLength > 0) Then
            txtCCExp.BackColor = System.Drawing.Color.White
        Else
            txtCCExp.BackColor = System.Drawing.Color.LightYellow
        End If
    End Sub
    Private Sub dtpFD_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpFD.ValueChanged
        If (dtpFD.Visible) Then
        End If
    End Sub


    ''' <summary>
    ''' Index above 1 means a card: the card boxes appear and the pay-by date is hidden, since card
    ''' entries carry an expiry instead of a due date.
    ''' </summary>
    Private Sub cboPayMethod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPayMethod.SelectedIndexChanged
        If (cboPayMethod.SelectedIndex > 1) Then
            lblCCtype.Visible = True
            lblCCNum.Visible = True
            lblCCExp.Visible = True
            txtCCType.Visible = True
            txtCCNum.Visible = True
            txtCCExp.Visible = True
            lblPayDt.Visible = False
            dtpPayDate.Visible = False
        Else
            lblCCtype.Visible = False
            lblCCNum.Visible = False
            lblCCExp.Visible = False
            txtCCType.Visible = False
            txtCCNum.Visible = False
            txtCCExp.Visible = False
            lblPayDt.Visible = True
            dtpPayDate.Visible = True
        End If
    End Sub

    Private Sub cboPayMethod_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPayMethod.TextChanged
        If (cboPayMethod.Text.Length = 0) Then
            cboPayMethod.BackColor = System.Drawing.Color.LightYellow
        Else
            cboPayMethod.BackColor = System.Drawing.Color.White
        End If
    End Sub

    ''' <summary>
    ''' Resetting to 91 before adding keeps repeated selections from piling up, and the Nothing
    ''' guard covers a selection event raised before bkg exists.
    ''' </summary>
    Private Sub cboWhichCru_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboWhichCru.SelectedIndexChanged
        If bkg IsNot Nothing Then bkg.msNum = "91"
        If (cboWhichCru.SelectedItem <> "1st") Then
            ' This adds the digit to the base block number 91.
            bkg.msNum = bkg.msNum + CInt(Mid(cboWhichCru.SelectedItem, 1, 1))
        End If
    End Sub

    ''' <summary>
    ''' Picking today's date as departure also moves the return date to today, so the return is
    ''' never left earlier than the departure in that case.
    ''' </summary>
    Private Sub dtpDep_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpDep.ValueChanged
        If (dtpDep.Value = Today()) Then
            dtpRet.Value = dtpDep.Value
        End If

    End Sub

    Private Sub txtNumPax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumPax.TextChanged
        If (txtNumPax.TextLength > 0) Then
            txtNumPax.BackColor = System.Drawing.Color.White
        Else
            txtNumPax.BackColor = System.Drawing.Color.LightYellow
        End If
    End Sub

    Private Sub txtConf_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtConf.TextChanged
        If (txtConf.TextLength > 0) Then
            txtConf.BackColor = System.Drawing.Color.White
        Else
            txtConf.BackColor = System.Drawing.Color.LightYellow
        End If
    End Sub

    Private Sub txtSegCity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSegCity.TextChanged
        If (txtSegCity.TextLength > 0) Then
            txtSegCity.BackColor = System.Drawing.Color.White
        Else
            txtSegCity.BackColor = System.Drawing.Color.LightYellow
        End If
    End Sub

    Private Sub txtComm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtComm.TextChanged
        If (txtComm.TextLength > 0) Then
            txtComm.BackColor = System.Drawing.Color.White
        Else
            txtComm.BackColor = System.Drawing.Color.LightYellow
        End If
    End Sub

End Class
