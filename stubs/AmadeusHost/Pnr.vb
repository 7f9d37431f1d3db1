' Stand-in for the Amadeus terminal's s1aPNR library (the PNR object model). A PNR object sends its
' retrieve entry through the session, so the session's LastResponse is the PNR display, and reads
' that display back into element collections: each line " n TEXT" is one element, ".NAME" after the
' number a name, otherwise the element's keyword says what it is (RM, RI…, TK, FP, AIAN, SS, 11AHS,
' HU1A, CU1A, CRU); every other element is in OtherElements.
Imports k1aHostToolKit

Namespace s1aPNR

    Public Class PNR
        Private txt As String = ""

        Public ReadOnly Property NameElements As New VBA.Collection
        Public ReadOnly Property RemarkElements As New VBA.Collection
        Public ReadOnly Property TicketElements As New VBA.Collection
        Public ReadOnly Property UnassociatedRemarks As New VBA.Collection
        Public ReadOnly Property PNRAuxiliaryProductFOPElements As New VBA.Collection
        Public ReadOnly Property FareFormOfPaymentElements As New VBA.Collection
        Public ReadOnly Property AccountingAIElements As New VBA.Collection
        Public ReadOnly Property HotelSegments As New VBA.Collection
        Public ReadOnly Property AuxHotelSegments As New VBA.Collection
        Public ReadOnly Property AuxCarSegments As New VBA.Collection
        Public ReadOnly Property CruiseSegments As New VBA.Collection
        Public ReadOnly Property AllAirSegments As New VBA.Collection
        Public ReadOnly Property OtherElements As New VBA.Collection
        Public ReadOnly Property AllElements As New VBA.Collection

        ''' <summary>The PNR display; "" when there is no PNR.</summary>
        Public ReadOnly Property Text As String
            Get
                Return txt
            End Get
        End Property

        Public Sub RetrievePNR(sess As HostSession, entry As String)
            Read(sess.Send(entry, True))
        End Sub

        Public Sub RetrieveCurrent(sess As HostSession)
            Read(sess.Send("RT", True))
        End Sub

        Private Sub Read(resp As HostResponse)
            For Each c As VBA.Collection In {NameElements, RemarkElements, TicketElements, UnassociatedRemarks,
                    PNRAuxiliaryProductFOPElements, FareFormOfPaymentElements, AccountingAIElements, HotelSegments,
                    AuxHotelSegments, AuxCarSegments, CruiseSegments, AllAirSegments, OtherElements, AllElements}
                c.Clear()
            Next
            txt = ""
            If Not resp.GetLineFromBuffer(1).StartsWith("RP/") Then Exit Sub
            txt = resp.Text
            For i As Integer = 2 To resp.NumberOfLines - 1
                Dim line As String = resp.GetLineFromBuffer(i)
                Dim m As Match = Regex.Match(line, "^\s*(\d+)([. ])\s*(.*)$")
                If Not m.Success Then Continue For
                Dim body As String = m.Groups(3).Value
                Dim u As String = body.ToUpperInvariant()
                Dim el As PNRElement
                Dim coll As VBA.Collection
                If m.Groups(2).Value = "." Then
                    el = New NameElement(body) : coll = NameElements
                ElseIf u.StartsWith("11AHS") Then
                    el = New HotelSegment(body.Substring(5)) : coll = HotelSegments
                ElseIf u.StartsWith("HU1A") Then
                    el = New AuxHotelSegment : coll = AuxHotelSegments
                ElseIf u.StartsWith("CU1A") Then
                    el = New AuxCarSegment : coll = AuxCarSegments
                ElseIf u.StartsWith("CRU") Then
                    el = New CruiseSegment(body.Substring(3)) : coll = CruiseSegments
                ElseIf u.StartsWith("AIAN") Then
                    el = New AccountingAIElement(body.Substring(4)) : coll = AccountingAIElements
                ElseIf u.StartsWith("RM") Then
                    el = New RemarkElement : coll = RemarkElements
                ElseIf u.StartsWith("RI") Then
                    el = New UnassociatedRemark : coll = UnassociatedRemarks
                ElseIf u.StartsWith("TK") Then
                    el = New TicketElement : coll = TicketElements
                ElseIf u.StartsWith("SS") Then
                    el = New AirSegment(body.Substring(2)) : coll = AllAirSegments
                ElseIf u.StartsWith("FP") AndAlso Regex.IsMatch(u, "/L\d") Then
                    el = New PNRAuxiliaryProductFOPElementObj : coll = PNRAuxiliaryProductFOPElements
                ElseIf u.StartsWith("FP") Then
                    el = New FareFormOfPaymentElement : coll = FareFormOfPaymentElements
                Else
                    el = New PNRElement : coll = OtherElements
                End If
                el.ElementNo = CInt(m.Groups(1).Value)
                el.Text = line
                coll.Add(el)
                AllElements.Add(el)
            Next
        End Sub

        ''' <summary>The next date that is ddMMM (e.g. 15APR) from today on.</summary>
        Friend Shared Function NextDate(ddMMM As String) As Date
            Dim d As Date = Date.ParseExact(ddMMM & Today.Year, "ddMMMyyyy", Globalization.CultureInfo.InvariantCulture)
            Return If(d < Today, d.AddYears(1), d)
        End Function
    End Class

    Public Class PNRClass
        Inherits PNR
    End Class

    ''' <summary>An element: its number and its display line, number included.</summary>
    Public Class PNRElement
        Public Property ElementNo As Integer
        Public Property Text As String

        ''' <summary>Like "s1aPNR.RemarkElement.1".</summary>
        Public ReadOnly Property Tag As String
            Get
                Return "s1aPNR." & Me.GetType().Name & ".1"
            End Get
        End Property
    End Class

    Public Class NameElement
        Inherits PNRElement
        Public ReadOnly Property LastName As String

        Friend Sub New(name As String)
            LastName = name.Split("/"c)(0)
        End Sub
    End Class

    Public Class RemarkElement
        Inherits PNRElement
    End Class

    Public Class UnassociatedRemark
        Inherits PNRElement
    End Class

    Public Class TicketElement
        Inherits PNRElement
    End Class

    Public Class FareFormOfPaymentElement
        Inherits PNRElement
    End Class

    Public Class PNRAuxiliaryProductFOPElementObj
        Inherits PNRElement
    End Class

    Public Class ServiceFeeAirElement
        Inherits PNRElement
    End Class

    Public Class AuxHotelSegment
        Inherits PNRElement
    End Class

    Public Class AuxCarSegment
        Inherits PNRElement
    End Class

    Public Class AccountingAIElement
        Inherits PNRElement
        Public ReadOnly Property AccountNo As String

        Friend Sub New(rest As String)
            AccountNo = Trim(rest.Split("/"c)(0))
        End Sub
    End Class

    ''' <summary>From "11AHS RDMIA12315APR-3/CF-ABC123/…": chain RD, city MIA, property 123, CF ABC123.</summary>
    Public Class HotelSegment
        Inherits PNRElement
        Public ReadOnly Property ChainCode As String
        Public ReadOnly Property City As String
        Public ReadOnly Property PropetyCode As String
        Public ReadOnly Property ConfirmationNo As String

        Friend Sub New(rest As String)
            Dim code As String = Trim(rest).PadRight(8)
            ChainCode = code.Substring(0, 2)
            City = code.Substring(2, 3)
            PropetyCode = code.Substring(5, 3)
            ConfirmationNo = Regex.Match(rest, "/CF-([^/]*)").Groups(1).Value
        End Sub
    End Class

    ''' <summary>From "CRU CCL HK2 MIA15JAN-22JAN/…": the first city and date give port and sailing date.</summary>
    Public Class CruiseSegment
        Inherits PNRElement
        Public ReadOnly Property SailingDepartureDate As Date
        Public ReadOnly Property SailingDeparturePort As String

        Friend Sub New(rest As String)
            Dim m As Match = Regex.Match(rest.ToUpperInvariant(), "([A-Z]{3})(\d{2}[A-Z]{3})")
            If Not m.Success Then Exit Sub
            SailingDeparturePort = m.Groups(1).Value
            SailingDepartureDate = PNR.NextDate(m.Groups(2).Value)
        End Sub
    End Class

    ''' <summary>From "SS AA1234 Y 15JAN MIAJFK HK2 0800 1105" (spaces optional, "/" before the times allowed).</summary>
    Public Class AirSegment
        Inherits PNRElement
        Public ReadOnly Property DepartureDate As Date
        Public ReadOnly Property DepartureTime As String
        Public ReadOnly Property ArrivalTime As String
        Public ReadOnly Property OffPoint As String
        Public ReadOnly Property DayChange As Integer

        Friend Sub New(rest As String)
            Dim m As Match = Regex.Match(rest.Replace(" ", "").ToUpperInvariant(),
                "^[A-Z0-9]{2}\d{1,4}[A-Z](\d{2}[A-Z]{3})[A-Z]{3}([A-Z]{3})[A-Z]{2}\d/?(?:(\d\d)(\d\d)(\d\d)(\d\d)(?:\+(\d))?)?")
            If Not m.Success Then Exit Sub
            DepartureDate = PNR.NextDate(m.Groups(1).Value)
            OffPoint = m.Groups(2).Value
            If m.Groups(3).Success Then
                DepartureTime = m.Groups(3).Value & ":" & m.Groups(4).Value
                ArrivalTime = m.Groups(5).Value & ":" & m.Groups(6).Value
            End If
            If m.Groups(7).Success Then DayChange = CInt(m.Groups(7).Value)
        End Sub
    End Class

End Namespace
