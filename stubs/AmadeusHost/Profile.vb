' Stand-in for the Amadeus terminal's AmadeusProfile library (company and traveller profiles). A
' Profile object sends its display entry through the session and keeps every display line of it,
' paging with MD while a page ends with ")>".
Imports k1aHostToolKit

Namespace AmadeusProfile

    Public Class Profile
        Private ReadOnly lines As New VBA.Collection

        Public Sub DisplayProfile(sess As HostSession, entry As String, Optional flag1 As Boolean = False,
                                  Optional flag2 As Boolean = False, Optional flag3 As Boolean = False)
            Collect(sess, sess.Send(entry, True))
        End Sub

        ''' <summary>Takes the display the terminal shows now.</summary>
        Public Sub DisplayCurrent(sess As HostSession, flag As Boolean)
            Collect(sess, sess.LastResponse)
        End Sub

        Public Function GetProfileLines() As VBA.Collection
            Return lines
        End Function

        Public ReadOnly Property NumberOfLines As Integer
            Get
                Return lines.Count
            End Get
        End Property

        Private Sub Collect(sess As HostSession, resp As HostResponse)
            lines.Clear()
            Do
                For i As Integer = 1 To resp.NumberOfLines - 1
                    If resp.GetLineFromBuffer(i) <> ")>" Then lines.Add(resp.GetLineFromBuffer(i))
                Next
                If resp.GetLineFromBuffer(resp.NumberOfLines - 1) <> ")>" Then Exit Do
                resp = sess.Send("MD", True)
            Loop
        End Sub
    End Class

    Public Class NoteElement
    End Class

End Namespace
