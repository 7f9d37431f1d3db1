Imports AppForms = LorneZo.My.MyProject

''' <summary>clsBkg.send and Send_NoEnter, run by frmSending as every invoicing job ends.</summary>
Public Class SendTests

    ''' <summary>A clsBkg filled as the Cruise chain fills it.</summary>
    Private Shared Function CruiseBkg() As LorneZo.clsBkg
        Dim bkg As New LorneZo.clsBkg
        bkg.g_delCmd = "XE5"
        bkg.g_cruMisCmd = "RU1AHK2MIA15JAN*CRUISE/7 night cruise on SUNWAVE CRUISES"
        bkg.g_cruCmd = "RIIConfirmation number is AB12;RIICabin number is 8123;"
        bkg.g_priCmd = "RIA2000.00-MCruise Total;"
        bkg.g_payCmd = "RM*MS91S *RMCruise *VCSWC *TT4 *TF500.00;RIA -500.00-MDeposit Paid by CHECK;RIU CHECK ;"
        bkg.g_InvCmd = "INVJ"
        Return bkg
    End Function

    ''' <summary>
    ''' Shows frmSending over bkg; the driver clicks OK as soon as the form appears and, when an
    ''' answer is given, also answers a message box whose text contains "did not take". AssertClean
    ''' is called after ShowDialog returns and before the driver is disposed.
    ''' </summary>
    Private Shared Sub Sending(bkg As LorneZo.clsBkg, Optional answer As DialogResult = DialogResult.None)
        Dim frm = AppForms.Forms.frmSending
        frm.bkg = bkg
        Using drv = New ModalDriver(20).On(Of LorneZo.frmSending)(Sub(f) f.btnOk.PerformClick())
            If answer <> DialogResult.None Then drv.OnMessageBox(answer, "did not take")
            frm.ShowDialog()
            drv.AssertClean()
        End Using
    End Sub

    ''' <summary>
    ''' Drops transcript lines that start with "[" so only entries remain: "&gt; " marks an entered
    ''' line and "~ " marks text typed but not entered.
    ''' </summary>
    Private Shared Function Entries(host As TestHost) As String()
        Return host.TranscriptLines().
            Where(Function(l) Not l.StartsWith("[")).ToArray()
    End Function

    <Fact>
    Public Sub Cruise_entries_then_RF_and_ER_reach_the_PNR_in_order()
        Using host As New TestHost()
            Sending(CruiseBkg())
            ' RT comes before every booking command, and each command is sent as one entry exactly
            ' as stored. RF and ER go together as one entry, and the invoice is the last entry.
            Assert.Equal({"> RT", "> XE5", "> RU1AHK2MIA15JAN*CRUISE/7 night cruise on SUNWAVE CRUISES",
                          "> RIIConfirmation number is AB12;RIICabin number is 8123;", "> RIA2000.00-MCruise Total;",
                          "> RM*MS91S *RMCruise *VCSWC *TT4 *TF500.00;RIA -500.00-MDeposit Paid by CHECK;RIU CHECK ;",
                          "> RFLORNEZO;ER", "> INVJ"}, Entries(host))
            Dim pnr = host.Pnr()
            Assert.DoesNotContain("AP MIA", pnr)
            Assert.Contains("RII Confirmation number is AB12", pnr)
            Assert.Contains("RM *MS91S *RMCruise", pnr)
            ' The price remark must sit before the deposit line in the PNR text, so the order of
            ' the commands is kept in the record.
            Assert.True(pnr.IndexOf("RIA 2000.00") < pnr.IndexOf("-500.00-MDeposit"))
        End Using
    End Sub

    ''' <summary>
    ''' Three invoice choices: an empty one sends nothing after RF;ER, and "JustEnd" sends neither
    ''' RF;ER nor an invoice, so the payment command is last. Any other text is entered as the
    ''' invoice.
    ''' </summary>
    <Theory>
    <InlineData("", "> RFLORNEZO;ER")>
    <InlineData("JustEnd", "> RM*MS91S *RMCruise *VCSWC *TT4 *TF500.00;RIA -500.00-MDeposit Paid by CHECK;RIU CHECK ;")>
    <InlineData("INEJ/NoFare", "> INEJ/NoFare")>
    Public Sub Each_invoice_choice_ends_the_entries(invoice As String, last As String)
        Using host As New TestHost()
            Dim bkg = CruiseBkg()
            bkg.g_InvCmd = invoice
            Sending(bkg)
            Assert.Equal(last, Entries(host).Last())
            ' Only "JustEnd" leaves the PNR without the confirmation remark; with the other two
            ' choices the remarks are stored.
            Assert.Equal(invoice <> "JustEnd", host.Pnr().Contains("RII Confirmation"))
        End Using
    End Sub

    <Fact>
    Public Sub A_PNR_without_ticketing_gets_TKTL_before_the_ER()
        Using host As New TestHost()
            ' Removing every line that contains "TK OK" from the sample pnr.txt leaves a PNR with
            ' no ticketing element.
            File.WriteAllLines(Path.Combine(host.Dir, "pnr.txt"),
                               File.ReadAllLines(Path.Combine(host.Dir, "pnr.txt")).Where(Function(l) Not l.Contains("TK OK")))
            Sending(CruiseBkg())
            Dim tktl = "> TKTL" & UCase(Format(Today, "ddMMM"))
            ' Skip(6) passes RT and the five booking commands, so TKTL must come right after
            ' payment and before RF;ER.
            Assert.Equal({tktl, "> RFLORNEZO;ER", "> INVJ"}, Entries(host).Skip(6))
            ' The terminal stores the entry with a space, as "TK TL".
            Assert.Contains("TK TL" & UCase(Format(Today, "ddMMM")), host.Pnr())
        End Using
    End Sub

    <Fact>
    Public Sub Leave_on_screen_types_the_invoice_without_entering_it()
        Using host As New TestHost()
            Dim bkg = CruiseBkg()
            ' With DoNotEnter the invoice is typed ("~") rather than entered, and the job is not
            ' marked complete. The remarks still reach the PNR because RF;ER was entered.
            bkg.DoNotEnter = True
            Sending(bkg)
            Assert.Equal({"> RFLORNEZO;ER", "~ INVJ"}, Entries(host).Skip(6))
            Assert.False(bkg.trancompleted)
            Assert.Contains("RM *MS91S", host.Pnr())
        End Using
    End Sub

    <Fact>
    Public Sub An_entry_the_terminal_rejects_stops_before_the_ER()
        Using host As New TestHost()
            Dim before = host.Pnr()
            Dim bkg = CruiseBkg()
            ' The test terminal rejects XE99, and the "did not take" message is answered with OK.
            bkg.g_delCmd = "XE99"
            Sending(bkg, DialogResult.OK)
            ' Nothing after the rejected entry is sent, not even RF;ER, so the PNR is unchanged.
            Assert.Equal({"> RT", "> XE99"}, Entries(host))
            Assert.Equal(before, host.Pnr())
            Assert.False(bkg.trancompleted)
        End Using
    End Sub
End Class
