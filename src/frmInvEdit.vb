''' <summary>
''' Collects an edited invoice command line in a modal dialog. OK accepts only non-empty text,
''' stores it in InvCmdMod and closes with DialogResult.OK, while Back clears InvCmdMod and closes
''' with DialogResult.No.
''' </summary>
Public Class frmInvEdit

    Public InvCmdMod As String

    Private Sub frmInvEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        lblErr.Text = ""
        ' TextLength counts spaces, so input made only of whitespace passes this check.
        If txtInvCmdLine.TextLength = 0 Then
            lblErr.Text = "Invoice Command is blank. Click cancel to return to previous screen"
            Exit Sub
        Else
            InvCmdMod = txtInvCmdLine.Text
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        InvCmdMod = ""
        Me.DialogResult = System.Windows.Forms.DialogResult.No
    End Sub
End Class
