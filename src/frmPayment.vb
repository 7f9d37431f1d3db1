''' <summary>
''' Collects a payment against the booking held in bkg, validates the entries, copies them into bkg
''' and builds a chain of remark commands into bkg.g_payCmd, each ending in a semicolon. On Load,
''' get_vars picks a base item number from frmMain.msType and keeps it in msBase. It also shows the
''' final-payment fields only for deposit invoices, and cboWhichCru later adds an offset to that
''' base. OK checks the fields in a fixed order, stops at the first failure with a message in
''' lblErr, and otherwise closes with DialogResult OK. Back empties the command and closes with
''' DialogResult No.
''' </summary>
Public Class frmPayment
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Must be assigned before the form loads, because Load runs get_vars, which reads bkg.invtype
    ''' and bkg.invtotal and writes bkg.msNum.
    ''' </summary>
    Public bkg As clsBkg
    ''' <summary>
    ''' Rebuilt from scratch on each OK click, since both branches start by assigning rather than
    ''' appending.
    ''' </summary>
    Private payCmd As String
    ''' <summary>
    ''' Suffix placed right after the expiry on card lines; it is "*CP4" for "CC Merchant" and empty
    ''' for any other method.
    ''' </summary>
    Dim ccmerchor As String
    ''' <summary>
    ''' Item number used only for the separate commission line in the agency-card branch, one above
    ''' bkg.msNum.
    ''' </summary>
    Dim msNum2 As String
    ''' <summary>
    ''' Item number before any cboWhichCru offset, so a new selection starts from the base instead
    ''' of adding to an earlier offset.
    ''' </summary>
    Dim msBase As String
    ''' <summary>
    ''' Terminator placed after every command segment in payCmd.
    ''' </summary>
    Private Const enditem As String = ";"
    Public Sub get_vars()
        lblMsType.Text = frmMain.msType
        lblITVar.Text = bkg.invtype
        ' Selecting index 0 runs cboPayMethod_SelectedIndexChanged, which hides the card fields
        ' and shows the pay date because 0 is not above 1.
        cboPayMethod.SelectedIndex = 0
        bkg.invtype = lblITVar.Text
        lblInvTTl.Text = Format(bkg.invtotal, "F")
        ' Deposit invoices force commission to 0.00 and lock it, and they show the final amount,
        ' commission and date controls. btnOK_Click uses the visibility of those controls to
        ' decide whether to validate them.
        If bkg.invtype = "Deposit" Or bkg.invtype = "AddDep" Then
            txtComm.Text = "0.00"
            txtComm.Enabled = False
            lblFamt.Visible = True
            lblFC.Visible = True
            lblFD.Visible = True
            txtFA.Visible = True
            txtFC.Visible = True
            dtpFD.Visible = True
        Else
            txtComm.Enabled = True
            lblFamt.Visible = False
            lblFC.Visible = False
            lblFD.Visible = False
            txtFA.Visible = False
            txtFC.Visible = False
            dtpFD.Visible = False
        End If
        ' Maps the item type to a base item number; Consolidator shares the NonARC caption but has
        ' its own number, and any unlisted type falls to Case Else.
        Select Case frmMain.msType
            Case "Cruise"
                lblWhichCru.Text = "Cruise on this PNR"
                bkg.msNum = "91"
            Case "Tour"
                lblWhichCru.Text = "Tour on this PNR"
                bkg.msNum = "81"
            Case "Insure"
                lblWhichCru.Text = "Insurance on this PNR"
                bkg.msNum = "61"
            Case "Misc"
                lblWhichCru.Text = "Misc Item on this PNR"
                bkg.msNum = "41"
            Case "Nonarc"
                lblWhichCru.Text = "NonARC Air on this PNR"
                bkg.msNum = "31"
            Case "Consolidator"
                lblWhichCru.Text = "NonARC Air on this PNR"
                bkg.msNum = "51"
            Case Else
                lblWhichCru.Text = "Item on this PNR"
                bkg.msNum = "21"
        End Select
        msBase = bkg.msNum
        ' The first character of the selected entry is read as a digit and added to the base, so
        ' base "91" with "2nd" becomes 93.
        If cboWhichCru.SelectedItem <> "1st" Then
            bkg.msNum = CDbl(bkg.msNum) + CInt(Mid(cboWhichCru.SelectedItem, 1, 1))
        End If
    End Sub

    ''' <summary>
    ''' Checks run in this order: amount received, commission, pay method, card fields,
    ''' final-payment fields, then the date confirmation. Each failure focuses its control and exits
    ''' without closing the dialog.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        lblErr.Text = ""
        If txtAmtRcvd.TextLength = 0 Then
            lblErr.Text = "Received Amount is required"
            txtAmtRcvd.Focus()
            Exit Sub
        End If
        If txtComm.TextLength = 0 Then
            lblErr.Text = "Comm Amount is required. Use 0.00 if none"
            txtComm.Focus()
            Exit Sub
        ElseIf Not IsNumeric(txtComm.Text) Then
            lblErr.Text = "Comm Amount must be a number"
            txtComm.Focus()
            Exit Sub
        Else
            ' On final or full invoices a commission under 1 asks for confirmation; the default
            ' button is No, so pressing Enter keeps the dialog open.
            If bkg.invtype = "Final" Or bkg.invtype = "Full" Then
                If CDbl(txtComm.Text) < 1 Then
                    If MessageBox.Show("Commission is zero on final payment. Is this correct?", "Zero Commission", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                        txtComm.Focus()
                        Exit Sub
                    End If
                End If
            End If
        End If
        If cboPayMethod.Text.Length = 0 Then
            lblErr.Text = "Pay Method is required"
            cboPayMethod.Focus()
            Exit Sub
        ElseIf txtCCNum.Visible Then
            If txtCCType.TextLength = 0 Then
                lblErr.Text = "CC Type Required"
                txtCCType.Focus()
                Exit Sub
            ElseIf txtCCNum.TextLength < 15 Then
                lblErr.Text = "Invalid CC Number"
                txtCCNum.Focus()
                Exit Sub
            ElseIf txtCCExp.TextLength <> 4 Then
                lblErr.Text = "Invalid Expiration. MMYY"
                txtCCExp.Focus()
                Exit Sub
            End If
        End If
        If txtFA.Visible Then
            If txtFA.TextLength = 0 Then
                lblErr.Text = "Final Amount is required"
                txtFA.Focus()
                Exit Sub
            ElseIf Not IsNumeric(txtFA.Text) OrElse CDbl(txtFA.Text) < 0 Then
                lblErr.Text = "Final Amount must be positive number"
                txtFA.Focus()
                Exit Sub
            ElseIf txtFC.TextLength = 0 Then
                lblErr.Text = "Final Commission Amount is required"
                txtFC.Focus()
                Exit Sub
            ElseIf dtpFD.Value.ToString = "" Then
                lblErr.Text = "Final Due Date is required"
                dtpFD.Focus()
                Exit Sub
            End If
        End If
        ' A final due date equal to today needs explicit confirmation, again with No as the
        ' default.
        If dtpFD.Visible Then
            If dtpFD.Value.Date = Today Then
                If MessageBox.Show("Is this correct? ", "Final Payment Date is today", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                    dtpFD.Focus()
                    Exit Sub
                End If
            End If
        End If
        ' Copies the checkbox into bkg here as well, so the value is set even if the box was never
        ' toggled.
        If cbxUseTACC.Checked Then
            bkg.AgyCCforVendor = True
        Else
            bkg.AgyCCforVendor = False
        End If
        bkg.rcvdate = dtpRcvDt.Value
        bkg.duedate = dtpPayDate.Value
        bkg.paytype = frmMain.msType
        ' From here bkg.invtotal holds the amount received, not the invoice total, and the *TF and
        ' RIA segments use that value.
        If txtAmtRcvd.Text <> "" Then bkg.invtotal = CDbl(txtAmtRcvd.Text)
        If txtComm.Text <> "" Then bkg.invcomm = CDbl(txtComm.Text)
        ' The final due date is stored only when a final amount was entered.
        If txtFA.Text <> "" Then
            bkg.finalamt = CDbl(txtFA.Text)
            bkg.fpdate = dtpFD.Value

        End If
        If txtFC.Text <> "" Then bkg.finalcomm = CDbl(txtFC.Text)
        ' Any pay method index above 1 is treated as a card and takes the card fields; cash and
        ' check are matched by their text.
        If cboPayMethod.SelectedItem = "Cash" Then
            bkg.fop = "CASH"
        ElseIf cboPayMethod.SelectedItem = "Check" Then
            bkg.fop = "CHECK"
        ElseIf cboPayMethod.SelectedIndex > 1 Then
            bkg.fop = "CC"
            ' Card type and number are joined with no separator for the *FP segment.
            bkg.fpccstr = txtCCType.Text & txtCCNum.Text
            bkg.fpxp = txtCCExp.Text
        End If
        If cboPayMethod.SelectedItem = "CC Merchant" Then
            ccmerchor = "*CP4"
        Else
            ccmerchor = ""
        End If
        ' Submission defaults to "S". It becomes "C" only when frmMain.oMV.SupplierCC is not "S",
        ' the payment is by card, and the invoice is Full or Final or carries commission above
        ' zero. For example, a card deposit with 0.00 commission stays "S".
        bkg.submitto = "S"
        If frmMain.oMV.SupplierCC <> "S" Then
            If bkg.fop <> "CHECK" And bkg.fop <> "CASH" Then
                If bkg.invtype = "Full" Or bkg.invtype = "Final" Then
                    bkg.submitto = "C"
                Else
                    If bkg.invcomm > 0 Then bkg.submitto = "C"
                End If
            End If
        End If

        ' Without the agency card, one item line carries the submission flag, amount and
        ' commission, followed by a payment line. Deposits add a final-amount line and a reminder
        ' line, and the RIA and RIU lines close the chain.
        If cbxUseTACC.Checked = False Then
            payCmd = "RM*MS" & bkg.msNum & bkg.submitto & " *RM" & bkg.paytype & " *VC" & bkg.vencode & " *TT" & bkg.ttnum & " *TF" & Format(bkg.invtotal, "F") & " *CM$" & Format(bkg.invcomm, "F")
            payCmd = payCmd & " *IT" & bkg.itin & " *SD" & Format(bkg.depdate, "ddMMMyy") & " *ED" & Format(bkg.retdate, "ddMMMyy") & " *CF" & bkg.cfm & enditem
            If bkg.fop = "CC" Then
                ' Card payments send the card string, expiry and merchant suffix; cash and check
                ' instead send the pay-date picker value as *PD.
                payCmd = payCmd & "RM*MS" & bkg.msNum & " *FP" & bkg.fpccstr & " *XP" & bkg.fpxp & ccmerchor & " *NP" & bkg.numpax & enditem
            Else
                payCmd = payCmd & "RM*MS" & bkg.msNum & " *FP" & bkg.fop & " *PD" & Format(bkg.duedate, "ddMMMyy") & " *NP" & bkg.numpax & enditem
            End If
            If bkg.invtype = "Deposit" Then
                payCmd = payCmd & "RM*MS" & bkg.msNum & "*FA" & Format(bkg.finalamt, "F") & " *FC" & Format(bkg.finalcomm, "F") & " *FD" & Format(bkg.fpdate, "ddMMMyy") & enditem
                ' Only the invoice type "Deposit" adds these two lines, although get_vars shows
                ' the final fields for "AddDep" as well.
                payCmd = payCmd & "RIIFinal Payment of $" & Format(bkg.finalamt, "F") & " is due by " & Format(bkg.fpdate, "MMMM d yyyy") & enditem
            End If
            payCmd = payCmd & "RIA -" & Format(bkg.invtotal, "F") & "-M" & bkg.invtype & " Paid by " & bkg.fop
            payCmd = payCmd & " on " & Format(bkg.rcvdate, "MMMM d yyyy") & enditem
            ' The masked card text is rebuilt only when a card string exists; otherwise RIU uses
            ' whatever bkg.fpccmask already held.
            If bkg.fpccstr <> "" Then bkg.fpccmask = txtCCType.Text & bkg.mask_cc(txtCCNum.Text) & "/" & bkg.fpxp
            payCmd = payCmd & "RIU " & bkg.fop & " " & bkg.fpccmask & enditem

        Else        ' using TACC's CC for vendor
            ' With the agency card, the supplier line is always "S", its commission is written as
            ' $0.00, and it is tagged *VRAGYCC.
            payCmd = "RM*MS" & bkg.msNum & "S *RM" & bkg.paytype & " *VC" & bkg.vencode & " *TT" & bkg.ttnum & " *TF" & Format(bkg.invtotal, "F") & " *CM$0.00 *VRAGYCC"
            payCmd = payCmd & " *IT" & bkg.itin & " *SD" & Format(bkg.depdate, "ddMMMyy") & " *ED" & Format(bkg.retdate, "ddMMMyy") & " *CF" & bkg.cfm & enditem
            If bkg.fop = "CC" Then
                payCmd = payCmd & "RM*MS" & bkg.msNum & " *FP" & bkg.fpccstr & " *XP" & bkg.fpxp & ccmerchor & " *NP" & bkg.numpax & enditem
            Else
                payCmd = payCmd & "RM*MS" & bkg.msNum & " *FP" & bkg.fop & " *PD" & Format(bkg.duedate, "ddMMMyy") & " *NP" & bkg.numpax & enditem
            End If
            If bkg.invtype = "Deposit" Then
                payCmd = payCmd & "RM*MS" & bkg.msNum & "*FA" & Format(bkg.finalamt, "F") & " *FC" & Format(bkg.finalcomm, "F") & " *FD" & Format(bkg.fpdate, "ddMMMyy") & enditem
                payCmd = payCmd & "RIIFinal Payment of $" & Format(bkg.finalamt, "F") & " is due by " & Format(bkg.fpdate, "MMMM d yyyy") & enditem
            End If
            ' Commission moves to its own "C" line under the next item number with a 0.00 total.
            ' With msNum 91 and commission 25 the line starts RM*MS92C and carries *TF0.00
            ' *CM$25.00.
            If bkg.invcomm > 0 Then
                msNum2 = Format(CInt(bkg.msNum) + 1, "#")
                payCmd = payCmd & "RM*MS" & msNum2 & "C *RM" & bkg.paytype & " *VC" & bkg.vencode & " *TT" & bkg.ttnum & " *TF0.00 *CM$" & Format(bkg.invcomm, "F") & " *VRAGYCC "
                payCmd = payCmd & " *IT" & bkg.itin & " *SD" & Format(bkg.depdate, "ddMMMyy") & " *ED" & Format(bkg.retdate, "ddMMMyy") & " *CF" & bkg.cfm & enditem
            End If
            payCmd = payCmd & "RIA -" & Format(bkg.invtotal, "F") & "-M" & bkg.invtype & " Paid by " & bkg.fop
            payCmd = payCmd & " on " & Format(bkg.rcvdate, "MMMM d yyyy") & enditem
            If bkg.fpccstr <> "" Then bkg.fpccmask = txtCCType.Text & bkg.mask_cc(txtCCNum.Text) & "/" & bkg.fpxp
            payCmd = payCmd & "RIU " & bkg.fop & " " & bkg.fpccmask & enditem
        End If
        ' The finished command goes back through bkg, and setting DialogResult closes the form
        ' when it is shown modally.
        bkg.g_payCmd = payCmd
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub


    ''' <summary>
    ''' Clearing both the field and bkg.g_payCmd leaves no command behind after Back.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        payCmd = ""
        bkg.g_payCmd = ""
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

    ''' <summary>
    ''' Text that is not numeric is cleared. An amount above bkg.invtotal shows an error and asks
    ''' whether to ignore it, and answering No stops here before the later steps.
    ''' </summary>
    Private Sub txtAmtRcvd_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmtRcvd.Leave
        If txtAmtRcvd.TextLength > 0 Then
            If IsNumeric(txtAmtRcvd.Text) Then
                If CDbl(txtAmtRcvd.Text) > bkg.invtotal Then
                    lblErr.Text = "Received Amount is greater than total " & Format(bkg.invtotal, "F")
                    txtAmtRcvd.Focus()
                    Dim x = MsgBox("Ignore this error?", vbYesNo, "Invoice Total")
                    If x = vbNo Then
                        Exit Sub
                    End If

                End If
            Else
                txtAmtRcvd.Text = ""
                Exit Sub
            End If
        End If
        ' For deposits, the final amount is prefilled as the remainder: an invoice total of 1000
        ' with 250 received gives 750.00. A stored bkg.finalamt is the fallback when the total is
        ' not above zero.
        If txtFA.Visible Then
            Dim x As String = Format(txtAmtRcvd.Text, "F")
            If bkg.invtotal > 0 Then
                If txtAmtRcvd.TextLength > 0 Then
                    txtFA.Text = Format(bkg.invtotal - CDbl(txtAmtRcvd.Text), "F")
                    Refresh()
                End If
            ElseIf bkg.finalamt > 0 Then
                If txtAmtRcvd.TextLength > 0 Then
                    txtFA.Text = Format(bkg.finalamt - CDbl(txtAmtRcvd.Text), "F")
                    Refresh()
                End If
            End If
        End If
        ' Rewrites the received amount with two decimals, so 250 becomes 250.00.
        If txtAmtRcvd.TextLength > 0 Then
            txtAmtRcvd.Text = Format(CDbl(txtAmtRcvd.Text), "F")
        End If
    End Sub

    ''' <summary>
    ''' Light yellow marks an empty field and white a filled one; the other TextChanged handlers
    ''' below follow the same rule.
    ''' </summary>
    Private Sub txtamtRcvd_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmtRcvd.TextChanged
        If txtAmtRcvd.TextLength > 0 Then
            txtAmtRcvd.BackColor = Color.White
        Else
            txtAmtRcvd.BackColor = Color.LightYellow
        End If
        If Not IsNumeric(txtAmtRcvd.Text) Then Exit Sub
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

    Private Sub txtComm_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtComm.TextChanged
        If txtComm.TextLength > 0 Then
            txtComm.BackColor = Color.White
        Else
            txtComm.BackColor = Color.LightYellow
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
    End Sub

    ''' <summary>
    ''' Index 0 and 1 are the non-card methods and show the pay date used for *PD, while any higher
    ''' index swaps in the card fields.
    ''' </summary>
    Private Sub cboPayMethod_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPayMethod.SelectedIndexChanged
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

    ''' <summary>
    ''' Combo text uses the same empty-is-yellow convention as the text boxes.
    ''' </summary>
    Private Sub cboPayMethod_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPayMethod.TextChanged
        If cboPayMethod.Text.Length = 0 Then
            cboPayMethod.BackColor = Color.LightYellow
        Else
            cboPayMethod.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' get_vars runs here, once the controls exist, so bkg must be set before the form is shown.
    ''' </summary>
    Private Sub frmPayment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call get_vars()

    End Sub


    ''' <summary>
    ''' The offset is added to the base number that get_vars recorded, so bkg.msNum is reset to
    ''' that base first.
    ''' </summary>
    Private Sub cboWhichCru_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboWhichCru.SelectedIndexChanged
        ' Skips the reset when the combo changes before get_vars has recorded a base.
        If msBase IsNot Nothing Then bkg.msNum = msBase
        If cboWhichCru.SelectedItem <> "1st" Then
            bkg.msNum = CDbl(bkg.msNum) + CInt(Mid(cboWhichCru.SelectedItem, 1, 1))
        End If
    End Sub

    ''' <summary>
    ''' Keeps bkg.AgyCCforVendor in step with the box, and btnOK_Click writes the same value again
    ''' before building the command.
    ''' </summary>
    Private Sub cbxUseTACC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxUseTACC.CheckedChanged
        If cbxUseTACC.Checked Then
            bkg.AgyCCforVendor = True
        Else
            bkg.AgyCCforVendor = False
        End If
    End Sub

End Class
