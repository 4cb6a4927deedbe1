' Defines the rating options, the input and output records, and one age-indexed factor table used
' by the rate engine. Enums holds one enum per rating option, each numbered explicitly from 0.
' Inputs holds one selection per option plus Age, Units and a PrintOldRates flag, and Copy moves a
' whole selection from one instance to another. Outputs holds a Factor/Modal/Annualized record per
' option plus totals, inflation adjustments and an error code, all reset by its constructor.
' InitRopFactorsFL fills the shared RopFactors array by age offset from START_AGE in column 0 and
' by fixed row index in columns 1 to 3.
Partial Public Class DrariNoRateEngine

#Region "General Table Functions"

#Region "Enums"

    ''' <summary>
    ''' Every enum here gives explicit, contiguous values starting at 0, so a member's number is its
    ''' position in the list, not the quantity in its name; inserting a member in the middle shifts
    ''' the number of every member after it.
    ''' </summary>
    Public Class Enums

        Public Enum Alf
            Percent50 = 0
            Percent60 = 1
            Percent70 = 2
            Percent75 = 3
            Percent80 = 4
            Percent100 = 5
        End Enum

        ''' <summary>
        ''' The stored value is the position, not the years: Years8 is 5 and Unlimited is 6, so
        ''' arithmetic on the number does not yield a benefit length.
        ''' </summary>
        Public Enum Benefit
            Years2 = 0
            Years3 = 1
            Years4 = 2
            Years5 = 3
            Years6 = 4
            Years8 = 5
            Unlimited = 6
        End Enum

        Public Enum Cash
            None = 0
            Yes = 1
        End Enum

        ''' <summary>
        ''' Elim values count positions, not days: Days90 is 5 and Days365 is 8, so any day count
        ''' has to come from the member name or a lookup, never from the integer.
        ''' </summary>
        Public Enum Elim
            Days0 = 0
            Days15 = 1
            Days20 = 2
            Days30 = 3
            Days60 = 4
            Days90 = 5
            Days100 = 6
            Days180 = 7
            Days365 = 8
        End Enum

        Public Enum Group
            None = 0
            Percent5 = 1
            Percent10 = 2
            Percent15 = 3
        End Enum

        ''' <summary>
        ''' Combines a kind and a percentage in one value: 0 to 2 are the Basic options and 3 to 5
        ''' the Professional ones, each trio in the same 50/100/150 order as HhcPercent, so Hhc
        ''' value minus 3 gives the matching HhcPercent for a Professional option.
        ''' </summary>
        Public Enum Hhc
            Basic50 = 0
            Basic100 = 1
            Basic150 = 2
            Professional50 = 3
            Professional100 = 4
            Professional150 = 5
        End Enum

        Public Enum HhcPercent
            Percent50 = 0
            Percent100 = 1
            Percent150 = 2
        End Enum

        Public Enum Indemnity
            None = 0
            NhfOnly = 1
            NhfAlf = 2
            NhfAlfHhc = 3
        End Enum

        ''' <summary>
        ''' Fourteen members numbered 0 to 13; the compound variants are ordered 5, 4.5, 4, 3.5, 3,
        ''' 2.5 by their names, which are used here as they stand.
        ''' </summary>
        Public Enum Inflation
            None = 0
            Gpo = 1
            Simple5 = 2
            Compound5 = 3
            Compound45 = 4
            Compound4 = 5
            Compound35 = 6
            Compound3 = 7
            Compound25 = 8
            Years10Compound5 = 9
            Years20Compound5 = 10
            StepRate5 = 11
            StepRate4 = 12
            StepRate3 = 13
        End Enum

        Public Enum Injury
            None = 0
            Yes = 1
        End Enum

        Public Enum Married
            MarriedTwoInsured = 0
            MarriedOneInsured = 1
            HouseholdTwoInsured = 2
            SingleOneInsured = 3
            HouseholdTwoInsuredMT = 4
            HouseholdOneInsuredMT = 5
        End Enum

        ''' <summary>
        ''' The value is the position of the payment mode, not the number of payments per year:
        ''' Monthly is 3 and Payments52 is 9.
        ''' </summary>
        Public Enum Mode
            Annual = 0
            SemiAnnual = 1
            Quarterly = 2
            Monthly = 3
            Payments9 = 4
            Payments10 = 5
            Payments11 = 6
            Payments24 = 7
            Payments26 = 8
            Payments52 = 9
        End Enum

        Public Enum MonthlyHhc
            None = 0
            Yes = 1
        End Enum

        Public Enum Ntq
            None = 0
            Yes = 1
        End Enum

        Public Enum Partnership
            None = 0
            Yes = 1
        End Enum

        Public Enum PayPeriod
            Lifetime = 0
            Pay10 = 1
            Pay20 = 2
            PayTo65 = 3
        End Enum

        Public Enum Product
            Universal = 0
            PlanA = 1
            PlanB = 2
            WISE = 3
            ASCA = 4
        End Enum

        Public Enum Psb
            None = 0
            Yes = 1
        End Enum

        Public Enum Rateclass
            ClassPreferred = 0
            ClassSelect = 1
            ClassI = 2
            ClassII = 3
        End Enum

        Public Enum Restore
            None = 0
            Yes = 1
        End Enum

        ''' <summary>
        ''' Rg and RgYears share member names but not numbers: Rg.Years5 is 1 while RgYears.Years5
        ''' is 2, because RgYears inserts Years3 at 1, so converting one to the other through its
        ''' integer value changes the year count.
        ''' </summary>
        Public Enum Rg
            None = 0
            Years5 = 1
            Years6 = 2
            Years7 = 3
            Years8 = 4
            Years9 = 5
            Years10 = 6
        End Enum

        ''' <summary>
        ''' Only None, Years3 and Years5 exist here; RgBuiltInAdd separately counts 1 to 5 added
        ''' years with the number equal to the years.
        ''' </summary>
        Public Enum RgBuiltIn
            None = 0
            Years3 = 1
            Years5 = 2
        End Enum

        Public Enum RgBuiltInAdd
            None = 0
            Years1 = 1
            Years2 = 2
            Years3 = 3
            Years4 = 4
            Years5 = 5
        End Enum

        Public Enum RgBuiltInEnabled
            None = 0
            Yes = 1
        End Enum

        ''' <summary>
        ''' Seven year options after None, from Years3 at 1 up to Years10 at 7, skipping Years4.
        ''' </summary>
        Public Enum RgYears
            None = 0
            Years3 = 1
            Years5 = 2
            Years6 = 3
            Years7 = 4
            Years8 = 5
            Years9 = 6
            Years10 = 7
        End Enum

        Public Enum Rop
            None = 0
            Full = 1
            LessClaims = 2
            BeforeAge65 = 3
        End Enum

        Public Enum Sbpn
            None = 0
            Yes = 1
        End Enum

        Public Enum Security
            None = 0
            Yes = 1
        End Enum

        Public Enum Ssb
            None = 0
            Yes = 1
        End Enum

        ''' <summary>
        ''' Fifty-one members, the fifty states plus District_of_Columbia, in alphabetical order
        ''' numbered 0 to 50; multi-word names use underscores, so ToString output needs the
        ''' underscores replaced before display.
        ''' </summary>
        Public Enum State
            Alabama = 0
            Alaska = 1
            Arizona = 2
            Arkansas = 3
            California = 4
            Colorado = 5
            Connecticut = 6
            Delaware = 7
            District_of_Columbia = 8
            Florida = 9
            Georgia = 10
            Hawaii = 11
            Idaho = 12
            Illinois = 13
            Indiana = 14
            Iowa = 15
            Kansas = 16
            Kentucky = 17
            Louisiana = 18
            Maine = 19
            Maryland = 20
            Massachusetts = 21
            Michigan = 22
            Minnesota = 23
            Mississippi = 24
            Missouri = 25
            Montana = 26
            Nebraska = 27
            Nevada = 28
            New_Hampshire = 29
            New_Jersey = 30
            New_Mexico = 31
            New_York = 32
            North_Carolina = 33
            North_Dakota = 34
            Ohio = 35
            Oklahoma = 36
            Oregon = 37
            Pennsylvania = 38
            Rhode_Island = 39
            South_Carolina = 40
            South_Dakota = 41
            Tennessee = 42
            Texas = 43
            Utah = 44
            Vermont = 45
            Virginia = 46
            Washington = 47
            West_Virginia = 48
            Wisconsin = 49
            Wyoming = 50
        End Enum

        Public Enum Survive
            None = 0
            Years7 = 1
            Years8 = 2
            Years10 = 3
        End Enum

        Public Enum War
            None = 0
            Yes = 1
        End Enum

        Public Enum ZeroDay
            None = 0
            Yes = 1
        End Enum

    End Class

#End Region

#Region "Inputs"

    ''' <summary>
    ''' One complete rating request. Every field is a value type, so an instance holds its own
    ''' copies and two Inputs never share state.
    ''' </summary>
    Public Class Inputs
        ''' <summary>
        ''' Age and Units start at 0, so a freshly constructed Inputs still needs both set before it
        ''' describes a real request.
        ''' </summary>
        Public Age As Integer = 0
        Public Units As Decimal = 0
        ''' <summary>
        ''' State is the only option not defaulting to its 0 member: a new Inputs starts at
        ''' California (4), whereas a zero-valued Enums.State, for example from CType(0,
        ''' Enums.State), is Alabama.
        ''' </summary>
        Public State As Enums.State = Enums.State.California
        Public Married As Enums.Married = Enums.Married.MarriedTwoInsured
        Public Group As Enums.Group = Enums.Group.None
        Public Rateclass As Enums.Rateclass = Enums.Rateclass.ClassPreferred
        Public Mode As Enums.Mode = Enums.Mode.Annual
        Public Benefit As Enums.Benefit = Enums.Benefit.Years2
        Public Elim As Enums.Elim = Enums.Elim.Days0
        Public Restore As Enums.Restore = Enums.Restore.None
        Public Ntq As Enums.Ntq = Enums.Ntq.None
        Public Inflation As Enums.Inflation = Enums.Inflation.None
        Public ZeroDay As Enums.ZeroDay = Enums.ZeroDay.None
        Public Sbpn As Enums.Sbpn = Enums.Sbpn.None
        Public Survive As Enums.Survive = Enums.Survive.None
        Public Rop As Enums.Rop = Enums.Rop.None
        Public PayPeriod As Enums.PayPeriod = Enums.PayPeriod.Lifetime
        Public MonthlyHhc As Enums.MonthlyHhc = Enums.MonthlyHhc.None
        Public Indemnity As Enums.Indemnity = Enums.Indemnity.None
        Public Security As Enums.Security = Enums.Security.None
        Public Psb As Enums.Psb = Enums.Psb.None
        Public HhcPercent As Enums.HhcPercent = Enums.HhcPercent.Percent50
        Public Hhc As Enums.Hhc = Enums.Hhc.Basic50
        Public Alf As Enums.Alf = Enums.Alf.Percent50
        Public Cash As Enums.Cash = Enums.Cash.None
        Public Ssb As Enums.Ssb = Enums.Ssb.None
        Public Injury As Enums.Injury = Enums.Injury.None
        Public War As Enums.War = Enums.War.None
        Public RgYears As Enums.RgYears = Enums.RgYears.None
        Public RgBuiltInEnabled As Enums.RgBuiltInEnabled = Enums.RgBuiltInEnabled.None
        Public Rg As Enums.Rg = Enums.Rg.None
        Public RgBuiltIn As Enums.RgBuiltIn = Enums.RgBuiltIn.None
        Public RgBuiltInAdd As Enums.RgBuiltInAdd = Enums.RgBuiltInAdd.None
        Public Product As Enums.Product = Enums.Product.Universal
        Public Partnership As Enums.Partnership = Enums.Partnership.None
        ''' <summary>
        ''' Kept with the other inputs, so Copy carries it across along with the rating options.
        ''' </summary>
        Public PrintOldRates As Boolean = False

        ''' <summary>
        ''' Overwrites all 36 fields of this instance with the values from i, one assignment per
        ''' field in declaration order. Because every field is a value type, later changes to i do
        ''' not show through. Passing Nothing raises a NullReferenceException on the first read. A
        ''' field added to Inputs must also be added here or copies will keep their old value for
        ''' it.
        ''' </summary>
        Public Sub Copy(ByVal i As Inputs)
            Age = i.Age
            Units = i.Units
            State = i.State
            Married = i.Married
            Group = i.Group
            Rateclass = i.Rateclass
            Mode = i.Mode
            Benefit = i.Benefit
            Elim = i.Elim
            Restore = i.Restore
            Ntq = i.Ntq
            Inflation = i.Inflation
            ZeroDay = i.ZeroDay
            Sbpn = i.Sbpn
            Survive = i.Survive
            Rop = i.Rop
            PayPeriod = i.PayPeriod
            MonthlyHhc = i.MonthlyHhc
            Indemnity = i.Indemnity
            Security = i.Security
            Psb = i.Psb
            HhcPercent = i.HhcPercent
            Hhc = i.Hhc
            Alf = i.Alf
            Cash = i.Cash
            Ssb = i.Ssb
            Injury = i.Injury
            War = i.War
            RgYears = i.RgYears
            RgBuiltInEnabled = i.RgBuiltInEnabled
            Rg = i.Rg
            RgBuiltIn = i.RgBuiltIn
            RgBuiltInAdd = i.RgBuiltInAdd
            Product = i.Product
            Partnership = i.Partnership
            PrintOldRates = i.PrintOldRates
        End Sub
    End Class

#End Region

#Region "Outputs"

    Partial Public Class Outputs
        ''' <summary>
        ''' One result record per rating option, in roughly the order of Inputs. Not every input has
        ''' a record: Age, Units, HhcPercent, RgYears, RgBuiltInEnabled, Partnership and
        ''' PrintOldRates have none. RgRemove, the two totals and the four inflation adjustments
        ''' have no matching input. XmlIgnore keeps all of these out of XmlSerializer output.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnore()> Public State As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public Married As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public Group As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public Rateclass As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public Mode As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public Benefit As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public Elim As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public Restore As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public Ntq As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public Inflation As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public ZeroDay As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public Sbpn As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public Survive As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public Rop As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public PayPeriod As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public MonthlyHhc As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public Indemnity As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public Security As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public Psb As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public Hhc As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public Alf As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public Cash As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public Ssb As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public Injury As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public War As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public Rg As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public RgBuiltIn As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public RgBuiltInAdd As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public Product As OutputStructure
        ''' <summary>
        ''' The records from here to TotalWithInflationAdjustment are intermediate results rather
        ''' than option factors, and they are also marked XmlIgnore.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnore()> Public RgRemove As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public TotalWithoutRg As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public InflationAdjustment1 As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public InflationAdjustment2 As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public InflationAdjustment3 As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public InflationAdjustment4 As OutputStructure
        <System.Xml.Serialization.XmlIgnore()> Public TotalWithInflationAdjustment As OutputStructure
        ''' <summary>
        ''' Of the fields in this part of Outputs, only Total and ErrorMessage have no XmlIgnore, so
        ''' they are the only ones XmlSerializer writes from it.
        ''' </summary>
        Public Total As OutputStructure
        Public ErrorMessage As ErrorMessageStructure

        ''' <summary>
        ''' Sets Factor, Modal and Annualized to 0 on every record in turn, including Total and each
        ''' inflation adjustment, so a new Outputs reports zero for any step the engine never
        ''' reaches rather than leftover values. A record added to the class needs its own three
        ''' lines here to be reset the same way.
        ''' </summary>
        Public Sub New()
            State.Factor = 0
            State.Modal = 0
            State.Annualized = 0
            Married.Factor = 0
            Married.Modal = 0
            Married.Annualized = 0
            Group.Factor = 0
            Group.Modal = 0
            Group.Annualized = 0
            Rateclass.Factor = 0
            Rateclass.Modal = 0
            Rateclass.Annualized = 0
            Mode.Factor = 0
            Mode.Modal = 0
            Mode.Annualized = 0
            Benefit.Factor = 0
            Benefit.Modal = 0
            Benefit.Annualized = 0
            Elim.Factor = 0
            Elim.Modal = 0
            Elim.Annualized = 0
            Restore.Factor = 0
            Restore.Modal = 0
            Restore.Annualized = 0
            Ntq.Factor = 0
            Ntq.Modal = 0
            Ntq.Annualized = 0
            Inflation.Factor = 0
            Inflation.Modal = 0
            Inflation.Annualized = 0
            ZeroDay.Factor = 0
            ZeroDay.Modal = 0
            ZeroDay.Annualized = 0
            Sbpn.Factor = 0
            Sbpn.Modal = 0
            Sbpn.Annualized = 0
            Survive.Factor = 0
            Survive.Modal = 0
            Survive.Annualized = 0
            Rop.Factor = 0
            Rop.Modal = 0
            Rop.Annualized = 0
            PayPeriod.Factor = 0
            PayPeriod.Modal = 0
            PayPeriod.Annualized = 0
            MonthlyHhc.Factor = 0
            MonthlyHhc.Modal = 0
            MonthlyHhc.Annualized = 0
            Indemnity.Factor = 0
            Indemnity.Modal = 0
            Indemnity.Annualized = 0
            Security.Factor = 0
            Security.Modal = 0
            Security.Annualized = 0
            Psb.Factor = 0
            Psb.Modal = 0
            Psb.Annualized = 0
            Hhc.Factor = 0
            Hhc.Modal = 0
            Hhc.Annualized = 0
            Alf.Factor = 0
            Alf.Modal = 0
            Alf.Annualized = 0
            Cash.Factor = 0
            Cash.Modal = 0
            Cash.Annualized = 0
            Ssb.Factor = 0
            Ssb.Modal = 0
            Ssb.Annualized = 0
            Injury.Factor = 0
            Injury.Modal = 0
            Injury.Annualized = 0
            War.Factor = 0
            War.Modal = 0
            War.Annualized = 0
            Rg.Factor = 0
            Rg.Modal = 0
            Rg.Annualized = 0
            RgBuiltIn.Factor = 0
            RgBuiltIn.Modal = 0
            RgBuiltIn.Annualized = 0
            RgBuiltInAdd.Factor = 0
            RgBuiltInAdd.Modal = 0
            RgBuiltInAdd.Annualized = 0
            Product.Factor = 0
            Product.Modal = 0
            Product.Annualized = 0
            RgRemove.Factor = 0
            RgRemove.Modal = 0
            RgRemove.Annualized = 0
            TotalWithoutRg.Factor = 0
            TotalWithoutRg.Modal = 0
            TotalWithoutRg.Annualized = 0
            Total.Factor = 0
            Total.Modal = 0
            Total.Annualized = 0
            InflationAdjustment1.Factor = 0
            InflationAdjustment1.Modal = 0
            InflationAdjustment1.Annualized = 0
            InflationAdjustment2.Factor = 0
            InflationAdjustment2.Modal = 0
            InflationAdjustment2.Annualized = 0
            InflationAdjustment3.Factor = 0
            InflationAdjustment3.Modal = 0
            InflationAdjustment3.Annualized = 0
            InflationAdjustment4.Factor = 0
            InflationAdjustment4.Modal = 0
            InflationAdjustment4.Annualized = 0
            TotalWithInflationAdjustment.Factor = 0
            TotalWithInflationAdjustment.Modal = 0
            TotalWithInflationAdjustment.Annualized = 0
            ' Starts with no error; it is reset here along with the totals so that a zero Total
            ' and an Error_None code together mark an instance that has not yet been rated.
            ErrorMessage.Code = ErrorCodeEnum.Error_None
        End Sub

    End Class

#End Region

#End Region

    ''' <summary>
    ''' Fills RopFactors for this table. Column 0 is 1 for every age offset from 0 to FINAL_AGE
    ''' minus START_AGE. Columns 1, 2 and 3 are written explicitly for row indexes 0 to 44, with
    ''' nonzero values only up to row 30. Nothing is read or returned, so callers rely on the array
    ''' holding these values afterwards.
    ''' </summary>
    Private Sub InitRopFactorsFL()
        Dim a As Short
        ' The row is the age minus START_AGE, so the age equal to START_AGE lands in row 0; the
        ' loop covers every age up to FINAL_AGE inclusive.
        For a = START_AGE To FINAL_AGE
            ' A factor of exactly 1 leaves any value it multiplies unchanged, and it applies at
            ' every age in the range.
            RopFactors(a - START_AGE, 0) = 1D
        Next
        ' Column 1 rises with the row, from 1.77 at row 0 to 5.01 at row 30; for example, row 10,
        ' the age START_AGE plus 10, gets 2.01.
        RopFactors(0, 1) = 1.77D
        RopFactors(1, 1) = 1.79D
        RopFactors(2, 1) = 1.81D
        RopFactors(3, 1) = 1.82D
        RopFactors(4, 1) = 1.84D
        RopFactors(5, 1) = 1.86D
        RopFactors(6, 1) = 1.88D
        RopFactors(7, 1) = 1.9D
        RopFactors(8, 1) = 1.93D
        RopFactors(9, 1) = 1.97D
        RopFactors(10, 1) = 2.01D
        RopFactors(11, 1) = 2.05D
        RopFactors(12, 1) = 2.1D
        RopFactors(13, 1) = 2.16D
        RopFactors(14, 1) = 2.23D
        RopFactors(15, 1) = 2.29D
        RopFactors(16, 1) = 2.36D
        RopFactors(17, 1) = 2.43D
        RopFactors(18, 1) = 2.49D
        RopFactors(19, 1) = 2.56D
        RopFactors(20, 1) = 2.65D
        RopFactors(21, 1) = 2.75D
        RopFactors(22, 1) = 2.87D
        RopFactors(23, 1) = 3.01D
        RopFactors(24, 1) = 3.19D
        RopFactors(25, 1) = 3.39D
        RopFactors(26, 1) = 3.63D
        RopFactors(27, 1) = 3.9D
        RopFactors(28, 1) = 4.22D
        RopFactors(29, 1) = 4.59D
        RopFactors(30, 1) = 5.01D
        ' Rows 31 to 44 of column 1 are set to 0 rather than left out, so no value from an earlier
        ' fill of the array survives past row 30; a multiplier of 0 zeroes whatever it is applied
        ' to at those rows.
        RopFactors(31, 1) = 0
        RopFactors(32, 1) = 0
        RopFactors(33, 1) = 0
        RopFactors(34, 1) = 0
        RopFactors(35, 1) = 0
        RopFactors(36, 1) = 0
        RopFactors(37, 1) = 0
        RopFactors(38, 1) = 0
        RopFactors(39, 1) = 0
        RopFactors(40, 1) = 0
        RopFactors(41, 1) = 0
        RopFactors(42, 1) = 0
        RopFactors(43, 1) = 0
        RopFactors(44, 1) = 0
        ' Column 2 follows the same shape as column 1 but lower at every row, from 1.6 at row 0 to
        ' 4.23 at row 30; at row 10 it is 1.77 against 2.01 in column 1.
        RopFactors(0, 2) = 1.6D
        RopFactors(1, 2) = 1.61D
        RopFactors(2, 2) = 1.63D
        RopFactors(3, 2) = 1.63D
        RopFactors(4, 2) = 1.65D
        RopFactors(5, 2) = 1.66D
        RopFactors(6, 2) = 1.67D
        RopFactors(7, 2) = 1.69D
        RopFactors(8, 2) = 1.72D
        RopFactors(9, 2) = 1.74D
        RopFactors(10, 2) = 1.77D
        RopFactors(11, 2) = 1.81D
        RopFactors(12, 2) = 1.85D
        RopFactors(13, 2) = 1.9D
        RopFactors(14, 2) = 1.95D
        RopFactors(15, 2) = 2D
        RopFactors(16, 2) = 2.06D
        RopFactors(17, 2) = 2.11D
        RopFactors(18, 2) = 2.16D
        RopFactors(19, 2) = 2.22D
        RopFactors(20, 2) = 2.29D
        RopFactors(21, 2) = 2.37D
        RopFactors(22, 2) = 2.47D
        RopFactors(23, 2) = 2.59D
        RopFactors(24, 2) = 2.73D
        RopFactors(25, 2) = 2.89D
        RopFactors(26, 2) = 3.09D
        RopFactors(27, 2) = 3.32D
        RopFactors(28, 2) = 3.58D
        RopFactors(29, 2) = 3.89D
        RopFactors(30, 2) = 4.23D
        ' Same zero tail as column 1, covering rows 31 to 44.
        RopFactors(31, 2) = 0
        RopFactors(32, 2) = 0
        RopFactors(33, 2) = 0
        RopFactors(34, 2) = 0
        RopFactors(35, 2) = 0
        RopFactors(36, 2) = 0
        RopFactors(37, 2) = 0
        RopFactors(38, 2) = 0
        RopFactors(39, 2) = 0
        RopFactors(40, 2) = 0
        RopFactors(41, 2) = 0
        RopFactors(42, 2) = 0
        RopFactors(43, 2) = 0
        RopFactors(44, 2) = 0
        ' Column 3 stays close to 1 and falls as the row rises, from 1.078 at row 0, so a premium
        ' multiplied by it at row 0 rises by 7.8 percent.
        RopFactors(0, 3) = 1.078D
        RopFactors(1, 3) = 1.077D
        RopFactors(2, 3) = 1.077D
        RopFactors(3, 3) = 1.077D
        RopFactors(4, 3) = 1.076D
        RopFactors(5, 3) = 1.076D
        RopFactors(6, 3) = 1.075D
        RopFactors(7, 3) = 1.075D
        RopFactors(8, 3) = 1.071D
        RopFactors(9, 3) = 1.066D
        RopFactors(10, 3) = 1.063D
        RopFactors(11, 3) = 1.061D
        RopFactors(12, 3) = 1.059D
        RopFactors(13, 3) = 1.057D
        RopFactors(14, 3) = 1.055D
        RopFactors(15, 3) = 1.053D
        RopFactors(16, 3) = 1.051D
        RopFactors(17, 3) = 1.049D
        RopFactors(18, 3) = 1.047D
        RopFactors(19, 3) = 1.045D
        RopFactors(20, 3) = 1.043D
        RopFactors(21, 3) = 1.04D
        RopFactors(22, 3) = 1.037D
        RopFactors(23, 3) = 1.034D
        RopFactors(24, 3) = 1.031D
        RopFactors(25, 3) = 1.028D
        RopFactors(26, 3) = 1.026D
        RopFactors(27, 3) = 1.024D
        ' The step between rows widens here to 0.008 per row, after steps of 0.002 or 0.003 in the
        ' rows before.
        RopFactors(28, 3) = 1.016D
        RopFactors(29, 3) = 1.008D
        ' Row 30 reaches exactly 1, the last nonzero entry in column 3, so at that row the factor
        ' leaves the value it multiplies unchanged.
        RopFactors(30, 3) = 1D
        ' Rows 31 to 44 of column 3 are zeroed like the other two columns, so all three explicit
        ' columns end their nonzero values at row 30.
        RopFactors(31, 3) = 0
        RopFactors(32, 3) = 0
        RopFactors(33, 3) = 0
        RopFactors(34, 3) = 0
        RopFactors(35, 3) = 0
        RopFactors(36, 3) = 0
        RopFactors(37, 3) = 0
        RopFactors(38, 3) = 0
        RopFactors(39, 3) = 0
        RopFactors(40, 3) = 0
        RopFactors(41, 3) = 0
        RopFactors(42, 3) = 0
        RopFactors(43, 3) = 0
        RopFactors(44, 3) = 0
    End Sub

End Class
