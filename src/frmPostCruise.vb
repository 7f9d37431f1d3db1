''' <summary>
''' Collects a post-cruise package description, dates, transfer choices and price, and turns them
''' into a semicolon-separated command string stored on the shared booking object bkg. The caller
''' must set bkg before showing the form, because loading reads its return date and OK reads its
''' passenger count. OK writes the string and returns DialogResult.OK, while Back clears it and
''' returns DialogResult.No.
''' </summary>
Public Class frmPostCruise
    Public bkg As clsBkg
    Dim postCruCmd As String
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim curOnBkg As Double = 0
        lblErr.Text = ""
        ' Validation stops at the first failure and leaves bkg.g_postCruCmd unchanged.
        If txtAmt.TextLength = 0 Then
            lblErr.Text = "Amount is required"
            txtAmt.Focus()
            Exit Sub
        ElseIf Not IsNumeric(txtAmt.Text) Then
            lblErr.Text = "Amount must be a number"
            txtAmt.Focus()
            Exit Sub
        Else
            postCruCmd = "RII" + "Your post-cruise package " + txtBoxPrePkg.Text + ";"
            postCruCmd = postCruCmd + "RII" + "....is from " + Format(dtpDep.Value, "MMM d, yyyy") + " to " + Format(dtpRet.Value, "MMM d, yyyy") + ";"


            If rdoShpHtlIncl.Checked = True Then
                postCruCmd = postCruCmd + "RII" + "Ship to hotel transfers are included;"
            End If
            If rdoHtlAptIncl.Checked = True Then
                postCruCmd = postCruCmd + "RII" + "Hotel to airport transfers are included;"
            End If
            ' This line is added only when both not-included options are checked, so if just one
            ' transfer is included, only that transfer's line appears.
            If rdoHtlAptNot.Checked = True And rdoShpHtlNot.Checked = True Then
                postCruCmd = postCruCmd + "RII" + "No transfers are included;"
            End If
            ' A per-person amount is multiplied by bkg.numpax, so 150 with 2 passengers gives
            ' 300.00 on the final RIA segment.
            If rboBtnPer.Checked = True Then
                curOnBkg = txtAmt.Text * bkg.numpax
            Else
                curOnBkg = txtAmt.Text
            End If
            postCruCmd = postCruCmd + "RII" + "Post Cruise package price is "
            ' If rdoBtnAll is unchecked, the remark shows the entered amount rather than the
            ' computed total.
            If rdoBtnAll.Checked = True Then
                postCruCmd = postCruCmd + Format(curOnBkg, "#.00") + " for all;"
            Else
                postCruCmd = postCruCmd + Format(CDbl(txtAmt.Text), "#.00") + " per person;"
            End If
            postCruCmd = postCruCmd + "RIA" + Format(curOnBkg, "#.00") + "-M" + "Post Cruise Package;"
            bkg.g_postCruCmd = postCruCmd
            DialogResult = DialogResult.OK
        End If
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        postCruCmd = ""
        bkg.g_postCruCmd = ""
        DialogResult = DialogResult.No
    End Sub

    Private Sub txtAmt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmt.TextChanged
        Dim newAmt As String
        newAmt = Format(txtAmt.Text, "#.00")

    End Sub

    Private Sub frmPostCruise_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        rdoHtlAptNot.Checked = True
        rdoShpHtlNot.Checked = True
        rdoBtnAll.Checked = True
        ' Departure defaults to the booking's return date, and the return picker starts on that
        ' same day.
        dtpDep.Value = bkg.retdate
        dtpRet.Value = dtpDep.Value
    End Sub
End Class
