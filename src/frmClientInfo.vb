' Collects a client's name, address, phones, email and an interface identifier, checks the
' required fields, and on OK builds one semicolon-separated command string that it stores in
' bkg.g_cliCmd. The caller must set bkg and Omv before the user leaves the phone box or presses
' OK, because those handlers read both. TextChanged handlers tint empty required boxes light
' yellow and move focus once an area code or state is full. Leave handlers strip dashes and
' reformat numbers. When cbAddPax is checked, the name part of the command comes from a
' frmPaxNames dialog instead of this form.
Option Strict On
Option Explicit On
Imports System.Windows.Forms.MessageBox
Imports System.ComponentModel
Public Class frmClientInfo
    ''' <summary>
    ''' Scratch copies of the form values, filled in btnOk_Click; only cliCmd and aiantmp carry
    ''' values between handlers.
    ''' </summary>
    Dim paxtitle As String
    Dim paxfname As String
    Dim paxlname As String
    Dim paxage As String
    Dim name1 As String
    Dim addressee As String
    Dim add1 As String
    Dim add2 As String
    Dim city As String
    Dim state As String
    Dim zip As String
    Dim ctry As String
    Dim phone As String
    Dim altphone As String
    Dim fax As String
    Dim email As String
    Dim ifid As String
    Dim cliCmd As String
    Dim aiantmp As String

    ''' <summary>
    ''' Terminator appended after every element of cliCmd.
    ''' </summary>
    Const endi As String = ";"

    ''' <summary>
    ''' Supplied by the caller; btnOk_Click writes aian and g_cliCmd on it, and btnBack_Click clears
    ''' g_cliCmd.
    ''' </summary>
    Public bkg As LorneZo.clsBkg
    ''' <summary>
    ''' Supplied by the caller; read for PrintAIAN, ClientFoneIF and Foneif.
    ''' </summary>
    Public Omv As LorneZo.clsGlobalVars
    ''' <summary>
    ''' Created once with this form and reused, so entries made in it persist across repeated OK
    ''' presses on the same instance.
    ''' </summary>
    Dim frmPaxNames As New frmPaxNames

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub
    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click

        lblErr.Text = ""  'Reset errors
        If txtLastName.TextLength = 0 Then
            lblErr.Text = "Last Name Required"
            txtLastName.Focus()
            Exit Sub
        End If
        If txtFirstName.TextLength = 0 Then
            lblErr.Text = "First Name Required"
            txtFirstName.Focus()
            Exit Sub
        End If
        If txtAddressee.TextLength = 0 Then
            lblErr.Text = "Addressee  Required"
            txtAddressee.Focus()
            Exit Sub
        End If

        If txtFirstName.TextLength = 0 Then
            lblErr.Text = "First Name Required"
            txtFirstName.Focus()
            Exit Sub
        End If
        If txtAddr1.TextLength = 0 Then
            lblErr.Text = "Address Required"
            txtAddr1.Focus()
            Exit Sub
        End If
        If txtCity.TextLength = 0 Then
            lblErr.Text = "City Required"
            txtCity.Focus()
            Exit Sub
        End If
        If txtState.TextLength = 0 Then
            lblErr.Text = "State Required"
            txtState.Focus()
            Exit Sub
        End If
        If txtZip.TextLength = 0 Then
            lblErr.Text = "Zip Required"
            txtZip.Focus()
            Exit Sub
        End If
        If txtPhArea.TextLength = 0 Then
            lblErr.Text = "Phone Required"
            txtPhArea.Focus()
            Exit Sub
        End If
        If txtPhNum.TextLength = 0 Then
            lblErr.Text = "Phone Required"
            txtPhNum.Focus()
            Exit Sub
        End If
        If txtAIAN.TextLength = 0 Then
            lblErr.Text = "Client Interface Required"
            txtAIAN.Focus()
            Exit Sub
        End If
        ' Values are copied only after every check has passed.
        paxtitle = cboTitle.Text
        paxfname = txtFirstName.Text
        paxlname = txtLastName.Text
        paxage = cboAge.Text
        addressee = txtAddressee.Text
        add1 = txtAddr1.Text
        add2 = txtAddr2.Text
        city = txtCity.Text
        state = txtState.Text
        zip = txtZip.Text
        ctry = txtCountry.Text
        ' Dashes are removed so the number can be re-split by position, e.g. area "555" and
        ' "123-4567" become "555-123-4567", or "555-123-4567-H" when the description box holds
        ' "H".
        txtPhNum.Text = txtPhNum.Text.Replace("-", "")  'Allows back space for dash after cut and paste
        phone = txtPhArea.Text & "-" & Mid(txtPhNum.Text, 1, 3) & "-" & Mid(txtPhNum.Text, 4, 4)
        ' The identifier is written to bkg before the command is built, so bkg.aian changes even
        ' if the passenger dialog is later cancelled.
        bkg.aian = txtAIAN.Text
        ifid = bkg.aian
        If cboPhDesc.Text <> "" Then
            phone = phone & "-" & cboPhDesc.Text
        End If

        ' Reset on each press so an earlier press cannot leak alternate phone or fax values into
        ' this command.
        altphone = ""
        fax = ""
        If txtAltPhNum.TextLength > 0 Then
            txtAltPhNum.Text = txtAltPhNum.Text.Replace("-", "")  'Allows back space for dash after cut and paste
            altphone = txtAltPhArea.Text & "-" & Mid(txtAltPhNum.Text, 1, 3) & "-" & Mid(txtAltPhNum.Text, 4, 4)
            If cboAltPhDesc.Text <> "" Then
                altphone = altphone & "-" & cboAltPhDesc.Text
            End If
        End If
        If txtFaxNum.TextLength > 0 Then
            txtFaxNum.Text = txtFaxNum.Text.Replace("-", "")  'Allows back space for dash after cut and paste
            fax = txtFaxArea.Text & "-" & Mid(txtFaxNum.Text, 1, 3) & "-" & Mid(txtFaxNum.Text, 4, 4)
            If cboFaxDesc.Text <> "" Then
                fax = fax & "-" & cboFaxDesc.Text
            End If
        End If
        email = txtEmail.Text

        ' Omv.PrintAIAN picks the prefix for the identifier: with identifier "X1" the command
        ' starts "AIANX1;" when true and "RM*ANX1;" otherwise.
        If Omv.PrintAIAN = True Then
            cliCmd = "AIAN" & ifid & endi
        Else
            cliCmd = "RM*AN" & ifid & endi
        End If


        ' Address elements follow a fixed order; optional ones are added only when non-empty, and
        ' city, state and zip share one element, e.g. "ABSpringfield IL 62701;".
        cliCmd = cliCmd & "AB" & addressee & endi & "AB" & add1 & endi
        If add2 <> "" Then
            cliCmd = cliCmd & "AB" & add2 & endi
        End If
        cliCmd = cliCmd & "AB" & city & " " & state & " " & zip & endi
        If ctry <> "" Then
            cliCmd = cliCmd & "AB" & ctry & endi
        End If
        cliCmd = cliCmd & "AP" & phone & endi
        If altphone <> "" Then
            cliCmd = cliCmd & "AP" & altphone & endi
        End If
        If fax <> "" Then
            cliCmd = cliCmd & "AP" & fax & endi
        End If
        ' The main phone appears twice, once as an AP element and again under RM*PH; email
        ' likewise gets both an RM*EU and an APE- element.
        cliCmd = cliCmd & "RM*PH" & phone & endi
        If email <> "" Then
            cliCmd = cliCmd & "RM*EU" & email & endi & "APE-" & email & endi
        End If
        ' The name typed here is copied into the first row of the passenger dialog, and that
        ' dialog's namCmd replaces the single NM element built below.
        If cbAddPax.Checked Then
            If txtFirstName.Text <> "" Then
                frmPaxNames.txtFirstName1.Text = txtFirstName.Text
                frmPaxNames.txtLastName1.Text = txtLastName.Text
                frmPaxNames.cboAge1.Text = cboAge.Text
                frmPaxNames.cboTitle1.Text = cboTitle.Text
            End If
            Me.frmPaxNames.ShowDialog()
            If Me.frmPaxNames.DialogResult = DialogResult.OK Then
                cliCmd = cliCmd & Me.frmPaxNames.namCmd
                Me.Show()
            Else
                ' On cancel the handler exits without setting g_cliCmd or DialogResult, so this
                ' form stays open and bkg keeps whatever command it held before.
                Me.Show()
                Exit Sub
            End If
        Else
            Dim fName As String = Me.txtFirstName.Text
            Dim lName As String = Me.txtLastName.Text
            ' Example: last "Doe", first "Jane", title "MS", age "" gives "Doe/Jane MS" and the
            ' element "NM1Doe/Jane MS;"; an age of "5" gives "Doe/Jane MS (5)".
            name1 = lName & "/" & fName & " " & cboTitle.Text
            If cboAge.Text <> "" Then
                name1 = name1 & " (" & cboAge.Text & ")"
            End If
            cliCmd = cliCmd & "NM" & "1" & name1 & endi
        End If
        ' Stored only once the command is complete, before the form closes.
        bkg.g_cliCmd = cliCmd

        ' Setting DialogResult on a modal form closes it and returns OK to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBack.Click

        ' Both are cleared so the caller finds no command after Back.
        cliCmd = ""
        bkg.g_cliCmd = ""

        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub
    ''' <summary>
    ''' Cancelling validation keeps focus in the box while it is empty; the message is cleared once
    ''' text is present.
    ''' </summary>
    Private Sub txtAddressee_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtAddressee.Validating
        If txtAddressee.TextLength = 0 Then
            lblErr.Text = " Addressee Required"
            txtAddressee.Focus()
            e.Cancel = True
        Else
            lblErr.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the other required boxes: white when filled, light yellow when empty.
    ''' </summary>
    Private Sub txtAddressee_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddressee.TextChanged
        If txtAddressee.TextLength > 0 Then
            txtAddressee.BackColor = Color.White
        Else
            txtAddressee.BackColor = Color.LightYellow
        End If

    End Sub

    Private Sub txtAddr1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddr1.TextChanged
        If txtAddr1.TextLength > 0 Then
            txtAddr1.BackColor = Color.White
        Else
            txtAddr1.BackColor = Color.LightYellow
        End If

    End Sub

    ''' <summary>
    ''' Addressee is rebuilt each time a name box is left, overwriting any manual edit; leaving
    ''' first name before last is typed gives "Jane " with a trailing space.
    ''' </summary>
    Private Sub txtFirstName_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFirstName.Leave
        txtAddressee.Text = txtFirstName.Text & " " & txtLastName.Text
    End Sub

    Private Sub txtFirstName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFirstName.TextChanged
        If txtFirstName.TextLength > 0 Then
            txtFirstName.BackColor = Color.White
        Else
            txtFirstName.BackColor = Color.LightYellow
        End If

    End Sub

    Private Sub txtLastName_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLastName.Leave
        txtAddressee.Text = txtFirstName.Text & " " & txtLastName.Text
    End Sub

    Private Sub txtLastName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLastName.TextChanged
        If txtLastName.TextLength > 0 Then
            txtLastName.BackColor = Color.White
        Else
            txtLastName.BackColor = Color.LightYellow
        End If

    End Sub

    Private Sub txtCity_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCity.TextChanged
        If txtCity.TextLength > 0 Then
            txtCity.BackColor = Color.White
        Else
            txtCity.BackColor = Color.LightYellow
        End If

    End Sub

    Private Sub txtState_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtState.TextChanged
        If txtState.TextLength > 0 Then
            txtState.BackColor = Color.White
        Else
            txtState.BackColor = Color.LightYellow
        End If
        ' Two characters are taken as a complete state, so focus jumps to zip.
        If txtState.TextLength = 2 Then
            txtZip.Focus()  'move the cursor
        End If

    End Sub

    Private Sub txtZip_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZip.TextChanged
        If txtZip.TextLength > 0 Then
            txtZip.BackColor = Color.White
        Else
            txtZip.BackColor = Color.LightYellow
        End If

    End Sub

    

    Private Sub txtPhArea_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPhArea.TextChanged
        If txtPhArea.TextLength > 0 Then
            txtPhArea.BackColor = Color.White
        Else
            txtPhArea.BackColor = Color.LightYellow
        End If
        ' Three characters are taken as a complete area code, so focus jumps to the number.
        If txtPhArea.TextLength = 3 Then
            txtPhNum.Focus()  'move the cursor
        End If

    End Sub

    Private Sub txtEmail_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEmail.TextChanged
        If txtEmail.TextLength > 0 Then
            txtEmail.BackColor = Color.White
        Else
            txtEmail.BackColor = Color.LightYellow
        End If

    End Sub

    ''' <summary>
    ''' Dashes, dots and slashes are stripped on leave, e.g. "12-34.56/7" becomes "1234567".
    ''' </summary>
    Private Sub txtAIAN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAIAN.Leave
        If txtAIAN.TextLength > 0 Then
            txtAIAN.Text = Replace(txtAIAN.Text, "-", "")
            txtAIAN.Text = Replace(txtAIAN.Text, ".", "")
            txtAIAN.Text = Replace(txtAIAN.Text, "/", "")
        End If

    End Sub

    Private Sub txtAIAN_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAIAN.TextChanged
        If txtAIAN.TextLength > 0 Then
            txtAIAN.BackColor = Color.White
        Else
            txtAIAN.BackColor = Color.LightYellow
        End If

    End Sub

    ''' <summary>
    ''' Dashes are removed first so a pasted "123-4567" counts as seven characters in the length
    ''' test.
    ''' </summary>
    Private Sub txtPhNum_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPhNum.Leave
        txtPhNum.Text = txtPhNum.Text.Replace("-", "")  'Allows back space for dash after cut and paste
        ' Only when Omv.ClientFoneIF is set is the phone used to fill the identifier; Omv.Foneif
        ' picks 7 digits ("1234567") or 10 with the area code ("5551234567").
        If Omv.ClientFoneIF Then
            If txtPhNum.TextLength = 7 Then
                If Omv.Foneif = 7 Then
                    aiantmp = txtPhNum.Text
                End If
                If Omv.Foneif = 10 Then
                    aiantmp = txtPhArea.Text & txtPhNum.Text
                End If
                ' The digit-only test lets CInt parse the text, and the "###-####" format turns
                ' 1234567 into "123-4567".
                If System.Text.RegularExpressions.Regex.IsMatch(txtPhNum.Text, "^[0-9]+$") Then
                    txtPhNum.Text = Format(CInt(txtPhNum.Text), "###-####")
                    txtPhNum.Refresh()
                End If
            End If
            ' The identifier box is filled only while empty, so a value the user typed is kept.
            If txtAIAN.TextLength = 0 Then

                txtAIAN.Text = aiantmp

            End If
        End If
    End Sub

    Private Sub txtPhNum_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPhNum.TextChanged
        ' Same colour rule as the other required boxes, tested in the opposite order.
        If txtPhNum.TextLength = 0 Then
            txtPhNum.BackColor = Color.LightYellow
        Else
            txtPhNum.BackColor = Color.White
        End If

    End Sub

   
    ''' <summary>
    ''' Only auto-advance here; alternate phone and fax boxes are optional, so they get no colour
    ''' hint.
    ''' </summary>
    Private Sub txtAltPhArea_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAltPhArea.TextChanged
        If txtAltPhArea.TextLength = 3 Then
            txtAltPhNum.Focus()  'move cursor
        End If
    End Sub


    ''' <summary>
    ''' Same dash removal and "###-####" formatting as the main phone, without touching the
    ''' identifier.
    ''' </summary>
    Private Sub txtAltPhNum_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAltPhNum.Leave
        txtAltPhNum.Text = txtAltPhNum.Text.Replace("-", "")  'Allows back space for dash after cut and paste
        If txtAltPhNum.TextLength = 7 AndAlso System.Text.RegularExpressions.Regex.IsMatch(txtAltPhNum.Text, "^[0-9]+$") Then
            txtAltPhNum.Text = Format(CInt(txtAltPhNum.Text), "###-####")
            txtAltPhNum.Refresh()
        End If
    End Sub

    Private Sub txtFaxArea_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFaxArea.TextChanged
        If txtFaxArea.TextLength = 3 Then
            txtFaxNum.Focus()  'move cursor
        End If
    End Sub
    Private Sub txtFaxNum_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFaxNum.Leave
        ' Same reformatting as the alternate phone, so a fax entered as "1234567" shows as
        ' "123-4567".
        txtFaxNum.Text = txtFaxNum.Text.Replace("-", "")  'Allows back space for dash after cut and paste
        If txtFaxNum.TextLength = 7 AndAlso System.Text.RegularExpressions.Regex.IsMatch(txtFaxNum.Text, "^[0-9]+$") Then
            txtFaxNum.Text = Format(CInt(txtFaxNum.Text), "###-####")
            txtFaxNum.Refresh()
        End If
    End Sub
End Class
