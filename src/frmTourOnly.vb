Public Class frmTourOnly
    ''' <summary>
    ''' Set only when Next is clicked; read it only after ShowDialog returns OK.
    ''' </summary>
    Public touronly As Boolean

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        rdoTourOnly.Checked = True
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If rdoTourOnly.Checked = True Then
            touronly = True
        Else
            touronly = False
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' Runs after the designer's Cancel result is applied, so Previous and Escape both return
        ' No.
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub
End Class
