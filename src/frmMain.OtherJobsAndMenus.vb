Imports System.Diagnostics
Imports System.IO.Stream
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.IO
Imports zalravel
Imports System.ComponentModel
Imports s1aPNR

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'alt script version decs

    ' print stuff
    'End of print stuff

    Private Sub btnFeeMco_Click(sender As Object, e As EventArgs) Handles btnFeeMco.Click
        ' A new clsBkg is created for each run so the fee form starts without values left over
        ' from an earlier job. The form receives that bkg, oMV and DataSet11 before it is shown.
        bkg = New clsBkg
        frmFeeMCO = New frmFeeMCO
        frmFeeMCO.bkg = bkg
        frmFeeMCO.oMV = oMV
        frmFeeMCO.feettsource = Me.DataSet11
        ' ShowMcoFeeDialog hides the main form and blocks until the fee form closes.
        ' CheckMCOFeeResults shows the main form again on every branch, so the main form is
        ' already visible when control returns here.
        ShowMcoFeeDialog()

        ' The Abort test runs after the dialog has closed and the main form has been shown again.
        ' Exiting here has the same effect as reaching End Sub.
        If frmFeeMCO.DialogResult = Windows.Forms.DialogResult.Abort Then
            Exit Sub

        End If
    End Sub

    ''' <summary>
    ''' Hides the main form for the duration of the modal fee form. ShowDialog returns only when
    ''' that form closes, and then its result is checked.
    ''' </summary>
    Private Sub ShowMcoFeeDialog()

        Me.Hide()
        frmFeeMCO.ShowDialog()
        CheckMCOFeeResults()
    End Sub

    ''' <summary>
    ''' All three branches call Me.Show, so Cancel, No, OK, Abort or any other DialogResult returns
    ''' the user to the main menu.
    ''' </summary>
    Private Sub CheckMCOFeeResults()
        If (frmFeeMCO.DialogResult = System.Windows.Forms.DialogResult.Cancel) Then
            Me.Show()
        ElseIf (frmFeeMCO.DialogResult = System.Windows.Forms.DialogResult.No) Then
            Me.Show()
          
        Else

            Me.Show()
        End If
    End Sub

    ''' <summary>
    ''' Part of the dialog chains built from Show... and Check... pairs. Each Show method opens one
    ''' modal form, and its Check method reads DialogResult to choose the next form. The steps are
    ''' nested calls, so the call stack grows with every step until some branch shows the main form.
    ''' </summary>
    Private Sub ShowPrevInvInfoDialog()
        frmPrevInvInfo.ShowDialog()
        CheckPrevInvInfoResults()
    End Sub

    ''' <summary>
    ''' Cancel ends the chain at the main form. No steps back to the invoice type dialog. Any other
    ''' result, such as OK, moves forward to the payment dialog.
    ''' </summary>
    Private Sub CheckPrevInvInfoResults()
        If (frmPrevInvInfo.DialogResult = System.Windows.Forms.DialogResult.Cancel) Then
            Me.Show()
        ElseIf (frmPrevInvInfo.DialogResult = System.Windows.Forms.DialogResult.No) Then
            Me.ShowInvTypeDialog()
        Else
            ShowPaymentDialog()
        End If
    End Sub

    ''' <summary>
    ''' Disables both fee buttons whenever the tab gets focus.
    ''' </summary>
    Private Sub TabFee_GotFocus(sender As Object, e As EventArgs)
        Me.btnFeeSVC.Enabled = False
        Me.btnFeeMco.Enabled = False

    End Sub

    ''' <summary>
    ''' Opens a new host session, retrieves the current record with the "RTY" entry, and writes each
    ''' remark element to debug output as its element number, "/txt-" and its text. Debug.WriteLine
    ''' produces output only in builds where DEBUG is defined.
    ''' </summary>
    Private Sub get_mslines()
        Dim oSess As k1aHostToolKit.HostSession = New k1aHostToolKit.HostSessionClass
        Dim oPNR As PNR = New PNRClass
        Call oPNR.RetrievePNR(oSess, "RTY")
        Debug.WriteLine("New Record")
        Dim oRe As RemarkElement
        Dim iCt As Short = 0
        For Each oRe In oPNR.RemarkElements
            Debug.WriteLine(oRe.ElementNo & "/txt-" & oRe.Text)
            iCt += 1
        Next
        ' Drops the references to the session and record objects once the remarks have been
        ' listed.
        oSess = Nothing
        oPNR = Nothing
    End Sub

    ''' <summary>
    ''' Every GK air run gets a fresh clsBkg, which frmSending and each frmAirGK built in the loop
    ''' share.
    ''' </summary>
    Private Sub btnGkAir_Click(sender As Object, e As EventArgs) Handles btnGkAir.Click
        bkg = New clsBkg
        frmSending.bkg = bkg
        Me.Hide()
        ' A new frmAirGK is built on every pass, but bkg is the same object throughout. Retry
        ' therefore reopens an empty form while anything earlier passes wrote into bkg is kept.
        Do
            frmAirgk = New frmAirGK()
            frmAirgk.bkg = bkg
            frmAirgk.ShowDialog()

            ' Retry loops back to a new form. OK reports success and leaves the loop. Any other
            ' result, such as Cancel or Abort, shows the main form and leaves the handler.
            If frmAirgk.DialogResult = DialogResult.Retry Then 'a calls itself
                Continue Do
            ElseIf frmAirgk.DialogResult = DialogResult.OK Then 'finished
                MsgBox("Air Flights Entered               ", MsgBoxStyle.OkOnly, "Amadues GK Air Script")
                ' When the GK form set AddAcctng, the main form is shown first. PerformClick then
                ' runs btnNonArc's Click handler at once, so that flow follows directly on this
                ' one.
                If frmAirgk.AddAcctng = True Then
                    Me.Show()
                    MsgBox("Calling Non ARC Air Script    ", MsgBoxStyle.OkOnly, "Amadues GK Air Script")
                    btnNonArc.PerformClick()
                Else
                    Me.Show()
                End If
                Exit Do
            Else
                Me.Show()
                Exit Sub 'frmairgk i.e cancel or abort
            End If
        Loop
    End Sub
    'Consolidator
    Private Sub btnConsol_Click(sender As Object, e As EventArgs) Handles btnConsol.Click
        ' Every form used by the consolidator chain is built here and given the same new bkg. A
        ' value one step writes to bkg is therefore visible to the later steps.
        bkg = New clsBkg

        msType = "Consolidator"
        frmInvtype = New frmInvType()
        frmInvcmd = New frmInvCmd()
        frmClientInfo = New frmClientInfo()
        frmDelRmks = New frmDelRmks
        frmConsolidator = New frmConsolidator
        frmConsolidator.vendorsource = Me.DataSet11
        ' The novendors flag is read right after vendorsource is assigned. When it is True the
        ' handler returns before Me.Hide, so the main form stays usable.
        If frmConsolidator.novendors = True Then
            Exit Sub
        Else
            frmConsolidator.ttsource = Me.DataSet11
            frmConsolidator.bkg = bkg
            frmConsolidator.oMV = oMV
            frmDelRmks.bkg = bkg
            frmInvtype.bkg = bkg
            frmClientInfo.bkg = bkg
            frmInvcmd.bkg = bkg
            frmSending.bkg = bkg
            Me.Hide()
            ' The chain begins at the client-options dialog, not at frmConsolidator.
            Me.ShowCliOptsDialog()
        End If
  
    End Sub

    Private Sub ShowConsolidatorDialog()
        frmConsolidator.ShowDialog()
        CheckConsolidatorResults()
    End Sub

    ''' <summary>
    ''' Cancel returns to the main form. No steps back: to the remarks-deletion dialog when
    ''' frmDelRmks.normks is False, otherwise to client info or client options. Any other result
    ''' moves forward to the invoice command dialog.
    ''' </summary>
    Private Sub CheckConsolidatorResults()
        If (frmConsolidator.DialogResult = System.Windows.Forms.DialogResult.Cancel) Then
            Me.Show()
        ElseIf (frmConsolidator.DialogResult = System.Windows.Forms.DialogResult.No) Then
            ' Exit Sub stops the client dialogs from opening as well once the remarks-deletion
            ' chain returns.
            If frmDelRmks.normks = False Then
                ShowDelRmksDialog()
                Exit Sub
            End If
            ' The state of frmCliOpts.rdoEnterClient decides whether stepping back reopens the
            ' client entry form or the client options form.
            If frmCliOpts.rdoEnterClient.Checked = True Then
                ShowClientInfoDialog()
            Else
                ShowCliOptsDialog()
            End If

        Else
         
            ShowInvCmdDialog()
        End If
    End Sub
    ''' <summary>
    ''' The WebBrowser is created locally and is not added to any form's controls here. The page is
    ''' loaded into a control that is never displayed.
    ''' </summary>
    Private Sub ZalraVelToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim x As New WebBrowser
        x.Navigate("http://www.zalravel.com")
    End Sub


    'Hotel
    Private Sub btnHotel_Click(sender As Object, e As EventArgs) Handles btnHotel.Click
        ' The hotel chain runs hotel, then hotel detail, then either invoice command or sending.
        ' msType is set first so later steps can tell which kind of job is running.
        msType = "Hotel"
        frmInvtype = New frmInvType()
        frmClientInfo = New frmClientInfo()
        frmDelRmks = New frmDelRmks
        frmHotel = New frmHotel()
        frmhotDtl = New frmHotDtl
        frmHotSel = New frmHotSel
        frmInvcmd = New frmInvCmd()
        ' frmhotDtl reads DataSet11 as toursource. frmSending also gets oMV here because the
        ' sending step can follow hotel detail directly.
        frmhotDtl.toursource = Me.DataSet11
        bkg = New clsBkg
        frmHotel.bkg = bkg
        frmhotDtl.bkg = bkg
        frmHotSel.bkg = bkg
        frmSending.bkg = bkg
        frmSending.oMV = oMV
        frmInvcmd.bkg = bkg
        frmDelRmks.bkg = bkg
        frmInvtype.bkg = bkg
        frmClientInfo.bkg = bkg
        Me.Hide()
        ShowHotelDialog()

    End Sub

    ''' <summary>
    ''' Reopening this dialog reuses the same frmHotel instance. A form closed after ShowDialog is
    ''' hidden rather than disposed, so going back shows the fields as they were left.
    ''' </summary>
    Private Sub ShowHotelDialog()
        frmHotel.ShowDialog()
        CheckHotelDialog()
    End Sub


    ''' <summary>
    ''' The hotel form is the first step, so both Cancel and No return to the main form. Any other
    ''' result moves on to hotel detail.
    ''' </summary>
    Private Sub CheckHotelDialog()
        If (frmHotel.DialogResult = System.Windows.Forms.DialogResult.Cancel) Then
            Me.Show()
        ElseIf (frmHotel.DialogResult = System.Windows.Forms.DialogResult.No) Then
            Me.Show()
        Else
            ShowHotelDetailDialog()
        End If
    End Sub

    Private Sub ShowHotelDetailDialog()
        frmhotDtl.ShowDialog()
        CheckHotelDetailResults()
    End Sub

    ''' <summary>
    ''' No steps back to the hotel form. A forward result goes to the invoice command dialog when
    ''' frmhotDtl.runinv is True, and straight to sending otherwise.
    ''' </summary>
    Private Sub CheckHotelDetailResults()
        If (frmhotDtl.DialogResult = System.Windows.Forms.DialogResult.Cancel) Then
            Me.Show()
        ElseIf (frmhotDtl.DialogResult = System.Windows.Forms.DialogResult.No) Then
            ShowHotelDialog()
        Else
            If frmhotDtl.runinv = True Then
                ShowInvCmdDialog()
            Else
                ShowSendingDialog()
               
            End If

        End If
    End Sub

    ''' <summary>
    ''' The car chain is a single detail form followed by sending. frmSending and frmInvcmd share
    ''' the new bkg, and frmSending also gets oMV.
    ''' </summary>
    Private Sub btnCar_Click(sender As Object, e As EventArgs) Handles btnCar.Click
        frmCarDtl = New frmCarDtl()
        frmInvcmd = New frmInvCmd()
        bkg = New clsBkg
        frmCarDtl.bkg = bkg
        frmSending.bkg = bkg
        frmSending.oMV = oMV
        frmInvcmd.bkg = bkg
        Me.Hide()
        ShowCarDialog()
        

    End Sub

    Private Sub ShowCarDialog()
        frmCarDtl.ShowDialog()
        CheckCarDialogResults()
    End Sub

    ''' <summary>
    ''' Cancel and No both end at the main form. Only other results, such as OK, go on to sending.
    ''' </summary>
    Private Sub CheckCarDialogResults()
        If (frmCarDtl.DialogResult = System.Windows.Forms.DialogResult.Cancel) Then
            Me.Show()
        ElseIf (frmCarDtl.DialogResult = System.Windows.Forms.DialogResult.No) Then
            Me.Show()
        Else
            ShowSendingDialog()
        End If
    End Sub

    ''' <summary>
    ''' The exchange chain starts with the exchange-remarks deletion dialog and then moves to
    ''' frmExchTrams. Both forms share one new bkg.
    ''' </summary>
    Private Sub btnExchange_Click(sender As Object, e As EventArgs) Handles btnExchange.Click
        msType = "Exchange"
        bkg = New clsBkg
        frmDelExRmks = New frmDelExRmks()
        frmExchTrams = New frmExchTrams()
        frmExchTrams.bkg = bkg
        frmDelExRmks.bkg = bkg
        Me.Hide()
        ShowDelExRmksDialog()
    End Sub

    Private Sub ShowExchTramsDialog()
        frmExchTrams.ShowDialog()
        CheckExchTramsDialogResults()
    End Sub

    ''' <summary>
    ''' OK finishes at the main form. For any other result, a non-empty bkg.g_delCmd sends the user
    ''' back to the remarks deletion dialog; an empty one returns to the main form.
    ''' </summary>
    Private Sub CheckExchTramsDialogResults()
        If (frmExchTrams.DialogResult = DialogResult.OK) Then
            Me.Show()
        ElseIf bkg.g_delCmd <> "" Then
            ShowDelExRmksDialog()
            Exit Sub
        Else
            Me.Show()
        End If
    End Sub

    Private Sub ShowDelExRmksDialog()
        frmDelExRmks.ShowDialog()
        CheckDelExRmksResults()
    End Sub

    ''' <summary>
    ''' Only OK moves on to the exchange form; every other result returns to the main form. Together
    ''' with CheckExchTramsDialogResults, this lets the two forms alternate for as long as g_delCmd
    ''' stays non-empty.
    ''' </summary>
    Private Sub CheckDelExRmksResults()
        If Not (frmDelExRmks.DialogResult = DialogResult.OK) Then
            Me.Show()
        Else
            ShowExchTramsDialog()
        End If
    End Sub
    ''' <summary>
    ''' Captures the text now shown in the host session, following any continuation prompts page by
    ''' page, and writes it to outpath. It then offers the text to frmCapSave.
    ''' </summary>
    Private Sub btnCapture_Click(sender As Object, e As EventArgs) Handles btnCapture.Click
        Dim captext As String = ""
        Dim siabprompt As String
        Dim siabcmd As String = ""
        Dim newCmds As String = ""
        ' capsuccess is reset first so that an empty or failed capture leaves it False.
        capsuccess = False
        ' Opening with append False truncates outpath on every capture, even when nothing ends up
        ' being written.
        Dim tofile As New StreamWriter(outpath, False)
        ' A new session is opened, and LastResponse supplies the screen already displayed; no
        ' command is sent before the first read.
        oSess = New k1aHostToolKit.HostSessionClass
        oResp = oSess.LastResponse

        'this part checks for a siab command
        Try
            ' An empty response skips all capture work, leaving an empty file and capsuccess
            ' False.
            If oResp.Text.Length > 0 Then
                Do
                    If InStr(oResp.Text, ">MD", CompareMethod.Binary) > 0 Then
                        siabprompt = ">MD"
                    ElseIf InStr(oResp.Text, ")>", CompareMethod.Binary) > 0 Then
                        siabprompt = ")>"
                    Else : siabprompt = ""
                    End If
                    If siabprompt = "" Then Exit Do

                    captext = captext & oResp.Text.Replace(siabprompt, "")

                    siabcmd = Trim(oResp.GetLineFromBuffer(22))
                    oSess.Send("MD", True)
                    oResp = oSess.LastResponse
                Loop

                ' Non-empty captext means at least one prompted page was seen, so the final page
                ' still has to be appended.
                If captext.Length > 0 Then
                    If (InStr(oResp.Text, siabcmd, CompareMethod.Binary) > 0) Then 'find the command name to get the next command from last response
                        ' Keeps only the text after siabcmd in the final page. With rtlen 100, l
                        ' 10 and cmdlen 5, Mid starts at 17 with length 82, so characters 17 to 98
                        ' are kept. Everything up to character 16 and the last two characters are
                        ' dropped. If the computed length is negative, Mid throws and the Catch
                        ' below reports it.
                        Dim l As Integer = InStr(oResp.Text, siabcmd, CompareMethod.Binary)
                        Dim cmdlen As Integer = Len(siabcmd)
                        Dim rtlen As Integer = Len(oResp.Text)
                        newCmds = Mid(oResp.Text, l + cmdlen + 2, rtlen - (l + cmdlen + 3))

                        ' Before the tail is appended, the last two characters of captext are
                        ' removed and every ">" is stripped from the tail. Mid is 1-based, so a
                        ' length of Len - 2 ends two characters short.
                        captext = Mid(captext, 1, Len(captext) - 2) & newCmds.Replace(">", "")
                    Else
                        captext = Mid(captext, 1, Len(captext) - 2) & oResp.Text.Replace(">", "")
                    End If
                    capsuccess = True
                    tofile.Write(captext)
                Else
                    ' this is for recap only command
                    If oResp.Text <> "" Then
                        captext = oResp.Text.Replace(">", "")
                        tofile.Write(captext)
                        capsuccess = True
                    End If

                End If

                ' The writer is closed before frmCapSave receives outpath, so the captured text is
                ' flushed to the file before the save form can use it.
                If captext.Length > 0 Then
                    frmCapSave = New frmCapSave
                    frmCapSave.captext = captext
                    frmCapSave.tmpfile = outpath
                    tofile.Close()
                    Me.Hide()
                    frmCapSave.ShowDialog()
                    Me.Show()
                End If

            End If

        Catch ex As Exception
            ' Any exception, whether from the session, string handling or file output, is
            ' reported. Execution still reaches the cleanup below.
            MsgBox("Capture Failed. " & ex.Message)
        End Try
        ' Close runs on every path, including after the earlier Close. A second Close on a
        ' StreamWriter does nothing.
        tofile.Close()
        oSess = Nothing
        oResp = Nothing

    End Sub
    ''' <summary>
    ''' PrintFont and FiletoPrint are shared with pd_PrintPage, so both must be set before pd.Print
    ''' raises PrintPage once per page. Finally closes the reader even when printing throws.
    ''' </summary>
    Private Sub PrintIt()
        ' make a few settings
        PrintFont = New System.Drawing.Font("Courier New", 10)
        ' Start reading the file.
        FiletoPrint = New StreamReader(outpath)
        Try
            pd.Print()
        Finally
            ' Close the file.
            FiletoPrint.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Each call continues reading FiletoPrint from where the previous page stopped, so the
    ''' reader's position is the only state carried between pages.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, _
                             ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pd.PrintPage
        ' The PrintPage event is raised for each page to be printed.

        Dim linesPerPage As Single = 0
        Dim yPos As Single = 0
        Dim count As Integer = 0
        ' leftMargin and topMargin stay 0, so text is drawn from the page origin. MarginBounds is
        ' used only to work out how many lines fit.
        Dim leftMargin As Single = 0
        Dim topMargin As Single = 0
        Dim line As String = Nothing

        ' linesPerPage is the margin height divided by the font's line height. A height of 900
        ' with a line height of 18 gives 50, so lines with count 0 to 49 are printed. A fraction
        ' such as 50.5 allows one extra line, because count is compared with a Single.
        Try
            ' Portrait print
            e.PageSettings.Landscape = False

            ' Get the number of lines the printer can print on each sheet.
            linesPerPage = e.MarginBounds.Height / PrintFont.GetHeight(e.Graphics)

            ' Print each line from the file.
            While count < linesPerPage
                ' ReadLine returns Nothing at the end of the file. That ends the page and also
                ' leaves line Nothing for the HasMorePages test.
                line = FiletoPrint.ReadLine()
                If line Is Nothing Then
                    Exit While
                End If
                ' Lines are spaced by the font height, so with a height of 18 the third line
                ' (count 2) is drawn at y 36.
                yPos = topMargin + count * PrintFont.GetHeight(e.Graphics)

                ' Draw the string on the page.
                e.Graphics.DrawString(line, PrintFont, Brushes.Black, leftMargin, yPos, New StringFormat())
                count += 1

            End While

            ' bring page forward till end of data
            If Not (line Is Nothing) Then ' this is the reason for the HasMorePages event
                ' HasMorePages is set only when the last read returned text. If the file ends
                ' exactly on the last line of a page, one more PrintPage call follows and prints
                ' nothing.
                e.HasMorePages = True
            End If

        Catch ex As Exception
            ' An exception leaves HasMorePages at its default of False, so the print job ends
            ' after this page.
            MsgBox("Printing Failed. " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Acts only while the label is shown as a link. The user is warned, GetUpdate starts the
    ''' installer download, the link is marked visited, and End then terminates the program at once.
    ''' </summary>
    Private Sub ToolStripStatusLabel5_Click(sender As Object, e As EventArgs) Handles ToolStripStatusLabel5.Click
        If ToolStripStatusLabel5.IsLink Then
            Try
                ' change the link color to the LinkVisited color after successfully upgrading
                MsgBox("This will close LorneZo before upgrading")
                GetUpdate()
                ToolStripStatusLabel5.LinkVisited = True
                End
            Catch ex As Exception
                ' Any exception from starting the download is reported here instead of ending the
                ' program.
                MessageBox.Show("Unable to upgrade. Contact Renviria Consulting")
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Passing an address to Process.Start lets the shell open it with the default handler for that
    ''' kind of address.
    ''' </summary>
    Public Sub GetUpdate()
        Process.Start("https://www.zalravel.com/files/Amadeus/install/ts-setup.exe")
    End Sub

    Private Sub mnuContentsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles mnuContentsToolStripMenuItem.Click


    End Sub

    ''' <summary>
    ''' Close raises the form's closing events, unlike the End statement used by the update paths.
    ''' </summary>
    Private Sub mnuExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles mnuExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The main form is hidden while Refresh_XML runs and shown again when it returns.
    ''' </summary>
    Private Sub mnuRefreshToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles mnuRefreshToolStripMenuItem.Click
        Me.Refresh()
        Me.Hide()
        Refresh_XML()
        Me.Show()
    End Sub

    ''' <summary>
    ''' Every vendor menu handler follows this pattern. It builds an add, modify or delete form,
    ''' passes oMV and a ventype table name, hides the main form, shows the form modally, runs
    ''' CheckVendorResults and shows the main form again. Only the form type and the ventype string
    ''' differ.
    ''' </summary>
    Private Sub CruiseLinesToolStripMIAdd_Click(sender As Object, e As EventArgs) Handles mnuVACruiseLinesToolStripMIAdd.Click
        Dim frmAdd As New frmVendorAdd
        frmAdd.oMV = oMV
        frmAdd.ventype = "TCRUISE"
        Me.Hide()
        frmAdd.ShowDialog()
        CheckVendorResults()
        Me.Show()
    End Sub

    ''' <summary>
    ''' Modify form for the "TCRUISE" table. CheckVendorResults runs before Me.Show, so it sees the
    ''' closed form's outcome while the main form is still hidden.
    ''' </summary>
    Private Sub CruiseLinesToolStripMIMod_Click(sender As Object, e As EventArgs) Handles mnuVMCruiseLinesToolStripMIMod.Click
        Dim frmMod As New frmVendorMod
        frmMod.oMV = oMV
        frmMod.ventype = "TCRUISE"
        Me.Hide()
        frmMod.ShowDialog()
        CheckVendorResults()
        Me.Show()
    End Sub

    Private Sub CruiseLinesToolStripMIDel_Click(sender As Object, e As EventArgs) Handles mnuVDCruiseLinesToolStripMIDel.Click
        Dim frmDel As New frmVendorDel
        frmDel.oMV = oMV
        frmDel.ventype = "TCRUISE"
        Me.Hide()
        frmDel.ShowDialog()
        CheckVendorResults()
        Me.Show()
    End Sub

    ''' <summary>
    ''' Adding a ship uses frmShipAdd, which takes DataSet11 as cruisesource instead of oMV and a
    ''' ventype. Modifying and deleting ships use the generic vendor forms with "TSHIPS".
    ''' </summary>
    Private Sub CruiseShipsToolStripMIAdd_Click(sender As Object, e As EventArgs) Handles mnuVACruiseShipsToolStripMIAdd.Click
        Dim frmAdd As New frmShipAdd
        frmAdd.cruisesource = Me.DataSet11
        Me.Hide()
        frmAdd.ShowDialog()
        CheckVendorResults()
        Me.Show()
    End Sub

    Private Sub CruiseShipsToolStripMIMod_Click(sender As Object, e As EventArgs) Handles mnuVMCruiseShipsToolStripMIMod.Click
        Dim frmMod As New frmVendorMod
        frmMod.oMV = oMV
        frmMod.ventype = "TSHIPS"
        Me.Hide()
        frmMod.ShowDialog()
        CheckVendorResults()
        Me.Show()
    End Sub

    Private Sub CruiseShipsToolStripMIDel_Click(sender As Object, e As EventArgs) Handles mnuVDCruiseShipsToolStripMIDel.Click
        Dim frmDel As New frmVendorDel
        frmDel.oMV = oMV
        frmDel.ventype = "TSHIPS"
        Me.Hide()
        frmDel.ShowDialog()
        CheckVendorResults()
        Me.Show()
    End Sub

    ''' <summary>
    ''' Tour vendor entries go to the "TTOUR" table through the generic add form.
    ''' </summary>
    Private Sub TourVendorsToolStripMIAdd_Click(sender As Object, e As EventArgs) Handles mnuVATourVendorsToolStripMIAdd.Click
        Dim frmAdd As New frmVendorAdd
        frmAdd.oMV = oMV
        frmAdd.ventype = "TTOUR"
        Me.Hide()
        frmAdd.ShowDialog()
        CheckVendorResults()
        Me.Show()
    End Sub

    Private Sub TourVendorsToolStripMIMod_Click(sender As Object, e As EventArgs) Handles mnuVMTourVendorsToolStripMIMod.Click
        Dim frmMod As New frmVendorMod
        frmMod.oMV = oMV
        frmMod.ventype = "TTOUR"
        Me.Hide()
        frmMod.ShowDialog()
        CheckVendorResults()
        Me.Show()
    End Sub

    Private Sub TourVendorsToolStripMIDel_Click(sender As Object, e As EventArgs) Handles mnuVDTourVendorsToolStripMIDel.Click
        Dim frmDel As New frmVendorDel
        frmDel.oMV = oMV
        frmDel.ventype = "TTOUR"
        Me.Hide()
        frmDel.ShowDialog()
        CheckVendorResults()
        Me.Show()
    End Sub

    ''' <summary>
    ''' Non-ARC air vendors use the "TNONARC" table in all three of their handlers.
    ''' </summary>
    Private Sub NonARCAirToolStripMIAdd_Click(sender As Object, e As EventArgs) Handles mnuVANonARCAirToolStripMIAdd.Click
        Dim frmAdd As New frmVendorAdd
        frmAdd.oMV = oMV
        frmAdd.ventype = "TNONARC"
        Me.Hide()
        frmAdd.ShowDialog()
        CheckVendorResults()
        Me.Show()
    End Sub

    Private Sub NonARCAirToolStripMIMod_Click(sender As Object, e As EventArgs) Handles mnuVMNonARCAirToolStripMIMod.Click
        Dim frmMod As New frmVendorMod
        frmMod.oMV = oMV
        frmMod.ventype = "TNONARC"
        Me.Hide()
        frmMod.ShowDialog()
        CheckVendorResults()
        Me.Show()
    End Sub

    Private Sub NonARCAirToolStripMIDel_Click(sender As Object, e As EventArgs) Handles mnuVDNonARCAirToolStripMIDel.Click
        Dim frmDel As New frmVendorDel
        frmDel.oMV = oMV
        frmDel.ventype = "TNONARC"
        Me.Hide()
        frmDel.ShowDialog()
        CheckVendorResults()
        Me.Show()
    End Sub

    ''' <summary>
    ''' Insurance vendors use the "TINSURE" table.
    ''' </summary>
    Private Sub InsuranceToolStripMIAdd_Click(sender As Object, e As EventArgs) Handles mnuVAInsuranceToolStripMIAdd.Click
        Dim frmAdd As New frmVendorAdd
        frmAdd.oMV = oMV
        frmAdd.ventype = "TINSURE"
        Me.Hide()
        frmAdd.ShowDialog()
        CheckVendorResults()
        Me.Show()
    End Sub

    Private Sub InsuranceToolStripMIMod_Click(sender As Object, e As EventArgs) Handles mnuVMInsuranceToolStripMIMod.Click
        Dim frmMod As New frmVendorMod
        frmMod.oMV = oMV
        frmMod.ventype = "TINSURE"
        Me.Hide()
        frmMod.ShowDialog()
        CheckVendorResults()
        Me.Show()
    End Sub

    Private Sub InsuranceToolStripMIDel_Click(sender As Object, e As EventArgs) Handles mnuVDInsuranceToolStripMIDel.Click
        Dim frmDel As New frmVendorDel
        frmDel.oMV = oMV
        frmDel.ventype = "TINSURE"
        Me.Hide()
        frmDel.ShowDialog()
        CheckVendorResults()
        Me.Show()
    End Sub

    ''' <summary>
    ''' Consolidator vendors use "TCONSOL". These are the entries frmConsolidator checks through
    ''' novendors before the consolidator job can start.
    ''' </summary>
    Private Sub ConsolidatorToolStripMIAdd_Click(sender As Object, e As EventArgs) Handles mnuVAConsolidatorToolStripMIAdd.Click
        Dim frmAdd As New frmVendorAdd
        frmAdd.oMV = oMV
        frmAdd.ventype = "TCONSOL"
        Me.Hide()
        frmAdd.ShowDialog()
        CheckVendorResults()
        Me.Show()
    End Sub

    Private Sub ConsolidatorToolStripMIMod_Click(sender As Object, e As EventArgs) Handles mnuVMConsolidatorToolStripMIMod.Click
        Dim frmMod As New frmVendorMod
        frmMod.oMV = oMV
        frmMod.ventype = "TCONSOL"
        Me.Hide()
        frmMod.ShowDialog()
        CheckVendorResults()
        Me.Show()
    End Sub

    Private Sub ConsolidatorToolStripMIDel_Click(sender As Object, e As EventArgs) Handles mnuVDConsolidatorToolStripMIDel.Click
        Dim frmDel As New frmVendorDel
        frmDel.oMV = oMV
        frmDel.ventype = "TCONSOL"
        Me.Hide()
        frmDel.ShowDialog()
        CheckVendorResults()
        Me.Show()
    End Sub


    ''' <summary>
    ''' Fare codes share the vendor forms with ventype "TFARECODES". btnFareSave_Click refuses to
    ''' start while none exist.
    ''' </summary>
    Private Sub mnuFareCodeAdd_Click(sender As Object, e As EventArgs) Handles mnuFareCodeAdd.Click
        Dim frmAdd As New frmVendorAdd
        frmAdd.oMV = oMV
        frmAdd.ventype = "TFARECODES"
        Me.Hide()
        frmAdd.ShowDialog()
        CheckVendorResults()
        Me.Show()
    End Sub

    Private Sub mnuFareCodeMod_Click(sender As Object, e As EventArgs) Handles mnuFareCodeMod.Click
        Dim frmMod As New frmVendorMod
        frmMod.oMV = oMV
        frmMod.ventype = "TFARECODES"
        Me.Hide()
        frmMod.ShowDialog()
        CheckVendorResults()
        Me.Show()
    End Sub

    Private Sub mnuFareCodeDel_Click(sender As Object, e As EventArgs) Handles mnuFareCodeDel.Click
        Dim frmDel As New frmVendorDel
        frmDel.oMV = oMV
        frmDel.ventype = "TFARECODES"
        Me.Hide()
        frmDel.ShowDialog()
        CheckVendorResults()
        Me.Show()
    End Sub

    ''' <summary>
    ''' Service fee vendors use the "TFEEVENDORS" table.
    ''' </summary>
    Private Sub mnuVAServiceFeeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles mnuVAServiceFeeToolStripMenuItem.Click
        Dim frmAdd As New frmVendorAdd
        frmAdd.oMV = oMV
        frmAdd.ventype = "TFEEVENDORS"
        Me.Hide()
        frmAdd.ShowDialog()
        CheckVendorResults()
        Me.Show()
    End Sub

    Private Sub mnuVMServiceFeeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles mnuVMServiceFeeToolStripMenuItem.Click
        Dim frmMod As New frmVendorMod
        frmMod.oMV = oMV
        frmMod.ventype = "TFEEVENDORS"
        Me.Hide()
        frmMod.ShowDialog()
        CheckVendorResults()
        Me.Show()
    End Sub

    Private Sub mnuVDServiceFeeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles mnuVDServiceFeeToolStripMenuItem.Click
        Dim frmDel As New frmVendorDel
        frmDel.oMV = oMV
        frmDel.ventype = "TFEEVENDORS"
        Me.Hide()
        frmDel.ShowDialog()
        CheckVendorResults()
        Me.Show()
    End Sub

    ''' <summary>
    ''' When vernum is below releasenum, dlgUpdate is offered directly. Otherwise the user is told
    ''' the program is current and may continue anyway. In both paths, OK from dlgUpdate ends the
    ''' program with End, No returns, and any other result falls through with nothing done.
    ''' </summary>
    Private Sub mnuCheckForUpdatesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles mnuCheckForUpdatesToolStripMenuItem.Click
        Try
            If vernum < releasenum Then
                Dim frmup As New dlgUpdate
                ' check if the version is updated. If not, ask to update
                frmup.myver = version
                frmup.curver = releasedversion
                frmup.ShowDialog()
                If frmup.DialogResult = DialogResult.No Then Exit Sub
                If frmup.DialogResult = DialogResult.No Then MsgBox("Update was Unsuccessful") : Exit Sub

                ' End stops the process at once without raising form closing events.
                If frmup.DialogResult = DialogResult.OK Then
                    End
                End If
            Else
                Dim result As MsgBoxResult
                result = MsgBox("You are running the latest version! Continue anyway?", MsgBoxStyle.YesNo, "Updates")
                If result = MsgBoxResult.Yes Then
                    Dim frmup As New dlgUpdate
                    ' check if the version is updated. If not, ask to update
                    frmup.myver = version
                    frmup.curver = releasedversion
                    frmup.ShowDialog()
                    If frmup.DialogResult = DialogResult.No Then Exit Sub
                    If frmup.DialogResult = DialogResult.No Then MsgBox("Update was Unsuccessful") : Exit Sub

                    If frmup.DialogResult = DialogResult.OK Then
                        End
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any exception while comparing versions or showing the dialog is reported the same
            ' way.
            MsgBox("Update was Unsuccessful")
        End Try
    End Sub
    Private Sub Read_PV_Screen()

    End Sub

    ''' <summary>
    ''' The fare savings chain starts at the remarks deletion dialog. frmFareSave, frmFarSavP,
    ''' frmDelRmks and frmSending all share one new bkg.
    ''' </summary>
    Private Sub btnFareSave_Click(sender As Object, e As EventArgs) Handles btnFareSave.Click
        msType = "FareSave"
        bkg = New clsBkg
        frmFareSave = New frmFareSave
        frmFarSavP = New frmFarSavP
        frmFarSavP.bkg = bkg
        frmFareSave = New frmFareSave
        frmFareSave.bkg = bkg
        frmFareSave.omv = oMV
        frmDelRmks = New frmDelRmks
        frmDelRmks.bkg = bkg
        frmSending.bkg = bkg
        ' The same DataSet11 is passed to frmFareSave as DataSet1 and is also used as its
        ' farecodes source.
        frmFareSave.DataSet1 = Me.DataSet11
        frmFareSave.farecodes = frmFareSave.DataSet1
        ' With no fare codes, the message tells the user where to add them, and the handler
        ' returns before the main form is hidden.
        If frmFareSave.novendors Then
            MsgBox("No Fare Codes found. Add Fare Savings Codes" & vbCrLf & "In Tools,Fare Codes and Try again")
            Exit Sub
        Else
            Me.Hide()
            ShowDelRmksDialog()
        End If
       
    End Sub

    Private Sub ShowFarePricingDialog()
        frmFarSavP.ShowDialog()
        CheckFarePriceDialogResults()
    End Sub

    ''' <summary>
    ''' Only OK moves from pricing to the fare savings form; every other result returns to the main
    ''' form.
    ''' </summary>
    Private Sub CheckFarePriceDialogResults()
        If Not (frmFarSavP.DialogResult = Windows.Forms.DialogResult.OK) Then
            Me.Show()
        Else
            ShowFareSaveDialog()
        End If
    End Sub

    Private Sub ShowFareSaveDialog()
        frmFareSave.ShowDialog()
        CheckFareSaveResults()
    End Sub

    ''' <summary>
    ''' Cancel ends the chain. No steps back to fare pricing. Any other result goes to sending,
    ''' after which CheckSendingResults is called here.
    ''' </summary>
    Private Sub CheckFareSaveResults()
        If (frmFareSave.DialogResult = Windows.Forms.DialogResult.Cancel) Then
            Me.Show()
        ElseIf (frmFareSave.DialogResult = Windows.Forms.DialogResult.No) Then
            ShowFarePricingDialog()
        Else
            ShowSendingDialog()
            CheckSendingResults()
        End If
    End Sub

    ''' <summary>
    ''' The limo chain presets bkg.invtype to "Full" before any dialog runs. It then starts at the
    ''' remarks deletion dialog.
    ''' </summary>
    Private Sub btnLimo_Click(sender As Object, e As EventArgs) Handles btnLimo.Click
        msType = "Limo"
        bkg = New clsBkg
        bkg.invtype = "Full"
        frmInvcmd = New frmInvCmd
        frmpayment = New frmPayment
        frmLimo = New frmLimo()
        frmLimo.omv = oMV
        frmDelRmks = New frmDelRmks
        frmLimo.limosource = Me.DataSet11
        frmDelRmks.bkg = bkg
        frmpayment.bkg = bkg
        frmLimo.bkg = bkg
        frmInvcmd.bkg = bkg
        frmSending.bkg = bkg
        Me.Hide()

        ShowDelRmksDialog()

    End Sub

    Private Sub ShowLimoDialog()
        frmLimo.ShowDialog()
        CheckLimoResults()
    End Sub

    ''' <summary>
    ''' Only OK goes on to the invoice command dialog. Me.Show then runs after that chain returns,
    ''' so the main form is visible whichever way the later steps ended.
    ''' </summary>
    Private Sub CheckLimoResults()
        If Not (frmLimo.DialogResult = Windows.Forms.DialogResult.OK) Then
            Me.Show()
        Else

            ShowInvCmdDialog()
            Me.Show()

        End If
    End Sub

    Private Sub ShowMiscDialog()
        frmMisc.ShowDialog()
        CheckMiscResults()
    End Sub

    ''' <summary>
    ''' Cancel and Abort return to the main form, and No steps back to the invoice type dialog. Any
    ''' other result moves on to the price dialog.
    ''' </summary>
    Private Sub CheckMiscResults()
        If (frmMisc.DialogResult = Windows.Forms.DialogResult.Cancel) Then
            Me.Show()
        ElseIf (frmMisc.DialogResult = Windows.Forms.DialogResult.No) Then
            Me.ShowInvTypeDialog()
        ElseIf (frmMisc.DialogResult = Windows.Forms.DialogResult.Abort) Then
           
            Me.Show()
        Else

            Me.ShowPricedialog()
        End If
    End Sub

    ''' <summary>
    ''' Any tab other than the first is switched straight back to tab 0, and a message is shown for
    ''' four seconds.
    ''' </summary>
    Private Sub tcMenu_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tcMenu.SelectedIndexChanged

        If tcMenu.SelectedIndex <> 0 Then
            tcMenu.SelectTab(0)
            ' Timer1 handles Tick through Handles, so assigning a new Timer to it attaches
            ' Timer1_Tick to the new instance automatically.
            Timer1 = New Timer()
            Timer1.Enabled = True
            Timer1.Interval = 4000 ' 4 seconds
            lbErr.Text = "No custom scripts available"
            Timer1.Start()
        End If

    End Sub
    ''' <summary>
    ''' Runs once per message. It clears the label, then stops and disposes the timer so it cannot
    ''' fire again.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        lbErr.Text = ""
        Timer1.Stop()
        Timer1.Dispose()
    End Sub

    ''' <summary>
    ''' Enters a retention segment for the home city on the date the agent gives; the date offered is
    ''' defaultretentiondays from today.
    ''' </summary>
    Private Sub btnRetention_Click(sender As Object, e As EventArgs) Handles btnRetention.Click
        ' frmGenReq is reused as a one-field prompt by setting its caption, label text and default
        ' value here.
        Dim frmRetDate As New frmGenReq
        Dim retDate As Date
        frmRetDate.Text = "Retention Segment"
        frmRetDate.lblInfo.Text = "Retention Date (DDMMMYY)"
        ' Format uses the current culture's month names, while the parse below uses invariant
        ' names. Month-name parsing ignores case, so the upper-cased default is accepted.
        frmRetDate.txtInfo.Text = UCase(Format(Today.AddDays(oMV.defaultretentiondays), "ddMMMyy"))
        ' Cancel or any other non-OK close leaves without sending anything. An unparsable entry
        ' shows an error and reopens the same form with its text kept, until a valid date is
        ' given.
        Do
            If frmRetDate.ShowDialog() <> DialogResult.OK Then Exit Sub
            If Date.TryParseExact(frmRetDate.geninfo, "ddMMMyy", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, retDate) Then Exit Do
            frmRetDate.lblErr.Text = "Retention Date is Required"
        Loop
        oSess = New k1aHostToolKit.HostSessionClass
        ' The entry is "RU1AHK1", then oMV.HomeCity, then the day and upper-case invariant month
        ' of retDate, then "/RETENTION". The year entered is not part of the command.
        oResp = oSess.Send("RU1AHK1" & oMV.HomeCity & UCase(retDate.ToString("ddMMM", Globalization.CultureInfo.InvariantCulture)) & "/RETENTION", True)
        ' A response containing "RP/" is taken as success and nothing is shown. Any other response
        ' is displayed to the user as it stands.
        If InStr(oResp.Text, "RP/") = 0 Then MsgBox(oResp.Text, , "Retention Segment")
        oSess = Nothing
    End Sub

#Region "Componet Designer"

#End Region

End Class
