' Runs a test form that asks for a two-letter validating carrier and a three-letter destination,
' and accepts each only if it appears as a substring of a string held in a field. Each accepted
' entry is logged in lstElements and hides its own input controls. The second entry to be accepted
' enables the itinerary, PNR and clear buttons. getdest walks air segments and collects the off
' points where the ground time before the next departure exceeds six hours. Other buttons show the
' minutes until a typed date and display a profile through a new host session.
Imports k1aHostToolKit

Public Class frmTest
    ''' <summary>
    ''' Text searched by btnValCar_Click: a carrier code is accepted when it occurs anywhere inside
    ''' this string.
    ''' </summary>
    Private alloneairline As String
    ''' <summary>
    ''' Holds two things in turn: getdest resets it, and btnDest_Click checks the typed code against
    ''' it before overwriting it with the accepted code.
    ''' </summary>
    Private destination As String
    Private validatingcarrier As String
    Private oResp As k1aHostToolKit.HostResponse
    Private city As String
    Private timestr As String
    Private vars As String
    Private resptest As String

    Private oPnr As s1aPNR.PNR
    Private ohosts As Hosts
    Private ohost As Host
    Private oSessions As HostSessions
    Private oSession As HostSession

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnGetItin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetItin.Click

    End Sub

    ''' <summary>
    ''' Compares each segment's departure with the previous segment's arrival and appends the
    ''' previous off point when the gap exceeds 360 minutes. For example, arriving 10:00 and
    ''' departing 17:00 the same day gives 420, so that off point is added. Codes are joined with no
    ''' separator, and the last segment's off point is never appended.
    ''' </summary>
    Private Function getdest(ByVal segments As Collection) As String

        Dim seguita As s1aPNR.AirSegment
        Dim x As Integer = 1
        Dim startdate As String = ""
        Dim enddate As String = ""
        Dim prevdepart As String = ""
        Dim daterange As Long
        Dim allowtime As String = ""

        'Return value
        getdest = ""
        destination = ""

        For Each seguita In segments
            enddate = seguita.DepartureDate & " " & seguita.DepartureTime
            If startdate <> "" Then
                ' Both strings go through CDate, so DepartureDate and the time fields must form
                ' parseable date text; the first segment has no previous arrival and gets 0.
                daterange = DateDiff(DateInterval.Minute, CDate(startdate), CDate(enddate))
            Else
                daterange = 0
            End If

            If daterange > 360 Then
                getdest += allowtime
            End If

            x = x + 1
            allowtime = seguita.OffPoint
            If seguita.DayChange <> 0 Then
                ' An arrival on a later day moves the date forward by DayChange days, so an
                ' overnight connection is measured from the true arrival.
                startdate = DateAdd(DateInterval.Day, seguita.DayChange, seguita.DepartureDate) & " " & seguita.ArrivalTime
            Else
                startdate = seguita.DepartureDate & " " & seguita.ArrivalTime
            End If
            ' x starts at 1 and rises once per segment, so this exits after the Count-th segment.
            If x > segments.Count Then
                Exit For
            End If
        Next seguita


    End Function

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Me.lstElements.Items.Clear()
        ' Only the list and the three strings are reset; hidden inputs stay hidden and enabled
        ' buttons stay enabled.
        alloneairline = ""
        destination = ""
        validatingcarrier = ""
    End Sub


    Private Sub btnValCar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnValCar.Click
        ' Length is checked before membership, so a wrong-length code never reaches the InStr
        ' test.
        If (Len(Me.txtValCar.Text)) <> 2 Then
            MsgBox("Must be 2 Letter code", 0, "Validating Carrier Error")
            Me.txtValCar.Focus()
        Else
            If (InStr(alloneairline, Me.txtValCar.Text)) = 0 Then
                MsgBox("Not in list of carriers", 0, "Validating Carrier Error")
                Me.txtValCar.Focus()
            Else
                Me.lstElements.Items.Add("Validating Carrier is " & UCase(Me.txtValCar.Text))
                validatingcarrier = Me.txtValCar.Text
                Me.lblVC.Visible = False
                Me.txtValCar.Visible = False
                Me.btnValCar.Visible = False

                ' Each accept path hides its own controls and checks whether the other input is
                ' still visible, so the buttons are enabled by whichever entry is accepted second,
                ' in either order.
                If Me.lblDest.Visible = True Then
                    Me.txtDest.Focus()
                Else
                    Me.btnGetItin.Enabled = True
                    Me.btnGetPnr.Enabled = True
                    Me.btnClear.Enabled = True
                End If
            End If
        End If

        ' validatingcarrier changes only on acceptance, so after a rejected entry this tests the
        ' earlier accepted value.
        If validatingcarrier = "PU" Then
            MsgBox("We are going to need a region", , "Destination")
        End If
    End Sub


    Private Sub txtValCar_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValCar.TextChanged
        ' Yellow marks an empty box; the button is enabled once text exists and is not disabled
        ' again when the box is emptied.
        If Len(txtValCar.Text) > 0 Then
            txtValCar.BackColor = Color.White
            btnValCar.Enabled = True
        Else
            txtValCar.BackColor = Color.Yellow
        End If
    End Sub

    Private Sub txtValCar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValCar.Leave
        txtValCar.Text = UCase(txtValCar.Text)
    End Sub


    Private Sub btnGetSeg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetSeg.Click
        Dim checkdate As String
        Dim msgtext As String
        Dim seruntime As Date

        checkdate = InputBox("Enter a date")


        ' CDate throws on text it cannot parse, including the empty string InputBox returns on
        ' Cancel, so such input is ignored.
        If Not IsDate(checkdate) Then Exit Sub
        seruntime = CDate(checkdate)

        ' Negative for dates in the past; the value is truncated to whole minutes.
        msgtext = "Minutes from today: " & DateDiff(DateInterval.Minute, Now, seruntime)
        MsgBox(msgtext)

    End Sub


    Private Sub btnDest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDest.Click
        If (Len(Me.txtDest.Text)) <> 3 Then
            MsgBox("Must be 3 Letter code", 0, "Destination Error")
            Me.txtDest.Focus()
        Else
            If (InStr(destination, Me.txtDest.Text)) = 0 Then
                MsgBox("Not in list of Destinations", 0, "Destination Error")
                Me.txtDest.Focus()
            Else
                destination = Me.txtDest.Text
                Me.lstElements.Items.Add("Destination is  " & UCase(Me.txtDest.Text))
                destination = Me.txtDest.Text
                Me.lblDest.Visible = False
                Me.txtDest.Visible = False
                Me.btnDest.Visible = False

                If Me.lblVC.Visible = True Then
                    Me.txtValCar.Focus()
                Else
                    btnGetItin.Enabled = True
                    btnGetPnr.Enabled = True
                    btnClear.Enabled = True
                End If

            End If
        End If
    End Sub

    Private Sub txtDest_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDest.Leave
        txtDest.Text = UCase(txtDest.Text)
    End Sub

    Private Sub txtDest_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDest.TextChanged
        If Len(txtDest.Text) > 0 Then
            txtDest.BackColor = Color.White
            btnDest.Enabled = True
        Else
            txtDest.BackColor = Color.Yellow
        End If
    End Sub

    Private Sub btnGetPnr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetPnr.Click

    End Sub


    Private Sub btnDecode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecode.Click

        Dim oDecSessions As k1aHostToolKit.HostSession
        oDecSessions = New k1aHostToolKit.HostSessionClass
    End Sub

    Private Sub btGetProf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGetProf.Click
        Dim Profile As AmadeusProfile.Profile

        Dim oSession As k1aHostToolKit.HostSession
        ' This local session shadows the oSession field, so the profile call uses a new session
        ' and not the field.
        oSession = New k1aHostToolKit.HostSessionClass
        Profile = New AmadeusProfile.Profile

        With Profile
            Call .DisplayCurrent(oSession, True)
        End With
    End Sub
End Class
