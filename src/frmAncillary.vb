''' <summary>
''' Collects ancillary-charge details for a booking in a dialog and turns them into one
''' semicolon-separated command string stored in bkg.g_payCmd. The vendorsource setter must run
''' before the vendor list is used, because it binds travel types and merges four vendor tables into
''' AllVendors. btnOk_Click validates the fields in screen order and stops at the first failure with
''' a message in lblErr. It then copies the values into bkg and builds the payment, accounting and
''' remark items, closing with DialogResult.OK. The TextChanged handlers colour empty fields and
''' blank non-numeric input, and the card fields' visibility decides whether card data is validated.
''' </summary>
Public Class frmAncillary
    Public bkg As clsBkg
    Public oMV As clsGlobalVars
    Private payCmd As String
    Private enditem As Char = ";"
    Public novendors As Boolean
    Friend WithEvents AllVendorsDataSe As System.Data.DataSet
    Friend WithEvents AllVendors As System.Data.DataTable

    Public Property vendorsource() As DataSet1
        Get
            Return DataSet11
        End Get
        Set(ByVal value As DataSet1)
            ' DataSet11 must be assigned before LoadAllVendors runs, because that method reads its
            ' vendor tables.
            DataSet11 = value
            TravelTypesBindingSource.DataSource() = DataSet11
            LoadAllVendors()
            VendorBindingSource.DataSource() = Me.AllVendorsDataSet
        End Set
    End Property

    ''' <summary>
    ''' Copies rows from AVendor, ConVend, TVendor and IVendor, in that order, into the single
    ''' AllVendors table so one combo box can list every kind of vendor. AllVendors is never cleared
    ''' here, so setting vendorsource twice appends the same rows again.
    ''' </summary>
    Private Sub LoadAllVendors()
        Dim aRow As DataRow
        If DataSet11.AVendor.Count > 0 Then
            For Each aRow In DataSet11.AVendor
                AllVendors.ImportRow(aRow)
            Next aRow
        End If
        If DataSet11.ConVend.Count > 0 Then
            For Each aRow In DataSet11.ConVend
                AllVendors.ImportRow(aRow)
            Next aRow
        End If
        If DataSet11.TVendor.Count > 0 Then
            For Each aRow In DataSet11.TVendor
                AllVendors.ImportRow(aRow)
            Next aRow
        End If
        If DataSet11.IVendor.Count > 0 Then
            For Each aRow In DataSet11.IVendor
                AllVendors.ImportRow(aRow)
            Next aRow
        End If
    End Sub

    Private Sub frmNonArc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A numeric stored travel type is written straight into the combo text; any other value
        ' selects the first item whose text starts with it, and no match leaves SelectedIndex at
        ' -1.
        If oMV.NonARCTT <> "" Then
            If IsNumeric(oMV.NonARCTT) Then
                cboTT.Text = oMV.NonARCTT
            Else
                cboTT.SelectedIndex = cboTT.FindString(oMV.NonARCTT)
            End If

        End If
        ' Any error while restoring the last Submit To choice is ignored; the check below falls
        ' back to "Supplier" when nothing is shown.
        Try
            cboSubmit.SelectedItem = oMV.NonARCSubmit
        Catch ex As Exception
        End Try
        If cboSubmit.Text = "" Then
            cboSubmit.SelectedItem = "Supplier"
        End If
        cboPayMethod.SelectedItem = "CC Direct to Vendor"
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim threshold As String
        threshold = ""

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

        If cboTT.Text = "" Then
            lblErr.Text = "Travel Type is required"
            cboTT.Focus()
            Exit Sub
        End If

        If cboSubmit.Text = "" Then
            lblErr.Text = "Submit To is required"
            cboSubmit.Focus()
            Exit Sub
        End If


        ' Both ends are excluded, so a value equal to the picker's MinDate or MaxDate is rejected.
        If DateTime.Compare(dtpRcvDt.Value, dtpRcvDt.MinDate) <= 0 Or DateTime.Compare(dtpRcvDt.Value, dtpRcvDt.MaxDate) >= 0 Then
            lblErr.Text = "Invalid Receive Date"
            dtpRcvDt.Focus()
            Exit Sub
        End If

        If cboPayMethod.Text.Length = 0 Then
            lblErr.Text = "Payment Method is required"
            cboPayMethod.Focus()
            Exit Sub
        End If

        ' Card fields are checked only when visible, which cboPayMethod_SelectedIndexChanged
        ' allows only for items after the first two.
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

        If txtNumPax.TextLength > 0 Then
            ' The TextChanged handler keeps this box numeric, but IsNumeric also accepts decimals,
            ' so CInt rounds; "2.5" becomes 2.
            bkg.numpax = CInt(txtNumPax.Text)
        Else
            bkg.numpax = 0
        End If

        If cboTT.Text <> "" Then
            bkg.ttnum = cboTT.Text
        Else
            bkg.ttnum = "1"
        End If
        Dim tvltype As String
        tvltype = CStr(cboTT.SelectedValue)
        bkg.cfm = txtRecloc.Text
        bkg.venname = cboVendor.Text
        bkg.vencode = CStr(cboVendor.SelectedValue)
        bkg.rcvdate = CType(dtpRcvDt.Value, Date)
        bkg.paytype = frmMain.msType

        If txtPaid.Text <> "" Then
            bkg.invtotal = CDbl(txtPaid.Text)
        End If

        ' Cash and Check are matched by text before the index test, so they keep their own form of
        ' payment at any list position. A card choice leaves fpccmask untouched here; it is filled
        ' in further down.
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

        Dim ccm As String
        If cboPayMethod.SelectedItem = "CC Merchant" Then
            ccm = " *CP4"
        Else
            ccm = ""
        End If

        ' Only the first letter of the Submit To choice is kept, upper-cased; "Supplier" gives
        ' "S".
        bkg.submitto = UCase(Mid(cboSubmit.SelectedItem.ToString, 1, 1))
        ' With msNum "1", submitto "S", vendor code "AB", travel type "5" and invtotal 25 this
        ' starts as "RM*MS1S *VCAB *TT5 *TF25.00"; Format with "F" always writes two decimals.
        payCmd = "RM*MS" & bkg.msNum & bkg.submitto & " *VC" & bkg.vencode & " *TT" & tvltype & " *TF" & Format(bkg.invtotal, "F") & threshold
        If bkg.ttltaxes > 0 Then
            payCmd = payCmd & " *TX" & bkg.ttltaxes
        End If
        If bkg.cfm <> "" Then
            payCmd = payCmd & " *CF" & bkg.cfm
        End If

        payCmd = payCmd & " *NP" & bkg.numpax & "*SG"

        ' Every item ends with enditem (";"), so the next item's text starts right after it with
        ' no separator of its own.
        If cbxUseTACC.Checked = True Then
            payCmd = payCmd & " *VRAGYCC" & enditem
        Else
            payCmd = payCmd & enditem
        End If
        If bkg.fop = "CC" Then
            ' The card item carries type and number together, the expiry, and the " *CP4" suffix
            ' only when "CC Merchant" was chosen.
            payCmd = payCmd & "RM*MS" & bkg.msNum & " *FP" & bkg.fpccstr & " *XP" & bkg.fpxp & ccm & enditem
        Else
            payCmd = payCmd & "RM*MS" & bkg.msNum & " *FP" & bkg.fop & ccm & enditem
        End If

        ' The amount uses the same two-decimal format as the *TF field, so both items show the
        ' same total.
        payCmd = payCmd & "RIA" & Format(bkg.invtotal, "F") & "-F Ancillary Charges;"
        If bkg.cfm <> "" Then
            payCmd = payCmd & "RII" & bkg.venname & " record locator is " & bkg.cfm & enditem
        End If


        ' The RIU item gets the masked form built by bkg.mask_cc plus "/" and the expiry, while
        ' the full number appears only in the *FP item above.
        If bkg.fop = "CC" Then
            If bkg.fpccstr <> "" Then
                bkg.fpccmask = txtCCType.Text & bkg.mask_cc(txtCCNum.Text) & "/" & bkg.fpxp
            End If
            payCmd = payCmd & "RIU " & bkg.fop & " " & bkg.fpccmask & enditem
        Else
            payCmd = payCmd & "RIU " & bkg.fop & enditem
        End If

        ' The caller reads the finished command from bkg.g_payCmd after the dialog returns OK.
        bkg.g_payCmd = payCmd
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' Both copies are cleared so a caller reading bkg.g_payCmd after a No result finds an
        ' empty command and not one from an earlier OK.
        payCmd = ""
        bkg.g_payCmd = ""
        Me.DialogResult = DialogResult.No
    End Sub

    Private Sub txtTotalFare_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtTotalFare_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtBaseFare_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cboPayMethod_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPayMethod.SelectedIndexChanged
        If cboPayMethod.Text.Length = 0 Then
            cboPayMethod.BackColor = Color.LightYellow
        Else
            cboPayMethod.BackColor = Color.White
        End If
        ' Indexes 0 and 1 hide the card fields; every later item shows them and so turns on the
        ' card validation in btnOk_Click.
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

    Private Sub txtNumPax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumPax.TextChanged
        If txtNumPax.TextLength = 0 Then
            txtNumPax.BackColor = Color.LightYellow
        Else
            txtNumPax.BackColor = Color.White
        End If

        ' IsNumeric is False for an empty string too, so clearing the box makes the handler run
        ' again on the empty text.
        If IsNumeric(txtNumPax.Text) = False Then
            txtNumPax.Text = ""
            txtNumPax.Focus()
        End If
    End Sub

    Private Sub txtPaid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPaid.TextChanged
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

        ' The pattern needs one or more digits up to the true end of the text, so spaces, dashes
        ' or any other character blank the whole number.
        If System.Text.RegularExpressions.Regex.IsMatch(txtCCNum.Text, "^[0-9]+\z") = False Then
            txtCCNum.Text = ""
            txtCCNum.Focus()
        End If
    End Sub

    Private Sub txtCCExp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCCExp.TextChanged
        If txtCCExp.TextLength = 0 Then
            txtCCExp.BackColor = Color.LightYellow
        Else
            txtCCExp.BackColor = Color.White
        End If

        ' Only digits are allowed, and btnOk_Click separately demands exactly four of them for the
        ' MMYY expiry.
        If System.Text.RegularExpressions.Regex.IsMatch(txtCCExp.Text, "^[0-9]+\z") = False Then
            txtCCExp.Text = ""
            txtCCExp.Focus()
        End If
    End Sub
End Class
