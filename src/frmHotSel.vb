' Lets the user pick a hotel from a list display held in the host session's last response, and
' hands the choice back to the caller through DialogResult and public fields. On load, FillList
' copies the response rows into lstChoice and enables the scroll buttons according to what the
' display shows. The scroll and back buttons close the form with Yes or No and leave a code in
' HtlScroll. Choosing a row sends HF plus the row's first two characters. A good reply fills bkg's
' property code and hotel name and closes the form with OK. Details shows that same reply in
' frmHotView first, then either carries on to Next or sends MPHL.
Imports k1aHostToolKit

Public Class frmHotSel
    Private WithEvents oSess As HostSession
    Private oResp As HostResponse
    Private frmHotView As frmHotView
    ''' <summary>
    ''' Must be set by the caller before Next succeeds, because btnNext_Click writes propertycode
    ''' and hotelname into it without a null check.
    ''' </summary>
    Public bkg As clsBkg
    ''' <summary>
    ''' Holds "" for back or on load, and "MT", "MU" or "MD" for top, up or down; it is meant to be
    ''' read after the form closes with Yes.
    ''' </summary>
    Public HtlScroll As String
    ''' <summary>
    ''' Set by FillList only when the column header row is seen; if it stays False, Next is
    ''' disabled.
    ''' </summary>
    Dim headerfound As Boolean

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim s, BufLine As String
        Dim BufRow As Short

        s = ""
        lblErr.Text = ""
        ' Each rejected case shows the same message, clears the selection and refocuses the list,
        ' leaving the form open.
        If lstChoice.SelectedIndex < 0 Then ' else move on
            lblErr.Text = "Please select a hotel"
            lstChoice.Focus()
        Else
            ' Rows without a two-character hotel code are refused: "SEE" and "**" lines, the "
            ' AR TR  CTY" header, and rows whose first two characters are blank.
            If Mid(lstChoice.Text, 1, 3) = "SEE" Then ' Selected line with no code - invalid selection
                lblErr.Text = "Please select a hotel"
                lstChoice.SetSelected(lstChoice.SelectedIndex, False)
                lstChoice.Focus()
            Else
                If Mid(lstChoice.Text, 1, 2) = "**" Then ' Selected line with no code - invalid selection
                    lblErr.Text = "Please select a hotel"
                    lstChoice.SetSelected(lstChoice.SelectedIndex, False)
                    lstChoice.Focus()
                Else
                    If Mid(lstChoice.Text, 1, 5) = "   AR" Then ' Will be these two lines
                        lblErr.Text = "Please select a hotel"
                        lstChoice.SetSelected(lstChoice.SelectedIndex, False)
                        lstChoice.Focus()
                    Else
                        If Trim(Mid(lstChoice.Text, 1, 2)) = "" Then
                            lblErr.Text = "Please select a hotel"
                            lstChoice.SetSelected(lstChoice.SelectedIndex, False)
                            lstChoice.Focus()
                        Else
                            ' A row starting "AB" sends "HFAB".
                            oSess.Send("HF" & Mid(lstChoice.Text, 1, 2), True)
                            BufRow = 1
                            s = oSess.LastResponse.GetLineFromBuffer(BufRow)
                            If Trim(s) = "" Then ' Sometimes this happens on a test - blank line first
                                ' Scans up to row NumberOfLines - 1 for the first non-blank line;
                                ' if none is found, s stays blank, the checks below pass, and bkg
                                ' receives empty or blank values.
                                While BufRow < oSess.LastResponse.NumberOfLines
                                    s = oSess.LastResponse.GetLineFromBuffer(BufRow)
                                    If Trim(s) <> "" Then
                                        Exit While
                                    End If
                                    BufRow += 1
                                End While
                            End If
                            ' This test is case-insensitive and looks only at the first non-blank
                            ' line, while the next test is case-sensitive and searches the whole
                            ' reply.
                            If InStr(s, "INVALID", CompareMethod.Text) > 0 Then ' Invalid option selected
                                lblErr.Text = "Please select a hotel"
                                lstChoice.SetSelected(lstChoice.SelectedIndex, False)
                                lstChoice.Focus()
                            Else
                                If InStr(oSess.LastResponse.Text, "ENTRY NOT AUTHORISED") > 0 Then
                                    ' Want to have another go
                                    lblErr.Text = "Please select a hotel"
                                    lstChoice.SetSelected(lstChoice.SelectedIndex, False)
                                    lstChoice.Focus()
                                Else
                                    BufLine = s
                                    ' Property code is columns 12-13 plus 15-20 of the first
                                    ' non-blank response line, skipping column 14; a line with
                                    ' "AB" at 12-13 and "123456" at 15-20 gives "AB123456".
                                    bkg.propertycode = Mid(BufLine, 12, 2) & Mid(BufLine, 15, 6)
                                    ' The name is columns 24 to 68, trimmed; a line shorter than
                                    ' 24 characters gives an empty name.
                                    bkg.hotelname = Trim(Mid(BufLine, 24, 45))
                                    ' Setting DialogResult closes the modal form and returns OK to
                                    ' the caller.
                                    Me.DialogResult = Windows.Forms.DialogResult.OK
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        HtlScroll = ""
        ' Back clears HtlScroll, so the caller sees No with no scroll code.
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

    Private Sub btnMvTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMvTop.Click
        ' Each scroll button stores its code and closes with Yes, leaving the host request to
        ' whoever showed the form.
        HtlScroll = "MT"
        Me.DialogResult = Windows.Forms.DialogResult.Yes
    End Sub

    Private Sub btnMvUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMvUp.Click
        HtlScroll = "MU"
        Me.DialogResult = Windows.Forms.DialogResult.Yes
    End Sub

    Private Sub btnMvDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMvDown.Click
        HtlScroll = "MD"
        Me.DialogResult = Windows.Forms.DialogResult.Yes
    End Sub

    Private Sub frmHotSel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        HtlScroll = ""
        btnNext.Enabled = True
        btnDetails.Enabled = False
        ' FillList reads this new session's LastResponse straight away, so the list is whatever
        ' that object reports as the last reply.
        oSess = New HostSessionClass
        FillList()
    End Sub

    Private Sub FillList()
        Dim i As Short
        Dim aline As String
        Dim frontlink As Short
        frontlink = 0

        headerfound = False
        oResp = oSess.LastResponse
        ' Reads rows 1 through NumberOfLines - 1.
        For i = 1 To oResp.NumberOfLines - 1 Step 1
            aline = oResp.GetLineFromBuffer(i)
            ' frontlink points at the row just after the header, the first hotel row.
            If Mid(aline, 1, 13) = "   AR TR  CTY" Then
                headerfound = True
                frontlink = i + 1
            End If
            ' The header, "SEE", "**" and blank rows are still added, which is why the selection
            ' handlers filter them out.
            If Mid(aline, 1, 4) <> "MORE" And Mid(aline, 1, 14) <> "END OF DISPLAY" Then
                lstChoice.Items.Add(aline)
            End If
            ' Evaluated on every pass; until the header is found, frontlink is 0. When the row
            ' after the header starts with "AA", the top and up buttons are disabled.
            If Mid(oResp.GetLineFromBuffer(frontlink), 1, 2) = "AA" Then
                btnMvTop.Enabled = False
                btnMvUp.Enabled = False
            End If
        Next
        ' "END OF DISPLAY" anywhere in the buffer disables Down.
        If InStr(oResp.Buffer, "END OF DISPLAY") > 0 Then btnMvDown.Enabled = False

        ' Details can still be enabled by selecting a row even when Next is disabled.
        If headerfound = False Then
            btnNext.Enabled = False
        End If
    End Sub
    Private Sub lstChoice_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstChoice.MouseDoubleClick
        ' Index 0 is ignored here and in SelectedIndexChanged, so the first list row never
        ' triggers Next by double-click or enables Details.
        If lstChoice.SelectedIndex > 0 Then
            btnNext.PerformClick()
        End If
    End Sub

    Private Sub lstChoice_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstChoice.SelectedIndexChanged
        If lstChoice.SelectedIndex > 0 Then
            ' Work out what we are looking at
            If Mid(lstChoice.Text, 1, 3) = "SEE" Then ' Selected line with no code - invalid selection
                lblErr.Text = "Please select a hotel"
                lstChoice.SetSelected(lstChoice.SelectedIndex, False)
                lstChoice.Focus()
            Else
                If Mid(lstChoice.Text, 1, 2) = "**" Then ' Selected line with no code - invalid selection
                    lblErr.Text = "Please select a hotel"
                    lstChoice.SetSelected(lstChoice.SelectedIndex, False)
                    lstChoice.Focus()
                Else
                    If Mid(lstChoice.Text, 1, 5) = "   AR" Then ' Will be these two lines
                        lblErr.Text = "Please select a hotel"
                        lstChoice.SetSelected(lstChoice.SelectedIndex, False)
                        lstChoice.Focus()
                    Else
                        If Trim(Mid(lstChoice.Text, 1, 2)) = "" Then
                            lblErr.Text = "Please select a hotel"
                            lstChoice.SetSelected(lstChoice.SelectedIndex, False)
                            lstChoice.Focus()
                        Else
                            ' Uses the same row checks as Next, but the host reply is only checked
                            ' when Next runs.
                            btnDetails.Enabled = True
                        End If
                    End If
                End If
            End If
        Else
            btnDetails.Enabled = False
        End If
    End Sub

    Private Sub btnDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetails.Click
        lblErr.Text = ""
        frmHotView = New frmHotView            ' create a new form to be viewed
        ' frmHotView gets the full HF reply text and buffer row 2 as its topline.
        oSess.Send("HF" & Mid(lstChoice.Text, 1, 2), True)
        frmHotView.Hdtl = oSess.LastResponse.Text
        frmHotView.topline = oSess.LastResponse.GetLineFromBuffer(2)
        frmHotView.ShowDialog()
        If frmHotView.DialogResult = Windows.Forms.DialogResult.OK Then
            ' PerformClick runs btnNext_Click on the still-selected row, which sends HF again and
            ' parses that second reply.
            btnNext.PerformClick()
        Else
            ' Put us back from where we came, i.e. re-display the hotel choice
            oSess.Send("MPHL", True)
            Me.Refresh()
        End If
        ' Disposed on both branches; each Details click builds a fresh frmHotView.
        frmHotView.Dispose()
    End Sub
End Class
