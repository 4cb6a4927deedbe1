' Holds the in-memory model of a quote document: ClientDocument bundles agent, client and spouse
' contact records with a collection of quotes, and the other classes describe group quotes, census
' data and premium pairs. New and Reset both fill the three contact records with empty strings and
' fresh Guids, so callers can read any text field without first checking for Nothing. Quote and
' GroupQuote stamp their own Guid, creation time and application version when constructed. Quotes,
' GroupQuotes and Censuses each wrap a private ArrayList behind ICollection, with a typed Add and
' a typed indexer.
Imports DrariNoRateEngine
Public Class ClientDocument
    '-----------------------------------------------------------------------------------------
    Public Dirty As Boolean
    ''' <summary>
    ''' Assigning Nothing to a Guid gives its default value, and neither New nor Reset assigns Id,
    ''' unlike the Ids of the three contact records, which both of them replace.
    ''' </summary>
    Public Id As Guid = Nothing
    Public FileAs As String
    Public AgentInfo As New AgentInfo()
    Public ClientInfo As New ClientInfo()
    Public SpouseInfo As New SpouseInfo()
    ''' <summary>
    ''' New starts this at 0, but Reset leaves it alone, just as it leaves Quotes, Id and FileAs
    ''' alone, so quotes and this counter survive a Reset.
    ''' </summary>
    Public NextQuoteId As Integer
    Public Quotes As New Quotes()
    '-----------------------------------------------------------------------------------------
    Public Sub New()
        Dirty = False
        NextQuoteId = 0
        'Initialize the Agent
        AgentInfo.Address1 = ""
        AgentInfo.Address2 = ""
        AgentInfo.City = ""
        AgentInfo.Company = ""
        AgentInfo.DisplayAs = ""
        AgentInfo.EmailAddress = ""
        AgentInfo.FaxNumber = ""
        AgentInfo.FileAs = ""
        AgentInfo.FirstName = ""
        AgentInfo.FullName = ""
        AgentInfo.Id = Guid.NewGuid()
        AgentInfo.LastName = ""
        AgentInfo.MiddleName = ""
        AgentInfo.PhoneNumber = ""
        AgentInfo.State = ""
        AgentInfo.Zip = ""
        'Initialize the Client
        ClientInfo.Address1 = ""
        ClientInfo.Address2 = ""
        ClientInfo.City = ""
        ClientInfo.Company = ""
        ' Nothing assigned to an Int16 gives 0, so the default age starts at zero, not as an
        ' absent value.
        ClientInfo.DefaultAge = Nothing
        ClientInfo.DefaultApplicationState = ""
        ClientInfo.DefaultRateClass = ""
        ClientInfo.DisplayAs = ""
        ClientInfo.EmailAddress = ""
        ClientInfo.FaxNumber = ""
        ClientInfo.FileAs = ""
        ClientInfo.FirstName = ""
        ClientInfo.FullName = ""
        ClientInfo.Id = Guid.NewGuid()
        ClientInfo.LastName = ""
        ClientInfo.MiddleName = ""
        ClientInfo.PhoneNumber = ""
        ClientInfo.State = ""
        ClientInfo.Zip = ""
        'Initialize the Spouse
        SpouseInfo.Address1 = ""
        SpouseInfo.Address2 = ""
        SpouseInfo.City = ""
        SpouseInfo.Company = ""
        SpouseInfo.DefaultAge = Nothing
        SpouseInfo.DefaultApplicationState = ""
        SpouseInfo.DefaultRateClass = ""
        SpouseInfo.DisplayAs = ""
        SpouseInfo.EmailAddress = ""
        SpouseInfo.FaxNumber = ""
        SpouseInfo.FileAs = ""
        SpouseInfo.FirstName = ""
        SpouseInfo.FullName = ""
        SpouseInfo.Id = Guid.NewGuid()
        SpouseInfo.LastName = ""
        SpouseInfo.MiddleName = ""
        SpouseInfo.PhoneNumber = ""
        SpouseInfo.State = ""
        SpouseInfo.Zip = ""
    End Sub
    '-----------------------------------------------------------------------------------------
    Public Sub Reset()

        Dirty = False

        'Initialize the Agent
        AgentInfo.Address1 = ""
        AgentInfo.Address2 = ""
        AgentInfo.City = ""
        AgentInfo.Company = ""
        AgentInfo.DisplayAs = ""
        AgentInfo.EmailAddress = ""
        AgentInfo.FaxNumber = ""
        AgentInfo.FileAs = ""
        AgentInfo.FirstName = ""
        AgentInfo.FullName = ""
        ' Each Reset issues a new Guid instead of keeping the old one, so a record's Id differs
        ' before and after the call.
        AgentInfo.Id = Guid.NewGuid()
        AgentInfo.LastName = ""
        AgentInfo.MiddleName = ""
        AgentInfo.PhoneNumber = ""
        AgentInfo.State = ""
        AgentInfo.Zip = ""
        'Initialize the Client
        ClientInfo.Address1 = ""
        ClientInfo.Address2 = ""
        ClientInfo.City = ""
        ClientInfo.Company = ""
        ' DateTime.MinValue equals the default value a fresh ClientInfo's Birthdate holds, so this
        ' matches the state New leaves behind.
        ClientInfo.Birthdate = DateTime.MinValue
        ClientInfo.DefaultAge = Nothing
        ClientInfo.DefaultApplicationState = ""
        ClientInfo.DefaultRateClass = ""
        ClientInfo.DisplayAs = ""
        ClientInfo.EmailAddress = ""
        ClientInfo.FaxNumber = ""
        ClientInfo.FileAs = ""
        ClientInfo.FirstName = ""
        ClientInfo.FullName = ""
        ClientInfo.Id = Guid.NewGuid()
        ClientInfo.LastName = ""
        ClientInfo.MiddleName = ""
        ClientInfo.PhoneNumber = ""
        ClientInfo.State = ""
        ClientInfo.Zip = ""
        'Initialize the Spouse
        SpouseInfo.Address1 = ""
        SpouseInfo.Address2 = ""
        SpouseInfo.City = ""
        SpouseInfo.Company = ""
        SpouseInfo.DefaultAge = Nothing
        SpouseInfo.DefaultApplicationState = ""
        SpouseInfo.DefaultRateClass = ""
        SpouseInfo.DisplayAs = ""
        SpouseInfo.EmailAddress = ""
        SpouseInfo.FaxNumber = ""
        SpouseInfo.FileAs = ""
        SpouseInfo.FirstName = ""
        SpouseInfo.FullName = ""
        SpouseInfo.Id = Guid.NewGuid()
        SpouseInfo.LastName = ""
        SpouseInfo.MiddleName = ""
        SpouseInfo.PhoneNumber = ""
        SpouseInfo.State = ""
        SpouseInfo.Zip = ""
        SpouseInfo.Birthdate = DateTime.MinValue
    End Sub
    '-----------------------------------------------------------------------------------------
