' Collects a ticket exchange's type, amount, taxes, commission and optional passenger, then writes
' them to the current host session as remark entries. On load it reads the current PNR to decide
' whether passenger association is offered, and requests a fare quote. OK validates the inputs,
' stores the values on bkg, sends bkg's delete command if one is set, then the exchange remark, an
' optional commission remark and finally the end-and-retrieve entry. Back clears the exchange type
' and closes without sending anything.
Imports ZalraVel
Public Class frmExchTrams

    ''' <summary>
    ''' The caller must assign this before OK, Back or leaving the commission box, because those
    ''' handlers write to it.
    ''' </summary>
    Public bkg As clsBkg
    Dim oResp As k1aHostToolKit.HostResponse
    Dim oSess As k1aHostToolKit.HostSession
    Dim oSessions As New k1aHostToolKit.HostSessions
    Dim oHosts As k1aHostToolKit.Hosts
    Dim oHost As k1aHostToolKit.Host
    Dim oPnr As s1aPNR.PNR ' used to determine Psgr Association

    ''' <summary>
    ''' Remark text built in btnOk from the first letter of the exchange type, the amounts and the
    ''' passenger number.
    ''' </summary>
    Dim exchrmk As String = ""

    Private Sub frmExchOpts_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        oSess = New k1aHostToolKit.HostSession
        oPnr = New s1aPNR.PNR
        Try
            ' Any failure here is swallowed, so the association controls keep their designer
            ' state.
            oPnr.RetrieveCurrent(oSess)
            ' Association only makes sense with two or more names in the PNR.
            If oPnr.NameElements.count < 2 Then
                cbxPsgrAssociate.Enabled = False
                lblPsgrNum.Enabled = False
                cboPsgr.Enabled = False
            Else
                cbxPsgrAssociate.Enabled = True
                cbxPsgrAssociate.Checked = False
            End If
        Catch ex As Exception

        End Try

        oSess.Send("TQT", True) ' update fare, just in case
        cboExchType.SelectedItem = "Add Collect"

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        lblErr.Text = ""
        If cboExchType.Text = "" Then
            lblErr.Text = "Exchange Type is required"
            cboExchType.Focus()
            Exit Sub
        Else
            ' Stored now and overwritten again at 106 after all checks pass.
            bkg.exchType = cboExchType.Text
        End If
        If cbxPsgrAssociate.Checked Then
            If cboPsgr.Text.Length = 0 Then
                lblErr.Text = "Passenger is required"
                cboPsgr.Focus()
                Exit Sub
            End If
        End If
        If cboExchType.SelectedItem <> "Even" Then
            If tbAmount.TextLength = 0 Then
                lblErr.Text = "Amount is required"
                tbAmount.Focus()
                Exit Sub
            End If
        End If
        If cbxPsgrAssociate.Checked Then
            If cboPsgr.SelectedIndex < 0 Then
                lblErr.Text = "If Passenger Associate is checked, Psgr Number is required"
                cboPsgr.Focus()
                Exit Sub
            End If
        End If
        If cboExchType.SelectedItem = "Even" Then
            If tbAmount.TextLength > 0 Then
                ' The text is converted to a number for this comparison; tbAmount_TextChanged has
                ' already cleared any non-numeric entry.
                If tbAmount.Text > 0 Then
                    lblErr.Text = "Even exchange amount should be zero"
                    tbAmount.Focus()
                    Exit Sub
                Else
                    tbAmount.Text = "0.00"
                End If
            End If
        End If
        If tbTtlTaxes.TextLength > 0 Then
            If cboExchType.SelectedItem = "Even" Then
                lblErr.Text = "Taxes not allowed on Even Exchange"
                tbTtlTaxes.Focus()
                Exit Sub
            End If
        End If
        If tbTtlTaxes.TextLength > 0 Then
            Try
                ' An unparsable tax value is ignored and leaves bkg.exchtaxes unchanged.
                bkg.exchtaxes = CDbl(tbTtlTaxes.Text)
            Catch ex As Exception

            End Try
        End If
        Try
            bkg.exchtotal = CDbl(tbAmount.Text)
        Catch ex As Exception
            lblErr.Text = "Invalid Exchange amount"
            tbAmount.Focus()
            Exit Sub
        End Try
        If cboExchType.SelectedItem <> "Even" Then
            ' Only the exact text "0.00" or an empty box is rejected here.
            If tbAmount.Text = "0.00" Or tbAmount.Text = "" Then
                lblErr.Text = "Invalid amount"
                tbAmount.Focus()
                Exit Sub
            End If
        End If
        bkg.exchType = cboExchType.SelectedItem
        ' Example: type "Add Collect", amount 125.5, taxes 10 and passenger 2 give
        ' "RM*EXA*125.50*10.00/P2".
        exchrmk = "RM*EX" & Mid(bkg.exchType, 1, 1)
        If bkg.exchtotal > 0 Then
            exchrmk = exchrmk & "*" & Format(bkg.exchtotal, "F")
        End If
        If bkg.exchtaxes > 0.0 Then
            exchrmk = exchrmk & "*" & Format(bkg.exchtaxes, "F")
        End If
        If cbxPsgrAssociate.Checked = True Then
            exchrmk = exchrmk & "/P" & cboPsgr.SelectedItem
        End If
        ' The delete command is sent before the new remark.
        If bkg.g_delCmd <> "" Then
            oSess.Send(bkg.g_delCmd, True)
        End If
        oSess.Send(exchrmk, True)
        ' With an empty box, bkg.exchcomm keeps whatever tbComm_Leave or an earlier run set.
        If tbComm.TextLength > 0 Then
            Try
                bkg.exchcomm = CDbl(tbComm.Text)
            Catch ex As Exception
                bkg.exchcomm = 0
            End Try
        End If

        If bkg.exchcomm > 0 Then
            oSess.Send("RM*CM$" & Format(bkg.exchcomm, "F"), True)
        End If

        ' Sent last, after every remark has been entered.
        oSess.Send("RFP;ER", True)
        DialogResult = DialogResult.OK
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' Cleared so the caller can tell that no exchange was recorded.
        bkg.exchType = ""
        exchrmk = ""
        DialogResult = DialogResult.No

    End Sub

    Private Sub cboExchType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboExchType.SelectedIndexChanged
        If cboExchType.SelectedIndex < 0 Then
            cboExchType.BackColor = Color.LightYellow
        Else
            cboExchType.BackColor = Color.White
            ' An Even exchange forces the amount to zero and disables taxes, matching the checks
            ' in btnOk.
            If cboExchType.SelectedItem = "Even" Then
                tbAmount.Text = "0.00"
                tbTtlTaxes.Enabled = False
            Else
                tbTtlTaxes.Enabled = True
            End If
        End If

    End Sub

    Private Sub cbxPsgrAssociate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxPsgrAssociate.CheckedChanged
        If cbxPsgrAssociate.Checked = True Then
            lblPsgrNum.Enabled = True
            cboPsgr.Enabled = True
        Else
            lblPsgrNum.Enabled = False
            cboPsgr.Enabled = False
        End If
    End Sub

    Private Sub tbAmount_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbAmount.Leave
        If tbAmount.TextLength > 0 Then
            tbAmount.BackColor = Color.White
        Else
            tbAmount.BackColor = Color.LightYellow
        End If
    End Sub

    Private Sub tbAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAmount.TextChanged
        If tbAmount.TextLength > 0 Then
            ' Any non-numeric text empties the whole box rather than dropping only the last
            ' keystroke.
            If IsNumeric(tbAmount.Text) = False Then
                tbAmount.Text = ""
            Else
            End If
        Else
        End If
    End Sub

    Private Sub tbComm_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbComm.Leave
        If tbComm.TextLength > 0 Then
            If IsNumeric(tbComm.Text) = True Then
                ' Gives bkg.exchcomm a value as soon as focus leaves the box; btnOk parses the
                ' text again when it is not empty.
                bkg.exchcomm = CDbl(tbComm.Text)
            Else
                bkg.exchcomm = 0
            End If
        Else
            bkg.exchcomm = 0
        End If
    End Sub

End Class
