' Stand-in for the Amadeus terminal behind the k1aHostToolKit library (the Selling Platform and the
' reservation system), which is not rebuilt. One terminal per process, shared by every session
' object. Its state lives in the folder named by the environment variable AMADEUS_HOST_DIR:
'   jd.txt                      the JD (sign-in) screen
'   profiles/[OFFICE/]NAME.txt  company profiles, one display line per line; notes are the lines
'                               with a category letter and a space ("V CODE       NAME")
'   pnr.txt                     the current PNR: an "RP/" header, then each element with its number
'                               right-aligned in two columns (" 5 RM *MS…", " 1.SMITH/JOHN MR")
'   screens/ENTRY.txt           any other display, named after the entry with \/:*?"<>| made _
'   transcript.txt              every entry ("> "), typed text ("~ ") and key ("[KEY]"), in order
' Without the variable the terminal answers as one that is not signed in. The folder is read again
' whenever the variable names another one.
Imports k1aHostConstantsLib

Namespace k1aHostToolKit

    Friend Module Terminal
        Private Const PageSize As Integer = 20
        Private Const NotSignedIn As String = "NOT SIGNED IN - PLEASE SIGN IN"
        Private Const InvalidFormat As String = "INVALID FORMAT"
        Private Const NoPnr As String = "NO ACTIVE PNR - INVALID ENTRY"
        Private Const NotScrollable As String = "REQUESTED DISPLAY NOT SCROLLABLE"
        Private Const EndOfDisplay As String = "END OF DISPLAY"
        ' Entries that add a PNR element; any RI<x> is one too. The display puts a space after them.
        Private ReadOnly ElementKeywords As String() = {"11AHS", "HU1A", "CU1A", "RU1A", "AIAN", "RM", "SS", "FP", "TK", "AB", "AP"}

        Private synced As Boolean
        Private hostDir As String
        Private typed As String = ""
        Private lastResp As New HostResponse(New String() {})
        ' The current PNR: no header means none.
        Private pnrHeader As String
        Private ReadOnly elements As New List(Of String)
        ' The current display and the page shown.
        Private dispHeader As String
        Private dispBody As New List(Of String)
        Private dispEnd As String
        Private dispPaged As Boolean
        Private dispTop As Integer
        ' The profile in work and whether profile mode is on.
        Private profName As String
        Private profMode As Boolean

        Friend Function Send(text As String, transmit As Boolean) As HostResponse
            Sync()
            If Not transmit Then
                Record("~ " & text)
                typed &= text
                Return lastResp
            End If
            Dim entry As String = typed & text
            typed = ""
            Record("> " & entry)
            Dim lines As New List(Of String) From {entry}
            lines.AddRange(Answer(entry))
            lastResp = New HostResponse(lines.ToArray())
            Return lastResp
        End Function

        Friend Sub Key(k As AmaKeyValues)
            Sync()
            typed = ""
            Record("[" & k.ToString() & "]")
        End Sub

        Friend ReadOnly Property Last As HostResponse
            Get
                Sync()
                Return lastResp
            End Get
        End Property

        Private Sub Sync()
            Dim d As String = Environment.GetEnvironmentVariable("AMADEUS_HOST_DIR")
            If d = "" Then d = Nothing
            If synced AndAlso String.Equals(d, hostDir) Then Exit Sub
            synced = True
            hostDir = d
            typed = ""
            lastResp = New HostResponse(New String() {})
            Show(Nothing, New List(Of String), Nothing, False, 0)
            profName = Nothing
            profMode = False
            pnrHeader = Nothing
            elements.Clear()
            If hostDir Is Nothing OrElse Not File.Exists(HostFile("pnr.txt")) Then Exit Sub
            For Each line As String In File.ReadAllLines(HostFile("pnr.txt"))
                Dim m As Match = Regex.Match(line, "^\s*\d+([. ].*)$")
                If pnrHeader Is Nothing Then
                    If line.StartsWith("RP/") Then pnrHeader = line
                ElseIf m.Success Then
                    elements.Add(m.Groups(1).Value)
                ElseIf Trim(line) <> "" AndAlso elements.Count > 0 Then
                    elements(elements.Count - 1) &= " " & Trim(line)
                End If
            Next
        End Sub

        Private Function HostFile(name As String) As String
            Return Path.Combine(hostDir, name)
        End Function

        Private Sub Record(line As String)
            If hostDir IsNot Nothing Then File.AppendAllText(HostFile("transcript.txt"), line & Environment.NewLine)
        End Sub

        Private Function Lines(ParamArray text As String()) As List(Of String)
            Return New List(Of String)(text)
        End Function

        ''' <summary>Pieces joined by ";" are entered in turn; the first refused one stops the rest.</summary>
        Private Function Answer(entry As String) As List(Of String)
            If hostDir Is Nothing Then Return Lines(NotSignedIn)
            If Not entry.Contains(";") Then Return AnswerOne(Trim(entry))
            Dim result As List(Of String) = Lines(InvalidFormat)
            For Each piece As String In entry.Split(";"c)
                If Trim(piece) = "" Then Continue For
                result = AnswerOne(Trim(piece))
                If result.Count = 1 AndAlso (result(0) = InvalidFormat OrElse result(0) = NoPnr) Then Exit For
            Next
            Return result
        End Function

        Private Function AnswerOne(e As String) As List(Of String)
            Dim u As String = e.ToUpperInvariant()
            If u = "" Then Return Page()
            If u = "JD" Then
                If Not File.Exists(HostFile("jd.txt")) Then Return Lines(NotSignedIn)
                Return Show(Nothing, File.ReadAllLines(HostFile("jd.txt")).ToList(), Nothing, False, 0)
            End If
            If u = "MD" OrElse u = "MU" OrElse u = "MT" OrElse u = "MB" Then Return Scroll(u)
            If u.StartsWith("PDN/") Then Return ShowProfile(ProfileName(u.Substring(4)))
            If u.StartsWith("PCN/") Then
                Dim name As String = ProfileName(u.Substring(4))
                Directory.CreateDirectory(Path.GetDirectoryName(ProfilePath(name)))
                If Not File.Exists(ProfilePath(name)) Then File.WriteAllText(ProfilePath(name), "")
                profMode = True
                Return ShowProfile(name)
            End If
            If u.StartsWith("PPR/") Then
                If profName Is Nothing Then Return Lines(InvalidFormat)
                File.AppendAllText(ProfilePath(profName), e.Substring(4) & Environment.NewLine)
                Return ShowProfile(profName)
            End If
            If u = "PN" OrElse u = "PND" Then Return ShowNotes(1)
            If Regex.IsMatch(u, "^MS\d+$") Then Return ShowNotes(CInt(u.Substring(2)))
            If u = "PM" OrElse u = "PE" OrElse u = "PEE" OrElse u = "PIE" Then
                profMode = (u = "PM")
                Return Page()
            End If
            ' Other profile entries (PNE, PER, DD, …) and note text are not emulated.
            If profMode Then Return Page()
            ' RT displays, RF records the received-from, INV/INE issues the invoice: each shows the PNR.
            If u.StartsWith("RT") OrElse u.StartsWith("RF") OrElse Regex.IsMatch(u, "^IN[VE]") Then Return ShowPnr()
            If u.StartsWith("XE") Then Return DeleteElements(u.Substring(2))
            If u = "ER" OrElse u = "ET" Then
                If pnrHeader Is Nothing Then Return Lines(NoPnr)
                File.WriteAllLines(HostFile("pnr.txt"), PnrLines())
                If u = "ET" Then Return Lines("END OF TRANSACTION COMPLETE")
                Return ShowPnr()
            End If
            ' A car segment's type, after its dates, is an ACRISS code: category, type, transmission, fuel/air.
            If u.StartsWith("CU1A") AndAlso Not Regex.IsMatch(u, "^CU1A\w*?\d{1,2}[A-Z]{3}-\d{1,2}[A-Z]{3}[MNEHCDIJSRFGPULWOX][BCDWVLSTFJXPQZEMRHYNGK][MNCABD][RNDQHIECLSABMFVZUX](/|$)") Then Return Lines("INVALID OR MISSING CAR TYPE")
            Dim added As List(Of String) = NewElements(e)
            If added IsNot Nothing Then
                If pnrHeader Is Nothing Then pnrHeader = "RP/" & Office() & "/"
                elements.AddRange(added)
                Return ShowPnr()
            End If
            Dim screen As String = Path.Combine(hostDir, "screens", Regex.Replace(e, "[\\/:*?""<>|]", "_") & ".txt")
            If File.Exists(screen) Then Return Show(Nothing, File.ReadAllLines(screen).ToList(), Nothing, True, 0)
            Return Lines(InvalidFormat)
        End Function

        ' --- displays -------------------------------------------------------------------------

        Private Function Show(header As String, body As List(Of String), endMark As String, paged As Boolean, top As Integer) As List(Of String)
            dispHeader = header
            dispBody = body
            dispEnd = endMark
            dispPaged = paged
            dispTop = top
            Return Page()
        End Function

        ''' <summary>The page shown: the header, up to 20 lines, then ")&gt;" when more follow.</summary>
        Private Function Page() As List(Of String)
            Dim r As New List(Of String)
            If dispHeader IsNot Nothing Then r.Add(dispHeader)
            Dim count As Integer = dispBody.Count - dispTop
            If dispPaged Then count = Math.Min(PageSize, count)
            r.AddRange(dispBody.GetRange(dispTop, count))
            If dispPaged AndAlso dispTop + PageSize < dispBody.Count Then
                r.Add(")>")
            ElseIf dispEnd IsNot Nothing Then
                r.Add(dispEnd)
            End If
            Return r
        End Function

        Private Function Scroll(u As String) As List(Of String)
            If Not dispPaged Then Return Lines(NotScrollable)
            Select Case u
                Case "MD"
                    If dispTop + PageSize >= dispBody.Count Then Return Lines(NotScrollable)
                    dispTop += PageSize
                Case "MU"
                    If dispTop = 0 Then Return Lines(NotScrollable)
                    dispTop = Math.Max(0, dispTop - PageSize)
                Case "MT"
                    dispTop = 0
                Case "MB"
                    dispTop = Math.Max(0, (dispBody.Count - 1) \ PageSize * PageSize)
            End Select
            Return Page()
        End Function

        ' --- company profiles -----------------------------------------------------------------

        ''' <summary>"TCONFIG/,NOT/C" gives TCONFIG; "MIA1S2100/TCRUISE/,NOT/V" gives MIA1S2100/TCRUISE.</summary>
        Private Function ProfileName(spec As String) As String
            Dim parts As String() = spec.Split("/"c)
            If parts.Length > 1 AndAlso parts(1) <> "" AndAlso Not parts(1).StartsWith(",") Then Return parts(0) & "/" & parts(1)
            Return parts(0)
        End Function

        Private Function ProfilePath(name As String) As String
            Return Path.Combine(hostDir, "profiles", name & ".txt")
        End Function

        Private Function ShowProfile(name As String) As List(Of String)
            If Not File.Exists(ProfilePath(name)) Then
                profName = Nothing
                Return Lines("NO COMPANY PROFILE FOUND")
            End If
            profName = name
            Return Show("COMPANY PROFILE " & name, File.ReadAllLines(ProfilePath(name)).ToList(), EndOfDisplay, True, 0)
        End Function

        ''' <summary>
        ''' The notes of the profile in work from note n, as "001 *V*CODE       NAME": the number,
        ''' then the category letter between stars and the text from column 8, in a row of 80
        ''' columns (frmVendorMod's spacing fix finds the end of a name by the blanks after it).
        ''' MS n shows note n-1 first, so note n stands on the display's second row (buffer line 3),
        ''' where frmVendorMod's spacing fix reads it; Home and Down then reach note n-1, as the REFRESH
        ''' stamp (frmMain.ExtrasAndSetup.vb, after MS4) reaches TCONFIG's note 3.
        ''' </summary>
        Private Function ShowNotes(n As Integer) As List(Of String)
            If profName Is Nothing OrElse Not File.Exists(ProfilePath(profName)) Then Return Lines(InvalidFormat)
            Dim notes As New List(Of String)
            For Each line As String In File.ReadAllLines(ProfilePath(profName))
                If line.Length > 1 AndAlso line(1) = " "c Then notes.Add(((notes.Count + 1).ToString("000") & " *" & line(0) & "*" & line.Substring(2)).PadRight(80))
            Next
            If n < 1 OrElse n > notes.Count + 1 Then Return Lines(NotScrollable)
            Return Show("PROFILE NOTES " & notes.Count.ToString("000") & "  " & profName, notes, EndOfDisplay, True, Math.Max(0, n - 2))
        End Function

        ' --- the PNR --------------------------------------------------------------------------

        Private Function PnrLines() As List(Of String)
            Dim r As New List(Of String) From {pnrHeader}
            For i As Integer = 0 To elements.Count - 1
                r.Add(CStr(i + 1).PadLeft(2) & elements(i))
            Next
            Return r
        End Function

        Private Function ShowPnr() As List(Of String)
            If pnrHeader Is Nothing Then Return Lines(NoPnr)
            Return Show(Nothing, PnrLines(), Nothing, False, 0)
        End Function

        ''' <summary>
        ''' The elements an entry adds, as displayed after their number: names as ".SMITH/JOHN MR",
        ''' others as the entry with a space after its keyword ("RM*MS3C" shows "RM *MS3C"), an MCO
        ''' (IMC XD ARC…) as "MCO XD ARC…". Nothing when the entry adds no element.
        ''' </summary>
        Private Function NewElements(e As String) As List(Of String)
            Dim u As String = e.ToUpperInvariant()
            If u.StartsWith("NM") Then
                Dim names As String() = Regex.Replace(e, "^..\d*", "").Split("/"c)
                If names.Length = 1 Then Return Lines("." & names(0))
                Return names.Skip(1).Select(Function(first) "." & names(0) & "/" & first).ToList()
            End If
            If u.StartsWith("IMC") AndAlso e.Length > 5 Then Return Lines(" MCO " & e.Substring(3, 2) & " " & e.Substring(5))
            Dim kw As String = ElementKeywords.FirstOrDefault(Function(k) u.StartsWith(k))
            If u.StartsWith("RI") AndAlso u.Length > 2 Then kw = u.Substring(0, 3)
            If kw Is Nothing Then Return Nothing
            Dim rest As String = e.Substring(kw.Length)
            Return Lines(" " & e.Substring(0, kw.Length) & If(rest.StartsWith(" "), "", " ") & rest)
        End Function

        ''' <summary>"XE5,7-9" deletes those elements; the rest are numbered again from 1.</summary>
        Private Function DeleteElements(list As String) As List(Of String)
            If pnrHeader Is Nothing Then Return Lines(NoPnr)
            If Not Regex.IsMatch(list, "^\d+(-\d+)?(,\d+(-\d+)?)*$") Then Return Lines(InvalidFormat)
            Dim gone As New SortedSet(Of Integer)
            For Each part As String In list.Split(","c)
                Dim ends As String() = part.Split("-"c)
                For n As Integer = CInt(ends(0)) To CInt(ends(ends.Length - 1))
                    If n < 1 OrElse n > elements.Count Then Return Lines(InvalidFormat)
                    gone.Add(n)
                Next
            Next
            For Each n As Integer In gone.Reverse()
                elements.RemoveAt(n - 1)
            Next
            Return ShowPnr()
        End Function

        ''' <summary>The office signed in, from "PSEUDO CITY : MIA1S2100" on the JD screen.</summary>
        Private Function Office() As String
            If Not File.Exists(HostFile("jd.txt")) Then Return ""
            Return Regex.Match(File.ReadAllText(HostFile("jd.txt")), "PSEUDO CITY : *(\S*)").Groups(1).Value
        End Function
    End Module

End Namespace
