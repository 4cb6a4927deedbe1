''' <summary>
''' Holds CensusSummaryAge objects in the order they were added, inside a private ArrayList
''' presented as an ICollection. Add appends one item and returns its index, Item reads by that
''' index, and enumeration runs over the same list.
''' </summary>
Public Class CensusSummaryAges
    Implements ICollection
    Public CollectionName As String
    Private array As New ArrayList

    Default ReadOnly Property Item(ByVal index As Integer) As CensusSummaryAge
        Get
            Return array(index)
        End Get
    End Property

    Public Sub CopyTo(ByVal a As Array, ByVal index As Integer) Implements System.Collections.ICollection.CopyTo

        ' Copies the stored items into a, starting at slot index; a must have room for Count items
        ' from there, or the ArrayList throws.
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

    Public Function Add(ByVal newCensusSummaryAge As CensusSummaryAge) As Integer

        array.Add(newCensusSummaryAge)

        Return array.Count - 1

    End Function
End Class
