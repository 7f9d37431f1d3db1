' Collects a service fee on a form and writes it into the host PNR as a set of commands. Load
' retrieves the PNR, gathers the element numbers of earlier fee remarks (RIS, RIU and RM *MS lines
' for the default fee vendor) and asks whether to delete them. The change handlers keep several
' string fields current, and btnOk validates the input, builds the MS, RIS, RIU and optional
' segment commands from those fields, and sends them after any XE deletion. Load reads novendors,
' which only the feesource setter assigns. oMV is read both in Load and in that setter, so both
' must be assigned before use.
Imports s1aPNR
Imports k1aHostToolKit
Public Class frmFeeSvc


    Private WithEvents oSess As HostSession
    Private oResp As HostResponse
    Private oPnr As PNR
    Private eRis As ServiceFeeAirElement
    Private eUnass As UnassociatedRemark
    Private eMs As RemarkElement
    Private eFP As FareFormOfPaymentElement

    Private FeeCmd As String = ""
    Private SegCmd As String = ""
    Private feeRisCmd As String = ""
    Private oldFeeelno As Integer
    Private newFeeelno As Integer
    Private feefop As String = ""
    Private feedelCmd As String = ""
    ''' <summary>
    ''' Defaults to a fixed RIU line that is sent unless Load clears it. The CC Merchant branch of
    ''' btnOk replaces it.
    ''' </summary>
    Private feeRIUCmd As String = "RIUCHECK"
    ''' <summary>
    ''' Passenger text from cboPax. When set, btnOk appends it as a "/P" suffix to the MS, RIU and
    ''' RIS commands.
    ''' </summary>
    Private psgrAssn As String = ""
    Private feetraveltype As String = ""
    Private feeVendorCode As String = ""

    Public bkg As clsBkg
    Public oMV As clsGlobalVars
    Private msNum As String
    ''' <summary>
    ''' Set only by the feesource setter when the travel-type binding is empty; nothing here resets
    ''' it.
    ''' </summary>
    Friend nottypes As Boolean
    Friend novendors As Boolean
    Friend WithEvents DataSet11 As DataSet1
    ''' <summary>
    ''' Binds both binding sources to the dataset and sets the vendor flags. It must run before
    ''' Load, because Load skips vendor selection when novendors is True.
    ''' </summary>
    Public Property feesource() As DataSet1
        Get
            Return DataSet11
        End Get
        Set(ByVal value As DataSet1)
            DataSet11 = value
            TTBindingSource.DataSource = DataSet11
            If TTBindingSource.Count < 1 Then
                MsgBox("No Travel Types found." + vbNewLine + "Add Travel Types and Try again")
                nottypes = True
            End If
            FeeVendorSource.DataSource = DataSet11
            If FeeVendorSource.Count < 1 Then
                MsgBox("No Fee vendors found. Using Default Service Fee vendor" + vbNewLine + "In Tools, Vendor, Add at least 1 fee vendor and Try again")
                ' With no fee vendors, the default fee code becomes the vendor code. btnOk then
                ' skips its vendor check, because novendors is True.
                feeVendorCode = oMV.SvcFeecode
                novendors = True
                cboVendor.Enabled = False
                lbDefVendor.Text = "Using Default Vendor"
                Me.Refresh()
            Else
                cboVendor.Enabled = True
            End If
        End Set
    End Property
    Private Sub frmFeeSvc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sCmd As String = ""
        Dim feeRecCount As Integer = 0
        Dim msCount As Integer = 0

        ' Pre-fills a positive default amount with two decimals, so 25 becomes "25.00". A zero
        ' default leaves the box empty.
        If txtFeeAmt.TextLength = 0 Then
            If oMV.SvcFeeAM > 0 Then
                txtFeeAmt.Text = Format(oMV.SvcFeeAM, "F")
            End If
        End If
        cbxInclSeg.Checked = False
        lbSegDate.Visible = False
        lbSegCity.Visible = False
        tbSegCity.Visible = False
        dtpSegDate.Visible = False
        ' "51" is the base MS number. btnOk resets it and adds the cboWhichFee offset.
        msNum = "51"
        cboFeeDesc.Text = "SERVICE FEE"
        cboPayMethod.SelectedIndex = 0
        lblCCtype.Visible = False
        lblCCNum.Visible = False
        lblCCExp.Visible = False
        txtCCType.Visible = False
        txtCCNum.Visible = False
        txtCCExp.Visible = False
        If oMV.SvcFeeTT <> "" Then
            ' FindString returns the first item that starts with the default text, or -1 when none
            ' does, which leaves no selection.
            cboTT.SelectedIndex = cboTT.FindString(oMV.SvcFeeTT)
            feetraveltype = cboTT.SelectedValue
        Else
            cboTT.SelectedItem = "Service Fee"
        End If
        If novendors = False Then

            cboVendor.SelectedIndex = cboVendor.FindString(oMV.SvcFeeVendor)
            feeVendorCode = cboVendor.SelectedValue
        End If

        oSess = New HostSession
        oPnr = New PNR
        oPnr.RetrievePNR(oSess, "RTY,B,F")
        ' feedelCmd is a comma-terminated list of element numbers, for example "4,9,". btnOk trims
        ' the last comma before sending XE.
        feedelCmd = ""
        ' Every unassociated remark containing "RIS" or "RIU " is queued for deletion. An InStr
        ' test on the list string keeps an element number from being added twice.
        For Each eUnass In oPnr.UnassociatedRemarks
            sCmd = eUnass.Text
            'get service fee delete command
            If InStr(sCmd, "RIS") > 0 Then
                If feedelCmd <> "" Then
                    If InStr(feedelCmd, eUnass.ElementNo) = 0 Then
                        feedelCmd = feedelCmd & eUnass.ElementNo & ","
                    End If
                Else
                    feedelCmd = feedelCmd & eUnass.ElementNo & ","
                End If
                feeRecCount = feeRecCount + 1
            End If
            If InStr(sCmd, "RIU ") > 0 Then
                ' An RIU remark kept on the record clears the default RIU line, so no new RIU
                ' is sent unless CC Merchant rebuilds it.
                feeRIUCmd = ""
                If feedelCmd <> "" Then
                    If InStr(feedelCmd, eUnass.ElementNo) = 0 Then
                        feedelCmd = feedelCmd & eUnass.ElementNo & ","
                    End If
                Else
                    feedelCmd = feedelCmd & eUnass.ElementNo & ","
                End If

            End If
        Next
        For Each eMs In oPnr.RemarkElements
            sCmd = eMs.Text
            ' The first two characters of the element text are replaced by the element number and
            ' a space, so the match runs on that rebuilt string.
            sCmd = eMs.ElementNo & " " & Mid(sCmd, 3, Len(sCmd) - 2)
            If InStr(sCmd, "RM *MS") > 0 Then

                ' Only MS remarks carrying the default fee vendor code are queued, not those for
                ' the vendor chosen on this form. Other MS remarks are counted but left in place.
                If InStr(sCmd, "*VC" + oMV.SvcFeecode) > 0 Then
                    feedelCmd = feedelCmd & eMs.ElementNo & ","
                End If

                msCount = msCount + 1
            End If
        Next
        If feedelCmd <> "" Then
            ' Answering No empties the list, so btnOk sends no XE and the old fee lines stay
            ' beside the new ones.
            If MsgBox("Old Service Fees exist. Delete?", MsgBoxStyle.YesNo, "Delete Old Fees") = MsgBoxResult.No Then
                feedelCmd = ""
            Else
                ' The old RIU goes with the old fees, so the new fee gets the default RIU line again.
                feeRIUCmd = "RIUCHECK"
            End If
        End If
    End Sub

    Private Sub cboVendor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboVendor.SelectedIndexChanged
        ' btReset sets the index to -1, which fires this handler. The guard skips that case, and
        ' btReset clears the code itself.
        If cboVendor.SelectedIndex > -1 Then
            feeVendorCode = cboVendor.SelectedValue
            lbDefVendor.Text = ""
        End If
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim sTmp As String = ""
        lblErr.Text = ""
        'verify data entry fields/////////////
        msNum = "51"
        ' The fee slot is added to the base. For example, cboWhichFee index 2 gives 51 + 2 = 53,
        ' stored back as the string "53"; index 0 keeps "51".
        If cboWhichFee.SelectedIndex > 0 Then
            msNum = CInt(msNum) + cboWhichFee.SelectedIndex
        End If
        ' The card fields are checked only while they are visible, that is, while cboPayMethod is
        ' "CC Merchant".
        If txtCCType.Visible = True Then
            If Not txtCCType.TextLength = 2 Then
                lblErr.Text = "Invalid CC Type"
                txtCCType.Focus()
                Exit Sub
            End If
        End If
        If txtCCNum.Visible = True Then
            If txtCCNum.TextLength < 15 Then
                lblErr.Text = "Invalid CC Number"
                txtCCNum.Focus()
                Exit Sub
            End If
        End If
        If txtCCExp.Visible = True Then
            If Not txtCCExp.TextLength = 4 Then
                lblErr.Text = "Exp Date must be 4 numbers"
                txtCCExp.Focus()
                Exit Sub
            End If
        End If
        If cboPayMethod.Text.Length = 0 Then
            lblErr.Text = "Payment Method is required"
            cboPayMethod.Focus()
            Exit Sub
        End If
        If txtFeeAmt.TextLength = 0 Then
            lblErr.Text = "Amount is required"
            txtFeeAmt.Focus()
            Exit Sub
        End If
        If cboFeeDesc.Text.Length = 0 Then
            lblErr.Text = "Fee Description is required"
            cboFeeDesc.Focus()
            Exit Sub
        End If
        If cboTT.Text.Length = 0 Then
            lblErr.Text = "Travel Type is required"
            cboTT.Focus()
            Exit Sub
        End If
        If cbxInclSeg.Checked = True Then
            If tbSegCity.Text = "" Then
                lblErr.Text = "Segment City is required"
                tbSegCity.Focus()
                Exit Sub
            ElseIf dtpSegDate.Value.ToString = "" Then
                lblErr.Text = "Segment Date is required"
                dtpSegDate.Focus()
                Exit Sub
            End If
        End If
        If novendors = False Then

            If feeVendorCode = "" Then
                lblErr.Text = "Vendor Code is required"
                cboVendor.Focus()
                Exit Sub
            End If
        End If
        If cbxInclSeg.Checked Then
            ' Segment line from city, day and month, and description. For example, city "ABC", 5
            ' March and "SERVICE FEE" give "RU1AHK1ABC05Mar/SERVICE FEE"; the month text follows
            ' the current culture.
            SegCmd = "RU1AHK1" + tbSegCity.Text + Format(dtpSegDate.Value, "ddMMM") + "/" + cboFeeDesc.Text

        Else
            SegCmd = ""
        End If
        ' The travel type is reread here from SelectedValue, which overrides the Text value that
        ' cboTT_SelectedIndexChanged stored.
        feetraveltype = cboTT.SelectedValue

        ' With vendor "V1", type "T1" and amount "25.00", this gives "RM*MS51S*VCV1 *TTT1 *TF25.00
        ' *SG", followed by the payment part.
        FeeCmd = "RM*MS" + msNum + "S*VC" + feeVendorCode + " *TT" + feetraveltype + " *TF" + txtFeeAmt.Text + " *SG"

        If cboPayMethod.SelectedItem = "CC Merchant" Then
            FeeCmd = FeeCmd + " *FP" & txtCCType.Text & txtCCNum.Text & " *XP" & txtCCExp.Text + " *CP4"
            ' The RIU line is rebuilt from bkg.fpccmask, which also restores an RIU that Load had
            ' cleared. Other payment methods keep feeRIUCmd as Load left it.
            bkg.fpccmask = txtCCType.Text + bkg.mask_cc(txtCCNum.Text) + "/" + txtCCExp.Text
            feeRIUCmd = "RIU " + bkg.fpccmask
        Else
            FeeCmd = FeeCmd + " *FP" & cboPayMethod.Text
        End If

        ' The RIS line is the amount and description, for example "RIS25.00-SERVICE FEE".
        feeRisCmd = "RIS" + txtFeeAmt.Text + "-" + cboFeeDesc.Text
        If psgrAssn <> "" Then
            ' FeeCmd and feeRisCmd are always non-empty at this point. Only feeRIUCmd can be empty
            ' and be left without a suffix.
            If FeeCmd <> "" Then
                FeeCmd = FeeCmd + "/P" + psgrAssn
            End If
            If feeRIUCmd <> "" Then
                feeRIUCmd = feeRIUCmd + "/P" + psgrAssn
            End If
            If feeRisCmd <> "" Then
                feeRisCmd = feeRisCmd + "/P" + psgrAssn
            End If
        End If

        ' Deletion is sent before the new lines, so the numbers gathered in Load still refer to
        ' the record as it was retrieved.
        If feedelCmd.Length > 0 Then
            If feedelCmd.EndsWith(",") = True Then
                oSess.Send("XE" + Mid(feedelCmd, 1, Len(feedelCmd) - 1), True)
            Else
                oSess.Send("XE" + feedelCmd, True)

            End If
        End If

        ' FeeCmd gets a trailing ";" and is the only command sent with False as the second
        ' argument.
        FeeCmd = FeeCmd + ";"
        oSess.Send(FeeCmd, False)
        oSess.Send(feeRisCmd, True)
        'end data entry ///////////////
        If feeRIUCmd <> "" Then
            oSess.Send(feeRIUCmd, True)
        End If
        If SegCmd <> "" Then
            oSess.Send(SegCmd, True)
        End If
        ' Both references are dropped once the commands are sent. Only Load creates them, so they
        ' are not available for a later send.
        oSess = Nothing
        oPnr = Nothing
        MsgBox("Service Fee added to pnr. No ET/ER entered.", MsgBoxStyle.OkOnly, "Service Fee")
        Me.DialogResult = Windows.Forms.DialogResult.OK


    End Sub

    ''' <summary>
    ''' The queued commands are cleared and DialogResult No is returned, so the host PNR gets
    ''' nothing from this form.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        feedelCmd = ""
        FeeCmd = ""
        feeRisCmd = ""
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

    Private Sub txtTtlPrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFeeAmt.TextChanged
        ' Light yellow marks an empty required field, and white marks a filled one. The other
        ' TextChanged handlers below follow the same rule.
        If txtFeeAmt.TextLength = 0 Then
            txtFeeAmt.BackColor = Color.LightYellow
        Else
            txtFeeAmt.BackColor = Color.White

        End If
    End Sub

    Private Sub cboFeeDesc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFeeDesc.SelectedIndexChanged
        If cboFeeDesc.Text = "" Then
            cboFeeDesc.BackColor = Color.LightYellow
        Else
            cboFeeDesc.BackColor = Color.White

        End If

    End Sub

    Private Sub cboPayMethod_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPayMethod.SelectedIndexChanged
        ' Showing or hiding the card fields also decides whether btnOk validates them and takes
        ' the CC Merchant branch.
        If cboPayMethod.SelectedItem = "CC Merchant" Then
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

    Private Sub cboPayMethod_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPayMethod.TextChanged
        If cboPayMethod.Text.Length = 0 Then
            cboPayMethod.BackColor = Color.LightYellow
        Else
            cboPayMethod.BackColor = Color.White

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
    End Sub

    Private Sub txtCCExp_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCCExp.TextChanged
        If txtCCExp.TextLength = 0 Then
            txtCCExp.BackColor = Color.LightYellow
        Else
            txtCCExp.BackColor = Color.White
        End If
    End Sub

    Private Sub cboPax_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPax.SelectedIndexChanged
        ' The selected item's text is used as is for the "/P" suffix. Clearing the selection
        ' empties it, so no suffix is added.
        If cboPax.SelectedIndex > -1 Then
            psgrAssn = cboPax.SelectedItem
        Else
            psgrAssn = ""
        End If

    End Sub

    Private Sub cbxInclSeg_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxInclSeg.CheckedChanged
        If cbxInclSeg.Checked Then
            lbSegCity.Visible = True
            lbSegDate.Visible = True
            dtpSegDate.Visible = True
            tbSegCity.Visible = True
            ' The city defaults to oMV.HomeCity only when the box is empty, so a typed city
            ' survives toggling the checkbox.
            If tbSegCity.Text = "" Then
                tbSegCity.Text = oMV.HomeCity
            End If
        Else
            lbSegCity.Visible = False
            lbSegDate.Visible = False
            dtpSegDate.Visible = False
            tbSegCity.Visible = False
        End If

    End Sub

    Private Sub cboTT_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTT.SelectedIndexChanged
        If cboTT.SelectedIndex > -1 Then
            ' This Text value is replaced in btnOk by SelectedValue before any command is built.
            feetraveltype = cboTT.Text
        End If
    End Sub

    Private Sub btReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btReset.Click
        ' Clearing the vendor makes btnOk demand a new selection, unless novendors is True.
        cboVendor.SelectedIndex = -1
        feeVendorCode = ""
        Me.Refresh()
    End Sub
End Class
