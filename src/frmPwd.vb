''' <summary>
''' Password gate for the settings screen: OK stays disabled until the box holds eight characters or
''' is left non-empty; a match with the stored settings password opens frmSettings modally, a
''' mismatch resets the box.
''' </summary>
Public Class frmPwd
    Public pwtype As String

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        If txtPwd.Text = My.Settings.SettingsPassword Then
            Me.Close()
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            ' frmSettings is shown from inside this handler, so this click does not finish until
            ' the settings dialog closes.
            frmSettings.ShowDialog()
        Else
            ' Clearing the box keeps OK disabled until TextChanged or Leave re-enables it.
            txtPwd.Text = ""
            txtPwd.BackColor = Color.LightYellow
            txtPwd.Focus()
            btnOk.Enabled = False
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.No
        Me.Close()
    End Sub

    Private Sub txtPwd_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPwd.Leave

        If txtPwd.TextLength = 0 Then
            txtPwd.BackColor = Color.LightYellow
            btnOk.Enabled = False
        Else
            txtPwd.BackColor = Color.White
            btnOk.Enabled = True
            btnOk.Focus()
        End If

    End Sub

    Private Sub frmPwd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'set initial conditions/state
        btnOk.Enabled = False
        txtPwd.Text = ""
        txtPwd.BackColor = Color.LightYellow
        txtPwd.Focus()
    End Sub

    Private Sub txtPwd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPwd.TextChanged
        ' Fires on exactly 8 characters; later edits never disable OK here.
        If txtPwd.TextLength = 8 Then
            btnOk.Enabled = True
            btnOk.Focus()
        End If
    End Sub

End Class
