''' <summary>
''' Reads the current booking from a host session and dumps it for inspection. Get_Pnr_Data sends RT
''' and then MD until a page carries )&gt;. It keeps each distinct non-empty line with its spaces
''' removed and padded to 80 characters, and traces lines holding *MS. It then sets oSess to
''' Nothing, so GetElements must run before it on the same instance. GetElements stores passenger
''' and air-segment counts and writes every element as a tagged line to a file, while get_rmks opens
''' its own session and walks ticket, remark, name and auxiliary elements.
''' </summary>
Public Class clsPnr

    Private oSess As New k1aHostToolKit.HostSession
    Private oResp As k1aHostToolKit.HostResponse

    Public totalfare As String
    Public totalpax As Integer
    Public recloc As String
    Public totalairsegs As Integer
    Const mtab As Char = Chr(9)
    Const crlf As Char = Chr(13)

    Public Sub Get_Pnr_Data()

        Dim cmd, airline, flight, class1, depdate, depcity As String
        Dim arrcity, status, dep_time, arr_time As String
        Dim linenum, num_segs, day_mod As Short
        Dim tempstr, eol, pnrtxt, pmstr, oldpmstr As String
        Dim i, cmdcount As Integer
        Dim ds As New DataSet

        cmd = ""
        pnrtxt = ""
        pmstr = ""
        oldpmstr = ""
        With Me
            oResp = oSess.Send("RT")
            If Not Mid(oResp.Text, 1, 3) = "NO  ELEMENT" Then
                ' Only a response beginning RP/ is read; anything else ends the method with
                ' nothing collected.
                If Mid(oResp.Text, 1, 3) = "RP/" Then
                    cmdcount = 0
                    Do
                        If cmdcount > 0 Then
                            oResp = oSess.Send("MD")
                        End If
                        For linenum = 1 To oResp.NumberOfLines
                            tempstr = oResp.GetLineFromBuffer(linenum)
                            tempstr = Trim(tempstr.Replace(")>", ""))
                            ' With every space removed, lines match regardless of spacing;
                            ' PadRight widens short lines to 80 but does not cut longer ones.
                            tempstr = tempstr.Replace(" ", Nothing)
                            If tempstr <> "" And tempstr <> ">" Then
                                ' A line equal to one already gathered is skipped, which keeps
                                ' lines repeated across MD pages from being stored twice.
                                If InStr(vbCrLf & pnrtxt, vbCrLf & tempstr.PadRight(80, " ") & vbCrLf, CompareMethod.Binary) = 0 Then
                                    pnrtxt = pnrtxt & tempstr.PadRight(80, " ") & vbCrLf
                                    If InStr(tempstr, "*MS", CompareMethod.Binary) > 0 Then
                                        pmstr = pmstr & tempstr & vbCrLf
                                    End If
                                End If
                            End If
                        Next
                        ' InStr's position counts as True when nonzero, and there is no page
                        ' limit, so the loop ends only on a response holding )>.
                        If InStr(oResp.Text, ")>", CompareMethod.Binary) Then
                            Exit Do 'no need to send MD
                        End If
                        cmdcount = cmdcount + 1
                    Loop
                    Trace.WriteLine(pmstr)
                End If
            End If
        End With
        oSess = Nothing

    End Sub

    Private Sub get_rmks()
        Dim tempstr, tempstr2, pnrtxt As String
        Dim num_segs As Short
        Dim oPnr As New s1aPNR.PNR
        Dim oSess As New k1aHostToolKit.HostSession
        Dim rmk As s1aPNR.RemarkElement
        Dim tkt As s1aPNR.TicketElement
        Dim ar As s1aPNR.PNRAuxiliaryProductFOPElementObj
        Dim nme As s1aPNR.NameElement

        pnrtxt = ""
        num_segs = 0
        oPnr.RetrievePNR(oSess, "RTK,Y,B,N")
        With oPnr
            For Each tkt In .TicketElements
                tempstr = tkt.Text
                tempstr = Trim(tempstr.Replace(")>", ""))
                tempstr = Trim(tempstr.Replace(" ", Nothing))
                ' Drops the first character and prefixes the element number, so text X12 on
                ' element 5 becomes 5 12.
                tempstr = tkt.ElementNo & " " & Mid(tempstr, 2, Len(tempstr) - 1)
                num_segs = num_segs + 1
            Next 'tkt

            For Each rmk In .RemarkElements
                tempstr = rmk.Text
                tempstr = Trim(tempstr.Replace(")>", ""))
                tempstr = Trim(tempstr.Replace(" ", Nothing))
                tempstr = rmk.ElementNo & " " & Mid(tempstr, 3, Len(tempstr) - 2)
                ' Takes the text from the first * to the end. Without a *, InStr returns 0 and Mid
                ' rejects a start of 0, so each remark here needs one.
                tempstr2 = Mid(tempstr, InStr(1, tempstr, "*", CompareMethod.Binary), Len(tempstr) - (InStr(1, tempstr, "*", CompareMethod.Binary) - 1))
                If InStr(tempstr, "*MS", CompareMethod.Binary) > 0 Then
                    pnrtxt = pnrtxt & tempstr2
                End If
                num_segs = num_segs + 1
            Next 'rmk

            Dim lastname As String
            Dim i As Integer = 0
            Try
                For Each nme In .NameElements
                    lastname = nme.LastName
                    i = i + 1
                Next
            Catch ex As Exception
            End Try

            For Each ar In .PNRAuxiliaryProductFOPElements
                tempstr = ar.Text
                tempstr = Trim(tempstr.Replace(")>", ""))
                tempstr = Trim(tempstr.Replace(" ", Nothing))
                tempstr = ar.ElementNo & " " & Mid(tempstr, 2, Len(tempstr) - 1)
                num_segs = num_segs + 1
            Next 'fop
        End With 'oPnr

    End Sub

    Public Sub GetElements()

        Dim elem As Object
        Dim cCollection As Collection, line As String = "", elemcnt As Integer
        elemcnt = 1

        Dim reccount As Integer = 0
        Dim s1 As New s1aPNR.PNR
        ' This constructor replaces any existing file. Finally closes the file even when retrieval
        ' throws, but then the count message is skipped.
        Dim sw1 As New System.IO.StreamWriter("c:\clspnr.txt")
        Try
            s1.RetrieveCurrent(oSess)
            totalpax = s1.NameElements.count
            totalairsegs = s1.AllAirSegments.count
            cCollection = New Collection
            elemcnt = 1

            For Each elem In s1.AllElements
                ' Elements are read by index from 1; this exit stops after the last element.
                If elemcnt > s1.AllElements.count Then Exit For
                ' A tag reading s1aPNR.Foo.1 gives <Foo>text</Foo>, since every s1aPNR. and .1 is
                ' removed.
                line = "<" & Trim(s1.AllElements.item(elemcnt).tag.ToString.Replace("s1aPNR.", "").Replace(".1", "")) & ">" & s1.AllElements.item(elemcnt).text & "</" & s1.AllElements.item(elemcnt).tag.ToString.Replace("s1aPNR.", "").Replace(".1", "") & ">"

                sw1.WriteLine(line)

                elemcnt = elemcnt + 1
            Next

        Finally
            sw1.Close()
        End Try
        ' elemcnt starts at 1 and rises once per written line, so elemcnt - 1 is the line count.
        MsgBox("Got " & CStr((elemcnt - 1)) & " items")

    End Sub


End Class
