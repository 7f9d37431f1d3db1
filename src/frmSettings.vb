' Edits the program's agency settings and writes them to a host company profile through a
' k1aHostToolKit session. Load fills the controls from the shared omv values, or fills defaults
' when no home city is stored, and it creates the host session. OK checks each required field in
' turn. Only if setDirty is set does it open or create the TCONFIG profile, hide the form and type
' one KEY:VALUE line per setting through send_it. send_it pages the profile editor every nine
' lines, using the shared lct and firstblank counters. The keystroke helpers assume the host
' cursor is where the previous helper left it, so their call order matters.
Option Strict Off
Option Explicit On
Public Class frmSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Setting this replaces the whole dataset and points all nine binding sources at it, so every
    ''' bound list on the form reads the new data. Load checks its TravelTypes table, so it has to
    ''' be set before the form is shown.
    ''' </summary>
    Public Property settingsource() As LorneZo.DataSet1
        Get
            Return DataSet1
        End Get
        Set(ByVal value As LorneZo.DataSet1)
            DataSet1 = value
            BindingSource1.DataSource = DataSet1
            BindingSource2.DataSource = DataSet1
            BindingSource3.DataSource = DataSet1
            BindingSource4.DataSource = DataSet1
            BindingSource5.DataSource = DataSet1
            BindingSource6.DataSource = DataSet1
            BindingSource7.DataSource = DataSet1
            BindingSource8.DataSource = DataSet1
            BindingSource9.DataSource = DataSet1
        End Set
    End Property

    Public Sub New()

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' setDirty is cleared after InitializeComponent, so change events raised while the
        ' designer code sets initial values don't count as edits.
        setDirty = False

    End Sub

    ''' <summary>
    ''' Created in Load, and every method that sends to the host uses it, so none of them can run
    ''' before Load.
    ''' </summary>
    Private oSess As k1aHostToolKit.HostSession
    Private oResp As k1aHostToolKit.HostResponse
    ''' <summary>
    ''' Used only by TestProfile.
    ''' </summary>
    Private amaProf As New AmadeusProfile.Profile
    Public tttab As String

    ''' <summary>
    ''' Read once in Load to carry the keyboard's Insert state into the host session.
    ''' </summary>
    Private Declare Function GetKeyState Lib "user32" (ByVal vKey As Integer) As Boolean
    Dim OSessions As k1aHostToolKit.HostSessions
    ''' <summary>
    ''' Must be assigned by the caller before the form loads, because Load reads it with no check.
    ''' The phone radio handlers write its Foneif at once, so that value changes even if the dialog
    ''' is then cancelled.
    ''' </summary>
    Public omv As clsGlobalVars
    ''' <summary>
    ''' Set by Load's default path and by the change handlers; OK writes to the host only while it
    ''' is True.
    ''' </summary>
    Public setDirty As Boolean
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Shows the current profile and then the TCONFIG company profile in the host session.
    ''' </summary>
    Private Sub TestProfile()

        amaProf.DisplayCurrent(oSess, True)

        amaProf.DisplayProfile(oSess, "PDN/TCONFIG", False, True, True)


    End Sub
    ''' <summary>
    ''' Makes sure each of eight vendor profiles exists, creating only the missing ones and leaving
    ''' existing ones untouched. With the home-office vendors box checked, nothing is sent and a
    ''' message is shown instead, yet OK's first-run path still goes on to Make_new afterwards.
    ''' </summary>
    Private Sub create_vendors()

        If Not cbuseHOLVendors.Checked Then
            oSess.Send("PIE", True) ' remove any current user profile lines
            oSess.Send("PM", True)


            oSess.Send("PDN/TCRUISE/", True)
            ' Existence is a substring test on the reply to the display command; any other reply,
            ' including an error, counts as an existing profile and creation is skipped.
            If InStr(oSess.LastResponse.Text, "NO COMPANY PROFILE FOUND") > 0 Then
                oSess.Send("PCN/TCRUISE", True)
                oSess.Send("PN", True)
                ' Enter, three downs and five rights move the cursor to the title field before the
                ' title is typed. Every block below repeats this sequence, so a change in the host
                ' screen layout has to be made in all eight.
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_ENTER)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
                For x = 1 To 5
                    oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_RIGHT)
                Next
                oSess.Send("T*TRAMS CRUISE VENDORS", True)
                oSess.Send("PNE", True)
                oSess.Send("PPR/PROFILE USED BY LORNEZO - DO NOT DELETE", True)
                oSess.Send("PPR/MODIFY ONLY BY USING SCRIPT UTILITY", True)
                oSess.Send("PE", True)
            End If


            ' Same steps as the cruise block; only the profile name and the title text differ.
            oSess.Send("PDN/TTOUR/", True)
            If InStr(oSess.LastResponse.Text, "NO COMPANY PROFILE FOUND") > 0 Then
                oSess.Send("PCN/TTOUR", True)
                oSess.Send("PN", True)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_ENTER)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
                For x = 1 To 5
                    oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_RIGHT)
                Next
                oSess.Send("T*TRAMS TOUR VENDORS", True)
                oSess.Send("PNE", True)
                oSess.Send("PPR/PROFILE USED BY LORNEZO - DO NOT DELETE", True)
                oSess.Send("PPR/MODIFY ONLY BY USING SCRIPT UTILITY", True)
                oSess.Send("PE", True)
            End If

            oSess.Send("PDN/TSHIPS/", True)
            If InStr(oSess.LastResponse.Text, "NO COMPANY PROFILE FOUND") > 0 Then
                oSess.Send("PCN/TSHIPS", True)
                oSess.Send("PN", True)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_ENTER)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
                For x = 1 To 5
                    oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_RIGHT)
                Next
                oSess.Send("T*TRAMS CRUISE SHIPS", True)
                oSess.Send("PNE", True)
                oSess.Send("PPR/PROFILE USED BY LORNEZO - DO NOT DELETE", True)
                oSess.Send("PPR/MODIFY ONLY BY USING SCRIPT UTILITY", True)
                oSess.Send("PE", True)
            End If

            oSess.Send("PDN/TINSURE/", True)
            If InStr(oSess.LastResponse.Text, "NO COMPANY PROFILE FOUND") > 0 Then
                oSess.Send("PCN/TINSURE", True)
                oSess.Send("PN", True)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_ENTER)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
                For x = 1 To 5
                    oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_RIGHT)
                Next
                oSess.Send("T*TRAMS INSURANCE VENDORS", True)
                oSess.Send("PNE", True)
                oSess.Send("PPR/PROFILE USED BY LORNEZO - DO NOT DELETE", True)
                oSess.Send("PPR/MODIFY ONLY BY USING SCRIPT UTILITY", True)
                oSess.Send("PE", True)
            End If

            oSess.Send("PDN/TNONARC/", True)
            If InStr(oSess.LastResponse.Text, "NO COMPANY PROFILE FOUND") > 0 Then
                oSess.Send("PCN/TNONARC", True)
                oSess.Send("PN", True)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_ENTER)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
                For x = 1 To 5
                    oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_RIGHT)
                Next
                oSess.Send("T*TRAMS NONARC AIR VENDORS", True)
                oSess.Send("PNE", True)
                oSess.Send("PPR/PROFILE USED BY LORNEZO - DO NOT DELETE", True)
                oSess.Send("PPR/MODIFY ONLY BY USING SCRIPT UTILITY", True)
                oSess.Send("PE", True)
            End If

            oSess.Send("PDN/TCONSOL/", True)
            If InStr(oSess.LastResponse.Text, "NO COMPANY PROFILE FOUND") > 0 Then
                oSess.Send("PCN/TCONSOL", True)
                oSess.Send("PN", True)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_ENTER)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
                For x = 1 To 5
                    oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_RIGHT)
                Next
                oSess.Send("T*TRAMS CONSOLIDATOR VENDORS", True)
                oSess.Send("PNE", True)
                oSess.Send("PPR/PROFILE USED BY LORNEZO - DO NOT DELETE", True)
                oSess.Send("PPR/MODIFY ONLY BY USING SCRIPT UTILITY", True)
                oSess.Send("PE", True)
            End If

            oSess.Send("PDN/TFARECODES/", True)
            If InStr(oSess.LastResponse.Text, "NO COMPANY PROFILE FOUND") > 0 Then
                oSess.Send("PCN/TFARECODES", True)
                oSess.Send("PN", True)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_ENTER)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
                For x = 1 To 5
                    oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_RIGHT)
                Next
                oSess.Send("T*TRAMS FARE SAVINGS CODES", True)
                oSess.Send("PNE", True)
                oSess.Send("PPR/PROFILE USED BY LORNEZO - DO NOT DELETE", True)
                oSess.Send("PPR/MODIFY ONLY BY USING SCRIPT UTILITY", True)
                oSess.Send("PE", True)
            End If

            oSess.Send("PDN/TFEEVENDORS/", True)
            If InStr(oSess.LastResponse.Text, "NO COMPANY PROFILE FOUND") > 0 Then
                oSess.Send("PCN/TFEEVENDORS", True)
                oSess.Send("PN", True)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_ENTER)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
                For x = 1 To 5
                    oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_RIGHT)
                Next
                oSess.Send("T*TRAMS SVC FEE VENDORS", True)
                oSess.Send("PNE", True)
                oSess.Send("PPR/PROFILE USED BY LORNEZO - DO NOT DELETE", True)
                oSess.Send("PPR/MODIFY ONLY BY USING SCRIPT UTILITY", True)
                oSess.Send("PE", True)
            End If
        Else
            ' No host command is sent on this path.
            MsgBox("Please have your Home Office Location manager vendors")
        End If

    End Sub
    ''' <summary>
    ''' Class-level loop counter shared by create_vendors, Make_new and next_line; tnext_line
    ''' declares its own local x instead.
    ''' </summary>
    Dim x As Integer
    ''' <summary>
    ''' Creates the TCONFIG profile on first run. It writes two fixed title lines seven columns in,
    ''' sends MS4, and leaves the cursor just after a C typed five columns into a line. That is the
    ''' same spot OK's existing-profile branch reaches, so the first send_it can type straight into
    ''' it.
    ''' </summary>
    Private Sub Make_new()

        oSess.Send("PIE", True) ' remove any current user profile lines
        oSess.Send("PM", True)


        oSess.Send("PCN/TCONFIG", True)
        oSess.Send("PN", True)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_ENTER)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
        For x = 1 To 7
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_RIGHT)
        Next
        ' Sent with False so the text is typed without a command being submitted; Down and Home
        ' then move to the start of the second title line.
        oSess.Send("TRAMS CONFIGURATION FILE - DO NOT CHANGE MANUALLY", False)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_HOME)
        For x = 1 To 7
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_RIGHT)
        Next
        oSess.Send("PLEASE USE LORNEZO TO MODIFY", False)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
        ' An empty send with True, the form every command here uses, follows the typed title lines
        ' before MS4 is sent.
        oSess.Send("", True)
        oSess.Send("MS4", True)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_ENTER)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
        For x = 1 To 5
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_RIGHT)
        Next
        oSess.Send("C", False)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_RIGHT)

    End Sub
    ''' <summary>
    ''' Enter then Down; called after an MS command to reach the first line of the newly opened
    ''' block.
    ''' </summary>
    Private Sub first_line()
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_ENTER)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
    End Sub
    ''' <summary>
    ''' Moves to the start of the next line, types C in the sixth column, steps past it and erases
    ''' the rest. Each setting line therefore reads C followed by the new text, and any old content
    ''' is cleared.
    ''' </summary>
    Private Sub next_line()
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_HOME)
        x = 1
        For x = 1 To 5
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_RIGHT)
        Next
        oSess.Send("C", False)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_RIGHT)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_ERASEEOF)
    End Sub
    ''' <summary>
    ''' Sends the same F7 and F4 pair that send_it uses to close a full block, so the last, partial
    ''' block is closed before PNE and PEE.
    ''' </summary>
    Private Sub last_line()
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_F7)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_F4)
    End Sub
    ''' <summary>
    ''' Paging state shared by send_it and add_a_line. sendline holds the next line's text, lct is
    ''' the 1-based position of that line in the current block, and firstblank is the number given
    ''' to the last MS command.
    ''' </summary>
    Dim sendline As String
    Dim lct As Integer
    Dim firstblank As Integer
    ''' <summary>
    ''' Erases the current field, types sendline, moves to the next line and clears sendline. On the
    ''' ninth line of a block it closes the block with F7 and F4, opens the next one with MS plus
    ''' firstblank stepped by 9, and repositions the cursor. Example: starting at lct 1 and
    ''' firstblank 4, the ninth call raises lct to 10, so firstblank becomes 13 and MS13 is sent;
    ''' the eighteenth call sends MS22.
    ''' </summary>
    Private Sub send_it()
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_ERASEEOF)
        oSess.Send(sendline, False)
        Call next_line()
        sendline = ""
        lct += 1
        If lct = 10 Then
            firstblank += 9
            lct = 1
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_F7)
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_F4)
            oSess.Send("MS" & firstblank, True)
            first_line()
            next_line()
        End If
    End Sub
    ''' <summary>
    ''' Checks the required fields in a fixed order and stops at the first failure, showing its
    ''' message, switching to the tab that holds the field and focusing it. Only when every check
    ''' passes can anything be written.
    ''' </summary>
    Private Sub btnOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnOK.Click
        Dim t As Integer
        lblErr.Text = ""
        ' Home city must be exactly three characters; empty or longer input fails.
        If txtHomeCity.TextLength <> 3 Then
            lblErr.Text = "Home City is required"
            tabSettings.SelectedTab = tpAgency
            txtHomeCity.Focus()
            Exit Sub
        End If

        If rdoPerPaxPrice.Checked = False And rdoPriceAll.Checked = False Then
            lblErr.Text = "Pricing Option is required"
            tabSettings.SelectedTab = tpAgency
            grpPerPaxPrice.Focus()
            Exit Sub
        End If
        If cboSupCT.Text = "" Then
            lblErr.Text = "Credit Card to Vendor is required"
            tabSettings.SelectedTab = tpTrams
            cboSupCT.Focus()
            Exit Sub
        End If
        If rdoUsePhone.Checked = False And rdoNofone.Checked = False And rdo7Dig.Checked = False Then
            lblErr.Text = "Client ID is required"
            tabSettings.SelectedTab = tpTrams
            grpIFID.Focus()
            Exit Sub
        End If

        If cbturdeptt.Text = "" Or cbturfintt.Text = "" Or cbcrudeptt.Text = "" Or cbcrufintt.Text = "" Then
            lblErr.Text = "Cruise and Tour Travel Types required"
            tabSettings.SelectedTab = tpTrams
            grpCruTurTT.Focus()
            Exit Sub
        End If

        If rdoInsAllowNone.Checked = False And rdoInsMandatory.Checked = False Then
            lblErr.Text = "Insurance Remarks required"
            tabSettings.SelectedTab = tpInsure
            grpInsRmks.Focus()
            Exit Sub
        End If
        If rdo3ptybook.Checked = False And rdo3ptyrmks.Checked = False Then
            lblErr.Text = "3rd Party Insurance Book or Remarks is required"
            tabSettings.SelectedTab = tpInsure
            grp3rdpty.Focus()
            Exit Sub
        End If
        If cboInsTT.Text = "" Then
            lblErr.Text = "Insurance Travel Type required"
            tabSettings.SelectedTab = tpInsure
            cboInsTT.Focus()
            Exit Sub
        End If
        ' Only the minimum length of 2 is checked here.
        If txtSFVC.TextLength < 2 Then
            lblErr.Text = "Service Fee Vendor Code Required. Must be 2 to 10 chars"
            tabSettings.SelectedTab = tpFees
            txtSFVC.Focus()
            Exit Sub
        End If
        If txtSFVenName.TextLength = 0 Then
            lblErr.Text = "Service Fee Vendor Name is required"
            tabSettings.SelectedTab = tpFees
            txtSFVenName.Focus()
            Exit Sub
        End If
        If cbsftt.Text = "" Then
            lblErr.Text = "Service Fee travel type is required"
            tabSettings.SelectedTab = tpFees
            cbsftt.Focus()
            Exit Sub
        End If

        ' With neither choice set, NONCCPD is written as Y.
        If rdoShowPdYes.Checked = False And rdoShowPdNo.Checked = False Then rdoShowPdYes.Checked = True

        ' Assigning a different text raises txtSfAmt_TextChanged, which marks the form dirty and,
        ' once the box has lost the focus, reformats the value to fixed-point.
        If txtSfAmt.TextLength > 0 Then txtSfAmt.Text = Format(CDbl(txtSfAmt.Text), "")

        ' setDirty gates every host write. When it is False, OK only validates, and the dialog
        ' stays open.
        If setDirty = True Then
            ' First run: vendor profiles are created, then the new TCONFIG profile. Both branches
            ' end with the cursor at the same spot for send_it.
            If frmMain.firsttime Then
                create_vendors()
                Make_new()
                frmMain.firsttime = False

            Else

                ' Existing profile: TCONFIG is displayed, then the same MS4 positioning that
                ' Make_new ends with, so the setting lines are typed over the block MS4 opens.
                oSess.Send("PDN/TCONFIG/", True)
                oSess.Send("PM", True)
                oSess.Send("PN", True)
                oSess.Send("MS4", True)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_ENTER)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
                For t = 1 To 5
                    oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_RIGHT)
                Next
                oSess.Send("C", False)
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_RIGHT)
            End If
            ' The form is hidden before the host typing starts; setting DialogResult at the end
            ' then closes the dialog.
            Me.Hide()

            ' t becomes the FONEIF value: 0 for no phone, 7 for seven digits, otherwise 10. These
            ' are the same values the radio handlers write to omv.Foneif.
            If rdoNofone.Checked = True Then
                t = 0
            ElseIf rdo7Dig.Checked = True Then
                t = 7
            Else
                t = 10
            End If
            ' Both counters must be reset here because send_it carries them across calls; with
            ' these values the first lines fill the block opened by MS4.
            lct = 1
            firstblank = 4
            ' The timestamp uses the current culture's default date and time format.
            sendline = "REFRESH:" & Date.Now
            send_it()

            sendline = "HOMECITY:" & txtHomeCity.Text
            send_it()

            sendline = "HOMEOFFICE:" & txtHomOff.Text
            send_it()

            ' SelectedItem is written, not Text; Load sets it to Supplier or Comm Track.
            sendline = "SUPPLIERCC:" & cboSupCT.SelectedItem
            send_it()

            If rdoPriceAll.Checked Then sendline = "PERPAXRMKS:N" Else sendline = "PERPAXRMKS:Y"
            send_it()

            If rdoInsMandatory.Checked Then sendline = "INSRMKS:Y" Else sendline = "INSRMKS:N"
            send_it()

            If rdo3ptybook.Checked Then sendline = "INS3PTY:Y" Else sendline = "INS3PTY:N"
            send_it()

            sendline = "INSTT:" & cboInsTT.Text
            send_it()
            ' Writes the text as reformatted above; it may be empty.
            sendline = "SVCFEEAM:" & txtSfAmt.Text
            send_it()
            If cbsftt.Text <> "" Then
                sendline = "SVCFEETT:" & cbsftt.Text
                send_it()
            End If

            sendline = "SVCFEECODE:" & txtSFVC.Text
            send_it()

            sendline = "SVCFEEVENDOR:" & txtSFVenName.Text
            send_it()

            ' USEUDIDS and COMBINECRUAIR are always written as N; no control on this form sets
            ' them.
            sendline = "USEUDIDS:N"
            send_it()

            sendline = "COMBINECRUAIR:N"
            send_it()

            If cbxUseAN.Checked Then sendline = "PRINTAIAN:Y" Else sendline = "PRINTAIAN:N"
            send_it()

            ' N only for the no-phone choice. Seven digits and full phone both give Y and are told
            ' apart by FONEIF below.
            If rdoNofone.Checked Then sendline = "CLIENTFONEIF:N" Else sendline = "CLIENTFONEIF:Y"
            send_it()

            ' Trailing spaces are stripped from the three RII lines.
            sendline = "RII1:" & RTrim(txtRI1.Text)
            send_it()
            sendline = "RII2:" & RTrim(txtRI2.Text)
            send_it()
            sendline = "RII3:" & RTrim(txtRI3.Text)
            send_it()

            ' The four cruise and tour checks above make these conditions true, so all four lines
            ' are written.
            If cbturdeptt.Text <> "" Then
                sendline = "TURDEPTT:" & cbturdeptt.Text
                send_it()
            End If
            If cbturfintt.Text <> "" Then
                sendline = "TURFINTT:" & cbturfintt.Text
                send_it()
            End If
            If cbcrudeptt.Text <> "" Then
                sendline = "CRUDEPTT:" & cbcrudeptt.Text
                send_it()
            End If
            If cbcrufintt.Text <> "" Then
                sendline = "CRUFINTT:" & cbcrufintt.Text
                send_it()
            End If


            sendline = "FONEIF:" & t
            send_it()

            ' The four optional travel-type lines are skipped when empty. With none of them the
            ' write has 26 lines, spanning the MS4, MS13 and MS22 blocks; 27 or more lines also
            ' open MS31.
            If cbnonarctt.Text <> "" Then
                sendline = "NONARCTT:" & cbnonarctt.Text
                send_it()
            End If

            If cboNonARCSubmit.Text <> "" Then
                sendline = "NONARCSUBMIT:" & cboNonARCSubmit.Text
                send_it()
            End If

            If cbConsDefTT.Text <> "" Then
                sendline = "CONSOLTT:" & cbConsDefTT.Text
                send_it()
            End If
            If cbLimoDefTT.Text <> "" Then
                sendline = "LIMOTT:" & cbLimoDefTT.Text
                send_it()
            End If
            If cbuseHOLVendors.Checked = True Then
                sendline = "HOLVENDORS:Y"
                send_it()
            Else
                sendline = "HOLVENDORS:N"
                send_it()
            End If

            If rdoShowPdYes.Checked Then sendline = "NONCCPD:Y" Else sendline = "NONCCPD:N"
            send_it()

            ' Closes the last block, sends PNE and PEE, then flags frmMain.needrefresh before
            ' closing the dialog with OK.
            last_line()
            oSess.Send("PNE", True)
            oSess.Send("PEE", True)
            frmMain.needrefresh = True
            Me.DialogResult = Windows.Forms.DialogResult.OK

        End If
    End Sub

    ''' <summary>
    ''' Aborts when the dataset has no travel types, which every travel-type combo is filled from.
    ''' Otherwise it creates the host session and fills the controls.
    ''' </summary>
    Private Sub frmSettings_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        If DataSet1.TravelTypes.Count = 0 Then
            MsgBox("No Travel Types. Please set Travel Types first")
            ' Setting DialogResult on a modal form closes it once Load returns.
            Me.DialogResult = Windows.Forms.DialogResult.Abort
            Exit Sub
        End If
        ' The create button and the multi-vendor box are hidden and the vendor list is disabled,
        ' so the single-vendor fields are the ones used.
        btCreate.Visible = False
        cbxMultiFeeVendors.Visible = False
        lbFeeVendors.Enabled = False
        cboFeeVendors.Enabled = False
        oSess = New k1aHostToolKit.HostSessionClass

        ' 45 is the Windows virtual-key code for Insert. When GetKeyState reports it, one Insert
        ' key is sent to the host session.
        ' Where user32 is missing (Mono), the Insert state can't be read and nothing is sent.
        Try
            If GetKeyState(45) Then oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_INSERT)
        Catch ex As TypeLoadException
        End Try
        ' A stored home city marks existing settings. Without one, defaults are filled and
        ' setDirty is set, so OK writes even if nothing is edited.
        If omv.HomeCity <> "" Then
            txtHomeCity.Text = Trim(omv.HomeCity)
            txtHomOff.Text = Trim(omv.HomeOffice)
            txtRI1.Text = Trim(omv.RIIone)
            txtRI2.Text = Trim(omv.RIItwo)
            txtRI3.Text = Trim(omv.RIIthree)
            If omv.useholvendors = True Then
                cbuseHOLVendors.Checked = True
            Else
                cbuseHOLVendors.Checked = False
            End If

            If omv.PerPaxRmks = True Then
                rdoPerPaxPrice.Checked = True
            Else
                rdoPriceAll.Checked = True
            End If

            If omv.SupplierCC = "S" Then
                cboSupCT.SelectedItem = "Supplier"
            Else
                cboSupCT.SelectedItem = "Comm Track"
            End If

            ' Assigning a phone radio runs its CheckedChanged handler whenever the state changes,
            ' which sets setDirty and rewrites omv.Foneif.
            If omv.ClientFoneIF = True Then
                If omv.Foneif = 7 Then rdo7Dig.Checked = True Else rdoUsePhone.Checked = True
            Else
                rdoNofone.Checked = True
            End If
            If omv.PrintAIAN = True Then
                cbxUseAN.Checked = True
            End If

            ' Numeric stored values are matched on the combo's value member. Others use
            ' FindString, a case-insensitive prefix match on the display text that returns -1,
            ' clearing the selection, when nothing matches.
            If omv.CruDepTT <> "" Then
                If IsNumeric(omv.CruDepTT) Then
                    cbcrudeptt.SelectedValue = omv.CruDepTT
                Else
                    cbcrudeptt.SelectedIndex = cbcrudeptt.FindString(omv.CruDepTT)
                End If
            End If
            If omv.CruFinTT <> "" Then
                If IsNumeric(omv.CruFinTT) Then
                    cbcrufintt.SelectedValue = omv.CruFinTT
                Else
                    cbcrufintt.SelectedIndex = cbcrufintt.FindString(omv.CruFinTT)
                End If
            End If
            If omv.TurDepTT <> "" Then

                If IsNumeric(omv.TurDepTT) Then
                    cbturdeptt.SelectedValue = omv.TurDepTT
                Else
                    cbturdeptt.SelectedIndex = cbturdeptt.FindString(omv.TurDepTT)
                End If
            End If
            If omv.TurFinTT <> "" Then

                If IsNumeric(omv.TurFinTT) Then
                    cbturfintt.SelectedValue = omv.TurFinTT
                Else
                    cbturfintt.SelectedIndex = cbturfintt.FindString(omv.TurFinTT)
                End If
            End If
            If omv.InsTT <> "" Then
                If IsNumeric(omv.InsTT) Then
                    cboInsTT.SelectedValue = omv.InsTT
                Else
                    cboInsTT.SelectedIndex = cboInsTT.FindString(omv.InsTT)
                End If
            End If
            If omv.SvcFeeTT <> "" Then
                If IsNumeric(omv.SvcFeeTT) Then
                    cbsftt.SelectedValue = omv.SvcFeeTT
                Else
                    cbsftt.SelectedIndex = cbsftt.FindString(omv.SvcFeeTT)
                End If
            End If
            If omv.NonARCTT <> "" Then

                If IsNumeric(omv.NonARCTT) Then
                    cbnonarctt.SelectedValue = omv.NonARCTT
                Else
                    cbnonarctt.SelectedIndex = cbnonarctt.FindString(omv.NonARCTT)
                End If
            End If
            If omv.DefConsolTT <> "" Then
                If IsNumeric(omv.DefConsolTT) Then
                    cbConsDefTT.SelectedValue = omv.DefConsolTT
                Else
                    cbConsDefTT.SelectedIndex = cbConsDefTT.FindString(omv.DefConsolTT)
                End If
            End If
            If omv.LimoTT <> "" Then
                If IsNumeric(omv.LimoTT) Then
                    cbLimoDefTT.SelectedValue = omv.LimoTT
                Else
                    cbLimoDefTT.SelectedIndex = cbLimoDefTT.FindString(omv.LimoTT)
                End If
            End If
            If omv.NonARCSubmit <> "" Then
                cboNonARCSubmit.SelectedIndex = cboNonARCSubmit.FindString(omv.NonARCSubmit)
            End If
            ' A zero amount leaves the box empty. The assignment runs txtSfAmt_TextChanged, which
            ' sets setDirty.
            If omv.SvcFeeAM > 0 Then
                txtSfAmt.Text = Format(omv.SvcFeeAM, "F")
            End If

            If omv.SvcFeecode <> "" Then
                txtSFVC.Text = omv.SvcFeecode
            End If
            If omv.SvcFeeVendor <> "" Then
                txtSFVenName.Text = omv.SvcFeeVendor
            End If

            If omv.InsRmks = True Then
                rdoInsMandatory.Checked = True
            Else
                rdoInsAllowNone.Checked = True
            End If
            ' Only the book choice is set here; otherwise neither 3rd-party radio is checked, and
            ' OK then demands a choice.
            If omv.Ins3rdPty = True Then
                rdo3ptybook.Checked = True
            End If

            If omv.NONCCPD Then rdoShowPdYes.Checked = True Else rdoShowPdNo.Checked = True

        Else
            cbturdeptt.Text = ""
            cbturfintt.Text = ""
            cbcrudeptt.Text = ""
            cbcrufintt.Text = ""
            cboInsTT.Text = ""
            cbsftt.Text = ""
            cbnonarctt.Text = ""

            setDirty = True
            rdoPerPaxPrice.Checked = True
            rdoPriceAll.Checked = True
            cboSupCT.SelectedItem = "Comm Track"
            rdoUsePhone.Checked = True
            cbxUseAN.Checked = True
            rdoInsAllowNone.Checked = True
            cbuseHOLVendors.Checked = False
            cboNonARCSubmit.SelectedItem = "Supplier"
            rdoShowPdYes.Checked = True
        End If
        ' Same logic as cbxMultiFeeVendors_CheckedChanged. That box is hidden, so its checked
        ' state comes only from its initial value.
        If cbxMultiFeeVendors.Checked Then
            txtSFVenName.Enabled = False
            txtSFVC.Enabled = False
            cboFeeVendors.Enabled = True
        Else
            txtSFVenName.Enabled = True
            txtSFVC.Enabled = True
            cboFeeVendors.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same as next_line, but it types T instead of C and uses a local counter.
    ''' </summary>
    Private Sub tnext_line()
        Dim x As Integer
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_DOWN)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_HOME)
        x = 1
        For x = 1 To 5
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_RIGHT)
        Next
        oSess.Send("T", False)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_RIGHT)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_ERASEEOF)
    End Sub
    ''' <summary>
    ''' Joined and typed as one line by add_a_line, which clears both afterwards.
    ''' </summary>
    Dim tmpcode As String = ""
    Dim tmpname As String = ""
    ''' <summary>
    ''' Types tmpcode and tmpname, then pages after eight lines rather than send_it's nine. When lct
    ''' is 8 it closes the block, steps firstblank by 9 and opens the next with MS; otherwise it
    ''' only counts the line. Example: from lct 1 and firstblank 4, the eighth call sends MS13.
    ''' </summary>
    Private Sub add_a_line()
        oSess.Send(tmpcode & tmpname, False)
        If lct = 8 Then
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_F7)
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.KEY_F4)
            firstblank += 9
            lct = 1
            oSess.Send("MS" & firstblank, True)
            first_line()
        Else
            lct += 1
        End If
        tnext_line()
        tmpcode = ""
        tmpname = ""
    End Sub
    ''' <summary>
    ''' Exclusion between the three phone radios is done by hand. Each handler sets setDirty even
    ''' when its radio is being unchecked, because CheckedChanged fires both ways.
    ''' </summary>
    Private Sub rdo7Dig_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rdo7Dig.CheckedChanged
        setDirty = True
        If rdo7Dig.Checked Then
            rdoUsePhone.Checked = False
            rdoNofone.Checked = False
            omv.Foneif = 7

        End If
    End Sub

    Private Sub rdoUsePhone_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rdoUsePhone.CheckedChanged
        setDirty = True
        If rdoUsePhone.Checked Then
            rdo7Dig.Checked = False
            rdoNofone.Checked = False
            omv.Foneif = 10
        End If
    End Sub

    Private Sub rdoNofone_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rdoNofone.CheckedChanged
        setDirty = True
        If rdoNofone.Checked Then
            rdo7Dig.Checked = False
            rdoUsePhone.Checked = False
            omv.Foneif = 0

        End If
    End Sub
    ''' <summary>
    ''' Non-numeric text is cleared. Numeric text set while the box has no focus, as on load, is
    ''' shown in fixed-point; typed text stays as typed. For example, 12.5 becomes 12.50 where the
    ''' culture uses two decimals.
    ''' </summary>
    Private Sub txtSfAmt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSfAmt.TextChanged
        ' Re-entry stops because the reformatted text is the same on the second pass, so
        ' TextChanged isn't raised again. Clearing the box re-enters once with an empty box, which
        ' does nothing more.
        setDirty = True
        If txtSfAmt.TextLength > 0 Then
            If Not IsNumeric(txtSfAmt.Text) Then
                txtSfAmt.Text = ""
            ElseIf Not txtSfAmt.Focused Then
                txtSfAmt.Text = Format(CDbl(txtSfAmt.Text), "F")
            End If
        End If
    End Sub

    Private Sub cbConsDefTT_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbConsDefTT.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' btCreate is hidden in Load, so this runs only if the button is made visible again.
    ''' </summary>
    Private Sub btCreate_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btCreate.Click
        create_vendors()
    End Sub

    Private Sub cbxMultiFeeVendors_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbxMultiFeeVendors.CheckedChanged
        If cbxMultiFeeVendors.Checked Then
            txtSFVenName.Enabled = False
            txtSFVC.Enabled = False
            cboFeeVendors.Enabled = True
        Else
            txtSFVenName.Enabled = True
            txtSFVC.Enabled = True
            cboFeeVendors.Enabled = False
        End If
        ' Repaints at once so the changed enabled states show.
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Runs TestProfile against the session created in Load.
    ''' </summary>
    Private Sub btTest_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btTest.Click
        TestProfile()

    End Sub
End Class
