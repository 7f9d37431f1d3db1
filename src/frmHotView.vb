Imports k1aHostToolKit

Public Class frmHotView
    Private WithEvents oSess As HostSession
    Private oResp As HostResponse
    Public Hdtl As String 'contains the Hotel entry being viewed
    Public topline As String 'first line on the current screen

    ''' <summary>
    ''' Paging checks read oResp, so it starts as the session's last response and each move replaces
    ''' it.
    ''' </summary>
    Private Sub frmHotView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        oSess = New HostSession
        oResp = oSess.LastResponse
        txtDetails.Text = Hdtl
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        Me.Close()
        Hdtl = ""
        ' Runs after the button's own Cancel result is applied, so the caller sees No, with Hdtl
        ' already cleared.
        Me.DialogResult = DialogResult.No  'set the dialog result as no from the parent and stop
    End Sub
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Me.Close()
        Hdtl = ""
        topline = ""
        ' Overrides the button's Cancel result, so the caller sees OK, with Hdtl and topline
        ' emptied.
        Me.DialogResult = DialogResult.OK  'set the dialog result as yes from the parent and stop
    End Sub
    Private Sub btnMvTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMvTop.Click
        'check we already at the top
        If oResp.Text = "" Then Exit Sub
        ' An empty topline makes InStr return 1, so Top and Up then never send.
        If InStr(oResp.Text, Trim(topline)) Then Exit Sub  'if top line then stop
        oResp = oSess.Send("MT", True) 'move up the screen
        txtDetails.Text = oResp.Text
        Me.Refresh()
    End Sub
    Private Sub btnMvUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMvUp.Click
        'check we already at the top
        If oResp.Text = "" Then Exit Sub
        If InStr(oResp.Text, Trim(topline)) Then Exit Sub  'if top line then stop
        oResp = oSess.Send("MU", True) 'move up the screen
        txtDetails.Text = oResp.Text
        Me.Refresh()
    End Sub
    Private Sub btnMvDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMvDown.Click
        'check we already at the bottom
        If oResp.Text = "" Then Exit Sub
        ' Down and Bottom stop once the last screen holds END OF DISPLAY.
        If InStr(oResp.Text, "END OF DISPLAY") > 0 Then Exit Sub  'if BOD line then get out
        oResp = oSess.Send("MD", True) 'move down the screen
        txtDetails.Text = oResp.Text
        Me.Refresh()
    End Sub
    Private Sub btnMvBottom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMvBottom.Click
        'check we already at the bottom
        If oResp.Text = "" Then Exit Sub
        If InStr(oResp.Text, "END OF DISPLAY") > 0 Then Exit Sub  'if BOD line then get out
        oResp = oSess.Send("MB", True) 'move down the screen
        txtDetails.Text = oResp.Text
        Me.Refresh()
    End Sub

End Class
