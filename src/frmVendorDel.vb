' Lets the user pick and delete lines from a host list whose type is given by ventype, driving a
' host terminal session through k1aHostToolKit. Load opens a session, asks for the list with
' "PDN/" plus ventype and shows the response lines. The scroll and go-to buttons send host
' commands and reload the list through Read_Lines. Picking an allowed line moves the host cursor
' onto it with Home and Down keys, and Delete then sends "D" there. The goodcursor flag is shared
' by all of these: False means the cursor sits on a list line, so each navigation first sends
' BackTab and sets it back to True.
#Region " Option Statements "

Option Explicit On 

#End Region

#Region " Imports "

Imports k1aHostToolKit
Imports k1aHostConstantsLib

#End Region

Public Class frmVendorDel

#Region " Local variables "
    Private OSessions As HostSessions
    Private oSess As HostSession = Nothing
    Private oResp As HostResponse = Nothing
    Private sendstr As String
    Private lct As Integer

    Private Declare Function GetKeyState Lib "user32" (ByVal vKey As Int32) As Boolean

#End Region

#Region " Constructor "

    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

#Region " Shared Methods "

#End Region

#Region " Public Methods "

    Public oMV As clsGlobalVars
    ''' <summary>
    ''' Set by the caller before the form loads; Load reads it, and Cancel and Finish both clear it.
    ''' </summary>
    Public ventype As String
    Private Line2Delete As String
    Private Text2Delete As String
    ''' <summary>
    ''' False after Cursor2Line puts the host cursor on a line, True once BackTab or a delete has
    ''' moved it off. It starts False, so the first navigation is also preceded by BackTab.
    ''' </summary>
    Private goodcursor As Boolean
    ''' <summary>
    ''' Marker that characters 5 to 7 of a line must match before the line can be selected.
    ''' </summary>
    Private veecheck As String
    Public needupdate As Boolean

#End Region

#Region " Private Methods "

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        last_line()
        oSess.Send("PNE", True)
        oSess.Send("PIE", True)
        ventype = ""
        DialogResult = Windows.Forms.DialogResult.No
    End Sub

    Private Sub btnFinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinish.Click
        last_line()
        oSess.Send("PNE", True)
        oSess.Send("PEE", True)
        ventype = ""
        ' Tells the main form the data changed; Cancel leaves this flag untouched.
        frmMain.needupdate = True
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub last_line()
        oSess.SendSpecialKey(AmaKeyValues.k1aAmaKeyValueBackTab)
        oSess.SendSpecialKey(AmaKeyValues.k1aAmaKeyValueDown)
    End Sub

#End Region

