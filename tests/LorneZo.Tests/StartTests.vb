Imports AppForms = LorneZo.My.MyProject

''' <summary>The program's start: sign-in, TCONFIG, the vendor lists and their cache, first-time setup.</summary>
Public Class StartTests

    ''' <summary>
    ''' Profiles live as Dir\profiles\&lt;name&gt;.txt.
    ''' </summary>
    Friend Shared Function Prof(host As TestHost, name As String) As String
        Return Path.Combine(host.Dir, "profiles", name & ".txt")
    End Function

    Friend Shared Sub EditProfile(host As TestHost, name As String, find As String, repl As String)
        ' Replaces every occurrence of find; if find does not occur, the file is written back
        ' unchanged.
        File.WriteAllText(Prof(host, name), File.ReadAllText(Prof(host, name)).Replace(find, repl))
    End Sub

    ''' <summary>
    ''' Takes the second column of the first row whose IID equals code. With no matching row,
    ''' indexing (0) throws.
    ''' </summary>
    Private Shared Function Name(ds As LorneZo.DataSet1, table As String, code As String) As String
        Return CStr(ds.Tables(table).Select("IID='" & code & "'")(0)(1))
    End Function

    <Fact>
    Public Sub Start_reads_TCONFIG_and_the_lists_caches_them_and_a_second_start_reads_the_cache()
        Using host As New TestHost()
            Dim main = host.StartMain()
            ' The status strip shows the sign-in state, the home city, the office, today's date as
            ' MM/dd/yyyy, and four empty items.
            Assert.Equal({"Signed In", "MIA", "MIA1S2100", Format(Today, "MM/dd/yyyy"), "", "", "", ""},
                         main.tspToolStripStatusLabel5.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
            Dim m = main.oMV
            Assert.Equal({"MIA", "MIA1S2100", "C", "SERVICE FEE", "BTFEE", "Supplier"},
                         {m.HomeCity, m.HomeOffice, m.SupplierCC, m.SvcFeeTT, m.SvcFeecode, m.NonARCSubmit})
            ' SVCFEEAM:25.00 in the profile is read as 25.
            Assert.Equal(25.0, m.SvcFeeAM)
            Assert.Equal(10, m.Foneif)
            Dim ds = main.DataSet11
            ' These are the row counts that the sample profiles give for each table.
            Assert.Equal({13, 3, 4, 3, 2, 2, 2, 4, 2}, {ds.TravelTypes.Count, ds.CVendor.Count, ds.Ships.Count, ds.TVendor.Count,
                                                        ds.AVendor.Count, ds.IVendor.Count, ds.ConVend.Count, ds.FareCodes.Count, ds.FeeVend.Count})
            ' The first start writes the vendor lists to this cache file.
            Assert.True(File.Exists(Path.Combine(host.Dir, "appdata", "AmaTrams", "TramsVendors.xml")))

            File.Delete(Path.Combine(host.Dir, "transcript.txt"))
            ds = host.StartMain().DataSet11
            Assert.Contains("> PDN/TCONFIG/,NOT/C", host.Transcript())
            ' Removing the plain "> PDN/TCONFIG/" text also strips the start of its ",NOT/C"
            ' entry, so any "> PDN/T" left over would be a read of another profile.
            Assert.DoesNotContain("> PDN/T", host.Transcript().Replace("> PDN/TCONFIG/", ""))
            ' The lists come back from the cache with the same counts as the first start.
            Assert.Equal({13, 3, 4, 2}, {ds.TravelTypes.Count, ds.CVendor.Count, ds.Ships.Count, ds.FeeVend.Count})
            ' The relation from a ship to its cruise vendor row is restored from the cache.
            Assert.Equal("SUNWAVE CRUISES", ds.Ships(0).CVendorRow.Line)
        End Using
    End Sub

    <Fact>
    Public Sub Only_a_Y_sets_a_flag_while_NONCCPD_goes_off_only_for_N()
        Using host As New TestHost()
            Dim sample = File.ReadAllText(Prof(host, "TCONFIG"))
            ' A lower-case "y" does not count as Y, so PerPaxRmks is False, while INSRMKS:Y sets
            ' InsRmks. An empty NONCCPD keeps NONCCPD True.
            File.WriteAllText(Prof(host, "TCONFIG"), sample.Replace("PERPAXRMKS:Y", "PERPAXRMKS:y").Replace("INSRMKS:N", "INSRMKS:Y").Replace("NONCCPD:Y", "NONCCPD:"))
            Dim m = host.StartMain().oMV
            Assert.Equal({False, True, False, True, True}, {m.PerPaxRmks, m.InsRmks, m.Ins3rdPty, m.PrintAIAN, m.NONCCPD})
            ' Only an explicit N turns NONCCPD off.
            File.WriteAllText(Prof(host, "TCONFIG"), sample.Replace("NONCCPD:Y", "NONCCPD:N"))
            Assert.False(host.StartMain().oMV.NONCCPD)
        End Using
    End Sub

    <Fact>
    Public Sub Every_page_is_read_to_END_OF_DISPLAY_and_a_repeated_code_keeps_its_first_name()
        Using host As New TestHost()
            ' Adding 41 filler lines pushes the real TCONFIG lines further down the display, so
            ' InsVenCode can only be found if reading goes on past the first page.
            File.WriteAllLines(Prof(host, "TCONFIG"), Enumerable.Range(1, 41).Select(Function(i) "  FILLER LINE " & i.ToString("00")).
                               Concat(File.ReadAllLines(Prof(host, "TCONFIG"))))
            ' This gives vendors C01 to C45 plus a second C02. The count stays 45, and C02 keeps
            ' the name from its first line.
            File.WriteAllLines(Prof(host, "TCRUISE"), Enumerable.Range(1, 45).Select(Function(i) "V C" & i.ToString("00") & "        LINE " & i).
                               Concat({"V C02        OTHER NAME"}))
            Dim main = host.StartMain()
            Assert.Equal("TRVSAFE", main.oMV.InsVenCode)
            Assert.Equal(45, main.DataSet11.CVendor.Count)
            Assert.Equal("LINE 2", Name(main.DataSet11, "CVendor", "C02"))
            Assert.Equal("LINE 45", Name(main.DataSet11, "CVendor", "C45"))
        End Using
    End Sub

    <Fact>
    Public Sub A_new_REFRESH_stamp_reloads_the_lists_once()
        Using host As New TestHost()
            host.StartMain()
            ' The changed REFRESH stamp, together with a new TTOUR vendor, should make the next
            ' start read the lists again.
            EditProfile(host, "TCONFIG", "REFRESH:1/15/2026 9:30:00 AM", "REFRESH:2/1/2026 8:00:00 AM")
            File.AppendAllLines(Prof(host, "TTOUR"), {"V NEWT       NEW TOUR CO"})
            File.Delete(Path.Combine(host.Dir, "transcript.txt"))
            ' The first restart sees the new stamp, so it reads TTOUR again and finds NEWT.
            Assert.Equal("NEW TOUR CO", Name(host.StartMain().DataSet11, "TVendor", "NEWT"))
            Assert.Contains("> PDN/TTOUR/,NOT/V", host.Transcript())
            File.Delete(Path.Combine(host.Dir, "transcript.txt"))
            ' The second restart has the same stamp and reads from the cache, with no TTOUR entry,
            ' and NEWT is still present.
            Assert.Equal("NEW TOUR CO", Name(host.StartMain().DataSet11, "TVendor", "NEWT"))
            Assert.DoesNotContain("> PDN/TTOUR/", host.Transcript())
        End Using
    End Sub

    <Fact>
    Public Sub Home_office_vendors_are_read_from_the_office_and_close_the_Vendors_menu()
        Using host As New TestHost()
            ' A copy of every profile goes into a subfolder named for the home office, and the HOL
            ' vendor is added only to that copy.
            Dim office = Path.Combine(host.Dir, "profiles", "MIA1S2100")
            Directory.CreateDirectory(office)
            For Each f In Directory.GetFiles(Path.Combine(host.Dir, "profiles"))
                File.Copy(f, Path.Combine(office, Path.GetFileName(f)))
            Next
            File.AppendAllLines(Path.Combine(office, "TCRUISE.txt"), {"V HOL        HOME OFFICE LINE"})
            ' With HOLVENDORS:Y the vendor lists are read with the office in the path, as
            ' PDN/MIA1S2100/TCRUISE/.
            EditProfile(host, "TCONFIG", "HOLVENDORS:N", "HOLVENDORS:Y")
            Dim main = host.StartMain()
            Assert.Contains("> PDN/MIA1S2100/TCRUISE/,NOT/V", host.Transcript())
            Assert.Equal("HOME OFFICE LINE", Name(main.DataSet11, "CVendor", "HOL"))
            ' With home office vendors, the Vendors menu is disabled and has no items.
            Assert.False(main.mnuVendorsToolStripMenuItem.Enabled)
            Assert.Equal(0, main.mnuVendorsToolStripMenuItem.DropDownItems.Count)
        End Using
    End Sub

    ''' <summary>
    ''' Read_JD_Screen ends the program with VB's End after its message, so the exe runs as its own
    ''' process: it must stop at the message (left waiting, then killed) before any profile is read.
    ''' </summary>
    <Fact>
    Public Sub Not_signed_in_stops_at_its_message_before_any_profile_is_read()
        Using host As New TestHost()
            File.WriteAllLines(Path.Combine(host.Dir, "jd.txt"), {"A-NOT SIGNED", "B-NOT SIGNED"})
            Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LorneZo.exe")
            ' UseShellExecute False lets Process.Start run mono directly, and the exe path is
            ' quoted in case it contains spaces.
            Using p = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
                Dim sw = Stopwatch.StartNew()
                ' Polls every 200 ms until JD has been entered, the process has exited, or 60
                ' seconds have passed.
                Do Until host.Transcript().Contains("> JD") OrElse p.HasExited OrElse sw.Elapsed.TotalSeconds > 60
                    Threading.Thread.Sleep(200)
                Loop
                ' If the process is still running three seconds later, it is waiting at the
                ' message; it is then killed so it does not outlive the test.
                Dim waiting = Not p.WaitForExit(3000)
                If waiting Then p.Kill()
                Assert.True(waiting)
            End Using
            Assert.Contains("> JD", host.Transcript())
            Assert.DoesNotContain("> PDN/", host.Transcript())
        End Using
    End Sub

    Friend Shared Sub Password(f As LorneZo.frmPwd)
        f.txtPwd.Text = "password"
        f.btnOk.PerformClick()
    End Sub

    ''' <summary>What the first setup asks for beyond its defaults (travel types, fee vendor, 3rd party), then OK.</summary>
    Private Shared Sub FirstSettings(f As LorneZo.frmSettings)
        ' Each name in tts matches the box at the same index. FindStringExact returns -1 when a
        ' name is missing, and that clears the selection.
        Dim tts = {"CRUISE DEPOSIT", "CRUISE FINAL", "TOUR DEPOSIT", "TOUR FINAL", "INSURANCE", "SERVICE FEE"}
        Dim boxes = {f.cbcrudeptt, f.cbcrufintt, f.cbturdeptt, f.cbturfintt, f.cboInsTT, f.cbsftt}
        For i = 0 To 5
            boxes(i).SelectedIndex = boxes(i).FindStringExact(tts(i))
        Next
        f.txtHomeCity.Text = "FLL"
        ' Without a 3rd-party insurance choice, OK is refused (see SetupTests).
        f.rdo3ptyrmks.Checked = True
        f.txtSFVC.Text = "BTFEE"
        f.txtSFVenName.Text = "BAYSIDE TRAVEL FEES"
        f.btnOK.PerformClick()
    End Sub

    <Fact>
    Public Sub Without_TCONFIG_the_first_setup_creates_it_and_a_later_setup_edits_it()
        Using host As New TestHost()
            ' Without TCONFIG, start-up asks whether to run setup; the answer is Yes, then the
            ' password and then the settings form follow.
            File.Delete(Prof(host, "TCONFIG"))
            AppForms.Forms.frmSettings = Nothing
            Dim main As LorneZo.frmMain
            Using drv = New ModalDriver(60).OnMessageBox(DialogResult.Yes, "run setup").
                    On(Of LorneZo.frmPwd)(AddressOf Password).On(Of LorneZo.frmSettings)(AddressOf FirstSettings)
                main = host.StartMain()
                drv.AssertClean()
            End Using
            Dim t = host.Transcript()
            Assert.True(main.Visible)
            Assert.Contains("> PCN/TCONFIG", t)
            ' INSRMKS:N and NONCCPD:Y are not set by FirstSettings, so they come from the form's
            ' defaults.
            For Each l In {"~ HOMECITY:FLL", "~ CRUDEPTT:CRUISE DEPOSIT", "~ TURFINTT:TOUR FINAL", "~ INSRMKS:N", "~ NONCCPD:Y"}
                Assert.Contains(l, t)
            Next
            Assert.True(File.Exists(Path.Combine(host.Dir, "appdata", "AmaTrams", "TramsVendors.xml")))

            File.Delete(Path.Combine(host.Dir, "transcript.txt"))
            ' The second setup reads the existing profile and rewrites it, so no PCN is sent.
            Using drv = New ModalDriver(60).On(Of LorneZo.frmPwd)(AddressOf Password).On(Of LorneZo.frmSettings)(AddressOf FirstSettings)
                main.mnuSUDefaultSettingsToolStripMenuItem.PerformClick()
                drv.AssertClean()
            End Using
            t = host.Transcript()
            Assert.DoesNotContain("> PCN/TCONFIG", t)
            ' The read and the PM, PN and MS4 entries must be consecutive.
            Assert.Contains("> PDN/TCONFIG/" & Environment.NewLine & "> PM" & Environment.NewLine & "> PN" & Environment.NewLine & "> MS4", t)
            Assert.Contains("~ HOMECITY:FLL", t)
            ' A third start with the created profile runs without any driver for message boxes or
            ' forms.
            Assert.True(host.StartMain().Visible)
        End Using
    End Sub
End Class
