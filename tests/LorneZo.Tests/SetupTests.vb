Imports AppForms = LorneZo.My.MyProject

''' <summary>Tools > Setup: Default Settings (frmPwd, frmSettings) and Travel Types (frmTravelTypes).</summary>
Public Class SetupTests

    ''' <summary>The main window over the sample terminal, with fresh setup dialogs and an empty transcript.</summary>
    Private Shared Function Fresh(host As TestHost) As LorneZo.frmMain
        ' Setting the My.Forms instances to Nothing makes the next access build new forms, so no
        ' field values or state from an earlier test carry into this one.
        AppForms.Forms.frmSettings = Nothing
        AppForms.Forms.frmPwd = Nothing
        AppForms.Forms.frmTravelTypes = Nothing
        Dim main = host.StartMain()
        ' The transcript is deleted after start-up, so each test sees only the entries made by its
        ' own setup action.
        File.Delete(Path.Combine(host.Dir, "transcript.txt"))
        Return main
    End Function

    Private Shared Function Lines(host As TestHost) As String()
        Return host.TranscriptLines()
    End Function

    ''' <summary>The text typed into the profile (not entered), joined by "|".</summary>
    Private Shared Function Typed(host As TestHost) As String
        ' Keeps only the "~ " lines and strips that two-character prefix before joining them.
        Return String.Join("|", Lines(host).Where(Function(l) l.StartsWith("~ ")).Select(Function(l) l.Substring(2)))
    End Function

    Private Shared Function After(host As TestHost, entry As String) As String()
        ' Returns the lines from the first line equal to entry onward, or an empty array if entry
        ' never appears.
        Return Lines(host).SkipWhile(Function(l) l <> entry).ToArray()
    End Function

    <Fact>
    Public Sub Default_Settings_rewrites_TCONFIG_with_what_was_read_and_entered_then_reloads()
        Using host As New TestHost()
            ' The profile's FONEIF value is changed before start-up, so the settings form starts
            ' from 7 and the rewrite must keep it (see the check on typed lines below).
            StartTests.EditProfile(host, "TCONFIG", "FONEIF:10", "FONEIF:7")
            Dim main = Fresh(host)
            Dim oldSettings = main.oMV
            Dim refused As String = Nothing
            Using drv = New ModalDriver(30).On(Of LorneZo.frmPwd)(AddressOf StartTests.Password).
                    On(Of LorneZo.frmSettings)(Sub(f)
                                                   If f.txtHomeCity.Text = "MIA" Then
                                                       f.txtHomeCity.Text = "FLL"
                                                       ' The fees tab is selected and the amount is
                                                       ' selected, so typing "3" and then "5" replaces it
                                                       ' key by key and gives 35.
                                                       f.tabSettings.SelectedTab = f.tpFees ' the fee typed key by key
                                                       f.txtSfAmt.Focus() : f.txtSfAmt.SelectAll()
                                                       f.txtSfAmt.SelectedText = "3" : f.txtSfAmt.SelectedText = "5"
                                                   Else
                                                       refused = f.lblErr.Text
                                                       f.rdo3ptyrmks.Checked = True
                                                   End If
                                                   f.btnOK.PerformClick()
                                               End Sub)
                main.mnuSUDefaultSettingsToolStripMenuItem.PerformClick()
                drv.AssertClean()
            End Using
            Assert.Equal("3rd Party Insurance Book or Remarks is required", refused)
            ' Expected lines are every "C " line of TCONFIG except REFRESH and INSVEN, with the
            ' prefix stripped and two values replaced. For example, SVCFEEAM:25.00 must be written
            ' back as SVCFEEAM:35.
            Dim expected = File.ReadAllLines(StartTests.Prof(host, "TCONFIG")).Where(Function(l) l.StartsWith("C ") AndAlso
                               Not l.StartsWith("C REFRESH:") AndAlso Not l.StartsWith("C INSVEN")).Select(Function(l) l.Substring(2).Replace("HOMECITY:MIA", "HOMECITY:FLL").Replace("SVCFEEAM:25.00", "SVCFEEAM:35"))
            ' Only typed lines that hold ":" and are not REFRESH are compared, so other typed text
            ' is ignored, but the order must match.
            Assert.Equal(expected, Typed(host).Split("|"c).Where(Function(l) l.Contains(":") AndAlso Not l.StartsWith("REFRESH:")))
            Assert.Contains("FONEIF:7", Typed(host).Split("|"c))
            ' The profile is opened with PDN/TCONFIG/ and the PM, PN and MS4 entries before any
            ' line is typed.
            Assert.Equal({"> PDN/TCONFIG/", "> PM", "> PN", "> MS4"}, Lines(host).Where(Function(l) l.StartsWith(">")).Take(4))
            ' After PEE the program reloads: it reads TCONFIG's C lines and TCRUISE's V lines
            ' again and puts a new object in main.oMV.
            Dim reload = After(host, "> PEE")
            Assert.Contains("> PDN/TCONFIG/,NOT/C", reload)
            Assert.Contains("> PDN/TCRUISE/,NOT/V", reload)
            Assert.NotSame(oldSettings, main.oMV)
            Assert.True(main.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub A_wrong_password_opens_nothing_and_sends_nothing()
        Using host As New TestHost()
            Dim main = Fresh(host)
            Dim refused As String = Nothing
            ' On the first call the wrong password is tried and the result is recorded. Because
            ' refused is then set, the next call cancels the dialog.
            Using drv = New ModalDriver(30).On(Of LorneZo.frmPwd)(Sub(f)
                                                                    If refused Is Nothing Then
                                                                        f.txtPwd.Text = "wrongpwd"
                                                                        f.btnOk.PerformClick()
                                                                        refused = f.txtPwd.Text & "|" & f.btnOk.Enabled
                                                                    Else
                                                                        f.btnCancel.PerformClick()
                                                                    End If
                                                                End Sub)
                main.mnuSUDefaultSettingsToolStripMenuItem.PerformClick()
                drv.AssertClean()
            End Using
            ' "|False" means the password box was cleared and OK was disabled after the refusal.
            Assert.Equal("|False", refused)
            ' An empty transcript: no entry at all is sent when the password is refused.
            Assert.Equal("", host.Transcript())
            Assert.True(main.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Travel_Types_rewrites_the_profile_in_its_layout_and_reloads()
        Using host As New TestHost()
            Dim main = Fresh(host)
            Using drv = New ModalDriver(30).On(Of LorneZo.frmTravelTypes)(Sub(f)
                                                                            f.tbTT13.Text = "train"
                                                                            f.tbTT14.Text = "userdef"
                                                                            f.tbTT15.Text = "FERRY"
                                                                            f.btnOK.PerformClick()
                                                                        End Sub)
                main.mnuSUTravelTypesToolStripMenuItem.PerformClick()
                drv.AssertClean()
            End Using
            ' Expected profile: the existing T lines, with 13 RAIL becoming 13 TRAIN (the
            ' lower-case entry is stored in capitals), plus a new line for 15. The text put in box
            ' 14 does not appear among the expected lines.
            Dim profile = File.ReadAllLines(StartTests.Prof(host, "TTRAVELTYPES")).Where(Function(l) l.StartsWith("T ")).
                              Select(Function(l) l.Replace("13 RAIL", "13 TRAIN")).Concat({"T 15 FERRY"})
            ' Each profile line is typed as "T" followed by its rest, and the sequence ends with a
            ' lone "T".
            Assert.Equal(String.Join("|", profile.Select(Function(l) "T|" & l.Substring(2))) & "|T", Typed(host))
            ' The first twelve entries read the profile, open it for writing, move through it, and
            ' end with PNE and PEE.
            Assert.Equal({"> PDN/TTRAVELTYPES/", "> PDN/TTRAVELTYPES/,NOT", "> PM", "> PN", "> MS1", "> DD", "> MS55", "> DD", "> MS1", "> MS9", "> PNE", "> PEE"},
                         Lines(host).Where(Function(l) l.StartsWith(">")).Take(12))
            ' After PEE the travel types are read again with their T lines.
            Assert.Contains("> PDN/TTRAVELTYPES/,NOT/T", After(host, "> PEE"))
            Assert.True(main.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Without_a_travel_type_profile_the_form_creates_it_and_writes_the_defaults()
        Using host As New TestHost()
            ' Without the profile, the form offers btnLoadDefs, and the profile is created with
            ' PCN.
            File.Delete(StartTests.Prof(host, "TTRAVELTYPES"))
            Dim main = Fresh(host)
            Dim offered As Boolean
            Using drv = New ModalDriver(30).On(Of LorneZo.frmTravelTypes)(Sub(f)
                                                                            offered = f.btnLoadDefs.Visible
                                                                            f.btnLoadDefs.PerformClick()
                                                                            f.btnOK.PerformClick()
                                                                        End Sub)
                main.mnuSUTravelTypesToolStripMenuItem.PerformClick()
                drv.AssertClean()
            End Using
            Assert.True(offered)
            Assert.Contains("> PCN/TTRAVELTYPES", Lines(host))
            ' The twelve default travel types are typed in order, each after a "T" and with a
            ' padded number, and the sequence ends with a lone "T".
            Assert.Equal("T|1  DOM. AIR|T|2  HOTEL|T|3  CAR|T|4  SHIP-DPST|T|5  SHIP-FINL|T|6  RAIL|T|7  INSURANCE|T|8  INTL AIR|" &
                         "T|9  TOUR-DPST|T|10 TOUR-FINL|T|11 SERVICE FEE|T|12 MISC|T", Typed(host))
        End Using
    End Sub

    <Fact>
    Public Sub Unchanged_travel_types_are_neither_written_nor_reloaded()
        Using host As New TestHost()
            Dim main = Fresh(host)
            ' OK is pressed without any change.
            Using drv = New ModalDriver(30).On(Of LorneZo.frmTravelTypes)(Sub(f) f.btnOK.PerformClick())
                main.mnuSUTravelTypesToolStripMenuItem.PerformClick()
                drv.AssertClean()
            End Using
            ' Only the read is sent: no write and no reload.
            Assert.Equal({"> PDN/TTRAVELTYPES/"}, Lines(host).Where(Function(l) l.StartsWith(">")))
        End Using
    End Sub
End Class
