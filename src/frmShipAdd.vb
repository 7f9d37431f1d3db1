Public Class frmShipAdd
    ''' <summary>
    ''' Host session used for every command and key this form sends; a fresh session is created on
    ''' each pass of the lookup loop at load.
    ''' </summary>
    Dim OSessions As k1aHostToolKit.HostSessions
    Dim oSess As k1aHostToolKit.HostSession
    Dim oResp As k1aHostToolKit.HostResponse
    Dim sendstr As String
    ''' <summary>
    ''' lct counts the lines entered on the current notes screen, starting at 1; firstblank is the
    ''' note number the screen was last positioned at with MS.
    ''' </summary>
    Dim lct, firstblank As Integer
    Public oMV As LorneZo.clsGlobalVars
    Public ventype As String
    ''' <summary>
    ''' Set to True by create_vendor once it has built the profile.
    ''' </summary>
    Dim creatednew As Boolean = False
    ''' <summary>
    ''' The setter also rebinds BindingSource1, so bound controls show the new dataset.
    ''' </summary>
    Public Property cruisesource() As DataSet1
        Get
            Return DataSet11
        End Get
        Set(ByVal value As DataSet1)
            DataSet11 = value
            BindingSource1.DataSource = DataSet11
        End Set
    End Property
    ''' <summary>
    ''' Leaves the notes from the last line with PNE, as Finish does, but then sends PIE instead of
    ''' PEE, and returns No.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        last_line()
        oSess.Send("PNE", True)
        oSess.Send("PIE", True)
        ventype = ""
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

    ''' <summary>
    ''' Flags frmMain.needupdate and returns OK after closing the notes with PNE and PEE.
    ''' </summary>
    Private Sub btnFinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinish.Click
        last_line()
        oSess.Send("PNE", True)
        oSess.Send("PEE", True)
        ventype = ""
        frmMain.needupdate = True
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Home then Down puts the cursor on the first entry row, below the screen's top line.
    ''' </summary>
    Private Sub first_line()
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.k1aKeyHome)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.k1aKeyDown)
    End Sub
    ''' <summary>
    ''' Drops to the next row, types S without transmitting into the field reached after five tabs,
    ''' then tabs once more to the field where add_a_line types the entry.
    ''' </summary>
    Private Sub next_line()
        Dim x As Integer
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.k1aKeyDown)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.k1aKeyRight)
        x = 1
        For x = 1 To 5
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.k1aKeyTab)
        Next
        oSess.Send("S", False)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.k1aKeyTab)
    End Sub
    Private Sub last_line()
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.k1aKeyEnd)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.k1aKeyUp)
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Empty ship names are ignored, so no blank line is sent.
        If txtShipName.TextLength > 0 Then
            add_a_line()
        End If

    End Sub


    Private Sub frmCruLineAdd_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim data1 As New DataSet1
        Dim x As Short = 0
        Dim resp As String = ""

        ' ventype names the profile; create_vendor and the lookup both depend on it.
        ventype = "TSHIPS"
        btnCvt.Visible = False

        ' Each pass opens a new session and looks the profile up. Whenever the host answers NO
        ' COMPANY PROFILE, the profile is created and the lookup is repeated.
        Do
            lct = 1
            firstblank = 0
            oSess = New k1aHostToolKit.HostSessionClass
            oResp = oSess.Send("PDN/TSHIPS/,NOT", True)
            If InStr(oResp.Text, "NO COMPANY PROFILE") > 0 Then
                create_vendor()
            Else
                Exit Do
            End If
        Loop

        If InStr(oResp.Text, ventype) = 0 Then
            create_vendor()
            oResp = oSess.Send("PDN/TSHIPS/,NOT", True)
        End If
        ' Enters profile mode and opens the notes unless the reply shows the host is already in
        ' profile mode.
        If InStr(oResp.Text, "*PROFILE MODE*") = 0 Then
            oResp = oSess.Send("PM", True)
            oResp = oSess.Send("PN", True)
        End If
        ' Reads the five characters after the "PROFILE NOTES" label, which is 13 characters plus
        ' one separator, as the last used note number; for "   12" the first blank is 13. Without
        ' the notes display (the host was already in profile mode) no position is set.
        If InStr(oResp.Text, "PROFILE NOTES") > 0 Then
            firstblank = CInt(Mid(oResp.Text, InStr(oResp.Text, "PROFILE NOTES") + 14, 5)) + 1
            oResp = oSess.Send("MS" + CStr(firstblank), True)

            first_line()
        End If
    End Sub
    Private Sub add_a_line()
        Dim strcvt, strhotel As String

        ' The selected value is padded to 11 characters so the ship name starts in column 12. For
        ' example, "ABC" becomes "ABC" plus eight blanks, followed by the name.
        strcvt = LTrim(Me.cboCruiseLine.SelectedValue.ToString.PadRight(11, " "c))
        strhotel = LTrim(Me.txtShipName.Text)

        next_line()
        oSess.Send(strcvt + strhotel, False)
        strcvt = ""
        strhotel = ""
        ' After nine entries lct reaches 10, so the screen is moved on by nine notes. For example,
        ' starting at 13, the ninth add sets firstblank to 22, sends MS22 and starts again at the
        ' first row with lct back at 1.
        lct += 1
        If lct = 10 Then
            firstblank += 9
            lct = 1
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.k1aKeyEnd)
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.k1aKeyUp)
            oSess.Send("MS" + CStr(firstblank), True)
            first_line()
        End If
        txtShipName.Text = ""
    End Sub
    ''' <summary>
    ''' Discards the current profile with PIE, enters profile mode, creates the ventype profile and
    ''' opens its notes. It then moves three rows down and five tabs across to write a header line,
    ''' ends the notes with PNE, adds two remarks with PPR and ends with PE.
    ''' </summary>
    Private Sub create_vendor()
        Dim x As Integer
        oSess.Send("PIE", True)
        oSess.Send("PM", True)
        oSess.Send("PCN/" + ventype, True)
        oSess.Send("PN", True)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.k1aKeyHome)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.k1aKeyDown)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.k1aKeyDown)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.k1aKeyDown)
        For x = 1 To 5
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.k1aKeyTab)
        Next
        oSess.Send("T*TRAMS SHIPS", True)
        oSess.Send("PNE", True)
        oSess.Send("PPR/PROFILE USED BY LORNEZO - DO NOT DELETE", True)
        oSess.Send("PPR/MODIFY ONY BY USING SCRIPT UTILITY", True)
        oSess.Send("PE", True)
        creatednew = True
    End Sub

    Private Sub btnSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim tdata As New NewDataSet
        Dim myserver As NewDataSet.settingsRow

        tdata.ReadXml("D:\TEMP\RezCueConfig.xml")
        For Each myserver In tdata.settings

        Next

    End Sub

    ''' <summary>
    ''' Imports each ship row from the configuration file through add_a_line, so imported lines
    ''' follow the same nine-line paging as manual ones.
    ''' </summary>
    Private Sub get_xml()
        Dim tdata As New NewDataSet
        Dim myserver As NewDataSet.shipnameRow

        tdata.ReadXml("C:\Program Files\RezCueServer\RezCueConfig.xml")
        For Each myserver In tdata.shipname
            ' add_a_line reads SelectedValue, so each ship is stored under whichever entry this
            ' value selects.
            Me.cboCruiseLine.SelectedValue = myserver.cruiselineRow.cruiseid
            Me.cboCruiseLine.Refresh()
            txtShipName.Text = myserver.shipname_Text
            Me.add_a_line()
        Next

    End Sub

    ''' <summary>
    ''' Starts the bulk import from the XML file.
    ''' </summary>
    Private Sub btnCvt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCvt.Click
        get_xml()
    End Sub
End Class
