''' <summary>
''' Wraps a private ArrayList of CensusMember objects behind ICollection, so members can be counted,
''' copied and enumerated, while Add appends and the default Item property reads by index.
''' </summary>
Public Class CensusMembers
    Implements ICollection
    Public CollectionName As String
    Private array As New ArrayList

    Default ReadOnly Property Item(ByVal index As Integer) As CensusMember
        Get
            ' Indexes from zero; an index below zero, or one not less than Count, makes the
            ' ArrayList throw ArgumentOutOfRangeException.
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
            ' Locking on SyncRoot therefore locks this instance itself, and the list does no
            ' locking of its own.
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

    Public Function Add(ByVal newCensusMember As CensusMember) As Integer

        array.Add(newCensusMember)

        Return array.Count - 1

    End Function
End Class
