Public Class frmCruiseOnly
Public cruisonly As Boolean
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        rdoCruiseOnly.Checked = True
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If rdoCruiseOnly.Checked = True Then
            cruisonly = True
        Else
            cruisonly = False
        End If
        ' Closes the dialog; cruisonly is set only on this path.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' Replaces the button's Cancel result, so callers get No for both Previous and Escape.
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub
End Class
