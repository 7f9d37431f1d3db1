' Stand-in for the Amadeus terminal's k1aHostToolKit library: the session objects through which the
' program sends entries and keys to the terminal and reads its answers. Every session object talks to
' the one terminal of the process (Terminal.vb).
Imports k1aHostConstantsLib

Namespace k1aHostToolKit

    Public Class HostSession

        ''' <summary>
        ''' With transmit True the text (after anything typed before it) is entered and answered;
        ''' with False it is only typed at the cursor.
        ''' </summary>
        Public Function Send(entry As String, Optional transmit As Boolean = True) As HostResponse
            Return Terminal.Send(entry, transmit)
        End Function

        Public Sub SendSpecialKey(key As AmaKeyValues)
            Terminal.Key(key)
        End Sub

        ''' <summary>The terminal's last answer, whichever session object asked for it.</summary>
        Public ReadOnly Property LastResponse As HostResponse
            Get
                Return Terminal.Last
            End Get
        End Property
    End Class

    Public Class HostSessionClass
        Inherits HostSession
    End Class

    Public Class HostSessions
    End Class

    Public Class HostSessionsClass
        Inherits HostSessions
    End Class

    Public Class Hosts
    End Class

    Public Class Host
    End Class

    Public Class CHostResponse
    End Class

    ''' <summary>
    ''' One answer: line 0 is the entry as typed, the display follows from line 1. Text and Buffer
    ''' hold the display lines joined with CR/LF.
    ''' </summary>
    Public Class HostResponse
        Private ReadOnly lines As String()

        Friend Sub New(lines As String())
            Me.lines = lines
        End Sub

        Public ReadOnly Property NumberOfLines As Integer
            Get
                Return lines.Length
            End Get
        End Property

        Public Function GetLineFromBuffer(index As Integer) As String
            If index < 0 OrElse index >= lines.Length Then Return ""
            Return lines(index)
        End Function

        Public ReadOnly Property Text As String
            Get
                Return String.Join(vbCrLf, lines.Skip(1))
            End Get
        End Property

        Public ReadOnly Property Buffer As String
            Get
                Return Text
            End Get
        End Property
    End Class

End Namespace
