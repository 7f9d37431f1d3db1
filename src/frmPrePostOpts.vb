''' <summary>
''' Dialog asking whether pre- and post-cruise options apply; the caller reads the two public flags
''' after ShowDialog returns OK or No.
''' </summary>
Public Class frmPrePostOpts

    ''' <summary>
    ''' Next sets these from the boxes; Previous clears them.
    ''' </summary>
    Public precruise, postcruise As Boolean

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        postcruise = cbxPost.Checked
        precruise = cbxPre.Checked

        ' Closes the modal dialog; the flags stay readable on the instance.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        precruise = False
        postcruise = False
        Me.DialogResult = System.Windows.Forms.DialogResult.No
    End Sub

End Class
