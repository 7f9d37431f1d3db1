''' <summary>
''' Collects up to four discount description and amount pairs for a booking, keeps a running sum of
''' the amounts, and on OK writes the discounted invoice total, the discount total and a chained
''' command string onto the shared bkg object. Load redisplays any amounts already held in the
''' fields. Each amount box's Leave handler parses and reformats its value and refreshes the sum. OK
''' checks every pair again before rebuilding the string, so bkg must be set before the form loads
''' because Load reads bkg.invtotal.
''' </summary>
Public Class frmDiscounts
    Public bkg As clsBkg

    ''' <summary>
    ''' Each entered discount adds one segment of the form "RIA-amount-Mdescription;", so amount
    ''' 12.5 with description "Promo" gives "RIA-12.50-MPromo;".
    ''' </summary>
    Dim disRIACmd As String
    ''' <summary>
    ''' Parsed slot amounts live in fields, so they survive between showings of the same form
    ''' instance and Load can put them back; zero means the slot's box is left as it is.
    ''' </summary>
    Dim discAmt1 As Double
    Dim discAmt2 As Double
    Dim discAmt3 As Double
    Dim discAmt4 As Double
    ''' <summary>
    ''' The sum of the four slot amounts, current only after UpdateTotal has run.
    ''' </summary>
    Dim discAmtTtl As Double


    ''' <summary>
    ''' Only slot 1 gets a default description, and only when it is blank; the sum shown comes from
    ''' the stored amounts, not from the boxes.
    ''' </summary>
    Private Sub frmDiscounts_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = frmMain.msType & " Discounts"
        lblInvTTl.Text = Format(bkg.invtotal, "F")

        If txtDesc1.TextLength = 0 Then txtDesc1.Text = "Agency Discount"
        If discAmt1 > 0 Then txtDisc1Amt.Text = Format(discAmt1, "F")
        If discAmt2 > 0 Then txtDisc2Amt.Text = Format(discAmt2, "F")
        If discAmt3 > 0 Then txtDisc3Amt.Text = Format(discAmt3, "F")
        If discAmt4 > 0 Then txtDisc4Amt.Text = Format(discAmt4, "F")
        UpdateTotal()

    End Sub

    ''' <summary>
    ''' Any failed check sets lblErr, focuses the field and exits without setting DialogResult, so
    ''' the form stays open and bkg is not touched.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        'Handle errors here
        ' And set the remarks and RIA commands
        lblErr.Text = ""
        ' Validate the discount data
        If txtDisc1Amt.TextLength > 0 Then    ' Amount has been entered... 
            If txtDesc1.TextLength = 0 Then   '.. so need description
                lblErr.Text = "Need Discount 1 description"
                txtDesc1.Focus()
                Exit Sub
            End If
            If Not IsNumeric(txtDisc1Amt.Text) Then
                lblErr.Text = "Discount 1 amount must be a number"
                txtDisc1Amt.Focus()
                Exit Sub
            End If
        End If
        If txtDisc2Amt.TextLength > 0 Then    ' Amount has been entered... 
            If txtDesc2.TextLength = 0 Then   '.. so need description
                lblErr.Text = "Need Discount 2 description"
                txtDesc2.Focus()
                Exit Sub
            End If
            If Not IsNumeric(txtDisc2Amt.Text) Then
                lblErr.Text = "Discount 2 amount must be a number"
                txtDisc2Amt.Focus()
                Exit Sub
            End If
        End If
        If txtDisc3Amt.TextLength > 0 Then    ' Amount has been entered... 
            If txtDesc3.TextLength = 0 Then   '.. so need description
                lblErr.Text = "Need Discount 3 description"
                txtDesc3.Focus()
                Exit Sub
            End If
            If Not IsNumeric(txtDisc3Amt.Text) Then
                lblErr.Text = "Discount 3 amount must be a number"
                txtDisc3Amt.Focus()
                Exit Sub
            End If
        End If
        If txtDisc4Amt.TextLength > 0 Then    ' Amount has been entered... 
            If txtDesc4.TextLength = 0 Then   '.. so need description
                lblErr.Text = "Need Discount 4 description"
                txtDesc4.Focus()
                Exit Sub
            End If
            If Not IsNumeric(txtDisc4Amt.Text) Then
                lblErr.Text = "Discount 4 amount must be a number"
                txtDisc4Amt.Focus()
                Exit Sub
            End If
        End If
        ' Because Load fills slot 1's description by default, leaving its amount empty fails here
        ' with "Need Discount 1 amount" unless the user clears the description.
        If txtDesc1.TextLength > 0 Then       ' Description has been entered
            If txtDisc1Amt.TextLength = 0 Then  ' so need amount
                lblErr.Text = "Need Discount 1 amount"
                txtDisc1Amt.Focus()
                Exit Sub
            End If
        End If
        If txtDesc2.TextLength > 0 Then       ' Description has been entered
            If txtDisc2Amt.TextLength = 0 Then  ' so need amount
                lblErr.Text = "Need Discount 2 amount"
                txtDisc2Amt.Focus()
                Exit Sub
            End If
        End If
        If txtDesc3.TextLength > 0 Then       ' Description has been entered
            If txtDisc3Amt.TextLength = 0 Then  ' so need amount
                lblErr.Text = "Need Discount 3 amount"
                txtDisc3Amt.Focus()
                Exit Sub
            End If
        End If
        If txtDesc4.TextLength > 0 Then       ' Description has been entered
            If txtDisc4Amt.TextLength = 0 Then  ' so need amount
                lblErr.Text = "Need Discount 4 amount"
                txtDisc4Amt.Focus()
                Exit Sub
            End If
        End If
        '  Get the amount and description and store
        If txtDisc1Amt.TextLength > 0 Then
            ' The string goes to Double by implicit conversion, which the IsNumeric check above
            ' makes parse: "7.5" becomes 7.5, and the segment then reads "RIA-7.50-M" plus the
            ' description.
            discAmt1 = txtDisc1Amt.Text
            disRIACmd = "RIA-" & Format(discAmt1, "F") & "-M" & txtDesc1.Text & ";"
        End If
        If txtDisc2Amt.TextLength > 0 Then
            discAmt2 = txtDisc2Amt.Text
            disRIACmd = disRIACmd & "RIA-" & Format(discAmt2, "F") & "-M" & txtDesc2.Text & ";"
        End If
        If txtDisc3Amt.TextLength > 0 Then
            discAmt3 = txtDisc3Amt.Text
            disRIACmd = disRIACmd & "RIA-" & Format(discAmt3, "F") & "-M" & txtDesc3.Text & ";"
        End If
        If txtDisc4Amt.TextLength > 0 Then
            discAmt4 = txtDisc4Amt.Text
            disRIACmd = disRIACmd & "RIA-" & Format(discAmt4, "F") & "-M" & txtDesc4.Text & ";"
        End If
        ' get discAmtTtl
        UpdateTotal()
        ' discAmtTtl is only current after the UpdateTotal call above, so that call must stay
        ' before this subtraction. The total is taken again from the pricing amounts, so coming
        ' back here from payment does not take the discount off twice.
        bkg.invtotal = bkg.PricedTotal() - discAmtTtl
        ' The command string handed on is exactly the segments built above, in slot order 1 to 4.
        bkg.g_discCmd = disRIACmd
        bkg.ttldiscount = discAmtTtl ' Needed for invoice xml remarks
        ' When the form is shown with ShowDialog, setting DialogResult closes it and returns OK to
        ' the caller.
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Back clears only the command string; bkg.invtotal and bkg.ttldiscount keep whatever they
    ''' held before.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        disRIACmd = ""
        bkg.g_discCmd = disRIACmd
        Me.DialogResult = DialogResult.No
    End Sub

    Private Sub txtDisc1Amt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDisc1Amt.TextChanged
        If txtDisc1Amt.TextLength = 0 Then Exit Sub
        If Not IsNumeric(txtDisc1Amt.Text) Then
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Valid text is rewritten with two decimals, so "5" becomes "5.00". Empty or non-numeric text
    ''' zeroes the slot amount so it drops out of the sum, but the text stays as typed for OK to
    ''' reject.
    ''' </summary>
    Private Sub txtDisc1Amt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDisc1Amt.Leave
        If IsNumeric(txtDisc1Amt.Text) Then
            discAmt1 = txtDisc1Amt.Text
            txtDisc1Amt.Text = Format(discAmt1, "F")
        Else
            discAmt1 = 0
        End If
        UpdateTotal()
    End Sub

    Private Sub txtDisc2Amt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDisc2Amt.TextChanged
        If txtDisc2Amt.TextLength = 0 Then Exit Sub
        If Not IsNumeric(txtDisc2Amt.Text) Then
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Works like the slot 1 handler, for slot 2.
    ''' </summary>
    Private Sub txtDisc2Amt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDisc2Amt.Leave
        If IsNumeric(txtDisc2Amt.Text) Then
            discAmt2 = txtDisc2Amt.Text
            txtDisc2Amt.Text = Format(discAmt2, "F")
        Else
            discAmt2 = 0
        End If
        UpdateTotal()
    End Sub

    Private Sub txtDisc3Amt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDisc3Amt.TextChanged
        If txtDisc3Amt.TextLength = 0 Then Exit Sub
        If Not IsNumeric(txtDisc3Amt.Text) Then
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Works like the slot 1 handler, for slot 3.
    ''' </summary>
    Private Sub txtDisc3Amt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDisc3Amt.Leave
        If IsNumeric(txtDisc3Amt.Text) Then
            discAmt3 = txtDisc3Amt.Text
            txtDisc3Amt.Text = Format(discAmt3, "F")
        Else
            discAmt3 = 0
        End If
        UpdateTotal()
    End Sub

    Private Sub txtDisc4Amt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDisc4Amt.TextChanged
        If txtDisc4Amt.TextLength = 0 Then Exit Sub
        If Not IsNumeric(txtDisc4Amt.Text) Then
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Works like the slot 1 handler, for slot 4.
    ''' </summary>
    Private Sub txtDisc4Amt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDisc4Amt.Leave
        If IsNumeric(txtDisc4Amt.Text) Then
            discAmt4 = txtDisc4Amt.Text
            txtDisc4Amt.Text = Format(discAmt4, "F")
        Else
            discAmt4 = 0
        End If
        UpdateTotal()
    End Sub

    ''' <summary>
    ''' Adds the four stored amounts, for example 10 + 2.5 + 0 + 0 = 12.50. IsNumeric accepts signed
    ''' text such as "-5", so a total of zero or below shows as a blank box rather than a number.
    ''' </summary>
    Private Sub UpdateTotal()
        discAmtTtl = discAmt1 + discAmt2 + discAmt3 + discAmt4
        If discAmtTtl > 0 Then
            txtAmount.Text = Format(discAmtTtl, "F")
        Else
            txtAmount.Text = ""
        End If

    End Sub
End Class
