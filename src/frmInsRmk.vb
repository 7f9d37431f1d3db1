''' <summary>
''' Insurance remarks step: shows the agency's RII lines from the settings for the agent to edit;
''' Next stores them on bkg as RII remarks, Previous clears them.
''' </summary>
Public Class frmInsRmk

    Public omv As clsGlobalVars
    Public bkg As clsBkg

    Private Sub frmInsRmk_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblErr.Text = ""
        txtRII1.Text = omv.RIIone
        txtRII2.Text = omv.RIItwo
        txtRII3.Text = omv.RIIthree
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim rmkCmd As String = ""
        For Each rmk As String In New String() {txtRII1.Text, txtRII2.Text, txtRII3.Text}
            If Trim(rmk) <> "" Then rmkCmd &= "RII" & Trim(rmk) & ";"
        Next
        If rmkCmd = "" Then
            lblErr.Text = "Insurance Remark is Required"
            txtRII1.Focus()
            Exit Sub
        End If
        bkg.g_insRIICmd = rmkCmd
        DialogResult = DialogResult.OK
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        bkg.g_insRIICmd = ""
        DialogResult = DialogResult.No
    End Sub
End Class
