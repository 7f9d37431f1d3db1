' Startup logic for the main form, which talks to the Amadeus host through a host-toolkit session.
' On load, Read_Config sends a profile display and follows it page by page, then pulls keyed
' settings out of the collected text into a new settings object. Get_XML_Vendors then loads a
' local vendor dataset and compares its update time with the configured refresh value. Read_Config
' must run first because it creates oMV, which Get_XML_Vendors reads. init and Read_JD_Screen get
' the agent's sign-in identity from a JD response. FindAmadeus and several error paths end the
' whole application with End after showing a message.
Imports k1aHostConstantsLib

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The order matters: Read_Config creates oMV, which Get_XML_Vendors reads. Get_XML_Vendors
    ''' sets needrefresh, which decides whether Refresh_XML runs.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnTest.Visible = False
        btnAncillary.Enabled = False
        tpMain.Focus()

        Read_Config()
        Get_XML_Vendors()
        If needrefresh = True Then
            Refresh_XML()
        End If

    End Sub

    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click

    End Sub


    ''' <summary>
    ''' Upper-cases each running process name and looks for "SHOWCASE" anywhere in it. If no process
    ''' matches, the application ends, so a caller only gets control back when a match exists.
    ''' </summary>
    Public Sub FindAmadeus()
        Dim AApp As Process
        Dim FoundAm As Boolean = False
        For Each AApp In Process.GetProcesses()
            If InStr(UCase(AApp.ProcessName), "SHOWCASE") > 0 Then
                FoundAm = True
                Exit For
            End If
        Next
        If FoundAm = False Then
            MsgBox("Unable to find Amadeus. Terminating")
            End
        End If
    End Sub
    ''' <summary>
    ''' Opens the session Read_JD_Screen reads the sign-in through (it ends the program when the
    ''' agent is not signed in), then fills the status bar and the version About and Updates show.
    ''' </summary>
    Private Sub init()
        oSess = New k1aHostToolKit.HostSessionClass
        Read_JD_Screen()
        amaStatus = True
        version = My.Application.Info.Version.ToString
        vernum = CLng(version.Replace(".", ""))
        tspStatus.Text = "Signed In"
        tsHomeCity.Text = city
        tspCID.Text = Trim(cid)
        tspToolStripStatusLabel1.Text = Format(Today, "MM/dd/yyyy")
        ' Nothing in the program fills the other labels, so their designer text is cleared.
        tspToolStripStatusLabel2.Text = ""
        tspToolStripStatusLabel3.Text = ""
        tspToolStripStatusLabel4.Text = ""
        ToolStripStatusLabel5.Text = ""
    End Sub
    ''' <summary>
    ''' Fills cid, city, GTID and the other sign-in fields from the JD display, or ends the
    ''' application when none of its line patterns match.
    ''' </summary>
    Private Sub Read_JD_Screen()
        Dim sline As String = ""
        Dim i As Short = 1

        ' Repeats only after the host confirms that profile mode was exited, so JD is sent again
        ' on a normal screen. Any other response leaves after a single pass.
        Do
            oSess.SendSpecialKey(AmaKeyValues.k1aEnter)
            oResp = oSess.Send("JD")
            resptest = Mid(oResp.Text, 1, 66)
            If InStr(oResp.Text, "PSEUDO CITY :") = 0 Then
                If InStr(oResp.Text, "*PROFILE MODE*PN MODE") > 0 Then
                    oResp = oSess.Send("PNE")
                    oResp = oSess.Send("PIE")
                    If InStr(oResp.Text, "PROFILE MODE EXITED") > 0 Then
                        Continue Do
                    End If
                ElseIf InStr(oResp.Text, "*PROFILE MODE*") > 0 Then
                    oResp = oSess.Send("PIE")
                    If InStr(oResp.Text, "PROFILE MODE EXITED") > 0 Then
                        Continue Do
                    End If
                End If
            End If
            Exit Do
        Loop

        ' The counter runs from 1, but the buffer index starts at 0, hence i - 1. A "REMOTE
        ' OFFICE" line wins outright and returns at once, taking cid from columns 1-9, city from
        ' the first 3 of cid, GTID from columns 11-18 and remotecid from columns 45-53.
        Do While i <= oResp.NumberOfLines
            sline = oResp.GetLineFromBuffer(i - 1)
            If InStr(sline, "REMOTE OFFICE") > 0 Then
                remlogin = Trim(sline)
                cid = Mid(sline, 1, 9)
                city = Mid(cid, 1, 3)
                GTID = Mid(sline, 11, 8)
                remotecid = Mid(sline, 45, 9)
                Exit Sub
            End If
            ' Only the first line that fits this column layout is used while GTID is still empty.
            ' It needs text in columns 1-7, seven blanks in columns 10-16 and text in columns
            ' 18-26; GTID then comes from columns 1-8 and cid from columns 18-26.
            If GTID = "" Then
                If Trim(Mid(sline, 1, 7)) <> "" And Mid(sline, 10, 7) = "       " And Trim(Mid(sline, 18, 9)) <> "" Then
                    remlogin = ""
                    cid = Mid(sline, 18, 9)
                    city = Mid(cid, 1, 3)
                    GTID = Mid(sline, 1, 8)
                End If
            End If
            ' A line shaped like "X-IN ..." is the sign line. Its first character is kept as the
            ' active area, and the scan stops there.
            If Mid(sline, 2, 1) = "-" Then
                If Mid(sline, 3, 3) = "IN " Then
                    signline = Mid(sline, 1, 64)
                    actarea = Mid(sline, 1, 1)
                    Exit Sub
                End If
            End If
            i = i + 1
        Loop
        ' Reached only when no line matched the remote-office or sign-in pattern.
        MsgBox("Not signed in. Please sign in and try again")
        End
    End Sub
    ''' <summary>
    ''' Starts a fresh session and a new settings object each time, so any key missing from the
    ''' profile leaves that field as a new clsGlobalVars holds it.
    ''' </summary>
    Private Sub Read_Config()
        oSess = New k1aHostToolKit.HostSessionClass
        oMV = New clsGlobalVars
        Dim sline As String = ""
        Dim InScreen As String = ""
        Dim TestLines() As String = {}
        oSess.SendSpecialKey(AmaKeyValues.k1aEnter)

        oResp = oSess.Send("PDN/TCONFIG/,NOT/C")
        If InStr(1, oResp.Text, "SIGN IN") > 0 Then
            MsgBox("Please log in to Amadeus and run LorneZo again")
            End
        End If
        ' With no profile, "Yes" requires the travel types profile to exist. It then runs setup,
        ' shows the form and asks for the profile again, so the parsing below works on the new
        ' display. "No" loads vendors, drops the session and returns with oMV unparsed.
        If InStr(1, oResp.Text, "NO COMPANY PROFILE FOUND") > 0 Then
            Dim Ans As MsgBoxResult = MsgBox("No Config file found. Do you want to run setup?", MsgBoxStyle.YesNo, "Defaults not found")
            If Ans = MsgBoxResult.Yes Then
                oResp = oSess.Send("PDN/TTRAVELTYPES/,NOT")
                If InStr(1, oResp.Text, "NO COMPANY PROFILE FOUND") > 0 Then
                    MsgBox("Please set up travel types first and then run setup.")
                    Exit Sub
                End If
                Get_Vendors()
                firsttime = True
                Default_Settings()
                Me.Show()
                oResp = oSess.Send("PDN/TCONFIG/,NOT/C")
            Else
                Get_Vendors()
                oSess = Nothing
                Exit Sub
            End If
        End If
        ' ")>" markers are stripped and each line is trimmed, and blank or lone ">" lines are
        ' dropped. A line whose text already appears in the collected text is skipped, so lines
        ' repeated on later pages are kept once. Padding to 80 columns keeps the fixed-length
        ' Substring reads below inside the string, and Trim removes the padding.
        Dim i As Short = 1
        Do While i <= oResp.NumberOfLines
            sline = oResp.GetLineFromBuffer(i - 1)
            sline = Trim(sline.Replace(")>", ""))
            If sline <> "" And sline <> ">" Then
                If InStr(InScreen, Trim(sline)) = 0 Then
                    InScreen = InScreen & sline.PadRight(80, " ") & vbCrLf
                End If
            End If
            i = i + 1
        Loop
        ' Sends MD for the next page until "END OF DISPLAY" has been collected.
        If InStr(InScreen, "END OF DISPLAY") = 0 Then
            Do
                oResp = oSess.Send("MD")
                ' This stops paging, and the keys collected so far are parsed below.
                If InStr(oResp.Text, "REQUESTED DISPLAY NOT SCROLLABLE") > 0 Then
                    Exit Do
                End If
                i = 1
                Do While i <= oResp.NumberOfLines
                    sline = oResp.GetLineFromBuffer(i - 1)
                    sline = Trim(sline.Replace(")>", ""))
                    If sline <> "" And sline <> ">" Then
                        If InStr(InScreen, Trim(sline)) = 0 Then
                            InScreen = InScreen & sline.PadRight(80, " ") & vbCrLf
                        End If
                    End If
                    i = i + 1
                Loop
                If InStr(InScreen, "END OF DISPLAY") > 0 Then
                    Exit Do
                End If
            Loop
        End If
        ' InStr is 1-based and Substring is 0-based, so a value starts at g plus the key length
        ' minus one. E.g. with "HOMECITY:" (9 characters) found at position 1, Substring(9, 3)
        ' reads the 3 characters right after the colon. Keys that are not found leave their field
        ' unchanged, and Y/N flags are True only for "Y".
        Dim g As Integer = InStr(InScreen, "HOMECITY:")
        If g > 0 Then oMV.HomeCity = InScreen.Substring(g + 8, 3)

        g = InStr(InScreen, "REFRESH:")
        If g > 0 Then oMV.refresh = InScreen.Substring(g + 7, 20)

        g = InStr(InScreen, "HOMEOFFICE:")
        If g > 0 Then oMV.HomeOffice = InScreen.Substring(g + 10, 9)

        g = InStr(InScreen, "SUPPLIERCC:")
        If g > 0 Then oMV.SupplierCC = InScreen.Substring(g + 10, 1)

        g = InStr(InScreen, "PERPAXRMKS:")
        If g > 0 Then oMV.PerPaxRmks = If(InScreen.Substring(g + 10, 1) = "Y", True, False)

        g = InStr(InScreen, "INSRMKS:")
        If g > 0 Then oMV.InsRmks = If(InScreen.Substring(g + 7, 1) = "Y", True, False)

        g = InStr(InScreen, "INS3PTY:")
        If g > 0 Then oMV.Ins3rdPty = If(InScreen.Substring(g + 7, 1) = "Y", True, False)

        g = InStr(InScreen, "INSTT:")
        If g > 0 Then oMV.InsTT = Trim(InScreen.Substring(g + 5, 40))

        g = InStr(InScreen, "SVCFEEAM:")
        If g > 0 Then oMV.SvcFeeAM = Val(InScreen.Substring(g + 8, 10))

        g = InStr(InScreen, "SVCFEETT:")
        If g > 0 Then oMV.SvcFeeTT = Trim(InScreen.Substring(g + 8, 40))

        g = InStr(InScreen, "SVCFEECODE:")
        If g > 0 Then oMV.SvcFeecode = Trim(InScreen.Substring(g + 10, 10))

        g = InStr(InScreen, "SVCFEEVENDOR:")
        If g > 0 Then oMV.SvcFeeVendor = Trim(InScreen.Substring(g + 12, 20))

        g = InStr(InScreen, "USEUDIDS:")
        If g > 0 Then oMV.UseUDIDs = If(InScreen.Substring(g + 8, 1) = "Y", True, False)

        g = InStr(InScreen, "COMBINECRUAIR:")
        If g > 0 Then oMV.CombineCruiseAir = If(InScreen.Substring(g + 13, 1) = "Y", True, False)

        g = InStr(InScreen, "PRINTAIAN:")
        If g > 0 Then oMV.PrintAIAN = If(InScreen.Substring(g + 9, 1) = "Y", True, False)

        g = InStr(InScreen, "CLIENTFONEIF:")
        If g > 0 Then oMV.ClientFoneIF = If(InScreen.Substring(g + 12, 1) = "Y", True, False)

        g = InStr(InScreen, "RII1:")
        If g > 0 Then oMV.RIIone = Trim(InScreen.Substring(g + 4, 60))

        g = InStr(InScreen, "RII2:")
        If g > 0 Then oMV.RIItwo = Trim(InScreen.Substring(g + 4, 60))

        g = InStr(InScreen, "RII3:")
        If g > 0 Then oMV.RIIthree = Trim(InScreen.Substring(g + 4, 60))

        g = InStr(InScreen, "TURDEPTT:")
        If g > 0 Then oMV.TurDepTT = Trim(InScreen.Substring(g + 8, 40))

        g = InStr(InScreen, "TURFINTT:")
        If g > 0 Then oMV.TurFinTT = Trim(InScreen.Substring(g + 8, 40))

        g = InStr(InScreen, "CRUDEPTT:")
        If g > 0 Then oMV.CruDepTT = Trim(InScreen.Substring(g + 8, 40))

        g = InStr(InScreen, "CRUFINTT:")
        If g > 0 Then oMV.CruFinTT = Trim(InScreen.Substring(g + 8, 40))

        g = InStr(InScreen, "INSVENNAME:")
        If g > 0 Then oMV.InsVenName = Trim(InScreen.Substring(g + 10, 30))

        g = InStr(InScreen, "INSVENCODE:")
        If g > 0 Then oMV.InsVenCode = Trim(InScreen.Substring(g + 10, 10))

        ' The leading space keeps this key from matching inside "CLIENTFONEIF:". The key is 8
        ' characters long, so the two characters after the colon start at g + 7 and are converted
        ' with CInt.
        g = InStr(InScreen, " FONEIF:")
        If g > 0 Then oMV.Foneif = CInt(Trim(InScreen.Substring(g + 7, 2)))

        g = InStr(InScreen, " HOLVENDORS:")
        ' The read is wrapped in Try, so any exception from reading the character after the key
        ' leaves the flag False.
        If g > 0 Then
            Try
                If Trim(InScreen.Substring(g + 11, 1)) = "Y" Then
                    oMV.useholvendors = True
                Else
                    oMV.useholvendors = False
                End If
            Catch ex As Exception
                oMV.useholvendors = False
            End Try
        End If

        ' When holiday vendors are in use, the vendors menu is disabled, unchecked and emptied.
        If oMV.useholvendors = True Then
            mnuVendorsToolStripMenuItem.Enabled = False
            mnuVendorsToolStripMenuItem.Checked = False
            mnuVendorsToolStripMenuItem.DropDownItems.Clear()
        End If

        g = InStr(InScreen, " NONARCTT:")
        If g > 0 Then oMV.NonARCTT = Trim(InScreen.Substring(g + 9, 40))

        g = InStr(InScreen, " NONARCSUBMIT:")
        If g > 0 Then oMV.NonARCSubmit = Trim(InScreen.Substring(g + 13, 9))

        g = InStr(InScreen, " CONSOLTT:")
        If g > 0 Then oMV.DefConsolTT = Trim(InScreen.Substring(g + 9, 40))

        g = InStr(InScreen, " LIMOTT:")
        If g > 0 Then oMV.LimoTT = Trim(InScreen.Substring(g + 7, 40))

        ' All 40 characters after the key must trim to exactly "N" to give False. Any other text,
        ' including more text later on the same line, gives True.
        g = InStr(InScreen, " NONCCPD:")
        If g > 0 Then
            If Trim(InScreen.Substring(g + 8, 40)) = "N" Then
                oMV.NONCCPD = False
            Else
                oMV.NONCCPD = True
            End If
        End If
        ' Enter and then Escape are sent before the session reference is released.
        oSess.SendSpecialKey(AmaKeyValues.k1aEnter)
        oSess.SendSpecialKey(AmaKeyValues.k1aEscape)
        oSess = Nothing
    End Sub

    ''' <summary>
    ''' Tries the user's AppData\AmaTrams copy first, then the copy in the application folder. If
    ''' both reads fail, needrefresh is set and the method returns without checking the date.
    ''' </summary>
    Public Sub Get_XML_Vendors()
        Dim t As Date
        t = Now
        needrefresh = False
        Try
            Dim ftest As String
            ftest = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
            DataSet11.ReadXml(ftest & "\AmaTrams\TramsVendors.xml")

        Catch ex As Exception
            Try
                DataSet11.ReadXml(My.Application.Info.DirectoryPath & "\TramsVendors.xml")
            Catch ex1 As Exception
                needrefresh = True
                Exit Sub
            End Try
        End Try
        ' The configured refresh value is 20 untrimmed characters, and it is compared as text with
        ' the first LastUpdate row's UpdateTime. Any difference flags a refresh.
        If oMV.refresh <> DataSet11.LastUpdate(0).UpdateTime Then
            needrefresh = True
        End If
    End Sub

End Class
