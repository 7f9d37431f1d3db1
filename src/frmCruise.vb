' Collects cruise booking details in a dialog, validates them and copies them onto the shared bkg
' booking object, together with two host command strings built from them. The OK handler checks
' fields in a fixed order and stops at the first failure, showing a message and focusing that
' control. It then fills bkg, looks up city names through a host session, and builds a segment
' command plus a remark string of semicolon-separated RII entries. Load and the cruise line
' handler read bkg, so the caller must assign it before showing the form; OK and Back end the
' dialog with OK or No.
Imports k1aHostToolKit
Imports k1aHostConstantsLib
Public Class frmCruise
    Inherits System.Windows.Forms.Form
    Dim vendors As New LorneZo.DataSet1.CVendorDataTable
    Dim ships As New LorneZo.DataSet1.ShipsDataTable
    Public oMV As clsGlobalVars
    Public bkg As clsBkg
    Dim cruCmd As String
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Setting a new dataset also rebinds both binding sources, so the cruise line and ship lists
    ''' follow it.
    ''' </summary>
    Public Property cruisesource() As LorneZo.DataSet1
        Get
            Return DataSet1
        End Get
        Set(ByVal Value As LorneZo.DataSet1)
            DataSet1 = Value
            CVendorBindingSource.DataSource = DataSet1
            CVendorShipsBindingSource.DataSource = DataSet1
        End Set
    End Property
   
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        init()

    End Sub