End Class
''' <summary>
''' Plain record of public fields with no constructor; its string fields stay Nothing until
''' assigned, which ClientDocument handles by setting them all to empty strings.
''' </summary>
Public Class AgentInfo
    '-----------------------------------------------------------------------------------------
    Public Id As Guid = Nothing
    Public Company As String
    Public FullName As String
    Public LastName As String
    Public FirstName As String
    Public MiddleName As String
    Public DisplayAs As String
    Public FileAs As String
    Public PhoneNumber As String
    Public FaxNumber As String
    Public EmailAddress As String
    Public Address1 As String
    Public Address2 As String
    Public City As String
    Public State As String
    Public Zip As String
    '-----------------------------------------------------------------------------------------
End Class
''' <summary>
''' Has the same contact fields as AgentInfo plus Birthdate, DefaultAge, DefaultRateClass and
''' DefaultApplicationState.
''' </summary>
Public Class ClientInfo
    '-----------------------------------------------------------------------------------------
    Public Id As Guid = Nothing
    Public Company As String
    Public FullName As String
    Public LastName As String
    Public FirstName As String
    Public MiddleName As String
    Public DisplayAs As String
    Public FileAs As String
    Public PhoneNumber As String
    Public FaxNumber As String
    Public EmailAddress As String
    Public Address1 As String
    Public Address2 As String
    Public City As String
    Public State As String
    Public Zip As String
    Public Birthdate As DateTime
    Public DefaultAge As Int16
    Public DefaultRateClass As String
    Public DefaultApplicationState As String
    '-----------------------------------------------------------------------------------------
