'user enters previously entered invoice information
''' <summary>
''' Dialog for the dates, vendor, passenger count, confirmation and city of an already invoiced
''' trip, written into bkg on Next.
''' </summary>
Public Class frmPrevInvInfo
    Public bkg As clsBkg
    Public oMV As clsGlobalVars
    Dim misCmd As String
    Dim turCmd As String

    ''' <summary>
    ''' Checks run in a fixed order: required fields, then the two date prompts, then date order,
    ''' then the passenger number. The first failure writes lblErr, moves focus and leaves without
    ''' setting DialogResult, so the dialog stays open. bkg is written only after every check
    ''' passes.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnOk.Click
        'make sure all required fields are entered
        If txtVenCode.TextLength = 0 Then
            lblErr.Text = "Vendor Code required"
            txtVenCode.Focus()
            Exit Sub
        End If
        If txtNumPax.TextLength = 0 Then
            lblErr.Text = "Number of passengers required"
            txtNumPax.Focus()
            Exit Sub
        End If
        If txtConf.TextLength = 0 Then
            lblErr.Text = "Confirmation number required"
            txtConf.Focus()
            Exit Sub
        End If
        If txtCity.TextLength = 0 Then
            lblErr.Text = "City required"
            txtCity.Focus()
            Exit Sub
        End If
        Dim iAnswer As MsgBoxResult
        ' This compares the full date and time values. dtpDep_ValueChanged copies the depart value
        ' into dtpRet, so the two stay equal until the user changes the return date.
        If dtpRet.Value = dtpDep.Value Then
            iAnswer = MsgBox("Return date is the same as Depart Date. Continue?", _
                 MsgBoxStyle.YesNo)
            If Not iAnswer = vbYes Then
                dtpRet.Focus()
                Exit Sub
            End If

        End If
        ' Both values are formatted as six digits of day, month and year, so only the calendar day
        ' is compared. A depart time earlier or later on today's date still matches.
        If Format(dtpDep.Value, "ddMMyy") = Format(Now, "ddMMyy") Then
            iAnswer = MsgBox("Depart date is today. Continue?", _
                 MsgBoxStyle.YesNo)
            If Not iAnswer = vbYes Then
                dtpDep.Focus()
                Exit Sub
            End If

        End If
        ' Only a depart date later than the return date is rejected here, because the equal case
        ' was already confirmed above.
        If dtpDep.Value > dtpRet.Value Then
            lblErr.Text = "Return date is earlier than return"
            dtpRet.Focus()
            Exit Sub
        End If
        Dim iNumPax As Integer
        ' TryParse fails on empty or non-numeric text such as "2a" and leaves bkg untouched.
        If Not Integer.TryParse(txtNumPax.Text, iNumPax) Then
            lblErr.Text = "Number of passengers must be a number"
            txtNumPax.Focus()
            Exit Sub
        End If
        bkg.depdate = dtpDep.Value
        bkg.retdate = dtpRet.Value
        bkg.vencode = txtVenCode.Text
        ' txtNumPax allows two characters; its text was parsed into iNumPax above.
        bkg.numpax = iNumPax
        bkg.cfm = txtConf.Text
        bkg.itin = txtCity.Text
        ' Setting DialogResult closes a modal dialog and hands OK back to the caller of
        ' ShowDialog.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnBack.Click
        ' Returns No without writing to bkg, so the caller can tell going back apart from
        ' confirming.
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

    Private Sub txtVenCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtVenCode.TextChanged
        If txtVenCode.TextLength = 0 Then
            ' Light yellow marks an empty required field; the other three required boxes use the
            ' same pattern.
            txtVenCode.BackColor = Color.LightYellow
        Else
            txtVenCode.BackColor = Color.White
        End If


    End Sub

    Private Sub txtNumPax_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtNumPax.TextChanged
        If txtNumPax.TextLength = 0 Then
            txtNumPax.BackColor = Color.LightYellow
        Else
            txtNumPax.BackColor = Color.White
        End If


    End Sub

    Private Sub txtConf_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtConf.TextChanged
        If txtConf.TextLength = 0 Then
            txtConf.BackColor = Color.LightYellow
        Else
            txtConf.BackColor = Color.White
        End If


    End Sub

    Private Sub txtCity_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtCity.TextChanged
        If txtCity.TextLength = 0 Then
            txtCity.BackColor = Color.LightYellow
        Else
            txtCity.BackColor = Color.White
        End If


    End Sub

    Private Sub dtpDep_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles dtpDep.ValueChanged
        ' Each change of the depart date overwrites the return date, so the return date has to be
        ' set after the depart date.
        dtpRet.Value = dtpDep.Value

    End Sub

    Private Sub frmPrevInvInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles MyBase.Load
        ' Shows msType read from the default instance of frmMain.
        lblITVar.Text = My.Forms.frmMain.msType
    End Sub
End Class
