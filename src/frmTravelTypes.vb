' Edits up to fifty numbered travel-type names in a Windows form and saves them in two places: a
' profile on a host terminal session and a local XML copy of DataSet1. On load the form queries
' the host profile, creating it when the host reports none. It then fills each TextBox from the
' TravelTypes row whose TvlNum equals the box's Tag, and snapshots all fifty box values into the
' tmpTT fields. On OK, CheckTTChange compares the boxes with that snapshot, and only when
' something differs, or defaults were loaded, does the form rewrite the host profile, save the XML
' and flag the main form for refresh. The host is driven through oSess by commands and special
' keys sent in a fixed order, and the private helpers share lct, firstblank, tmpcode and tmpname
' to track where the next line is typed.
Imports System.Environment
Imports k1aHostToolKit
Imports k1aHostConstantsLib

Public Class frmTravelTypes
    Private oSessions As HostSessions
    ''' <summary>
    ''' Single host session used by every method that talks to the host; it is created in the Load
    ''' handler, so the host helpers must not run before the form has loaded.
    ''' </summary>
    Private oSess As HostSession

    ''' <summary>
    ''' Public so a caller can read it after the dialog closes; code here only ever sets it to True
    ''' (CheckTTChange or btnLoadDefs_Click) and never resets it, so one change per form instance is
    ''' enough to trigger the host update.
    ''' </summary>
    Public NeedTTupdate As Boolean = False
    Public tttab As String
    Public omv as clsGlobalVars
    ''' <summary>
    ''' Guards UpdateTravelTypes: the host rewrite runs only while this is False.
    ''' </summary>
    Dim UseHOLTT As Boolean = False
    Dim NoTravelTypes As Boolean = True
    Dim setDirty As Boolean = False
    ''' <summary>
    ''' tmpTT1 through tmpTT50 hold the text each matching tbTT box had right after loading, filled
    ''' by GetTTCurrent and read by CheckTTChange; the number in each name must match the number in
    ''' the box name for the comparison to be correct.
    ''' </summary>
    Dim tmpTT1 As String
    Dim tmpTT2 As String
    Dim tmpTT3 As String
    Dim tmpTT4 As String
    Dim tmpTT5 As String
    Dim tmpTT6 As String
    Dim tmpTT7 As String
    Dim tmpTT8 As String
    Dim tmpTT9 As String
    Dim tmpTT10 As String
    Dim tmpTT11 As String
    Dim tmpTT12 As String
    Dim tmpTT13 As String
    Dim tmpTT14 As String
    Dim tmpTT15 As String
    Dim tmpTT16 As String
    Dim tmpTT17 As String
    Dim tmpTT18 As String
    Dim tmpTT19 As String
    Dim tmpTT20 As String
    Dim tmpTT21 As String
    Dim tmpTT22 As String
    Dim tmpTT23 As String
    Dim tmpTT24 As String
    Dim tmpTT25 As String
    Dim tmpTT26 As String
    Dim tmpTT27 As String
    Dim tmpTT28 As String
    Dim tmpTT29 As String
    Dim tmpTT30 As String
    Dim tmpTT31 As String
    Dim tmpTT32 As String
    Dim tmpTT33 As String
    Dim tmpTT34 As String
    Dim tmpTT35 As String
    Dim tmpTT36 As String
    Dim tmpTT37 As String
    Dim tmpTT38 As String
    Dim tmpTT39 As String
    Dim tmpTT40 As String
    Dim tmpTT41 As String
    Dim tmpTT42 As String
    Dim tmpTT43 As String
    Dim tmpTT44 As String
    Dim tmpTT45 As String
    Dim tmpTT46 As String
    Dim tmpTT47 As String
    Dim tmpTT48 As String
    Dim tmpTT49 As String
    Dim tmpTT50 As String
    Dim sendline As String
    Dim x As Integer
    ''' <summary>
    ''' Count of lines written on the current host page; add_a_line pages forward when it reaches 8
    ''' and send_it when it reaches 10, and both reset it to 1.
    ''' </summary>
    Dim lct As Integer
    ''' <summary>
    ''' Starting line number sent with the MS command after each page turn; it grows by 9 per page,
    ''' so it reads 9, 18, 27 and so on.
    ''' </summary>
    Dim firstblank As Integer
    ''' <summary>
    ''' tmpcode and tmpname are filled by UpdateTravelTypes for each entry and consumed and cleared
    ''' by add_a_line, so they must be set before each add_a_line call.
    ''' </summary>
    Dim tmpcode As String
    Dim tmpname As String

    Private Declare Function GetKeyState Lib "user32" _
    (ByVal vKey As Integer) As Boolean

    ''' <summary>
    ''' Exposes DataSet1 to callers; assigning a new data set also repoints TravelTypesBindingSource
    ''' at it, so controls bound through that source follow the new data.
    ''' </summary>
    Public Property tvltypesource() As DataSet1
        Get
            Return DataSet1
        End Get
        Set(ByVal value As DataSet1)
            DataSet1 = value
            TravelTypesBindingSource.DataSource = DataSet1
        End Set
    End Property
    ''' <summary>
    ''' Order matters: the host profile must exist before the boxes are filled, and the snapshot in
    ''' GetTTCurrent must come last so that it records the loaded values rather than empty boxes.
    ''' </summary>
    Private Sub frmTravelTypes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim dscts As Control
        oSess = New HostSessionClass
        ' The host's reply to this query is read from LastResponse on the next line, so no other
        ' Send may come between them.
        oSess.Send("PDN/TTRAVELTYPES/")

        If InStr(oSess.LastResponse.Text, "NO COMPANY PROFILE FOUND") > 0 Then
            CreateTravelTypes()
        End If


        ' With rows present the defaults button is hidden; with none it is shown so the user can
        ' fill the first twelve boxes from FillDefaultTravelTypes.
        If DataSet1.TravelTypes.Rows.Count > 0 Then
            NoTravelTypes = False
            btnLoadDefs.Visible = False
            For Each dscts In Me.Controls
                If TypeOf dscts Is TextBox Then
                    Dim dscrow As DataSet1.TravelTypesRow
                    For Each dscrow In DataSet1.TravelTypes
                        ' The Tag is compared with TvlNum, so a box tagged "3" takes the TvlType
                        ' of the row numbered 3; a box with no matching row keeps whatever text it
                        ' already had, and only the first matching row is used.
                        If dscrow.TvlNum = dscts.Tag Then
                            dscts.Text = dscrow.TvlType
                            Exit For
                        End If

                    Next

                End If
            Next
        Else
            btnLoadDefs.Visible = True
        End If
        ' Taken after the boxes are filled, so any later edit, including loading defaults, shows
        ' up as a difference in CheckTTChange.
        GetTTCurrent()

    End Sub

    ''' <summary>
    ''' Sequence on OK: detect changes, push them to the host, then write the local XML and mark the
    ''' main form for refresh; with no change the dialog closes without touching the host or the
    ''' file.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' get tt's as text boxes:
        CheckTTChange()
        If NeedTTupdate = True Then
            UpdateTravelTypes()
            Refresh_XML()
            frmMain.needrefresh = True
        End If

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnTTReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTTReset.Click
        ' Leaves the table holding exactly one row, built from the two values "0" and "Select";
        ' the text boxes are not changed here.
        DataSet1.TravelTypes.Clear()
        DataSet1.TravelTypes.Rows.Add("0", "Select")
    End Sub
    ''' <summary>
    ''' Stamps DataSet1 with a fresh LastUpdate row and writes it as XML, first into a subfolder of
    ''' the user's application-data folder and, if that write throws, into the application's own
    ''' folder. Every file delete and folder create swallows its exceptions, so only the final write
    ''' failure reaches the user.
    ''' </summary>
    Private Sub Refresh_XML()
        Dim appdata = ""
        Dim cleanup As String = My.Application.Info.DirectoryPath & "\TramsVendors.xml"
        ' Clearing before adding keeps LastUpdate at a single row holding the current omv.refresh
        ' value.
        DataSet1.LastUpdate.Clear()
        DataSet1.LastUpdate.AddLastUpdateRow(omv.refresh)

        ' Removes any copy beside the executable first, so the application-data copy written below
        ' is the one left behind when that write succeeds.
        If System.IO.File.Exists(cleanup) = True Then
            Try
                System.IO.File.Delete(cleanup)
            Catch ex As Exception

            End Try

        End If

        Try
            ' If this call returns an empty string, the folder step and the delete below are
            ' skipped, and the write at the end targets a path rooted at the current drive.
            appdata = System.Environment.GetFolderPath(SpecialFolder.ApplicationData)
            If appdata <> "" Then
                My.Computer.FileSystem.CreateDirectory(appdata & "\AmaTrams")
            End If
        Catch ex As Exception
            If appdata <> "" Then
                Try
                    My.Computer.FileSystem.CreateDirectory(appdata & "AmaTrams")
                Catch er As Exception

                End Try
            End If

        End Try

        If appdata <> "" Then
            cleanup = appdata & "\AmaTrams\TramsVendors.xml"
            ' Deleting the old file before writing makes sure the new XML fully replaces it; a
            ' missing file or a locked one is ignored here, and a locked one will then fail the
            ' write below and send it to the fallback.
            Try
                System.IO.File.Delete(cleanup)
            Catch ex As Exception

            End Try

        End If
        Try
            DataSet1.WriteXml(appdata & "\AmaTrams\TramsVendors.xml")
        Catch ex As Exception
            ' if exception, tried appdata vars. Now look in exe, if
            ' not found, create it.
            Try
                ' Fallback target: the same file name in the executable's folder, the same place
                ' the earlier cleanup deleted from.
                Me.DataSet1.WriteXml(My.Application.Info.DirectoryPath & "\TramsVendors.xml")
            Catch e As Exception
                ' The message shows the exception from the first, application-data write, not from
                ' this fallback write.
                MsgBox("Couldn't update local copy of travel types" & vbCrLf & ex.Message)
                Exit Sub
            End Try
        End Try

    End Sub

    ''' <summary>
    ''' Compares each box with its snapshot in order 1 to 50 and stops at the first difference; if
    ''' nothing differs it leaves NeedTTupdate unchanged, so a True set earlier by btnLoadDefs_Click
    ''' survives. Comparison is exact, so a change of case alone counts as a change.
    ''' </summary>
    Private Sub CheckTTChange()
        If tbTT1.Text <> tmpTT1 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT2.Text <> tmpTT2 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT3.Text <> tmpTT3 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT4.Text <> tmpTT4 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT5.Text <> tmpTT5 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT6.Text <> tmpTT6 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT7.Text <> tmpTT7 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT8.Text <> tmpTT8 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT9.Text <> tmpTT9 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT10.Text <> tmpTT10 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT11.Text <> tmpTT11 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT12.Text <> tmpTT12 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT13.Text <> tmpTT13 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT14.Text <> tmpTT14 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT15.Text <> tmpTT15 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT16.Text <> tmpTT16 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT17.Text <> tmpTT17 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT18.Text <> tmpTT18 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT19.Text <> tmpTT19 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT20.Text <> tmpTT20 Then
            NeedTTupdate = True
            Exit Sub
        End If
        ' The control for entry 21 is named TbTT21 with a capital T, unlike the others; the name
        ' must stay as it is here and in GetTTCurrent and its Leave handler.
        If TbTT21.Text <> tmpTT21 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT22.Text <> tmpTT22 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT23.Text <> tmpTT23 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT24.Text <> tmpTT24 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT25.Text <> tmpTT25 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT26.Text <> tmpTT26 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT27.Text <> tmpTT27 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT28.Text <> tmpTT28 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT29.Text <> tmpTT29 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT30.Text <> tmpTT30 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT31.Text <> tmpTT31 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT32.Text <> tmpTT32 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT33.Text <> tmpTT33 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT34.Text <> tmpTT34 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT35.Text <> tmpTT35 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT36.Text <> tmpTT36 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT37.Text <> tmpTT37 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT38.Text <> tmpTT38 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT39.Text <> tmpTT39 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT40.Text <> tmpTT40 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT41.Text <> tmpTT41 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT42.Text <> tmpTT42 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT43.Text <> tmpTT43 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT44.Text <> tmpTT44 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT45.Text <> tmpTT45 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT46.Text <> tmpTT46 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT47.Text <> tmpTT47 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT48.Text <> tmpTT48 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT49.Text <> tmpTT49 Then
            NeedTTupdate = True
            Exit Sub
        End If
        If tbTT50.Text <> tmpTT50 Then
            NeedTTupdate = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Copies the current text of all fifty boxes into the matching tmpTT fields; called once, at
    ''' the end of the Load handler, which makes those values the baseline for CheckTTChange.
    ''' </summary>
    Private Sub GetTTCurrent()
        tmpTT1 = tbTT1.Text
        tmpTT2 = tbTT2.Text
        tmpTT3 = tbTT3.Text
        tmpTT4 = tbTT4.Text
        tmpTT5 = tbTT5.Text
        tmpTT6 = tbTT6.Text
        tmpTT7 = tbTT7.Text
        tmpTT8 = tbTT8.Text
        tmpTT9 = tbTT9.Text
        tmpTT10 = tbTT10.Text
        tmpTT11 = tbTT11.Text
        tmpTT12 = tbTT12.Text
        tmpTT13 = tbTT13.Text
        tmpTT14 = tbTT14.Text
        tmpTT15 = tbTT15.Text
        tmpTT16 = tbTT16.Text
        tmpTT17 = tbTT17.Text
        tmpTT18 = tbTT18.Text
        tmpTT19 = tbTT19.Text
        tmpTT20 = tbTT20.Text
        tmpTT21 = TbTT21.Text
        tmpTT22 = tbTT22.Text
        tmpTT23 = tbTT23.Text
        tmpTT24 = tbTT24.Text
        tmpTT25 = tbTT25.Text
        tmpTT26 = tbTT26.Text
        tmpTT27 = tbTT27.Text
        tmpTT28 = tbTT28.Text
        tmpTT29 = tbTT29.Text
        tmpTT30 = tbTT30.Text
        tmpTT31 = tbTT31.Text
        tmpTT32 = tbTT32.Text
        tmpTT33 = tbTT33.Text
        tmpTT34 = tbTT34.Text
        tmpTT35 = tbTT35.Text
        tmpTT36 = tbTT36.Text
        tmpTT37 = tbTT37.Text
        tmpTT38 = tbTT38.Text
        tmpTT39 = tbTT39.Text
        tmpTT40 = tbTT40.Text
        tmpTT41 = tbTT41.Text
        tmpTT42 = tbTT42.Text
        tmpTT43 = tbTT43.Text
        tmpTT44 = tbTT44.Text
        tmpTT45 = tbTT45.Text
        tmpTT46 = tbTT46.Text
        tmpTT47 = tbTT47.Text
        tmpTT48 = tbTT48.Text
        tmpTT49 = tbTT49.Text
        tmpTT50 = tbTT50.Text

    End Sub

    ''' <summary>
    ''' Sends a fixed positioning, cursor and DD key sequence twice, once after MS1 and once after
    ''' MS55, then returns to MS1. Each Send goes out in order, so the keys must stay in this
    ''' sequence to land on the intended host lines before UpdateTravelTypes types the new entries.
    ''' </summary>
    Private Sub DeleteAllTTLines()
        ' get line 1
        oSess.Send("MS1")
        first_line()
        oSess.SendSpecialKey(AmaKeyValues.AmaKeyUP)
        oSess.SendSpecialKey(AmaKeyValues.AmaKeyUP)
        ' delete line
        oSess.Send("DD")
        oSess.Send("MS55")
        first_line()
        oSess.SendSpecialKey(AmaKeyValues.AmaKeyUP)
        oSess.Send("DD")
        ' get back to line 1
        oSess.Send("MS1")

    End Sub

    ''' <summary>
    ''' Rewrites the host profile from the text boxes. It opens the profile, creating it if the host
    ''' reports none, and ensures the two remark lines are present. It then clears the old lines,
    ''' positions the cursor and types one line per non-empty box in number order, before closing
    ''' the profile with PNE and PEE.
    ''' </summary>
    Private Sub UpdateTravelTypes()
        If UseHOLTT = False Then
            oSess.Send("PDN/TTRAVELTYPES/,NOT")
            ' After CreateTravelTypes runs, LastResponse holds the reply to its own final reopen
            ' command, so the check below reads the newly created profile.
            If InStr(oSess.LastResponse.Text, "NO COMPANY PROFILE FOUND") > 0 Then
                CreateTravelTypes()
            End If
            ' The remark lines are added only when the profile text does not already contain "DO
            ' NOT DELETE", so repeated saves do not add them twice; both branches still send PM
            ' and PN before the lines are cleared.
            If InStr(oSess.LastResponse.Text, "DO NOT DELETE") = 0 Then
                oSess.Send("PM")
                oSess.Send("PPR/PROFILE USED BY LORNEZO - DO NOT DELETE")
                oSess.Send("PPR/MODIFY ONLY BY USING SCRIPT UTILITY")
                oSess.Send("PN")
            Else
                oSess.Send("PM")
                oSess.Send("PN")
            End If
            DeleteAllTTLines()
            oSess.SendSpecialKey(AmaKeyValues.AmaKeyESCAPE)
            oSess.SendSpecialKey(AmaKeyValues.AmaKeyUP)
            oSess.SendSpecialKey(AmaKeyValues.AmaKeyUP)
            oSess.SendSpecialKey(AmaKeyValues.AmaKeyUP)
            ' Five RIGHT keys followed by "T", RIGHT and END place the cursor at the end of the
            ' first entry line; tnext_line repeats the same pattern for each following line.
            For x = 1 To 5
                oSess.SendSpecialKey(AmaKeyValues.AmaKeyRIGHT)
            Next
            oSess.Send("T", False)
            oSess.SendSpecialKey(AmaKeyValues.AmaKeyRIGHT)
            oSess.SendSpecialKey(AmaKeyValues.AmaKeyEND)
            ' Resetting the shared counters here means each save starts paging from the first
            ' page, with no offset carried over from an earlier run.
            lct = 1
            firstblank = 0
            For i As Integer = 1 To 50
                ' Pads one-digit numbers with a space so every code is two characters wide: entry
                ' 5 becomes "5 " and entry 12 stays "12". With tmpname " HOTEL" the text sent is
                ' "5  HOTEL" or "12 HOTEL", so names start in the same column.
                If i < 10 Then
                    tmpcode = i.ToString & " "
                Else
                    tmpcode = i.ToString
                End If

                For Each cntrl As Control In Me.Controls
                    If TypeOf cntrl Is TextBox Then
                        ' A box is matched to entry i by its Tag; empty boxes and any box whose
                        ' text contains USERDEF in any case are skipped. The number i is still
                        ' used up, so the remaining entries keep their own numbers rather than
                        ' shifting down.
                        If cntrl.Tag = i.ToString Then
                            If cntrl.Text <> "" Then
                                If InStr(UCase(cntrl.Text), "USERDEF") = 0 Then
                                    tmpname = " " & UCase(cntrl.Text)
                                    Call add_a_line()
                                    ' Leaves only the scan over controls once a line has been
                                    ' written for this number; the outer loop moves on to the next
                                    ' number.
                                    Exit For
                                End If
                            End If
                        End If
                    End If
                Next
            Next
            ' After the last entry, these keys and last_line finish the current page before PNE
            ' and PEE end the profile edit.
            oSess.SendSpecialKey(AmaKeyValues.AmaKeyPgLT)
            oSess.SendSpecialKey(AmaKeyValues.AmaKeyEND)
            Call last_line()
            oSess.Send("PNE")
            oSess.Send("PEE")
        End If
    End Sub

    ''' <summary>
    ''' Fills only the first twelve boxes; boxes 13 to 50 keep their current text. The values go
    ''' through the boxes, not DataSet1, so they reach the host only through UpdateTravelTypes on
    ''' OK.
    ''' </summary>
    Private Sub FillDefaultTravelTypes()
        tbTT1.Text = "DOM. AIR"
        tbTT2.Text = "HOTEL"
        tbTT3.Text = "CAR"
        tbTT4.Text = "SHIP-DPST"
        tbTT5.Text = "SHIP-FINL"
        tbTT6.Text = "RAIL"
        tbTT7.Text = "INSURANCE"
        tbTT8.Text = "INTL AIR"
        tbTT9.Text = "TOUR-DPST"
        tbTT10.Text = "TOUR-FINL"
        tbTT11.Text = "SERVICE FEE"
        tbTT12.Text = "MISC"
    End Sub

    Private Sub btnLoadDefs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadDefs.Click
        ' Set something like a dirty flag to insure that user loads defs

        If tbTT1.Text = "" And tbTT2.Text = "" And tbTT5.Text = "" Then
            setDirty = True
            NeedTTupdate = True
            FillDefaultTravelTypes()
        End If
    End Sub

    ''' <summary>
    ''' Checks the host again and, only if it still reports no profile, creates one. It writes a
    ''' header line and the two remark lines, ends the edit, and reopens the profile with ",NOT" so
    ''' the caller can read the new profile from LastResponse.
    ''' </summary>
    Private Sub CreateTravelTypes()
        oSess.Send("PDN/TTRAVELTYPES/")

        If InStr(oSess.LastResponse.Text, "NO COMPANY PROFILE FOUND") > 0 Then
            oSess.Send("PM")
            oSess.Send("PCN/TTRAVELTYPES")
            oSess.Send("PN")
            oSess.SendSpecialKey(AmaKeyValues.AmaKeyESCAPE)
            oSess.SendSpecialKey(AmaKeyValues.AmaKeyUP)
            oSess.SendSpecialKey(AmaKeyValues.AmaKeyUP)
            oSess.SendSpecialKey(AmaKeyValues.AmaKeyUP)
            ' Same five-RIGHT positioning used in UpdateTravelTypes, so the header text goes into
            ' the same column as the entries typed later.
            For x = 1 To 5
                oSess.SendSpecialKey(AmaKeyValues.AmaKeyRIGHT)
            Next
            oSess.Send("T*TRAMS TRAVEL TYPES")
            oSess.Send("PPR/PROFILE USED BY LORNEZO - DO NOT DELETE")
            oSess.Send("PPR/MODIFY ONLY BY USING SCRIPT UTILITY")
            oSess.Send("PNE")
            oSess.Send("PE")
            oSess.Send("PDN/TTRAVELTYPES/,NOT")
        End If
    End Sub

    ''' <summary>
    ''' Types one entry as tmpcode plus tmpname without sending Enter, then moves to the next line
    ''' through tnext_line. Starting from lct = 1, the eighth entry on a page finds lct = 8: the
    ''' page is turned, firstblank goes 0 to 9, MS9 is sent and lct returns to 1. Each page
    ''' therefore takes eight entries.
    ''' </summary>
    Private Sub add_a_line()
        oSess.Send(tmpcode & tmpname, False)
        If lct = 8 Then
            oSess.SendSpecialKey(AmaKeyValues.AmaKeyPgRT)
            oSess.SendSpecialKey(AmaKeyValues.AmaKeyTAB)
            firstblank = firstblank + 9
            lct = 1
            oSess.Send("MS" & firstblank)
            Call first_line()
        Else
            lct += 1
        End If
        ' Runs after paging as well, so after a page turn the cursor is prepared on the new page
        ' before the next entry is typed.
        Call tnext_line()
        ' Clearing both fields after each line means a stale name cannot be typed again if the
        ' caller skips setting them.
        tmpcode = ""
        tmpname = ""
    End Sub

    ''' <summary>
    ''' ESCAPE then UP; UpdateTravelTypes, DeleteAllTTLines and the paging code all use this to move
    ''' from a just-sent MS position to the line being edited.
    ''' </summary>
    Private Sub first_line()
        oSess.SendSpecialKey(AmaKeyValues.AmaKeyESCAPE)
        oSess.SendSpecialKey(AmaKeyValues.AmaKeyUP)
    End Sub

    ''' <summary>
    ''' Same cursor pattern as tnext_line except that it types "C" instead of "T" before moving to
    ''' the end of the line; send_it uses this version.
    ''' </summary>
    Private Sub next_line()
        oSess.SendSpecialKey(AmaKeyValues.AmaKeyUP)
        oSess.SendSpecialKey(AmaKeyValues.AmaKeyDOWN)
        x = 1
        For x = 1 To 5
            oSess.SendSpecialKey(AmaKeyValues.AmaKeyRIGHT)
        Next
        oSess.Send("C", False)
        oSess.SendSpecialKey(AmaKeyValues.AmaKeyRIGHT)
        oSess.SendSpecialKey(AmaKeyValues.AmaKeyEND)
    End Sub
    ''' <summary>
    ''' PgRT then TAB, the same pair add_a_line and send_it send when turning a page.
    ''' </summary>
    Private Sub last_line()
        oSess.SendSpecialKey(AmaKeyValues.AmaKeyPgRT)
        oSess.SendSpecialKey(AmaKeyValues.AmaKeyTAB)
    End Sub

    ''' <summary>
    ''' Moves down one line with UP then DOWN, steps five places right, types "T" without Enter,
    ''' then goes to the end of the line ready for the next entry. It uses its own local counter, so
    ''' the form-level x is left unchanged.
    ''' </summary>
    Private Sub tnext_line()
        Dim x As Integer
        oSess.SendSpecialKey(AmaKeyValues.AmaKeyUP)
        oSess.SendSpecialKey(AmaKeyValues.AmaKeyDOWN)
        x = 1
        For x = 1 To 5
            oSess.SendSpecialKey(AmaKeyValues.AmaKeyRIGHT)
        Next
        oSess.Send("T", False)
        oSess.SendSpecialKey(AmaKeyValues.AmaKeyRIGHT)
        oSess.SendSpecialKey(AmaKeyValues.AmaKeyEND)
    End Sub

    ''' <summary>
    ''' Writes sendline at the end of the current line and moves on through next_line. Here paging
    ''' happens when lct reaches 10, every nine lines, and firstblank grows by 9 as in add_a_line;
    ''' after the MS jump it both repositions and prepares the first line of the new page.
    ''' </summary>
    Private Sub send_it()
        oSess.SendSpecialKey(AmaKeyValues.AmaKeyEND)
        oSess.Send(sendline, False)
        Call next_line()
        sendline = ""
        lct += 1
        If lct = 10 Then
            firstblank = firstblank + 9
            lct = 1
            oSess.SendSpecialKey(AmaKeyValues.AmaKeyPgRT)
            oSess.SendSpecialKey(AmaKeyValues.AmaKeyTAB)
            oSess.Send("MS" & firstblank)
            first_line()
            next_line()
        End If

    End Sub

    ''' <summary>
    ''' Converts the entry to upper case when focus leaves the box; empty boxes are skipped. Each
    ''' tbTT box from 1 to 50 has a handler like this one.
    ''' </summary>
    Private Sub tbTT1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT1.Leave
        If tbTT1.TextLength > 0 Then
            tbTT1.Text = UCase(tbTT1.Text)
        End If

    End Sub



    Private Sub tbTT2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT2.Leave
        If tbTT2.TextLength > 0 Then
            tbTT2.Text = UCase(tbTT2.Text)
        End If

    End Sub

    Private Sub tbTT3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT3.Leave
        If tbTT3.TextLength > 0 Then
            tbTT3.Text = UCase(tbTT3.Text)
        End If
    End Sub

    Private Sub tbTT4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT4.Leave
        If tbTT4.TextLength > 0 Then
            tbTT4.Text = UCase(tbTT4.Text)
        End If

    End Sub

    Private Sub tbTT5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT5.Leave
        If tbTT5.TextLength > 0 Then
            tbTT5.Text = UCase(tbTT5.Text)
        End If

    End Sub

    Private Sub tbTT6_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT6.Leave
        If tbTT6.TextLength > 0 Then
            tbTT6.Text = UCase(tbTT6.Text)
        End If

    End Sub

    Private Sub tbTT7_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT7.Leave
        If tbTT7.TextLength > 0 Then
            tbTT7.Text = UCase(tbTT7.Text)
        End If

    End Sub

    Private Sub tbTT8_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT8.Leave
        If tbTT8.TextLength > 0 Then
            tbTT8.Text = UCase(tbTT8.Text)
        End If

    End Sub

    Private Sub tbTT9_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT9.Leave
        If tbTT9.TextLength > 0 Then
            tbTT9.Text = UCase(tbTT9.Text)
        End If

    End Sub

    Private Sub tbTT10_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT10.Leave
        ' Upper-casing here changes the box text after GetTTCurrent took its snapshot, so typing
        ' lower case and leaving the box still counts as a change in CheckTTChange.
        If tbTT10.TextLength > 0 Then
            tbTT10.Text = UCase(tbTT10.Text)
        End If


    End Sub

    Private Sub tbTT11_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT11.Leave
        If tbTT11.TextLength > 0 Then
            tbTT11.Text = UCase(tbTT11.Text)
        End If
    End Sub

    Private Sub tbTT12_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT12.Leave
        If tbTT12.TextLength > 0 Then
            tbTT12.Text = UCase(tbTT12.Text)
        End If

    End Sub

    Private Sub tbTT13_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT13.Leave
        If tbTT13.TextLength > 0 Then
            tbTT13.Text = UCase(tbTT13.Text)
        End If

    End Sub

    Private Sub tbTT14_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT14.Leave
        If tbTT14.TextLength > 0 Then
            tbTT14.Text = UCase(tbTT14.Text)
        End If

    End Sub

    Private Sub tbTT15_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT15.Leave
        If tbTT15.TextLength > 0 Then
            tbTT15.Text = UCase(tbTT15.Text)
        End If

    End Sub

    Private Sub tbTT16_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT16.Leave
        If tbTT16.TextLength > 0 Then
            tbTT16.Text = UCase(tbTT16.Text)
        End If

    End Sub

    Private Sub tbTT17_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT17.Leave
        If tbTT17.TextLength > 0 Then
            tbTT17.Text = UCase(tbTT17.Text)
        End If

    End Sub

    Private Sub tbTT18_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT18.Leave
        If tbTT18.TextLength > 0 Then
            tbTT18.Text = UCase(tbTT18.Text)
        End If

    End Sub

    Private Sub tbTT19_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT19.Leave
        If tbTT19.TextLength > 0 Then
            tbTT19.Text = UCase(tbTT19.Text)
        End If

    End Sub

    Private Sub tbTT20_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT20.Leave
        If tbTT20.TextLength > 0 Then
            tbTT20.Text = UCase(tbTT20.Text)
        End If

    End Sub

    ''' <summary>
    ''' Handles the control named TbTT21; the handler name uses lower case, so the Handles clause,
    ''' not the method name, must keep the exact control name.
    ''' </summary>
    Private Sub tbTT21_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbTT21.Leave
        If TbTT21.TextLength > 0 Then
            TbTT21.Text = UCase(TbTT21.Text)
        End If
    End Sub

    Private Sub tbTT22_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT22.Leave
        If tbTT22.TextLength > 0 Then
            tbTT22.Text = UCase(tbTT22.Text)
        End If
    End Sub

    Private Sub tbTT23_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT23.Leave
        If tbTT23.TextLength > 0 Then
            tbTT23.Text = UCase(tbTT23.Text)
        End If
    End Sub

    Private Sub tbTT24_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT24.Leave
        If tbTT24.TextLength > 0 Then
            tbTT24.Text = UCase(tbTT24.Text)
        End If
    End Sub

    Private Sub tbTT25_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT25.Leave
        If tbTT25.TextLength > 0 Then
            tbTT25.Text = UCase(tbTT25.Text)
        End If
    End Sub

    Private Sub tbTT26_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT26.Leave
        If tbTT26.TextLength > 0 Then
            tbTT26.Text = UCase(tbTT26.Text)
        End If
    End Sub

    Private Sub tbTT27_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT27.Leave
        If tbTT27.TextLength > 0 Then
            tbTT27.Text = UCase(tbTT27.Text)
        End If
    End Sub

    Private Sub tbTT28_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT28.Leave
        If tbTT28.TextLength > 0 Then
            tbTT28.Text = UCase(tbTT28.Text)
        End If
    End Sub

    Private Sub tbTT29_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT29.Leave
        If tbTT29.TextLength > 0 Then
            tbTT29.Text = UCase(tbTT29.Text)
        End If
    End Sub

    Private Sub tbTT30_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT30.Leave
        If tbTT30.TextLength > 0 Then
            tbTT30.Text = UCase(tbTT30.Text)
        End If
    End Sub

    Private Sub tbTT31_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT31.Leave
        If tbTT31.TextLength > 0 Then
            ' Uppercasing on leave matches what UpdateTravelTypes sends, since it also applies
            ' UCase before typing each name to the host.
            tbTT31.Text = UCase(tbTT31.Text)
        End If
    End Sub

    Private Sub tbTT32_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT32.Leave
        If tbTT32.TextLength > 0 Then
            tbTT32.Text = UCase(tbTT32.Text)
        End If
    End Sub

    Private Sub tbTT33_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT33.Leave
        If tbTT33.TextLength > 0 Then
            tbTT33.Text = UCase(tbTT33.Text)
        End If
    End Sub

    Private Sub tbTT34_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT34.Leave
        If tbTT34.TextLength > 0 Then
            tbTT34.Text = UCase(tbTT34.Text)
        End If
    End Sub

    Private Sub tbTT35_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT35.Leave
        If tbTT35.TextLength > 0 Then
            tbTT35.Text = UCase(tbTT35.Text)
        End If
    End Sub

    Private Sub tbTT36_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT36.Leave
        If tbTT36.TextLength > 0 Then
            tbTT36.Text = UCase(tbTT36.Text)
        End If
    End Sub

    Private Sub tbTT37_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT37.Leave
        If tbTT37.TextLength > 0 Then
            tbTT37.Text = UCase(tbTT37.Text)
        End If
    End Sub

    Private Sub tbTT38_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT38.Leave
        If tbTT38.TextLength > 0 Then
            tbTT38.Text = UCase(tbTT38.Text)
        End If
    End Sub

    Private Sub tbTT39_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT39.Leave
        If tbTT39.TextLength > 0 Then
            tbTT39.Text = UCase(tbTT39.Text)
        End If
    End Sub

    Private Sub tbTT40_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT40.Leave
        If tbTT40.TextLength > 0 Then
            tbTT40.Text = UCase(tbTT40.Text)
        End If
    End Sub

    Private Sub tbTT41_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT41.Leave
        If tbTT41.TextLength > 0 Then
            tbTT41.Text = UCase(tbTT41.Text)
        End If
    End Sub

    Private Sub tbTT42_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT42.Leave
        If tbTT42.TextLength > 0 Then
            tbTT42.Text = UCase(tbTT42.Text)
        End If
    End Sub

    Private Sub tbTT43_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT43.Leave
        If tbTT43.TextLength > 0 Then
            tbTT43.Text = UCase(tbTT43.Text)
        End If
    End Sub

    Private Sub tbTT44_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT44.Leave
        If tbTT44.TextLength > 0 Then
            tbTT44.Text = UCase(tbTT44.Text)
        End If
    End Sub

    Private Sub tbTT45_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT45.Leave
        If tbTT45.TextLength > 0 Then
            tbTT45.Text = UCase(tbTT45.Text)
        End If
    End Sub

    Private Sub tbTT46_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT46.Leave
        If tbTT46.TextLength > 0 Then
            tbTT46.Text = UCase(tbTT46.Text)
        End If
    End Sub

    Private Sub tbTT47_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT47.Leave
        If tbTT47.TextLength > 0 Then
            tbTT47.Text = UCase(tbTT47.Text)
        End If
    End Sub

    Private Sub tbTT48_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT48.Leave
        If tbTT48.TextLength > 0 Then
            tbTT48.Text = UCase(tbTT48.Text)
        End If
    End Sub

    Private Sub tbTT49_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT49.Leave
        If tbTT49.TextLength > 0 Then
            tbTT49.Text = UCase(tbTT49.Text)
        End If
    End Sub

    Private Sub tbTT50_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTT50.Leave
        ' Setting Text only when TextLength is above zero avoids assigning to an empty box, so an
        ' entry cleared by the user stays empty and is skipped when the host lines are written.
        If tbTT50.TextLength > 0 Then
            tbTT50.Text = UCase(tbTT50.Text)
        End If
    End Sub
End Class
