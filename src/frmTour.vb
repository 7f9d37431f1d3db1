''' <summary>
''' A dialog that collects one tour booking, checks the required fields, and writes the results into
''' the shared bkg object, including two command strings built from those fields. Load fills the
''' controls from bkg for Final and AddDep invoices and reads oMV.HomeCity, so oMV must be assigned
''' before the form is shown, and toursource must be set to fill the vendor list. OK validates,
''' copies fields into bkg, stores the built text in g_turMisCmd and g_turCmd, and returns
''' DialogResult.OK. Back empties both strings and returns No.
''' </summary>
Public Class frmTour

    ''' <summary>
    ''' Segment command text rebuilt on each successful OK and emptied by Back.
    ''' </summary>
    Private misCmd As String
    ''' <summary>
    ''' Remark text, with each remark starting with RII and ending with a semicolon.
    ''' </summary>
    Private turCmd As String
    ''' <summary>
    ''' The caller reads the results back from this object after the dialog closes. Because the
    ''' field is public, the caller can also replace it with its own booking.
    ''' </summary>
    Public bkg As New clsBkg
    Public oMV As clsGlobalVars

    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        init()
        
    End Sub
    Private Sub init()
        ' Pay now starts checked on every new form.
        cbxPayNow.Checked = True
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Clears any error text left over from an earlier attempt.
        lblErr.Text = ""
        ' see if everything except comment is filled in
        Dim ctl As Control
        ' Focusing each control in turn fires Validating on the field being left. A failing check
        ' exits with its error shown and the dialog still open. Controls with CausesValidation off
        ' are skipped. ValidateChildren, as Mono's Validate() never reports a cancelled check.
        For Each ctl In Me.Controls
            ctl.Focus()
            If ctl.CausesValidation Then
                If Me.ValidateChildren() Then
                    ' None keeps the dialog open while the loop continues. Only the final
                    ' assignment at the end of this handler closes it with OK.
                    Me.DialogResult = DialogResult.None
                Else
                    Exit Sub
                End If
            End If
        Next
        If txtNumPax.TextLength > 0 Then
            ' An empty box stores 0. The Validating check normally stops an empty value from
            ' reaching this line.
            bkg.numpax = txtNumPax.Text
        Else
            bkg.numpax = 0
        End If
        bkg.depdate = dtpDep.Text
        bkg.retdate = dtpRet.Text
        bkg.segcity = txtArrCity.Text
        bkg.tourco = cboTourCo.Text
        bkg.venname = bkg.tourco
        bkg.turhotelname = txtHotel.Text
        bkg.destination = txtDest.Text
        bkg.turadddescript = txtDesc.Text
        bkg.cfm = txtConf.Text
        bkg.grpinvcode = cboGroup.Text
        bkg.turmealplan = cboMP.Text
        bkg.turtransfers = cboTfrs.Text
        bkg.turadddescript = txtDesc.Text
        bkg.itin = txtArrCity.Text
        bkg.vencode = cboTourCo.SelectedValue
        ' Nights are whole calendar days between the two dates. For example, leaving on 3 March
        ' and returning on 10 March gives 7.
        bkg.numnts = DateDiff(DateInterval.Day, bkg.depdate, bkg.retdate)
        ' For 2 passengers, city MIA and a departure on 5 March, this starts
        ' "RU1AHK2MIA05Mar*TOUR/" under an English culture. The month text follows the current
        ' culture.
        misCmd = "RU1AHK" & bkg.numpax & bkg.segcity & Format(bkg.depdate, "ddMMM") & "*TOUR/"
        misCmd = misCmd & bkg.numnts & " night tour"
        misCmd = misCmd & " with " & bkg.tourco
        ' The hotel and destination phrases are added only when those fields are not empty.
        If bkg.turhotelname <> "" Then
            misCmd = misCmd & " at " & bkg.turhotelname
        End If
        If bkg.destination <> "" Then
            misCmd = misCmd & " in " & bkg.destination
        End If
        misCmd = misCmd & " departing on " & Format(bkg.depdate, "MMMM d yyyy")
        ' The confirmation remark always comes first, so turCmd is never empty after OK.
        turCmd = "RIIConfirmation number is " & bkg.cfm & ";"
        If bkg.turtransfers <> "" Then
            ' "None" produces a fixed no-transfers remark. Any other non-empty value is inserted
            ' as it is.
            If bkg.turtransfers = "None" Then
                turCmd = turCmd & "RIIThere are no transfers included in this tour;"
            Else
                turCmd = turCmd & "RII " & bkg.turtransfers & " transfers are included in this tour;"
            End If
        End If
        If bkg.turadddescript <> "" Then
            turCmd = turCmd & "RII " & bkg.turadddescript & ";"
        End If
        If bkg.turmealplan <> "" Then
            ' None and EP both mean no meals, and MAP means two meals a day. Any value not matched
            ' is copied verbatim, and an empty plan adds no remark.
            If bkg.turmealplan = "None" Or bkg.turmealplan = "EP" Then
                turCmd = turCmd & "RIITour includes no meals;"

            ElseIf bkg.turmealplan = "MAP" Then
                turCmd = turCmd & "RIITour includes 2 meals per day;"
            ElseIf bkg.turmealplan = "All Inclusive" Then
                turCmd = turCmd & "RIITour includes all meals,drinks, taxes and gratuities;"
            Else
                turCmd = turCmd & "RIIMeal plan is " & bkg.turmealplan & ";"
            End If
        End If
        ' Each checked box appends one fixed remark.
        If cbxPassportReq.Checked = True Then
            turCmd = turCmd & "RII Passport is required;"
        End If
        If cbxPOC.Checked = True Then
            turCmd = turCmd & "RII Proof of citizenship is required;"
        End If
        ' The caller reads the finished strings from bkg.
        bkg.g_turMisCmd = misCmd
        bkg.g_turCmd = turCmd

        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' Both the local copies and the bkg copies are emptied, so the caller finds no tour
        ' commands after Back.
        misCmd = ""
        turCmd = ""
        bkg.g_turCmd = ""
        bkg.g_turMisCmd = ""
        Me.DialogResult = DialogResult.No
    End Sub

    Private Sub dtpDep_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDep.ValueChanged
        ' Moving the departure date drags the return date to the same day. The return check then
        ' fails until the user moves the return date later.
        dtpRet.Value = dtpDep.Value
    End Sub


    Private Sub txtNumPax_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNumPax.TextChanged
        ' These TextChanged handlers shade an empty required box light yellow and set it back to
        ' white once text is entered.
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

    Private Sub txtNumPax_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtNumPax.Validating
        ' Both checks always run, and the second message overwrites the first. An empty box is
        ' also non-numeric, so the user sees "Not a numeric value." rather than the required
        ' message.
        If txtNumPax.TextLength < 1 Then
            errProv.SetError(txtNumPax, "Number of Passengers required")
            txtNumPax.Focus()
            e.Cancel = True
        Else
            errProv.SetError(txtNumPax, "")
        End If
        If IsNumeric(txtNumPax.Text) = False Then
            errProv.SetError(txtNumPax, "Not a numeric value.")
            txtNumPax.Focus()
            e.Cancel = True
        Else
            errProv.SetError(txtNumPax, "")
        End If
    End Sub

    Private Sub dtpRet_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dtpRet.Validating
        ' Only the date parts are compared. A return on the same day as departure fails, so at
        ' least one night is required.
        If dtpRet.Value.Date <= dtpDep.Value.Date Then
            errProv.SetError(dtpRet, "Return Date Must be later than Depart Date")
            dtpRet.Focus()
            e.Cancel = True
        Else
            errProv.SetError(dtpRet, "")
        End If
    End Sub

    Private Sub txtConf_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtConf.Validating
        If txtConf.TextLength < 1 Then
            errProv.SetError(txtConf, "Confirmation Required")
            txtConf.Focus()
            e.Cancel = True
        Else
            errProv.SetError(txtConf, "")
        End If
    End Sub

    Private Sub txtSegCity_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSegCity.Validating
        ' Exactly three characters are required here. Load may fill this box from the home city.
        If txtSegCity.TextLength <> 3 Then
            errProv.SetError(txtSegCity, "Destination City Required. Must be 3 characters")
            txtSegCity.Focus()
            e.Cancel = True
        Else
            errProv.SetError(txtSegCity, "")
        End If
    End Sub

    Private Sub txtArrCity_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtArrCity.Validating
        If txtArrCity.TextLength <> 3 Then
            errProv.SetError(txtArrCity, "Destination City Required. Must be 3 characters")
            txtArrCity.Focus()
            e.Cancel = True
        Else
            errProv.SetError(txtArrCity, "")
        End If
    End Sub

    Private Sub cboTourCo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboTourCo.Validating
        ' An index below zero means nothing was chosen from the list. Typed text that matches no
        ' entry fails this check.
        If cboTourCo.SelectedIndex < 0 Then
            errProv.SetError(cboTourCo, "Vendor is required")
            cboTourCo.Focus()
            e.Cancel = True
        Else
            errProv.SetError(cboTourCo, "")
        End If
    End Sub

    Private Sub frmtour_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Clearing Cancel here lets the window close even when a Validating handler has cancelled
        ' because a field is invalid.
        e.Cancel = False
    End Sub

    Public Property toursource() As DataSet1
        Set(ByVal value As DataSet1)
            ' Assigning the dataset also rebinds the vendor binding source, which supplies the
            ' tour company list.
            DataSet11 = value
            TVendorBindingSource.DataSource = DataSet11

        End Set
        Get
            Return DataSet11
        End Get
    End Property

    Private Sub frmTour_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblITVar.Text = bkg.invtype
        ' Only Final and AddDep invoices pre-fill the form. MinValue, an empty string or zero
        ' counts as unset, and the control keeps its default.
        If bkg.invtype = "Final" Or bkg.invtype = "AddDep" Then
            If bkg.depdate <> Date.MinValue Then
                dtpDep.Value = bkg.depdate
            End If
            If bkg.retdate <> Date.MinValue Then
                dtpRet.Value = bkg.retdate
            End If
            If bkg.vencode <> "" Then
                cboTourCo.SelectedValue = bkg.vencode
            End If
            If bkg.numpax > 0 Then
                txtNumPax.Text = CStr(bkg.numpax)
            End If
            If bkg.cfm <> "" Then
                txtConf.Text = bkg.cfm
            End If
            If bkg.itin <> "" Then
                txtArrCity.Text = bkg.itin
            End If
        End If
        If oMV.HomeCity <> "" Then
            ' The home city is used only when the box is still empty.
            If txtSegCity.TextLength = 0 Then
                txtSegCity.Text = oMV.HomeCity
            End If
        End If

    End Sub

    Private Sub cboTourCo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTourCo.SelectedIndexChanged
        ' vencode follows every change of selection. Because of this, bkg keeps the last chosen
        ' vendor even when the user leaves with Back.
        bkg.vencode = cboTourCo.SelectedValue
    End Sub

    Private Sub txtArrCity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtArrCity.TextChanged
        If txtArrCity.TextLength = 0 Then
            txtArrCity.BackColor = Color.LightYellow
        Else
            txtArrCity.BackColor = Color.White
        End If
    End Sub

End Class
