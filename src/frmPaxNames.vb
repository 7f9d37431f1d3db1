''' <summary>
''' Collects up to eight passenger rows (first name, last name, title and age), checks that each row
''' has both names or neither, and turns the filled rows into one semicolon-separated command string
''' in the public field namCmd. The OK handler runs every check before building anything, so namCmd
''' changes only when all rows pass. It then sets DialogResult to OK, while the Back handler sets No
''' and leaves namCmd as it was. Load disables the row 1 controls, so row 1 keeps whatever text it
''' already held and cannot be edited on this screen.
''' </summary>
Public Class frmPaxNames
    ''' <summary>
    ''' The fname, lname and name fields hold per-row copies of the entered text, refreshed only for
    ''' rows that are filled on a successful OK click. Rows left empty keep their earlier values,
    ''' and only namCmd is read by the code shown.
    ''' </summary>
    Private fname1 As String
    Private fname2 As String
    Private fname3 As String
    Private fname4 As String
    Private fname5 As String
    Private fname6 As String
    Private fname7 As String
    Private fname8 As String
    Private lname1 As String
    Private lname2 As String
    Private lname3 As String
    Private lname4 As String
    Private lname5 As String
    Private lname6 As String
    Private lname7 As String
    Private lname8 As String
    Private name1 As String
    Private name2 As String
    Private name3 As String
    Private name4 As String
    Private name5 As String
    Private name6 As String
    Private name7 As String
    Private name8 As String
    ''' <summary>
    ''' Holds the result for the caller. Row 1 replaces its value, and each later filled row appends
    ''' to whatever it already holds.
    ''' </summary>
    Public namCmd As String
    ''' <summary>
    ''' Separates consecutive NM1 entries inside namCmd.
    ''' </summary>
    Const endi = ";"

    ''' <summary>
    ''' Validates in two passes and then builds the string. Each check uses TextLength only, so a
    ''' field holding just spaces counts as filled. A row is skipped when both its names are empty,
    ''' so gaps are allowed: rows 1 and 3 may be filled while row 2 is blank.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        'user clicked Next button
        lblErr.Text = ""
        'check name 1 fields input
        If txtFirstName1.TextLength > 0 Then
            ' First pass: a first name without a last name stops at the first such row, reports it
            ' and puts focus on its last-name box.
            If txtLastName1.TextLength = 0 Then
                lblErr.Text = "Name 1 Error"
                txtLastName1.Focus()
                Exit Sub
            End If
        End If
        'check name 2 fields input
        If txtFirstName2.TextLength > 0 Then
            If txtLastName2.TextLength = 0 Then
                lblErr.Text = "Name 2 Error"
                txtLastName2.Focus()
                Exit Sub
            End If
        End If
        'check name 3 fields input
        If txtFirstName3.TextLength > 0 Then
            If txtLastName3.TextLength = 0 Then
                lblErr.Text = "Name 3 Error"
                txtLastName3.Focus()
                Exit Sub
            End If
        End If
        'check name 4 fields input
        If txtFirstName4.TextLength > 0 Then
            If txtLastName4.TextLength = 0 Then
                lblErr.Text = "Name 4 Error"
                txtLastName4.Focus()
                Exit Sub
            End If
        End If
        'check name 5 fields input
        If txtFirstName5.TextLength > 0 Then
            If txtLastName5.TextLength = 0 Then
                ' Focus is set before the label here, unlike the other rows, but the result is the
                ' same because both happen before Exit Sub.
                txtLastName5.Focus()
                lblErr.Text = "Name 5 Error"
                Exit Sub
            End If
        End If
        'check name 6 fields input
        If txtFirstName6.TextLength > 0 Then
            If txtLastName6.TextLength = 0 Then
                lblErr.Text = "Name 6 Error"
                txtLastName6.Focus()
                Exit Sub
            End If
        End If
        'check name 7 fields input
        If txtFirstName7.TextLength > 0 Then
            If txtLastName7.TextLength = 0 Then
                lblErr.Text = "Name 7 Error"
                txtLastName7.Focus()
                Exit Sub
            End If
        End If
        'check name 8 fields input
        If txtFirstName8.TextLength > 0 Then
            If txtLastName8.TextLength = 0 Then
                lblErr.Text = "Name 8 Error"
                txtLastName8.Focus()
                Exit Sub
            End If
        End If

        '-------------------------------------------------

        If txtLastName1.TextLength > 0 Then
            If txtFirstName1.TextLength = 0 Then
                lblErr.Text = "Name 1 Error"
                txtFirstName1.Focus()
                Exit Sub
            End If
        End If
        If txtLastName2.TextLength > 0 Then
            If txtFirstName2.TextLength = 0 Then
                lblErr.Text = "Name 2 Error"
                txtFirstName2.Focus()
                Exit Sub
            End If
        End If
        If txtLastName3.TextLength > 0 Then
            If txtFirstName3.TextLength = 0 Then
                lblErr.Text = "Name 3 Error"
                txtFirstName3.Focus()
                Exit Sub
            End If
        End If
        If txtLastName4.TextLength > 0 Then
            If txtFirstName4.TextLength = 0 Then
                lblErr.Text = "Name 4 Error"
                txtFirstName4.Focus()
                Exit Sub
            End If
        End If
        If txtLastName5.TextLength > 0 Then
            If txtFirstName5.TextLength = 0 Then
                lblErr.Text = "Name 5 Error"
                txtFirstName5.Focus()
                Exit Sub
            End If
        End If
        If txtLastName6.TextLength > 0 Then
            If txtFirstName6.TextLength = 0 Then
                lblErr.Text = "Name 6 Error"
                txtFirstName6.Focus()
                Exit Sub
            End If
        End If
        If txtLastName7.TextLength > 0 Then
            If txtFirstName7.TextLength = 0 Then
                lblErr.Text = "Name 7 Error"
                txtFirstName7.Focus()
                Exit Sub
            End If
        End If
        If txtLastName8.TextLength > 0 Then
            If txtFirstName8.TextLength = 0 Then
                lblErr.Text = "Name 8 Error"
                txtFirstName8.Focus()
                Exit Sub
            End If
        End If
        'build the command names string
        If txtFirstName1.TextLength > 0 Then
            ' Rows are built only when the first name is present; the passes above guarantee the
            ' last name is then present too.
            fname1 = txtFirstName1.Text
            lname1 = txtLastName1.Text
            ' Format is last/first, a space, then the title. For example, SMITH, JOHN and MR give
            ' "SMITH/JOHN MR". If the title is empty, a trailing space remains.
            name1 = lname1 + "/" + fname1 + " " + cboTitle1.Text
            ' The age is appended in parentheses only when one is chosen, so a row with age 5
            ' becomes "SMITH/JOHN MR (5)".
            If cboAge1.Text <> "" Then
                name1 = name1 & " " & "(" & cboAge1.Text & ")"
            End If
            ' Row 1 starts the string without a separator, giving for example "NM1SMITH/JOHN MR".
            namCmd = "NM1" + name1
        End If
        If txtFirstName2.TextLength > 0 Then
            fname2 = txtFirstName2.Text
            lname2 = txtLastName2.Text
            name2 = lname2 + "/" + fname2 + " " + cboTitle2.Text
            If cboAge2.Text <> "" Then
                name2 = name2 & " " & "(" & cboAge2.Text & ")"
            End If
            ' Each later row is joined with the separator. Adding DOE, JANE, MS with age 5 yields
            ' "NM1SMITH/JOHN MR;NM1DOE/JANE MS (5)".
            namCmd = namCmd + endi + "NM1" + name2
        End If
        If txtFirstName3.TextLength > 0 Then
            fname3 = txtFirstName3.Text
            lname3 = txtLastName3.Text
            name3 = lname3 + "/" + fname3 + " " + cboTitle3.Text
            If cboAge3.Text <> "" Then
                name3 = name3 & " " & "(" & cboAge3.Text & ")"
            End If
            namCmd = namCmd + endi + "NM1" + name3
        End If
        If txtFirstName4.TextLength > 0 Then
            fname4 = txtFirstName4.Text()
            lname4 = txtLastName4.Text
            name4 = lname4 + "/" + fname4 + " " + cboTitle4.Text
            If cboAge4.Text <> "" Then
                name4 = name4 & " " & "(" & cboAge4.Text & ")"
            End If
            namCmd = namCmd + endi + "NM1" + name4
        End If
        If txtFirstName5.TextLength > 0 Then
            fname5 = txtFirstName5.Text
            lname5 = txtLastName5.Text
            name5 = lname5 + "/" + fname5 + " " + cboTitle5.Text
            If cboAge5.Text <> "" Then
                name5 = name5 & " " & "(" & cboAge5.Text & ")"
            End If
            namCmd = namCmd + endi + "NM1" + name5
        End If
        If txtFirstName6.TextLength > 0 Then
            fname6 = txtFirstName6.Text
            lname6 = txtLastName6.Text
            name6 = lname6 + "/" + fname6 + " " + cboTitle6.Text
            If cboAge6.Text <> "" Then
                name6 = name6 & " " & "(" & cboAge6.Text & ")"
            End If
            namCmd = namCmd + endi + "NM1" + name6
        End If
        If txtFirstName7.TextLength > 0 Then
            fname7 = txtFirstName7.Text
            lname7 = txtLastName7.Text
            name7 = lname7 + "/" + fname7 + " " + cboTitle7.Text
            If cboAge7.Text <> "" Then
                name7 = name7 & " " & "(" & cboAge7.Text & ")"
            End If
            namCmd = namCmd + endi + "NM1" + name7
        End If
        If txtFirstName8.TextLength > 0 Then
            fname8 = txtFirstName8.Text
            lname8 = txtLastName8.Text
            name8 = lname8 + "/" + fname8 + " " + cboTitle8.Text
            If cboAge8.Text <> "" Then
                name8 = name8 & " " & "(" & cboAge8.Text & ")"
            End If
            namCmd = namCmd + endi + "NM1" + name8
        End If
        ' Setting DialogResult on a form shown with ShowDialog closes it and returns OK to the
        ' caller. This runs only after every check has passed.
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Row 1 is locked here, so this screen cannot change it, although its existing text still
    ''' takes part in validation and building.
    ''' </summary>
    Private Sub frmPaxNames_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'user is back on the names screen so disable and enable fields
        txtFirstName1.Enabled = False
        txtLastName1.Enabled = False
        cboAge1.Enabled = False
        cboTitle1.Enabled = False

        ' Of these two Focus requests, the later one, on last name 2, is the one that stands.
        txtFirstName2.Focus()
        txtLastName2.Focus()

    End Sub

    ''' <summary>
    ''' Returns No to the caller and closes the modal form without validating or touching namCmd, so
    ''' any earlier value is kept.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        'user clicked Back button
        DialogResult = Windows.Forms.DialogResult.No
    End Sub
End Class
