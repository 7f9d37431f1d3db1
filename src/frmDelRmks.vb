Public Class frmDelRmks
  Public bkg As clsBkg
  ''' <summary>
  ''' Set to True by get_rmks when nothing was listed. Load then closes the form at once.
  ''' </summary>
  Public normks As Boolean
  Private delCmd As String
  Private frmPrevInvInfo As frmPrevInvInfo
  Dim ans As DialogResult
  ''' <summary>
  ''' Pieces of the joined remark text split on "*". Each piece starts with a two-letter code read
  ''' by ParseMSLine.
  ''' </summary>
  Dim msdata(-1) As String
  Dim goback As Boolean
  Dim okClicked As Boolean

  Private Sub frmDelRmks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    get_rmks()
    If normks Then
      ' get_rmks sets No when the user declines the not-found question. That No is kept so the
      ' caller can tell the cancel apart from an empty list.
      If Me.DialogResult <> Windows.Forms.DialogResult.No Then
        Me.DialogResult = Windows.Forms.DialogResult.OK
      End If
      Me.Close()
    Else
      Dim msg As String = "Previous accounting remarks found." & vbNewLine & _
                         "Selected items will be " & _
                         " deleted. Unchecked items will remain. Click Next when finished" & vbNewLine & _
                         "Click Next when finished"
      Me.lblPrevRmks.Text = msg
    End If
  End Sub

  Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
    If clbRmks.CheckedItems.Count > 0 Then
      delCmd = "XE"
      ' Each item begins with its element number followed by a space, so the first two characters,
      ' trimmed, give the number. For example, checked "5 RM..." and "12 RM..." build "XE5,12,".
      For i = 0 To clbRmks.CheckedItems.Count - 1
        Dim delline As String = CStr(clbRmks.CheckedItems(i))
        delline = Trim(Mid(delline, 1, 2)) & ","
        delCmd += delline
      Next
      ' Drops the trailing comma, so "XE5,12," becomes "XE5,12".
      delCmd = Mid(delCmd, 1, Len(delCmd) - 1)
    Else
      delCmd = ""
    End If
    okClicked = True
    bkg.g_delCmd = delCmd
    ' Setting DialogResult on a modally shown form closes it and returns OK to the caller.
    Me.DialogResult = Windows.Forms.DialogResult.OK
  End Sub

  Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
    ' Clears both copies so a command built earlier is not carried back.
    delCmd = ""
    bkg.g_delCmd = ""
    Me.DialogResult = Windows.Forms.DialogResult.No
  End Sub

  Private Sub get_rmks()
    Dim p As New s1aPNR.PNR
    Dim hs As New k1aHostToolKit.HostSession
    Dim remk As s1aPNR.RemarkElement
    Dim ticket As s1aPNR.TicketElement
    Dim fop As s1aPNR.PNRAuxiliaryProductFOPElementObj
    Dim unreml As s1aPNR.UnassociatedRemark
    Dim nname As s1aPNR.NameElement
    Dim lnline, clnline As String
    Dim lncount As Int16
    Dim msline As String = ""
    Dim lastname As String
    ' The PNR is fetched only when the list is empty. A list kept from an earlier showing is
    ' reused as it stands.
    If clbRmks.Items.Count = 0 Then
      Me.Cursor = Cursors.WaitCursor
      clbRmks.BeginUpdate()
      lncount = 0
      p.RetrievePNR(hs, "RTK,Y,B,N")
      'tickets first
      For Each ticket In p.TicketElements
        lnline = ticket.Text
        ' Removes ")>" and all spaces, then cuts off the element number already at the start of
        ' the text: one digit below 10, two digits from 10 upward. The number is then put back
        ' with a single space, so "3 TK OK" becomes "3TKOK", then "TKOK", then "3 TKOK".
        lnline = Trim(lnline.Replace(")>", ""))
        lnline = Trim(lnline.Replace(" ", ""))
        If ticket.ElementNo < 10 Then
          lnline = ticket.ElementNo & " " & Mid(lnline, 2, Len(lnline) - 1)
        Else
          lnline = ticket.ElementNo & " " & Mid(lnline, 3, Len(lnline) - 1)
        End If
        clbRmks.Items.Add(lnline)
        lncount += 1
      Next
      'next remarks
      For Each remk In p.RemarkElements
        lnline = remk.Text
        lnline = Trim(lnline.Replace(")>", ""))
        lnline = Trim(lnline.Replace(" ", ""))
        If remk.ElementNo < 10 Then
          lnline = remk.ElementNo & " " & Mid(lnline, 2, Len(lnline) - 1)
        Else
          lnline = remk.ElementNo & " " & Mid(lnline, 3, Len(lnline) - 1)
        End If
        ' Only *MS and *FF remarks are listed, but every remark raises lncount. That lets lncount
        ' be nonzero while the list stays empty.
        If InStr(lnline, "*MS") > 0 Or InStr(lnline, "*FF") > 0 Then
          ' Keeps the text from the first "*" to the end, so "7 RM*FFX" gives "*FFX". Because each
          ' part starts with "*", the later split separates them.
          clnline = Mid(lnline, InStr(1, lnline, "*"), Len(lnline) - (InStr(1, lnline, "*") - 1))
          clbRmks.Items.Add(lnline)
          msline += clnline
        End If
        lncount += 1
      Next
      If msline <> "" Then
        msdata = msline.Split("*"c)
        Call ParseMSLine()
      End If
      'next UR
      For Each unreml In p.UnassociatedRemarks
        lnline = unreml.Text
        lnline = Trim(lnline.Replace(")>", ""))
        lnline = Trim(lnline.Replace(" ", ""))
        If unreml.ElementNo < 10 Then
          lnline = unreml.ElementNo & " " & Mid(lnline, 2, Len(lnline) - 1)
        Else
          lnline = unreml.ElementNo & " " & Mid(lnline, 3, Len(lnline) - 1)
        End If
        clbRmks.Items.Add(lnline)
        lncount += 1
      Next
      'check numpax
      If bkg.numpax = 0 Then
        Try
          Dim count As Integer = 0
          For Each nname In p.NameElements
            lastname = nname.LastName
            count += 1
          Next
          bkg.numpax = count
        Catch ex As Exception
          'Bad Name - field will be dealt with later
        End Try
      End If
   
      'next fops
      For Each fop In p.PNRAuxiliaryProductFOPElements
        lnline = fop.Text
        lnline = Trim(lnline.Replace(")>", ""))
        lnline = Trim(lnline.Replace(" ", ""))
        If fop.ElementNo < 10 Then
          lnline = fop.ElementNo & " " & Mid(lnline, 2, Len(lnline) - 1)
        Else
          lnline = fop.ElementNo & " " & Mid(lnline, 3, Len(lnline) - 1)
        End If
        clbRmks.Items.Add(lnline)
        lncount += 1
      Next fop
      clbRmks.EndUpdate()
      Me.Cursor = Cursors.Default
    End If
    ' When no elements were found, msline is always empty, so for tour and cruise bookings the
    ' not-found question is always asked. A list kept from an earlier showing is shown again.
    If lncount = 0 And clbRmks.Items.Count = 0 Then
      normks = True
      ' Deposit and Full invoices need no tour or cruise check. Leaving here keeps normks True,
      ' and Load closes the form with OK.
      If bkg.invtype = "Deposit" Or bkg.invtype = "Full" Then
        Exit Sub
      ElseIf bkg.invtype = "Final" Or bkg.invtype = "AddDep" Then
        If frmMain.msType = "Tour" Then
          If InStr(msline, "*RMTOUR") = 0 Then
            If MsgBox("Tour Not found. Continue anyway?", vbYesNo) = vbNo Then
              ' Emptying the list makes the next showing fetch the PNR again.
              clbRmks.Items.Clear()
              Me.DialogResult = Windows.Forms.DialogResult.No
              Exit Sub
            End If
          End If
        ElseIf frmMain.msType = "Cruise" Or frmMain.msType = "AmaCruise" Then
          If InStr(msline, "*RMCRUISE") = 0 And InStr(msline, "*RMAMACRUISE") = 0 Then
            If MsgBox("Cruise Not found. Continue anyway?", vbYesNo) = vbNo Then
              clbRmks.Items.Clear()
              Me.DialogResult = Windows.Forms.DialogResult.No
              Exit Sub
            End If
          End If
        End If
      End If
    Else
      clbRmks.Show()
    End If
  End Sub

  ''' <summary>
  ''' The first two characters of each piece choose a bkg field, and the text from the third
  ''' character on is its value. A field is filled only while it is still empty, zero or Nothing, so
  ''' the first matching piece wins. A value that cannot be converted to a date or number leaves the
  ''' field unset.
  ''' </summary>
  Private Sub ParseMSLine()
    Dim n As Integer = msdata.Length
    n = 0
    Dim msi As String
    For n = 0 To msdata.Length - 1
      msi = Mid(msdata(n), 1, 2)
      Select Case msi
        Case "VC"
          If bkg.vencode = "" Then
            Dim l As Double = Len(msdata(n))
            Dim tmp As String = Mid(msdata(n), 3, l - 2)
            bkg.vencode = tmp
          End If
        Case "SD"
          If bkg.depdate = Nothing Then
            Try
              bkg.depdate = CDate(Mid(msdata(n), 3, Len(msdata(n)) - 2))
            Catch ex As Exception
              'do nothing
            End Try
          End If
        Case "ED"
          If bkg.retdate = Nothing Then
            Try
              bkg.retdate = CDate(Mid(msdata(n), 3, Len(msdata(n)) - 2))
            Catch ex As Exception
              'do nothing
            End Try
          End If
        Case "CF"
          If bkg.cfm = "" Then
            bkg.cfm = Mid(msdata(n), 3, Len(msdata(n)) - 2)
          End If
        Case "FA"
          If bkg.finalamt = 0 Then
            Try
              ' For example, the piece "FA1250.50" sets finalamt to 1250.5, unless it already held
              ' a nonzero amount.
              bkg.finalamt = CDbl(Mid(msdata(n), 3, Len(msdata(n)) - 2))
            Catch ex As Exception
              'do nothing
            End Try
          End If
        Case "FC"
          If bkg.finalcomm = 0 Then
            Try
              bkg.finalcomm = CDbl(Mid(msdata(n), 3, Len(msdata(n)) - 2))
            Catch ex As Exception
              'do nothing
            End Try
          End If
        Case "FD"
          If bkg.fpdate = Nothing Then
            Try
              bkg.fpdate = CDate(Mid(msdata(n), 3, Len(msdata(n)) - 2))
            Catch ex As Exception
              'do nothing
            End Try
          End If

        Case "IT"
          If bkg.itin = "" Then
            bkg.itin = Mid(msdata(n), 3, Len(msdata(n)) - 2)
          End If
        Case "NP"
          If bkg.numpax = 0 Then
            Try
              bkg.numpax = CInt(Mid(msdata(n), 3, Len(msdata(n)) - 2))
            Catch ex As Exception
              'do nothing
            End Try
          End If
        Case "GP"
          If bkg.grpinvcode = "" Then
            bkg.grpinvcode = Mid(msdata(n), 3, Len(msdata(n)) - 2)
          End If
        Case "FP"
          If bkg.fop = "" Then
            ' Only the CHECK and CASH forms are recognised. Any other payment text leaves fop
            ' empty.
            If Mid(msdata(n), 3, 4) = "CHEC" Then
              bkg.fop = "CHECK"
            ElseIf Mid(msdata(n), 3, 2) = "CK" Then
              bkg.fop = "CHECK"
            ElseIf Mid(msdata(n), 3, 4) = "CASH" Then
              bkg.fop = "CASH"
            End If
          End If
        Case "XP"
          If bkg.fpxp = "" Then
            bkg.fpxp = Mid(msdata(n), 3, Len(msdata(n)) - 2)
          End If
      End Select
    Next
  End Sub

  Private Sub ClearAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearAllToolStripMenuItem.Click
    ' Unchecks every item in the list.
    For ls = 0 To clbRmks.Items.Count - 1
      clbRmks.SetItemChecked(ls, False)
    Next
  End Sub

  Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
    For ls = 0 To clbRmks.Items.Count - 1
      ' Checks every item that is not already checked.
      If clbRmks.GetItemCheckState(ls) <> CheckState.Checked Then
        clbRmks.SetItemChecked(ls, True)
      End If
    Next
  End Sub

  Private Sub InvertToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvertToolStripMenuItem.Click
    For ls = 0 To clbRmks.Items.Count - 1
      ' An indeterminate item counts as unchecked here and becomes checked.
      If clbRmks.GetItemCheckState(ls) <> CheckState.Checked Then
        clbRmks.SetItemChecked(ls, True)
      Else
        clbRmks.SetItemChecked(ls, False)
      End If
    Next
  End Sub

  Private Sub CancelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelToolStripMenuItem.Click
    ' Closes the context menu without changing any check marks.
    ctMenu1.Hide()
  End Sub

End Class
