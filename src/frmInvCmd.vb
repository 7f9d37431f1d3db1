''' <summary>
''' Builds a booking command string from the radio buttons and check boxes, lets the user confirm it
''' or edit it, and stores it on the shared bkg object for the caller. The caller must assign bkg
''' before showing the form, because Load reads bkg.aian and fills it from the retrieved PNR when it
''' is empty. Every option change calls Update_Inv, which rebuilds invstr and the lblCmd preview. OK
''' rebuilds the string once more, validates the sections, optionally passes it through frmInvEdit,
''' and sets DialogResult OK. Back clears the command and returns No.
''' </summary>
Public Class frmInvCmd
    Dim frmInvEdit As frmInvEdit
    Public bkg As clsBkg
    ''' <summary>
    ''' Command text built by Update_Inv; it can also be the "JustEnd" marker or empty.
    ''' </summary>
    Private invstr As String
    ''' <summary>
    ''' Set by Update_Inv from rdoEditInvCmd; when True, btnOk_Click routes invstr through
    ''' frmInvEdit before storing it.
    ''' </summary>
    Private editcmd As Boolean = False

    Private Sub frmInvCmd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim pnrobj As New s1aPNR.PNR
        Dim HostSession As New k1aHostToolKit.HostSession
        Dim aiel As s1aPNR.AccountingAIElement
        Dim remel As s1aPNR.RemarkElement
        Dim aistr As String
        Dim iPos As Short

        Dim strErr As String = ""
        Dim AIElementColl() As String = {}
        ' Setting these defaults can raise CheckedChanged, which runs Update_Inv, so invstr and
        ' lblCmd already match the defaults before any click.
        rdoNoAir.Checked = True
        rdoBasic.Checked = True
        rdoAllPax.Checked = True
        rdoSendCmds.Checked = True
        rdoEROnly.Checked = False
        rdoJustEnd.Checked = False
        rdoLeave.Checked = False

        'Initialize the account number
        If bkg.aian = Nothing Then
            ' The account number is only looked up when bkg.aian is still empty, so a value set
            ' earlier is kept.
            pnrobj.RetrievePNR(HostSession, "RTY")
            iPos = 0
            'If prnrem, get the aian.
            If frmMain.oMV.PrintAIAN Then
                ' Only the first accounting element is used; Exit For stops after its AccountNo is
                ' copied.
                For Each aiel In pnrobj.AccountingAIElements
                    aistr = aiel.AccountNo & ":" & aiel.ElementNo & ":" & aiel.Text
                    strErr &= aistr
                    bkg.aian = aiel.AccountNo
                    Exit For
                Next
            Else
                For Each remel In pnrobj.RemarkElements

                    aistr = remel.Text

                    ' Takes up to 10 characters after the "*AN" marker and trims them, e.g. remark
                    ' "X*AN 12345" gives "12345"; the first matching remark wins.
                    If InStr(remel.Text, "*AN") > 0 Then
                        bkg.aian = Trim(Mid(remel.Text, InStr(remel.Text, "*AN") + 3, 10))
                        Exit For
                    End If
                    iPos += 1
                Next
            End If

        End If

        ' If neither source yielded a value, the user is asked through frmAIAN.
        If bkg.aian = Nothing Then
            Dim frmgetaian As New frmAIAN
            frmgetaian.ShowDialog()

        End If

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click, Button3.Click
        lblErr.Text = ""
        ' Follows the current choice, so going back from Leave on screen to Send sends again.
        bkg.DoNotEnter = rdoLeave.Checked
        ' The three sections are checked only when sending commands; the other modes skip
        ' validation.
        If rdoSendCmds.Checked = True Then
            If (rdoBasic.Checked = False) And (rdoExtended.Checked = False) Then
                lblErr.Text = "Please select one from each section"
                Exit Sub

            End If
            If (rdoNoAir.Checked = False) And (rdoWithAir.Checked = False) Then
                lblErr.Text = "Please select one from each section"
                Exit Sub
            End If

            If (rdoAllPax.Checked = False) And (rdoPerPax.Checked = False) Then
                lblErr.Text = "Please select one from each section"
                Exit Sub
            End If

        End If
        ' Rebuilds invstr from the final control state so the stored command does not depend on
        ' which event fired last.
        Update_Inv()

        If editcmd = True Then
            frmInvEdit = New frmInvEdit()
            frmInvEdit.txtInvCmdLine.Text = invstr
            frmInvEdit.ShowDialog()
            If frmInvEdit.DialogResult = Windows.Forms.DialogResult.OK Then
                invstr = frmInvEdit.InvCmdMod
                frmInvEdit.Dispose()
            Else
                frmInvEdit.Dispose()
                frmInvEdit = Nothing
                editcmd = False
                Exit Sub
            End If
        End If
        bkg.g_InvCmd = invstr
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Examples: Basic, all passengers, no air gives "INVJ"; Extended, per passenger, with air
    ''' gives "INE/NoFare", and adding Credit gives "INE/NoFare/Credit".
    ''' </summary>
    Private Sub Update_Inv()
        ' Both flags are reset first so an early exit below leaves no stale edit or no-enter
        ' state.
        editcmd = False
        bkg.g_Inv_NoEnter = False
        ' JustEnd and EROnly return before lblCmd is updated, so the preview keeps its previous
        ' text.
        If rdoJustEnd.Checked = True Then
            invstr = "JustEnd"
            Exit Sub
        End If
        If rdoEROnly.Checked = True Then

            invstr = ""
            Exit Sub
        End If
        invstr = "IN"
        If rdoBasic.Checked = True Then
            invstr &= "V"
        Else
            invstr &= "E"
        End If
        If rdoAllPax.Checked = True Then
            invstr &= "J"
        End If
        If rdoWithAir.Checked = True Then
            invstr &= "/NoFare"

        End If
        If rdoLeave.Checked = True Then
            bkg.g_Inv_NoEnter = True
            lblCmd.Text = "CMD:" & invstr & " No Enter"
        Else
            bkg.g_Inv_NoEnter = False
            lblCmd.Text = "CMD:" & invstr
        End If
        If cbxNoFare.Checked = True Then
            ' Prevents a second "/NoFare" when rdoWithAir already added it.
            If InStr(invstr, "/NoFare") = 0 Then
                invstr &= "/NoFare"
                lblCmd.Text = "CMD:" & invstr & If(rdoLeave.Checked, " No Enter", "")

            End If

        End If

        If cbxCredit.Checked = True Then

            invstr &= "/Credit"
            lblCmd.Text = "CMD:" & invstr & If(rdoLeave.Checked, " No Enter", "")

        End If


        If rdoEditInvCmd.Checked = True Then
            editcmd = True
        Else
            editcmd = False
        End If
        ' Forces the label to repaint during event handling.
        Me.Refresh()
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click, Button4.Click
        ' Clears the command and flag on bkg so the caller sees nothing left over from this form.
        invstr = ""
        bkg.g_InvCmd = ""
        bkg.g_Inv_NoEnter = False
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

    ''' <summary>
    ''' Every option handler below only calls Update_Inv, so the preview always follows the current
    ''' controls.
    ''' </summary>
    Private Sub rdoNoAir_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoNoAir.CheckedChanged
        Update_Inv()
    End Sub

    Private Sub rdoWithAir_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoWithAir.CheckedChanged
        Update_Inv()
    End Sub

    Private Sub rdoAllPax_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoAllPax.CheckedChanged
        Update_Inv()
    End Sub

    Private Sub rdoPerPax_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoPerPax.CheckedChanged
        Update_Inv()
    End Sub


    Private Sub rdoBasic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoBasic.CheckedChanged
        Update_Inv()
    End Sub

    Private Sub rdoExtended_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoExtended.CheckedChanged
        Update_Inv()
    End Sub

    Private Sub rdoEROnly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoEROnly.CheckedChanged
        Update_Inv()
    End Sub

    Private Sub rdoJustEnd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoJustEnd.CheckedChanged
        Update_Inv()
    End Sub

    Private Sub rdoLeave_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoLeave.CheckedChanged
        Update_Inv()
    End Sub

    Private Sub rdoSendCmds_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSendCmds.CheckedChanged
        Update_Inv()
    End Sub

    Private Sub rdoEditInvCmd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoEditInvCmd.CheckedChanged
        Update_Inv()
    End Sub

    Private Sub cbxNoFare_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxNoFare.CheckedChanged

        Update_Inv()

    End Sub

    ''' <summary>
    ''' Credit changes also rebuild the string, adding or dropping the "/Credit" suffix.
    ''' </summary>
    Private Sub cbCredit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxCredit.CheckedChanged
        Update_Inv()
    End Sub
End Class
