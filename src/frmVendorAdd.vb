Public Class frmVendorAdd
    Inherits System.Windows.Forms.Form


    Dim OSessions As k1aHostToolKit.HostSessions
    Dim oSess As k1aHostToolKit.HostSession
    Dim oResp As k1aHostToolKit.HostResponse
    Dim needppr As Boolean = False

    Private Declare Function GetKeyState Lib "user32" (ByVal vKey As Integer) As Boolean

    Dim sendstr As String
    Dim lct As Integer
    Dim firstblank As Integer

    Public oMV As clsGlobalVars
    Public ventype As String
    Dim creatednew As Boolean
    Public needupdate As Boolean

    Private Sub frmVendorAdd_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Putting the Convert button invisible for now.
        btnConvert.Visible = False
        btnSettings.Visible = False
        oSess = New k1aHostToolKit.HostSessionClass
        ' This runs at most twice when a profile is created: once to find that no profile exists,
        ' and again after create_vendor has built it. If the type is invalid, creatednew stays
        ' False and the loop ends.
        Do
            'Ok - check PPR for existing entries
            'if exist  then go to them 
            'if not ask create
            oResp = oSess.Send("PDN/" & ventype & "/,NOT", True)
            ' If the "DO NOT DELETE" remark is missing, the PPR warning lines are added once the
            ' profile is in profile mode.
            If InStr(oResp.Text, "DO NOT DELETE") = 0 Then
                'this blank is a give-away.
                needppr = True
            End If
            If InStr(oResp.Text, ventype) > 0 Then
                If ventype = "TFARECODES" Then
                    Me.Text = "Add Fare Savings Codes"
                    lblVenCode.Text = "Fare Code"
                    lblVenName.Text = "Fare Description"
                    ' Fare codes are two characters and their descriptions are capped at 80.
                    txtVenCode.MaxLength = 2
                    txtVenName.MaxLength = 80
                End If
                ' PM is only sent when the host is not already in profile mode; the notes are
                ' opened and the entry position is set either way.
                If InStr(oResp.Text, "*PROFILE MODE*") = 0 Then
                    oResp = oSess.Send("PM", True)
                End If
                If needppr Then
                    oSess.Send("PPR/PROFILE USED BY LORNEZO - DO NOT DELETE", True)
                    oSess.Send("PPR/MODIFY ONLY BY USING SCRIPT UTILITY", True)
                    oSess.Send("PER", True)
                    needppr = False
                End If
                oResp = oSess.Send("PN", True)
                If InStr(oResp.Text, "PROFILE NOTES") > 0 Then
                    Dim sline As String

                    sline = Mid(oResp.Text, InStr(oResp.Text, "PROFILE NOTES") + 14, 3)
                    ' This caps the list at 400 notes. Anything above that closes the form
                    ' without writing.
                    If CInt(sline) < 401 Then ' This should give us 400 vendors 
                        firstblank = CInt(sline) + 1
                        oSess.Send("MS" & firstblank, True)
                        first_line()
                    Else
                        MsgBox("Too many vendors. Give me a break! Terminating")
                        Me.Close()
                    End If
                End If
            Else
                'We will create a new vendor... 
                create_vendor()
                'This function also gets the small profile figured out...
                '(2000) PNE/
                '(0300) PIE/
                '(1200) PER/FIRSTLINE
                If creatednew Then
                    'Redo this query
                    Continue Do
                End If
            End If
            Exit Do
        Loop
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        'Ignore and backout

        last_line()
        ' PIE ignores the profile changes, while Finish ends them with PEE. Both send PNE first to
        ' leave the notes.
        oSess.Send("PNE", True) 'Just in case
        oSess.Send("PIE", True)
        ventype = ""
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

    Private Sub btnFinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinish.Click
        last_line()
        oSess.Send("PNE", True) 'Just in case
        oSess.Send("PEE", True)
        '(1200) PEE/
        ventype = ""
        ' This sets the flag on frmMain, not the needupdate field of this form.
        frmMain.needupdate = True
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub first_line()
        '(0700) /PN/
        '(2800) PEF
        '(1200) PER
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.AMA_EF)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.AMA_TAB)
    End Sub

    Private Sub next_line()
        '( 800) PER
        '(1300) /UB/V/
        '(9000) PER

        ' First get to last line of the file to insert after it
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.AMA_TAB)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.AMA_PAGEDOWN)
        Dim i As Integer
        For i = 1 To 5
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.AMA_UP)
        Next
        ' Ship lines use "S", and every other vendor type uses "V".
        If ventype = "TSHIPS" Then
            oSess.Send("S", False)
        Else
            oSess.Send("V", False)
        End If
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.AMA_UP)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.AMA_END)

    End Sub

    Private Sub last_line()
        '(1800) /EOT/BH/
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.AMA_EOT)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.AMA_BACKSPACE)
    End Sub

    Private Sub add_a_line()
        'Add a code entry line into the file
        ' PN
        '(1700) /UB/V/
        ' (900) PER
        If (LTrim(Me.txtVenCode.Text) = "") Or (LTrim(Me.txtVenName.Text) = "") Then
            Me.txtVenCode.Text = ""
            Me.txtVenName.Text = ""
            txtVenCode.Focus()
            Exit Sub
        End If
        Dim aline As String
        Dim vname As String
        ' The code is padded to 11 characters so the name starts in column 12: "AB" followed by
        ' the name puts the name nine spaces later. Leading blanks are trimmed before padding, so
        ' the name always starts in column 12.
        aline = LTrim(Me.txtVenCode.Text).PadRight(11, " "c)
        vname = LTrim(Me.txtVenName.Text)
        next_line()
        oSess.Send(aline & vname, False)
        aline = ""
        vname = ""
        ' Each jump with MS fills nine lines (lct 0 to 8). After the ninth, the block is closed
        ' and writing moves nine lines on, for example from 13 to 22.
        If lct = 8 Then
            '(1800) /EOT/BH/
            '(1200) PEE/

            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.AMA_EOT)
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.AMA_BACKSPACE)
            firstblank = firstblank + 9
            lct = 0
            oSess.Send("MS" & firstblank, True)
            first_line()
        Else
            lct += 1
        End If

        Me.txtVenCode.Text = ""    ' Clean up the last entry
        Me.txtVenName.Text = ""    ' Clean up the last entry
        txtVenCode.Focus()
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        add_a_line()
    End Sub

    Private Sub txtVenCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVenCode.TextChanged
        If txtVenCode.TextLength = 0 Then
            btnAdd.Enabled = False
            txtVenCode.BackColor = System.Drawing.Color.LightYellow
        Else
            btnAdd.Enabled = True
            txtVenCode.BackColor = System.Drawing.Color.White
        End If

    End Sub

    Private Sub txtVenName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVenName.TextChanged
        If txtVenName.TextLength = 0 Then
            btnAdd.Enabled = False
            txtVenName.BackColor = System.Drawing.Color.LightYellow
        Else
            btnAdd.Enabled = True
            txtVenName.BackColor = System.Drawing.Color.White
        End If
    End Sub

    Private Sub get_xml()
        Dim ds As NewDataSet = New NewDataSet  'XML Dataset
        ds.ReadXml("C:\Program Files\RezCueServer\RezCueConfig.xml")


        ' Each row passes through the text boxes and add_a_line, so the blank check and the
        ' nine-line paging also apply to imports. Unknown types import nothing.
        Select Case ventype
            Case "TCRUISE"
                For Each row As NewDataSet.cruiselineRow In ds.cruiseline
                    txtVenCode.Text = row.cruiseid
                    txtVenName.Text = row.cruisename
                    add_a_line()
                Next
            Case "TSHIPS"
                For Each row As NewDataSet.shipnameRow In ds.shipname
                    ' The code for a ship comes from its parent cruise line row.
                    txtVenCode.Text = row.cruiselineRow.cruiseid
                    txtVenName.Text = row.shipname_Text
                    add_a_line()
                Next
            Case "TTOUR"
                For Each row As NewDataSet.tourvendorRow In ds.tourvendor
                    txtVenCode.Text = row.tourvendorid
                    txtVenName.Text = row.tourvendorname
                    add_a_line()
                Next
            Case Else
        End Select
    End Sub


    Private Sub btnConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConvert.Click
        Call get_xml()
    End Sub

    Private Sub create_vendor()
        Dim i As Integer
        ' PIE drops any open profile before PCN creates the new one.
        oSess.Send("PIE", True)
        oSess.Send("PM", True)
        oSess.Send("PCN/" & ventype, True)
        oSess.Send("PN", True)
        'PN/ this is sent by the login script - this is a session function and not 
        'one we will encourage other users to get into.
        ' be careful with a script that does an I-sign automatically.

        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.AMA_EF)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.AMA_TAB)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.AMA_TAB)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.AMA_TAB)
        For i = 1 To 5
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.AMA_UP)
        Next

        Select Case ventype
            Case "TNONARC"
                oSess.Send("T*TRAMS NONARC VENDORS", True)

            Case "TINSURE"
                oSess.Send("T*TRAMS INSURANCE VENDORS", True)
            Case "TCONSOL"
                oSess.Send("T*TRAMS CONSOLIDATOR VENDORS", True)
            Case "TFARECODES"
                oSess.Send("T*TRAMS FARE SAVINGS CODES", True)
            Case "TFEEVENDORS"
                oSess.Send("T*TRAMS SERVICE FEE VENDORS", True)
            Case "TSHIPS"
                oSess.Send("T*SHIPS", True)
            ' An unknown type backs out of notes and the profile, and nothing is created.
            Case Else
                MsgBox("Invalid Vendor Type")
                oSess.Send("PNE", True)
                oSess.Send("PIE", True)
                creatednew = False
                Exit Sub
        End Select

        oSess.Send("PNE", True)
        oSess.Send("PPR/PROFILE USED BY LORNEZO - DO NOT DELETE", True)
        oSess.Send("PPR/MODIFY ONY BY USING SCRIPT UTILITY", True)
        oSess.Send("PE", True)
        creatednew = True

    End Sub
End Class