#End Region
    Private misCmd As String
   
    ''' <summary>
    ''' Runs from the constructor after InitializeComponent, so the controls already exist when the
    ''' defaults are applied.
    ''' </summary>
    Private Sub init()
        cbxPayNow.Checked = True
        If cboSeat.Text <> "" Then
            cboSmoke.Enabled = False
        End If
        cbxPOC.Checked = True
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        lblErr.Text = ""

        ' Return must fall on a strictly later day, so a same-day return is rejected; changing
        ' departure copies its value into return, so the user must then move return forward.
        If dtpRet.Value.Date <= dtpDep.Value.Date Then
            lblErr.Text = "Return Date Must be later than Depart Date"
            dtpRet.Focus()
            Exit Sub
        End If

        If txtNumPax.TextLength = 0 Then
            lblErr.Text = "Number of passengers required"
            txtNumPax.Focus()
            Exit Sub
        End If

        If cboCruiseLine.Text.Length = 0 Then
            lblErr.Text = "Cruise line is required"
            cboCruiseLine.Focus()
            Exit Sub
        End If
        If txtSegCity.TextLength <> 3 Then
            lblErr.Text = "Invalid Embarkation City"
            txtSegCity.Focus()
            Exit Sub
        End If
        If txtDebarkCity.TextLength <> 3 Then
            lblErr.Text = "Invalid Debarkation City"
            txtDebarkCity.Focus()
            Exit Sub
        End If
        If txtConf.TextLength = 0 Then
            lblErr.Text = "Confirmation number is required"
            txtConf.Focus()
            Exit Sub
        End If
        ' Runs after the length check, so only non-blank text gets here; IsNumeric accepts a
        ' decimal such as "2.5", which CInt rounds to 2.
        If IsNumeric(txtNumPax.Text) = False Then
            lblErr.Text = "Invalid Number of passengers"
            txtNumPax.Focus()
            Exit Sub
        End If

        ' The earlier length check already exits on empty text, so the zero branch is not reached
        ' from this handler.
        If txtNumPax.TextLength > 0 Then
            bkg.numpax = CInt(txtNumPax.Text)
        Else
            bkg.numpax = 0
        End If

        bkg.depdate = CDate(dtpDep.Text)
        bkg.retdate = CDate(dtpRet.Text)
        bkg.segcity = txtSegCity.Text
        bkg.debarkcity = txtDebarkCity.Text
        ' The embarkation code is always three characters here, so the lookup always runs; a
        ' matching debarkation code reuses the name and skips a second host call.
        If bkg.segcity <> "" Then bkg.segcityname = decodecity(bkg.segcity)
        If bkg.debarkcity = bkg.segcity Then
            bkg.debarkcityname = bkg.segcityname
        Else
            bkg.debarkcityname = decodecity(bkg.debarkcity)
        End If
        bkg.itin = bkg.segcity
        bkg.destination = txtDest.Text
        bkg.cfm = txtConf.Text
        bkg.seating = cboSeat.Text
        bkg.smoking = cboSmoke.Text
        bkg.table = cboTable.Text
        bkg.deck = txtDeck.Text
        bkg.cabin = txtCabin.Text
        bkg.cruiseline = cboCruiseLine.Text
        bkg.venname = bkg.cruiseline
        bkg.vencode = CStr(cboCruiseLine.SelectedValue)
        bkg.shipname = cboShips.Text
        ' ndPOC is only ever set to True here, so an earlier True stays when the box is unchecked.
        If cbxPOC.Checked Then bkg.ndPOC = True
        ' Counts day boundaries between the dates, so leaving on the 3rd and returning on the 10th
        ' gives 7 nights.
        bkg.numnts = DateDiff(DateInterval.Day, bkg.depdate, bkg.retdate)

        ' For 2 passengers from XYZ this starts "RU1AHK2XYZ", then the two-digit day and month
        ' abbreviation, then "*CRUISE/" and free text describing the cruise.
        misCmd = "RU1A" & "HK" & bkg.numpax & bkg.segcity & Format(bkg.depdate, "ddMMM") & "*CRUISE/"
        misCmd = misCmd & bkg.numnts & " night cruise on " & bkg.cruiseline & " " & bkg.shipname
        misCmd = misCmd & " departing from " & bkg.segcityname & " on " & Format(bkg.depdate, "MMMM d yyyy")
        misCmd = misCmd & " For reservation details see remarks below"

        ' Reads the cruisonly flag from the default instance of frmCruiseOnly to choose the first
        ' remark.
        If My.Forms.frmCruiseOnly.cruisonly Then
            cruCmd = "RIIPrice is Cruise Only *Airfare not included*;"
        Else : cruCmd = "RIIPrice includes Cruise and Airfare;"
        End If


        cruCmd = cruCmd & "RIIConfirmation number is " & bkg.cfm & ";"
        If bkg.destination <> "" Then cruCmd = cruCmd & "RIIThis is a " & bkg.destination & " cruise.;"
        ' Cabin 123 on deck Lido gives "RIICabin number is 123 on the Lido Deck;"; with neither
        ' set the entry reads "RIICabin number is not assigned;".
        cruCmd = cruCmd & "RIICabin number is "
        If bkg.cabin <> "" Then
            cruCmd = cruCmd & bkg.cabin
            If bkg.deck <> "" Then
                cruCmd = cruCmd & " on the " & bkg.deck & " Deck;"
            Else : cruCmd = cruCmd & ";"
            End If
        Else
            cruCmd = cruCmd & "not assigned"
            If bkg.deck <> "" Then
                cruCmd = cruCmd & " and will be on the " & bkg.deck & " Deck;"
            Else : cruCmd = cruCmd & ";"
            End If
        End If


        ' Seating comes first with smoking and table appended; without seating, smoking takes its
        ' place; a table alone gets its own sentence; all three blank adds no entry.
        If bkg.seating <> "" Then
            cruCmd = cruCmd & "RII" & bkg.seating & " seating requested"
            If bkg.smoking <> "" Then cruCmd = cruCmd & " in " & bkg.smoking
            If bkg.table <> "" Then cruCmd = cruCmd & " at a " & bkg.table
            cruCmd = cruCmd & ";"
        Else
            If bkg.smoking <> "" Then
                cruCmd = cruCmd & "RII" & bkg.smoking & " seating requested"
                If bkg.table <> "" Then cruCmd = cruCmd & " at a " & bkg.table
                cruCmd = cruCmd & ";"
            Else
                If bkg.table <> "" Then cruCmd = cruCmd & "RIIA " & bkg.table & " has been requested;"
            End If
        End If
        cruCmd = cruCmd & "RIIReturning to " & bkg.debarkcityname & " on " & Format(bkg.retdate, "MMMM d yyyy") & ";"
        If bkg.ndPOC Then cruCmd = cruCmd & "RII Passport is required;"
        If ckBoxNoTfrs.Checked = True Then cruCmd = cruCmd & "RII Transfers are not included;"
        ' The caller reads the finished commands from bkg after the dialog returns OK.
        bkg.g_cruMisCmd = misCmd
        bkg.g_cruCmd = cruCmd
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Clears both strings on the form and on bkg so a caller cannot pick up commands from an
    ''' earlier OK.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        'reset class variables
        cruCmd = ""
        misCmd = ""
        bkg.g_cruCmd = ""
        bkg.g_cruMisCmd = ""
        DialogResult = System.Windows.Forms.DialogResult.No
    End Sub

    ''' <summary>
    ''' Keeps return from ever being earlier than departure after a change.
    ''' </summary>
    Private Sub dtpDep_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpDep.ValueChanged
        dtpRet.Value = dtpDep.Value

    End Sub

    ''' <summary>
    ''' Light yellow marks a required field that is still empty.
    ''' </summary>
    Private Sub txtNumPax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumPax.TextChanged
        If txtNumPax.TextLength > 0 Then
            txtNumPax.BackColor = Color.White
        Else : txtNumPax.BackColor = Color.LightYellow
        End If
    End Sub

    Private Sub txtConf_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtConf.TextChanged
        If txtConf.TextLength > 0 Then
            txtConf.BackColor = Color.White
        Else : txtConf.BackColor = Color.LightYellow
        End If

    End Sub

    ''' <summary>
    ''' Pre-fills debarkation with the embarkation code only when it is blank, so a value the user
    ''' typed is kept.
    ''' </summary>
    Private Sub txtSegCity_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSegCity.Leave
        If txtDebarkCity.Text = "" Then
            txtDebarkCity.Text = txtSegCity.Text
        End If
    End Sub

    Private Sub txtSegCity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSegCity.TextChanged
        If txtSegCity.TextLength > 0 Then
            txtSegCity.BackColor = Color.White
        Else : txtSegCity.BackColor = Color.LightYellow
        End If

    End Sub

    ''' <summary>
    ''' Only enables the smoking list, so clearing seating leaves it enabled.
    ''' </summary>
    Private Sub cboSeat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSeat.TextChanged
        If cboSeat.Text <> "" Then cboSmoke.Enabled = True
    End Sub

    ''' <summary>
    ''' Limits the ship list to rows whose LineLink equals the selected line's vendor code.
    ''' </summary>
    Private Sub cboCruiseLine_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCruiseLine.SelectedIndexChanged
        bkg.cruiseline = cboCruiseLine.Text
        bkg.vencode = CStr(cboCruiseLine.SelectedValue)
        CVendorShipsBindingSource.Filter = "LineLink = '" & bkg.vencode & "'"
    End Sub

    Private Sub txtDebarkCity_TextChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles txtDebarkCity.TextChanged
        If txtDebarkCity.TextLength > 0 Then
            txtDebarkCity.BackColor = Color.White
        Else : txtDebarkCity.BackColor = Color.LightYellow

        End If

    End Sub
    ''' <summary>
    ''' Opens a new host session, sends "DAC" plus the code, and takes characters 10 to 33 of the
    ''' response line from GetLineFromBuffer(4), trimmed. A blank result falls back to the code
    ''' itself, so callers always get non-empty text for a non-empty code.
    ''' </summary>
    Function decodecity(ByVal citcod As String) As String
        Dim ciName As String

        Dim h = New HostSession
        Dim rsp As HostResponse
        With h
            .Send("DAC" & citcod, True)
            rsp = h.LastResponse
            ciName = Trim(Mid(rsp.GetLineFromBuffer(4), 10, 24))
        End With
        If ciName = "" Then ciName = citcod
        Return ciName
    End Function

    ''' <summary>
    ''' Shows the invoice type and, for Final or AddDep, reloads earlier values from bkg. Departure
    ''' is set before return because setting departure overwrites return. Selecting the cruise line
    ''' fires its handler, which refilters the ships. itin holds the embarkation code saved by OK,
    ''' so it refills that box.
    ''' </summary>
    Private Sub frmCruise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblITVar.Text = bkg.invtype
        If bkg.invtype = "Final" Or bkg.invtype = "AddDep" Then
            ' Leaves the picker alone while the stored date is still DateTime's default.
            If bkg.depdate <> Date.MinValue Then dtpDep.Value = bkg.depdate
            If bkg.retdate <> Date.MinValue Then dtpRet.Value = bkg.retdate
            If Not bkg.vencode = "" Then cboCruiseLine.SelectedValue = bkg.vencode
            If bkg.numpax > 0 Then txtNumPax.Text = CStr(bkg.numpax)
            If bkg.cfm <> "" Then txtConf.Text = bkg.cfm
            If bkg.itin <> "" Then txtSegCity.Text = bkg.itin
        End If
    End Sub
#Region "CBXPOC"

#End Region


End Class
