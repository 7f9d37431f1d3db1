' Shows an About dialog with a caller-supplied version and launches web and mail links through the
' system's default handlers. The caller sets version before showing the form, since only the Load
' handler reads it. Each click handler wraps Process.Start in Try, so a failed launch just shows a
' message.
Imports System.Windows.Forms

Public Class dlgAbout
    ''' <summary>
    ''' Assign this before the dialog loads, because dlgAbout_Load copies it into lblVer once and
    ''' later changes are never shown.
    ''' </summary>
    Public version As String
    Public vernum As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblContact.LinkClicked
        ' Process.Start throws if nothing can open the address, and the Catch turns that into a
        ' message box.
        Try
            Me.VisitLink()
        Catch
            MessageBox.Show("Unable to open link that was clicked.")
        End Try
    End Sub

    Public Sub VisitLink()
        ' Change the color of the link text by setting LinkVisited
        ' to True.
        Me.lnklblContact.LinkVisited = True
        'Call the Process.Start method to open the default browser
        'with a URL:
        System.Diagnostics.Process.Start("http://www.contoso.example/contact.html")

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Try
            Me.VisitHome()
        Catch
            MessageBox.Show("Unable to open link that was clicked.")
        End Try
    End Sub
    Public Sub VisitHome()
        'Call the Process.Start method to open the default browser
        'with a URL:
        System.Diagnostics.Process.Start("http://www.contoso.example/")

    End Sub

    ''' <summary>
    ''' The hand cursor on enter, reset on leave, marks the picture as clickable.
    ''' </summary>
    Private Sub PictureBox1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseEnter
        Me.Cursor = Windows.Forms.Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        Me.Cursor = Windows.Forms.Cursors.Default
    End Sub

    Private Sub dlgAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.lblVer.Text = "Version " & version
    End Sub

    Private Sub lnkLabelEmail_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLabelEmail.LinkClicked
        Try
            Process.Start("mailto:jane@contoso.example")
        Catch
            MsgBox("Couldn't create email")
        End Try
    End Sub
End Class
