' A dialog that edits the vendor or fare-code entries stored in a host profile through a
' k1aHostToolKit session. On load it picks the entry-line marker from ventype, queries the host
' and, if the profile is not yet in profile mode, switches it, adding the PPR lines once when they
' are missing. Every later action sends a host command or special keys, and Read_Lines then
' refills the list box from the session's last response. Selecting an entry line fills the code
' and name boxes and moves the host cursor onto that line, so Modify or Fix Space can overwrite
' it. Finish and Cancel send closing commands and set DialogResult.
Option Explicit On

Public Class frmVendorMod

    Private OSessions As k1aHostToolKit.HostSessions
    Private oSess As k1aHostToolKit.HostSession
    Private oResp As k1aHostToolKit.HostResponse
    ''' <summary>
    ''' Set on load when the host reply lacks "DO NOT DELETE". The PPR lines are then sent once and
    ''' the flag is cleared.
    ''' </summary>
    Private needppr As Boolean = False
    Private sendstr As String
    Private lct As Integer
    Public oMV As clsGlobalVars
    Public ventype As String

    ''' <summary>
    ''' Line2Mod holds a zero-based list index as text, and Cursor2Line presses Down that many times
    ''' from Home. Text2Mod holds the selected list line.
    ''' </summary>
    Private Line2Mod, Text2Mod As String
    ''' <summary>
    ''' False only after Cursor2Line has placed the host cursor on an entry line. Navigation sends
    ''' End first and sets it true, and Modify refuses to run while it is true.
    ''' </summary>
    Private goodcursor As Boolean
    Private veecheck As String '* to identify line with actual vendor entry

    Public needupdate As Boolean
    Private Declare Function GetKeyState Lib "user32" (ByVal vKey As Integer) As Boolean

    Private Sub frmVendorMod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim txyz As String

        btnModify.Enabled = False
        ' Drops the first character, so "TSHIPS" shows as "SHIPS".
        lblType.Text = Mid(ventype, 2, Len(ventype) - 1)
        ' veecheck is compared with columns 5–7 of each list line. btnFixSpace searches for its
        ' middle two characters ("S*" or "V*").
        If ventype = "TSHIPS" Then
            veecheck = "*S*"
        Else
            veecheck = "*V*"
        End If

        oSess = New k1aHostToolKit.HostSession
        ' 45 is the Win32 virtual-key code for Insert. When its state is nonzero, Insert is sent
        ' once to the host session.
        ' Where user32 is missing (Mono), the Insert state can't be read and nothing is sent.
        Try
            ' GetKeyState is declared As Boolean, so any nonzero state, including the toggle bit,
            ' counts as true.
            If GetKeyState(45) Then
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.xkInsertKey)
            End If
        Catch ex As TypeLoadException
        End Try
        oResp = oSess.Send("PDN/" & ventype & "/,NOT", True)
        If InStr(oResp.Text, "DO NOT DELETE") = 0 Then needppr = True
        If ventype = "TFARECODES" Then
            Me.Text = "Modify Fare Savings Codes"
            lblVenCode.Text = "Fare Code"
            lblVenName.Text = "Fare Description"
            txtVenCode.MaxLength = 2
            txtVenName.MaxLength = 80
        End If
        ' Mode and note commands are sent only when the reply names ventype and the session is not
        ' already in "*PROFILE MODE*".
        If InStr(oResp.Text, ventype) > 0 Then
            If InStr(oResp.Text, "*PROFILE MODE*") = 0 Then
                oResp = oSess.Send("PM", True)
                If needppr = True Then
                    oSess.Send("PPR/PROFILE USED BY LORNEZO - DO NOT DELETE", True)
                    oSess.Send("PPR/MODIFY ONLY BY USING SCRIPT UTILITY", True)
                    oSess.Send("PER", True)
                    needppr = False
                End If
                oResp = oSess.Send("PN", True)
                If InStr(oResp.Text, "PROFILE NOTES") > 0 Then
                    txyz = Mid(oResp.Text, InStr(oResp.Text, "PROFILE NOTES") + 14, 3)
                End If
            End If
        End If

        Read_Lines()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' last_line presses End then Enter before the closing commands. Cancel then sends PIE and
        ' Finish sends PEE, both after PNE.
        last_line()
        oSess.Send("PNE", True)
        oSess.Send("PIE", True)
        ventype = ""
        Me.DialogResult = DialogResult.No
    End Sub

    Private Sub btnFinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinish.Click
        last_line()
        oSess.Send("PNE", True)
        oSess.Send("PEE", True)
        ventype = ""
        ' Tells the main form its data changed. Cancel leaves this flag alone.
        frmMain.needupdate = True
        Me.DialogResult = DialogResult.OK
    End Sub
    Private Sub last_line()
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.xkEndKey)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.xkEnterKey)
    End Sub
    Private Sub btnGoLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoLine.Click

        If txtGoLine.TextLength = 0 Then Exit Sub
        If Not IsNumeric(txtGoLine.Text) Then
            txtGoLine.Text = ""
            txtGoLine.Focus()
            Exit Sub
        End If

        ' Line numbers from 1 to 400 are accepted. Anything else clears the box and returns focus
        ' to it.
        If CInt(txtGoLine.Text) < 1 Or CInt(txtGoLine.Text) > 400 Then
            txtGoLine.Text = ""
            txtGoLine.Focus()
            Exit Sub
        End If

        If Not goodcursor Then
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.xkEndKey)
            goodcursor = True
        End If
        oSess.Send("MS" & Trim(txtGoLine.Text), True)
        txtGoLine.Text = ""
        ' When the host answers "NOT SCROLLABLE", ReDisplay sends PND and loads its reply. The
        ' Read_Lines below then reloads that same last response.
        If InStr(oSess.LastResponse.Text, "NOT SCROLLABLE") > 0 Then
            ReDisplay()
        End If
        Read_Lines()

    End Sub

    Private Sub ReDisplay()

        If Not goodcursor Then
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.xkEndKey)
            goodcursor = True
        End If
        oSess.Send("PND", True)
        Read_Lines()
    End Sub
    Private Sub btnRedisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRedisplay.Click

        ReDisplay()
        Read_Lines()

    End Sub

    Private Sub btnMu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMu.Click
        If Not goodcursor Then
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.xkEndKey)
            goodcursor = True
        End If
        oSess.Send("MU", True)
        Read_Lines()
    End Sub

    Private Sub btnMd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMd.Click
        If Not goodcursor Then
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.xkEndKey)
            goodcursor = True
        End If
        oSess.Send("MD", True)
        Read_Lines()
    End Sub

    Private Sub btnMT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMT.Click
        If Not goodcursor Then
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.xkEndKey)
            goodcursor = True
        End If
        oSess.Send("MT", True)
        Read_Lines()
    End Sub

    Private Sub btnMB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMB.Click
        If Not goodcursor Then
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.xkEndKey)
            goodcursor = True
        End If
        oSess.Send("MB", True)
        Read_Lines()
    End Sub

    Private Sub btnModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModify.Click
        Dim codenamestr As String
        Dim j As Integer
        ' Both code and name are required.
        If txtVenCode.TextLength = 0 Or txtVenName.TextLength = 0 Then
            lblErr.Text = "Nothing to change"
            Exit Sub
        End If
        ' The code is padded to 11 columns before the name, so code "XYZ" and name "ACME" become
        ' "XYZ" followed by 8 blanks and then "ACME".
        codenamestr = txtVenCode.Text.PadRight(11, " "c) & Trim(txtVenName.Text)
        ' Runs only right after a selection has positioned the cursor. The sequence is seven
        ' Return keys, F3, then the new text. Setting goodcursor true means a second click without
        ' reselecting shows "Nothing to modify".
        If Not goodcursor Then
            For j = 1 To 7
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.xkReturnKey)
            Next
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.xkF3Key)
            oSess.Send(codenamestr, True)
            goodcursor = True
            Read_Lines()
        Else
            lblErr.Text = "Nothing to modify"
            Exit Sub
        End If
    End Sub

    Private Sub btnFixSpace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFixSpace.Click

        Dim fromline, toline, linect, locv, loccode, locspace, line2change, locline As Integer
        Dim linebuf, locid, locname, codenamestr, errcode As String
        Dim numspaces As Integer
        Dim j As Integer

        errcode = ""

        If txtFixFrom.Text = "" Or txtFixto.Text = "" Then
            lblErr.Text = "Fix From and Fix To Line numbers are required"
            txtFixFrom.Focus()
            Exit Sub
        End If

        If Not IsNumeric(txtFixFrom.Text) Or Not IsNumeric(txtFixto.Text) Then
            lblErr.Text = "Fix From and Fix To must be line numbers"
            txtFixFrom.Focus()
            Exit Sub
        End If

        ' The range is inclusive, so 10 to 12 gives 3 lines. If To is below From, linect is zero
        ' or less and the loop does nothing.
        linect = CInt(txtFixto.Text) - CInt(txtFixFrom.Text) + 1
        If linect > 99 Then
            lblErr.Text = "Fix 100 lines or less at a time"
            txtFixFrom.Focus()
            Exit Sub
        End If

        fromline = CInt(txtFixFrom.Text)
        line2change = 1
        Do While line2change <= linect
            errcode = ""
            ' Each pass scrolls to fromline and examines only the third line of the host's reply.
            oSess.Send("MS" & fromline, True)
            linebuf = oSess.LastResponse.GetLineFromBuffer(3)
            ' loccode is where the marker starts and locspace is the first blank after it, so the
            ' entry code is the text between loccode+2 and that blank.
            loccode = InStr(1, linebuf, Mid(veecheck, 2, 2), CompareMethod.Binary)
            locspace = InStr(loccode + 1, linebuf, " ", CompareMethod.Binary)
            If loccode > 0 And locspace > 0 Then
                locid = Mid(linebuf, loccode + 2, locspace - loccode - 2)
                numspaces = Len(locid)
                ' errcode is whatever follows the code inside its 11-column field. For code "ABC"
                ' it takes the next 8 characters, and any nonblank text there means the name has
                ' crept into the code field.
                errcode = Trim(Mid(linebuf, loccode + 2 + numspaces, 11 - numspaces))
            Else
                ' If the marker is missing, locid is empty and errcode stays empty, so the user is
                ' asked whether to continue.
                MsgBox("Can't find code")
                locid = ""
            End If
            If errcode = "" Then
                ' Answering No leaves the whole loop at once and keeps the Fix boxes filled.
                If MsgBox(locid & " spacing appears ok. Continue?", MsgBoxStyle.YesNo, "Space Check") = MsgBoxResult.No Then Exit Sub
            Else
                If locspace > 0 Then
                    ' The name starts where the text found in the code field starts; it ends at the
                    ' first double blank after that.
                    toline = InStr(locspace, linebuf, errcode, CompareMethod.Binary)
                    ' The name runs to the first double blank after it, or to the end of the line
                    ' when there is none (locv set to length+1).
                    locv = InStr(toline + 1, linebuf, "  ", CompareMethod.Binary)
                    If locv = 0 Then locv = Len(linebuf) + 1
                    locline = locv - locspace
                    locname = Mid(linebuf, locspace + 1, locline)
                End If
                txtVenCode.Text = Trim(locid)
                txtVenName.Text = Trim(locname)
                ' Moves the cursor two lines down from Home, to index 2, which the loop takes to
                ' be the scrolled entry. It then sends the same seven-Return, F3, text sequence as
                ' Modify.
                Line2Mod = "2"
                Cursor2Line()
                goodcursor = False
                codenamestr = Trim(locid).PadRight(11, " "c) & Trim(locname)
                If Not goodcursor Then
                    For j = 1 To 7
                        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.xkReturnKey)
                    Next
                    goodcursor = True
                End If
                oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.xkF3Key)
                oSess.Send(codenamestr, True)
            End If

            fromline = fromline + 1
            line2change = line2change + 1
        Loop
        txtFixFrom.Text = ""
        txtFixto.Text = ""

    End Sub

    Private Sub Read_Lines()

        Dim j As Short
        lblErr.Text = ""
        lbLines.Items.Clear()
        j = 1
        ' Lists every line of the session's last response, from 1 to NumberOfLines, in order.
        Do While j <= oSess.LastResponse.NumberOfLines

            lbLines.Items.Add(oSess.LastResponse.GetLineFromBuffer(j))
            j = j + 1S
        Loop
        lbLines.Refresh()
    End Sub

    Private Sub lbLines_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbLines.SelectedIndexChanged

        ' ClearSelected below raises this event again with nothing selected, and that call exits
        ' here.
        If lbLines.SelectedItem = Nothing Then Exit Sub
        Text2Mod = lbLines.SelectedItem.ToString()
        Line2Mod = lbLines.SelectedIndex.ToString()

        ' Only lines starting with "0" whose columns 5–7 match veecheck are editable. Any other
        ' line clears the selection and presses End.
        If Mid(Text2Mod, 1, 1) <> "0" Then
            lbLines.ClearSelected()
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.xkEndKey)
            Exit Sub
        End If

        If Mid(Text2Mod, 5, 3) <> veecheck Then
            lbLines.ClearSelected()
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.xkEndKey)
            Exit Sub
        End If
        ' The columns are fixed. For vendors, the code is in columns 8–17 and the name in 19–63.
        ' For fare codes, the code is 2 characters and the name up to 80.
        If ventype <> "TFARECODES" Then
            txtVenCode.Text = Trim(Mid(Text2Mod, 8, 10))
            txtVenName.Text = Trim(Mid(Text2Mod, 19, 45))
        Else
            txtVenCode.Text = Trim(Mid(Text2Mod, 8, 2))
            txtVenName.Text = Trim(Mid(Text2Mod, 19, 80))

        End If

        btnModify.Enabled = True
        Cursor2Line()
    End Sub
    Private Sub Cursor2Line()
        Dim j As Integer

        j = 1
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.xkHomeKey)
        ' Index 0 sends no Down keys, and index 3 sends three.
        Do While j <= CDbl(Line2Mod)
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.xkDownArrowKey)
            j = j + 1
        Loop
        goodcursor = False
    End Sub

    Private Sub txtFixFrom_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFixFrom.Leave

        ' Copies From into To, so fixing a single line needs only one field.
        If txtFixFrom.TextLength > 0 Then
            txtFixto.Text = txtFixFrom.Text
        End If

    End Sub

End Class
