''' <summary>
''' Dialog recording the air choice for the booking in bkg: OK maps the checked option to airtype
''' and flags cruise with air, Back clears airtype and flags cruise only. bkg must be set before
''' either button is clicked.
''' </summary>
Public Class frmAirOpts
    Public bkg As clsBkg
    Public airtype As String
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        rdoAirinPnr.Checked = True
    End Sub
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If rdoRmksOnly.Checked = True Then airtype = "Rmks"
        If rdoGKAir.Checked = True Then airtype = "GK"
        If rdoAirinPnr.Checked = True Then airtype = "PNR"

        bkg.cruiseandair = True
        bkg.cruiseonly = False
        ' Setting DialogResult closes a modally shown form, returning OK to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        airtype = ""
        bkg.cruiseandair = False
        bkg.cruiseonly = True
        ' No tells the caller the user went back rather than choosing air.
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub
End Class
