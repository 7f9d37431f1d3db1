Imports AppForms = LorneZo.My.MyProject

''' <summary>
''' Tools > Vendors and Tools > Fare Codes (Add, Modify, Delete), Tools > Refresh Vendors, and the
''' REFRESH stamp and cache rebuild that follow a finished edit (frmMain.CheckVendorResults).
''' </summary>
Public Class VendorTests

    ''' <summary>
    ''' Clicks a Tools menu item on a freshly started main window, the dialogs answered by the rules;
    ''' returns what reached the terminal after the click: entries ("> "), typed text ("~ ") and, if
    ''' asked, keys ("[KEY]").
    ''' </summary>
    Private Shared Function Click(host As TestHost, item As Func(Of LorneZo.frmMain, ToolStripMenuItem),
                                  Optional rules As Func(Of ModalDriver, ModalDriver) = Nothing, Optional keys As Boolean = False) As String()
        ' Each call restarts the default main window, so every click starts from the same state.
        Dim main = host.StartMain()
        ' The transcript length is taken before the click so that only what this click sent is
        ' returned, and nothing from start-up.
        Dim before = host.Transcript().Length
        Using drv = New ModalDriver()
            ' The rules must be set before the click, because the dialogs open and are answered
            ' while PerformClick runs.
            If rules IsNot Nothing Then rules(drv)
            item(main).PerformClick()
            drv.AssertClean()
        End Using
        ' Lines starting with "[" are key presses; they are dropped unless keys is True, so most
        ' tests compare only entries and typed text.
        Return host.Transcript().Substring(before).Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries).
            Where(Function(l) keys OrElse Not l.StartsWith("[")).ToArray()
    End Function

    Private Shared Function Profile(host As TestHost, name As String) As String
        Return Path.Combine(host.Dir, "profiles", name & ".txt")
    End Function

    ''' <summary>
    ''' The cache sits under appdata because TestHost points XDG_CONFIG_HOME there.
    ''' </summary>
    Private Shared Function Cache(host As TestHost) As String
        Return File.ReadAllText(Path.Combine(host.Dir, "appdata", "AmaTrams", "TramsVendors.xml"))
    End Function

    Private Shared Sub Add(f As LorneZo.frmVendorAdd, code As String, name As String)
        f.txtVenCode.Text = code
        f.txtVenName.Text = name
        f.btnAdd.PerformClick()
    End Sub

    Private Shared Sub Pick(list As ListBox, text As String)
        ' Picks the first item that contains the text; First throws when nothing matches, so a
        ' missing line fails the test.
        list.SelectedIndex = Enumerable.Range(0, list.Items.Count).First(Function(i) CStr(list.Items(i)).Contains(text))
    End Sub

    ''' <summary>The stamp on TCONFIG's REFRESH line (now), then the rebuild, which starts by reading TCONFIG.</summary>
    Private Shared Sub AssertStamped(lines As IEnumerable(Of String))
        Dim l = lines.ToArray()
        Assert.Equal({"> PDN/TCONFIG/", "> PM", "> PN", "> MS4", "~ C"}, l.Take(5))
        Assert.StartsWith("~ REFRESH:", l(5))
        ' Substring(10) drops "~ REFRESH:" (2 + 8 characters); the rest must parse with CDate and
        ' fall between two minutes before now and one minute after.
        Assert.InRange(CDate(l(5).Substring(10)), Now.AddMinutes(-2), Now.AddMinutes(1))
        ' After the note edit is closed, the rebuild starts by reading TCONFIG again with the /C
        ' form.
        Assert.Equal({"> PNE", "> PEE", "> PDN/TCONFIG/,NOT/C"}, l.Skip(6).Take(3))
    End Sub

    <Fact>
    Public Sub Cruise_lines_added_are_typed_as_notes_then_REFRESH_is_stamped_and_the_cache_rebuilt()
        Using host As New TestHost()
            Dim refused As String = Nothing
            Dim lines = Click(host, Function(m) m.mnuVACruiseLinesToolStripMIAdd, Function(d) d.On(Of LorneZo.frmVendorAdd)(
                Sub(f)
                    ' An entry with an empty code is refused; the check below expects both boxes
                    ' to be left empty and nothing typed for it.
                    Add(f, "", "NORTH STAR CRUISES")
                    refused = f.txtVenCode.Text & f.txtVenName.Text
                    Add(f, "NSC", "NORTH STAR CRUISES")
                    Add(f, "OCL", "OCEAN CREST LINE")
                    ' What the terminal's note editor makes of the typed lines (the stand-in keeps no notes).
                    File.AppendAllLines(Profile(host, "TCRUISE"), {"V NSC        NORTH STAR CRUISES", "V OCL        OCEAN CREST LINE"})
                    f.btnFinish.PerformClick()
                End Sub))
            Assert.Equal("", refused)
            ' Each vendor is typed as two notes: "V", then the code padded to 11 characters and
            ' the name ("NSC" + 8 spaces).
            Assert.Equal({"> PDN/TCRUISE/,NOT", "> PM", "> PN", "> MS5", "~ V", "~ NSC        NORTH STAR CRUISES",
                          "~ V", "~ OCL        OCEAN CREST LINE", "> PNE", "> PEE"}, lines.Take(10))
            ' The REFRESH stamp follows directly after the tenth line (PEE).
            AssertStamped(lines.Skip(10))
            Assert.Contains("OCEAN CREST LINE", Cache(host))
            ' The default instance is the window Click started, so its data set shows the rebuilt
            ' cache with exactly one NSC row.
            Assert.Equal(1, AppForms.Forms.frmMain.DataSet11.CVendor.Select("IID = 'NSC'").Length)
        End Using
    End Sub

    ''' <summary>
    ''' frmVendorAdd's hidden Convert reads the RezCue config through NewDataSet (at C:\Program Files\…,
    ''' which here resolves under the working folder) and types each tour vendor as a note.
    ''' </summary>
    <Fact>
    Public Sub A_RezCue_config_is_read_through_NewDataSet_and_its_tour_vendors_typed()
        Using host As New TestHost()
            Dim cwd = Environment.CurrentDirectory
            ' The config path given below has no root outside Windows, so the working folder
            ' decides where it is written; it is set to the host folder and put back in Finally.
            Environment.CurrentDirectory = host.Dir
            Try
                Directory.CreateDirectory("C:/Program Files/RezCueServer")
                File.WriteAllText("C:/Program Files/RezCueServer/RezCueConfig.xml",
                    "<settings><rescard>Y</rescard><tourvendors><tourvendor><tourvendorname>GLOBUS TOURS</tourvendorname>" &
                    "<tourvendorid>GLO</tourvendorid></tourvendor><tourvendor><tourvendorname>COSMOS</tourvendorname>" &
                    "<tourvendorid>COS</tourvendorid></tourvendor></tourvendors></settings>")
                Dim lines = Click(host, Function(m) m.mnuVATourVendorsToolStripMIAdd, Function(d) d.On(Of LorneZo.frmVendorAdd)(
                    Sub(f)
                        ' The Convert button is hidden, and PerformClick does nothing when a
                        ' button cannot be selected, so the protected OnClick is called through
                        ' reflection to raise Click.
                        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                            Invoke(f.btnConvert, {EventArgs.Empty})
                        f.btnCancel.PerformClick()
                    End Sub))
                ' Only the typed lines are compared: one "V" and one id-plus-name note for each
                ' tour vendor, in the order of the config. The Cancel click does not undo them.
                Assert.Equal({"~ V", "~ GLO        GLOBUS TOURS", "~ V", "~ COS        COSMOS"}, lines.Where(Function(l) l.StartsWith("~")))
            Finally
                Environment.CurrentDirectory = cwd
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub A_tour_vendor_picked_in_the_list_is_overwritten_on_its_line()
        Using host As New TestHost()
            Dim picked As String = Nothing
            Dim lines = Click(host, Function(m) m.mnuVMTourVendorsToolStripMIMod, Function(d) d.On(Of LorneZo.frmVendorMod)(
                Sub(f)
                    ' List items carry the note's marker letter between asterisks, so "*V*GWV"
                    ' matches only the vendor line.
                    Pick(f.lbLines, "*V*GWV")
                    ' Picking a line must fill the code and name boxes from it.
                    picked = f.txtVenCode.Text & "|" & f.txtVenName.Text
                    f.txtVenName.Text = "GLOBEWAY HOLIDAYS"
                    f.btnModify.PerformClick()
                    f.btnFinish.PerformClick()
                End Sub), keys:=True)
            Assert.Equal("GWV|GLOBEWAY VACATIONS", picked)
            Dim i = Array.IndexOf(lines, "> PN")
            ' After PN comes Home, then three Down keys to reach the picked line.
            Assert.Equal({"[xkHomeKey]", "[xkDownArrowKey]", "[xkDownArrowKey]", "[xkDownArrowKey]"}, lines.Skip(i + 1).Take(4))
            ' Seven Returns, F3, the rewritten line sent as an entry, then End and Enter before
            ' the editor is closed: 13 items in all.
            Assert.Equal(Enumerable.Repeat("[xkReturnKey]", 7).Concat({"[xkF3Key]", "> GWV        GLOBEWAY HOLIDAYS",
                         "[xkEndKey]", "[xkEnterKey]", "> PNE", "> PEE"}), lines.Skip(i + 5).Take(13))
            ' The stamp starts at i + 18, that is i + 5 + 13, with the key lines filtered out.
            AssertStamped(lines.Skip(i + 18).Where(Function(l) Not l.StartsWith("[")))
        End Using
    End Sub

    <Fact>
    Public Sub Only_a_vendor_line_can_be_picked_for_deletion_and_D_deletes_it()
        Using host As New TestHost()
            Dim titleRefused As Boolean
            Dim lines = Click(host, Function(m) m.mnuVDInsuranceToolStripMIDel, Function(d) d.On(Of LorneZo.frmVendorDel)(
                Sub(f)
                    ' A title line (T) cannot be picked: the selection is cleared and Delete stays
                    ' disabled.
                    Pick(f.lbLines, "*T*TRAMS")
                    titleRefused = f.lbLines.SelectedIndex = -1 AndAlso Not f.btnDelete.Enabled
                    Pick(f.lbLines, "*V*GUARDWAY")
                    f.btnDelete.PerformClick()
                    f.btnFinish.PerformClick()
                End Sub), keys:=True)
            Assert.True(titleRefused)
            Dim i = Array.IndexOf(lines, "> D")
            ' Deletion moves with the k1aAmaKeyValue keys, not the xk keys that Modify uses, so
            ' the names are checked as they stand.
            Assert.Equal({"[k1aAmaKeyValueHome]", "[k1aAmaKeyValueDown]", "[k1aAmaKeyValueDown]", "[k1aAmaKeyValueDown]"}, lines.Skip(i - 4).Take(4))
            Assert.Equal({"> PDN/TINSURE/,NOT", "> PM", "> PN", "> D", "> PNE", "> PEE"}, lines.Where(Function(l) Not l.StartsWith("[")).Take(6))
            AssertStamped(lines.Where(Function(l) Not l.StartsWith("[")).Skip(6))
        End Using
    End Sub

    <Fact>
    Public Sub A_ship_is_added_under_the_code_of_the_cruise_line_chosen()
        Using host As New TestHost()
            Dim lines = Click(host, Function(m) m.mnuVACruiseShipsToolStripMIAdd, Function(d) d.On(Of LorneZo.frmShipAdd)(
                Sub(f)
                    ' The chosen line's value, not its display text, becomes the code typed before
                    ' the ship name.
                    f.cboCruiseLine.SelectedValue = "ASL"
                    f.txtShipName.Text = "ATLANTIC DAWN"
                    f.btnAdd.PerformClick()
                    f.btnFinish.PerformClick()
                End Sub))
            Assert.Equal({"> PDN/TSHIPS/,NOT", "> PM", "> PN", "> MS6", "~ S", "~ ASL        ATLANTIC DAWN", "> PNE", "> PEE"}, lines.Take(8))
            AssertStamped(lines.Skip(8))
        End Using
    End Sub

    <Fact>
    Public Sub A_fare_code_takes_two_characters_and_a_description_of_up_to_80()
        ' Seventy-eight characters, so the full text fits in the 80 allowed.
        Dim desc = "CLIENT ACCEPTED THE NONREFUNDABLE FARE AFTER THE LOWER FARE WAS OFFERED TO HIM"
        Using host As New TestHost()
            Dim widths As String = Nothing
            Dim lines = Click(host, Function(m) m.mnuFareCodeAdd, Function(d) d.On(Of LorneZo.frmVendorAdd)(
                Sub(f)
                    ' The title and box limits are read before any entry, while the form shows
                    ' Fare Codes settings.
                    widths = f.Text & "|" & f.txtVenCode.MaxLength & "|" & f.txtVenName.MaxLength
                    Add(f, "NR", desc)
                    f.btnFinish.PerformClick()
                End Sub))
            Assert.Equal("Add Fare Savings Codes|2|80", widths)
            Assert.Equal({"> PDN/TFARECODES/,NOT", "> PM", "> PN", "> MS6", "~ V", "~ NR         " & desc, "> PNE", "> PEE"}, lines.Take(8))
            AssertStamped(lines.Skip(8))
        End Using
        ' Modify reads a fare code's description up to 80 characters, a vendor's name up to 45.
        For Each c In {({"TFARECODES", "NR", desc}), ({"TNONARC", "AIRW", Trim(Left(desc, 45))})}
            Using host As New TestHost()
                ' The line matches what Add types: "V ", the code padded to 11, then the text.
                File.AppendAllLines(Profile(host, c(0)), {"V " & c(1).PadRight(11) & desc})
                Dim picked As String = Nothing
                Click(host, Function(m) If(c(0) = "TNONARC", m.mnuVMNonARCAirToolStripMIMod, m.mnuFareCodeMod), Function(d) d.On(Of LorneZo.frmVendorMod)(
                    Sub(f)
                        Pick(f.lbLines, "*V*" & c(1))
                        picked = f.txtVenName.Text
                        f.btnCancel.PerformClick()
                    End Sub))
                Assert.Equal(c(2), picked)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub Refresh_Vendors_rebuilds_the_cache_from_the_profiles_and_opens_no_dialog()
        Using host As New TestHost()
            File.AppendAllLines(Profile(host, "TFEEVENDORS"), {"V WEBFEE     WEB BOOKING FEES"})
            Dim lines = Click(host, Function(m) m.mnuRefreshToolStripMenuItem)
            ' Refresh goes straight to the rebuild; there is no note editing and so no stamp.
            Assert.Equal("> PDN/TCONFIG/,NOT/C", lines(0))
            Assert.DoesNotContain(lines, Function(l) l.StartsWith("~") OrElse l.StartsWith("> PN") OrElse l = "> PM")
            ' The added fee vendor profile is read in the /V form, and its new vendor must reach
            ' the cache.
            Assert.Contains("> PDN/TFEEVENDORS/,NOT/V", lines)
            Assert.Contains("WEB BOOKING FEES", Cache(host))
        End Using
    End Sub

    <Fact>
    Public Sub Both_add_forms_open_a_new_page_after_every_ninth_line()
        Using host As New TestHost()
            Dim lines = Click(host, Function(m) m.mnuVANonARCAirToolStripMIAdd, Function(d) d.On(Of LorneZo.frmVendorAdd)(
                Sub(f)
                    For i = 1 To 10
                        Add(f, "A" & i, "AIRLINE " & i)
                    Next
                    f.btnCancel.PerformClick()
                End Sub))
            ' The first page entry comes right after PDN, PM and PN.
            Assert.Equal({"> MS4"}, lines.Skip(3).Take(1))
            ' Four opening lines plus two per vendor put vendor 9's name at index 21. The tenth
            ' vendor opens a new page, MS4 + 9 = MS13, and Cancel closes with PIE rather than PEE,
            ' with no stamp after it.
            Assert.Equal({"~ A9         AIRLINE 9", "> MS13", "~ V", "~ A10        AIRLINE 10", "> PNE", "> PIE"}, lines.Skip(21))
        End Using
        Using host As New TestHost()
            Dim lines = Click(host, Function(m) m.mnuVACruiseShipsToolStripMIAdd, Function(d) d.On(Of LorneZo.frmShipAdd)(
                Sub(f)
                    For i = 1 To 10
                        f.txtShipName.Text = "SHIP " & i
                        f.btnAdd.PerformClick()
                    Next
                    f.btnCancel.PerformClick()
                End Sub))
            ' No cruise line is chosen, so every ship goes under SWC; the ship form starts at MS6
            ' and moves on to MS15.
            Assert.Equal({"~ SWC        SHIP 9", "> MS15", "~ S", "~ SWC        SHIP 10", "> PNE", "> PIE"}, lines.Skip(21))
        End Using
    End Sub

    <Theory>
    <InlineData(400, "> MS401")>
    <InlineData(401, Nothing)>
    Public Sub A_list_takes_at_most_400_notes_and_a_cancelled_one_is_not_stamped(notes As Integer, page As String)
        Using host As New TestHost()
            ' The file holds a header, a title and vendors C2 to notes: for 400 that is 401 lines,
            ' and the expected page is MS401.
            File.WriteAllLines(Profile(host, "TCONSOL"), {"PROFILE USED BY LORNEZO - DO NOT DELETE", "T TRAMS CONSOLIDATOR VENDORS"}.
                Concat(Enumerable.Range(2, notes - 1).Select(Function(i) "V C" & i.ToString().PadRight(10) & "CONSOLIDATOR " & i)))
            Dim lines = Click(host, Function(m) m.mnuVAConsolidatorToolStripMIAdd, Function(d) d.
                OnMessageBox(DialogResult.OK, "Too many vendors").
                On(Of LorneZo.frmVendorAdd)(Sub(f) f.btnCancel.PerformClick()))
            Dim expected = {"> PDN/TCONSOL/,NOT", "> PM", "> PN"}
            ' At 401 the "Too many vendors" box is answered and nothing is paged. Otherwise the
            ' cancelled form ends with PNE and PIE and no REFRESH stamp.
            If page IsNot Nothing Then expected = expected.Concat({page, "> PNE", "> PIE"}).ToArray()
            Assert.Equal(expected, lines)
        End Using
    End Sub

    <Fact>
    Public Sub Fix_spacing_rewrites_only_the_line_whose_name_crowds_its_code()
        Using host As New TestHost()
            ' A single space between code and name is the crowded form that Fix spacing rewrites.
            File.AppendAllLines(Profile(host, "TCRUISE"), {"V OCL OCEAN CREST LINE"})
            Dim asked As String = Nothing
            ' Answers are set for both message boxes the fix may raise, so neither blocks the run.
            Dim lines = Click(host, Function(m) m.mnuVMCruiseLinesToolStripMIMod, Function(d) d.
                OnMessageBox(DialogResult.Yes, "spacing appears ok").
                OnMessageBox(DialogResult.OK, "Can't find code").
                On(Of LorneZo.frmVendorMod)(
                Sub(f)
                    f.txtFixFrom.Text = "4"
                    f.txtFixto.Text = "6"
                    f.btnFixSpace.PerformClick()
                    asked = f.txtVenCode.Text & "|" & f.txtVenName.Text
                    f.btnCancel.PerformClick()
                End Sub), keys:=True)
            ' The crowded line is split into code and name and shown in the boxes.
            Assert.Equal("OCL|OCEAN CREST LINE", asked)
            Dim i = Array.IndexOf(lines, "> MS5")
            Assert.Equal("> MS4", lines(i - 1))
            ' Only the OCL line is retyped, padded like an added vendor. Pages MS4 to MS6 are
            ' walked, and Cancel leaves with PIE.
            Assert.Equal({"[xkHomeKey]", "[xkDownArrowKey]", "[xkDownArrowKey]"}.Concat(Enumerable.Repeat("[xkReturnKey]", 7)).
                         Concat({"[xkF3Key]", "> OCL        OCEAN CREST LINE", "> MS6", "[xkEndKey]", "[xkEnterKey]", "> PNE", "> PIE"}), lines.Skip(i + 1))
        End Using
    End Sub
End Class
