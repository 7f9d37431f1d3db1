' Drives the main form's booking wizard and its setup menu commands. Each product button creates a
' fresh clsBkg, creates some dialog forms, hands them that booking plus oMV and DataSet11, and
' hides the main form before opening the first dialog. Each ShowXxx method opens one modal form
' and then calls its CheckXxx method, which reads that form's DialogResult. Cancel shows the main
' form again, No goes back a step, and any other result goes forward, so the steps call each other
' and the stack grows until a chain ends. msType, the frmInsOpts.insoption value and bkg.invtype
' decide the branches, and the setup handlers save DataSet11 as a local XML vendor file.
Imports k1aHostConstantsLib
Imports k1aHostToolKit
Imports System.IO
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    Private Sub btnAmaCru_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Cruise chain: fresh booking and step forms, with frmAmaCruise reading cruise data from
        ' DataSet11; the chain starts at the invoice type step.
        bkg = New clsBkg
        msType = "AmaCruise"
        frmInvtype = New frmInvType
        frmInvcmd = New frmInvCmd
        frmClientInfo = New frmClientInfo
        frmDelRmks = New frmDelRmks
        frmDiscounts = New frmDiscounts

        frmAmaCruise = New frmAmaCruise

        frmAmaCruise.cruisesource = DataSet11
        frmAmaCruise.bkg = bkg
        frmAmaCruise.oMV = oMV
        ' frmPrevInvInfo and frmSending are not created here, so their existing instances only
        ' receive the new booking.
        frmPrevInvInfo.bkg = bkg
        frmDelRmks.bkg = bkg
        frmInvtype.bkg = bkg
        frmClientInfo.bkg = bkg
        frmInvcmd.bkg = bkg
        frmSending.bkg = bkg
        frmDiscounts.bkg = bkg
        Me.Hide()
        ShowInvTypeDialog()

    End Sub

    Private Sub btnAncillary_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAncillary.Click

        bkg = New clsBkg
        msType = "Ancillary"
        frmInvtype = New frmInvType
        frmInvcmd = New frmInvCmd
        frmClientInfo = New frmClientInfo
        frmDelRmks = New frmDelRmks

        frmAncillary = New frmAncillary

        ' novendors is read right after vendorsource is set and before the main form is hidden, so
        ' when it is True the click ends with the main form still visible and no dialog open.
        frmAncillary.vendorsource = DataSet11
        If frmAncillary.novendors = True Then
            Exit Sub
        End If

        frmAncillary.bkg = bkg
        frmAncillary.oMV = oMV
        frmDelRmks.bkg = bkg
        frmInvtype.bkg = bkg
        frmClientInfo.bkg = bkg
        frmInvcmd.bkg = bkg
        frmSending.bkg = bkg
        Me.Hide()
        ' Unlike the cruise and tour chains, the ancillary chain starts at the delivery remarks
        ' step.
        ShowDelRmksDialog()

    End Sub

    Private Sub btnNonArc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNonArc.Click

        bkg = New clsBkg
        msType = "NonARCAir"
        frmInvtype = New frmInvType
        frmInvcmd = New frmInvCmd
        frmClientInfo = New frmClientInfo
        frmDelRmks = New frmDelRmks

        frmNonArc = New frmNonArc

        ' Same early vendor check as the ancillary button; when no vendors are found the main form
        ' is never hidden.
        frmNonArc.vendorsource = DataSet11
        If frmNonArc.novendors = True Then
            Exit Sub
        End If

        frmNonArc.bkg = bkg
        frmNonArc.oMV = oMV
        frmDelRmks.bkg = bkg
        frmInvtype.bkg = bkg
        frmClientInfo.bkg = bkg
        frmInvcmd.bkg = bkg
        frmSending.bkg = bkg
        Me.Hide()
        ' The non-ARC chain starts at the client options step.
        ShowCliOptsDialog()

    End Sub

    Private Sub ShowNonARCDialog()

        frmNonArc.ShowDialog()
        CheckNonARCResults()

    End Sub

    Private Sub CheckNonARCResults()

        ' Back (No) returns to delivery remarks unless frmDelRmks.normks is set, and otherwise to
        ' client entry or client options, following the radio choice made earlier on frmCliOpts.
        ' Any result other than Cancel or No goes on to the invoice command step.
        If frmNonArc.DialogResult = Windows.Forms.DialogResult.Cancel Then
            Me.Show()
        ElseIf frmNonArc.DialogResult = Windows.Forms.DialogResult.No Then
            If frmDelRmks.normks = False Then
                ShowDelRmksDialog()
            Else
                If frmCliOpts.rdoEnterClient.Checked = True Then
                    ShowClientInfoDialog()
                Else
                    ShowCliOptsDialog()
                End If
            End If
        Else
            ShowInvCmdDialog()
        End If

    End Sub

    Private Sub ShowInsureOptsDialog()

        frmInsOpts.ShowDialog()
        CheckInsureOptsResults()

    End Sub

    Private Sub CheckInsureOptsResults()

        ' Back goes to the product dialog that matches msType, and forward goes to the insurance
        ' path stored in insoption.
        If frmInsOpts.DialogResult = Windows.Forms.DialogResult.Cancel Then
            Me.Show()
        ElseIf frmInsOpts.DialogResult = Windows.Forms.DialogResult.No Then
            Select Case msType
                Case "Cruise"
                    ShowCruiseDialog()
                Case "Tour"
                    ShowTourDialog()
                Case "Insure"
                    ShowInsureDialog()
                Case "Misc"
                    ShowMiscDialog()
            End Select
        Else 'Vendor Insurance
            Select Case frmInsOpts.insoption
                ' The vendor list is checked before the third-party dialog opens. When it is
                ' empty, the user is told and the main form comes back.
                Case "3rdParty"
                    If frmIns3pty.novendors = True Then
                        MsgBox("No Insurance vendors found. Add Insurance Vendor" & vbCrLf & _
                            "In Tools,Vendors,Insurance and Try again")
                        Me.Show()
                        Exit Sub
                    Else
                        ShowIns3ptyDialog()
                    End If
                Case "VendorIns"
                    ShowInsureDialog()
                Case "Remarks"
                    ShowInsRemarks()
                ' No insurance chosen: cruises continue to pre/post package options and every
                ' other type goes straight to pricing.
                Case Else
                    If msType = "Cruise" Then
                        ShowPrePostOptsDialog()
                    Else
                        ShowPricedialog()
                    End If
            End Select

        End If

    End Sub

    Private Sub ShowInsRemarks()

        frmInsRmk.ShowDialog()
        CheckInsRemarkResults()

    End Sub

    Private Sub CheckInsRemarkResults()

        ' Back returns to the insurance options. Forward continues the same way as the
        ' no-insurance case.
        If frmInsRmk.DialogResult = Windows.Forms.DialogResult.Cancel Then
            Me.Show()
        ElseIf frmInsRmk.DialogResult = Windows.Forms.DialogResult.No Then
            ShowInsureOptsDialog()
        Else
            If msType = "Cruise" Then
                ShowPrePostOptsDialog()
            Else
                ShowPricedialog()
            End If
        End If

    End Sub

    Private Sub ShowIns3ptyDialog()

        ' vendsource is set again on each opening, so the vendor check below uses the current
        ' DataSet11.
        frmIns3pty.vendsource = DataSet11
        If frmIns3pty.novendors = True Then
            MsgBox("No Insurance vendors found. Add Insurance Vendor" & vbCrLf & _
                "In Tools,Vendors,Insurance and Try again")
            Exit Sub
        Else
            frmIns3pty.ShowDialog()
            CheckIns3ptyResults()
        End If
    End Sub

    Private Sub CheckIns3ptyResults()

        ' Same routing as the insurance remarks result: No goes back to insurance options, and
        ' forward goes to pre/post options for cruises and to pricing for everything else.
        If frmIns3pty.DialogResult = Windows.Forms.DialogResult.Cancel Then
            Me.Show()
        ElseIf frmIns3pty.DialogResult = Windows.Forms.DialogResult.No Then
            ShowInsureOptsDialog()
        Else
            If msType = "Cruise" Then
                ShowPrePostOptsDialog()
            Else
                ShowPricedialog()
            End If
        End If

    End Sub

    Private Sub ShowPrePostOptsDialog()

        frmPrePostOpts.ShowDialog()
        CheckPrePostOptsResults()

    End Sub

    Private Sub CheckPrePostOptsResults()

        If frmPrePostOpts.DialogResult = Windows.Forms.DialogResult.Cancel Then
            Me.Show()
        ElseIf frmPrePostOpts.DialogResult = Windows.Forms.DialogResult.No Then
            ' Back goes to whichever insurance dialog the stored insoption leads to. "Remarks" and
            ' the no-insurance case both fall to the insurance options dialog.
            Select Case frmInsOpts.insoption
                Case "3rdParty"
                    ShowIns3ptyDialog()
                Case "VendorIns"
                    ShowInsureDialog()
                Case Else
                    ShowInsureOptsDialog()
            End Select
        Else
            ' When both are ticked, pre-cruise runs before post-cruise, and each package's own
            ' result check goes on to the next step. When neither was ticked, the flow goes to
            ' transfer options instead.
            If frmPrePostOpts.precruise Then
                ShowPreCruiseDialog()
            ElseIf frmPrePostOpts.postcruise Then
                ShowPostCruiseDialog()
            Else
                ShowTfrOptDialog()
            End If
        End If

    End Sub

    Private Sub ShowPreCruiseDialog()

        frmPreCruise.ShowDialog()
        CheckPreCruiseDialogResults()

    End Sub

    ''' <summary>
    ''' Forward goes to the post-cruise package when it was ticked, otherwise to pricing.
    ''' </summary>
    Private Sub CheckPreCruiseDialogResults()

        If frmPreCruise.DialogResult = Windows.Forms.DialogResult.Cancel Then
            Me.Show()
        ElseIf frmPreCruise.DialogResult = Windows.Forms.DialogResult.No Then
            ShowPrePostOptsDialog()
        ElseIf frmPrePostOpts.postcruise Then
            ShowPostCruiseDialog()
        Else
            ShowPricedialog()
        End If

    End Sub

    Private Sub ShowPostCruiseDialog()

        frmPostCruise.ShowDialog()
        CheckPostCruiseDialogResults()

    End Sub

    Private Sub CheckPostCruiseDialogResults()

        ' Back always returns to pre/post options, even when a pre-cruise package came before this
        ' step.
        If frmPostCruise.DialogResult = Windows.Forms.DialogResult.Cancel Then
            Me.Show()
        ElseIf frmPostCruise.DialogResult = Windows.Forms.DialogResult.No Then
            ShowPrePostOptsDialog()
        Else
            ShowPricedialog()
        End If

    End Sub

    Private Sub ShowTfrOptDialog()

        frmTfrOpt.ShowDialog()
        CheckTfrOptDialogResults()

    End Sub

    Private Sub CheckTfrOptDialogResults()

        ' Back returns to pre/post options. Forward only opens the transfers dialog when
        ' frmTfrOpt.Transfers is set, and otherwise goes to pricing.
        If frmTfrOpt.DialogResult = Windows.Forms.DialogResult.Cancel Then
            Me.Show()
        ElseIf frmTfrOpt.DialogResult = Windows.Forms.DialogResult.No Then
            ShowPrePostOptsDialog()
        Else
            If frmTfrOpt.Transfers Then
                ShowTransferDialog()
            Else
                ShowPricedialog()
            End If
        End If

    End Sub

    Private Sub ShowTransferDialog()

        frmTransfers.ShowDialog()
        CheckTransferDialogResult()

    End Sub

    Private Sub CheckTransferDialogResult()

        ' Back returns to transfer options, so the user can switch transfers off.
        If frmTransfers.DialogResult = Windows.Forms.DialogResult.Cancel Then
            Me.Show()
        ElseIf frmTransfers.DialogResult = Windows.Forms.DialogResult.No Then
            ShowTfrOptDialog()
        Else
            ShowPricedialog()
        End If

    End Sub

    Private Sub ShowPricedialog()
        ' Only Tour and Misc relabel the price and tax captions. Other types keep whatever
        ' captions this frmPricing instance already shows.
        Select Case msType
            Case "Tour"
                frmPricing.lblPrice.Text = "Tour Fare"
                frmPricing.lblTaxes.Text = "Taxes"
            Case "Misc"
                frmPricing.lblPrice.Text = "Misc Fare"
                frmPricing.lblTaxes.Text = "Taxes"
        End Select
        frmPricing.ShowDialog()
        CheckPriceResult()
    End Sub
    Private Sub CheckPriceResult()

        If frmPricing.DialogResult = Windows.Forms.DialogResult.Cancel Then
            Me.Show()
        ElseIf frmPricing.DialogResult = Windows.Forms.DialogResult.No Then
            ' Back from pricing retraces the step that led here. Misc returns to its item dialog.
            ' Cruise returns to transfer options when transfers were chosen and to pre/post
            ' options otherwise. Every other type returns to the insurance step stored in
            ' insoption.
            If msType = "Misc" Then
                ShowMiscDialog()
            Else

                If msType = "Cruise" Then
                    If frmTfrOpt.Transfers Then
                        ShowTfrOptDialog()
                    Else
                        ShowPrePostOptsDialog()
                    End If
                Else
                    Select Case frmInsOpts.insoption
                        Case "3rdParty"
                            ShowIns3ptyDialog()
                        Case "VendorIns"
                            ShowInsureDialog()
                        Case "Remarks"
                            ShowInsRemarks()
                        Case Else
                            ShowInsureOptsDialog()
                    End Select
                End If
            End If
        Else
            ' The discount checkbox on the pricing form decides whether a discounts step comes
            ' before payment.
            If frmPricing.cbxDiscount.Checked Then
                ShowDiscountsDialog()
            Else
                ShowPaymentDialog()
            End If
        End If

    End Sub

    Private Sub ShowDiscountsDialog()

        frmDiscounts.ShowDialog()
        CheckDiscountsDialogResults()

    End Sub

    Private Sub CheckDiscountsDialogResults()

        ' Back returns to pricing, which runs the caption logic again before showing the form.
        If frmDiscounts.DialogResult = Windows.Forms.DialogResult.Cancel Then
            Me.Show()
        ElseIf frmDiscounts.DialogResult = Windows.Forms.DialogResult.No Then
            ShowPricedialog()
        Else
            ShowPaymentDialog()
        End If

    End Sub

    Private Sub btnTour_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTour.Click

        ' Tour chain: it creates the most forms of any product, wires each one to the same
        ' booking, and gives the tour, tour accounting and third-party insurance forms DataSet11
        ' as their data source.
        msType = "Tour"
        bkg = New clsBkg
        frmInvtype = New frmInvType
        frmInvcmd = New frmInvCmd
        frmpayment = New frmPayment
        frmClientInfo = New frmClientInfo
        frmIns3pty = New frmIns3Pty
        frmInsure = New frmInsure
        frmInsRmk = New frmInsRmk
        frmAirgk = New frmAirGK
        frmPricing = New frmPricing
        frmtour = New frmTour
        frmDelRmks = New frmDelRmks
        frmTurAccting = New frmTurAccting
        frmDiscounts = New frmDiscounts
        frmInsOpts = New frmInsOpts


        frmTurAccting.oMV = oMV
        frmTurAccting.toursource = DataSet11
        frmtour.toursource = Me.DataSet11
        frmIns3pty.vendsource = DataSet11
        frmtour.oMV = oMV
        frmIns3pty.oMV = oMV
        frmInsRmk.omv = oMV
        frmTurAccting.bkg = bkg
        frmDelRmks.bkg = bkg
        frmInvtype.bkg = bkg
        frmpayment.bkg = bkg
        frmtour.bkg = bkg
        frmPrevInvInfo.bkg = bkg
        frmPricing.bkg = bkg
        frmClientInfo.bkg = bkg
        ' frmAirOpts and frmAirRmks are not recreated, so they keep their earlier state and only
        ' get the new booking. CheckTourResult later reads frmAirOpts.airtype from them.
        frmAirOpts.bkg = bkg
        frmAirRmks.bkg = bkg
        frmAirgk.bkg = bkg
        frmInsOpts.bkg = bkg
        frmInsure.bkg = bkg
        frmIns3pty.bkg = bkg
        frmInsRmk.bkg = bkg
        frmInsure.bkg = bkg
        frmInvcmd.bkg = bkg
        frmSending.bkg = bkg
        frmDiscounts.bkg = bkg
        Me.Hide()
        ShowInvTypeDialog()


    End Sub

    Private Sub ShowTourDialog()

        frmtour.ShowDialog()
        CheckTourResult()

    End Sub

    Private Sub CheckTourResult()

        ' Abort is treated the same as Cancel and returns to the main form.
        If frmtour.DialogResult = Windows.Forms.DialogResult.Cancel Then
            Me.Show()
        ElseIf frmtour.DialogResult = Windows.Forms.DialogResult.Abort Then
            Me.Show()
        ElseIf frmtour.DialogResult = Windows.Forms.DialogResult.No Then
            ' Back goes to the tour-only choice when "tour only" is selected. Otherwise it goes to
            ' the air step picked earlier: remarks, GK segments or the PNR options.
            If frmTourOnly.rdoTourOnly.Checked Then
                ShowTourOnlyDialog()
            Else
                Select Case frmAirOpts.airtype
                    Case "Rmks"
                        ShowAirRmksDialog()
                    Case "GK"
                        ShowAirGKDialog()
                    Case "PNR"
                        ShowAirOptsDialog()
                End Select
            End If

        Else
            ' The vendor insurance radio caption is set before each opening of frmInsOpts, so the
            ' same instance reads "Cruise Line Insurance" for cruises and "Vendor Insurance" for
            ' every other type.
            If msType = "Cruise" Then
                frmInsOpts.rdoBtnVndrIns.Text = "&Cruise Line Insurance"
            Else
                frmInsOpts.rdoBtnVndrIns.Text = "&Vendor Insurance"
            End If
            ShowInsureOptsDialog()
        End If

    End Sub

    Private Sub ShowTourOnlyDialog()

        frmTourOnly.ShowDialog()
        CheckTourOnlyResults()

    End Sub

    Private Sub CheckTourOnlyResults()

        ' Back returns to client entry or client options, following the earlier frmCliOpts radio
        ' choice.
        If frmTourOnly.DialogResult = Windows.Forms.DialogResult.Cancel Then
            Me.Show()
        ElseIf frmTourOnly.DialogResult = Windows.Forms.DialogResult.No Then
            If frmCliOpts.rdoEnterClient.Checked Then
                ShowClientInfoDialog()
            Else
                ShowCliOptsDialog()
            End If
        Else
            ' Forward goes to the tour dialog for tour-only bookings. Otherwise it goes to the air
            ' options first.
            If frmTourOnly.rdoTourOnly.Checked Then
                ShowTourDialog()
            Else
                ShowAirOptsDialog()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Standalone insurance flow. It uses a local dialog and never hides the main form. Only an OK
    ''' result goes on to frmSending.
    ''' </summary>
    Private Sub btnInsure_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnInsure.Click

        bkg = New clsBkg
        Dim ins3ptyForm As New frmIns3Pty
        ins3ptyForm.oMV = oMV
        ins3ptyForm.bkg = bkg
        ' frmSending gets the new booking before the vendor check, so it points at this booking
        ' even when the click ends early.
        frmSending.bkg = bkg
        ins3ptyForm.vendsource = DataSet11
        If ins3ptyForm.novendors = True Then
            MsgBox("No Insurance vendors found. Add Insurance Vendor" & vbCrLf & _
                "In Tools,Vendors,Insurance and Try again")
            Exit Sub
        End If
        ins3ptyForm.ShowDialog()
        If ins3ptyForm.DialogResult <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If
        frmSending.ShowDialog()
        ' CheckSendingResults then handles the sending dialog's outcome.
        CheckSendingResults()
        Exit Sub

    End Sub

    Private Sub ShowInsureDialog()

        frmInsure.ShowDialog()
        CheckInsureResults()

    End Sub

    Private Sub CheckInsureResults()

        ' Back returns to insurance options. Forward routes on msType and bkg.invtype.
        If frmInsure.DialogResult = Windows.Forms.DialogResult.Cancel Then
            Me.Show()
        ElseIf frmInsure.DialogResult = Windows.Forms.DialogResult.No Then
            ShowInsureOptsDialog()
        Else
            If msType = "Cruise" Then
                ' For a cruise, Deposit or Full invoices continue to pre/post options, and any
                ' other invoice type goes to cruise accounting.
                If bkg.invtype = "Deposit" Or bkg.invtype = "Full" Then
                    ShowPrePostOptsDialog()
                Else
                    ShowCruAccountingDialog()
                End If
            Else
                ' For other types, Deposit, Full or any Misc booking goes to pricing. A Tour
                ' booking with any other invoice type goes to tour accounting.
                If bkg.invtype = "Deposit" Or bkg.invtype = "Full" Or msType = "Misc" Then
                    ShowPricedialog()
                Else
                    ShowTourAccountingDialog()
                End If
            End If
        End If

    End Sub

    Private Sub btnMisc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMisc.Click

        ' Misc chain: each form is created and given the booking right away, then frmMisc receives
        ' DataSet11 as miscsource.
        msType = "Misc"
        bkg = New clsBkg
        frmDelRmks = New frmDelRmks
        frmDelRmks.bkg = bkg
        frmInvtype = New frmInvType
        frmInvtype.bkg = bkg
        frmInvcmd = New frmInvCmd
        frmInvcmd.bkg = bkg
        frmPricing = New frmPricing
        frmPricing.bkg = bkg
        frmpayment = New frmPayment
        frmpayment.bkg = bkg
        frmDiscounts = New frmDiscounts
        frmDiscounts.bkg = bkg
        frmSending.bkg = bkg
        frmMisc = New frmMisc
        frmMisc.bkg = bkg
        frmMisc.oMV = oMV
        frmMisc.miscsource = DataSet11
        ' Either a missing travel-type list or a missing vendor list ends the click before the
        ' main form is hidden.
        If frmMisc.nottypes = True Then
            Exit Sub
        End If
        If frmMisc.novendors = True Then
            Exit Sub
        End If

        Me.Hide()
        ShowInvTypeDialog()

    End Sub
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Me.Close()

    End Sub

    Private Sub Refresh_XML()

        Dim ftpdir As String = ""
        Dim ppath As String

        ' The old vendor copy beside the executable is removed first. The new copy goes under the
        ' roaming application data folder.
        ppath = My.Application.Info.DirectoryPath + "\TramsVendors.xml"
        ' Read_Config and Get_Vendors run first so that the XML written below holds freshly loaded
        ' data.
        Read_Config()

        Get_Vendors()

        ' LastUpdate is cleared first, so it holds a single row that records oMV.refresh.
        DataSet11.LastUpdate.Clear()
        DataSet11.LastUpdate.AddLastUpdateRow(oMV.refresh)
        If File.Exists(ppath) Then
            ' Delete failures are ignored. A leftover file is simply overwritten by WriteXml if
            ' the fallback write is used.
            Try
                File.Delete(ppath)
            Catch ex As Exception

            End Try

        End If
        Try
            ' ftpdir starts out empty, so if the folder lookup throws, the empty-path checks below
            ' skip the folder steps.
            ftpdir = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
            If ftpdir <> "" Then My.Computer.FileSystem.CreateDirectory(Path.Combine(ftpdir, "AmaTrams"))
        Catch ex As Exception
        End Try
        If ftpdir <> "" Then
            ppath = ftpdir
            Try
                File.Delete(ppath)
            Catch ex As Exception

            End Try

        End If
        Try
            ' The application data copy is tried first and the executable's folder is the
            ' fallback. needrefresh becomes True only when both writes fail, and the message then
            ' shows the first failure's text.
            DataSet11.WriteXml(ftpdir + "\AmaTrams\TramsVendors.xml")
        Catch ex As Exception
            Try
                DataSet11.WriteXml(My.Application.Info.DirectoryPath + "\TramsVendors.xml")
            Catch ex2 As Exception
                needrefresh = True
                MsgBox("Couldn't update local copy of vendors" & vbCrLf & ex.Message)
                Exit Sub
            End Try
        End Try
        ' Reached only after a successful write, so a retry that succeeds clears the pending flag.
        needrefresh = False

    End Sub

    Private Sub btnCInfo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCInfo.Click

        ' Client-info-only flow: on OK it sends through a new local frmSending instead of the
        ' shared instance, and the main form is shown again whatever the result.
        frmClientInfo = New frmClientInfo
        bkg = New clsBkg
        Me.frmClientInfo.bkg = bkg
        Me.frmClientInfo.Omv = oMV
        Me.Hide()
        Me.frmClientInfo.ShowDialog()
        If frmClientInfo.DialogResult = Windows.Forms.DialogResult.OK Then
            Dim frm As New frmSending
            frm.bkg = bkg
            frm.ShowDialog()
        End If
        Me.Show()
        Exit Sub

    End Sub

    Private Sub CheckVendorResults()

        ' Runs only while needupdate is set, on a new host session.
        oSess = New HostSessionClass
        If needupdate Then
            ' Sends a fixed sequence of host commands and cursor keys. Along the way it types a
            ' line made of "REFRESH:" and the current local date and time, formatted by the
            ' current culture.
            oSess.Send("PDN/TCONFIG/")
            oSess.Send("PM")
            oSess.Send("PN")
            oSess.Send("MS4")
            oSess.SendSpecialKey(CUA_RIGHT)
            oSess.SendSpecialKey(CUA_RIGHT)
            For i = 1 To 5
                oSess.SendSpecialKey(CUA_HOME)
            Next
            oSess.Send("C", False)
            oSess.SendSpecialKey(CUA_HOME)
            oSess.SendSpecialKey(CUA_DOWN)
            Dim tstr As String = "REFRESH:" & System.DateTime.Now
            oSess.Send(tstr, False)
            oSess.SendSpecialKey(CUA_NEWLINE)
            oSess.SendSpecialKey(CUA_LEFT)
            oSess.Send("PNE")
            oSess.Send("PEE")
            ' After the host update, the local XML copy is rebuilt, and needupdate is cleared so
            ' the next call does nothing until the flag is set again.
            Refresh_XML()
            needupdate = False
        End If

    End Sub

    Private Sub DefaultSettingsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSUDefaultSettingsToolStripMenuItem.Click
        frmSettings.settingsource = DataSet11
        frmSettings.omv = oMV
        ' The doubled quotes make this literal a single double-quote character.
        frmSettings.tttab = """"
        ' Default_Settings opens the password dialog, not frmSettings directly. frmSettings's
        ' DialogResult is read only after that returns, and the XML is rewritten only for OK with
        ' setDirty set.
        Default_Settings()
        If frmSettings.DialogResult = DialogResult.OK Then
            If frmSettings.setDirty Then
                Refresh_XML()
            End If
        End If
    End Sub
    Private Sub mnuSUTravelTypesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSUTravelTypesToolStripMenuItem.Click
        frmTravelTypes.omv = oMV
        frmTravelTypes.DataSet1 = DataSet11
        Me.Hide()
        ' An empty TravelTypes table is loaded from the host first and marked for saving.
        ' needrefresh may also still be True from an earlier failed Refresh_XML, which makes this
        ' save act as a retry.
        If DataSet11.TravelTypes.Rows.Count = 0 Then
            needrefresh = True
            Get_TravelTypes()
        End If
        Call frmTravelTypes.ShowDialog()
        If needrefresh Then
            Refresh_XML()
        End If
        Me.Show()


    End Sub

    Private Sub Default_Settings()
        frmSettings.omv = oMV
        frmSettings.settingsource = DataSet11
        Me.Hide()
        frmPwd.ShowDialog()
        Me.Show()

    End Sub
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAboutToolStripMenuItem.Click
        Dim dlg As New dlgAbout
        dlg.version = version
        dlg.ShowDialog()
    End Sub

    Private Sub EmailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnInvCmds_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Exit Sub

    End Sub

    Private Sub btnFees_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFeeSVC.Click


        ' Fee flow: the booking and fee form are set up while the main form is still visible, so a
        ' missing travel-type list ends the click with the main form still showing.
        bkg = New clsBkg
        frmFeeSvc = New frmFeeSvc
        frmFeeSvc.bkg = bkg
        frmFeeSvc.oMV = oMV
        frmFeeSvc.feesource = DataSet11
        If frmFeeSvc.nottypes = True Then
            Exit Sub
        End If
        If frmFeeSvc.novendors = True Then
        End If
        ShowFeeSvcDialog()

    End Sub
    Private Sub ShowFeeSvcDialog()

        ' The main form is hidden here rather than in the button handler.
        Me.Hide()
        frmFeeSvc.ShowDialog()
        CheckFeeSvcResults()

    End Sub
    Private Sub CheckFeeSvcResults()

        ' Every result of the fee dialog returns to the main form. No other step follows in this
        ' flow.
        If frmFeeSvc.DialogResult = Windows.Forms.DialogResult.Cancel Then
            Me.Show()
        ElseIf frmFeeSvc.DialogResult = Windows.Forms.DialogResult.No Then
            Me.Show()
        Else
            Me.Show()
        End If

    End Sub
End Class
