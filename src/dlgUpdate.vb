''' <summary>
''' Dialog that shows the installed and latest version strings and lets the user start an update or
''' cancel. Callers must set myver and curver before showing it, because Load copies them into the
''' labels once; clicking the link opens the installer address through the system's default handler
''' and then ends the whole application.
''' </summary>
Public Class dlgUpdate

    Public myver As String
    Public curver As String

    Private Sub lnkUpdate_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkUpdate.LinkClicked
        Try
            MsgBox("This will close LorneZo before upgrading")
            ' If the installer address can't be opened, the exception skips End and the catch
            ' returns No, so the app keeps running.
            GetUpdate()
            lnkUpdate.LinkVisited = True
            End
        Catch ex As Exception
            MessageBox.Show("Unable to upgrade. Contact Renviria Consulting")
            Me.DialogResult = Windows.Forms.DialogResult.No
            Return
        End Try
        Me.DialogResult = Windows.Forms.DialogResult.Yes

    End Sub
    Public Sub GetUpdate()
        System.Diagnostics.Process.Start("https://www.zalravel.com/files/Amadeus/install/ts-setup.exe")
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Setting DialogResult closes a modal dialog and hands No back to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

    Private Sub dlgUpdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblYourVersion.Text = "Your Version " & myver
        lblLatest.Text = "Latest Version " & curver
    End Sub
End Class
