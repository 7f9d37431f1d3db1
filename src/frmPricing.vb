''' <summary>
''' Collects a booking's fare, taxes, surcharges and an optional per-passenger breakdown, stores the
''' totals on the shared bkg object, and builds command text in bkg.g_priCmd and bkg.g_priRiiCmd.
''' Two radio buttons pick the mode: total mode uses up to two described other charges, while
''' breakdown mode uses passenger and extra-item rows that UpdateTotals sums and that must equal the
''' fare. RefreshBreakdown sets which controls are visible, and btnOk_Click reads that visibility as
''' the current mode. The Leave handlers reduce each entry to numeric text or blank before
''' btnOk_Click converts it. OK records how much it added to bkg.finalamt so that a later press can
''' take it back out; Back clears the commands and returns DialogResult.No.
''' </summary>
Public Class frmPricing
    Public bkg As clsBkg
    ''' <summary>
    ''' priCmd collects the RIA lines and priRiiCmd the RII lines; they reach bkg only when OK
    ''' completes.
    ''' </summary>
    Dim priCmd, priRiiCmd As String
    ''' <summary>
    ''' These hold the amounts parsed on the latest OK press so the command builder can reuse them;
    ''' taxesinfinal is the amount this form last added to bkg.finalamt.
    ''' </summary>
    Dim othchg1, othchg2, misctax, taxesinfinal As Double

    ''' <summary>
    ''' Validates, stores the totals on bkg, builds the command strings and closes the dialog with
    ''' OK; any early Exit Sub leaves the dialog open with lblErr explaining why.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        lblErr.Text = ""

        ' Fare is required in both modes; air fare is required only when its box is visible, which
        ' frmPricing_Load arranges for cruiseandair bookings.
        If txtFare.TextLength = 0 Then
            lblErr.Text = "Fare is required"
            txtFare.Focus()
            Exit Sub
        Else
            If txtAirFare.Visible = True Then
                If txtAirFare.TextLength = 0 Then
                    lblErr.Text = "Air Fare is required"
                    txtAirFare.Focus()
                    Exit Sub
                End If
            End If
        End If

        ' Each Next totals afresh, so going back and forward does not add the charges twice.
        misctax = 0 : othchg1 = 0 : othchg2 = 0
        bkg.ttltaxes = 0 : bkg.ttlothertaxes = 0 : bkg.ttlfuelcharge = 0
        ' Example: if finalamt is 1080 after an earlier press that added 80, it drops back to 1080
        ' - 80 = 1000 before this press adds its own taxes.
        bkg.finalamt = bkg.finalamt - taxesinfinal : taxesinfinal = 0
        ' The assignment converts the text to Double implicitly; txtTaxes_Leave has already left
        ' it numeric or blank.
        If txtTaxes.TextLength > 0 Then
            misctax = txtTaxes.Text
            bkg.ttltaxes = misctax
        End If
        bkg.ttlprice = txtFare.Text
        ' Fuel surcharge counts toward ttltaxes and is also kept alone in ttlfuelcharge so total
        ' mode can give it its own line.
        If txtFuelSC.Text <> "" Then
            bkg.ttlfuelcharge = txtFuelSC.Text
            bkg.ttltaxes = bkg.ttltaxes + bkg.ttlfuelcharge
        End If
        ' txtOC1Amt is visible only in total mode, because RefreshBreakdown hides both
        ' other-charge rows for a breakdown; text left in those boxes is therefore ignored in
        ' breakdown mode.
        If txtOC1Amt.Visible = True Then
            If txtOC1Amt.Text <> "" Then
                ' A description is required because it becomes the -M text of that charge's RIA
                ' line.
                If txtOc1Desc.TextLength = 0 Then
                    lblErr.Text = "Oth Chg 1 Description required"
                    txtOc1Desc.Focus()
                    Exit Sub
                End If
                othchg1 = txtOC1Amt.Text
                ' Both other charges are added into bkg.ttlothertaxes.
                bkg.ttlothertaxes = bkg.ttlothertaxes + othchg1
            End If
            If txtOC2Amt.Text <> "" Then
                If txtOC2Desc.TextLength = 0 Then
                    lblErr.Text = "Oth Chg 2 Description required"
                    txtOC2Desc.Focus()
                    Exit Sub
                End If
                othchg2 = txtOC2Amt.Text
                bkg.ttlothertaxes = bkg.ttlothertaxes + othchg2
            End If
            ' Example: taxes 50 + fuel 20 + other charge 10 gives ttltaxes 80, with ttlothertaxes
            ' holding the 10.
            bkg.ttltaxes = bkg.ttltaxes + bkg.ttlothertaxes
        End If

        ' Only a positive sum goes into finalamt and is remembered; otherwise taxesinfinal stays
        ' at the 0 set by the reset above.
        If bkg.ttltaxes > 0 Then
            bkg.finalamt = bkg.finalamt + bkg.ttltaxes
            taxesinfinal = bkg.ttltaxes
        End If

        ' Air values are copied only when the air boxes are shown, and a blank air tax is stored
        ' as 0; otherwise bkg.ttlairfare is not touched here.
        If txtAirFare.Visible = True Then
            bkg.ttlairfare = txtAirFare.Text
            If txtAirTaxes.Text <> "" Then bkg.ttlairtax = txtAirTaxes.Text Else bkg.ttlairtax = 0
        End If

        ' A zero fare stops before any command is built or DialogResult is set, so the dialog
        ' stays open; the totals already stored on bkg remain.
        If bkg.ttlprice = 0 Then Exit Sub
        If rdoTotal.Checked = True Then
            ' Example with msType "Cruise", fare 1000 and taxes 50: "RIA1000.00-MCruise
            ' Total;RIA50.00-MMisc. Cruise Charges;".
            priCmd = "RIA" & Format(bkg.ttlprice, "F") & "-M" & frmMain.msType & " Total;"
            ' Total mode lists misctax alone, because fuel and the other charges follow as
            ' separate lines; each amount then appears exactly once.
            If misctax > 0 Then
                priCmd = priCmd & "RIA" & Format(misctax, "F")
                If frmMain.msType = "Cruise" Then
                    priCmd = priCmd & "-MMisc. Cruise Charges;"
                Else
                    priCmd = priCmd & "-MMisc Charges and Taxes;"
                End If
            End If
            ' An air fare line is always followed by a government taxes line, which reads 0.00
            ' when air taxes were blank.
            If bkg.ttlairfare > 0 Then priCmd = priCmd & "RIA" & Format(bkg.ttlairfare, "F") & "-MAirfare;" & _
                                                    "RIA" & Format(bkg.ttlairtax, "F") & "-MGov taxes and fees;"
            If bkg.ttlfuelcharge > 0 Then
                priCmd = priCmd & "RIA" & Format(bkg.ttlfuelcharge, "F") & "-MFuel Surcharge;"
            End If
            If txtOC1Amt.Visible = True Then
                ' The description is inserted verbatim after -M, already uppercased by its Leave
                ' handler.
                If othchg1 > 0 Then priCmd = priCmd & "RIA" & Format(othchg1, "F") & "-M" & txtOc1Desc.Text & ";"
                If othchg2 > 0 Then priCmd = priCmd & "RIA" & Format(othchg2, "F") & "-M" & txtOC2Desc.Text & ";"
            End If
        Else
            ' UpdateTotals refills txtCalcTotal from the breakdown rows. Refresh repaints the form
            ' so the new totals show before the check below. A gap it reports stops here.
            UpdateTotals()
            Refresh()
            If lblErr.Text <> "" Then Exit Sub
            If rdoBkdwn.Checked = True Then
                ' The check compares text, so it depends on both boxes carrying the same
                ' fixed-point formatting; txtFare_Leave and UpdateTotals each apply Format "F",
                ' e.g. "1550.00" against "1550.00".
                If txtFare.Text <> txtCalcTotal.Text Then
                    lblErr.Text = "Total Fare and Calculated Total are not equal"
                    txtFare.Focus()
                    Exit Sub
                End If
            End If
            ' priRiiCmd starts with a header, then gets one semicolon-ended RII line per filled
            ' row, and ends with the total line.
            priRiiCmd = "RII Price Breakdown ;"
            If txtTotalAdtFare.TextLength > 0 Then
                If txtAdDesc.Text = "Adult" Then
                    ' The count text is compared numerically through implicit conversion; only the
                    ' exact word "Adult" is made plural, so a custom description keeps its
                    ' wording.
                    If txtNumAdts.Text > 1 Then txtAdDesc.Text = "Adults"
                End If
                ' Example: "RII 2 Adults at 450.00 per person for a Total of 900.00;".
                priRiiCmd = priRiiCmd & "RII " & txtNumAdts.Text & " " & txtAdDesc.Text & _
                    " at " & txtPPAdt.Text & " per person for a Total of " & _
                    txtTotalAdtFare.Text & ";"
            End If
            If txtTotalChdFare.TextLength > 0 Then
                If txtChdDesc.Text = "Child" Then
                    If txtNumChd.Text > 1 Then txtChdDesc.Text = "Children"
                End If
                priRiiCmd = priRiiCmd & "RII " & txtNumChd.Text & " " & txtChdDesc.Text & _
                    " at " & txtPPChd.Text & " per person for a Total of " & _
                txtTotalChdFare.Text & ";"
            End If
            If txtTotalOthFare.TextLength > 0 Then
                ' The other row has no fixed word to check, so its description is made plural by
                ' appending "s" whenever the count exceeds one.
                If txtNumOth.Text > 1 Then txtOthDesc.Text = txtOthDesc.Text & "s"
                priRiiCmd = priRiiCmd & "RII " & txtNumOth.Text & " " & txtOthDesc.Text & _
                    " at " & txtPPOth.Text & " per person for a Total of " & _
                txtTotalOthFare.Text & ";"
            End If
            ' Extra items have no count, so each line carries only the description and the amount.
            If txtOth1Fare.TextLength > 0 Then
                priRiiCmd = priRiiCmd & "RII " & txtOth1Desc.Text & " at " & txtOth1Fare.Text & ";"
            End If
            If txtOth2Fare.TextLength > 0 Then
                priRiiCmd = priRiiCmd & "RII " & txtOth2Desc.Text & " at " & txtOth2Fare.Text & ";"
            End If
            If txtOth3Fare.TextLength > 0 Then
                priRiiCmd = priRiiCmd & "RII " & txtOth3Desc.Text & " at " & txtOth3Fare.Text & ";"
            End If
            ' The total line has no trailing semicolon and closes the string.
            priRiiCmd = priRiiCmd & "RII Total for all .............................   " & txtCalcTotal.Text
            priCmd = "RIA" & Format(bkg.ttlprice, "F") & "-M" & frmMain.msType & " Total;"
            ' Breakdown mode reports taxes plus fuel as one line, since the other charges are
            ' excluded here and fuel gets no separate line.
            If bkg.ttltaxes > 0 Then
                priCmd = priCmd & "RIA" & Format(bkg.ttltaxes, "F")
                If frmMain.msType = "Cruise" Then
                    priCmd = priCmd & "-MMisc. Cruise Charges;"
                Else
                    priCmd = priCmd & "-MOther Charges and Taxes;"
                End If
            End If
            If bkg.ttlairfare > 0 Then priCmd = priCmd & "RIA" & Format(bkg.ttlairfare, "F") & "-MAirfare;" _
                & "RIA" & Format(bkg.ttlairtax, "F") & "-MGov taxes and fees;"
            ' g_priRiiCmd is set only in breakdown mode; in total mode it keeps whatever value it
            ' already had.
            bkg.g_priRiiCmd = priRiiCmd
        End If

        ' PricedTotal runs after every total and finalamt above has been stored on bkg.
        bkg.invtotal = bkg.PricedTotal()

        bkg.g_priCmd = priCmd
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Clears the built commands on bkg and returns DialogResult.No; totals stored on bkg by an
    ''' earlier OK are left as they are.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        priCmd = ""
        bkg.g_priCmd = ""
        bkg.g_priRiiCmd = ""
        Me.DialogResult = DialogResult.No
    End Sub

    Private Sub frmPricing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A calculated total present at load means a breakdown was entered, so breakdown mode is
        ' selected; otherwise total mode.
        If txtCalcTotal.TextLength > 0 Then rdoBkdwn.Checked = True Else rdoTotal.Checked = True
        ' Called directly so the visibility follows the chosen mode even when the line above
        ' raises no CheckedChanged event.
        Call RefreshBreakdown()
        If bkg.cruiseandair = True Then
            lblAirFare.Visible = True
            lblAirTaxes.Visible = True
            txtAirFare.Visible = True
            txtAirTaxes.Visible = True
            ' Air taxes start at 0.00 so leaving them untouched counts as zero.
            txtAirTaxes.Text = "0.00"
        Else
            lblAirFare.Visible = False
            lblAirTaxes.Visible = False
            txtAirFare.Visible = False
            txtAirTaxes.Visible = False
        End If

        ' The ttlvenins amount appears only as a read-only label, and only when it is positive.
        If bkg.ttlvenins > 0 Then
            lblVenIns.Visible = True
            lblVenInsTotal.Visible = True
            lblVenInsTotal.Text = Format(bkg.ttlvenins, "F")
            lblVenIns.BackColor = Color.White
        Else
            lblVenIns.Visible = False
            lblVenInsTotal.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Shows the breakdown rows and hides the two other-charge rows, or the reverse; btnOk_Click
    ''' reads these visibility flags to tell which mode is active.
    ''' </summary>
    Private Sub RefreshBreakdown()
        If rdoBkdwn.Checked = True Then
            lblNumAd.Visible = True
            lblNumChd.Visible = True
            lblNumOth.Visible = True
            lblOthItems.Visible = True
            txtNumAdts.Visible = True
            txtNumChd.Visible = True
            txtNumOth.Visible = True
            lblXnumAd.Visible = True
            lblXNumChd.Visible = True
            lblXNumOth.Visible = True
            txtAdDesc.Visible = True
            txtChdDesc.Visible = True
            txtOthDesc.Visible = True
            txtAdDesc.Visible = True
            txtChdDesc.Visible = True
            txtOthDesc.Visible = True
            txtOth1Desc.Visible = True
            txtOth2Desc.Visible = True
            txtOth3Desc.Visible = True
            txtPPAdt.Visible = True
            txtPPChd.Visible = True
            txtPPOth.Visible = True
            txtTotalAdtFare.Visible = True
            txtTotalChdFare.Visible = True
            txtTotalOthFare.Visible = True
            txtOth1Fare.Visible = True
            txtOth2Fare.Visible = True
            txtOth3Fare.Visible = True
            lblCalcTotal.Visible = True
            txtCalcTotal.Visible = True
            btnCalc.Visible = True
            btnClear.Visible = True
            lblDesc1.Visible = False
            lblOthChg1.Visible = False
            txtOc1Desc.Visible = False
            txtOC1Amt.Visible = False
            lblDesc2.Visible = False
            lblOthChg2.Visible = False
            txtOC2Desc.Visible = False
            txtOC2Amt.Visible = False
        Else
            lblNumAd.Visible = False
            lblNumChd.Visible = False
            lblNumOth.Visible = False
            lblOthItems.Visible = False
            txtNumAdts.Visible = False
            txtNumChd.Visible = False
            txtNumOth.Visible = False
            lblXnumAd.Visible = False
            lblXNumChd.Visible = False
            lblXNumOth.Visible = False
            txtAdDesc.Visible = False
            txtChdDesc.Visible = False
            txtOthDesc.Visible = False
            txtAdDesc.Visible = False
            txtChdDesc.Visible = False
            txtOthDesc.Visible = False
            txtOth1Desc.Visible = False
            txtOth2Desc.Visible = False
            txtOth3Desc.Visible = False
            txtPPAdt.Visible = False
            txtPPChd.Visible = False
            txtPPOth.Visible = False
            txtTotalAdtFare.Visible = False
            txtTotalChdFare.Visible = False
            txtTotalOthFare.Visible = False
            txtOth1Fare.Visible = False
            txtOth2Fare.Visible = False
            txtOth3Fare.Visible = False
            lblCalcTotal.Visible = False
            txtCalcTotal.Visible = False
            btnCalc.Visible = False
            btnClear.Visible = False
            lblDesc1.Visible = True
            lblOthChg1.Visible = True
            txtOc1Desc.Visible = True
            txtOC1Amt.Visible = True
            lblDesc2.Visible = True
            lblOthChg2.Visible = True
            txtOC2Desc.Visible = True
            txtOC2Amt.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Blank stays blank so the yellow required-field colour stays on; unparsable text becomes
    ''' "0.00", which OK then stops at the zero-fare check.
    ''' </summary>
    Private Sub txtFare_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFare.Leave
        If txtFare.Text.Length = 0 Then
            txtFare.Text = ""
        Else
            Try
                txtFare.Text = Format(CDbl(txtFare.Text), "F")
            Catch ex As Exception
                txtFare.Text = "0.00"
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Light yellow marks the required fare as still empty; txtAirFare_TextChanged does the same
    ''' for air fare.
    ''' </summary>
    Private Sub txtFare_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFare.TextChanged
        If txtFare.TextLength = 0 Then
            txtFare.BackColor = Color.LightYellow
        Else
            txtFare.BackColor = Color.White
        End If
    End Sub

    Private Sub txtAirFare_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAirFare.TextChanged
        If txtAirFare.TextLength = 0 Then
            txtAirFare.BackColor = Color.LightYellow
        Else
            txtAirFare.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Clearing txtCalcTotal makes frmPricing_Load pick total mode next time; the panel itself is
    ''' switched by rdoBkdwn_CheckedChanged.
    ''' </summary>
    Private Sub rdoTotal_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoTotal.CheckedChanged
        If rdoTotal.Checked = True Then
            rdoBkdwn.Checked = False
            txtCalcTotal.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' This handler fires when breakdown is checked and again when it is unchecked, so the one call
    ''' covers both directions.
    ''' </summary>
    Private Sub rdoBkdwn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoBkdwn.CheckedChanged
        Call RefreshBreakdown()
    End Sub

    ''' <summary>
    ''' Checks that every row is filled in pairs, writes each row's total and the grand total into
    ''' txtCalcTotal, and reports the first gap in lblErr.
    ''' </summary>
    Private Sub UpdateTotals()
        Dim ttladt, ttlchd, ttloth, ttloth1, ttloth2, ttloth3, ttl As Double
        Dim ti As Integer
        ttl = 0
        lblErr.Text = ""

        ' Pairs are checked in a fixed order (adults, children, other, then the three extra
        ' items); the first gap sets "Missing value", focuses the empty partner and returns before
        ' any total changes.
        If txtNumAdts.TextLength > 0 And txtPPAdt.TextLength = 0 Then
            lblErr.Text = "Missing value"
            txtPPAdt.Focus()
            Exit Sub
        End If
        If txtNumAdts.TextLength = 0 And txtPPAdt.TextLength > 0 Then
            lblErr.Text = "Missing value"
            txtNumAdts.Focus()
            Exit Sub
        End If
        If txtNumChd.TextLength > 0 And txtPPChd.TextLength = 0 Then
            lblErr.Text = "Missing value"
            txtPPChd.Focus()
            Exit Sub
        End If
        If txtNumChd.TextLength = 0 And txtPPChd.TextLength > 0 Then
            lblErr.Text = "Missing value"
            txtNumChd.Focus()
            Exit Sub
        End If
        If txtNumOth.TextLength > 0 And txtPPOth.TextLength = 0 Then
            lblErr.Text = "Missing value"
            txtPPOth.Focus()
            Exit Sub
        End If
        If txtNumOth.TextLength = 0 And txtPPOth.TextLength > 0 Then
            lblErr.Text = "Missing value"
            txtNumOth.Focus()
            Exit Sub
        End If
        If txtOth1Desc.TextLength > 0 And txtOth1Fare.TextLength = 0 Then
            lblErr.Text = "Missing value"
            txtOth1Fare.Focus()
            Exit Sub
        End If
        If txtOth1Desc.TextLength = 0 And txtOth1Fare.TextLength > 0 Then
            lblErr.Text = "Missing value"
            txtOth1Desc.Focus()
            Exit Sub
        End If
        If txtOth2Desc.TextLength > 0 And txtOth2Fare.TextLength = 0 Then
            lblErr.Text = "Missing value"
            txtOth2Fare.Focus()
            Exit Sub
        End If
        If txtOth2Desc.TextLength = 0 And txtOth2Fare.TextLength > 0 Then
            lblErr.Text = "Missing value"
            txtOth2Desc.Focus()
            Exit Sub
        End If
        If txtOth3Desc.TextLength > 0 And txtOth3Fare.TextLength = 0 Then
            lblErr.Text = "Missing value"
            txtOth3Fare.Focus()
            Exit Sub
        End If
        If txtOth3Desc.TextLength = 0 And txtOth3Fare.TextLength > 0 Then
            lblErr.Text = "Missing value"
            txtOth3Desc.Focus()
            Exit Sub
        End If

        ' Example: 2 adults at 450.00 gives "900.00"; the formatted text is converted back so the
        ' grand total adds the rounded row values.
        If txtNumAdts.TextLength > 0 And txtPPAdt.TextLength > 0 Then
            Try
                txtTotalAdtFare.Text = Format(CDbl(txtNumAdts.Text) * CDbl(txtPPAdt.Text), "F")
                ti = ti + CInt(txtNumAdts.Text)
                ttladt = txtTotalAdtFare.Text
            Catch ex As Exception
                ' A conversion failure shows a message and exits before txtCalcTotal is written;
                ' lblErr stays empty in this case.
                MsgBox("Update Totals Failed")
                Exit Sub
            End Try
        Else : ttladt = 0
        End If
        If txtNumChd.TextLength > 0 And txtPPChd.TextLength > 0 Then
            Try
                txtTotalChdFare.Text = Format(CDbl(txtNumChd.Text) * CDbl(txtPPChd.Text), "F")
                ti = ti + CInt(txtNumChd.Text)
                ttlchd = txtTotalChdFare.Text
            Catch ex As Exception
                MsgBox("Update Totals Failed")
                Exit Sub
            End Try
        Else : ttlchd = 0
        End If
        If txtNumOth.TextLength > 0 And txtPPOth.TextLength > 0 Then
            Try
                txtTotalOthFare.Text = Format(CDbl(txtNumOth.Text) * CDbl(txtPPOth.Text), "F")
                ti = ti + CInt(txtNumOth.Text)
                ttloth = txtTotalOthFare.Text
            Catch ex As Exception
                MsgBox("Update Totals Failed")
                Exit Sub
            End Try
        Else : ttloth = 0
        End If
        ' A failed conversion of an extra item is ignored and that item counts as 0 in the sum.
        If txtOth1Fare.TextLength > 0 Then
            Try
                ttloth1 = txtOth1Fare.Text
                txtOth1Fare.Text = Format(ttloth1, "F")
            Catch ex As Exception
            End Try
        End If
        If txtOth2Fare.TextLength > 0 Then
            Try
                ttloth2 = txtOth2Fare.Text
                txtOth2Fare.Text = Format(ttloth2, "F")
            Catch ex As Exception
            End Try
        End If
        If txtOth3Fare.TextLength > 0 Then
            Try
                ttloth3 = txtOth3Fare.Text
                txtOth3Fare.Text = Format(ttloth3, "F")
            Catch ex As Exception
            End Try
        End If

        ' Example: 900.00 adults + 600.00 children + 50.00 extra item gives txtCalcTotal
        ' "1550.00".
        ttl = ttladt + ttlchd + ttloth + ttloth1 + ttloth2 + ttloth3
        txtCalcTotal.Text = Format(ttl, "F")
    End Sub


    ''' <summary>
    ''' Format "0" rounds the count to a whole number, e.g. 2.6 becomes "3"; non-numeric text is
    ''' cleared and focus stays in the box.
    ''' </summary>
    Private Sub txtNumAdts_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumAdts.Leave
        If txtNumAdts.TextLength > 0 Then
            If Not IsNumeric(txtNumAdts.Text) Then
                txtNumAdts.Text = ""
                txtNumAdts.Focus()
                Exit Sub
            Else
                txtNumAdts.Text = Format(CDbl(txtNumAdts.Text), "0")
            End If
        End If
    End Sub

    ''' <summary>
    ''' After normalising the per-person amount, the row total is recomputed at once so it shows
    ''' before Calc is pressed; the child and other handlers work the same way.
    ''' </summary>
    Private Sub txtPPAdt_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPPAdt.Leave
        Dim tp As Double
        If txtPPAdt.TextLength > 0 Then
            If Not IsNumeric(txtPPAdt.Text) Then
                txtPPAdt.Text = ""
                txtPPAdt.Focus()
                Exit Sub
            Else
                txtPPAdt.Text = Format(CDbl(txtPPAdt.Text), "F")
            End If
        End If
        If txtNumAdts.TextLength > 0 And txtPPAdt.TextLength > 0 Then
            Try
                txtTotalAdtFare.Text = Format(CDbl(txtNumAdts.Text) * CDbl(txtPPAdt.Text), "F")
                tp = txtTotalAdtFare.Text
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub txtNumChd_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumChd.Leave
        If txtNumChd.TextLength > 0 Then
            If Not IsNumeric(txtNumChd.Text) Then
                txtNumChd.Text = ""
                txtNumChd.Focus()
                Exit Sub
            Else
                txtNumChd.Text = Format(CDbl(txtNumChd.Text), "0")
            End If
        End If
    End Sub

    Private Sub txtPPChd_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPPChd.Leave
        Dim tp As Double
        If txtPPChd.TextLength > 0 Then
            If Not IsNumeric(txtPPChd.Text) Then
                txtPPChd.Text = ""
                txtPPChd.Focus()
                Exit Sub
            Else
                txtPPChd.Text = Format(CDbl(txtPPChd.Text), "F")
            End If
        End If
        If txtNumChd.TextLength > 0 And txtPPChd.TextLength > 0 Then
            Try
                txtTotalChdFare.Text = Format(CDbl(txtNumChd.Text) * CDbl(txtPPChd.Text), "F")
                tp = txtTotalChdFare.Text
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub txtNumOth_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumOth.Leave
        If txtNumOth.TextLength > 0 Then
            If Not IsNumeric(txtNumOth.Text) Then
                txtNumOth.Text = ""
                txtNumOth.Focus()
                Exit Sub
            Else
                txtNumOth.Text = Format(CDbl(txtNumOth.Text), "0")
            End If
        End If
    End Sub

    Private Sub txtPPOth_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPPOth.Leave
        Dim tp As Double
        If txtPPOth.TextLength > 0 Then
            If Not IsNumeric(txtPPOth.Text) Then
                txtPPOth.Text = ""
                txtPPOth.Focus()
                Exit Sub
            Else
                txtPPOth.Text = Format(CDbl(txtPPOth.Text), "F")
            End If
        End If
        If txtNumOth.TextLength > 0 And txtPPOth.TextLength > 0 Then
            Try
                txtTotalOthFare.Text = Format(CDbl(txtNumOth.Text) * CDbl(txtPPOth.Text), "F")
                tp = txtTotalOthFare.Text
            Catch ex As Exception
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Each extra-item fare is either cleared when non-numeric or rewritten to fixed-point, so
    ''' UpdateTotals normally finds convertible text.
    ''' </summary>
    Private Sub txtOth1Fare_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOth1Fare.Leave
        If txtOth1Fare.TextLength > 0 Then
            If Not IsNumeric(txtOth1Fare.Text) Then
                txtOth1Fare.Text = ""
                txtOth1Fare.Focus()
                Exit Sub
            Else
                txtOth1Fare.Text = Format(CDbl(txtOth1Fare.Text), "F")
            End If
        End If
    End Sub

    Private Sub txtOth2Fare_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOth2Fare.Leave
        If txtOth2Fare.TextLength > 0 Then
            If Not IsNumeric(txtOth2Fare.Text) Then
                txtOth2Fare.Text = ""
                txtOth2Fare.Focus()
                Exit Sub
            Else
                txtOth2Fare.Text = Format(CDbl(txtOth2Fare.Text), "F")
            End If
        End If
    End Sub

    Private Sub txtOth3Fare_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOth3Fare.Leave
        If txtOth3Fare.TextLength > 0 Then
            If Not IsNumeric(txtOth3Fare.Text) Then
                txtOth3Fare.Text = ""
                txtOth3Fare.Focus()
                Exit Sub
            Else
                txtOth3Fare.Text = Format(CDbl(txtOth3Fare.Text), "F")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Calc recomputes only in breakdown mode; OK also runs UpdateTotals itself, so pressing Calc
    ''' first is optional.
    ''' </summary>
    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        If rdoBkdwn.Checked = True Then UpdateTotals()
    End Sub

    ''' <summary>
    ''' Blanks every breakdown amount, count and extra description plus the calculated total, but
    ''' leaves the adult, child and other descriptions as they are.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtNumAdts.Text = ""
        txtPPAdt.Text = ""
        txtNumChd.Text = ""
        txtPPChd.Text = ""
        txtNumOth.Text = ""
        txtPPOth.Text = ""
        txtOth1Fare.Text = ""
        txtOth2Fare.Text = ""
        txtOth3Fare.Text = ""
        txtTotalAdtFare.Text = ""
        txtTotalChdFare.Text = ""
        txtTotalOthFare.Text = ""
        txtOth1Desc.Text = ""
        txtOth2Desc.Text = ""
        txtOth3Desc.Text = ""
        txtOth1Fare.Text = ""
        txtOth2Fare.Text = ""
        txtOth3Fare.Text = ""
        txtCalcTotal.Text = ""
        lblErr.Text = ""
    End Sub

    ''' <summary>
    ''' Same numeric-or-blank rule as the other amount boxes, so btnOk_Click can convert othchg1
    ''' directly.
    ''' </summary>
    Private Sub txtOC1Amt_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOC1Amt.Leave
        If txtOC1Amt.TextLength > 0 Then
            If Not IsNumeric(txtOC1Amt.Text) Then
                txtOC1Amt.Text = ""
                txtOC1Amt.Focus()
                Exit Sub
            Else
                txtOC1Amt.Text = Format(CDbl(txtOC1Amt.Text), "F")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uppercases the description that btnOk_Click places in this charge's RIA line;
    ''' txtOC2Desc_Leave does the same for the second charge.
    ''' </summary>
    Private Sub txtOc1Desc_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOc1Desc.Leave
        If txtOc1Desc.TextLength > 0 Then
            txtOc1Desc.Text = UCase(txtOc1Desc.Text)
        End If
    End Sub

    Private Sub txtOC2Amt_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOC2Amt.Leave
        If txtOC2Amt.TextLength > 0 Then
            If Not IsNumeric(txtOC2Amt.Text) Then
                txtOC2Amt.Text = ""
                txtOC2Amt.Focus()
                Exit Sub
            Else
                txtOC2Amt.Text = Format(CDbl(txtOC2Amt.Text), "F")
            End If
        End If
    End Sub

    Private Sub txtOC2Desc_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOC2Desc.Leave
        If txtOC2Desc.TextLength > 0 Then
            txtOC2Desc.Text = UCase(txtOC2Desc.Text)
        End If
    End Sub

    ''' <summary>
    ''' Normalises the taxes to fixed-point or blanks them, which is the form btnOk_Click expects
    ''' when it assigns misctax.
    ''' </summary>
    Private Sub txtTaxes_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTaxes.Leave
        If txtTaxes.TextLength > 0 Then
            If Not IsNumeric(txtTaxes.Text) Then
                txtTaxes.Text = ""
                txtTaxes.Focus()
                Exit Sub
            Else
                txtTaxes.Text = Format(CDbl(txtTaxes.Text), "F")
            End If
        End If
    End Sub

    Private Sub txtFuelSC_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFuelSC.Leave
        If txtFuelSC.TextLength > 0 Then
            If Not IsNumeric(txtFuelSC.Text) Then
                txtFuelSC.Text = ""
                txtFuelSC.Focus()
                Exit Sub
            Else
                txtFuelSC.Text = Format(CDbl(txtFuelSC.Text), "F")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Air taxes follow the same rule; a blank value is stored as 0 by btnOk_Click.
    ''' </summary>
    Private Sub txtAirTaxes_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAirTaxes.Leave
        If txtAirTaxes.TextLength > 0 Then
            If Not IsNumeric(txtAirTaxes.Text) Then
                txtAirTaxes.Text = ""
                txtAirTaxes.Focus()
                Exit Sub
            Else
                txtAirTaxes.Text = Format(CDbl(txtAirTaxes.Text), "F")
            End If
        End If
    End Sub
End Class
