' Collects up to eight flight segments for a booking, checks them, turns each filled segment into
' an SS entry with GK status, and sends the entries to a host session in order. Segment 1 is
' mandatory. Segments 2 to 8 are checked and built only when their airline box holds text. The
' Leave handlers of the airline boxes unlock the next segment and copy the previous segment's date
' and arrival city forward. btnOk_Click validates every segment before building any string, so a
' rejected click sends nothing. The dialog reports its outcome through DialogResult: OK after
' sending, No after Back empties the built strings and bkg.g_gkAirCmd, and Retry from Clear.
Imports k1aHostToolKit

Public Class frmAirGK
    ''' <summary>
    ''' Booking object shared with the caller; this form touches only its g_gkAirCmd field, which
    ''' btnBack_Click empties, so the caller must assign bkg before Back can be clicked.
    ''' </summary>
    Public bkg As clsBkg

    ''' <summary>
    ''' One built host entry per segment, filled by btnOk_Click only for segments whose airline has
    ''' exactly two characters and reset to empty only by btnBack_Click; an empty string means that
    ''' segment is not sent.
    ''' </summary>
    Private seg1 As String
    Private seg2 As String
    Private seg3 As String
    Private seg4 As String
    Private seg5 As String
    Private seg6 As String
    Private seg7 As String
    Private seg8 As String

    ''' <summary>
    ''' A new session is created on each OK click that passes validation, and it is used here only
    ''' to send the built entries.
    ''' </summary>
    Private WithEvents oSess As HostSession
    Private oResp As HostResponse
    Private oSessions As HostSessions
    Private oHosts As Hosts
    Private oHost As Host
    ''' <summary>
    ''' Copied from cbxAcctng by btnOk_Click after validation passes, so a rejected click leaves the
    ''' previous value; Friend so the caller can read it once the dialog returns OK.
    ''' </summary>
    Friend AddAcctng As Boolean

    ''' <summary>
    ''' Accounting starts ticked.
    ''' </summary>
    Private Sub frmAirGK_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' cbxAcctng is read only in btnOk_Click, so this default reaches AddAcctng unless the user
        ' unticks the box.
        cbxAcctng.Checked = True
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' Back discards every built entry and the booking's pending command, so the caller sees
        ' empty strings along with the No result.
        seg1 = ""
        seg2 = ""
        seg3 = ""
        seg4 = ""
        seg5 = ""
        seg6 = ""
        seg7 = ""
        seg8 = ""
        bkg.g_gkAirCmd = ""
        ' vbNo has the same value as DialogResult.No, and assigning DialogResult on a modally
        ' shown form closes it.
        Me.DialogResult = vbNo
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Clears any message from an earlier rejected click. Each failed check below writes one
        ' message, focuses the offending control and exits, so only the first problem found is
        ' reported.
        lblErr.Text = ""

        If txtRecLoc.Text <> "" Then
            ' A non-empty locator of the wrong length is right-aligned with leading spaces, e.g.
            ' "AB12" becomes "  AB12". A locator longer than six characters is left as is, because
            ' PadLeft never truncates. The padded text is what later follows the slash in every
            ' entry.
            If txtRecLoc.TextLength <> 6 Then
                txtRecLoc.Text = txtRecLoc.Text.PadLeft(6, " "c)
            End If
        End If

        '' 1ST seg
        If cboNumPax.Text = "" Then
            ' The passenger count is shared by all segments and written after GK in each entry, so
            ' it is checked before any segment.
            lblErr.Text = "Number of passengers is required"
            cboNumPax.Focus()
            Exit Sub
        End If

        ' Segment 1 cannot be skipped: its airline must be exactly two characters. Once this
        ' passes, every check on segment 1's other fields runs.
        If txtAL1.TextLength <> 2 Then
            lblErr.Text = "Airline 1 required"
            txtAL1.Focus()
            Exit Sub
        End If

        If txtAL1.TextLength = 2 Then
            ' Only emptiness is tested for the flight number, so any length and any characters
            ' pass.
            If txtFlt1.TextLength = 0 Then
                lblErr.Text = "Flight 1 required"
                txtFlt1.Focus()
                Exit Sub
            End If

            If cboClass1.Text = "" Then
                lblErr.Text = "Class 1 required"
                cboClass1.Focus()
                Exit Sub
            End If

            ' For the date and time pickers only empty text is rejected; any value they hold is
            ' accepted, including a departure later than the arrival.
            If dtpDepDate1.Text = "" Then
                lblErr.Text = "Depart Time 1 required"
                dtpDepDate1.Focus()
                Exit Sub
            End If

            ' City codes must be exactly three characters. Their content is not examined, so three
            ' spaces would pass.
            If txtDepCity1.TextLength <> 3 Then
                lblErr.Text = "Depart City 1 error"
                txtDepCity1.Focus()
                Exit Sub
            End If

            If txtArrCity1.TextLength <> 3 Then
                lblErr.Text = "Arrive City 1 error"
                txtArrCity1.Focus()
                Exit Sub
            End If

            If dtpDepTime1.Text = "" Then
                lblErr.Text = "Depart Time 1 error"
                dtpDepTime1.Focus()
                Exit Sub
            End If

            If dtpArrTime1.Text = "" Then
                lblErr.Text = "Arrive Time 1 error"
                dtpArrTime1.Focus()
                Exit Sub
            End If
        End If

        ' Segments 2 to 8 are optional and follow one pattern. An empty airline skips every check
        ' for that segment, while any text makes all of its fields required under segment 1's
        ' length rules. A later segment may be filled while an earlier one is empty, because the
        ' checks do not require the segments to be contiguous.
        If txtAL2.Text = "" Then
            '' check rest and exit if anyone is true
        Else
            ' Text that is present but not two characters long is rejected here. This keeps
            ' validation in step with the TextLength = 2 test that later decides whether seg2 is
            ' built.
            If txtAL2.TextLength <> 2 Then
                lblErr.Text = "Airline 2 error"
                txtAL2.Focus()
                Exit Sub
            End If

            ' Reached only with a two-character airline 2; from here on the checks mirror segment
            ' 1 field for field.
            If txtFlt2.TextLength = 0 Then
                lblErr.Text = "Flight 2 required"
                txtFlt2.Focus()
                Exit Sub
            End If

            If cboClass2.Text = "" Then
                lblErr.Text = "Class 2 required"
                cboClass2.Focus()
                Exit Sub
            End If

            If dtpDepDate2.Text = "" Then
                lblErr.Text = "Depart Time 2 required"
                dtpDepDate2.Focus()
                Exit Sub
            End If

            If txtDepCity2.TextLength <> 3 Then
                lblErr.Text = "Depart City 2 error"
                txtDepCity2.Focus()
                Exit Sub
            End If

            If txtArrCity2.TextLength <> 3 Then
                lblErr.Text = "Arrive City 2 error"
                txtArrCity2.Focus()
                Exit Sub
            End If

            If dtpDepTime2.Text = "" Then
                lblErr.Text = "Depart Time 2 error"
                dtpDepTime2.Focus()
                Exit Sub
            End If

            If dtpArrTime2.Text = "" Then
                lblErr.Text = "Arrive Time 2 error"
                dtpArrTime2.Focus()
                Exit Sub
            End If
        End If

        '' 3RD  seg
        If txtAL3.Text = "" Then
            '' check rest and exit if anyone is true
        Else
            ' Same checks as segment 2, applied to segment 3's controls; messages carry the
            ' segment number so the user can tell which row failed.
            If txtAL3.TextLength <> 2 Then
                lblErr.Text = "Airline 3 error"
                txtAL3.Focus()
                Exit Sub
            End If

            If txtFlt3.TextLength = 0 Then
                lblErr.Text = "Flight 3 required"
                txtFlt3.Focus()
                Exit Sub
            End If

            If cboClass3.Text = "" Then
                lblErr.Text = "Class 3 required"
                cboClass3.Focus()
                Exit Sub
            End If

            If dtpDepDate3.Text = "" Then
                lblErr.Text = "Depart Time 3 required"
                dtpDepDate3.Focus()
                Exit Sub
            End If

            If txtDepCity3.TextLength <> 3 Then
                lblErr.Text = "Depart City 3 error"
                txtDepCity3.Focus()
                Exit Sub
            End If

            If txtArrCity3.TextLength <> 3 Then
                lblErr.Text = "Arrive City 3 error"
                txtArrCity3.Focus()
                Exit Sub
            End If

            If dtpDepTime3.Text = "" Then
                lblErr.Text = "Depart Time 3 error"
                dtpDepTime3.Focus()
                Exit Sub
            End If

            If dtpArrTime3.Text = "" Then
                lblErr.Text = "Arrive Time 3 error"
                dtpArrTime3.Focus()
                Exit Sub
            End If
        End If

        '' 4TH seg
        If txtAL4.Text = "" Then
            '' check rest and exit if anyone is true
        Else
            ' Segment 4 repeats the pattern; an error here still leaves nothing sent, because
            ' building starts only after segment 8 passes.
            If txtAL4.TextLength <> 2 Then
                lblErr.Text = "Airline 4 error"
                txtAL4.Focus()
                Exit Sub
            End If

            If txtFlt4.TextLength = 0 Then
                lblErr.Text = "Flight 4 required"
                txtFlt4.Focus()
                Exit Sub
            End If

            If cboClass4.Text = "" Then
                lblErr.Text = "Class 4 required"
                cboClass4.Focus()
                Exit Sub
            End If

            If dtpDepDate4.Text = "" Then
                lblErr.Text = "Depart Time 4 required"
                dtpDepDate4.Focus()
                Exit Sub
            End If

            If txtDepCity4.TextLength <> 3 Then
                lblErr.Text = "Depart City 4 error"
                txtDepCity4.Focus()
                Exit Sub
            End If

            If txtArrCity4.TextLength <> 3 Then
                lblErr.Text = "Arrive City 4 error"
                txtArrCity4.Focus()
                Exit Sub
            End If

            If dtpDepTime4.Text = "" Then
                lblErr.Text = "Depart Time 4 error"
                dtpDepTime4.Focus()
                Exit Sub
            End If

            If dtpArrTime4.Text = "" Then
                lblErr.Text = "Arrive Time 4 error"
                dtpArrTime4.Focus()
                Exit Sub
            End If
        End If

        '' 5TH seg
        If txtAL5.Text = "" Then
            '' check rest and exit if anyone is true
        Else
            If txtAL5.TextLength <> 2 Then
                lblErr.Text = "Airline 5 error"
                txtAL5.Focus()
                Exit Sub
            End If

            If txtFlt5.TextLength = 0 Then
                lblErr.Text = "Flight 5 required"
                txtFlt5.Focus()
                Exit Sub
            End If

            If cboClass5.Text = "" Then
                lblErr.Text = "Class 5 required"
                cboClass5.Focus()
                Exit Sub
            End If

            If dtpDepDate5.Text = "" Then
                lblErr.Text = "Depart Time 5 required"
                dtpDepDate5.Focus()
                Exit Sub
            End If

            If txtDepCity5.TextLength <> 3 Then
                lblErr.Text = "Depart City 5 error"
                txtDepCity5.Focus()
                Exit Sub
            End If

            If txtArrCity5.TextLength <> 3 Then
                lblErr.Text = "Arrive City 5 error"
                txtArrCity5.Focus()
                Exit Sub
            End If

            If dtpDepTime5.Text = "" Then
                lblErr.Text = "Depart Time 5 error"
                dtpDepTime5.Focus()
                Exit Sub
            End If

            If dtpArrTime5.Text = "" Then
                lblErr.Text = "Arrive Time 5 error"
                dtpArrTime5.Focus()
                Exit Sub
            End If
        End If
        '' 6TH seg
        If txtAL6.Text = "" Then
            '' check rest and exit if anyone is true
        Else
            If txtAL6.TextLength <> 2 Then
                lblErr.Text = "Airline 6 error"
                txtAL6.Focus()
                Exit Sub
            End If

            If txtFlt6.TextLength = 0 Then
                lblErr.Text = "Flight 6 required"
                txtFlt6.Focus()
                Exit Sub
            End If

            If cboClass6.Text = "" Then
                lblErr.Text = "Class 6 required"
                cboClass6.Focus()
                Exit Sub
            End If

            If dtpDepDate6.Text = "" Then
                lblErr.Text = "Depart Time 6 required"
                dtpDepDate6.Focus()
                Exit Sub
            End If

            If txtDepCity6.TextLength <> 3 Then
                lblErr.Text = "Depart City 6 error"
                txtDepCity6.Focus()
                Exit Sub
            End If

            If txtArrCity6.TextLength <> 3 Then
                lblErr.Text = "Arrive City 6 error"
                txtArrCity6.Focus()
                Exit Sub
            End If

            If dtpDepTime6.Text = "" Then
                lblErr.Text = "Depart Time 6 error"
                dtpDepTime6.Focus()
                Exit Sub
            End If

            If dtpArrTime6.Text = "" Then
                lblErr.Text = "Arrive Time 6 error"
                dtpArrTime6.Focus()
                Exit Sub
            End If
        End If
        '' 7th seg
        If txtAL7.Text = "" Then
            '' check rest and exit if anyone is true
        Else
            If txtAL7.TextLength <> 2 Then
                lblErr.Text = "Airline 7 error"
                txtAL7.Focus()
                Exit Sub
            End If

            If txtFlt7.TextLength = 0 Then
                lblErr.Text = "Flight 7 required"
                txtFlt7.Focus()
                Exit Sub
            End If

            If cboClass7.Text = "" Then
                lblErr.Text = "Class 7 required"
                cboClass7.Focus()
                Exit Sub
            End If

            If dtpDepDate7.Text = "" Then
                lblErr.Text = "Depart Time 7 required"
                dtpDepDate7.Focus()
                Exit Sub
            End If

            If txtDepCity7.TextLength <> 3 Then
                lblErr.Text = "Depart City 7 error"
                txtDepCity7.Focus()
                Exit Sub
            End If

            If txtArrCity7.TextLength <> 3 Then
                lblErr.Text = "Arrive City 7 error"
                txtArrCity7.Focus()
                Exit Sub
            End If

            If dtpDepTime7.Text = "" Then
                lblErr.Text = "Depart Time 7 error"
                dtpDepTime7.Focus()
                Exit Sub
            End If

            If dtpArrTime7.Text = "" Then
                lblErr.Text = "Arrive Time 7 error"
                dtpArrTime7.Focus()
                Exit Sub
            End If
        End If

        '' 8th seg
        If txtAL8.Text = "" Then
            '' check rest and exit if anyone is true
        Else
            ' Last optional segment; passing this block means every filled segment is complete.
            If txtAL8.TextLength <> 2 Then
                lblErr.Text = "Airline 8 error"
                txtAL8.Focus()
                Exit Sub
            End If

            If txtFlt8.TextLength = 0 Then
                lblErr.Text = "Flight 8 required"
                txtFlt8.Focus()
                Exit Sub
            End If

            If cboClass8.Text = "" Then
                lblErr.Text = "Class 8 required"
                cboClass8.Focus()
                Exit Sub
            End If

            If dtpDepDate8.Text = "" Then
                lblErr.Text = "Depart Time 8 required"
                dtpDepDate8.Focus()
                Exit Sub
            End If

            If txtDepCity8.TextLength <> 3 Then
                lblErr.Text = "Depart City 8 error"
                txtDepCity8.Focus()
                Exit Sub
            End If

            If txtArrCity8.TextLength <> 3 Then
                lblErr.Text = "Arrive City 8 error"
                txtArrCity8.Focus()
                Exit Sub
            End If

            If dtpDepTime8.Text = "" Then
                lblErr.Text = "Depart Time 8 error"
                dtpDepTime8.Focus()
                Exit Sub
            End If

            If dtpArrTime8.Text = "" Then
                lblErr.Text = "Arrive Time 8 error"
                dtpArrTime8.Focus()
                Exit Sub
            End If
        End If

        ' Example: airline AB, flight 123, class Y, departure on 5 March, cities AAA and BBB, 2
        ' passengers, times 08:30 and 10:45, and no locator gives
        ' SSAB123Y05MarAAABBBGK2/08301045/Tscript. The month text comes from Format under the
        ' current culture, so its spelling and case follow that culture.
        If txtAL1.TextLength = 2 Then
            seg1 = "SS" & txtAL1.Text & txtFlt1.Text & cboClass1.Text & _
            Format(dtpDepDate1.Value, "ddMMM") & _
            txtDepCity1.Text & txtArrCity1.Text & "GK" & cboNumPax.Text & _
            "/" & Format(dtpDepTime1.Value, "HHmm") & Format(dtpArrTime1.Value, "HHmm")
            ' With a locator the entry ends in /locator, otherwise in the fixed text /Tscript; all
            ' segments use the same locator.
            If txtRecLoc.Text <> "" Then
                seg1 = seg1 & "/" & txtRecLoc.Text
            Else
                seg1 = seg1 & "/Tscript"
            End If
        End If

        ' Nothing in this handler reads AddAcctng, so its place between building segment 1 and
        ' segment 2 does not change any entry.
        If cbxAcctng.Checked = True Then
            AddAcctng = True
        Else
            AddAcctng = False
        End If

        ' Segments 2 to 8 use the same layout as segment 1; only the controls differ, and the
        ' passenger count always comes from the single cboNumPax.
        If txtAL2.TextLength = 2 Then
            seg2 = "SS" & txtAL2.Text & txtFlt2.Text & cboClass2.Text & _
            Format(dtpDepDate2.Value, "ddMMM") & _
            txtDepCity2.Text & txtArrCity2.Text & "GK" & cboNumPax.Text & _
            "/" & Format(dtpDepTime2.Value, "HHmm") & Format(dtpArrTime2.Value, "HHmm")
            If txtRecLoc.Text <> "" Then
                seg2 = seg2 & "/" & txtRecLoc.Text
            Else
                seg2 = seg2 & "/Tscript"
            End If
        End If

        If txtAL3.TextLength = 2 Then
            seg3 = "SS" & txtAL3.Text & txtFlt3.Text & cboClass3.Text & _
            Format(dtpDepDate3.Value, "ddMMM") & _
            txtDepCity3.Text & txtArrCity3.Text & "GK" & cboNumPax.Text & _
            "/" & Format(dtpDepTime3.Value, "HHmm") & Format(dtpArrTime3.Value, "HHmm")
            If txtRecLoc.Text <> "" Then
                seg3 = seg3 & "/" & txtRecLoc.Text
            Else
                seg3 = seg3 & "/Tscript"
            End If
        End If

        If txtAL4.TextLength = 2 Then
            seg4 = "SS" & txtAL4.Text & txtFlt4.Text & cboClass4.Text & _
            Format(dtpDepDate4.Value, "ddMMM") & _
            txtDepCity4.Text & txtArrCity4.Text & "GK" & cboNumPax.Text & _
            "/" & Format(dtpDepTime4.Value, "HHmm") & Format(dtpArrTime4.Value, "HHmm")
            If txtRecLoc.Text <> "" Then
                seg4 = seg4 & "/" & txtRecLoc.Text
            Else
                seg4 = seg4 & "/Tscript"
            End If
        End If

        If txtAL5.TextLength = 2 Then
            seg5 = "SS" & txtAL5.Text & txtFlt5.Text & cboClass5.Text & _
                  Format(dtpDepDate5.Value, "ddMMM") & _
                  txtDepCity5.Text & txtArrCity5.Text & "GK" & cboNumPax.Text & _
                  "/" & Format(dtpDepTime5.Value, "HHmm") & Format(dtpArrTime5.Value, "HHmm")
            If txtRecLoc.Text <> "" Then
                seg5 = seg5 & "/" & txtRecLoc.Text
            Else
                seg5 = seg5 & "/Tscript"
            End If
        End If

        If txtAL6.TextLength = 2 Then
            seg6 = "SS" & txtAL6.Text & txtFlt6.Text & cboClass6.Text & _
                  Format(dtpDepDate6.Value, "ddMMM") & _
                  txtDepCity6.Text & txtArrCity6.Text & "GK" & cboNumPax.Text & _
                  "/" & Format(dtpDepTime6.Value, "HHmm") & Format(dtpArrTime6.Value, "HHmm")

            If txtRecLoc.Text <> "" Then
                seg6 = seg6 & "/" & txtRecLoc.Text
            Else
                seg6 = seg6 & "/Tscript"
            End If
        End If

        If txtAL7.TextLength = 2 Then
            seg7 = "SS" & txtAL7.Text & txtFlt7.Text & cboClass7.Text & _
                Format(dtpDepDate7.Value, "ddMMM") & _
                txtDepCity7.Text & txtArrCity7.Text & "GK" & cboNumPax.Text & _
                "/" & Format(dtpDepTime7.Value, "HHmm") & Format(dtpArrTime7.Value, "HHmm")
            If txtRecLoc.Text <> "" Then
                seg7 = seg7 & "/" & txtRecLoc.Text
            Else
                seg7 = seg7 & "/Tscript"
            End If
        End If

        If txtAL8.TextLength = 2 Then
            seg8 = "SS" & txtAL8.Text & txtFlt8.Text & cboClass8.Text & _
                  Format(dtpDepDate8.Value, "ddMMM") & _
                  txtDepCity8.Text & txtArrCity8.Text & "GK" & cboNumPax.Text & _
                  "/" & Format(dtpDepTime8.Value, "HHmm") & Format(dtpArrTime8.Value, "HHmm")
            If txtRecLoc.Text <> "" Then
                seg8 = seg8 & "/" & txtRecLoc.Text
            Else
                seg8 = seg8 & "/Tscript"
            End If
        End If

        ' Entries go out strictly in segment order 1 to 8, and an empty segment string is skipped
        ' rather than sent. Every call passes the same second argument.
        oSess = New HostSession
        If seg1 <> "" Then
            oSess.Send(seg1, True)
        End If
        If seg2 <> "" Then
            oSess.Send(seg2, True)
        End If
        If seg3 <> "" Then
            oSess.Send(seg3, True)
        End If
        If seg4 <> "" Then
            oSess.Send(seg4, True)
        End If
        If seg5 <> "" Then
            oSess.Send(seg5, True)
        End If
        If seg6 <> "" Then
            oSess.Send(seg6, True)
        End If
        If seg7 <> "" Then
            oSess.Send(seg7, True)
        End If
        If seg8 <> "" Then
            oSess.Send(seg8, True)
        End If

        ' Reached only after every send returns; closing with OK lets the caller read AddAcctng.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Clear resets no control itself; it only closes the dialog with Retry, and the caller
        ' decides what to do next.
        Me.DialogResult = System.Windows.Forms.DialogResult.Retry
    End Sub

    ''' <summary>
    ''' Leaving airline 1 unlocks only airline 2 and flight 2; the rest of segment 2 stays locked
    ''' until txtAL2 itself is left holding two characters. Any other length relocks those two boxes
    ''' without clearing their text or touching later segments.
    ''' </summary>
    Private Sub txtAL1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAL1.Leave
        If txtAL1.TextLength = 2 Then
            txtAL2.Enabled = True
            txtFlt2.Enabled = True
        Else
            txtAL2.Enabled = False
            txtFlt2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' A valid airline 2 unlocks segment 2's details and the airline and flight boxes of segment 3.
    ''' It then pre-fills segment 2's departure date from segment 1 and its departure city from
    ''' segment 1's arrival city; if segment 1 arrives in BBB, segment 2 departs from BBB. The copy
    ''' runs on every valid Leave, overwriting any edits the user made to those two fields.
    ''' </summary>
    Private Sub txtAL2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAL2.Leave
        If txtAL2.TextLength = 2 Then
            cboClass2.Enabled = True
            dtpDepDate2.Enabled = True
            txtDepCity2.Enabled = True
            txtArrCity2.Enabled = True
            dtpDepTime2.Enabled = True
            dtpArrTime2.Enabled = True
            txtAL3.Enabled = True
            txtFlt3.Enabled = True
            dtpDepDate2.Value = dtpDepDate1.Value
            txtDepCity2.Text = txtArrCity1.Text
        Else
            ' An invalid airline locks segment 2's details and segment 3's entry boxes and clears
            ' the copied departure city. txtAL2 stays enabled so it can be corrected, and the
            ' departure date keeps its value.
            txtFlt2.Enabled = False
            cboClass2.Enabled = False
            dtpDepDate2.Enabled = False
            Me.txtDepCity2.Enabled = False
            txtArrCity2.Enabled = False
            dtpDepTime2.Enabled = False
            dtpArrTime2.Enabled = False
            txtAL3.Enabled = False
            txtFlt3.Enabled = False
            Me.txtDepCity2.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' The cascade moves one step further: segment 3 copies from segment 2 and unlocks segment 4's
    ''' airline and flight boxes.
    ''' </summary>
    Private Sub txtAL3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAL3.Leave
        If txtAL3.TextLength = 2 Then
            txtFlt3.Enabled = True
            cboClass3.Enabled = True
            dtpDepDate3.Enabled = True
            Me.txtDepCity3.Enabled = True
            txtArrCity3.Enabled = True
            dtpDepTime3.Enabled = True
            dtpArrTime3.Enabled = True
            txtAL4.Enabled = True
            txtFlt4.Enabled = True
            dtpDepDate3.Value = dtpDepDate2.Value
            txtDepCity3.Text = txtArrCity2.Text
        Else
            txtFlt3.Enabled = False
            cboClass3.Enabled = False
            dtpDepDate3.Enabled = False
            Me.txtDepCity3.Enabled = False
            txtArrCity3.Enabled = False
            dtpDepTime3.Enabled = False
            dtpArrTime3.Enabled = False
            txtAL4.Enabled = False
            txtFlt4.Enabled = False
            Me.txtDepCity3.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Segment 4 copies its date and departure city from segment 3 and unlocks segment 5's entry
    ''' boxes.
    ''' </summary>
    Private Sub txtAL4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAL4.Leave
        If txtAL4.TextLength = 2 Then
            txtFlt4.Enabled = True
            cboClass4.Enabled = True
            dtpDepDate4.Enabled = True
            Me.txtDepCity4.Enabled = True
            txtArrCity4.Enabled = True
            dtpDepTime4.Enabled = True
            dtpArrTime4.Enabled = True
            txtAL5.Enabled = True
            txtFlt5.Enabled = True
            dtpDepDate4.Value = dtpDepDate3.Value
            txtDepCity4.Text = txtArrCity3.Text
        Else
            txtFlt4.Enabled = False
            cboClass4.Enabled = False
            dtpDepDate4.Enabled = False
            Me.txtDepCity4.Enabled = False
            txtArrCity4.Enabled = False
            dtpDepTime4.Enabled = False
            dtpArrTime4.Enabled = False
            txtAL5.Enabled = False
            txtFlt5.Enabled = False
            Me.txtDepCity4.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Segment 5 follows the same rule, taking its defaults from segment 4.
    ''' </summary>
    Private Sub txtAL5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAL5.Leave
        If txtAL5.TextLength = 2 Then
            txtFlt5.Enabled = True
            cboClass5.Enabled = True
            dtpDepDate5.Enabled = True
            Me.txtDepCity5.Enabled = True
            txtArrCity5.Enabled = True
            dtpDepTime5.Enabled = True
            dtpArrTime5.Enabled = True
            txtAL6.Enabled = True
            txtFlt6.Enabled = True
            dtpDepDate5.Value = dtpDepDate4.Value
            txtDepCity5.Text = txtArrCity4.Text
        Else
            txtFlt5.Enabled = False
            cboClass5.Enabled = False
            dtpDepDate5.Enabled = False
            Me.txtDepCity5.Enabled = False
            txtArrCity5.Enabled = False
            dtpDepTime5.Enabled = False
            dtpArrTime5.Enabled = False
            txtAL6.Enabled = False
            txtFlt6.Enabled = False
            Me.txtDepCity5.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Segment 6 takes its defaults from segment 5 and unlocks segment 7's entry boxes.
    ''' </summary>
    Private Sub txtAL6_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAL6.Leave
        If txtAL6.TextLength = 2 Then
            txtFlt6.Enabled = True
            cboClass6.Enabled = True
            dtpDepDate6.Enabled = True
            Me.txtDepCity6.Enabled = True
            txtArrCity6.Enabled = True
            dtpDepTime6.Enabled = True
            dtpArrTime6.Enabled = True
            txtAL7.Enabled = True
            txtFlt7.Enabled = True
            dtpDepDate6.Value = dtpDepDate5.Value
            txtDepCity6.Text = txtArrCity5.Text
        Else
            txtFlt6.Enabled = False
            cboClass6.Enabled = False
            dtpDepDate6.Enabled = False
            Me.txtDepCity6.Enabled = False
            txtArrCity6.Enabled = False
            dtpDepTime6.Enabled = False
            dtpArrTime6.Enabled = False
            txtAL7.Enabled = False
            txtFlt7.Enabled = False
            Me.txtDepCity6.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Segment 7 takes its defaults from segment 6 and unlocks the last segment's entry boxes.
    ''' </summary>
    Private Sub txtAL7_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAL7.Leave
        If txtAL7.TextLength = 2 Then
            txtFlt7.Enabled = True
            cboClass7.Enabled = True
            dtpDepDate7.Enabled = True
            Me.txtDepCity7.Enabled = True
            txtArrCity7.Enabled = True
            dtpDepTime7.Enabled = True
            dtpArrTime7.Enabled = True
            txtAL8.Enabled = True
            txtFlt8.Enabled = True
            dtpDepDate7.Value = dtpDepDate6.Value
            txtDepCity7.Text = txtArrCity6.Text
        Else
            txtFlt7.Enabled = False
            cboClass7.Enabled = False
            dtpDepDate7.Enabled = False
            Me.txtDepCity7.Enabled = False
            txtArrCity7.Enabled = False
            dtpDepTime7.Enabled = False
            dtpArrTime7.Enabled = False
            txtAL8.Enabled = False
            txtFlt8.Enabled = False
            Me.txtDepCity7.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' The last segment has no successor to unlock, so only its own fields are toggled and
    ''' pre-filled from segment 7. With an invalid airline, its departure city text is left as it
    ''' was.
    ''' </summary>
    Private Sub txtAL8_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAL8.Leave
        If txtAL8.TextLength = 2 Then
            txtFlt8.Enabled = True
            cboClass8.Enabled = True
            dtpDepDate8.Enabled = True
            Me.txtDepCity8.Enabled = True
            txtArrCity8.Enabled = True
            dtpDepTime8.Enabled = True
            dtpArrTime8.Enabled = True
            dtpDepDate8.Value = dtpDepDate7.Value
            txtDepCity8.Text = txtArrCity7.Text
        Else
            txtFlt8.Enabled = False
            cboClass8.Enabled = False
            dtpDepDate8.Enabled = False
            Me.txtDepCity8.Enabled = False
            txtArrCity8.Enabled = False
            dtpDepTime8.Enabled = False
            dtpArrTime8.Enabled = False
        End If
    End Sub

    Private Sub cboNumPax_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboNumPax.SelectedIndexChanged

        ' Light yellow marks the passenger box as still empty, which is the same condition
        ' btnOk_Click rejects; white shows that a value is present.
        If cboNumPax.Text.Length = 0 Then
            cboNumPax.BackColor = Color.LightYellow
        Else
            cboNumPax.BackColor = Color.White
        End If

    End Sub

End Class
