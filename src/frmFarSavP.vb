' Gets two fares for the current booking from a host reservation session and stores them in
' bkg.fsFull and bkg.fsLow. Load retrieves the current PNR and fills the command lists. The Next
' button sends the chosen commands, scans the host's response text for the amounts, then closes
' with OK. When the TQT box is ticked, GetTst supplies the full fare in ttlfare and a segment
' qualifier in tqtSegs, which is appended to the low-fare command. bkg is never assigned here, so
' it must be set before Next is clicked.
Imports k1aHostToolKit
Imports s1aPNR
Imports k1aTST

Public Class frmFarSavP
    Public bkg As clsBkg
    Public omv As clsGlobalVars
    Friend ttlfare As Double
    Private WithEvents oSess As HostSession
    Private oResp As HostResponse
    Private oPnr As PNR
    Private oTST As TST
    Private tstList() As String
    Private segsel As String = "S"
    Private fullcmd As String
    Private lowcmd As String
    Private tqtSegs As String = ""
    ''' <summary>
    ''' Set after a successful Next. Load adds the default commands only while this is False, so the
    ''' lists are not filled twice.
    ''' </summary>
    Private clicked As Boolean = False

    Private Sub frmFareSave_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnNext.Enabled = True
        oSess = New HostSession
        oPnr = New PNR
        oPnr.RetrieveCurrent(oSess)
        ' An "INVALID" reply means there is no PNR. Next is disabled and the command lists stay
        ' empty.
        If InStr(oSess.LastResponse.Text, "INVALID") > 0 Then
            lblErr.Text = "No Pnr"
            btnNext.Enabled = False
            Exit Sub
        End If
        If clicked = False Then
            cboFullCmd.Items.Add("FXX/R,BK-Y")
            cboFullCmd.Items.Add("FXX")
            cboLowCmd.Items.Add("FXL")
            cboFullCmd.SelectedItem = "FXX"
            cboLowCmd.SelectedItem = "FXL"
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim i As Integer = 0
        Dim line As String
        Dim fare As String
        lblErr.Text = ""
        ' The full-fare check is skipped when the TQT box has disabled this list.
        If cboFullCmd.Enabled = True Then
            If cboFullCmd.Text = "" Then
                lblErr.Text = "Full Fare Command line is Required"
                cboFullCmd.Focus()
                Exit Sub
            End If
        End If
        If cboLowCmd.Text = "" Then
            lblErr.Text = "Low Fare Command line is Required"
            cboLowCmd.Focus()
            Exit Sub
        End If
        If cboFullCmd.Enabled = True Then
            fullcmd = Trim(cboFullCmd.Text)
            oResp = oSess.Send(fullcmd, True)
            If InStr(oResp.Text, "NEED ITINERARY") > 0 Then
                lblErr.Text = "No Itinerary"
                Exit Sub
            End If
            If InStr(oResp.Text, "BOOKING CLASS REQUIREMENT NOT MET") > 0 Or InStr(oResp.Text, "PRICED WITH VALIDATING") > 0 Then
                i = oResp.NumberOfLines - 2
                Do While i > 0
                    line = Trim(oResp.GetLineFromBuffer(i))
                    If Mid(line, 10, 1) = "." And Trim(Mid(line, 13, 5)) = "" Then
                        fare = Trim(Mid((oResp.GetLineFromBuffer(i)), 4, 20))
                        If IsNumeric(fare) Then
                            bkg.fsFull = fare
                            Exit Do
                        End If
                    End If
                    i = i - 1
                Loop
            Else
                ' In the per-passenger layout, the amount is on the line after the "PER PSGR"
                ' line, in columns 52–71.
                If InStr(oResp.Text, "PER PSGR") > 0 Then
                    i = oResp.NumberOfLines - 2
                    Do While i > 0
                        line = oResp.GetLineFromBuffer(i)
                        If InStr(line, "PER PSGR") > 0 Then
                            fare = Trim(Mid((oResp.GetLineFromBuffer(i + 1)), 52, 20))
                            If IsNumeric(fare) Then
                                bkg.fsFull = fare
                                Exit Do
                            End If
                        End If
                        i = i - 1
                    Loop
                End If
            End If
        Else
            ' GetTst sets ttlfare. If the retrieval fails or the pick is cancelled, the form stays
            ' open. Format "F" turns 1234.5 into "1234.50".
            If Not GetTst() Then Exit Sub
            fare = Format(ttlfare, "F")
            bkg.fsFull = fare
        End If
        ' tqtSegs is only filled by GetTst, when the stored pricing command carried a segment
        ' qualifier, for example "FXL/S2-3".
        If tqtSegs <> "" Then
            lowcmd = Trim(cboLowCmd.Text) & "/" & tqtSegs
        Else
            lowcmd = Trim(cboLowCmd.Text)
        End If
        oResp = oSess.Send(lowcmd, True)
        If InStr(oResp.Text, "--RECOMMENDATION 1") > 0 Then
            ' Finds the first "(" after the recommendation marker, then the next ")". The amount
            ' starts five characters past the "(". For example, "(" at 100 and ")" at 112 give Mid
            ' from 105 for 7 characters, which is positions 105–111.
            Dim iStart As Integer = InStr(InStr(oResp.Text, "--RECOMMENDATION 1"), oResp.Text, "(")
            If iStart > 0 Then
                Dim iEnd As Integer = InStr(iStart, oResp.Text, ")")
                If iEnd > 0 Then
                    Dim sFare As String = Mid(oResp.Text, iStart + 5, iEnd - iStart - 5)
                    If IsNumeric(sFare) Then
                        bkg.fsLow = sFare
                    End If
                End If
            End If
        Else
            ' Uses the same column scan as the full fare, but takes 15 characters and also
            ' triggers on "LOWEST PRICE IS AVAILABLE". If nothing matches, fsLow is left unchanged
            ' and the form still closes with OK.
            If InStr(oResp.Text, "BOOKING CLASS REQUIREMENT NOT MET") > 0 Or InStr(oResp.Text, "PRICED WITH VALIDATING") > 0 Or InStr(oResp.Text, "LOWEST PRICE IS AVAILABLE") > 0 Then
                i = oResp.NumberOfLines - 2
                Do While i > 0
                    line = Trim(oResp.GetLineFromBuffer(i))
                    If Mid(line, 10, 1) = "." And Trim(Mid(line, 13, 5)) = "" Then
                        fare = Trim(Mid((oResp.GetLineFromBuffer(i)), 4, 15))
                        If IsNumeric(fare) Then
                            bkg.fsLow = fare
                            Exit Do
                        End If
                    End If
                    i = i - 1
                Loop
            End If
        End If
        clicked = True
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        ' A No result lets the caller step back to the previous form.
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub
    ''' <summary>
    ''' White marks an item picked from the list. Light yellow marks a typed or cleared entry.
    ''' </summary>
    Private Sub cboFullCmd_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFullCmd.SelectedIndexChanged
        If cboFullCmd.SelectedIndex > -1 Then
            cboFullCmd.BackColor = Color.White
        Else
            cboFullCmd.BackColor = Color.LightYellow
        End If
    End Sub

    Private Sub cboLowCmd_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLowCmd.SelectedIndexChanged
        If cboLowCmd.SelectedIndex > -1 Then
            cboLowCmd.BackColor = Color.White
        Else
            cboLowCmd.BackColor = Color.LightYellow
        End If
    End Sub

    ''' <summary>
    ''' When ticked, the full fare is read from the stored TST instead of being priced by command.
    ''' </summary>
    Private Sub cbxReadTQT_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxReadTQT.CheckedChanged
        If cbxReadTQT.Checked = True Then
            cboFullCmd.Enabled = False
        Else
            cboFullCmd.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Returns True once ttlfare and tqtSegs are set. It exits early with the default False if the
    ''' TST retrieval throws or the user cancels the pick, and btnNext then keeps the form open.
    ''' </summary>
    Private Function GetTst() As Boolean
        Dim i As Short = 2
        Dim line As String
        Dim tstcounter As Integer = 0
        Dim tstline As String = ""
        ' Entries are filled from index 1, because tstcounter starts at 1.
        ReDim tstList(10)
        Dim comstr As String = ""
        Dim tsttotal As Integer
        Dim tstmatch As Integer
        Dim tstconunt As Integer
        Dim linex As String = ""
        tqtSegs = ""

        Try
            oTST = New TST
            Me.Cursor = Cursors.WaitCursor
            oTST.RetrieveCurrentTst(oSess)
        Catch ex As Exception
            MsgBox("TST Retrieve Error " & ex.Message)
            Exit Function
        End Try
        tstcounter = 1
        line = oSess.LastResponse.GetLineFromBuffer(1)
        ' When the first line starts with "TST00", list parsing is skipped and the total is read
        ' directly from the TST already retrieved.
        If Mid(line, 1, 5) <> "TST00" Then
            If Mid(line, 1, 9) = "T     P/S" Then
                tstmatch = 0
                Do While i < oSess.LastResponse.NumberOfLines
                    line = oSess.LastResponse.GetLineFromBuffer(i)
                    If IsNumeric(Mid(line, 1, 1)) Then
                        tstList(tstcounter) = Mid(line, 1, 1)
                        tstcounter += 1
                        If comstr <> "" Then
                            If Mid(line, 6, 2) = comstr Then
                                tsttotal = Mid(line, 1, 2)
                                tstmatch += 1
                            End If
                        End If
                    Else
                        If InStr(line, tstconunt) > 0 Then
                            tsttotal = Val(Mid(line, 1, 2))
                            tstmatch += 1
                        End If
                        ' Parsing stops at the first line that mentions DELETED.
                        If InStr(line, "DELETED") > 0 Then
                            Exit Do
                        End If
                    End If
                    i += 1
                Loop
            End If
            ' At least one numbered line was seen. With a single match on a total, that TST is
            ' fetched directly. Otherwise this form hides while frmtqtPick shows tstList; fm.max
            ' is one past the last filled index.
            If tstcounter > 1 Then
                If tsttotal > 0 Then
                    If tstmatch = 1 Then
                        oTST.RetrieveSpecificTst(oSess, "TQT/T" & tsttotal)
                    Else
                        Dim fm As New frmtqtPick
                        fm.max = tstcounter
                        fm.tqts = tstList
                        Me.Hide()
                        fm.ShowDialog()
                        ' Cancelling the pick re-shows this form and returns False.
                        If fm.DialogResult = Windows.Forms.DialogResult.No Then
                            Me.Show()
                            Exit Function
                        Else
                            oTST.RetrieveSpecificTst(oSess, "TQT/T" & fm.tqt)
                        End If
                    End If
                Else
                    Dim fm As New frmtqtPick
                    fm.max = tstcounter
                    fm.tqts = tstList
                    Me.Hide()
                    fm.ShowDialog()
                    If fm.DialogResult = Windows.Forms.DialogResult.No Then
                        Me.Show()
                        Exit Function
                    Else
                        oTST.RetrieveSpecificTst(oSess, "TQT/T" & fm.tqt)
                    End If
                End If
            End If

        End If
        ' TotalCollection is trimmed and converted implicitly to Double.
        ttlfare = Trim(oTST.TotalCollection)
        linex = oSess.LastResponse.GetLineFromBuffer(3)
        If Mid(linex, 1, 2) <> "FX" Then
            oSess.Send("MT", True)
            linex = oSess.LastResponse.GetLineFromBuffer(3)
        End If
        If Mid(linex, 1, 2) = "FX" Then
            ' Extracts the segment qualifier from the command. For "FXX/S2-3/R,BK", "/S" is at
            ' position 4. Mid from 5 gives "S2-3/R,BK", and cutting at the next "/" leaves "S2-3".
            If InStr(linex, "/S") > 0 Then
                tqtSegs = Mid(linex, InStr(linex, "/S") + 1)
                If InStr(tqtSegs, "/") > 0 Then
                    tqtSegs = Mid(tqtSegs, 1, InStr(tqtSegs, "/") - 1)
                End If
            End If
        Else
            tqtSegs = ""
        End If
        ' The wait cursor is reset only on this successful path.
        Me.Cursor = Cursors.Default
        Me.Refresh()
        Return True
    End Function

End Class
