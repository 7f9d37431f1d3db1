''' <summary>
''' Collects a card type, card number and expiry date, and publishes them through public fields that
''' the caller reads after the dialog closes. OK runs its checks in a fixed order and stops at the
''' first failure, showing the message in lblErr. Back empties every field and cancels. The type box
''' is upper-cased when focus leaves it, and the expiry box is cleared as soon as its text is not
''' numeric.
''' </summary>
Public Class frmCC
    Public ccType As String
    Public ccNum As String
    Public ccExpDt As String
    Public ccfop As String

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click
        lblErr.Text = ""
        If txtCCType.Text = "" Then
            lblErr.Text = "CC Type is required"
            txtCCType.Focus()
            Exit Sub
        End If
        If txtCCType.TextLength <> 2 Then
            lblErr.Text = "CC Type is 2 letter card code, i.e. AX, VI, CA"
            Exit Sub
        End If

        ' Only a minimum length is enforced here; the digits-only rule comes later, at the number
        ' regex check.
        If txtCCNum.TextLength < 15 Then
            lblErr.Text = "CC Number is required. Must be 15 or 16 digits, numbers only"
            txtCCNum.Focus()
            Exit Sub
        End If
        If txtCCExp.TextLength <> 4 Then
            lblErr.Text = "CC Expire Date is required. MMYY. Must be 4 digits"
            txtCCExp.Focus()
            Exit Sub
        End If

        ' IsNumeric rejects an all-digit type such as "12", but a mix such as "A1" passes.
        If IsNumeric(txtCCType.Text) Then
            lblErr.Text = "Invalid Card Type"
            txtCCType.Focus()
            Exit Sub
        End If
        ' \z anchors at the true end of the string, so a trailing newline fails, which $ would let
        ' through.
        If Not System.Text.RegularExpressions.Regex.IsMatch(txtCCNum.Text, "^[0-9]+\z") Then
            lblErr.Text = "Invalid CC number"
            txtCCNum.Focus()
            Exit Sub
        End If

        If Not System.Text.RegularExpressions.Regex.IsMatch(txtCCExp.Text, "^[0-9]+\z") Then
            lblErr.Text = "Invalid Exp Date"
            txtCCExp.Focus()
            Exit Sub
        End If
        ccType = txtCCType.Text
        ccNum = txtCCNum.Text
        ccExpDt = txtCCExp.Text
        ' For example, type "VI", number "123456789012345" and expiry "1225" give
        ' "CCVI123456789012345/1225".
        ccfop = "CC" & ccType & ccNum & "/" & ccExpDt
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' Cleared so that a caller reading the fields after Cancel gets empty strings, not values
        ' from an earlier OK.
        ccType = ""
        ccNum = ""
        ccExpDt = ""
        ccfop = ""
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub txtCCType_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCCType.Leave
        If txtCCType.Text <> "" Then
            txtCCType.Text = txtCCType.Text.ToUpper
        End If
    End Sub

    Private Sub txtCCType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCCType.TextChanged
        If txtCCType.TextLength > 0 Then
            If IsNumeric(txtCCType.Text) Then
                Exit Sub
            End If
        End If
    End Sub

    Private Sub txtCCNum_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCCNum.TextChanged
        If txtCCNum.TextLength > 0 Then
            If Not IsNumeric(txtCCNum.Text) Then
                Exit Sub
            End If
        End If
    End Sub

    Private Sub txtCCExp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCCExp.TextChanged
        If txtCCExp.TextLength > 0 Then
            If Not (IsNumeric(txtCCExp.Text)) Then
                ' Setting Text raises TextChanged again; the length is then 0, so the Else branch
                ' exits.
                txtCCExp.Text = ""
                Exit Sub
            End If
        Else
            Exit Sub
        End If

    End Sub
End Class
