Public Class frmTurAccting
    ''' <summary>
    ''' Closes each remark segment of the generated command, so several segments can be sent as one
    ''' string.
    ''' </summary>
    Private Const enditem As String = ";"
    Public bkg As clsBkg
    Public oMV As clsGlobalVars
    ''' <summary>
    ''' Setting this property also rebinds the vendor binding source, so the tour company list
    ''' follows whichever dataset the caller supplies.
    ''' </summary>
    Public Property toursource() As DataSet1
        Get
            Return Me.DataSet1
        End Get
        Set(value As DataSet1)
            Me.DataSet1 = value
            Me.TVendorBindingSource.DataSource = Me.DataSet1
        End Set
    End Property
    ''' <summary>
    ''' Built by btnOK_Click and published through bkg.g_payCmd; btnBack_Click clears it.
    ''' </summary>
    Private payCmd As String
    ''' <summary>
    ''' Holds the number one above bkg.msNum, used only for the second remark line that the
    ''' agency-card path writes.
    ''' </summary>
    Private msNum2 As String

    ''' <summary>
    ''' Copies the booking state from bkg and frmMain into the controls, so both must be set before
    ''' the form loads; frmTurAccting_Load calls this first and then overrides some of the
    ''' visibility it sets.
    ''' </summary>
    Public Sub get_vars()
        lblMsType.Text = frmMain.msType
        lblITVar.Text = bkg.invtype
        cboPayMethod.SelectedIndex = 0
        bkg.invtype = lblITVar.Text
        cbxUseTACC.Checked = False
        ' An empty vendor code leaves the combo's current selection as it is.
        If Not bkg.vencode = "" Then
            cboTourco.SelectedValue = bkg.vencode
        End If
        ' For AddDep the final amount, commission and due date fields are shown and prefilled from
        ' bkg, and this payment's commission is forced to 0.00 and locked.
        If bkg.invtype = "AddDep" Then
            lblFamt.Visible = True
            lblFC.Visible = True
            lblFD.Visible = True
            txtFA.Visible = True
            txtFA.Text = Format(bkg.finalamt, "F")
            txtFC.Visible = True
            txtFC.Text = Format(bkg.finalcomm, "F")
            dtpFD.Visible = True
            ' A DateTimePicker throws if given a value outside MinDate..MaxDate, so an
            ' out-of-range stored date is skipped and the picker keeps its current value.
            If bkg.fpdate >= dtpFD.MinDate And bkg.fpdate <= dtpFD.MaxDate Then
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
            ' Amounts are prefilled only into empty boxes, and only when the stored value is
            ' positive, so text the user already typed is kept.
            If txtTtlPrice.TextLength = 0 Then
                If bkg.finalamt > 0 Then
                    txtTtlPrice.Text = Format(bkg.finalamt, "F")
                End If
            End If
            If txtComm.TextLength = 0 Then
                If bkg.finalcomm > 0 Then
                    txtComm.Text = Format(bkg.finalcomm, "F")
                End If
            End If
        End If
        lblWhichCru.Text = "Tour on this PNR"
        ' The message number starts at 81 and grows by the leading digit of the tour choice: "2nd"
        ' gives 81 + 2 = 83 and "3rd" gives 84, while "1st" stays 81; the same rule is repeated in
        ' cboWhichTur_SelectedIndexChanged.
        bkg.msNum = "81"
        If cboWhichTur.SelectedItem <> "1st" Then
            bkg.msNum += CInt(Mid(cboWhichTur.SelectedItem, 1, 1))
        End If
        If bkg.fop = "CHECK" Then
            cboPayMethod.Text = "CHECK"
        Else
            If bkg.fop = "CASH" Then
                cboPayMethod.Text = "CASH"
            Else
                If bkg.fop = "CC" Then
                    cboPayMethod.Text = "CC Direct to Vendor"
                    ' The stored card string is the two-character type followed by the number, so
                    ' a 18-character string splits into a 2-character type and a 16-character
                    ' number; btnOK_Click rebuilds it the same way.
                    txtCCType.Text = Mid(bkg.fpccstr, 1, 2)
                    txtCCNum.Text = Mid(bkg.fpccstr, 3, Len(bkg.fpccstr) - 2)
                    txtCCExp.Text = bkg.fpxp
                End If
            End If
        End If
        If Not bkg.grpinvcode = "" Then
            cboGroup.Text = bkg.grpinvcode
        End If
    End Sub

    ''' <summary>
    ''' Checks the inputs in order and stops at the first failure, showing it in lblErr and focusing
    ''' that control without closing the form; only when every check passes does it copy the values
    ''' into bkg, build the command and return OK.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' A return date equal to departure is rejected; the dtpDep handlers copy departure into
        ' return, so the user must change the return date after using them.
        If dtpRet.Value = dtpDep.Value Then
            lblErr.Text = "Invalid Return Date"
            dtpRet.Focus()
            Exit Sub
        End If
        If txtNumPax.TextLength = 0 Then
            lblErr.Text = "Number of Passengers"
            txtNumPax.Focus()
            Exit Sub
        End If
        If cboTourco.Text.Length = 0 Then
            lblErr.Text = "Cruise Line is required"
            cboTourco.Focus()
            Exit Sub
        End If
        If txtSegCity.TextLength <> 3 Then
            lblErr.Text = "Invalid Segment City"
            txtSegCity.Focus()
            Exit Sub
        End If

        If txtConf.TextLength = 0 Then
            lblErr.Text = "Confirmation number required"
            txtConf.Focus()
            Exit Sub
        End If
        If txtTtlPrice.TextLength = 0 Then
            lblErr.Text = "Positive Amount is required"
            txtTtlPrice.Focus()
            Exit Sub
        End If
        ' The text is converted to a number by Visual Basic's implicit conversion before the
        ' comparison.
        If txtTtlPrice.Text < 0 Then
            lblErr.Text = "Positive Amount is required"
            txtTtlPrice.Focus()
            Exit Sub
        End If
        If txtComm.TextLength = 0 Then
            lblErr.Text = "Commission is required"
            txtComm.Focus()
            Exit Sub
        End If
        ' On Final or Full payments a commission under 1.00 needs confirmation; the dialog
        ' defaults to No, so pressing Enter sends the user back to the commission box.
        If bkg.invtype = "Final" Or bkg.invtype = "Full" Then
            If txtComm.Text < 1.0 Then
                If MessageBox.Show("Commission is zero on final payment. Is this correct?", _
                                "Zero Commission", _
                                MessageBoxButtons.YesNo, _
                                MessageBoxIcon.Question, _
                                MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                    txtComm.Focus()
                    Exit Sub
                End If
            End If
        End If
        ' The receive date must lie strictly inside the picker's range, so a value equal to
        ' MinDate or MaxDate is refused.
        If dtpRcvDt.Value <= dtpRcvDt.MinDate Or dtpRcvDt.Value >= dtpRcvDt.MaxDate Then
            lblErr.Text = "Invalid Receive Date"
            dtpRcvDt.Focus()
            Exit Sub
        End If
        If cboPayMethod.Text.Length = 0 Then
            lblErr.Text = "Payment Method is required"
            cboPayMethod.Focus()
            Exit Sub
        End If
        ' Card details are checked only while the card fields are visible, which
        ' cboPayMethod_SelectedIndexChanged ties to a card payment method.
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
            ' The card number must have at least 15 characters and the expiry exactly 4 (MMYY).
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
        ' The final amount fields are required whenever they are visible, and frmTurAccting_Load
        ' makes them visible for every invoice type except Final.
        If txtFA.Visible Then
            If txtFA.TextLength = 0 Then
                lblErr.Text = "Final Amount is rquired"
                txtFA.Focus()
                Exit Sub
            End If
            If dtpFD.Value <= dtpFD.MinDate Or dtpFD.Value >= dtpFD.MaxDate Then
                lblErr.Text = "Invalid Final Due Date"
                dtpFD.Focus()
                Exit Sub
            End If
        End If
        If txtFC.Visible Then
            If txtFC.TextLength = 0 Then
                lblErr.Text = "Final Commission is required"
                txtFC.Focus()
                Exit Sub
            End If
        End If

        bkg.numpax = txtNumPax.Text
        bkg.depdate = dtpDep.Text
        bkg.retdate = dtpRet.Text
        bkg.segcity = txtSegCity.Text
        bkg.itin = bkg.segcity
        bkg.cfm = txtConf.Text
        bkg.tourco = cboTourco.Text
        bkg.vencode = cboTourco.SelectedValue
        ' The night count is the whole-day difference from departure to return, e.g. a departure
        ' seven days before the return gives 7.
        bkg.numnts = DateDiff(DateInterval.Day, bkg.depdate, bkg.retdate)


        bkg.rcvdate = dtpRcvDt.Value
        bkg.duedate = dtpPayDate.Value
        bkg.paytype = frmMain.msType
        If Not txtTtlPrice.Text = "" Then
            bkg.invtotal = txtTtlPrice.Text
        End If

        If txtComm.TextLength > 0 Then
            bkg.invcomm = txtComm.Text
        End If

        ' The final due date is stored only together with a final amount, so the two stay in step
        ' in bkg.
        If Not txtFA.Text = "" Then
            bkg.finalamt = txtFA.Text
            bkg.fpdate = dtpFD.Value
        End If
        If Not txtFC.Text = "" Then
            bkg.finalcomm = txtFC.Text
        End If
        If cboPayMethod.SelectedItem = "Cash" Then
            bkg.fop = "CASH"
            bkg.fpccstr = ""
            bkg.fpccmask = ""
            bkg.fpxp = ""
        Else
            If cboPayMethod.SelectedItem = "Check" Then
                bkg.fop = "CHECK"
                bkg.fpccstr = ""
                bkg.fpccmask = ""
                bkg.fpxp = ""
            Else
                ' Items after the first two in the payment list count as card methods, the same
                ' threshold cboPayMethod_SelectedIndexChanged uses to show the card fields.
                If cboPayMethod.SelectedIndex > 1 Then
                    bkg.fop = "CC"
                    bkg.fpccstr = txtCCType.Text + txtCCNum.Text
                    bkg.fpxp = txtCCExp.Text
                End If
            End If
        End If
        Dim cpString As String
        ' The *CP4 suffix is added to the form-of-payment segment only for the "CC Merchant"
        ' choice.
        If cboPayMethod.SelectedItem = "CC Merchant" Then
            cpString = "*CP4"
        Else
            cpString = ""
        End If
        ' The submit flag is S by default and becomes C only when oMV.SupplierCC is "C", the
        ' payment is neither check nor cash, and the invoice is Full or Final.
        bkg.submitto = "S"
        If oMV.SupplierCC = "C" Then
            If bkg.fop <> "CHECK" And bkg.fop <> "CASH" Then
                If bkg.invtype = "Full" Or bkg.invtype = "Final" Then
                    bkg.submitto = "C"
                End If
            End If
        End If
        ' Unchecked, one remark line carries both the total and the commission; checked, the total
        ' goes on an S line with zero commission and the commission goes on a separate C line
        ' under the next message number with a zero total.
        If cbxUseTACC.Checked = False Then

            payCmd = "RM*MS" + bkg.msNum + bkg.submitto + " *RM" + bkg.paytype + " *VC" + bkg.vencode + " *TT" + bkg.ttnum + _
            " *TF" + Format(bkg.invtotal, "F") + " *CM$" + Format(bkg.invcomm, "F")
            payCmd += " *IT" + bkg.itin + " *SD" + Format(bkg.depdate, "ddMMMyy") + " *ED" + Format(bkg.retdate, "ddMMMyy") + _
                " *CF" + bkg.cfm + " *NP" + CStr(bkg.numpax) + enditem
            ' A card payment writes the card string and expiry; every other payment writes its
            ' type and the pay-by date instead.
            If bkg.fop = "CC" Then
                payCmd += "RM*MS" + bkg.msNum + " *FP" + bkg.fpccstr + " *XP" + bkg.fpxp + cpString + enditem
            Else
                payCmd += "RM*MS" + bkg.msNum + " *FP" + bkg.fop + " *PD" + Format(bkg.duedate, "ddMMMyy") + enditem
            End If
            ' AddDep also records the remaining final amount, commission and due date, plus a
            ' readable line stating when the final payment is due.
            If bkg.invtype = "AddDep" Then
                payCmd += "RM*MS" + bkg.msNum + "*FA" + Format(bkg.finalamt, "F") + " *FC" + Format(bkg.finalcomm, "F") + " *FD" + Format(bkg.fpdate, "ddMMMyy") + enditem
                payCmd += "RIIFinal Payment of $" + Format(bkg.finalamt, "F") + " is due by " + Format(bkg.fpdate, "MMMM d yyyy") + enditem
            End If
            ' The readable receipt line combines the amount, invoice type, payment type and
            ' received date.
            payCmd += "RIA -" + Format(bkg.invtotal, "F") + "-M" + bkg.invtype + " Paid by " + bkg.fop
            payCmd += " on " + Format(bkg.rcvdate, "MMMM d yyyy") + enditem
            If bkg.fop = "CC" Then
                ' The masked form is the card type, the result of bkg.mask_cc on the typed number,
                ' a slash and the expiry; it is rebuilt only when a card string exists, otherwise
                ' the earlier bkg.fpccmask value is used.
                If Not bkg.fpccstr = "" Then
                    bkg.fpccmask = txtCCType.Text & bkg.mask_cc(txtCCNum.Text) + "/" + bkg.fpxp
                End If
                payCmd += "RIU " + bkg.fop + " " + bkg.fpccmask + enditem
            Else
                payCmd += "RIU " + bkg.fop + enditem
            End If
        Else
            payCmd = "RM*MS" + bkg.msNum + "S *RM" + bkg.paytype + " *VC" + bkg.vencode + " *TT" + bkg.ttnum + _
            " *TF" + Format(bkg.invtotal, "F") + " *CM$0.00 *VRAGYCC "

            payCmd += " *IT" + bkg.itin + " *SD" + Format(bkg.depdate, "ddMMMyy") + " *ED" + Format(bkg.retdate, "ddMMMyy") + _
                " *CF" + bkg.cfm + " *NP" + CStr(bkg.numpax) + enditem
            If bkg.fop = "CC" Then
                payCmd += "RM*MS" + bkg.msNum + " *FP" + bkg.fpccstr + " *XP" + bkg.fpxp + cpString + enditem
            Else
                payCmd += "RM*MS" + bkg.msNum + " *FP" + bkg.fop + " *PD" + Format(bkg.duedate, "ddMMMyy") + enditem
            End If
            If bkg.invtype = "AddDep" Then
                payCmd += "RM*MS" + bkg.msNum + "*FA" + Format(bkg.finalamt, "F") + " *FC" + Format(bkg.finalcomm, "F") + " *FD" + Format(bkg.fpdate, "ddMMMyy") + enditem
                payCmd += "RIIFinal Payment of $" + Format(bkg.finalamt, "F") + " is due by " + Format(bkg.fpdate, "MMMM d yyyy") + enditem
            End If

            ' The "#" format turns the incremented number into plain integer text, e.g. message
            ' number 81 gives "82".
            msNum2 = Format(CInt(bkg.msNum) + 1, "#")
            payCmd += "RM*MS" + msNum2 + "C *RM" + bkg.paytype + " *VC" + bkg.vencode + " *TT" + bkg.ttnum + _
        " *TF0.00 *CM$" + Format(bkg.invcomm, "F") + " *VRAGYCC"

            payCmd += " *IT" + bkg.itin + " *SD" + Format(bkg.depdate, "ddMMMyy") + " *ED" + Format(bkg.retdate, "ddMMMyy") + _
                " *CF" + bkg.cfm + " *NP" + CStr(bkg.numpax) + enditem

        End If
        ' The finished command reaches the caller only through bkg.g_payCmd; setting DialogResult
        ' closes the form when it is shown modally.
        bkg.g_payCmd = payCmd

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub


    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' Clearing the command before returning No stops the caller from using a command built
        ' earlier.
        payCmd = ""
        bkg.g_payCmd = ""
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub


    ''' <summary>
    ''' Leaving the price box empty puts focus back on it; otherwise the remaining final amount is
    ''' recalculated as the stored final amount minus this payment, e.g. 1000 - 250 gives 750.00.
    ''' </summary>
    Private Sub txtTtlPrice_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTtlPrice.Leave
        If txtTtlPrice.TextLength = 0 Then
            txtTtlPrice.Focus()
        Else
            If txtFA.Visible Then
                Dim amts As String = Format(txtTtlPrice.Text, "F")
                txtFA.Text = Format(bkg.finalamt - txtTtlPrice.Text, "F")
            End If
        End If
    End Sub

    Private Sub txtTtlPrice_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTtlPrice.TextChanged
        If txtTtlPrice.TextLength > 0 Then
            txtTtlPrice.BackColor = Color.White
            If txtFA.Visible Then
                If txtFA.TextLength > 0 Then
                    If bkg.finalamt > 0 Then
                        ' Recalculated on every keystroke without formatting, so it shows e.g. 750
                        ' until the Leave handler formats it to 750.00; it runs only when the box
                        ' already holds text and a positive final amount is stored.
                        txtFA.Text = bkg.finalamt - txtTtlPrice.Text
                    End If
                End If
            End If
        Else
            ' Light yellow marks an empty required field and white a filled one; the other
            ' TextChanged handlers below follow the same rule.
            txtTtlPrice.BackColor = Color.LightYellow
            If txtFA.Visible Then
                If bkg.finalamt > 0 Then
                    txtFA.Text = Format(bkg.finalamt, "F")
                End If
            End If
        End If
    End Sub


    Private Sub txtFA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFA.TextChanged
        If txtFA.TextLength > 0 Then
            txtFA.BackColor = Color.White
        Else
            txtFA.BackColor = Color.LightYellow
        End If
    End Sub

    Private Sub txtFC_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFC.TextChanged
        If txtFC.TextLength > 0 Then
            txtFC.BackColor = Color.White
        Else
            txtFC.BackColor = Color.LightYellow
        End If
    End Sub

    Private Sub txtCCType_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCCType.TextChanged
        If txtCCType.TextLength > 0 Then
            txtCCType.BackColor = Color.White
        Else
            txtCCType.BackColor = Color.LightYellow
        End If
    End Sub

    Private Sub txtCCNum_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCCNum.TextChanged
        If txtCCNum.TextLength > 0 Then
            txtCCNum.BackColor = Color.White
        Else
            txtCCNum.BackColor = Color.LightYellow
        End If
    End Sub

    Private Sub txtCCExp_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCCExp.TextChanged
        If txtCCExp.TextLength > 0 Then
            txtCCExp.BackColor = Color.White
        Else
            txtCCExp.BackColor = Color.LightYellow
        End If
    End Sub

    Private Sub dtpFD_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpFD.ValueChanged
        If dtpFD.Visible Then
        End If
    End Sub

    ''' <summary>
    ''' Card methods show the card fields and hide the pay-by date; cash and check do the reverse,
    ''' which also decides whether btnOK_Click checks the card fields.
    ''' </summary>
    Private Sub cboPayMethod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPayMethod.SelectedIndexChanged
        If cboPayMethod.SelectedIndex > 1 Then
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

    Private Sub cboPayMethod_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPayMethod.TextChanged
        If cboPayMethod.Text.Length = 0 Then
            cboPayMethod.BackColor = Color.LightYellow
        Else
            cboPayMethod.BackColor = Color.White
        End If
    End Sub

    Private Sub dtpDep_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDep.Leave
        ' A departure left at today is copied to the return date on leaving the picker.
        If dtpDep.Value = Today Then
            dtpRet.Value = dtpDep.Value
        End If
    End Sub

    Private Sub dtpDep_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDep.ValueChanged
        ' While the return date is still today it follows every change of departure, so the two
        ' match until the user sets a return date.
        If dtpRet.Value = Today Then
            dtpRet.Value = dtpDep.Value
        End If
    End Sub


    Private Sub txtNumPax_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNumPax.TextChanged
        If txtNumPax.TextLength > 0 Then
            txtNumPax.BackColor = Color.White
        Else
            txtNumPax.BackColor = Color.LightYellow
        End If
    End Sub

    Private Sub txtConf_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtConf.TextChanged
        If txtConf.TextLength > 0 Then
            txtConf.BackColor = Color.White
        Else
            txtConf.BackColor = Color.LightYellow
        End If
    End Sub

    Private Sub txtSegCity_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSegCity.TextChanged
        If txtSegCity.TextLength > 0 Then
            txtSegCity.BackColor = Color.White
        Else
            txtSegCity.BackColor = Color.LightYellow
        End If
    End Sub

    Private Sub txtComm_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtComm.TextChanged
        If txtComm.TextLength > 0 Then
            txtComm.BackColor = Color.White
        Else
            txtComm.BackColor = Color.LightYellow
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the message number with the same rule as get_vars whenever the tour choice
    ''' changes.
    ''' </summary>
    Private Sub cboWhichTur_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboWhichTur.SelectedIndexChanged
        If bkg IsNot Nothing Then bkg.msNum = "81"
        If cboWhichTur.SelectedItem <> "1st" Then
            bkg.msNum += CInt(Mid(cboWhichTur.SelectedItem, 1, 1))
        End If
    End Sub

    ''' <summary>
    ''' get_vars runs first; the stored booking values are then pushed into the controls, and the
    ''' final-field visibility set here replaces the one get_vars chose.
    ''' </summary>
    Private Sub frmTurAccting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        get_vars()
        lblITVar.Text = bkg.invtype

        ' A date equal to the default midnight value counts as not set; a stored date the picker
        ' refuses is ignored by the empty catch, leaving the picker unchanged.
        If Not bkg.depdate = CDate("#12:00:00 AM#") Then
            Try
                dtpDep.Value = bkg.depdate
            Catch ex As Exception

            End Try
        End If
        If Not bkg.retdate = CDate("#12:00:00 AM#") Then
            Try
                dtpRet.Value = bkg.retdate
            Catch ex As Exception

            End Try
        End If
        If Not bkg.vencode = "" Then
            cboTourco.SelectedValue = bkg.vencode
        End If

        ' Passenger count, confirmation and segment city are filled only when bkg holds a positive
        ' or non-empty value, so blank boxes stay blank for new entries.
        If bkg.numpax > 0 Then
            txtNumPax.Text = bkg.numpax
        End If
        If Not bkg.cfm = "" Then
            txtConf.Text = bkg.cfm
        End If
        If Not bkg.itin = "" Then
            txtSegCity.Text = bkg.itin
        End If
        ' Final hides the final amount and due date but leaves the final commission box as
        ' get_vars set it; every other invoice type shows all the final fields, which btnOK_Click
        ' then requires.
        If bkg.invtype = "Final" Then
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

End Class
