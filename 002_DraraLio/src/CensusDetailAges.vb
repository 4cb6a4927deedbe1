''' <summary>
''' Keeps CensusDetailAge objects in insertion order inside a private ArrayList and exposes them
''' through ICollection, so callers can count them, copy them to an array and walk them with For
''' Each. Add appends one item, and the default Item property reads it back by position.
''' </summary>
Public Class CensusDetailAges
    Implements ICollection
    Public CollectionName As String
    Private array As New ArrayList

    Default ReadOnly Property Item(ByVal index As Integer) As CensusDetailAge
        Get
            Return array(index)
        End Get
    End Property

    Public Sub CopyTo(ByVal a As Array, ByVal index As Integer) Implements System.Collections.ICollection.CopyTo

        array.CopyTo(a, index)

    End Sub

    Public ReadOnly Property Count() As Integer Implements System.Collections.ICollection.Count
        Get
            Count = array.Count
        End Get
    End Property

    Public ReadOnly Property SyncRoot() As Object Implements System.Collections.ICollection.SyncRoot
        Get
            Return Me
        End Get
    End Property

    Public ReadOnly Property IsSynchronized() As Boolean Implements System.Collections.ICollection.IsSynchronized
        Get
            Return False
        End Get
    End Property

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

        Return array.GetEnumerator()

    End Function
    Public Function Add(ByVal newCensusDetailAge As CensusDetailAge) As Integer

        array.Add(newCensusDetailAge)

        ' Returns the zero-based position of the new entry, so the first Add gives 0 and the third
        ' gives 2; that number can be passed straight to Item.
        Return array.Count - 1

    End Function
End Class
