' Stand-in for the VB6 run-time library's VBA.Collection, as the terminal's libraries hand it out:
' a 1-based list that For Each walks.
Namespace VBA

    Public Class Collection
        Implements IEnumerable

        Private ReadOnly items As New List(Of Object)

        Public ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As Object
            Get
                Return items(index - 1)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return items.GetEnumerator()
        End Function

        Friend Sub Add(value As Object)
            items.Add(value)
        End Sub

        Friend Sub Clear()
            items.Clear()
        End Sub
    End Class

End Namespace
