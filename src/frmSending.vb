''' <summary>
''' Runs a transmission through bkg as soon as the form loads, so bkg must be set before showing it;
''' the wait text is painted before the blocking send call, and OK is enabled only once that call
''' returns.
''' </summary>
Public Class frmSending
    Public bkg As clsBkg
    Dim testfile As String
    Public sendstr As String
    Public oMV As clsGlobalVars

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub frmSending_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If bkg.DoNotEnter Then
            bkg.Send_NoEnter()
        Else
            lblWait.TextAlign = Drawing.ContentAlignment.MiddleCenter
            MyBase.Show()
            lblWait.Text = "Transmitting..... Please Wait."
            Me.Refresh()
            bkg.send()
        End If
        lblWait.Text = "Tramsmission complete!"
        Me.Refresh()
        btnOk.Enabled = True
    End Sub
End Class
