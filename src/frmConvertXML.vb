' Lets the user pick a vendor type and then types one line per XML record into a host session's
' profile notes. A button sets ventype, OpenProfile opens the matching profile and moves to the
' first free notes line, and get_xml reads the file into a typed dataset and feeds each row to
' add_a_line. add_a_line types the line and, after nine lines, moves to the next block, using lct
' and firstblank. Finish or Cancel then moves the cursor with last_line and closes the notes,
' ending with PEE or PIE respectively.
Imports System.IO

Public Class frmConvertXML

    Dim OSessions As k1aHostToolKit.HostSessions
    Dim oSess As k1aHostToolKit.HostSession
    ''' <summary>
    ''' Holds the latest host reply so OpenProfile can search its text.
    ''' </summary>
    Dim oResp As k1aHostToolKit.HostResponse
    ''' <summary>
    ''' Set by get_xml for each row and read by add_a_line.
    ''' </summary>
    Dim tmpVenName As String
    Dim tmpVenCode As String

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        last_line()
        oSess.Send("PNE", True)
        oSess.Send("PIE", True)
        ventype = ""
    End Sub

    Private Sub btnFinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinish.Click
        last_line()
        oSess.Send("PNE", True)
        oSess.Send("PEE", True)
        ventype = ""
    End Sub

    Private Sub first_line()
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.AMA_PF11)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.AMA_LTARROW)
    End Sub

    Private Sub next_line()
        Dim i As Integer

        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.AMA_LTARROW)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.AMA_DELETECHAR)
        i = 1
        For i = 1 To 5
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.AMA_RTARROW)
        Next i

        ' Ship lines get "S" in this position and all other vendor types get "V".
        If ventype = "TSHIPS" Then
            oSess.Send("S")
        Else
            oSess.Send("V")
        End If
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.AMA_RTARROW)

    End Sub
    Private Sub last_line()
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.AMA_PF12)
        oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.AMA_UPARROW)
    End Sub
    Private Sub add_a_line()
        Dim tmpName, tmpCode As String

        ' A row missing either its code or its name is skipped, and lct is not advanced.
        If LTrim(tmpVenCode) = "" Or LTrim(tmpVenName) = "" Then
            tmpVenCode = ""
            tmpVenName = ""
            Exit Sub
        End If
        ' Pads the code to 11 characters so the name starts at a fixed column. For example, "AB"
        ' becomes "AB" plus nine spaces.
        tmpCode = LTrim(tmpVenCode.PadRight(11, " "))
        tmpName = LTrim(tmpVenName)
        next_line()
        oSess.Send(tmpCode & tmpName)
        tmpCode = ""
        tmpName = ""

        If lct = 8 Then
            ' Uses the same keys as last_line, sent inline before jumping to the next block.
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.AMA_PF12)
            oSess.SendSpecialKey(k1aHostConstantsLib.AmaKeyValues.AMA_UPARROW)
            firstblank = firstblank + 9
            lct = 0
            oSess.Send("MS" & firstblank, True)
            first_line()

        Else
            lct = lct + 1
        End If

    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        add_a_line()
    End Sub
    Public oMV As clsGlobalVars
    Public ventype As String


    ''' <summary>
    ''' Counts lines typed since the last MS jump. OpenProfile resets it to 0.
    ''' </summary>
    Private lct As Integer
    Private sendstr As String
    ''' <summary>
    ''' The notes line number that the next MS command jumps to.
    ''' </summary>
    Private firstblank As Integer
    ''' <summary>
    ''' The parameter shadows the ventype field, which is why the failure branch writes Me.ventype.
    ''' </summary>
    Private Sub OpenProfile(ByVal ventype As String)
        lct = 0
        oResp = oSess.Send("PI", True)
        oResp = oSess.Send("PM", True)

        oResp = oSess.Send("PDN/" & ventype & "/", True)
        ' The reply must echo the vendor type. Otherwise the profile counts as not opened.
        If InStr(oResp.Text, ventype) > 0 Then
            If InStr(oResp.Text, "*PROFILE MODE*") = 0 Then
                oResp = oSess.Send("PM", True)
                oResp = oSess.Send("PN", True)
                If InStr(oResp.Text, "PROFILE NOTES") > 0 Then
                    ' "PROFILE NOTES" is 13 characters long, so +14 skips the label and one more
                    ' character before reading a 3-character number. If those characters are
                    ' "012", firstblank becomes 13. CInt throws when they are not numeric.
                    Dim sFBlank As String = Mid(oResp.Text, InStr(oResp.Text, "PROFILE NOTES") + 14, 3)
                    firstblank = CInt(sFBlank) + 1
                    oSess.Send("MS" & firstblank, True)
                    first_line()
                End If
            Else
                oResp = oSess.Send("PN", True)
                If InStr(oResp.Text, "PROFILE NOTES") > 0 Then
                    Dim sFBlank As String = Mid(oResp.Text, InStr(oResp.Text, "PROFILE NOTES") + 14, 3)
                    firstblank = CInt(sFBlank) + 1
                    oSess.Send("MS" & firstblank, True)
                    first_line()
                End If
            End If
        Else
            MsgBox("Unable to open profile for " & ventype)
            oSess.Send("PNE", True)
            oSess.Send("PIE", True)
            ' Clearing ventype makes the following get_xml call fall through to Case Else, so
            ' nothing is typed.
            Me.ventype = ""
        End If

    End Sub
    Private Sub get_xml()
        Dim ds As New NewDataSet

        'Path and file name 
        Dim xmlFilePath As String = "C:\Program Files\RezCueServer\RezCueCnfig.xml"

        'If file exists read into dataset.  If not, find it then read into dataset
        If System.IO.File.Exists(xmlFilePath) = True Then
            Try
                ' Reading the default path and failing exits without closing the notes.
                ds.ReadXml(xmlFilePath)
                Dim dbug As String = ds.Tables.ToString
                Debug.WriteLine(dbug)
            Catch ex As Exception
                MsgBox("It shows in the right place but wouldn't open")
                Exit Sub
            End Try
        Else
            Dim result As DialogResult = MsgBox("Rezcue File Not found. Search for file?", MsgBoxStyle.YesNo, "File Not Found")
            If result = DialogResult.Yes Then
                Using [of] As New OpenFileDialog()
                    [of].InitialDirectory = "c:\Program Files\RezCueServer"
                    [of].Filter = "xml files (*.xml)|*.xml"
                    [of].FilterIndex = 2
                    [of].RestoreDirectory = True

                    If [of].ShowDialog() = DialogResult.OK Then
                        xmlFilePath = [of].FileName
                        Try
                            ' A failed read here only shows the message, and execution continues
                            ' to the Select below.
                            ds.ReadXml(xmlFilePath)
                            Dim dbug As String = ds.Tables.ToString
                            Debug.WriteLine(dbug)
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                    Else
                        ' Cancelling the dialog exits and leaves the profile notes open.
                        Exit Sub
                    End If
                End Using
            Else
                last_line()
                oSess.Send("PNE", True)
                oSess.Send("PIE", True)
                ' Declining the search closes the notes and clears ventype, so the Select below
                ' exits.
                ventype = ""
            End If

        End If
        Select Case ventype
            Case "TCRUISE"
                For Each crow As NewDataSet.cruiselineRow In ds.cruiseline.Rows
                    tmpVenCode = crow.cruiseid
                    tmpVenName = crow.cruisename
                    add_a_line()
                Next

            Case "TSHIPS"
                For Each row As NewDataSet.shipnameRow In ds.shipname.Rows
                    ' Ship rows take their code from the parent cruise line row, so each ship line
                    ' carries its cruise line's id.
                    tmpVenCode = row.cruiselineRow.cruiseid
                    tmpVenName = row.shipname_Text
                    add_a_line()
                Next


            Case "TTOUR"
                For Each row As NewDataSet.tourvendorRow In ds.tourvendor.Rows
                    tmpVenCode = row.tourvendorid
                    tmpVenName = row.tourvendorname
                    add_a_line()
                Next

            Case "TINSURE"
                For Each row As NewDataSet.insuranceRow In ds.insurance.Rows
                    tmpVenCode = row.insuranceid
                    tmpVenName = row.insurancename
                    add_a_line()
                Next


            Case Else
                Exit Sub
        End Select

    End Sub


    ''' <summary>
    ''' Every vendor button follows the same order: set ventype, open the profile, then type the
    ''' rows. get_xml relies on ventype and firstblank being set first.
    ''' </summary>
    Private Sub btnTour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTour.Click
        ventype = "TTOUR"
        OpenProfile(ventype)
        get_xml()
    End Sub

    Private Sub btnCruise_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCruise.Click
        ventype = "TCRUISE"
        OpenProfile(ventype)
        get_xml()
    End Sub


    Private Sub btnShip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShip.Click
        ventype = "TSHIPS"
        OpenProfile(ventype)
        get_xml()
    End Sub


    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()

    End Sub

    Private Sub frmConvertXML_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Every handler that sends keys uses this session, so it must exist before any button is
        ' pressed.
        oSess = New k1aHostToolKit.HostSession

    End Sub
End Class
