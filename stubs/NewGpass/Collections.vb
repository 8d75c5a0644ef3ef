' Stand-in for the GPASS host's COM library NewGpass: its collections. Item counts from 0 (gpasscode
' takes a single match as Item(0)); For Each walks every item.

Namespace NewGpass

    Public Interface IGPASSCollection
        Inherits IEnumerable
        ReadOnly Property Count As Integer
        Default ReadOnly Property Item(ByVal index As Integer) As Object
    End Interface

    ''' <summary>A snapshot of the items it was made from.</summary>
    Public Class GenericCollection
        Implements IGPASSCollection

        Private ReadOnly _items As New List(Of Object)

        Friend Sub New(ByVal items As IEnumerable)
            For Each it As Object In items
                _items.Add(it)
            Next
        End Sub

        Public ReadOnly Property Count As Integer Implements IGPASSCollection.Count
            Get
                Return _items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As Object Implements IGPASSCollection.Item
            Get
                Return _items(index)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function

    End Class

End Namespace
