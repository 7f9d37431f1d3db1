' Collects cruise booking and payment details, validates them, and builds two semicolon-separated
' host command strings that are handed back through bkg. On load, get_vars reads the current PNR's
' cruise segments to prefill the segment number. It also shows the final-payment fields only for
' Deposit and AddDep invoices. btnOK_Click checks the fields in a fixed order and stops at the
' first failure with a message in lblErr. When every check passes, it copies the values into bkg,
' assembles payCmd and riaCmd, and closes with an OK result. bkg must be assigned before the form
' loads, since the load handler reads bkg.invtype at once.
Imports System
Imports System.Windows.Forms

Public Class frmAmaCruise
    ''' <summary>
    ''' Shared booking record: get_vars reads invtype and invtotal from it, and btnOK_Click fills it
    ''' in and returns the built commands in g_payCmd and g_cruRiaCmd.
    ''' </summary>
    Public bkg As clsBkg
    Public oMV As clsGlobalVars
    ''' <summary>
    ''' Ends each host entry so several entries can sit in one string, e.g. "RIA100.00-MCruise
    ''' Total;RIA25.00-MMisc. Cruise Charges;".
    ''' </summary>
    Private Const enditem As String = ";"
    ''' <summary>
    ''' Holds the RM, RII and RIU entries; riaCmd holds the RIA entries. btnOK_Click rebuilds both
    ''' from empty on each successful pass.
    ''' </summary>
    Private payCmd As String
    Private riaCmd As String
    ''' <summary>
    ''' Setting the data set also rebinds CVendorBindingSource, so the cruise line list follows the
    ''' new data.
    ''' </summary>
    Public Property cruisesource() As Global.LorneZo.DataSet1
        Get
            Return DataSet1
        End Get
        Set(ByVal value As Global.LorneZo.DataSet1)
            DataSet1 = value
            CVendorBindingSource.DataSource = DataSet1
        End Set
    End Property

    Private Sub frmCruAccting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        get_vars()
    End Sub
    ''' <summary>
    ''' Retrieves the PNR through a host session and counts its cruise segments. It then sets which
    ''' final-payment controls are shown, based on bkg.invtype.
    ''' </summary>
    Public Sub get_vars()
        Dim p As New s1aPNR.PNR
        Dim s As New k1aHostToolKit.HostSession
        'check for cruise segment
        Dim crs As s1aPNR.CruiseSegment
        Dim ctext, cport As String
        ' After the loop, celem holds the element number of the last segment visited, and cbld
        ' holds how many segments there were.
        Dim celem As Integer = 0
        Dim [cdate] As Date
        Dim cbld As Integer = 0

        p.RetrievePNR(s, "RTI")
        For Each crs In p.CruiseSegments
            ctext = crs.Text
            celem = crs.ElementNo
            [cdate] = crs.SailingDepartureDate
            cport = crs.SailingDeparturePort
            cbld += 1
        Next

        ' Prefills only when there is exactly one segment. With element number 5 the box shows
        ' "5". With zero or several segments it is left blank, so the user must type the one
        ' wanted.
        If cbld = 1 Then
            Me.txtCruSeg.Text = celem
        Else
            Me.txtCruSeg.Text = ""
        End If

        Me.lblMsType.Text = frmMain.msType
        Me.lblITVar.Text = bkg.invtype
        Me.cboPayMethod.SelectedIndex = 0

        'if invtype is dep and addep
        If bkg.invtype = "Deposit" Or bkg.invtype = "AddDep" Then
            Me.txtComm.Text = "0.00"
            Me.txtComm.Enabled = False
            Me.lblFamt.Visible = True
            Me.lblFC.Visible = True
            Me.lblFD.Visible = True
            Me.txtFA.Visible = True
            If Me.txtTtlPrice.Text.Length = 0 Then
                bkg.finalamt = bkg.invtotal
            Else
                bkg.finalamt = bkg.invtotal - CDbl(Me.txtTtlPrice.Text)
            End If
            Me.txtFA.Text = Format(bkg.finalamt, "F")
            Me.txtFC.Visible = True
            Me.dtpFD.Visible = True
        Else
            Me.txtComm.Enabled = True
            Me.lblFamt.Visible = False
            Me.lblFC.Visible = False
            Me.lblFD.Visible = False
            Me.txtFA.Visible = False
            Me.txtFC.Visible = False
            Me.dtpFD.Visible = False
        End If

        p = Nothing
        s = Nothing
    End Sub

    ''' <summary>
    ''' Each failed check sets lblErr, focuses the field and leaves DialogResult unset, so the
    ''' dialog stays open. Only the final Else branch builds the commands.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        lblErr.Text = ""
        Dim n As Integer
        If Me.txtCruSeg.TextLength = 0 Then
            lblErr.Text = "Cruise Segment Number is required"
            Me.txtCruSeg.Focus()
        ElseIf Me.dtpRet.Value <= Me.dtpDep.Value Then
            lblErr.Text = "Return Date Must be later than Depart Date"
            Me.dtpRet.Focus()
        ElseIf Me.txtNumPax.TextLength = 0 Then
            lblErr.Text = "Number of passengers is required"
            Me.txtNumPax.Focus()
        ElseIf Not Integer.TryParse(Me.txtNumPax.Text, n) OrElse n <= 0 Then
            lblErr.Text = "Invalid Number of passengers"
            Me.txtNumPax.Focus()
        ElseIf cboCruiseLine.Text.Length = 0 Then
            lblErr.Text = "Cruise line is required"
            Me.cboCruiseLine.Focus()
        ElseIf Me.txtSegCity.TextLength = 0 Then
            lblErr.Text = "Embarkation City is required"
            Me.txtSegCity.Focus()
        ElseIf Me.txtConf.TextLength = 0 Then
            lblErr.Text = "Confirmation is required"
            Me.txtConf.Focus()
        ElseIf Me.txtFare.TextLength = 0 Then
            lblErr.Text = "Cruise fare is required"
            Me.txtFare.Focus()
        ElseIf Not IsNumeric(Me.txtFare.Text) OrElse CDbl(Me.txtFare.Text) < 0 Then
            lblErr.Text = "Cruise fare invalid"
            Me.txtFare.Focus()
        ElseIf Me.txtTtlPrice.TextLength < 1 Then
            lblErr.Text = "Amount is Required"
            Me.txtTtlPrice.Focus()
        ElseIf Not IsNumeric(Me.txtTtlPrice.Text) OrElse CDbl(Me.txtTtlPrice.Text) < 0 Then
            lblErr.Text = "Amount must be a positive number"
            Me.txtTtlPrice.Focus()
        ElseIf Me.txtComm.TextLength = 0 Then
            lblErr.Text = "Commission is required"
            Me.txtComm.Focus()
        ElseIf Me.cboPayMethod.Text.Length <= 0 Then
            lblErr.Text = "Pay Method is required"
            Me.cboPayMethod.Focus()
        Else
            ' Card fields are checked only while visible, i.e. when the pay method index is above
            ' 1. The type must be exactly 2 characters, the number 1 to 16, and the expiry 4
            ' (MMYY).
            If txtCCType.Visible = True Then
                If Me.txtCCType.TextLength <> 2 Then
                    lblErr.Text = "Invalid CC Type"
                    Me.txtCCType.Focus()
                    Exit Sub
                End If
                If Me.txtCCNum.TextLength < 1 Or Me.txtCCNum.TextLength > 16 Then
                    lblErr.Text = "Invalid CC Number"
                    Me.txtCCNum.Focus()
                    Exit Sub
                End If
                If Me.txtCCExp.TextLength <> 4 Then
                    lblErr.Text = "Invalid CC Expiration. Must be MMYY"
                    Me.txtCCExp.Focus()
                    Exit Sub
                End If
            End If
            ' Final-payment checks apply only while those fields are visible, which get_vars sets
            ' for Deposit and AddDep.
            If Me.txtFA.Visible = True Then
                If Me.txtFA.TextLength = 0 Then
                    lblErr.Text = "Final Amount is required"
                    Me.txtFA.Focus()
                    Exit Sub
                End If
                If Me.txtFC.TextLength = 0 Then
                    lblErr.Text = "Final Commission is required"
                    Me.txtFC.Focus()
                    Exit Sub
                End If
                ' The final due date may not fall after the departure date.
                If Me.dtpFD.Value > Me.dtpDep.Value Then
                    lblErr.Text = "Final Due Date is invalid"
                    Me.dtpFD.Focus()
                    Exit Sub
                End If
            End If
            If Me.txtNumPax.TextLength > 0 Then
                bkg.numpax = CInt(Me.txtNumPax.Text)
            Else
                bkg.numpax = 0
            End If

            ' The earlier check only required non-empty text, so non-integer text is caught here
            ' instead.
            Try
                bkg.msNum = Integer.Parse(txtCruSeg.Text)
            Catch ex As Exception
                lblErr.Text = "Invalid Cruise Segment Number"
                Me.txtCruSeg.Focus()
                Exit Sub
            End Try

            bkg.depdate = CDate(Me.dtpDep.Text)
            bkg.retdate = CDate(dtpRet.Text)
            bkg.segcity = Me.txtSegCity.Text
            bkg.itin = bkg.segcity
            bkg.cfm = Me.txtConf.Text
            bkg.cruiseline = Me.cboCruiseLine.Text
            bkg.vencode = Me.cboCruiseLine.SelectedValue
            ' Counts day boundaries between the two dates: departing on day 1 and returning on day
            ' 8 gives 7 nights.
            bkg.numnts = DateDiff(DateInterval.Day, bkg.depdate, bkg.retdate)
            bkg.duedate = Me.dtpPayDate.Value
            bkg.paytype = frmMain.msType
            bkg.rcvdate = dtpPayDate.Value
            bkg.ttlprice = Me.txtFare.Text
            If Me.txtTaxes.TextLength > 0 Then
                bkg.ttltaxes = CDbl(Me.txtTaxes.Text)
            End If

            If txtTtlPrice.Text <> "" Then bkg.invtotal = CDbl(txtTtlPrice.Text)
            If txtComm.Text <> "" Then bkg.invcomm = CDbl(txtComm.Text)
            ' The colon puts both statements inside the single-line If, so fpdate is set only when
            ' txtFA has text.
            If txtFA.Text <> "" Then bkg.finalamt = CDbl(txtFA.Text) : bkg.fpdate = Me.dtpFD.Value
            If txtFC.Text <> "" Then bkg.finalcomm = CDbl(txtFC.Text)
            ' Cash and Check are matched by item text, and any index above 1 counts as card. A
            ' selection that matches none of these leaves bkg.fop as it was.
            If Me.cboPayMethod.SelectedItem = "Cash" Then
                bkg.fop = "CASH"
            ElseIf Me.cboPayMethod.SelectedItem = "Check" Then
                bkg.fop = "CHECK"
            ElseIf Me.cboPayMethod.SelectedIndex > 1 Then
                'credit
                bkg.fop = "CC"
                bkg.fpccstr = Me.txtCCType.Text & Me.txtCCNum.Text
                bkg.fpxp = Me.txtCCExp.Text
            End If
            ' Submit code defaults to "S" and becomes "C" only when fop is neither CHECK nor CASH
            ' and the invoice is Full or Final.
            bkg.submitto = "S"
            If bkg.fop <> "CHECK" And bkg.fop <> "CASH" Then
                If bkg.invtype = "Full" Or bkg.invtype = "Final" Then
                    bkg.submitto = "C"
                End If
            End If
            ' First RM entry: segment number joined directly to the submit code (e.g. "RM*MS3S"),
            ' then pay type, vendor, ttnum, total and commission. Its itinerary part below ends
            ' with the first enditem.
            payCmd = "RM*MS" & bkg.msNum & bkg.submitto & " " & _
                     "*RM" & bkg.paytype & " " & _
                     "*VC" & bkg.vencode & " " & _
                     "*TT" & bkg.ttnum & " " & _
                     "*TF" & Format(bkg.invtotal, "F") & " " & _
                     "*CM$" & Format(bkg.invcomm, "F")
            payCmd &= " *IT" & bkg.itin & " " & _
                      "*SD" & Format(bkg.depdate, "ddMMMyy") & " " & _
                      "*ED" & Format(bkg.retdate, "ddMMMyy") & " " & _
                      "*CF" & bkg.cfm & " " & _
                      "*NP" & bkg.numpax & enditem
            ' Second RM entry carries the card string and expiry for card payments. Otherwise it
            ' carries the pay method and the pay date.
            If bkg.fop = "CC" Then
                payCmd &= "RM*MS" & bkg.msNum & " " & _
                          "*FP" & bkg.fpccstr & " " & _
                          "*XP" & bkg.fpxp & enditem
            Else
                payCmd &= "RM*MS" & bkg.msNum & " " & _
                     "*FP" & bkg.fop & " " & _
                     "*PD" & Format(bkg.duedate, "ddMMMyy") & enditem
            End If
            ' Only "Deposit" adds the final amount, commission and due date entry, plus an RII
            ' line stating the final payment due. AddDep does not.
            If bkg.invtype = "Deposit" Then
                payCmd &= "RM*MS" & bkg.msNum & "*FA" & Format(bkg.finalamt, "F") & " " & _
                          "*FC" & Format(bkg.finalcomm, "F") & " " & _
                          "*FD" & Format(bkg.fpdate, "ddMMMyy") & enditem
                payCmd &= "RIIFinal Payment of $" & _
                          Format(bkg.finalamt, "F") & " " & _
                          "is due by " & _
                          Format(bkg.fpdate, "MMMM d yyyy") & enditem
            End If

            'RIAnn.nn-F    (Name / element specific carrier fee)
            '   M	Misc
            '   CF	Carrier Fee Original Amount(s)
            '   CM	Calculated Carrier Fee Commission
            '   CN	Calculated Carrier Fee Net Commission
            '   CS	Calculated Carrier Fee Surcharge Amount
            '   A1	Calculated Carrier Fee Insurance Amount
            '   A2	Calculated Carrier Fee Private Amount
            '   A3	Calculated Carrier Fee Cancellation Amount
            '   A4	Calculated Carrier Fee Excess Baggage Amount
            '   A5	Calculated Carrier Fee Preferred Seat Amount
            '   ST*** to identify a segment (looking at line number 3 in the PNR)
            '   PX to identify a passenger
            'e.g. RIA10.20-CF*PX1*STK ST1-4 ST6 (Passenger 1-segments 1,2,3,4,6, and K)

            riaCmd = "RIA" & Format(bkg.ttlprice, "F") & "-MCruise Total" & enditem
            ' riaCmd always starts with the cruise total line. Taxes, pre/post packages and
            ' discount lines follow only when present or positive.
            If bkg.ttltaxes > 0 Then
                riaCmd &= "RIA" & Format(bkg.ttltaxes, "F") & "-MMisc. Cruise Charges" & enditem
            End If
            If txtPre.TextLength > 0 Then
                riaCmd &= "RIA" & Format(CDbl(txtPre.Text), "F") & "-MPre Cruise package total" & enditem
            End If
            If txtPost.TextLength > 0 Then
                riaCmd &= "RIA" & Format(CDbl(txtPost.Text), "F") & "-MPost Cruise package total" & enditem
            End If
            ' The discount amount is written with a leading minus, e.g. "RIA-50.00-MAgency
            ' Discount;".
            If bkg.ttldiscount > 0 Then
                riaCmd &= "RIA-" & Format(bkg.ttldiscount, "F") & "-MAgency Discount" & enditem
            End If
            ' The payment line is a negative total labelled with the invoice type, pay method and
            ' received date, e.g. "RIA -500.00-MDeposit Paid by CC on ...".
            riaCmd &= "RIA -" & Format(bkg.invtotal, "F") & "-M" & bkg.invtype & " Paid by " & bkg.fop
            riaCmd &= " on " & Format(bkg.rcvdate, "MMMM d yyyy") & enditem

            ' The masked form is card type + mask_cc(number) + "/" + expiry. The RIU entry is
            ' appended either way, using whatever fpccmask already holds.
            If bkg.fpccstr <> "" Then
                bkg.fpccmask = Me.txtCCType.Text & bkg.mask_cc(Me.txtCCNum.Text) & "/" & bkg.fpxp
            End If
            payCmd &= "RIU " & bkg.fop & " " & bkg.fpccmask & enditem

            'pass commands back & close main form
            bkg.g_payCmd = payCmd
            ' A DialogResult of OK closes the modal dialog, so the caller reads both commands from
            ' bkg afterwards.
            bkg.g_cruRiaCmd = riaCmd
            Me.DialogResult = DialogResult.OK

        End If
    End Sub


    ''' <summary>
    ''' Clears the pay command so the caller sees nothing to send; g_cruRiaCmd is left as it was.
    ''' DialogResult No closes the dialog.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        'close form
        payCmd = ""
        bkg.g_payCmd = ""
        Me.DialogResult = DialogResult.No
        Exit Sub
    End Sub

    ''' <summary>
    ''' Recomputes the final amount as fare minus amount, overwriting any earlier value, e.g. fare
    ''' 2000 and amount 500 give 1500.00. Runs only while the final fields are visible and both
    ''' boxes have text.
    ''' </summary>
    Private Sub txtTtlPrice_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTtlPrice.Leave
        If txtFA.Visible = True Then
            If txtTtlPrice.TextLength > 0 Then
                If txtFare.TextLength > 0 Then
                    Dim temp As String = Format(txtTtlPrice.Text, "F")
                    txtFA.Text = Format(CDbl(txtFare.Text) - CDbl(txtTtlPrice.Text), "F")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the other TextChanged handlers: light yellow while empty, white once text is
    ''' entered.
    ''' </summary>
    Private Sub txtTtlPrice_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTtlPrice.TextChanged
        If txtTtlPrice.TextLength > 0 Then
            txtTtlPrice.BackColor = Color.White
        Else
            txtTtlPrice.BackColor = Color.LightYellow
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

    ''' <summary>
    ''' Index above 1 shows the card fields and hides the pay date; 0 or 1 does the reverse.
    ''' btnOK_Click relies on this visibility to decide whether to validate card fields.
    ''' </summary>
    Private Sub cboPayMethod_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPayMethod.SelectedIndexChanged
        If Me.cboPayMethod.SelectedIndex > 1 Then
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

    ''' <summary>
    ''' Moving the departure date resets the return date to match. OK then rejects the form until
    ''' the return date is moved later.
    ''' </summary>
    Private Sub dtpDep_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDep.ValueChanged
        dtpRet.Value = dtpDep.Value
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

    ''' <summary>
    ''' Keeps bkg's cruise line and vendor code in step with the combo. btnOK_Click assigns both
    ''' again before building commands.
    ''' </summary>
    Private Sub cboCruiseLine_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCruiseLine.SelectedIndexChanged
        bkg.cruiseline = Me.cboCruiseLine.Text
        bkg.vencode = Me.cboCruiseLine.SelectedValue
    End Sub

    ''' <summary>
    ''' Fills the final amount from fare minus amount only while it is still empty, unlike
    ''' txtTtlPrice_Leave, which always overwrites it.
    ''' </summary>
    Private Sub txtFare_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFare.Leave
        'calculate final
        If txtFA.Visible = True Then
            If txtFA.TextLength = 0 Then
                If txtTtlPrice.TextLength > 0 Then
                    txtFA.Text = Format(CDbl(txtFare.Text) - CDbl(txtTtlPrice.Text), "F")
                End If
            End If
        End If
    End Sub

    Private Sub txtFare_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFare.TextChanged
        If txtFare.TextLength > 0 Then
            txtFare.BackColor = Color.White
        Else
            txtFare.BackColor = Color.LightYellow
        End If
    End Sub

    Private Sub txtCruSeg_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCruSeg.TextChanged
        If txtCruSeg.TextLength > 0 Then
            txtCruSeg.BackColor = Color.White
        Else
            txtCruSeg.BackColor = Color.LightYellow
        End If
    End Sub

    Private Sub txtComm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtComm.TextChanged
        If txtComm.TextLength > 0 Then
            txtComm.BackColor = Color.White
        Else
            txtComm.BackColor = Color.LightYellow
        End If
    End Sub

End Class