End Class
''' <summary>
''' Field for field the same as ClientInfo, but a separate type, so moving values between a client
''' and a spouse record means copying each field.
''' </summary>
Public Class SpouseInfo
    '-----------------------------------------------------------------------------------------
    Public Id As Guid = Nothing
    Public Company As String
    Public FullName As String
    Public LastName As String
    Public FirstName As String
    Public MiddleName As String
    Public DisplayAs As String
    Public FileAs As String
    Public PhoneNumber As String
    Public FaxNumber As String
    Public EmailAddress As String
    Public Address1 As String
    Public Address2 As String
    Public City As String
    Public State As String
    Public Zip As String
    Public Birthdate As DateTime
    Public DefaultAge As Int16
    Public DefaultRateClass As String
    Public DefaultApplicationState As String
    '-----------------------------------------------------------------------------------------
End Class
''' <summary>
''' Holds contact fields without FullName, Birthdate or the default age, rate class and state
''' fields.
''' </summary>
Public Class GroupInfo
    '-----------------------------------------------------------------------------------------
    Public Id As Guid = Nothing
    Public Company As String
    Public LastName As String
    Public FirstName As String
    Public MiddleName As String
    Public DisplayAs As String
    Public FileAs As String
    Public PhoneNumber As String
    Public FaxNumber As String
    Public EmailAddress As String
    Public Address1 As String
    Public Address2 As String
    Public City As String
    Public State As String
    Public Zip As String
    '-----------------------------------------------------------------------------------------
End Class
''' <summary>
''' Has the ClientInfo fields except FullName.
''' </summary>
Public Class CensusMemberInfo
    '-----------------------------------------------------------------------------------------
    Public Id As Guid = Nothing
    Public Company As String
    Public LastName As String
    Public FirstName As String
    Public MiddleName As String
    Public DisplayAs As String
    Public FileAs As String
    Public PhoneNumber As String
    Public FaxNumber As String
    Public EmailAddress As String
    Public Address1 As String
    Public Address2 As String
    Public City As String
    Public State As String
    Public Zip As String
    Public Birthdate As DateTime
    Public DefaultAge As Int16
    Public DefaultRateClass As String
    Public DefaultApplicationState As String
    '-----------------------------------------------------------------------------------------
End Class
''' <summary>
''' Keeps the client and spouse sides of a quote apart: each side has its own Inputs for inputs and
''' for options and its own Outputs for premium, all created with the quote.
''' </summary>
Public Class Quote
    '-----------------------------------------------------------------------------------------
    Public Id As Guid = Nothing
    Public ProductVersion As String
    Public Description As String
    Public CreateDate As DateTime
    Public ModifyDate As DateTime
    Public ClientInputs As New Inputs()
    Public SpouseInputs As New Inputs()
    Public ClientOptions As New Inputs()
    Public SpouseOptions As New Inputs()
    Public ClientPremium As New Outputs()
    Public SpousePremium As New Outputs()
    Public PrintOldRates As Boolean
    '-----------------------------------------------------------------------------------------
    Public Sub New()
        Id = Guid.NewGuid()
        CreateDate = Now
        ModifyDate = CreateDate
        ProductVersion = System.Windows.Forms.Application.ProductVersion
    End Sub
    '-----------------------------------------------------------------------------------------
End Class
''' <summary>
''' Single-sided counterpart of Quote with group inputs, options and premium; it has no Description
''' or PrintOldRates.
''' </summary>
Public Class GroupQuote
    '-----------------------------------------------------------------------------------------
    Public Id As Guid = Nothing
    Public ProductVersion As String
    Public CreateDate As DateTime
    Public ModifyDate As DateTime
    Public GroupInputs As New Inputs()
    Public GroupOptions As New Inputs()
    Public GroupPremium As New Outputs()
    '-----------------------------------------------------------------------------------------
    Public Sub New()
        Id = Guid.NewGuid()
        CreateDate = Now
        ModifyDate = CreateDate
        ProductVersion = System.Windows.Forms.Application.ProductVersion
    End Sub
    '-----------------------------------------------------------------------------------------
End Class
''' <summary>
''' Has no constructor, so its Id keeps the default Guid value until it is assigned.
''' </summary>
Public Class Census
    '-----------------------------------------------------------------------------------------
    Public Id As Guid = Nothing
    Public Description As String
    Public CensusDetail As New CensusDetail()
    Public CensusSummary As New CensusSummary()
    '-----------------------------------------------------------------------------------------
