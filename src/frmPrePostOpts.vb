Public Class frmPrePostOpts

    ''' <summary>
    ''' Next only ever sets these to True; they return to False only when Previous is pressed.
    ''' </summary>
    Public precruise, postcruise As Boolean

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        If cbxPost.Checked = True Then
            postcruise = True
        End If

        If cbxPre.Checked = True Then
            precruise = True
        End If

        Me.DialogResult = System.Windows.Forms.DialogResult.OK

    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        precruise = False
        postcruise = False
        ' Replaces the button's designer Cancel result.
        Me.DialogResult = System.Windows.Forms.DialogResult.No
    End Sub

End Class
