' Fills the form's typed data set with lookup lists read from the host system: travel types,
' cruise vendors, tour vendors, ships, air vendors, insurance vendors, conference vendors, fare
' codes and fee vendors. One method opens a host session, sends one PDN display per list and pages
' through each reply with MD. It parses each fixed-column line into a row of the matching table.
' Local paging state (the last parsed line and the previous page's text) decides where new lines
' start on each page and when a list ends. Ships are read after cruise vendors because each ship
' row must point at a cruise vendor row that is already loaded.
#Region "Imports"

Imports System
Imports System.IO
Imports System.Runtime.InteropServices.Marshal
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic
Imports System.Data.SqlClient
Imports LorneZo.CustomSQL
Imports System.Web.HttpUtility 'Added 9/22/2020
Imports Microsoft.Win32 'Added 4/27/21 
Imports k1aHostToolKit
Imports k1aHostConstantsLib

#End Region

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Import vendor information from GDS"

    ''' <summary>
    ''' Rebuilds every vendor table from the host in a fixed order. If the cruise, tour or ship
    ''' profile is missing, the method stops early, and the tables read so far keep their rows. Any
    ''' other missing profile only skips that one list.
    ''' </summary>
    Public Sub Get_Vendors()

        ' Loop variable for the ship step, which looks up the cruise vendor row that owns each
        ' ship.
        Dim CruisVend As DataSet1.CVendorRow

        ' Empty by default, so PDN reads the agency's own profiles. When home-office vendors are
        ' in use, it becomes "office/" and every PDN command reads that office's profiles instead.
        Dim prefix As String = ""
        Dim code As String
        Dim vcode As String
        Dim desc As String
        Dim code2 As String
        Dim desc2 As String
        ' The trimmed text of the last line stored from any page. The next page uses it to find
        ' where lines it has already seen end. Each section resets it to empty.
        Dim temp As String = ""
        ' Holds each buffer line while the backward search compares it with temp.
        Dim temp2 As String = ""
        ' Text of the page handled just before. It is not reset between sections, so it still
        ' holds the last page of the previous list when the next list starts.
        Dim prevTxt As String = ""

        ' Clears every table, so each call starts from empty rather than adding to rows loaded
        ' earlier.
        DataSet11.Clear()
        ' With constraints enforced, a row that breaks a table constraint, such as a repeated key,
        ' raises ConstraintException. Each add below catches that and skips the row.
        DataSet11.EnforceConstraints = True

        If oMV.useholvendors Then
            prefix = oMV.HomeOffice & "/"
        Else
            prefix = ""
        End If


        ' A new session is created for each call. The early exits set it to Nothing.
        oSess = New HostSession
        ' Resets the host screen before the first display. Every later section resets it again
        ' before its own PDN command.
        oSess.SendSpecialKey(AmaKeyValues.AmaCK_RESET)
        ' The True flag is passed on every Send in this method, for PDN and MD alike.
        oResp = oSess.Send("PDN/" & prefix & "TTRAVELTYPES/,NOT/T", True)
        Dim I As Short
        ' Travel types are optional. With no profile, the section is skipped without a message and
        ' the cruise import still runs.
        If InStr(1, oResp.Text, "NO COMPANY PROFILE FOUND") = 0 Then

            temp = ""
            temp2 = ""

            Dim u As Integer = 0
            I = 0
            ' Paging loop: the first pass parses the PDN response, and each later pass asks for
            ' the next page with MD. The loop ends when "END OF DISPLAY" appears in a page, or when
            ' MD brings back the same page again.
            Do
                ' The first pass parses the PDN reply itself. Only later passes send MD for a new
                ' page.
                If u > 0 Then
                    oResp = oSess.Send("MD", True)
                End If
                I = 0
                If InStr(oResp.Text, ")>") = 0 Then
                    If temp <> "" Then
                        If InStr(oResp.Text, temp) > 0 Then
                            I = 23
                            Do
                                temp2 = Trim(oResp.GetLineFromBuffer(I))
                                If temp = temp2 Then
                                    I = I + 1
                                    Exit Do
                                Else
                                    I = I - 1
                                End If
                            Loop Until I < 1
                        End If
                    End If
                End If

                If I = 0 Then I = 1
                ' Z runs through NumberOfLines inclusive, starting just after any overlap found
                ' above.
                For Z As Short = I To oResp.NumberOfLines
                    code = oResp.GetLineFromBuffer(Z)
                    ' The ")>" marker is stripped before trimming, so a marked line is parsed like
                    ' any other line.
                    code = code.Replace(")>", "")
                    code = Trim(code)
                    ' Only lines starting with "T" are travel types. Other lines on the page are
                    ' ignored and do not update temp.
                    If Mid(code, 1, 1) = "T" Then
                        If code <> "" And code <> ">" Then
                            temp = code
                            ' Fixed columns: the code is characters 3 to 4 and the description
                            ' starts at column 6. For example, "T AB SAMPLE TRIP" gives code "AB"
                            ' and description "SAMPLE TRIP".
                            vcode = Trim(Mid(code, 3, 2))
                            desc = Trim(Mid(code, 6, 60))
                            ' Rows that break a constraint are dropped silently. Any other failure
                            ' is shown to the user, and the loop goes on with the next line.
                            Try
                                DataSet11.TravelTypes.AddTravelTypesRow(vcode, desc)
                            Catch ex1 As ConstraintException

                            Catch ex As Exception
                                MsgBox("Couldn't add code-" & vcode & "/" & desc & vbNewLine & ex.Message)
                            End Try
                        End If
                    End If
                Next
                ' Stops on the end-of-display text, or when a page comes back exactly the same as
                ' the one before. That second test stops an endless MD loop on the last page.
                ' Because prevTxt carries over from the previous section, a first page matching
                ' that section's last page also ends the section after one pass.
                If InStr(oResp.Text, "END OF DISPLAY") > 0 Or oResp.Text = prevTxt Then
                    Exit Do
                End If
                prevTxt = oResp.Text
                u = u + 1
            Loop

        Else

            'Nothing found? Too bad...

        End If

        'Now import cruse vendors
        oSess.SendSpecialKey(AmaKeyValues.AmaCK_RESET)
        ' Cruise vendors are required. Without them the ship step could not link ships to vendors.
        oResp = oSess.Send("PDN/" & prefix & "TCRUISE/,NOT/V", True)
        ' With no cruise profile, the user is told, the session is released, and the method
        ' returns. Tour, ship, air, insurance, conference, fare code and fee lists are then left
        ' empty.
        If InStr(1, oResp.Text, "NO COMPANY PROFILE FOUND") > 0 Then
            MsgBox("No Cruise file found")
            oSess = Nothing
            Exit Sub
        End If

        temp = ""
        temp2 = ""
        Dim k As Integer = 0
        I = 0
        Do
            If k > 0 Then
                oResp = oSess.Send("MD", True)
            End If
            I = 0
            If InStr(oResp.Text, ")>") = 0 Then
                If temp <> "" Then
                    If InStr(oResp.Text, temp) > 0 Then
                        I = 23
                        Do
                            temp2 = Trim(oResp.GetLineFromBuffer(I))
                            If temp = temp2 Then
                                I = I + 1
                                Exit Do
                            Else
                                I = I - 1
                            End If
                        Loop Until I < 1
                    End If
                End If
            End If

            If I = 0 Then I = 1
            For Z As Short = I To oResp.NumberOfLines
                code = oResp.GetLineFromBuffer(Z)
                code = code.Replace(")>", "")
                code = Trim(code)
                ' Vendor lines start with "V". The same layout is parsed for the tour, air,
                ' insurance, conference, fare code and fee lists.
                If Mid(code, 1, 1) = "V" Then
                    If code <> "" And code <> ">" Then
                        temp = code
                        ' The code is characters 3 to 12 and the description starts at column 14.
                        ' For example, "V XYZ" followed by eight spaces and "SAMPLE NAME" gives
                        ' code "XYZ" and description "SAMPLE NAME".
                        vcode = Trim(Mid(code, 3, 10))
                        desc = Trim(Mid(code, 14, 60))

                        ' Both constraint violations and any other failure are swallowed here, so
                        ' a cruise vendor that fails to add is skipped without notice.
                        Try
                            DataSet11.CVendor.AddCVendorRow(vcode, desc)
                        Catch ex1 As ConstraintException

                        Catch ex As Exception

                        End Try
                    End If
                End If
            Next

            If InStr(oResp.Text, "END OF DISPLAY") > 0 Or oResp.Text = prevTxt Then
                Exit Do
            End If
            prevTxt = oResp.Text
            k = k + 1
        Loop

        'Tour vendors
        oSess.SendSpecialKey(AmaKeyValues.AmaCK_RESET)
        oResp = oSess.Send("PDN/" & prefix & "TTOUR/,NOT/V", True)
        ' With no tour profile, the method shows a message and returns, so ships and every later
        ' list are not imported.
        If InStr(1, oResp.Text, "NO COMPANY PROFILE FOUND") > 0 Then
            MsgBox("No Tour Vendors found")
            oSess = Nothing
            Exit Sub
        End If
        temp = ""
        temp2 = ""
        Dim l As Integer = 0
        I = 0
        Do
            If l > 0 Then
                oResp = oSess.Send("MD", True)
            End If
            I = 0
            If InStr(oResp.Text, ")>") = 0 Then
                If temp <> "" Then
                    If InStr(oResp.Text, temp) > 0 Then
                        I = 23
                        Do
                            temp2 = Trim(oResp.GetLineFromBuffer(I))
                            If temp = temp2 Then
                                I = I + 1
                                Exit Do
                            Else
                                I = I - 1
                            End If
                        Loop Until I < 1
                    End If
                End If
            End If

            If I = 0 Then I = 1
            For Z As Short = I To oResp.NumberOfLines
                code = oResp.GetLineFromBuffer(Z)
                code = code.Replace(")>", "")
                code = Trim(code)
                If Mid(code, 1, 1) = "V" Then
                    If code <> "" And code <> ">" Then
                        temp = code
                        vcode = Trim(Mid(code, 3, 10))
                        desc = Trim(Mid(code, 14, 60))
                        ' As with cruise vendors, every failure to add a tour vendor is silent.
                        Try
                            DataSet11.TVendor.AddTVendorRow(vcode, desc)
                        Catch ex1 As ConstraintException
                        Catch ex As Exception

                        End Try

                    End If
                End If
            Next

            If InStr(oResp.Text, "END OF DISPLAY") > 0 Or oResp.Text = prevTxt Then
                Exit Do
            End If
            prevTxt = oResp.Text
            l = l + 1
        Loop

        'Ships
        oSess.SendSpecialKey(AmaKeyValues.AmaCK_RESET)
        oResp = oSess.Send("PDN/" & prefix & "TSHIPS/,NOT/S", True)
        ' With no ship profile, the method shows a message and returns before the air, insurance,
        ' conference, fare code and fee lists.
        If InStr(1, oResp.Text, "NO COMPANY PROFILE FOUND") > 0 Then
            MsgBox("No Ships found")
            oSess = Nothing
            Exit Sub
        End If
        temp = ""
        temp2 = ""
        Dim m As Integer = 0
        I = 0
        Do
            If m > 0 Then
                oResp = oSess.Send("MD", True)
            End If
            I = 0
            If InStr(oResp.Text, ")>") = 0 Then
                If temp <> "" Then
                    If InStr(oResp.Text, temp) > 0 Then
                        I = 23
                        Do
                            temp2 = Trim(oResp.GetLineFromBuffer(I))
                            If temp = temp2 Then
                                I = I + 1
                                Exit Do
                            Else
                                I = I - 1
                            End If
                        Loop Until I < 1
                    End If
                End If
            End If

            If I = 0 Then I = 1
            For Z As Short = I To oResp.NumberOfLines
                code = oResp.GetLineFromBuffer(Z)
                code = code.Replace(")>", "")
                code = Trim(code)
                ' Ship lines start with "S". Columns 3 to 12 hold the owning cruise vendor's code,
                ' and the text from column 14 is the ship's description.
                If Mid(code, 1, 1) = "S" Then
                    If code <> "" And code <> ">" Then
                        temp = code
                        code2 = Trim(Mid(code, 3, 10))
                        desc2 = Trim(Mid(code, 14, 60))
                        ' Runs a linear scan of the cruise vendors loaded above, looking for one
                        ' whose IID equals the ship's vendor code. A ship whose vendor is not in
                        ' CVendor is dropped without a message.
                        For Each CruisVend In DataSet11.CVendor.Rows
                            If CruisVend.IID = code2 Then
                                Try
                                    ' Exit For only runs after a successful add. If the add
                                    ' throws, the scan goes on to any later vendor row with the
                                    ' same IID.
                                    DataSet11.Ships.AddShipsRow(CruisVend, desc2)
                                    Exit For
                                Catch ex1 As ConstraintException

                                Catch ex As Exception
                                    MsgBox("Couldn't add Ship-" & desc2 & vbNewLine & ex.Message)
                                End Try
                            End If
                        Next

                    End If
                End If
            Next

            If InStr(oResp.Text, "END OF DISPLAY") > 0 Or oResp.Text = prevTxt Then
                Exit Do
            End If
            prevTxt = oResp.Text
            m = m + 1
        Loop


        'Import air vendors
        oSess.SendSpecialKey(AmaKeyValues.AmaCK_RESET)
        ' From here on, a missing profile only jumps to the next section's label. Earlier lists
        ' are kept and later ones still run.
        oResp = oSess.Send("PDN/" & prefix & "TNONARC/,NOT/V", True)
        If InStr(1, oResp.Text, "NO COMPANY PROFILE FOUND") <> 0 Then
            GoTo NoLink
        End If
        temp = ""
        temp2 = ""
        Dim n As Integer = 0
        I = 0
        Do
            If n > 0 Then
                oResp = oSess.Send("MD", True)
            End If
            I = 0
            If InStr(oResp.Text, ")>") = 0 Then
                If temp <> "" Then
                    If InStr(oResp.Text, temp) > 0 Then
                        I = 23
                        Do
                            temp2 = Trim(oResp.GetLineFromBuffer(I))
                            If temp = temp2 Then
                                I = I + 1
                                Exit Do
                            Else
                                I = I - 1
                            End If
                        Loop Until I < 1
                    End If
                End If
            End If

            If I = 0 Then I = 1
            For Z As Short = I To oResp.NumberOfLines
                code = oResp.GetLineFromBuffer(Z)
                code = code.Replace(")>", "")
                code = Trim(code)
                If Mid(code, 1, 1) = "V" Then
                    If code <> "" And code <> ">" Then
                        temp = code
                        vcode = Trim(Mid(code, 3, 10))
                        desc = Trim(Mid(code, 14, 60))

                        Try
                            ' Constraint violations are skipped silently. Any other failure shows
                            ' the vendor code and description with the error text.
                            DataSet11.AVendor.AddAVendorRow(vcode, desc)
                        Catch ex1 As ConstraintException

                        Catch ex As Exception
                            MsgBox("Couldn't add vendor-" & vcode & "/" & desc & vbNewLine & ex.Message)
                        End Try
                    End If
                End If
            Next

            If InStr(oResp.Text, "END OF DISPLAY") > 0 Or oResp.Text = prevTxt Then
                Exit Do
            End If
            prevTxt = oResp.Text
            n = n + 1
        Loop

' Target of the jump used when no air vendor profile exists.
NoLink:
        'Import insurance vendors
        oSess.SendSpecialKey(AmaKeyValues.AmaCK_RESET)
        oResp = oSess.Send("PDN/" & prefix & "TINSURE/,NOT/V", True)
        ' With no insurance profile, the method jumps to the conference section.
        If InStr(1, oResp.Text, "NO COMPANY PROFILE FOUND") <> 0 Then
            GoTo NoLink2
        End If
        temp = ""
        temp2 = ""
        Dim o As Integer = 0
        I = 0
        Do
            If o > 0 Then
                oResp = oSess.Send("MD", True)
            End If
            I = 0
            If InStr(oResp.Text, ")>") = 0 Then
                If temp <> "" Then
                    If InStr(oResp.Text, temp) > 0 Then
                        I = 23
                        Do
                            temp2 = Trim(oResp.GetLineFromBuffer(I))
                            If temp = temp2 Then
                                I = I + 1
                                Exit Do
                            Else
                                I = I - 1
                            End If
                        Loop Until I < 1
                    End If
                End If
            End If

            If I = 0 Then I = 1
            For Z As Short = I To oResp.NumberOfLines
                code = oResp.GetLineFromBuffer(Z)
                code = code.Replace(")>", "")
                code = Trim(code)
                If Mid(code, 1, 1) = "V" Then
                    If code <> "" And code <> ">" Then
                        temp = code
                        vcode = Trim(Mid(code, 3, 10))
                        desc = Trim(Mid(code, 14, 60))

                        Try
                            ' Same handling as air vendors: duplicates are silent and other errors
                            ' are shown.
                            DataSet11.IVendor.AddIVendorRow(vcode, desc)
                        Catch ex1 As ConstraintException

                        Catch ex As Exception
                            MsgBox("Couldn't add vendor-" & vcode & "/" & desc & vbNewLine & ex.Message)
                        End Try
                    End If
                End If
            Next

            If InStr(oResp.Text, "END OF DISPLAY") > 0 Or oResp.Text = prevTxt Then
                Exit Do
            End If
            prevTxt = oResp.Text
            o = o + 1
        Loop

' Target of the jump used when no insurance profile exists.
NoLink2:
        'Import Conference vendors
        oSess.SendSpecialKey(AmaKeyValues.AmaCK_RESET)
        oResp = oSess.Send("PDN/" & prefix & "TCONSOL/,NOT/V", True)
        ' With no conference profile, the method jumps to the fare code section.
        If InStr(1, oResp.Text, "NO COMPANY PROFILE FOUND") <> 0 Then
            GoTo NoLink3
        End If
        temp = ""
        temp2 = ""
        Dim p As Integer = 0
        I = 0
        Do
            If p > 0 Then
                oResp = oSess.Send("MD", True)
            End If
            I = 0
            If InStr(oResp.Text, ")>") = 0 Then
                If temp <> "" Then
                    If InStr(oResp.Text, temp) > 0 Then
                        I = 23
                        Do
                            temp2 = Trim(oResp.GetLineFromBuffer(I))
                            If temp = temp2 Then
                                I = I + 1
                                Exit Do
                            Else
                                I = I - 1
                            End If
                        Loop Until I < 1
                    End If
                End If
            End If

            If I = 0 Then I = 1
            For Z As Short = I To oResp.NumberOfLines
                code = oResp.GetLineFromBuffer(Z)
                code = code.Replace(")>", "")
                code = Trim(code)
                If Mid(code, 1, 1) = "V" Then
                    If code <> "" And code <> ">" Then
                        temp = code
                        vcode = Trim(Mid(code, 3, 10))
                        desc = Trim(Mid(code, 14, 60))
                        ' Writes each conference vendor code to the trace output before the add,
                        ' so the trace also lists codes that are then rejected.
                        Trace.WriteLine("(frmMain)[Get_Vendors]Adding:" & vcode)

                        Try
                            DataSet11.ConVend.AddConVendRow(vcode, desc)
                        Catch ex1 As ConstraintException

                        Catch ex As Exception
                            MsgBox("Couldn't add vendor-" & vcode & "/" & desc & vbNewLine & ex.Message)
                        End Try
                    End If
                End If
            Next

            If InStr(oResp.Text, "END OF DISPLAY") > 0 Or oResp.Text = prevTxt Then
                Exit Do
            End If
            prevTxt = oResp.Text
            p = p + 1
        Loop

' Target of the jump used when no conference profile exists.
NoLink3:
        'Import fare codes
        oSess.SendSpecialKey(AmaKeyValues.AmaCK_RESET)
        ' Fare codes use the same "V" line layout and column positions as the vendor lists.
        oResp = oSess.Send("PDN/" & prefix & "TFARECODES/,NOT/V", True)
        If InStr(1, oResp.Text, "NO COMPANY PROFILE FOUND") <> 0 Then
            GoTo NoLink4
        End If
        temp2 = ""
        temp = ""
        Dim q As Integer = 0
        I = 0
        Do
            If q > 0 Then
                oResp = oSess.Send("MD", True)
            End If
            I = 0
            If InStr(oResp.Text, ")>") = 0 Then
                If temp <> "" Then
                    If InStr(oResp.Text, temp) > 0 Then
                        I = 23
                        Do
                            temp2 = Trim(oResp.GetLineFromBuffer(I))
                            If temp = temp2 Then
                                I = I + 1
                                Exit Do
                            Else
                                I = I - 1
                            End If
                        Loop Until I < 1
                    End If
                End If
            End If

            If I = 0 Then I = 1
            For Z As Short = I To oResp.NumberOfLines
                code = oResp.GetLineFromBuffer(Z)
                code = code.Replace(")>", "")
                code = Trim(code)
                If Mid(code, 1, 1) = "V" Then
                    If code <> "" And code <> ">" Then
                        temp = code
                        vcode = Trim(Mid(code, 3, 10))
                        desc = Trim(Mid(code, 14, 60))

                        Try
                            ' Every failure to add a fare code is swallowed, so bad or repeated
                            ' codes leave no trace.
                            DataSet11.FareCodes.AddFareCodesRow(vcode, desc)
                        Catch ex1 As ConstraintException

                        Catch ex As Exception

                        End Try
                    End If
                End If
            Next

            If InStr(oResp.Text, "END OF DISPLAY") > 0 Or oResp.Text = prevTxt Then
                Exit Do
            End If
            prevTxt = oResp.Text
            q = q + 1
        Loop

' Target of the jump used when no fare code profile exists.
NoLink4:
        'Import Fee vendors
        oSess.SendSpecialKey(AmaKeyValues.AmaCK_RESET)
        oResp = oSess.Send("PDN/" & prefix & "TFEEVENDORS/,NOT/V", True)
        ' With no fee vendor profile, the method jumps straight to the end.
        If InStr(1, oResp.Text, "NO COMPANY PROFILE FOUND") <> 0 Then
            GoTo NoLink5
        End If

        temp = ""
        temp2 = ""
        Dim r As Integer = 0
        I = 0
        Do
            If r > 0 Then
                oResp = oSess.Send("MD", True)
            End If
            I = 0
            If InStr(oResp.Text, ")>") = 0 Then
                If temp <> "" Then
                    If InStr(oResp.Text, temp) > 0 Then
                        I = 23
                        Do
                            temp2 = Trim(oResp.GetLineFromBuffer(I))
                            If temp = temp2 Then
                                I = I + 1
                                Exit Do
                            Else
                                I = I - 1
                            End If
                        Loop Until I < 1
                    End If
                End If
            End If

            If I = 0 Then I = 1
            For Z As Short = I To oResp.NumberOfLines
                code = oResp.GetLineFromBuffer(Z)
                code = code.Replace(")>", "")
                code = Trim(code)
                If Mid(code, 1, 1) = "V" Then
                    If code <> "" And code <> ">" Then
                        temp = code
                        vcode = Trim(Mid(code, 3, 10))
                        desc = Trim(Mid(code, 14, 60))
                        ' Traces each fee vendor code before the add, the same way as the
                        ' conference section.
                        Trace.WriteLine("(frmMain)[Get_Vendors]Adding:" & vcode)

                        Try
                            ' Constraint violations are skipped silently. Other failures are
                            ' reported with the code and description.
                            DataSet11.FeeVend.AddFeeVendRow(vcode, desc)
                        Catch ex1 As ConstraintException

                        Catch ex As Exception
                            MsgBox("Couldn't add vendor-" & vcode & "/" & desc & vbNewLine & ex.Message)
                        End Try
                    End If
                End If
            Next

            If InStr(oResp.Text, "END OF DISPLAY") > 0 Or oResp.Text = prevTxt Then
                Exit Do
            End If
            prevTxt = oResp.Text
            r = r + 1
        Loop

' Reached after the fee vendors or when their profile is missing. On this path oSess is left
' assigned.
NoLink5:
    End Sub

#End Region

End Class
