''' <summary>
''' Dialog that collects free text: pressing Ok copies the text box into geninfo and closes with an
''' OK result, so geninfo holds the text once OK is returned.
''' </summary>
Public Class frmGenReq
    Public geninfo As String
    Private Sub frmGenReq_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtInfo.Focus()
    End Sub
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        lblErr.Text = ""
        geninfo = txtInfo.Text
        Me.DialogResult = DialogResult.OK  'set the dialog result as ok from the parent and stop
        Me.Close()
    End Sub
    Private Sub txtInfo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInfo.TextChanged
        ' An empty box is shaded light yellow as a cue, but Ok still accepts empty text.
        If txtInfo.TextLength = 0 Then
            txtInfo.BackColor = Color.LightYellow
        Else
            txtInfo.BackColor = Color.White
        End If
    End Sub

End Class
