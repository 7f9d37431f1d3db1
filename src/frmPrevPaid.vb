Public Class frmPrevPaid

#Region "Button Handlers"

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        'Make sure at least one amount has been entered and then close the window
        If txtAmount1.TextLength = 0 AndAlso txtAmount2.TextLength = 0 AndAlso txtAmount3.TextLength = 0 AndAlso txtAmount4.TextLength = 0 Then
            ' The boxes are checked only for length, so spaces or non-numeric text
            ' pass here and count as zero in the total.
            lblErr.Text = "Please Enter at Least One Amount"
            txtAmount1.Focus()
            ' DialogResult stays None, which keeps the form open.
            Exit Sub
        Else
            lblErr.Text = ""
            Me.DialogResult = DialogResult.OK
        End If

    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' The button's own DialogResult is Cancel; this handler runs after it and replaces it with
        ' No, so Previous and Esc both return No.
        Me.DialogResult = DialogResult.No
    End Sub


#End Region

#Region "Calculate Total Prevs"

    ''' <summary>
    ''' For example "10", "" , "abc" and "2.5" give 10, 0, 0 and 2.5, so the total is 12.5.
    ''' </summary>
    Private Function AmountValue(ByVal amountText As String) As Double
        'Blank or non-numeric entries count as zero
        If Trim(amountText).Length = 0 OrElse Not IsNumeric(amountText) Then Return 0
        Return CDbl(amountText)
    End Function

    Private Sub txtAmount1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmount1.TextChanged
        'Update the total
        Dim totalPrev As Double
        ' All four boxes are summed again, so the total is the same whichever box changed.
        totalPrev = AmountValue(txtAmount1.Text) + AmountValue(txtAmount2.Text) + AmountValue(txtAmount3.Text) + AmountValue(txtAmount4.Text)
        txtTotalPrev.Text = Format(CStr(totalPrev), "d")
    End Sub

    Private Sub txtAmount2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmount2.TextChanged
        'Update the total
        Dim totalPrev As Double
        totalPrev = AmountValue(txtAmount1.Text) + AmountValue(txtAmount2.Text) + AmountValue(txtAmount3.Text) + AmountValue(txtAmount4.Text)
        txtTotalPrev.Text = Format(CStr(totalPrev), "d")

    End Sub

    Private Sub txtAmount3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmount3.TextChanged
        'Update the total
        Dim totalPrev As Double
        totalPrev = AmountValue(txtAmount1.Text) + AmountValue(txtAmount2.Text) + AmountValue(txtAmount3.Text) + AmountValue(txtAmount4.Text)
        txtTotalPrev.Text = Format(CStr(totalPrev), "d")

    End Sub

    Private Sub txtAmount4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmount4.TextChanged
        'Update the total
        Dim totalPrev As Double
        totalPrev = AmountValue(txtAmount1.Text) + AmountValue(txtAmount2.Text) + AmountValue(txtAmount3.Text) + AmountValue(txtAmount4.Text)
        txtTotalPrev.Text = Format(CStr(totalPrev), "d")

    End Sub

#End Region

End Class