End Class
Public Class CensusSummary
    Public CensusSummaryAges As New CensusSummaryAges()
End Class
Public Class CensusDetail
    Public CensusDetailAges As New CensusDetailAges()
    Public CensusMembers As New CensusMembers()
End Class
''' <summary>
''' Pairs an Id with one member's contact details; it has no constructor, so Id stays at the Guid
''' default until assigned.
''' </summary>
Public Class CensusMember
    '-----------------------------------------------------------------------------------------
    Public Id As Guid = Nothing
    Public CensusMemberInfo As New CensusMemberInfo()
    '-----------------------------------------------------------------------------------------
End Class
''' <summary>
''' One age and the number of census members counted at that age.
''' </summary>
Public Class CensusDetailAge
    Public Age As Int16
    Public Count As Integer
End Class
Public Class CensusSummaryAge
    Public Age As Int16
    Public Count As Integer
End Class
''' <summary>
''' Holds a modal premium and its annualized amount as Decimal, avoiding the rounding error of
''' floating-point types for money.
''' </summary>
Public Class ClientPremium
    Public Modal As Decimal
    Public Annualized As Decimal
End Class
Public Class SpousePremium
    Public Modal As Decimal
    Public Annualized As Decimal
End Class
Public Class GroupPremium
    Public Modal As Decimal
    Public Annualized As Decimal
End Class
''' <summary>
''' Typed wrapper around an ArrayList. Add accepts only Quote, and the list is private, so every
''' stored item is a Quote and the cast in Item cannot fail on type. IsSynchronized reports False,
''' and SyncRoot returns this instance, so callers that lock on SyncRoot lock the collection itself.
''' </summary>
Public Class Quotes
    Implements System.Collections.ICollection
    '-----------------------------------------------------------------------------------------
    Public CollectionName As String
    ''' <summary>
    ''' Private so that Add is the only way in, which keeps the cast in Item valid.
    ''' </summary>
    Private array As New ArrayList()
    '-----------------------------------------------------------------------------------------
    Public Sub CopyTo(ByVal a As System.Array, ByVal index As Integer) Implements System.Collections.ICollection.CopyTo
        ' Passes straight through to ArrayList.CopyTo, so a null target, a negative index or too
        ' little room past index raises the ArrayList exception.
        array.CopyTo(a, index)
    End Sub
    '-----------------------------------------------------------------------------------------
    Public ReadOnly Property Count() As Integer Implements System.Collections.ICollection.Count
        Get
            ' Assigning to the property name sets the value the Get returns.
            Count = array.Count
        End Get
    End Property
    '-----------------------------------------------------------------------------------------
    Public ReadOnly Property SyncRoot() As Object Implements System.Collections.ICollection.SyncRoot
        Get
            SyncRoot = Me
        End Get
    End Property
    '-----------------------------------------------------------------------------------------
    Public ReadOnly Property IsSynchronized() As Boolean Implements System.Collections.ICollection.IsSynchronized
        Get
            IsSynchronized = False
        End Get
    End Property
    '-----------------------------------------------------------------------------------------
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.ICollection.GetEnumerator
        ' This is the ArrayList's own enumerator, so calling Add or RemoveAt during a For Each
        ' makes the next step throw InvalidOperationException.
        Return array.GetEnumerator()
    End Function
    '-----------------------------------------------------------------------------------------
    Public Function Add(ByVal newQuote As Quote) As Integer
        array.Add(newQuote)
        ' Returns the position of the quote just appended: the first Add on an empty list returns
        ' 0, and a third Add returns 2.
        Return array.Count - 1
    End Function
    '-----------------------------------------------------------------------------------------
    Public Sub RemoveAt(ByVal index As Integer)
        ' Later items shift down one place, so indexes from earlier Add calls go stale: removing
        ' index 0 of three quotes moves the quote at 2 to 1. An index outside 0 to Count - 1
        ' raises ArgumentOutOfRangeException.
        array.RemoveAt(index)
    End Sub
    '-----------------------------------------------------------------------------------------
    Public Default ReadOnly Property Item(ByVal index As Integer) As Quote
        Get
            ' An index outside 0 to Count - 1 raises ArgumentOutOfRangeException from the
            ' ArrayList.
            Return CType(array(index), Quote)
        End Get
    End Property
    '-----------------------------------------------------------------------------------------
End Class
''' <summary>
''' Works like Quotes but holds GroupQuote items and has no RemoveAt, so items can be added but not
''' removed through this class.
''' </summary>
Public Class GroupQuotes
    Implements System.Collections.ICollection
    '-----------------------------------------------------------------------------------------
    Public CollectionName As String
    Private array As New ArrayList()
    '-----------------------------------------------------------------------------------------
    Public Sub CopyTo(ByVal a As System.Array, ByVal index As Integer) Implements System.Collections.ICollection.CopyTo
        array.CopyTo(a, index)
    End Sub
    '-----------------------------------------------------------------------------------------
    Public ReadOnly Property Count() As Integer Implements System.Collections.ICollection.Count
        Get
            Count = array.Count
        End Get
    End Property
    '-----------------------------------------------------------------------------------------
    Public ReadOnly Property SyncRoot() As Object Implements System.Collections.ICollection.SyncRoot
        Get
            SyncRoot = Me
        End Get
    End Property
    '-----------------------------------------------------------------------------------------
    Public ReadOnly Property IsSynchronized() As Boolean Implements System.Collections.ICollection.IsSynchronized
        Get
            IsSynchronized = False
        End Get
    End Property
    '-----------------------------------------------------------------------------------------
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.ICollection.GetEnumerator
        Return array.GetEnumerator()
    End Function
    '-----------------------------------------------------------------------------------------
    Public Function Add(ByVal newQuote As GroupQuote) As Integer
        ' Returns the new item's index, which stays valid because nothing here removes items.
        array.Add(newQuote)
        Return array.Count - 1
    End Function
    '-----------------------------------------------------------------------------------------
    Public Default ReadOnly Property Item(ByVal index As Integer) As GroupQuote
        Get
            Return CType(array(index), GroupQuote)
        End Get
    End Property
    '-----------------------------------------------------------------------------------------
End Class
''' <summary>
''' Works like GroupQuotes but holds Census items, also without RemoveAt.
''' </summary>
Public Class Censuses
    Implements System.Collections.ICollection
    '-----------------------------------------------------------------------------------------
    Public CollectionName As String
    Private array As New ArrayList()
    '-----------------------------------------------------------------------------------------
    Public Sub CopyTo(ByVal a As System.Array, ByVal index As Integer) Implements System.Collections.ICollection.CopyTo
        array.CopyTo(a, index)
    End Sub
    '-----------------------------------------------------------------------------------------
    Public ReadOnly Property Count() As Integer Implements System.Collections.ICollection.Count
        Get
            Count = array.Count
        End Get
    End Property
    '-----------------------------------------------------------------------------------------
    Public ReadOnly Property SyncRoot() As Object Implements System.Collections.ICollection.SyncRoot
        Get
            SyncRoot = Me
        End Get
    End Property
    '-----------------------------------------------------------------------------------------
    Public ReadOnly Property IsSynchronized() As Boolean Implements System.Collections.ICollection.IsSynchronized
        Get
            IsSynchronized = False
        End Get
    End Property
    '-----------------------------------------------------------------------------------------
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.ICollection.GetEnumerator
        Return array.GetEnumerator()
    End Function
    '-----------------------------------------------------------------------------------------
    Public Function Add(ByVal newCensus As Census) As Integer
        array.Add(newCensus)
        Return array.Count - 1
    End Function
    '-----------------------------------------------------------------------------------------
    Public Default ReadOnly Property Item(ByVal index As Integer) As Census
        Get
            Return CType(array(index), Census)
        End Get
    End Property
    '-----------------------------------------------------------------------------------------
End Class
