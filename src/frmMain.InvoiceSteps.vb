' Runs the invoice wizard as a chain of modal dialogs, and loads the host's travel-type list into
' DataSet11. Each Show*Dialog method opens one form with ShowDialog and then calls its Check*
' partner, which reads that form's DialogResult. Cancel returns to the main window, No steps back
' to an earlier dialog, and any other result moves forward. The next step is picked from msType
' and bkg.invtype. The steps call each other directly, so the call stack grows with every step
' until one of them shows the main window. btnCruise_Click must run before the cruise steps,
' because it builds the bkg object and the form instances that those steps read.
Imports k1aHostToolKit
Imports k1aHostConstantsLib

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub Get_TravelTypes()
        Dim TmpStr As String
        Dim TmpStar As String
        Dim tc As String
        Dim td As String
        Dim nxts As String = ""
        Dim lstt As String = ""
        Dim prevTxt As String = ""
        ' Every table in the dataset is emptied before the reload, so a failed or empty host reply
        ' leaves TravelTypes with no rows.
        DataSet11.Clear()
        DataSet11.EnforceConstraints = True


        ' When oMV.useholvendors is set, the query is prefixed with the home office and a slash,
        ' so the list is read from that office instead.
        If oMV.useholvendors = True Then
            TmpStar = oMV.HomeOffice & "/"
        Else
            TmpStar = ""
        End If

        oSess = New HostSession
        oSess.SendSpecialKey(322)
        oResp = oSess.Send("PDN/" & TmpStar & "TTRAVELTYPES/,NOT/T")
        ' The sub returns here with the dataset already cleared, so CheckInvTypeResult will find
        ' no name to look up.
        If InStr(1, oResp.Text, "NO COMPANY PROFILE FOUND") <> 0 Then
            Exit Sub
        End If
        lstt = ""
        nxts = ""
        Dim pj As Integer
        Dim i As Short
        pj = 0
        Dim j As Short
        j = 0
        Do
            ' The first pass parses the reply to the initial query. Each later pass requests the
            ' next page by sending "MD" in the same session.
            If pj > 0 Then
                oResp = oSess.Send("MD")
            End If
            j = 0

            If InStr(oResp.Text, ")>") = 0 Then
                If lstt <> "" Then
                    If InStr(oResp.Text, lstt) > 0 Then
                        j = 23
                        Do
                            nxts = Trim(oResp.GetLineFromBuffer(j))
                            If lstt = nxts Then
                                j = j + 1
                                Exit Do
                            Else
                                j = j - 1
                            End If
                        Loop Until j < 1
                    End If
                End If
            End If
            If j = 0 Then
                j = 1
            End If
            For i = j To oResp.NumberOfLines
                TmpStr = oResp.GetLineFromBuffer(i)
                TmpStr = Trim(TmpStr.Replace(")>", ""))
                ' Only lines that begin with "T" are travel-type rows. The code is taken from
                ' columns 3 to 4 and the description from column 6 onward. For example, "T AB
                ' Sample" yields the code "AB" and the description "Sample".
                If Mid(TmpStr, 1, 1) = "T" Then
                    If TmpStr <> "" And TmpStr <> ">" Then
                        ' lstt is updated only for rows that match, so the overlap check on the
                        ' next page compares against the last real data row.
                        lstt = TmpStr
                        tc = Trim(Mid(TmpStr, 3, 2))
                        td = Trim(Mid(TmpStr, 6, 60))

                        ' A ConstraintException is swallowed, so that row is skipped silently. Any
                        ' other failure shows the code and message, and the loop goes on to the
                        ' next line.
                        Try
                            DataSet11.TravelTypes.AddTravelTypesRow(tc, td)
                        Catch exc1 As ConstraintException
                        Catch ex As Exception
                            MsgBox("Couldn't add code-" & tc & "/" & td & ControlChars.NewLine & ex.Message)
                        End Try
                    End If

                End If
            Next
            ' After the first page, this marker or an unchanged page ends the paging loop.
            If InStr(oResp.Text, "END OF DISPLAY") > 0 Or oResp.Text = prevTxt Then
                Exit Do
            End If
            ' prevTxt starts out empty, so only the end marker can stop the loop after the first
            ' page. After that, a page identical to the one before also ends it.
            prevTxt = oResp.Text
            pj = pj + 1
        Loop
    End Sub

    Private Sub btnExit_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' This pair shows the pattern that every Show/Check pair here follows: modal display, then
    ''' routing on the result. The invoice-type step is the first one the cruise button opens.
    ''' </summary>
    Private Sub ShowInvTypeDialog()
        frmInvtype.ShowDialog()
        CheckInvTypeResult()
    End Sub

    Private Sub ShowCliOptsDialog()
        frmCliOpts.ShowDialog()
        CheckCliOptsResults()
    End Sub

    ''' <summary>
    ''' Reads the client-options form. Back (No) leaves the wizard for types that have no
    ''' invoice-type step, and returns to the invoice-type dialog for all others.
    ''' </summary>
    Private Sub CheckCliOptsResults()
        If frmCliOpts.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
            Me.Show()
            Exit Sub
        End If
        If frmCliOpts.DialogResult = System.Windows.Forms.DialogResult.No Then
            If msType = "Air" Or msType = "Consolidator" Or msType = "NonARCAir" Or msType = "FareSave" Or msType = "Limo" Then
                Me.Show()
            Else
                ShowInvTypeDialog()
            End If
            Exit Sub
        End If
        ' Choosing to enter the client goes through the client-info form first.
        ' CheckClientInfoResults then does its own per-type routing.
        If frmCliOpts.rdoEnterClient.Checked = True Then 'get from client
            Call ShowClientInfoDialog()
            Exit Sub
        End If
        ' Cruise and Tour go to their "only" question, where air may still be added. The remaining
        ' types open their own entry form directly.
        Select Case msType
            Case "NonARCAir"
                ShowNonARCDialog()
            Case "AmaCruise"
                ShowAmaCruiseDialog()
            Case "Cruise"
                Call ShowCOnlyDialog()
            Case "Tour"
                Call ShowTourOnlyDialog()
            Case "Insure"
                Call ShowInsureDialog()
            Case "Misc"
                ShowMiscDialog()
            Case "Consolidator"
                ShowConsolidatorDialog()
            Case "Limo"
                ShowLimoDialog()
            Case Else
                MsgBox("Unable to determine script")
                Me.Show()

        End Select
    End Sub


    Private Sub ShowAirOptsDialog()
        frmAirOpts.ShowDialog()
        CheckAirOptsResults()
    End Sub

    ''' <summary>
    ''' Back returns to the cruise-only or tour-only question. Going forward, the three air radio
    ''' buttons pick GK air entry, remarks only, or air already in the PNR. The last choice skips
    ''' straight to the product form for msType.
    ''' </summary>
    Private Sub CheckAirOptsResults()
        If frmAirOpts.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
            Me.Show()
            Exit Sub
        End If
        If frmAirOpts.DialogResult = System.Windows.Forms.DialogResult.No Then
            If msType = "Cruise" Then
                Call ShowCOnlyDialog()
            Else
                If msType = "Tour" Then
                    Call ShowTourOnlyDialog()
                End If
            End If
            Exit Sub
        End If
        If frmAirOpts.rdoGKAir.Checked = True Then 'go to GK air screen
            ShowAirGKDialog()
        ElseIf frmAirOpts.rdoRmksOnly.Checked = True Then
            ShowAirRmksDialog()
        ElseIf frmAirOpts.rdoAirinPnr.Checked = True Then
            Select Case msType
                Case "Cruise"
                    Call ShowCruiseDialog()
                Case "Tour"
                    Call ShowTourDialog()
                Case "Insure"
                    Call ShowInsureDialog()
                Case "Misc"
                    Call ShowMiscDialog()
            End Select
        End If
    End Sub


    Private Sub ShowAirRmksDialog()
        frmAirRmks.ShowDialog()
        CheckAirRmksResults()
    End Sub

    ''' <summary>
    ''' After air remarks are entered, Back returns to the air options and any other result opens
    ''' the product form for msType.
    ''' </summary>
    Private Sub CheckAirRmksResults()
        If frmAirRmks.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
            Me.Show()
            Exit Sub
        End If
        If frmAirRmks.DialogResult = System.Windows.Forms.DialogResult.No Then
            ShowAirOptsDialog()
            Exit Sub
        End If
        Select Case msType
            Case "Cruise"
                Call ShowCruiseDialog()
            Case "Tour"
                Call ShowTourDialog()
            Case "Insure"
                Call ShowInsureDialog()
            Case "Misc"
                Call ShowMiscDialog()
        End Select
    End Sub


    Private Sub ShowAirGKDialog()
        frmAirgk.ShowDialog()
        CheckAirGKResults()
    End Sub

    ''' <summary>
    ''' This routing matches the remarks step, so both air-entry paths lead to the same product
    ''' form.
    ''' </summary>
    Private Sub CheckAirGKResults()
        If frmAirgk.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
            Me.Show()
            Exit Sub
        End If
        If frmAirgk.DialogResult = System.Windows.Forms.DialogResult.No Then
            ShowAirOptsDialog()
            Exit Sub
        End If
        Select Case msType
            Case "Cruise"
                Call ShowCruiseDialog()
            Case "Tour"
                Call ShowTourDialog()
            Case "Insure"
                Call ShowInsureDialog()
            Case "Misc"
                Call ShowMiscDialog()
        End Select
    End Sub

    Private Sub ShowClientInfoDialog()
        ' The form receives the shared oMV object before it is shown, so it can use those settings
        ' while it is open.
        frmClientInfo.Omv = oMV
        frmClientInfo.ShowDialog()
        CheckClientInfoResults()
    End Sub

    Private Sub ShowCOnlyDialog()
        frmCruiseOnly.ShowDialog()
        CheckConlyResults()
    End Sub

    ''' <summary>
    ''' Back goes to client info if the client-options form still has "enter client" checked, and to
    ''' the client options otherwise. Going forward, cruise-only opens the cruise form and any other
    ''' choice asks about air first.
    ''' </summary>
    Private Sub CheckConlyResults()
        If frmCruiseOnly.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
            Me.Show()
            Exit Sub
        End If
        If frmCruiseOnly.DialogResult = System.Windows.Forms.DialogResult.No Then
            If frmCliOpts.rdoEnterClient.Checked = True Then 'get from client
                Call ShowClientInfoDialog()
            Else
                Call ShowCliOptsDialog()
            End If
            Exit Sub
        End If
        If frmCruiseOnly.rdoCruiseOnly.Checked = True Then 'go directly to cruise
            Call ShowCruiseDialog()
        Else
            ShowAirOptsDialog()
        End If
    End Sub

    ''' <summary>
    ''' The forward routing is the same as in CheckCliOptsResults, with Cruise added. The Case Else
    ''' names this method in the message title.
    ''' </summary>
    Private Sub CheckClientInfoResults()
        If frmClientInfo.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
            Me.Show()
            Exit Sub
        End If
        If frmClientInfo.DialogResult = System.Windows.Forms.DialogResult.No Then
            ShowCliOptsDialog()
            Exit Sub
        End If
        Select Case msType
            Case "NonARCAir"
                ShowNonARCDialog()
            Case "Cruise"
                Call ShowCOnlyDialog()
            Case "AmaCruise"
                ShowAmaCruiseDialog()
            Case "Tour"
                Call ShowTourOnlyDialog()
            Case "Insure"
                Call ShowInsureDialog()
            Case "Misc"
                Call ShowMiscDialog()
            Case "Consolidator"
                ShowConsolidatorDialog()
            Case "Limo"
                ShowLimoDialog()
            Case Else
                MsgBox("Unable to determine transaction type", , "CheckClientInfoResults")
                Me.Show()

        End Select
    End Sub

    ''' <summary>
    ''' For Final and AddDep invoices with a non-zero final amount, the payment form is prefilled
    ''' from bkg. Final fills the amount-received and commission boxes, and AddDep fills the FA and
    ''' FC boxes. The "F" format gives fixed-point text, for example 1234.5 becomes "1234.50" under
    ''' a culture with two decimals.
    ''' </summary>
    Private Sub ShowPaymentDialog()
        If bkg.invtype = "Final" Then
            If bkg.finalamt <> 0 Then
                frmpayment.txtAmtRcvd.Text = Format(bkg.finalamt, "F")
                frmpayment.txtComm.Text = Format(bkg.finalcomm, "F")
            End If
        End If
        If bkg.invtype = "AddDep" Then
            If bkg.finalamt <> 0 Then
                frmpayment.txtFA.Text = Format(bkg.finalamt, "F")
                frmpayment.txtFC.Text = Format(bkg.finalcomm, "F")
            End If
        End If
        frmpayment.ShowDialog()
        Call CheckPaymentResult()
    End Sub

    Private Sub CheckPaymentResult()
        If frmpayment.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
            Me.Show()
            Exit Sub
        End If
        If frmpayment.DialogResult = System.Windows.Forms.DialogResult.No Then
            ' Back goes to the discounts form when bkg.ttldiscount is positive and to pricing
            ' otherwise. Final and AddDep invoices go back to the remarks step instead.
            If bkg.invtype <> "Final" And bkg.invtype <> "AddDep" Then
                If bkg.ttldiscount > 0 Then
                    Call ShowDiscountsDialog()
                Else
                    Call ShowPricedialog()
                End If
            Else
                Call ShowDelRmksDialog()
            End If
            Exit Sub
        End If
        Call ShowInvCmdDialog()
    End Sub
    Private Sub ShowSendingDialog()
        frmSending.ShowDialog()
        CheckSendingResults()
    End Sub
    ''' <summary>
    ''' Whatever the sending form returns, control goes back to the main window, which ends the
    ''' chain.
    ''' </summary>
    Private Sub CheckSendingResults()
        Me.Show()
    End Sub
    Private Sub ShowInvCmdDialog()
        frmInvcmd.ShowDialog()
        CheckInvCmdResults()
    End Sub
    Private Sub CheckInvCmdResults()
        If frmInvcmd.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
            Me.Show()
            Exit Sub
        End If
        If frmInvcmd.DialogResult = System.Windows.Forms.DialogResult.No Then
            ' For a Final invoice, going back returns to the type's accounting or cruise screen;
            ' Misc has none. Otherwise it returns to NonARC, the consolidator or payment; Limo, whose
            ' own Back also leaves, returns to the main window.
            If bkg.invtype = "Final" And msType <> "Misc" Then
                If msType = "Cruise" Then
                    Call ShowCruAccountingDialog()
                Else
                    If msType = "AmaCruise" Then
                        ShowAmaCruiseDialog()
                    Else
                        Call ShowTourAccountingDialog()
                    End If
                End If
            Else
                If msType = "NonARCAir" Then
                    ShowNonARCDialog()
                ElseIf msType = "Consolidator" Then
                    ShowConsolidatorDialog()
                ElseIf msType = "Limo" Or msType = "Hotel" Then
                    ' The hotel form has already entered its segment and remarks: back to the main window too.
                    Me.Show()
                Else
                    Call ShowPaymentDialog()
                End If
            End If
            Exit Sub
        End If
        Call ShowSendingDialog()
    End Sub

    Private Sub ShowDelRmksDialog()
        frmDelRmks.ShowDialog()
        CheckDelRmksResult()
    End Sub

    ''' <summary>
    ''' The remarks step is where invoice-type selection leads.
    ''' </summary>
    Private Sub CheckDelRmksResult()
        If frmDelRmks.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
            Me.Show()
            Exit Sub
        End If
        If frmDelRmks.DialogResult = System.Windows.Forms.DialogResult.No Then
            ' Back from remarks leaves the wizard for the listed types and returns to the
            ' invoice-type choice for the rest.
            If msType = "Air" Or msType = "Consolidator" Or msType = "NonARCAir" Or msType = "FareSave" Or msType = "Limo" Or msType = "Misc" Or msType = "Ancillary" Then
                Me.Show()
            Else
                ShowInvTypeDialog()
            End If
            Exit Sub
        End If
        ' Going forward, FareSave, Limo and Misc go to their own forms. Other invoices that are
        ' not Final or AddDep, and are not Ancillary, collect client details next. For example, a
        ' Cruise with invtype "Deposit" goes to client options, while a Cruise with "Final" goes
        ' to cruise accounting.
        If msType = "FareSave" Then
            ShowFarePricingDialog()
        ElseIf msType = "Limo" Then
            Call ShowLimoDialog()
        ElseIf msType = "Misc" Then
            Call ShowMiscDialog()
        ElseIf bkg.invtype <> "Final" And bkg.invtype <> "AddDep" And msType <> "Ancillary" Then
            Call ShowCliOptsDialog()
        Else


            If msType = "Cruise" Then
                Call ShowCruAccountingDialog()
            ElseIf msType = "AmaCruise" Then
                ShowAmaCruiseDialog()
            ElseIf msType = "Tour" Then
                Call ShowTourAccountingDialog()
            ElseIf msType = "Ancillary" Then
                Call ShowAncillaryDialog()
            End If
        End If

    End Sub

    Private Sub ShowAmaCruiseDialog()
        frmAmaCruise.ShowDialog()
        CheckAmaCruiseResults()
    End Sub

    ''' <summary>
    ''' Back is routed the same way as from the cruise-only form. Going forward, it goes straight to
    ''' the invoice command step, with no air, insurance or payment steps.
    ''' </summary>
    Private Sub CheckAmaCruiseResults()
        If frmAmaCruise.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
            Me.Show()
            Exit Sub
        End If
        If frmAmaCruise.DialogResult = System.Windows.Forms.DialogResult.No Then
            If frmCliOpts.rdoEnterClient.Checked = True Then 'get from client
                Call ShowClientInfoDialog()
            Else
                Call ShowCliOptsDialog()
            End If
            Exit Sub
        End If
        Call ShowInvCmdDialog()
    End Sub

    Private Sub ShowAncillaryDialog()
        frmAncillary.ShowDialog()
        CheckAncillaryResults()
    End Sub

    ''' <summary>
    ''' Both Cancel and Back leave the wizard. Going forward, the sending step opens at once,
    ''' skipping the invoice command dialog.
    ''' </summary>
    Private Sub CheckAncillaryResults()
        If frmAncillary.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
            Me.Show()
            Exit Sub
        End If
        If frmAncillary.DialogResult = System.Windows.Forms.DialogResult.No Then
            Me.Show()
            Exit Sub
        End If
        Call ShowSendingDialog()
    End Sub

    Private Sub ShowCruAccountingDialog()
        frmCruAccting.ShowDialog()
        CheckCruAccountingResult()
    End Sub

    Private Sub CheckCruAccountingResult()
        If frmCruAccting.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
            Me.Show()
            Exit Sub
        End If
        If frmCruAccting.DialogResult = System.Windows.Forms.DialogResult.No Then
            ' Back returns to the remarks form unless frmDelRmks.normks is True. In that case the
            ' remarks step is skipped and the invoice-type choice opens again.
            If frmDelRmks.normks = False Then
                Call ShowDelRmksDialog()
            Else
                Call ShowInvTypeDialog()
            End If
            Exit Sub
        End If
        Call ShowInvCmdDialog()
    End Sub
    Private Sub ShowTourAccountingDialog()
        frmTurAccting.ShowDialog()
        CheckTourAccountingResult()
    End Sub
    Private Sub CheckTourAccountingResult()
        If frmTurAccting.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
            Me.Show()
            Exit Sub
        End If
        If frmTurAccting.DialogResult = System.Windows.Forms.DialogResult.No Then
            ' This back routing is the same as for cruise accounting. Going forward, both lead to
            ' the invoice command step.
            If frmDelRmks.normks = False Then
                Call ShowDelRmksDialog()
            Else
                Call ShowInvTypeDialog()
            End If
            Exit Sub
        End If
        Call ShowInvCmdDialog()

    End Sub
    ''' <summary>
    ''' Both Cancel and Back leave the wizard, because this is the first step.
    ''' </summary>
    Private Sub CheckInvTypeResult()
        Dim tttype As String = ""
        If frmInvtype.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
            Me.Show()
            Exit Sub
        End If
        If frmInvtype.DialogResult = System.Windows.Forms.DialogResult.No Then
            Me.Show()
            Exit Sub
        End If
        ' The travel-type setting is chosen from oMV. Deposit and AddDep use the deposit setting,
        ' and Full and Final use the final one. Cruise and AmaCruise share the cruise settings,
        ' and Tour uses the tour settings.
        If bkg.invtype = "Deposit" Or bkg.invtype = "AddDep" Then
            If msType = "Cruise" Or msType = "AmaCruise" Then
                tttype = oMV.CruDepTT
            ElseIf msType = "Tour" Then
                tttype = oMV.TurDepTT
            End If
        ElseIf bkg.invtype = "Full" Or bkg.invtype = "Final" Then
            If msType = "Cruise" Or msType = "AmaCruise" Then
                tttype = oMV.CruFinTT
            ElseIf msType = "Tour" Then
                tttype = oMV.TurFinTT
            End If
        End If
        ' A numeric setting is stored as the number directly. Otherwise it is treated as a name
        ' and looked up in the rows loaded by Get_TravelTypes, and the first matching TvlNum is
        ' used. If no row matches, bkg.ttnum keeps its earlier value.
        If IsNumeric(tttype) = True Then
            bkg.ttnum = tttype
        Else
            For Each row As DataSet1.TravelTypesRow In DataSet11.TravelTypes.Rows
                If row.TvlType = tttype Then
                    bkg.ttnum = row.TvlNum
                    Exit For
                End If
            Next
        End If

        Call ShowDelRmksDialog()

    End Sub

    ''' <summary>
    ''' Starts a cruise invoice. A new clsBkg is created and the same object is given to every form,
    ''' so all steps read and write one booking. Many forms are rebuilt here so that they start
    ''' empty. The forms that only get bkg assigned keep their other state from earlier runs.
    ''' </summary>
    Private Sub btnCruise_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCruise.Click
        bkg = New clsBkg
        msType = "Cruise"
        frmInvtype = New frmInvType
        frmInvcmd = New frmInvCmd
        frmpayment = New frmPayment
        frmcruise = New frmCruise
        frmIns3pty = New frmIns3Pty
        ' DataSet11 is passed as the lookup source to the third-party insurance form, the cruise
        ' form and the accounting form.
        frmIns3pty.vendsource = DataSet11
        frmInsure = New frmInsure
        frmInsRmk = New frmInsRmk
        frmInsOpts = New frmInsOpts
        frmPrePostOpts = New frmPrePostOpts
        frmClientInfo = New frmClientInfo
        frmAirgk = New frmAirGK
        frmPricing = New frmPricing
        frmDelRmks = New frmDelRmks
        frmCruAccting = New frmCruAccting
        frmDiscounts = New frmDiscounts
        frmPrevInvInfo.bkg = bkg
        frmDelRmks.bkg = bkg
        frmInvtype.bkg = bkg
        frmpayment.bkg = bkg
        frmcruise.bkg = bkg
        frmcruise.cruisesource = DataSet11
        frmCruAccting.cruisesource = DataSet11
        frmcruise.oMV = oMV
        frmIns3pty.oMV = oMV
        frmInsRmk.omv = oMV
        frmPricing.bkg = bkg
        frmClientInfo.bkg = bkg
        frmAirOpts.bkg = bkg
        frmAirRmks.bkg = bkg
        frmAirgk.bkg = bkg
        frmInsOpts.bkg = bkg
        frmIns3pty.bkg = bkg
        frmIns3pty.oMV = oMV
        frmInsure.bkg = bkg
        frmInsRmk.bkg = bkg
        frmInvcmd.bkg = bkg
        frmPreCruise.bkg = bkg
        frmPostCruise.bkg = bkg
        frmSending.bkg = bkg
        frmCruAccting.bkg = bkg
        frmCruAccting.oMV = oMV
        frmTransfers.bkg = bkg
        frmDiscounts.bkg = bkg
        ' The main window stays hidden until a step shows it again.
        Me.Hide()
        ShowInvTypeDialog()
    End Sub

    ''' <summary>
    ''' Hides the main window itself, because this step can also be reached from the air dialogs.
    ''' </summary>
    Private Sub ShowCruiseDialog()
        Me.Hide()
        frmcruise.ShowDialog()
        CheckCruiseResult()
    End Sub

    Private Sub CheckCruiseResult()
        If frmcruise.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
            Me.Show()
            Exit Sub
        End If
        If frmcruise.DialogResult = System.Windows.Forms.DialogResult.No Then
            ' Back returns to the cruise-only question if cruise-only was chosen. Otherwise it
            ' returns to the air step recorded in frmAirOpts.airtype ("Rmks", "GK" or "PNR").
            If frmCruiseOnly.rdoCruiseOnly.Checked = True Then
                Call ShowCOnlyDialog()
            Else
                Select Case frmAirOpts.airtype
                    Case "Rmks"
                        Call ShowAirRmksDialog()
                    Case "GK"
                        Call ShowAirGKDialog()
                    Case "PNR"
                        Call ShowAirOptsDialog()
                End Select
            End If
            Exit Sub
        End If
        ' After the cruise details, the flow continues to the insurance options.
        Call ShowInsureOptsDialog()
    End Sub

End Class
