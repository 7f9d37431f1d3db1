''' <summary>
''' Collects hotel search criteria for a booking and either just records the city with hotelInAma
''' set to False, or sends a search through a host session and hands the results to a selection
''' dialog. The caller must assign bkg before the form is used, because the Next handler and the
''' checkbox handler both write to it. The form hides while frmHotSel is open and reappears if
''' selection is abandoned. It closes with OK once a hotel is chosen or the checkbox path is taken.
''' The name and chain fields disable each other, so only one of them narrows a search.
''' </summary>
Public Class frmHotel
    Public bkg As clsBkg
    Private WithEvents oSess As k1aHostToolKit.HostSession
    Private oResp As k1aHostToolKit.HostResponse
    Private frmhotsel As frmHotSel
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' A new session is created on every click, before any validation runs.
        oSess = New k1aHostToolKit.HostSessionClass
        lblErr.Text = ""
        If txtCityCode.TextLength <> 3 Then
            lblErr.Text = "City Code must be 3 characters"
            txtCityCode.Focus()
            Exit Sub
        End If
        ' This path skips the name and chain checks and the host query entirely.
        If cbxNotIn.Checked = True Then
            bkg.hotelInAma = False
            bkg.segcity = txtCityCode.Text
            DialogResult = Windows.Forms.DialogResult.OK
            Exit Sub
        End If
        bkg.segcity = txtCityCode.Text()
        bkg.hotelInAma = True
        If txtName.TextLength > 0 Then
            If txtName.TextLength < 3 Then
                lblErr.Text = "Name must be at least 3 characters"
                txtName.Focus()
                Exit Sub
            End If
        End If
        If txtChain.TextLength > 0 Then
            If txtChain.TextLength <> 2 Then
                lblErr.Text = "Chain must be 2 characters"
                txtChain.Focus()
                Exit Sub
            End If
        End If
        ' By this point the chain is either empty or exactly 2 characters, so this branch means no
        ' chain was given. For example, city "ABC" with name "XYZ" sends "HLABC/HN-XYZ".
        If txtChain.TextLength <> 2 Then
            If txtName.TextLength > 0 Then
                oResp = oSess.Send("HL" & txtCityCode.Text & "/HN-" & txtName.Text, True)
            Else
                oResp = oSess.Send("HL" & txtCityCode.Text, True)
            End If
        Else
            oResp = oSess.Send("HL" & txtChain.Text & txtCityCode.Text, True)
        End If
        ShowHotSelDialog()
        ' Any result other than OK leaves this form visible for another search.
        If frmhotsel.DialogResult <> Windows.Forms.DialogResult.OK Then
            Me.Show()
            Exit Sub
        End If
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub ShowHotSelDialog()
        Me.Hide()
        frmhotsel = New frmHotSel
        frmhotsel.bkg = bkg
        frmhotsel.ShowDialog()

        ' Yes from the dialog asks for more. Each pass calls CheckSelect, which may open a fresh
        ' frmHotSel, so the loop keeps testing the newest dialog until its result is OK or No.
        While frmhotsel.DialogResult = Windows.Forms.DialogResult.Yes
            CheckSelect()
        End While
    End Sub

    Private Sub CheckSelect()
        If frmhotsel.DialogResult = Windows.Forms.DialogResult.No Then
            Me.Show()
            Exit Sub
        End If
        ' A non-empty HtlScroll is sent as the next host command and the dialog reopens. An empty
        ' one means a hotel was chosen, so both dialogs are set to OK, which ends the loop and
        ' closes this form.
        If frmhotsel.HtlScroll <> "" Then
            oSess.Send(frmhotsel.HtlScroll, True)
            ShowHotSelDialog()
        Else
            frmhotsel.DialogResult = Windows.Forms.DialogResult.OK
            DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        DialogResult = Windows.Forms.DialogResult.No
    End Sub

    Private Sub txtCityCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCityCode.TextChanged
        If txtCityCode.TextLength = 0 Then
            txtCityCode.BackColor = Color.LightYellow
        Else
            txtCityCode.BackColor = Color.White
        End If
    End Sub

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        If txtName.TextLength > 0 Then
            txtChain.Enabled = False
        Else
            txtChain.Enabled = True
        End If
    End Sub

    Private Sub txtChain_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChain.TextChanged
        If txtChain.TextLength > 0 Then
            txtName.Enabled = False
        Else
            txtName.Enabled = True
        End If
    End Sub

    Private Sub cbxNotIn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxNotIn.CheckedChanged
        ' Toggling the checkbox either way discards any hotel already picked, so a stale name or
        ' property code never carries over between the two paths.
        If bkg.hotelname <> "" Then
            bkg.hotelname = ""
        End If
        If bkg.propertycode <> "" Then
            bkg.propertycode = ""
        End If
    End Sub

End Class
