Public Class frmHtlSplits

    ''' <summary>
    ''' These are read by the calling screen after the dialog closes. Only Next and Previous set
    ''' them, and Next only fills the rate line of a row that has a total.
    ''' </summary>
    Public splittotal As String
    Public rione As String
    Public ritwo As String
    Public rithree As String


    ''' <summary>
    ''' Rows are checked in order 1, 2, 3, and within a row the rate, then the count, then the
    ''' description. The first gap found shows a message, gets focus and exits without setting
    ''' DialogResult, so the dialog stays open for correction.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click


        ' Skipped rows keep 0 here, so they add nothing to the grand total.
        Dim riamtone As Double = 0
        Dim riamttwo As Double = 0
        Dim riamtthree As Double = 0
        Dim amtttl As Double = 0
        Dim ttl As String

        ttl = frmHotDtl.txtcurr.Text

        lblErr.Text = ""
        'If any one amount is entered then error tests are carried out agai what else is filled out
        'The total amount and total amount text box will be enabled after any unique rate is entered
        'res. In this case Rate 1, Rate 2 and Rate 3 must be enterd before total value is enable
        'If rate1 entered but not days then prompt to fill out days
        'If rate 1 not messing but days is then prompt to fill out the rate text box
        'If amt 1 but no description, then prompt to fill out desc
        'If rate1, days were entered but not description then prompt to enter desc
        'Repeat for all other rates

        If txtRate1.TextLength > 0 Then
            If txtDays1.TextLength = 0 Then
                lblErr.Text = "Rate 1?"
                txtDays1.Focus()
                Exit Sub
            Else
                If cboDesc1.Text.Length = 0 Then
                    lblErr.Text = "Desc 1?"
                    cboDesc1.Focus()
                    Exit Sub
                End If
            End If
        End If
        If txtDays1.TextLength > 0 Then
            If txtRate1.TextLength = 0 Then
                lblErr.Text = "Rate 1?"
                txtRate1.Focus()
                Exit Sub
            Else
                If cboDesc1.Text.Length = 0 Then
                    lblErr.Text = "Desc 1?"
                    cboDesc1.Focus()
                    Exit Sub
                End If
            End If
        End If
        If cboDesc1.Text.Length > 0 Then
            If txtRate1.TextLength = 0 Then
                lblErr.Text = "Rate 1?"
                txtRate1.Focus()
                Exit Sub
            Else
                If txtDays1.TextLength = 0 Then
                    lblErr.Text = "Rate 1?"
                    txtDays1.Focus()
                    Exit Sub
                End If
            End If
        End If
        'Rate 2
        If txtRate2.TextLength > 0 Then
            If txtDays2.TextLength = 0 Then
                lblErr.Text = "Rate 2?"
                txtDays2.Focus()
                Exit Sub
            Else
                If cboDesc2.Text.Length = 0 Then
                    lblErr.Text = "Desc 2?"
                    cboDesc2.Focus()
                    Exit Sub
                End If
            End If
        End If
        If txtDays2.TextLength > 0 Then
            If txtRate2.TextLength = 0 Then
                lblErr.Text = "Rate 2?"
                txtRate2.Focus()
                Exit Sub
            Else
                If cboDesc2.Text.Length = 0 Then
                    lblErr.Text = "Desc 2?"
                    cboDesc2.Focus()
                    Exit Sub
                End If
            End If
        End If
        If cboDesc2.Text.Length > 0 Then
            If txtRate2.TextLength = 0 Then
                lblErr.Text = "Rate 2?"
                txtRate2.Focus()
                Exit Sub
            Else
                If txtDays2.TextLength = 0 Then
                    lblErr.Text = "Rate 2?"
                    txtDays2.Focus()
                    Exit Sub
                End If
            End If
        End If
        'Rate3
        If txtRate3.TextLength > 0 Then
            If txtDays3.TextLength = 0 Then
                lblErr.Text = "Rate 3?"
                txtDays3.Focus()
                Exit Sub
            Else
                If cboDesc3.Text.Length = 0 Then
                    lblErr.Text = "Desc 3?"
                    cboDesc3.Focus()
                    Exit Sub
                End If
            End If
        End If
        If txtDays3.TextLength > 0 Then
            If txtRate3.TextLength = 0 Then
                lblErr.Text = "Rate 3?"
                txtRate3.Focus()
                Exit Sub
            Else
                If cboDesc3.Text.Length = 0 Then
                    lblErr.Text = "Desc 3?"
                    cboDesc3.Focus()
                    Exit Sub
                End If
            End If
        End If
        If cboDesc3.Text.Length > 0 Then
            If txtRate3.TextLength = 0 Then
                lblErr.Text = "Rate 3?"
                txtRate3.Focus()
                Exit Sub
            Else
                If txtDays3.TextLength = 0 Then
                    lblErr.Text = "Rate 3?"
                    txtDays3.Focus()
                    Exit Sub
                End If
            End If
        End If

        'all values are multiplied by days
        'put data into text boxes for verification.
        'and then added together as total in small box for verification
        'Then everything is added up for a total after total amount checking occurs where days, desc, and rates are added togther 
        'in one line for verification showing each rate and its time and the day or adding up all three sections with their rates

        If txtRate1.TextLength > 0 Then
            ' Each row total is its rate times its count. The text operands are converted to
            ' Double at run time, so any text that is not a number stops this with an exception.
            ' For example, 89.50 for 3 gives 268.5, shown as "268.50".
            riamtone = amtttl + (txtRate1.Text * txtDays1.Text)
            txtRate1Ttl.Text = Format((riamtone), "F")
        End If
        If txtRate2.TextLength > 0 Then
            riamttwo = txtRate2.Text * txtDays2.Text
            txtRate2Ttl.Text = Format((riamttwo), "F")
        End If
        If txtRate3.TextLength > 0 Then
            riamtthree = txtRate3.Text * txtDays3.Text
            txtRate3Ttl.Text = Format((riamtthree), "F")
        End If

        ' Unlike the running total in the TextChanged handlers, this adds all three rows even when
        ' an earlier row is empty.
        amtttl = riamtone + riamttwo + riamtthree
        txtTtlAmt.Text = Format((amtttl), "F")


        ' A plural "s" is added when the count is above 1, so 89.50 for 3 Night becomes "89.50 for
        ' 3 Nights". The count text is compared as a number, so "1" stays singular.
        If txtRate1Ttl.Text <> "" Then
            If txtDays1.Text > 1 Then
                rione = txtRate1.Text & " " & "for" & " " & txtDays1.Text & " " & cboDesc1.Text & "s"
            Else
                rione = txtRate1.Text & " " & "for" & " " & txtDays1.Text & " " & cboDesc1.Text
            End If
        End If

        If txtRate2Ttl.Text <> "" Then
            If txtDays2.Text > 1 Then
                ritwo = txtRate2.Text & " " & "for" & " " & txtDays2.Text & " " & cboDesc2.Text & "s"
            Else
                ritwo = txtRate2.Text & " " & "for" & " " & txtDays2.Text & " " & cboDesc2.Text
            End If
        End If

        If txtRate3Ttl.Text <> "" Then
            If txtDays3.Text > 1 Then
                rithree = txtRate3.Text & " " & "for" & " " & txtDays3.Text & " " & cboDesc3.Text & "s"
            Else
                rithree = txtRate3.Text & " " & "for" & " " & txtDays3.Text & " " & cboDesc3.Text
            End If
        End If
        ' The caller receives the formatted grand total text, not a number.
        splittotal = txtTtlAmt.Text
        ' Setting DialogResult closes the modal dialog and returns OK to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    ''' <summary>
    ''' The designer gives this button DialogResult Cancel, but this handler runs after that and
    ''' sets No, so the caller sees No, also when Escape is pressed. All four outputs are emptied so
    ''' nothing from an earlier Next is passed back.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        splittotal = ""
        rione = ""
        ritwo = ""
        rithree = ""
        Me.DialogResult = Windows.Forms.DialogResult.No

    End Sub

    'A rate has been entered, if this is not a number it will immediatly be changed to a blank
    'If it is a valid number it will be immediatly formed in leu of waiting for text changed
    'to recognize smaller decimals like .0
    Private Sub txtRate1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRate1.Leave
        ' IsNumeric is False for empty text, so an empty box stays empty. Clearing the text raises
        ' TextChanged, which disables the count box for this row again.
        If IsNumeric(txtRate1.Text) <> True Then
            txtRate1.Text = ""
        Else
            If txtRate1.TextLength > 0 Then
                ' The "F" format keeps two decimals, so "89.5" becomes "89.50", and the later rate
                ' lines show that form.
                txtRate1.Text = Format(CDbl(txtRate1.Text), "F")
            End If
        End If

    End Sub


    'The first value has been filled out.
    'Fill in the total for rate 1 and allow the user to input the days
    Private Sub txtRate1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRate1.TextChanged
        ' This fires on every keystroke. The count box opens only while a rate is present, and the
        ' row total is updated only when the count has text and the rate is a number.
        If txtRate1.TextLength > 0 Then
            txtDays1.Enabled = True
            If txtDays1.TextLength > 0 And IsNumeric(txtRate1.Text) Then
                txtRate1Ttl.Text = Format((txtRate1.Text) * (txtDays1.Text), "F")
            End If
        Else
            txtDays1.Enabled = False
        End If

    End Sub


    Private Sub txtRate2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRate2.Leave
        If IsNumeric(txtRate2.Text) <> True Then
            txtRate2.Text = ""
        Else
            If txtRate2.TextLength > 0 Then
                txtRate2.Text = Format(CDbl(txtRate2.Text), "F")
            End If
        End If

    End Sub


    'Rate 2 is similar to rate 1
    ' If a rate 2 is filled out then 
    'the total box is shown
    Private Sub txtRate2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRate2.TextChanged
        If txtRate2.TextLength > 0 Then
            txtDays2.Enabled = True
            If txtDays2.TextLength > 0 And IsNumeric(txtRate2.Text) Then
                txtRate2Ttl.Text = Format((txtRate2.Text) * (txtDays2.Text), "F")
            End If
        Else
            txtDays2.Enabled = False
        End If

    End Sub



    Private Sub txtRate3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRate3.Leave

        If IsNumeric(txtRate3.Text) <> True Then
            txtRate3.Text = ""
        Else
            If txtRate3.TextLength > 0 Then
                txtRate3.Text = Format(CDbl(txtRate3.Text), "F")
            End If
        End If

    End Sub

    Private Sub txtRate3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRate3.TextChanged
        If txtRate3.TextLength > 0 Then
            txtDays3.Enabled = True
            If txtDays3.TextLength > 0 And IsNumeric(txtRate3.Text) Then
                txtRate3Ttl.Text = Format((txtRate3.Text) * (txtDays3.Text), "F")
            End If
        Else
            txtDays3.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' A count that is not a number is emptied at once, so typing "3a" clears the whole box. A
    ''' number opens the description list and refreshes the row total.
    ''' </summary>
    Private Sub txtDays1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDays1.TextChanged
        'if it is not a valid number then remove it
        If IsNumeric(txtDays1.Text) <> True Then
            txtDays1.Text = ""
        Else
            'if the length is greater than 0 then when the function is filled out
            ' the value cannot be undone If an invalid value is detected
            If txtDays1.TextLength > 0 Then
                cboDesc1.Enabled = True
                If txtRate1.TextLength > 0 Then
                    txtRate1Ttl.Text = Format((txtRate1.Text) * (txtDays1.Text), "F")
                End If
            Else
                cboDesc1.Enabled = False
            End If
        End If
    End Sub

    Private Sub txtDays2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDays2.TextChanged
        If IsNumeric(txtDays2.Text) <> True Then
            txtDays2.Text = ""
        Else

            If txtDays2.TextLength > 0 Then
                cboDesc2.Enabled = True
                If txtRate2.TextLength > 0 Then
                    txtRate2Ttl.Text = Format((txtRate2.Text) * (txtDays2.Text), "F")
                End If
            Else
                cboDesc2.Enabled = False

            End If
        End If
    End Sub

    Private Sub txtDays3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDays3.TextChanged
        If IsNumeric(txtDays3.Text) <> True Then
            txtDays3.Text = ""
        Else
            'If text changed then we need to have the total calculated
            If txtDays3.TextLength > 0 Then
                cboDesc3.Enabled = True
                If txtRate3.TextLength > 0 Then
                    txtRate3Ttl.Text = Format((txtRate3.Text) * (txtDays3.Text), "F")
                End If
            Else
                cboDesc3.Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Choosing a description for row 1 opens the rate for row 2, and row 2 opens row 3, so rows
    ''' unlock in order and a later row cannot be started first.
    ''' </summary>
    Private Sub cboDesc1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDesc1.TextChanged
        'what ever was chosen for desc then enable box 2
        If cboDesc1.Text.Length > 0 Then
            txtRate2.Enabled = True
        Else
            txtRate2.Enabled = False
        End If

    End Sub

    Private Sub cboDesc1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDesc1.Leave
        If cboDesc1.Text.Length > 0 Then
            If txtRate1.TextLength > 0 And txtDays1.TextLength > 0 Then
                txtRate1Ttl.Text = Format((txtRate1.Text) * (txtDays1.Text), "F")
            End If

        End If
    End Sub


    ''' <summary>
    ''' Emptying the description closes the next row's rate box again but leaves any text already in
    ''' it.
    ''' </summary>
    Private Sub cboDesc2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDesc2.TextChanged
        If cboDesc2.Text.Length > 0 Then
            txtRate3.Enabled = True
        Else
            txtRate3.Enabled = False
        End If
    End Sub

    Private Sub cboDesc2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDesc2.Leave
        If txtRate2.TextLength > 0 And txtDays2.TextLength > 0 Then
            txtRate2Ttl.Text = Format((txtRate2.Text) * (txtDays2.Text), "F")

        End If
    End Sub


    Private Sub cboDesc3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDesc3.TextChanged
        If txtRate3.TextLength > 0 And txtDays3.TextLength > 0 Then
            txtRate3Ttl.Text = Format((txtRate3.Text) * (txtDays3.Text), "F")

        End If
    End Sub

    ''' <summary>
    ''' The running total counts row 2 only when row 1 has a total, and row 3 only when rows 1 and 2
    ''' do. For example, 268.50 + 120.00 shows "388.50".
    ''' </summary>
    Private Sub txtRate1Ttl_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRate1Ttl.TextChanged
        Dim total As Double = 0
        If txtRate1Ttl.TextLength > 0 Then
            total = CType(txtRate1Ttl.Text, Double)
            If txtRate2Ttl.TextLength > 0 Then
                total = total + CType(txtRate2Ttl.Text, Double)
                If txtRate3Ttl.TextLength > 0 Then
                    total = total + CType(txtRate3Ttl.Text, Double)
                End If
            End If
        End If
        ' A total of 0 leaves the grand total box unchanged, so it is never overwritten with a
        ' zero here.
        If total > 0 Then
            txtTtlAmt.Text = Format((total), "F")
        End If
    End Sub


    ''' <summary>
    ''' Next stays disabled until the grand total box has text, so Enter cannot accept an empty
    ''' split.
    ''' </summary>
    Private Sub frmHtlSplits_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If txtTtlAmt.TextLength > 0 Then
            btnNext.Enabled = True
        Else
            btnNext.Enabled = False

        End If
    End Sub


    Private Sub txtRate2Ttl_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRate2Ttl.TextChanged
        Dim total As Double = 0
        If txtRate1Ttl.TextLength > 0 Then
            total = CType(txtRate1Ttl.Text, Double)
            If txtRate2Ttl.TextLength > 0 Then
                total = total + CType(txtRate2Ttl.Text, Double)
                If txtRate3Ttl.TextLength > 0 Then
                    total = total + CType(txtRate3Ttl.Text, Double)
                End If
            End If
        End If
        If total > 0 Then
            txtTtlAmt.Text = Format((total), "F")
        End If

    End Sub

    Private Sub txtRate3Ttl_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRate3Ttl.TextChanged
        Dim total As Double = 0
        If txtRate1Ttl.TextLength > 0 Then
            total = CType(txtRate1Ttl.Text, Double)
            If txtRate2Ttl.TextLength > 0 Then
                total = total + CType(txtRate2Ttl.Text, Double)
                If txtRate3Ttl.TextLength > 0 Then
                    total = total + CType(txtRate3Ttl.Text, Double)
                End If
            End If
        End If
        If total > 0 Then
            txtTtlAmt.Text = Format((total), "F")
        End If

    End Sub

    ''' <summary>
    ''' Next is enabled exactly while the grand total box holds text.
    ''' </summary>
    Private Sub txtTtlAmt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTtlAmt.TextChanged

        If txtTtlAmt.TextLength > 0 Then
            btnNext.Enabled = True
        Else

            btnNext.Enabled = False
        End If

    End Sub
End Class
