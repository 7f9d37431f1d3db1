''' <summary>
''' Lets the user pick an invoice type: each choice button writes a fixed string into the shared
''' booking's invtype and closes, while Back closes leaving it unchanged, so the caller reads
''' bkg.invtype afterwards.
''' </summary>
Public Class frmInvType
    ''' <summary>
    ''' Must be assigned before the form is shown, because the choice buttons use it without a null
    ''' check.
    ''' </summary>
    Public bkg As clsBkg
    Private Sub btnDep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDep.Click

        bkg.invtype = "Deposit"
        Me.Close()

    End Sub

    Private Sub btnFull_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFull.Click

        bkg.invtype = "Full"
        Me.Close()

    End Sub

    Private Sub btnAddDep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddDep.Click

        bkg.invtype = "AddDep"
        Me.Close()

    End Sub

    Private Sub btnFinal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinal.Click

        bkg.invtype = "Final"
        Me.Close()

    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click

        Me.Close()

    End Sub

    Private Sub frmInvType_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        lblMSType.Text = frmMain.msType

    End Sub
End Class
