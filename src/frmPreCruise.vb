''' <summary>
''' Collects a pre-cruise package description, its dates, transfer choices and an amount, then
''' builds a semicolon-separated string of RII and RIA entries and stores it in the shared clsBkg
''' object's g_preCruCmd. The caller must set bkg before the form loads, because Load reads its
''' depdate and OK reads its numpax. OK stores the string and returns DialogResult.OK, while Back
''' clears it and returns No.
''' </summary>
Public Class frmPreCruise

    Public bkg As clsBkg
    Private preCruCmd As String

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim preCruCst As Double = 0.0
        lblErr.Text = ""

        If (txtAmt.TextLength = 0) Then
            lblErr.Text = "Amount is required"
            txtAmt.Focus()
            Exit Sub
        End If
        If Not IsNumeric(txtAmt.Text) Then
            lblErr.Text = "Amount must be a number"
            txtAmt.Focus()
            Exit Sub
        End If
        ' Semicolons are removed from the package text because each entry ends with ";".
        preCruCmd = "RII" + "Your pre-cruise package " + Replace(txtBoxPrePkg.Text, ";", "") + ";"
        preCruCmd = preCruCmd + "RII" + "....is from " + Format(dtpDep.Value, "MMM d, yyyy") + " to " + Format(dtpRet.Value, "MMM d, yyyy") + ";"
        If (rdoAPHTLIncl.Checked = True) Then
            preCruCmd = preCruCmd + "RII" + "Airport" + " to " + "hotel transfers " + "are included" + ";"
        End If

        If (rdoHtlShpIncl.Checked = True) Then
            preCruCmd = preCruCmd + "RII" + "Hotel" + " to " + "ship transfers " + "are included" + ";"
        End If

        ' "No transfers" is written only when both Not buttons are checked; if just one transfer
        ' is included, only that transfer's line appears.
        If (rdoHtlShpNot.Checked = True And rdoAPHTLNot.Checked = True) Then
            preCruCmd = preCruCmd + "RII" + "No transfers" + " are included" + ";"
        End If

        ' A per-person amount is multiplied by numpax, so 150 with 2 passengers gives 300.00.
        If (rboBtnPer.Checked) Then
            preCruCst = CDbl(txtAmt.Text) * Me.bkg.numpax
        Else
            preCruCst = CDbl(txtAmt.Text)
        End If

        preCruCmd = preCruCmd + "RII" + "Pre Cruise package price is "
        ' The price line shows the total when "all" is chosen and otherwise the amount typed, but
        ' the RIA entry always uses the total.
        If (rdoBtnAll.Checked = True) Then
            preCruCmd = preCruCmd + Format(preCruCst, "#.00") + " for all" + ";"
        Else
            preCruCmd = preCruCmd + Format(CDbl(txtAmt.Text), "#.00") + " per person" + ";"
        End If
        preCruCmd = preCruCmd + "RIA" + Format(preCruCst, "#.00") + "-MPre Cruise Package" + ";"

        Me.bkg.g_preCruCmd = preCruCmd
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        preCruCmd = ""
        Me.bkg.g_preCruCmd = ""

        Me.DialogResult = DialogResult.No
    End Sub

    Private Sub dtpDep_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpDep.ValueChanged
        ' Changing the departure date resets the return date to the same day, so the return date
        ' must be picked after departure.
        dtpRet.Value = dtpDep.Value
    End Sub

    Private Sub dtpRet_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpRet.ValueChanged

    End Sub

    Private Sub txtBoxPrePkg_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBoxPrePkg.TextChanged
        Dim ucamt As String

        ucamt = Format(txtAmt.Text, "#.00")

    End Sub

    Private Sub frmPreCruise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        rdoAPHTLNot.Checked = True
        rdoHtlShpNot.Checked = True
        rdoBtnAll.Checked = True
        ' Both pickers start at the booking's departure date.
        dtpRet.Value = bkg.depdate

        dtpDep.Value = dtpRet.Value
    End Sub
End Class
