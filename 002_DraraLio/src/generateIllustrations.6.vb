' Answers product-rule questions for an illustration from rating-engine enum values such as state,
' product and rate class. It covers which benefit periods, elimination periods, HHC and ALF
' percentages may be offered, which optional reports may be printed, and which wording a label
' uses. Each list builder returns a new VB Collection filled from smallest to largest, and each
' always holds at least one item. The other helpers are stateless lookups, except that
' canHaveInflationProjectionReport builds on canHaveNon5Inflation and canHaveSimpleInflation.
Option Strict Off
Option Explicit On
Partial Module generateIllustrations
    ''' <summary>
    ''' Returns False for the seven listed states and True for any other value.
    ''' canHaveInflationProjectionReport uses this result.
    ''' </summary>
    Function canHaveNon5Inflation(ByVal state As DrariNoRateEngine.Enums.State) As Boolean
        Select Case state
            Case DrariNoRateEngine.Enums.State.Arizona
                Return False
            Case DrariNoRateEngine.Enums.State.Delaware
                Return False
            Case DrariNoRateEngine.Enums.State.Idaho
                Return False
            Case DrariNoRateEngine.Enums.State.New_Mexico
                Return False
            Case DrariNoRateEngine.Enums.State.Pennsylvania
                Return False
            Case DrariNoRateEngine.Enums.State.Texas
                Return False
            Case DrariNoRateEngine.Enums.State.Wisconsin
                Return False
        End Select
        Return True
    End Function


    ''' <summary>
    ''' Every input gets 2 to 5 years. Rate classes other than ClassI and ClassII also get 6 and 8
    ''' years. For example, ClassI yields four items, and another class with Restore set yields six.
    ''' </summary>
    Function getAvailableMultipliers(ByVal input As DrariNoRateEngine.Inputs) As Collection
        Dim coll As New Collection
        coll.Add(DrariNoRateEngine.Enums.Benefit.Years2)
        coll.Add(DrariNoRateEngine.Enums.Benefit.Years3)
        coll.Add(DrariNoRateEngine.Enums.Benefit.Years4)
        coll.Add(DrariNoRateEngine.Enums.Benefit.Years5)
        If input.Rateclass <> DrariNoRateEngine.Enums.Rateclass.ClassI And input.Rateclass <> DrariNoRateEngine.Enums.Rateclass.ClassII Then
            coll.Add(DrariNoRateEngine.Enums.Benefit.Years6)
            coll.Add(DrariNoRateEngine.Enums.Benefit.Years8)
            ' Unlimited needs both Restore and Ssb to be None; if either option is set, the list
            ' stops at 8 years.
            If input.Restore = DrariNoRateEngine.Enums.Restore.None And input.Ssb = DrariNoRateEngine.Enums.Ssb.None Then
                coll.Add(DrariNoRateEngine.Enums.Benefit.Unlimited)
            End If
        End If
        Return coll
    End Function

    ''' <summary>
    ''' Builds elimination periods from rate class, product and state. Days90 is added on every
    ''' path, so the result is never empty. For example, ClassI in Georgia gives 60 and 90, and
    ''' ClassI elsewhere gives only 90. Another class with PlanB in Ohio gives 0, 30, 60, 90, 180
    ''' and 365, and the same in Florida drops 0 and 365.
    ''' </summary>
    Function getAvailableElims(ByVal input As DrariNoRateEngine.Inputs) As Collection
        Dim coll As New Collection ' return value
        If input.Rateclass <> DrariNoRateEngine.Enums.Rateclass.ClassI And input.Rateclass <> DrariNoRateEngine.Enums.Rateclass.ClassII Then
            ' The empty branch means PlanA never receives Days0; every other product gets it
            ' except in Florida.
            If input.Product = DrariNoRateEngine.Enums.Product.PlanA Then
            Else
                If input.State <> DrariNoRateEngine.Enums.State.Florida Then
                    coll.Add(DrariNoRateEngine.Enums.Elim.Days0)
                End If
            End If
            coll.Add(DrariNoRateEngine.Enums.Elim.Days30)
            coll.Add(DrariNoRateEngine.Enums.Elim.Days60)
        Else
            ' ClassI and ClassII never get Days0 or Days30, and only Georgia adds Days60 for them.
            If input.State = DrariNoRateEngine.Enums.State.Georgia Then
                coll.Add(DrariNoRateEngine.Enums.Elim.Days60)
            End If
        End If
        coll.Add(DrariNoRateEngine.Enums.Elim.Days90)
        ' The longer periods are barred for PlanA and for the five listed states. Where they are
        ' allowed, Florida still keeps Days180 but loses Days365.
        If input.Product <> DrariNoRateEngine.Enums.Product.PlanA And input.State <> DrariNoRateEngine.Enums.State.Kansas And input.State <> DrariNoRateEngine.Enums.State.South_Dakota And input.State <> DrariNoRateEngine.Enums.State.Georgia And input.State <> DrariNoRateEngine.Enums.State.Vermont And input.State <> DrariNoRateEngine.Enums.State.Connecticut Then
            coll.Add(DrariNoRateEngine.Enums.Elim.Days180)
            If input.State <> DrariNoRateEngine.Enums.State.Florida Then
                coll.Add(DrariNoRateEngine.Enums.Elim.Days365)
            End If
        End If

        Return coll
    End Function

    ''' <summary>
    ''' Percent100 is always present. Percent50 is dropped for WISE, ASCA or Rhode Island, and
    ''' Percent150 is dropped for Florida, so a WISE quote in Florida returns only Percent100.
    ''' </summary>
    Function getAvailableHHCs(ByVal input As DrariNoRateEngine.Inputs) As Collection
        Dim coll As New Collection ' return value
        If input.Product <> DrariNoRateEngine.Enums.Product.WISE And input.State <> DrariNoRateEngine.Enums.State.Rhode_Island And input.Product <> DrariNoRateEngine.Enums.Product.ASCA Then
            coll.Add(DrariNoRateEngine.Enums.HhcPercent.Percent50)
        End If
        coll.Add(DrariNoRateEngine.Enums.HhcPercent.Percent100)
        If input.State <> DrariNoRateEngine.Enums.State.Florida Then
            coll.Add(DrariNoRateEngine.Enums.HhcPercent.Percent150)
        End If
        Return coll
    End Function

    ''' <summary>
    ''' Kansas and Maryland get only Percent100 whatever the product. Elsewhere the product picks
    ''' the list, and any product not named falls to Case Else, the only branch that offers
    ''' Percent75.
    ''' </summary>
    Function getAvailableALFs(ByVal input As DrariNoRateEngine.Inputs) As Collection
        Dim coll As New Collection ' return value
        If input.State <> DrariNoRateEngine.Enums.State.Kansas And input.State <> DrariNoRateEngine.Enums.State.Maryland Then
            Select Case input.Product
                Case DrariNoRateEngine.Enums.Product.PlanA
                    coll.Add(DrariNoRateEngine.Enums.Alf.Percent50)
                    coll.Add(DrariNoRateEngine.Enums.Alf.Percent70)
                    coll.Add(DrariNoRateEngine.Enums.Alf.Percent100)
                Case DrariNoRateEngine.Enums.Product.PlanB
                    coll.Add(DrariNoRateEngine.Enums.Alf.Percent50)
                    coll.Add(DrariNoRateEngine.Enums.Alf.Percent60)
                    coll.Add(DrariNoRateEngine.Enums.Alf.Percent70)
                    coll.Add(DrariNoRateEngine.Enums.Alf.Percent80)
                    coll.Add(DrariNoRateEngine.Enums.Alf.Percent100)
                Case DrariNoRateEngine.Enums.Product.WISE
                    coll.Add(DrariNoRateEngine.Enums.Alf.Percent100)
                Case DrariNoRateEngine.Enums.Product.ASCA
                    coll.Add(DrariNoRateEngine.Enums.Alf.Percent100)
                Case Else
                    coll.Add(DrariNoRateEngine.Enums.Alf.Percent50)
                    coll.Add(DrariNoRateEngine.Enums.Alf.Percent60)
                    coll.Add(DrariNoRateEngine.Enums.Alf.Percent70)
                    coll.Add(DrariNoRateEngine.Enums.Alf.Percent75)
                    coll.Add(DrariNoRateEngine.Enums.Alf.Percent80)
                    coll.Add(DrariNoRateEngine.Enums.Alf.Percent100)
            End Select
        Else
            coll.Add(DrariNoRateEngine.Enums.Alf.Percent100)
        End If
        Return coll
    End Function

    ''' <summary>
    ''' California gets its own label; every other state gets the default.
    ''' </summary>
    Function getNursingHomeName(ByVal input As DrariNoRateEngine.Inputs) As String
        If input.State = DrariNoRateEngine.Enums.State.California Then
            Return "Nursing Facility"
        Else
            Return "Nursing Home"
        End If
    End Function

    ''' <summary>
    ''' Wraps the page number in a fixed sentence, e.g. 3 gives "...illustrated on page 3."; the
    ''' number is not checked against any page count.
    ''' </summary>
    Public Function getPageDisclaimer(ByVal quotepagenumber As Integer) As String
        Return "The premiums above are based on the coverage illustrated on page " & quotepagenumber.ToString & "."
    End Function

    ''' <summary>
    ''' Texas and Washington use the "Refund" wording; all other states use "Return".
    ''' </summary>
    Public Function getROPdescription(ByVal state As DrariNoRateEngine.Enums.State) As String
        If state = DrariNoRateEngine.Enums.State.Texas Or state = DrariNoRateEngine.Enums.State.Washington Then
            Return "Refund of Premium"
        Else
            Return "Return of Premium"
        End If
    End Function

    ''' <summary>
    ''' False for the four listed states and True for all others.
    ''' </summary>
    Function hasNtq(ByVal state As DrariNoRateEngine.Enums.State) As Boolean
        If state = DrariNoRateEngine.Enums.State.Kansas Or state = DrariNoRateEngine.Enums.State.Minnesota Or state = DrariNoRateEngine.Enums.State.Washington Or state = DrariNoRateEngine.Enums.State.Florida Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Unlimited is tested first, so it blocks the report in every state. Otherwise the report is
    ''' refused only when both canHaveNon5Inflation and canHaveSimpleInflation return False for the
    ''' state.
    ''' </summary>
    Public Function canHaveInflationProjectionReport(ByVal state As DrariNoRateEngine.Enums.State, ByVal benefit As DrariNoRateEngine.Enums.Benefit) As Boolean
        If benefit = DrariNoRateEngine.Enums.Benefit.Unlimited Then
            Return False
        End If
        If canHaveNon5Inflation(state) = False And canHaveSimpleInflation(state) = False Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' No inflation and Gpo inflation both rule the report out. The second test removes one narrow
    ''' case: Wisconsin, Ntq None, a group other than None, and product WISE or PlanB. Changing any
    ''' one of those conditions brings back True.
    ''' </summary>
    Public Function canHaveBreakEvenReport(ByVal inflation As DrariNoRateEngine.Enums.Inflation, ByVal product As DrariNoRateEngine.Enums.Product, ByVal state As DrariNoRateEngine.Enums.State, ByVal ntq As DrariNoRateEngine.Enums.Ntq, ByVal group As DrariNoRateEngine.Enums.Group) As Boolean
        If inflation = DrariNoRateEngine.Enums.Inflation.None Or inflation = DrariNoRateEngine.Enums.Inflation.Gpo Then
            Return False
        End If
        If state = DrariNoRateEngine.Enums.State.Wisconsin And ntq = DrariNoRateEngine.Enums.Ntq.None And group <> DrariNoRateEngine.Enums.Group.None And (product = DrariNoRateEngine.Enums.Product.WISE Or product = DrariNoRateEngine.Enums.Product.PlanB) Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Uses the same Wisconsin exclusion as canHaveBreakEvenReport but, unlike it, lets Gpo
    ''' inflation through and adds an age limit.
    ''' </summary>
    Public Function canHaveCostOfWaitingReport(ByVal age As Integer, ByVal inflation As DrariNoRateEngine.Enums.Inflation, ByVal product As DrariNoRateEngine.Enums.Product, ByVal state As DrariNoRateEngine.Enums.State, ByVal ntq As DrariNoRateEngine.Enums.Ntq, ByVal group As DrariNoRateEngine.Enums.Group) As Boolean
        If inflation = DrariNoRateEngine.Enums.Inflation.None Then
            Return False
        End If
        If state = DrariNoRateEngine.Enums.State.Wisconsin And ntq = DrariNoRateEngine.Enums.Ntq.None And group <> DrariNoRateEngine.Enums.Group.None And (product = DrariNoRateEngine.Enums.Product.WISE Or product = DrariNoRateEngine.Enums.Product.PlanB) Then
            Return False
        End If
        ' Age 74 still qualifies; 75 and older do not.
        If age >= 75 Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Walks the string one character at a time with 1-based Mid and replaces each underscore with
    ''' a space, e.g. "New_Mexico" becomes "New Mexico". Len returns 0 for Nothing, so Nothing gives
    ''' an empty string.
    ''' </summary>
    Public Function removeUnderscores(ByVal s As String) As String
        Dim newS As String
        Dim j As Integer
        Dim i As Integer
        newS = ""
        j = Len(s)
        For i = 1 To j
            If Mid(s, i, 1) = "_" Then
                newS = newS & " "
            Else
                newS = newS & Mid(s, i, 1)
            End If
        Next i
        Return newS
    End Function

    ''' <summary>
    ''' A blank or whitespace-only name becomes "Client" plus the number with no space, e.g. 2 gives
    ''' "Client2". A non-blank name is returned as given, untrimmed.
    ''' </summary>
    Function getfirstname(ByVal s As String, ByVal whichone As Integer) As String
        If Trim(s) = "" Then
            Return "Client" & whichone
        Else
            Return s
        End If
    End Function

    ''' <summary>
    ''' True unless the state is Connecticut or Massachusetts.
    ''' </summary>
    Public Function doesStateHaveBuiltInCash(ByVal state As DrariNoRateEngine.Enums.State) As Boolean
        Dim out As Boolean = True
        If state = DrariNoRateEngine.Enums.State.Connecticut Or state = DrariNoRateEngine.Enums.State.Massachusetts Then
            out = False
        End If
        Return out
    End Function

    ''' <summary>
    ''' Only the fourteen listed states return True; every other value reaches Case Else and returns
    ''' False.
    ''' </summary>
    Public Function doesStateHasPartnership(ByVal state As DrariNoRateEngine.Enums.State) As Boolean
        Select Case state
            Case DrariNoRateEngine.Enums.State.Arkansas
                Return True
            Case DrariNoRateEngine.Enums.State.Colorado
                Return True
            Case DrariNoRateEngine.Enums.State.Florida
                Return True
            Case DrariNoRateEngine.Enums.State.Idaho
                Return True
            Case DrariNoRateEngine.Enums.State.Kansas
                Return True
            Case DrariNoRateEngine.Enums.State.Minnesota
                Return True
            Case DrariNoRateEngine.Enums.State.Missouri
                Return True
            Case DrariNoRateEngine.Enums.State.Nebraska
                Return True
            Case DrariNoRateEngine.Enums.State.North_Dakota
                Return True
            Case DrariNoRateEngine.Enums.State.Ohio
                Return True
            Case DrariNoRateEngine.Enums.State.Oregon
                Return True
            Case DrariNoRateEngine.Enums.State.Pennsylvania
                Return True
            Case DrariNoRateEngine.Enums.State.South_Dakota
                Return True
            Case DrariNoRateEngine.Enums.State.Virginia
                Return True
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Lifetime maps to the fixed value 999, and each fixed plan maps to its term. PayTo65 counts
    ''' the years left until age 65, e.g. age 45 gives 20; at 65 or older the result is zero or
    ''' negative. A pay period with no Case here returns the Integer default, 0.
    ''' </summary>
    Public Function getYearsToPay(ByVal payperiod As DrariNoRateEngine.Enums.PayPeriod, ByVal age As Integer) As Integer
        Select Case payperiod
            Case DrariNoRateEngine.Enums.PayPeriod.Lifetime
                Return 999
            Case DrariNoRateEngine.Enums.PayPeriod.Pay10
                Return 10
            Case DrariNoRateEngine.Enums.PayPeriod.Pay20
                Return 20
            Case DrariNoRateEngine.Enums.PayPeriod.PayTo65
                Return 65 - age
        End Select
    End Function

    ''' <summary>
    ''' Converts a benefit period to days at 365 per year with no leap days, e.g. Years5 gives 1825.
    ''' Unlimited maps to the fixed value 999999, and a value with no Case returns 0.
    ''' </summary>
    Public Function getmaxdays(ByVal max As DrariNoRateEngine.Enums.Benefit) As Integer
        Select Case max
            Case DrariNoRateEngine.Enums.Benefit.Unlimited
                Return 999999
            Case DrariNoRateEngine.Enums.Benefit.Years2
                Return 2 * 365
            Case DrariNoRateEngine.Enums.Benefit.Years3
                Return 3 * 365
            Case DrariNoRateEngine.Enums.Benefit.Years4
                Return 4 * 365
            Case DrariNoRateEngine.Enums.Benefit.Years5
                Return 5 * 365
            Case DrariNoRateEngine.Enums.Benefit.Years6
                Return 6 * 365
            Case DrariNoRateEngine.Enums.Benefit.Years8
                Return 8 * 365
        End Select
    End Function

End Module