#Region " Event Handlers "


    Private Sub frmVendorDel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnDelete.Enabled = False
        ' Drops the first character for the label, so "TSHIPS" shows as "SHIPS".
        lblType.Text = Mid(ventype, 2, Len(ventype) - 1)
        If ventype = "TSHIPS" Then
            veecheck = "*S*"
        Else
            veecheck = "*V*"

        End If
        oSess = New HostSessionClass()
        Dim temstr As String
        ' &H2D is the Insert virtual key; a non-zero state sends Insert to the host first.
        ' Where user32 is missing (Mono), the Insert state can't be read and nothing is sent.
        Try
            If GetKeyState(&H2D) = True Then
                oSess.SendSpecialKey(AmaKeyValues.k1aAmaKeyValueInsert)
            End If
        Catch ex As TypeLoadException
        End Try
        oResp = oSess.Send("PDN/" & ventype & "/,NOT", True)
        If ventype = "TFARECODES" Then
            Me.Text = "Delete Fare Savings Codes"
        End If
        ' PM and PN are sent only when the reply names ventype and the host is not already in
        ' profile mode.
        If InStr(oResp.Text, ventype) > 0 Then
            'check for PF mode

            If InStr(oResp.Text, "*PROFILE MODE*") = 0 Then
                oResp = oSess.Send("PM", True)
                oResp = oSess.Send("PN", True)
                If InStr(oResp.Text, "PROFILE NOTES") > 0 Then
                    temstr = Mid(oResp.Text, InStr(oResp.Text, "PROFILE NOTES") + 14, 3)
                End If
            End If

        End If
        Read_Lines()
    End Sub

    Private Sub btnGoLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoLine.Click
        If txtGoLine.TextLength = 0 Then Exit Sub
        If Not IsNumeric(txtGoLine.Text) Then
            txtGoLine.Text = ""
            txtGoLine.Focus()
            Exit Sub
        End If
        ' Only line numbers 1 to 400 are sent, so "12" becomes "MS12" while "0", "401" or "abc"
        ' just clear the box.
        If CInt(txtGoLine.Text) < 1 Or CInt(txtGoLine.Text) > 400 Then
            txtGoLine.Text = ""
            txtGoLine.Focus()
            Exit Sub
        End If
        If goodcursor = False Then
            oSess.SendSpecialKey(AmaKeyValues.k1aAmaKeyValueBackTab)
            goodcursor = True
        End If
        oSess.Send("MS" & Trim(txtGoLine.Text), True)
        txtGoLine.Text = ""
        ' If the host cannot scroll, the list is requested again with PND before the lines are
        ' re-read.
        If InStr(oSess.LastResponse.Text, "NOT SCROLLABLE") > 0 Then
            ReDisplay()
        End If
        Read_Lines()

    End Sub
    Private Sub ReDisplay()

        If goodcursor = False Then
            oSess.SendSpecialKey(AmaKeyValues.k1aAmaKeyValueBackTab)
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
        If goodcursor = False Then
            oSess.SendSpecialKey(AmaKeyValues.k1aAmaKeyValueBackTab)
            goodcursor = True
        End If
        oSess.Send("MU", True)
        Read_Lines()
    End Sub

    Private Sub btnMd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMd.Click
        If goodcursor = False Then
            oSess.SendSpecialKey(AmaKeyValues.k1aAmaKeyValueBackTab)
            goodcursor = True
        End If
        oSess.Send("MD", True)
        Read_Lines()
    End Sub

    Private Sub btnMT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMT.Click
        If goodcursor = False Then
            oSess.SendSpecialKey(AmaKeyValues.k1aAmaKeyValueBackTab)
            goodcursor = True
        End If
        oSess.Send("MT", True)
        Read_Lines()

    End Sub

    Private Sub btnMB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMB.Click
        If goodcursor = False Then
            oSess.SendSpecialKey(AmaKeyValues.k1aAmaKeyValueBackTab)
            goodcursor = True
        End If
        oSess.Send("MB", True)
        Read_Lines()

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Deletes only while the cursor sits on a selected line. Because the flag is then set, a
        ' second click without a new selection shows the error instead.
        If Not goodcursor Then
            oSess.Send("D", True)
            goodcursor = True
            Read_Lines()
        Else
            lblErr.Text = "Nothing to delete"

        End If


    End Sub

    ''' <summary>
    ''' Host lines are numbered from 1, so list index n holds host line n+1; the list always mirrors
    ''' the session's latest response.
    ''' </summary>
    Private Sub Read_Lines()
        Dim i As Short
        i = 1
        lblErr.Text = ""
        lbLines.Items.Clear()
        While i <= oSess.LastResponse.NumberOfLines
            lbLines.Items.Add(oSess.LastResponse.GetLineFromBuffer(i))
            i += CType(1, Short)
        End While
        lbLines.Refresh()
    End Sub

    Private Sub lbLines_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbLines.SelectedIndexChanged
        ' ClearSelected below raises this event again with no selection, and this check ends that
        ' second pass.
        If lbLines.SelectedItem = Nothing Then Exit Sub
        Text2Delete = lbLines.SelectedItem.ToString()
        Line2Delete = lbLines.SelectedIndex.ToString()
        ' A line is rejected unless it starts with "0" and carries veecheck. A rejected line loses
        ' its selection and BackTab is sent.
        If Mid(Text2Delete, 1, 1) <> "0" Then
            lbLines.ClearSelected()
            oSess.SendSpecialKey(AmaKeyValues.k1aAmaKeyValueBackTab)
            Exit Sub
        End If
        If Mid(Text2Delete, 5, 3) <> veecheck Then
            lbLines.ClearSelected()
            oSess.SendSpecialKey(AmaKeyValues.k1aAmaKeyValueBackTab)
            Exit Sub

        End If
        btnDelete.Enabled = True

        'move to line
        Cursor2Line()


    End Sub
    Private Sub Cursor2Line()
        Dim i As Integer = 1
        oSess.SendSpecialKey(AmaKeyValues.k1aAmaKeyValueHome)
        ' Line2Delete holds the zero-based list index as text, so index 3 gives three Down presses
        ' and index 0 leaves the cursor at Home.
        While i <= Line2Delete
            oSess.SendSpecialKey(AmaKeyValues.k1aAmaKeyValueDown)
            i += 1
        End While
        goodcursor = False
    End Sub

#End Region

End Class
