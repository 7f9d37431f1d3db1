''' <summary>
''' Collects the details of a miscellaneous tour booking, stores them on the shared bkg object, and
''' turns them into two command strings for the caller. The caller assigns miscsource, which merges
''' four vendor tables into AllVendors and binds the vendor and travel-type lists. It sets novendors
''' or nottypes when a list is empty. On load, the form returns Abort if there are no travel types,
''' and for Final or AddDep invoices it pre-fills fields from bkg. OK validates the input, copies
''' the fields onto bkg and builds misCmd and turCmd into bkg.g_turMisCmd and bkg.g_turCmd, while
''' Back clears both and returns No.
''' </summary>
Public Class frmMisc
    Inherits System.Windows.Forms.Form
    Public bkg As New clsBkg
    Dim turCmd As String
    Dim misCmd As String
    Public oMV As clsGlobalVars
    Public nottypes As Boolean
    Public novendors As Boolean

    ''' <summary>
    ''' Assigning a data set rebuilds the bound lists, so it should happen before the form is shown,
    ''' because Load reads DataSet11.TravelTypes. An empty list only shows a message and sets a
    ''' flag; the form stays open, and the caller must check nottypes and novendors.
    ''' </summary>
    Public Property miscsource() As DataSet1
        Get
            Return DataSet11
        End Get
        Set(ByVal Value As DataSet1)
            DataSet11 = Value
            LoadAllVendors()
            ' Load Vendors
            TVendorBindingSource.DataSource = AllVendors
            ' Count reflects the rows that LoadAllVendors just imported into AllVendors.
            If TVendorBindingSource.Count < 1 Then
                MsgBox("No vendors found")
                novendors = True
            End If

            TTBindingSource.DataSource = DataSet11

            If TTBindingSource.Count < 1 Then
                MsgBox("No Travel Types found." & vbCrLf & "Add Travel Types and Try again")
                nottypes = True
            End If

        End Set
    End Property
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        init()
        'Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub init()

        ' The pay-now option is ticked by default for every new form.
        cbxPayNow.Checked = True
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        lblErr.Text = ""
        ' Each failed check writes to lblErr, moves the focus and exits without setting
        ' DialogResult, so the dialog stays open for correction.
        If txtNumPax.Text = "" Then
            lblErr.Text = "Number of passengers is required"
            txtNumPax.Focus()
            Exit Sub
        End If
        ' IsNumeric also accepts values such as "2.5", which CInt below rounds to even, giving 2.
        If IsNumeric(txtNumPax.Text) = False Then
            lblErr.Text = "Invalid Number of passengers"
            txtNumPax.Focus()
            Exit Sub
        End If
        If cboTT.SelectedIndex < 0 Then
            lblErr.Text = "Travel Types is required"
            cboTT.Focus()
            Exit Sub
        End If

        If txtNumPax.TextLength > 0 Then
            bkg.numpax = CInt(txtNumPax.Text)
        Else
            bkg.numpax = 0
        End If
        ' CDate parses the picker's displayed text, so the result depends on the picker format and
        ' the current culture.
        bkg.depdate = CDate(dtpDep.Text)
        bkg.retdate = CDate(dtpRet.Text)
        bkg.segcity = txtArrCity.Text
        bkg.tourco = cboVendor.Text
        bkg.turhotelname = txtHotel.Text
        bkg.destination = txtDest.Text
        bkg.turadddescript = txtDesc.Text
        bkg.cfm = txtConf.Text
        bkg.grpinvcode = cboGroup.Text
        bkg.turmealplan = cboMP.Text
        bkg.turtransfers = cboTfrs.Text
        bkg.turadddescript = txtDesc.Text

        ' The itinerary comes from the arrival city, the same text as segcity, not from
        ' txtSegCity.
        bkg.itin = txtArrCity.Text
        bkg.vencode = CStr(cboVendor.SelectedValue)
        bkg.ttnum = CStr(cboTT.SelectedValue)
        ' The number of nights is the count of day boundaries crossed, so a 3rd to 10th trip gives
        ' 7. It is 0 unless the return date was moved after departure, since changing departure
        ' resets the return date.
        bkg.numnts = DateDiff(DateInterval.Day, bkg.depdate, bkg.retdate)
        ' For example, 2 passengers, city CUN and departure on the 5th of March give
        ' "RU1AHK2CUN05Mar*MISC/7 night tour with ..." in an English culture, with the optional
        ' hotel and destination phrases added after that.
        misCmd = "RU1AHK" & CStr(bkg.numpax) & bkg.segcity & Format(bkg.depdate, "ddMMM") & "*MISC/"
        misCmd = misCmd & CStr(bkg.numnts) & " night tour"
        misCmd = misCmd & " with " & bkg.tourco
        If bkg.turhotelname <> "" Then
            misCmd = misCmd & " at " & bkg.turhotelname
        End If
        If bkg.destination <> "" Then
            misCmd = misCmd & " in " & bkg.destination
        End If
        misCmd = misCmd & " departing on " & Format(bkg.depdate, "MMMM d yyyy")

        ' Each remark begins with RII and ends with a semicolon. The confirmation remark is always
        ' added, even when the confirmation number is blank.
        turCmd = "RIIConfirmation number is " & bkg.cfm & ";"
        If bkg.turtransfers <> "" Then
            If bkg.turtransfers = "None" Then
                turCmd = turCmd & "RIIThere are no transfers included in this tour;"
            Else
                turCmd = turCmd & "RII " & bkg.turtransfers & " transfers are included in this tour;"
            End If
        End If
        If bkg.turadddescript <> "" Then
            turCmd = turCmd & "RII " & bkg.turadddescript & ";"
        End If
        If bkg.turmealplan <> "" Then
            ' None and EP map to no meals, and MAP maps to two meals a day. Any other non-empty
            ' value is quoted as it stands.
            If bkg.turmealplan = "None" Or bkg.turmealplan = "EP" Then
                turCmd = turCmd & "RIITour includes no meals;"
            ElseIf bkg.turmealplan = "MAP" Then
                turCmd = turCmd & "RIITour includes 2 meals per day;"
            ElseIf bkg.turmealplan = "All Inclusive" Then
                turCmd = turCmd & "RIITour includes all meals,drinks, taxes and gratuities;"
            Else
                turCmd = turCmd & "RIIMeal plan is " & bkg.turmealplan & ";"
            End If
        End If
        If cbxPassportReq.Checked Then turCmd = turCmd & "RII Passport is required;"
        If cbxPOC.Checked Then turCmd = turCmd & "RII Proof of citizenship is required;"
        bkg.g_turMisCmd = misCmd
        bkg.g_turCmd = turCmd
        ' Setting DialogResult closes the modal dialog and returns OK, which tells the caller that
        ' the g_tur command fields on bkg are ready.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        misCmd = ""
        turCmd = ""
        ' No tells the caller that the user went back, as opposed to OK or Abort.
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

    Private Sub dtpDep_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpDep.ValueChanged
        ' Every change to the departure date resets the return date. For this reason, Load sets
        ' dtpDep before dtpRet, so a preloaded return date is not overwritten.
        dtpRet.Value = dtpDep.Value
    End Sub

    Private Sub txtNumPax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumPax.TextChanged
        ' The light yellow background marks a required field that is still empty.
        If txtNumPax.TextLength > 0 Then
            txtNumPax.BackColor = Color.White
        Else
            txtNumPax.BackColor = Color.LightYellow
        End If
    End Sub

    Private Sub txtConf_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtConf.TextChanged
        If txtConf.TextLength > 0 Then
            txtConf.BackColor = Color.White
        Else
            txtConf.BackColor = Color.LightYellow
        End If
    End Sub

    Private Sub txtSegCity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSegCity.TextChanged
        If txtSegCity.TextLength > 0 Then
            txtSegCity.BackColor = Color.White
        Else
            txtSegCity.BackColor = Color.LightYellow
        End If
    End Sub
    ''' <summary>
    ''' Rows are appended from AVendor, ConVend, TVendor and IVendor, in that order. Empty tables
    ''' are skipped.
    ''' </summary>
    Private Sub LoadAllVendors()
        Dim vrow As DataRow
        If DataSet11.AVendor.Count > 0 Then
            For Each vrow In DataSet11.AVendor
                AllVendors.ImportRow(vrow)
            Next
        End If
        If DataSet11.ConVend.Count > 0 Then
            For Each vrow In DataSet11.ConVend
                AllVendors.ImportRow(vrow)
            Next
        End If
        If DataSet11.TVendor.Count > 0 Then
            For Each vrow In DataSet11.TVendor
                AllVendors.ImportRow(vrow)
            Next
        End If
        If DataSet11.IVendor.Count > 0 Then
            For Each vrow In DataSet11.IVendor
                AllVendors.ImportRow(vrow)
            Next
        End If


    End Sub

    Private Sub frmMisc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' If the data set has no travel types, the form ends at once with Abort, before any fields
        ' are pre-filled.
        cboVendor.SelectedItem = -1
        If DataSet11.TravelTypes.Count = 0 Then
            MsgBox("Please set up travel types before running this script", , "Misc. Script")
            Me.DialogResult = Windows.Forms.DialogResult.Abort
            Exit Sub
        End If

        lblITVar.Text = bkg.invtype
        If bkg.invtype = "Final" Or bkg.invtype = "AddDep" Then
            ' Comparing with Nothing tests against the default Date value, so only dates that were
            ' set on bkg are copied into the pickers.
            If bkg.depdate <> Nothing Then
                dtpDep.Value = bkg.depdate
            End If
            If bkg.retdate <> Nothing Then
                dtpRet.Value = bkg.retdate
            End If
            If bkg.numpax > 0 Then
                txtNumPax.Text = CStr(bkg.numpax)
            End If
            If bkg.cfm <> "" Then
                txtConf.Text = bkg.cfm
            End If

            If bkg.itin <> "" Then
                txtSegCity.Text = bkg.itin
            End If
        End If
        ' The home city is a fallback used only when no itinerary was preloaded. txtSegCity is not
        ' read by btnOk_Click, which takes the city from txtArrCity.
        If oMV.HomeCity <> "" Then
            If txtSegCity.TextLength = 0 Then txtSegCity.Text = oMV.HomeCity
        End If

    End Sub


    Private Sub txtArrCity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtArrCity.TextChanged
        ' Like the other required fields, the arrival city turns light yellow while it is empty.
        If txtArrCity.TextLength = 0 Then
            txtArrCity.BackColor = Color.LightYellow
        Else
            txtArrCity.BackColor = Color.White

        End If
    End Sub

End Class
