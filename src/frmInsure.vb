''' <summary>
''' Collects a travel insurance amount, entered either as one total or per passenger, and writes the
''' resulting cost and a semicolon-separated remark string into bkg. The caller must set bkg before
''' either button is clicked, because both handlers write to it. OK validates the input, builds the
''' string and closes with DialogResult.OK. Back zeroes both values and closes with DialogResult.No.
''' The amount and passenger fields turn light yellow while empty.
''' </summary>
Public Class frmInsure

    Public bkg As clsBkg
    Dim insCmd As String

    Sub New()

        Me.InitializeComponent()
        ' Preselects the combo's second entry, so the per-passenger choice starts with a count.
        cboNumPax.SelectedIndex = 1
        rdoBtnAll.Select()
        lblErr.Text = ""
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        lblErr.Text = ""
        Dim insAmtStr As String

        If txtAmt.TextLength = 0 Then
            lblErr.Text = "Amount is Required"
            txtAmt.Focus()
            Exit Sub
        End If

        If Not IsNumeric(txtAmt.Text) Then
            lblErr.Text = "Amount must be numeric"
            txtAmt.Focus()
            Exit Sub
        End If

        Dim insAmt As Double

        If rboBtnPer.Checked = True Then
            If cboNumPax.Text = "" OrElse Not IsNumeric(cboNumPax.Text) Then
                lblErr.Text = "Number passengers required"
                cboNumPax.Focus()
                Exit Sub
            End If
            ' Per-passenger total: an amount of 120 with 2 passengers gives 240, which the "F"
            ' format below turns into "240.00".
            insAmt = CDbl(txtAmt.Text) * CDbl(cboNumPax.Text)
        Else
            insAmt = CDbl(txtAmt.Text)
        End If
        insAmtStr = Format(insAmt, "F")

        Dim v As String
        v = bkg.vencode
        ' Three remarks, each ended by ";". The first names the vendor by venname, and the last
        ' uses vencode.
        insCmd = "RII" & bkg.venname & " travel insurance purchased " & insAmtStr & ";"

        insCmd = insCmd & "RII....Please see brochure or ask your agent for details;"

        insCmd = insCmd & "RIA" & insAmtStr & "-M" & " " & v & " travel insurance" & ";"
        bkg.ttlvenins = insAmt
        bkg.g_insCmd = insCmd
        DialogResult = DialogResult.OK
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' Clears any cost and string set by an earlier OK, so going back drops the purchase.
        bkg.ttlvenins = 0
        insCmd = ""
        bkg.g_insCmd = insCmd
        DialogResult = DialogResult.No
    End Sub

    Private Sub txtAmt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmt.TextChanged

        If txtAmt.TextLength = 0 Then
            txtAmt.BackColor = Color.LightYellow
        Else
            txtAmt.BackColor = Color.White
        End If

    End Sub

    Private Sub cboNumPax_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboNumPax.SelectedIndexChanged
        If cboNumPax.Text = "" Then
            cboNumPax.BackColor = Color.LightYellow
        Else
            cboNumPax.BackColor = Color.White
        End If
    End Sub
End Class
