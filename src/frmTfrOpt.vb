' Modal dialog asking whether to include transfers: OK sets Transfers from the radio buttons and
' closes with OK, while Back closes with No and leaves Transfers unchanged.
Option Explicit On

Public Class frmTfrOpt
    Public Transfers As Boolean

    Public Sub New()

        InitializeComponent()
        ' Defaults to no transfers, so OK without a change sets Transfers to False.
        Me.rdoNoTfr.Checked = True
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If Me.rdoNoTfr.Checked Then
            Transfers = False
        Else : Transfers = True
        End If

        ' Setting DialogResult closes the modal form, so callers should read Transfers only when
        ' ShowDialog returns OK.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.DialogResult = DialogResult.No
    End Sub
End Class
