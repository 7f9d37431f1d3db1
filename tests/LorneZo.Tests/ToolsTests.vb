''' <summary>Retention, Capture and the Help menu, from the main window.</summary>
Public Class ToolsTests

    ''' <summary>
    ''' Sets an impossible retention date first, so the refusal and the later entry can be checked
    ''' in one run.
    ''' </summary>
    <Fact>
    Public Sub Retention_enters_a_misc_segment_for_the_home_city_after_an_impossible_date_is_refused()
        Using host As New TestHost()
            Dim main = host.StartMain()
            Dim errShown As String = Nothing
            Using drv = New ModalDriver().On(Of LorneZo.frmGenReq)(
                    Sub(f)
                        ' The check on the text tells the calls apart: first the box is not yet
                        ' 31FEB27, so the impossible date is entered; when the handler runs again
                        ' with that text, the refusal shown in lblErr is kept and a valid date is
                        ' put in its place.
                        If f.txtInfo.Text = "31FEB27" Then errShown = f.lblErr.Text : f.txtInfo.Text = "15MAR27" Else f.txtInfo.Text = "31FEB27"
                        f.btnOk.PerformClick()
                    End Sub)
                main.btnRetention.PerformClick()
                drv.AssertClean()
            End Using
            Assert.Equal("Retention Date is Required", errShown)
            Assert.EndsWith("> RU1AHK1MIA15MAR/RETENTION" & Environment.NewLine, host.Transcript())
            ' Only one RU1A entry may reach the terminal, which proves the refused date was never
            ' sent.
            Assert.Single(host.TranscriptLines(), Function(l) l.StartsWith("> RU1A"))
            ' A separate HostSession reads the booking back with RT, so the segment must be stored
            ' and not just typed.
            Assert.Contains("RU1A HK1MIA15MAR/RETENTION", New k1aHostToolKit.HostSession().Send("RT").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Capture_gathers_every_page_of_the_last_screen_and_saves_it()
        Using host As New TestHost()
            ' Forty-five lines, more than one screen; the checks below take the first and last
            ' lines and indexes 19 and 20, either side of where a page ends.
            Dim lines = Enumerable.Range(1, 45).Select(Function(i) "V C" & i.ToString("00") & "        VENDOR NUMBER " & i).ToArray()
            File.WriteAllLines(Path.Combine(host.Dir, "profiles", "TLONG.txt"), lines)
            Dim main = host.StartMain()
            ' The display is sent straight to the terminal so that it is the last screen when
            ' Capture runs.
            Call New k1aHostToolKit.HostSession().Send("PDN/TLONG/")
            Dim shown As String = Nothing
            Using drv = New ModalDriver().On(Of LorneZo.frmCapSave)(Sub(f)
                                                                      shown = f.txtScrCap.Text
                                                                      f.btnCancel.PerformClick()
                                                                  End Sub)
                main.btnCapture.PerformClick()
                drv.AssertClean()
            End Using
            For Each l In {lines(0), lines(19), lines(20), lines(44), "END OF DISPLAY"}
                Assert.Contains(l, shown)
            Next
            Assert.DoesNotContain(")>", shown)
            ' The dialog is cancelled, yet the same text must already be in amascreen.txt, so the
            ' file is written whether or not the dialog saves.
            Assert.Equal(shown, File.ReadAllText(Path.GetTempPath() & "amascreen.txt"))
            Dim t = host.Transcript()
            ' Counts the "> MD" entries sent after the display: two of them, one for each further
            ' page fetched.
            Assert.Equal(2, t.Substring(t.IndexOf("> PDN/TLONG/")).Split({"> MD"}, StringSplitOptions.None).Length - 1)
        End Using
    End Sub

    <Fact>
    Public Sub Help_shows_the_version_the_Custom_tab_its_message_and_Exit_closes()
        Using host As New TestHost()
            Dim main = host.StartMain()
            Dim ver = LorneZo.My.MyProject.Application.Info.Version.ToString()
            Dim about As String = Nothing, mine As String = Nothing
            ' The handlers are chained: About, then the message box whose text contains "latest
            ' version" (answered Yes), which leads on to dlgUpdate.
            Using drv = New ModalDriver().On(Of LorneZo.dlgAbout)(Sub(f)
                                                                    about = f.lblVer.Text
                                                                    f.btnOK.PerformClick()
                                                                End Sub) _
                                       .OnMessageBox(DialogResult.Yes, "latest version") _
                                       .On(Of LorneZo.dlgUpdate)(Sub(f)
                                                                     mine = f.lblYourVersion.Text
                                                                     f.btnCancel.PerformClick()
                                                                 End Sub)
                main.mnuAboutToolStripMenuItem.PerformClick()
                main.mnuCheckForUpdatesToolStripMenuItem.PerformClick()
                drv.AssertClean()
            End Using
            Assert.Equal("Version " & ver, about)
            Assert.Equal("Your Version " & ver, mine)
            ' With no custom scripts, choosing the Custom tab must put the selection back on the
            ' first tab and explain why in lbErr.
            main.tcMenu.SelectedIndex = 1
            Assert.Equal(0, main.tcMenu.SelectedIndex)
            Assert.Equal("No custom scripts available", main.lbErr.Text)
            main.btnExit.PerformClick()
            ' Either a closed or a hidden window counts as Exit having worked.
            Assert.True(main.IsDisposed OrElse Not main.Visible)
        End Using
    End Sub
End Class
