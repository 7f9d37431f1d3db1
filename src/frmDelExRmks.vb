' Lets the agent choose which exchange-related remarks in the current booking to delete, and turns
' those choices into an XE delete command. On load, get_rmks retrieves the record with RTR and
' lists each remark containing *EX or *CM$, already checked. If none was added, normks is set and
' the form closes at once with OK. Next joins the element numbers of the checked items into
' bkg.g_delCmd and returns OK, while Back empties it and returns No. Context-menu entries check,
' clear or invert the list.
Imports k1aHostToolKit
Imports s1aPNR

''' <summary>
''' get all remarks containing *EX or *CM$ and list them so the agent
''' can choose which ones to delete. The XE command built from the
''' checked items is passed back in bkg.g_delCmd.
''' </summary>
Public Class frmDelExRmks
    ''' <summary>
    ''' The caller's booking object; its g_delCmd is this form's only output, and both buttons set
    ''' it.
    ''' </summary>
    Public bkg As clsBkg
    ''' <summary>
    ''' Set by get_rmks when no matching remark was added; Load then closes with OK, so the list is
    ''' never shown empty.
    ''' </summary>
    Public normks As Boolean
    Dim delCmd As String
    Dim frmPrevInvInfo As frmPrevInvInfo
    Dim ans As DialogResult
    Dim msdata(-1) As String
    Dim goback As Boolean
    ''' <summary>
    ''' Set by Next so that a later Load skips get_rmks and keeps the agent's choices instead of
    ''' retrieving the record again.
    ''' </summary>
    Dim okClicked As Boolean
    Private opnr As New PNR

    Private Sub frmExchRmks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If okClicked = False Then get_rmks()
        If normks = True Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            Dim s As String = "Exchange Information found." & vbCrLf & "Selected items will be " & _
        " deleted. Unchecked items will remain. Click Next when finished" & vbCrLf & "Click Next when finished"
            lblPrevRmks.Text = s
        End If

    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If clbRmks.CheckedItems.Count > 0 Then
            delCmd = "XE"
            Dim j As Integer
            For j = 0 To clbRmks.CheckedItems.Count - 1
                ' The first two characters of each checked item carry the element number, with a
                ' space after one digit. Example: items "9  ..." and "15 ..." build "XE9,15,".
                delCmd = delCmd & Trim(Mid(clbRmks.CheckedItems(j), 1, 2)) & ","
            Next
            ' Drops the trailing comma, so "XE9,15," becomes "XE9,15".
            delCmd = Mid(delCmd, 1, Len(delCmd) - 1)
        Else
            ' With nothing checked the command stays empty, so OK with an empty g_delCmd means
            ' there is nothing to delete.
            delCmd = ""
        End If

        okClicked = True
        bkg.g_delCmd = delCmd
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        delCmd = ""
        bkg.g_delCmd = ""
        ' No tells the caller to step back, and the command is cleared so no delete from an
        ' earlier Next is left behind.
        Me.DialogResult = System.Windows.Forms.DialogResult.No
    End Sub

    Private Sub get_rmks()
        Dim session As New HostSession
        Dim oTools As New clsPnr
        Dim element As RemarkElement
        Dim ibox As Integer = 0
        Dim i As Integer
        Dim rmk As String = ""
        Dim pRmk As String = ""

        opnr.RetrievePNR(session, "RTR")
        i = 0
        ' The list is filled only when it is empty, so items already present and their check marks
        ' are kept.
        If clbRmks.Items.Count = 0 Then
            Me.Cursor = Cursors.WaitCursor

            clbRmks.BeginUpdate()
            For Each element In opnr.RemarkElements
                pRmk = element.Text
                ' The display text is the element number, a space, then the remark text from its
                ' third character on. For example, element 9 with text "ABCD" shows as "9 CD".
                ' btnOK reads the number back from the first two characters.
                pRmk = element.ElementNo & " " & Mid(pRmk, 3, Len(pRmk) - 2)

                If InStr(element.Text, "*EX") > 0 Or InStr(element.Text, "*CM$") > 0 Then
                    clbRmks.Items.Add(pRmk, True)
                    ibox = ibox + 1
                End If
            Next
            i = i + ibox
            clbRmks.EndUpdate()
            clbRmks.Refresh()

            Me.Cursor = Cursors.Default
        End If

        ' Counts only items added during this call.
        If i = 0 Then
            normks = True
        Else
            clbRmks.Show()
        End If
    End Sub
    Private Sub ClearAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearAllToolStripMenuItem.Click
        Dim itm As Integer
        For itm = 0 To clbRmks.Items.Count - 1
            ' Items with "FP" at characters five and six stay checked when the list is cleared.
            If Mid(clbRmks.Items(itm), 5, 2) <> "FP" Then
                clbRmks.SetItemChecked(itm, False)
            End If
        Next
    End Sub
    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        Dim itm As Integer
        For itm = 0 To clbRmks.Items.Count - 1
            If clbRmks.GetItemCheckState(itm) <> CheckState.Checked Then
                clbRmks.SetItemChecked(itm, True)
            End If
        Next
    End Sub
    Private Sub InvertToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvertToolStripMenuItem.Click
        Dim itm As Integer
        For itm = 0 To clbRmks.Items.Count - 1
            ' Unchecked items become checked. Checked ones are unchecked unless they carry "FP" at
            ' characters five and six, as in Clear All.
            If clbRmks.GetItemCheckState(itm) <> CheckState.Checked Then
                clbRmks.SetItemChecked(itm, True)
            Else
                If Mid(clbRmks.Items(itm), 5, 2) <> "FP" Then
                    clbRmks.SetItemChecked(itm, False)
                End If
            End If
        Next
    End Sub
    Private Sub CancelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelToolStripMenuItem.Click
        ' Closes the context menu without changing any check mark.
        ctMenu1.Hide()
    End Sub
End Class
