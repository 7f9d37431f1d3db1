''' <summary>
''' Client-information choice dialog: OK returns DialogResult.OK and Back returns No to the caller
''' of ShowDialog.
''' </summary>
Public Class frmCliOpts

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' Assigning DialogResult closes a modal form, so no Close call is needed.
        Me.DialogResult = System.Windows.Forms.DialogResult.No
    End Sub

    Private Sub frmCliOpts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Defaults only when both are clear, so a choice already set before the form loads is
        ' kept.
        If (rdoEnterClient.Checked = False And rdoNoCliInfo.Checked = False) Then
            rdoEnterClient.Checked = False
            rdoNoCliInfo.Checked = True
        End If
    End Sub

End Class
