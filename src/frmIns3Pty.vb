' Collects the details of one travel-insurance sale (vendor, policy number, city, passengers,
' price, commission, coverage and payment), checks them when OK is pressed, and turns them into
' three host command strings. The strings are insurance remark lines, a miscellaneous segment and
' itinerary remarks, and they are stored on the shared bkg object together with the form of
' payment. The opener then reads bkg after a DialogResult of OK, while Back empties those fields
' and returns No. Before the form loads, oMV must be assigned and vendsource should be set,
' because Load and the OK handler read oMV and the vendor list comes from vendsource. Changing the
' pay method shows or hides the card fields and the two-booking checkbox, which in turn decides
' which checks and command branch the OK handler uses.
Imports k1aHostToolKit
Public Class frmIns3Pty
    ''' <summary>
    ''' Not created here; a missing assignment makes Load and btnOk fail, since both read InsTT or
    ''' Ins3rdPty from it.
    ''' </summary>
    Public oMV As clsGlobalVars  'Global Variables
    ''' <summary>
    ''' Created with the form: Load reads its segcity and numpax to pre-fill the screen, and btnOk
    ''' writes fop and the three finished commands into it, so the opener must read results from
    ''' this same instance.
    ''' </summary>
    Public bkg As New clsBkg
    Dim insCmd As String
    Dim misCmd As String
    ''' <summary>
    ''' The three outputs built by btnOk; riaCmd is appended to, not replaced, whenever it already
    ''' holds text.
    ''' </summary>
    Dim riaCmd As String
    'Below are passed to calling routine
    Dim Dataset11 As NewDataSet
    Dim cmtype As String
    Dim submitto As String
    Dim paymethod As String
    Dim riatype As String
    Dim numpax As Integer
    Dim depdate As Date
    Dim vencode As String
    Dim venname As String
    ''' <summary>
    ''' Set only in Load from oMV.InsTT and written after each *TT marker; it stays unassigned when
    ''' no travel type matches.
    ''' </summary>
    Dim ttnum As String
    Dim segcity As String
    Dim cfm As String
    ''' <summary>
    ''' Numeric totals after the per-passenger multiplication; insttl and comttl hold the same
    ''' values as fixed-point text.
    ''' </summary>
    Dim insttl_n As Double
    Dim comttl_n As Double
    Dim insttl As String
    Dim comttl As String
    Dim insfop As String
    ''' <summary>
    ''' Card type followed by card number, assigned only for card pay methods; a non-empty value
    ''' later makes the RIU remark carry a masked number.
    ''' </summary>
    Dim insccstr As String
    Dim insfpxp As String
    Dim insfpccmask As String
    Dim ccmerchor As String

    ''' <summary>
    ''' Set True only when the bound vendor list is empty, and never set back to False here.
    ''' </summary>
    Public novendors As Boolean


    ''' <summary>
    ''' Setting this binds the vendor combo through IVendorBindingSource, so it should happen before
    ''' the form is shown.
    ''' </summary>
    Public Property vendsource() As DataSet1
        Get
            Return DataSet1
        End Get
        Set(ByVal Value As DataSet1)
            DataSet1 = Value
            IVendorBindingSource.DataSource = DataSet1

            If IVendorBindingSource.Count < 1 Then
                novendors = True
            End If
        End Set
    End Property

    ''' <summary>
    ''' Checks the fields in a fixed order and stops at the first failure, showing the message and
    ''' focusing that control; only a fully valid screen derives the values, builds the commands,
    ''' stores them on bkg and closes with OK.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        'This gets info from screen to pass out'
        Dim useTACC As String = ""
        lblErr.Text = ""
        If cboVendor.Text.Length = 0 Then
            lblErr.Text = "Vendor is required"
            cboVendor.Focus()
            Exit Sub
        End If
        If txtConf.TextLength = 0 Then
            lblErr.Text = "Confirmation/Policy Number required"
            txtConf.Focus()
            Exit Sub
        End If
        ' Exactly three characters is all that is checked; letters are not verified.
        If txtSegCity.TextLength <> 3 Then
            lblErr.Text = "City is required and must be a valid 3 letter city code"
            txtSegCity.Focus()
            Exit Sub
        End If
        If cboNumPax.Text.Length = 0 Then
            lblErr.Text = "Number of passengers required"
            cboNumPax.Focus()
            Exit Sub
        End If
        If txtTtlPrice.TextLength = 0 Then
            lblErr.Text = "Amount is required and must be a positive number"
            txtTtlPrice.Focus()
            Exit Sub
        End If
        ' Text that is not a number is rejected. A number is compared as such, so "0.00" is rejected
        ' too.
        If Not IsNumeric(txtTtlPrice.Text) OrElse txtTtlPrice.Text = 0 Then
            lblErr.Text = "Amount is required and must be a positive number"
            txtTtlPrice.Focus()
            Exit Sub
        End If
        If cboDlrPcnt.Text = "" Then
            lblErr.Text = "Commission Dollar or Percent is required"
            cboDlrPcnt.Focus()
            Exit Sub
        End If
        If Not IsNumeric(txtComm.Text) Then
            lblErr.Text = "Commission is required"
            txtComm.Focus()
            Exit Sub
        End If
        If cboInsureFor.Text = "" Then
            lblErr.Text = "Insure For is required"
            cboInsureFor.Focus()
            Exit Sub
        End If
        If cboPayMethod.Text.Length = 0 Then
            lblErr.Text = "Pay Method is required"
            cboPayMethod.Focus()
            Exit Sub
        End If
        ' Card fields are checked only while visible, and cboPayMethod_SelectedIndexChanged hides
        ' them for Cash and Check, so those methods skip these checks.
        If txtCCType.Visible = True Then
            If txtCCType.TextLength <> 2 Then
                lblErr.Text = "Invalid CC Type"
                txtCCType.Focus()
                Exit Sub
            End If
        End If
        If txtCCNum.Visible = True Then
            ' Ten characters is the lower bound; no upper limit or digit check is applied.
            If txtCCNum.TextLength < 10 Then
                lblErr.Text = "Invalid CC Number"
                txtCCNum.Focus()
                Exit Sub
            End If
        End If
        If txtCCExp.Visible = True Then
            If txtCCExp.TextLength <> 4 Then
                lblErr.Text = "Exp Date must be 4 numbers"
                txtCCExp.Focus()
                Exit Sub
            End If
        End If
        numpax = cboNumPax.Text
        depdate = dtpDep.Text
        segcity = txtSegCity.Text
        cfm = txtConf.Text

        vencode = cboVendor.SelectedValue
        venname = cboVendor.Text
        ' Totals are either taken as entered for the whole party or built from per-person amounts
        ' below.
        If rdoBtnAll.Checked = True Then 'For All given
            insttl_n = txtTtlPrice.Text
            comttl_n = txtComm.Text
        Else 'Per Pax given
            ' Per-person amounts are multiplied by the passenger count. For example, 45.50 for 3
            ' passengers gives 136.50. A dollar commission is multiplied the same way; a percent
            ' stays as entered.
            insttl_n = (txtTtlPrice.Text) * numpax
            comttl_n = (txtComm.Text)
            If cboDlrPcnt.Text = "$" Then comttl_n = comttl_n * numpax

        End If
        ' Format "F" gives fixed-point text, so 136.5 becomes 136.50; these strings are what go
        ' into the commands.
        insttl = Format(insttl_n, "F")
        comttl = Format(comttl_n, "F")
        If cboDlrPcnt.Text = "$" Then
            cmtype = "$"
        Else
            cmtype = ""
        End If
        If cboPayMethod.Text = "CC Direct to Vendor" Then
            submitto = "C"
        Else
            submitto = "S"
        End If
        ' Any coverage other than Air or Hotel, including Cruise/Tour and unlisted text, maps to
        ' M.
        Select Case cboInsureFor.Text
            Case "Air"
                riatype = "F"
            Case "Cruise/Tour"
                riatype = "M"
            Case "Hotel"
                riatype = "H"
            Case Else
                riatype = "M"
        End Select
        ' Items after the second list position count as card payments and copy the card fields;
        ' Cash and Check leave insccstr untouched.
        If cboPayMethod.SelectedItem = "Cash" Then
            insfop = "CASH"
        ElseIf cboPayMethod.SelectedItem = "Check" Then
            insfop = "CHECK"
        ElseIf cboPayMethod.SelectedIndex > 1 Then
            insfop = "CC"
            insccstr = txtCCType.Text & txtCCNum.Text
            insfpxp = txtCCExp.Text

        End If
        ' This suffix is only ever written after card data, so it has no effect for cash or check.
        If cboPayMethod.SelectedItem = "CC Merchant" Then
            ccmerchor = "*CP4"
        Else
            ccmerchor = ""
        End If


        ' The marker carries surrounding spaces because it is inserted directly between the policy
        ' number and the next field.
        If cbxUseTACC.Checked = True Then
            useTACC = " *VRAGYCC "
        Else
            useTACC = ""
        End If


        ' Stored now so the RIU remark built at the end can repeat the form of payment.
        bkg.fop = insfop
        ' Example: 2 passengers, city MIA and a departure on the 5th of March give
        ' "RU1AHK2MIA05Mar/Travel Insurance from ..." in an English culture, followed by the
        ' vendor name, total and policy number.
        misCmd = "RU1AHK" & numpax & segcity & Format(depdate, "ddMMM") & "/Travel Insurance from "
        misCmd = misCmd & venname & " at a cost of " & insttl & " Policy number " & cfm & " Please ask your agent or see brochure for details. Some restrictions apply."
        'Should we bypass the insurance company when generating ria and mis
        'If chk 3rdparty is checked, is auto 3rd party insurance on?
        If oMV.Ins3rdPty = True Then
            ' cbo2Bkgs is visible unless the pay method is CC Direct to Vendor, so that method
            ' always takes the single-booking path below.
            If cbo2Bkgs.Visible Then
                ' Two-booking form: an MS60S pair carries the full price with zero commission,
                ' then an MS61C pair carries only the commission in dollars with a zero fare.
                If cbo2Bkgs.Checked = True Then 'MCO MS60S to 3rdParty
                    insCmd = "RM*MS60S *VC" & vencode & " *TF" & insttl & " *CM0 *TT" & ttnum & ";" 'S = suppress RIU's
                    insCmd = insCmd & "RM*MS60 *CF" & cfm & useTACC & " *FP" & insfop

                    If insfop = "CC" Then insCmd = insCmd & insccstr & " *XP" & insfpxp & ccmerchor
                    If cmtype <> "$" Then
                        ' A percent commission is turned into dollars before the MS61C line, e.g.
                        ' 10 percent of 200.00 gives 20.00.
                        comttl = Format(comttl * insttl_n / 100, "F")              'Don't store commission - send to 3rdParty who applies disc
                    End If

                    ' When the box is checked, the marker is placed both after the policy number
                    ' and again after the payment data.
                    If cbxUseTACC.Checked Then

                        insCmd = insCmd & " *VRAGYCC"
                    End If
                    insCmd = insCmd & ";RM*MS61C*VC" & vencode & "*TF0.00*CM$" & comttl & " *TT" & ttnum & ";"
                    insCmd = insCmd & "RM*MS61 *CF" & cfm & useTACC & " "
                    If insfop = "CC" Then insCmd = insCmd & insccstr & " *XP" & insfpxp & ccmerchor

                Else
                    ' Single-booking form: the MS60 pair carries the commission as entered, and a
                    ' second MS61C pair is added only when bkg.invcomm is above zero.
                    If cbxUseTACC.Checked Then
                        insCmd = "RM*MS60" & submitto & "*VC" & vencode & "*TF" & insttl & "*CM" & cmtype & comttl & " *TT" & ttnum & ";"
                        insCmd = insCmd & "RM*MS60 *CF" & cfm & " *FP" & insfop
                        If insfop = "CC" Then insCmd = insCmd & insccstr & " *XP" & insfpxp & ccmerchor
                        If bkg.invcomm > 0 Then
                            insCmd = insCmd & ";RM*MS61C*VC" & vencode & "*TF0.00*CM$" & comttl & " *TT" & ttnum & ";"
                            insCmd = insCmd & "RM*MS61 *CF" & cfm & useTACC & " "
                            If insfop = "CC" Then insCmd = insCmd & insccstr & " *XP" & insfpxp & ccmerchor
                        End If

                    Else ' Not 3rd party
                        ' Plain single booking: one MS60 pair with price, commission and payment
                        ' only.
                        insCmd = "RM*MS60" & submitto & "*VC" & vencode & "*TF" & insttl & "*CM" & cmtype & comttl & " *TT" & ttnum & ";"
                        insCmd = insCmd & "RM*MS60 *CF" & cfm & " *FP" & insfop
                        If insfop = "CC" Then insCmd = insCmd & insccstr & " *XP" & insfpxp & ccmerchor
                    End If
                End If
            Else
                ' Same single-booking choices as above, reached when the two-booking box is
                ' hidden.
                If cbxUseTACC.Checked Then
                    insCmd = "RM*MS60" & submitto & "*VC" & vencode & "*TF" & insttl & "*CM" & cmtype & comttl & " *TT" & ttnum & ";"
                    insCmd = insCmd & "RM*MS60 *CF" & cfm & " *FP" & insfop
                    If insfop = "CC" Then insCmd = insCmd & insccstr & " *XP" & insfpxp & ccmerchor
                    If bkg.invcomm > 0 Then
                        insCmd = insCmd & ";RM*MS61C*VC" & vencode & "*TF0.00*CM$" & comttl & " *TT" & ttnum & ";"
                        insCmd = insCmd & "RM*MS61 *CF" & cfm & useTACC & " "
                        If insfop = "CC" Then insCmd = insCmd & insccstr & " *XP" & insfpxp & ccmerchor
                    End If

                Else ' Not 3rd party
                    insCmd = "RM*MS60" & submitto & "*VC" & vencode & "*TF" & insttl & "*CM" & cmtype & comttl & " *TT" & ttnum & ";"
                    insCmd = insCmd & "RM*MS60 *CF" & cfm & " *FP" & insfop
                    If insfop = "CC" Then insCmd = insCmd & insccstr & " *XP" & insfpxp & ccmerchor
                End If

            End If
        End If
        ' Remark lines are joined with semicolons, so a riaCmd already holding text gets this line
        ' appended after a separator.
        If riaCmd = "" Then riaCmd = "RIA" & insttl & "-" & riatype & " " & venname & " insurance" Else riaCmd = riaCmd & ";RIA" & insttl & "-" & riatype & " " & venname & " insurance"
        If cbxPayToday.Checked = True Then
            ' Added only when Pay Today is checked; card payments read "Credit Card", others
            ' repeat the pay method text, and the date is written as month name, day and
            ' four-digit year.
            riaCmd = riaCmd & ";RIA-" & insttl & "-" & riatype & " Paid by "
            If insfop = "CC" Then riaCmd = riaCmd & "Credit Card" Else riaCmd = riaCmd & cboPayMethod.Text

            riaCmd = riaCmd & " on " & Format(Now(), "MMMM d yyyy")
        End If
        If txtDesc.Text <> "" Then

            ' The free-text description is sent as an RII remark after the RIA lines.
            If riaCmd = "" Then riaCmd = "RII" & txtDesc.Text Else riaCmd = riaCmd & ";RII" & txtDesc.Text
        End If

        ' The card type is kept and only the number passes through bkg.mask_cc; with no card
        ' string the mask stays empty.
        If insccstr <> "" Then insfpccmask = txtCCType.Text & bkg.mask_cc(txtCCNum.Text) Else insfpccmask = ""
        ' The RIU line is appended on every OK, for cash and check too, in which case it carries
        ' only the payment word.
        riaCmd = riaCmd & ";RIU " & bkg.fop & " " & insfpccmask
        ' These three bkg fields are the form's output; the opener reads them after DialogResult
        ' OK.
        bkg.g_insCmd = insCmd
        bkg.g_insMisCmd = misCmd
        bkg.g_insRiaCmd = riaCmd
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Exit Sub

    End Sub
    ''' <summary>
    ''' Clears both the local and the bkg copies so a cancelled form leaves no commands behind, and
    ''' returns No to tell cancellation apart from OK.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        insCmd = ""
        misCmd = ""
        riaCmd = ""
        bkg.g_insCmd = ""
        bkg.g_insMisCmd = ""
        bkg.g_insRiaCmd = ""
        Me.DialogResult = System.Windows.Forms.DialogResult.No
    End Sub

    ''' <summary>
    ''' Visibility set here feeds btnOk: hidden card fields skip their checks, and hiding cbo2Bkgs
    ''' forces the single-booking branch.
    ''' </summary>
    Private Sub cboPayMethod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPayMethod.SelectedIndexChanged
        If cboPayMethod.Text.Length = 0 Then
            cboPayMethod.BackColor = Color.LightYellow
        Else
            cboPayMethod.BackColor = Color.White
        End If
        If cboPayMethod.Text = "CC Direct to Vendor" Then
            cbo2Bkgs.Visible = False

        Else
            cbo2Bkgs.Visible = True
        End If
        If cboPayMethod.Text = "Cash" Or cboPayMethod.Text = "Check" Then
            lblCCtype.Visible = False
            lblCCNum.Visible = False
            lblCCExp.Visible = False
            txtCCType.Visible = False
            txtCCNum.Visible = False
            txtCCExp.Visible = False
        Else
            lblCCtype.Visible = True
            lblCCNum.Visible = True
            lblCCExp.Visible = True
            txtCCType.Visible = True
            txtCCNum.Visible = True
            txtCCExp.Visible = True
        End If
    End Sub
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Fills defaults: whole-party amounts, Pay Today on, percent commission, and city and
    ''' passenger count from bkg when present.
    ''' </summary>
    Private Sub frmIns3Pty_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        rdoBtnAll.Checked = True
        cbxPayToday.Checked = True
        cboDlrPcnt.SelectedText = "%"
        ' A Cruise or Tour type on the main form preselects Cruise/Tour coverage.
        If frmMain.msType = "Cruise" Or frmMain.msType = "Tour" Then
            cboInsureFor.Text = "Cruise/Tour"
        End If
        If bkg.segcity <> "" Then txtSegCity.Text = bkg.segcity
        ' A zero passenger count leaves the combo empty, so the user must choose one.
        If bkg.numpax <> 0 Then cboNumPax.Text = bkg.numpax

        Dim mvttline As DataSet1.TravelTypesRow
        ' oMV.InsTT holds either the travel type number or its name. A name is looked up in
        ' TravelTypes, and ttnum stays unchanged when no row matches.
        If oMV.InsTT <> "" Then 'We know which one to use
            If IsNumeric(oMV.InsTT) Then 'We Already have the number
                ttnum = oMV.InsTT
            Else 'We need to find the number
                For Each mvttline In Me.DataSet1.TravelTypes.Rows
                    If mvttline.TvlType = oMV.InsTT Then
                        ttnum = mvttline.TvlNum
                        Exit For
                    End If
                Next
            End If
        End If
    End Sub
    Public Function decodecity(ByVal citcod As String) As String
        Const criteria As Integer = 10
        Const end_crit As Integer = 34

        Dim hs As New k1aHostToolKit.HostSessionClass ' # Instantiate HostSession
        Dim hsr As k1aHostToolKit.HostResponse ' # Instantiate HostResponse
        Dim wkstr As String
        Dim dprttrm As String
        Dim endstr As String

        With hs
            .Send("DAC" & citcod, True)
            hsr = hs.LastResponse()
            With hsr
                wkstr = Mid(.GetLineFromBuffer(criteria), 10, 24)
            End With

        End With
        decodecity = Trim(wkstr)
        If decodecity = "" Then decodecity = citcod
    End Function


    Private Sub txtTourco_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Like the other TextChanged and SelectedIndexChanged handlers below, tints the field light
    ''' yellow while empty and white once it has text; this is only a visual cue, and btnOk does the
    ''' real checks.
    ''' </summary>
    Private Sub txtConf_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtConf.TextChanged
        If txtConf.TextLength = 0 Then
            txtConf.BackColor = Color.LightYellow
        Else
            txtConf.BackColor = System.Drawing.Color.White

        End If
    End Sub
    Private Sub txtSegCity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSegCity.TextChanged
        If txtSegCity.TextLength > 0 Then
            txtSegCity.BackColor = Color.White
        Else
            txtSegCity.BackColor = Color.LightYellow
        End If
    End Sub

    Private Sub txtTtlPrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTtlPrice.TextChanged
        If txtTtlPrice.TextLength = 0 Then
            txtTtlPrice.BackColor = Color.LightYellow
        Else
            txtTtlPrice.BackColor = Color.White
        End If
    End Sub
    Private Sub txtComm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtComm.TextChanged
        If txtComm.TextLength = 0 Then
            txtComm.BackColor = Color.LightYellow
        Else
            txtComm.BackColor = Color.White
        End If
    End Sub
    Private Sub cboInsureFor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboInsureFor.SelectedIndexChanged
        If cboInsureFor.Text.Length = 0 Then
            cboInsureFor.BackColor = Color.LightYellow
        Else
            cboInsureFor.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' The explanation label is shown only while the pointer rests on the two-booking checkbox and
    ''' hidden again on leave.
    ''' </summary>
    Private Sub cbo2Bkgs_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo2Bkgs.MouseHover
        lbl2bookexplain.Visible = True

    End Sub

    Private Sub cbo2Bkgs_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo2Bkgs.MouseLeave
        lbl2bookexplain.Visible = False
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

    Private Sub txtCCExp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCCExp.TextChanged
        If txtCCExp.TextLength = 0 Then
            txtCCExp.BackColor = Color.LightYellow
        Else
            txtCCExp.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Keeps the vendor name and code in step with the selection; btnOk reads both again before
    ''' building commands.
    ''' </summary>
    Private Sub cboVendor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboVendor.SelectedIndexChanged
        venname = cboVendor.Text
        vencode = cboVendor.SelectedValue
    End Sub

    ''' <summary>
    ''' Fires only when an item is selected, so typed text does not change the tint.
    ''' </summary>
    Private Sub cboNumPax_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboNumPax.SelectedIndexChanged
        If cboNumPax.Text.Length = 0 Then
            cboNumPax.BackColor = Color.LightYellow
        Else
            cboNumPax.BackColor = Color.White
        End If
    End Sub

    Private Sub cbxUseTACC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxUseTACC.CheckedChanged
        If cbxUseTACC.Checked = True Then

        Else

        End If
    End Sub


End Class
