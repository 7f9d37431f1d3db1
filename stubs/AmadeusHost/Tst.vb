' Stand-in for the Amadeus terminal's k1aTST library (the stored fare quotes, TSTs). A TST object sends
' its TQT entry through the session, so the session's LastResponse is the TST display, and reads the
' total from that display's "GRAND TOTAL" line.
Imports k1aHostToolKit

Namespace k1aTST

    Public Class TST
        Private total As String = ""

        Public ReadOnly Property TotalCollection As String
            Get
                Return total
            End Get
        End Property

        Public Sub RetrieveCurrentTst(sess As HostSession)
            Retrieve(sess, "TQT")
        End Sub

        Public Sub RetrieveSpecificTst(sess As HostSession, entry As String)
            Retrieve(sess, entry)
        End Sub

        ''' <summary>A display that is neither one TST ("TST…") nor a list of them ("T  …") is an error.</summary>
        Private Sub Retrieve(sess As HostSession, entry As String)
            Dim resp As HostResponse = sess.Send(entry, True)
            Dim first As String = resp.GetLineFromBuffer(1)
            If Not first.StartsWith("TST") AndAlso Not first.StartsWith("T ") Then Throw New Runtime.InteropServices.COMException(first)
            total = ""
            For i As Integer = 1 To resp.NumberOfLines - 1
                Dim line As String = resp.GetLineFromBuffer(i)
                If line.StartsWith("GRAND TOTAL") Then total = line.Split(" "c).Last()
            Next
        End Sub
    End Class

End Namespace
