''' <summary>
''' Dialog that records the user's travel insurance choice for a booking. OK stores a label for the
''' checked radio button in insoption, and for the none, brochure and declined choices also writes a
''' matching remark command, or an empty string, to bkg.g_insCmd. The other choices leave that
''' command untouched. Back clears the command and returns DialogResult.No. bkg must be assigned
''' before either button is clicked.
''' </summary>
Public Class frmInsOpts
    Private insCmd As String
    Public insoption As String
    Public bkg As clsBkg

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If Me.rdoBtnNoIns.Checked Then
            insoption = "None"
            insCmd = ""
            bkg.g_insCmd = ""
            Me.DialogResult = Windows.Forms.DialogResult.OK
        ElseIf Me.rdoBtnBroch.Checked Then
            ' Each remark segment starts with RII and ends with a semicolon, so the brochure text
            ' holds three segments.
            insCmd = "RIIYou have been given a travel insurance brochure;"
            insCmd = insCmd & "RII....Please note you have not purchased insurance at this time;"
            insCmd = insCmd & "RII....Cancellation penalties may apply;"
            insoption = "Brochure"
            bkg.g_insCmd = insCmd
            Me.DialogResult = Windows.Forms.DialogResult.OK
        ElseIf Me.RdoBtnDeclined.Checked Then
            insCmd = "RIIYou have declined travel insurance protection;"
            insCmd = insCmd & "RII....Please note cancellation penalties may apply;"
            insoption = "Declined"
            bkg.g_insCmd = insCmd
            Me.DialogResult = Windows.Forms.DialogResult.OK
        ElseIf Me.rdoBtn3ptyIns.Checked Then
            ' While frmIns3Pty reports no vendors, DialogResult is not set, so the dialog stays
            ' open for another choice.
            frmIns3Pty.vendsource = frmMain.DataSet11
            If frmIns3Pty.novendors Then
                MsgBox("No Insurance vendors found. Add Insurance Vendor" & Chr(13) & Chr(10) & "In Tools,Vendors,Insurance and Try again")
            Else
                insoption = "3rdParty"
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        ElseIf Me.rdoBtnVndrIns.Checked Then
            insoption = "VendorIns"
            Me.DialogResult = Windows.Forms.DialogResult.OK
        ElseIf Me.rdoInsRmks.Checked Then
            insoption = "Remarks"
            Me.DialogResult = Windows.Forms.DialogResult.OK

        Else
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        insCmd = ""
        ' Clearing the command here discards any brochure or declined text from an earlier OK.
        bkg.g_insCmd = ""
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        rdoBtnNoIns.Checked = True
    End Sub
End Class
