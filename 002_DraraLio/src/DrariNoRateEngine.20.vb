' Holds the per-component results of a rate calculation and lets them be duplicated, cleared and
' tagged with an error code. Outputs keeps one OutputStructure per rating component or total, each
' with a Factor, a Modal and an Annualized Decimal, plus an ErrorMessage whose Code takes an
' ErrorCodeEnum value. Copy takes every one of those values from another Outputs. Reset zeroes
' only the Decimals, and ResetErrorCode separately returns the code to Error_None, so a full clear
' takes both calls. Under XmlSerializer only Modal and the error code reach the XML, because
' Factor and Annualized carry XmlIgnore.
Partial Public Class DrariNoRateEngine
    Partial Public Class Outputs
        ''' <summary>
        ''' Copies each Factor, Modal and Annualized value of o into the matching member of this
        ''' instance, then the error code, so afterwards this instance matches o value for value.
        ''' Every copied item is a Decimal or an enum, both value types, so later changes to o do
        ''' not show through here. If o is Nothing, the first read of o.State throws before anything
        ''' is assigned, leaving this instance unchanged. A member added to Outputs has to be listed
        ''' here and in Reset by hand, or Copy leaves its old value in place.
        ''' </summary>
        Public Sub Copy(ByVal o As Outputs)
            Me.State.Factor = o.State.Factor
            Me.State.Modal = o.State.Modal
            Me.State.Annualized = o.State.Annualized
            Me.Married.Factor = o.Married.Factor
            Me.Married.Modal = o.Married.Modal
            Me.Married.Annualized = o.Married.Annualized
            Me.Group.Factor = o.Group.Factor
            Me.Group.Modal = o.Group.Modal
            Me.Group.Annualized = o.Group.Annualized
            Me.Rateclass.Factor = o.Rateclass.Factor
            Me.Rateclass.Modal = o.Rateclass.Modal
            Me.Rateclass.Annualized = o.Rateclass.Annualized
            Me.Mode.Factor = o.Mode.Factor
            Me.Mode.Modal = o.Mode.Modal
            Me.Mode.Annualized = o.Mode.Annualized
            Me.Benefit.Factor = o.Benefit.Factor
            Me.Benefit.Modal = o.Benefit.Modal
            Me.Benefit.Annualized = o.Benefit.Annualized
            Me.Elim.Factor = o.Elim.Factor
            Me.Elim.Modal = o.Elim.Modal
            Me.Elim.Annualized = o.Elim.Annualized
            Me.Restore.Factor = o.Restore.Factor
            Me.Restore.Modal = o.Restore.Modal
            Me.Restore.Annualized = o.Restore.Annualized
            Me.Ntq.Factor = o.Ntq.Factor
            Me.Ntq.Modal = o.Ntq.Modal
            Me.Ntq.Annualized = o.Ntq.Annualized
            Me.Inflation.Factor = o.Inflation.Factor
            Me.Inflation.Modal = o.Inflation.Modal
            Me.Inflation.Annualized = o.Inflation.Annualized
            Me.ZeroDay.Factor = o.ZeroDay.Factor
            Me.ZeroDay.Modal = o.ZeroDay.Modal
            Me.ZeroDay.Annualized = o.ZeroDay.Annualized
            Me.Sbpn.Factor = o.Sbpn.Factor
            Me.Sbpn.Modal = o.Sbpn.Modal
            Me.Sbpn.Annualized = o.Sbpn.Annualized
            Me.Survive.Factor = o.Survive.Factor
            Me.Survive.Modal = o.Survive.Modal
            Me.Survive.Annualized = o.Survive.Annualized
            Me.Rop.Factor = o.Rop.Factor
            Me.Rop.Modal = o.Rop.Modal
            Me.Rop.Annualized = o.Rop.Annualized
            Me.PayPeriod.Factor = o.PayPeriod.Factor
            Me.PayPeriod.Modal = o.PayPeriod.Modal
            Me.PayPeriod.Annualized = o.PayPeriod.Annualized
            Me.MonthlyHhc.Factor = o.MonthlyHhc.Factor
            Me.MonthlyHhc.Modal = o.MonthlyHhc.Modal
            Me.MonthlyHhc.Annualized = o.MonthlyHhc.Annualized
            Me.Indemnity.Factor = o.Indemnity.Factor
            Me.Indemnity.Modal = o.Indemnity.Modal
            Me.Indemnity.Annualized = o.Indemnity.Annualized
            Me.Security.Factor = o.Security.Factor
            Me.Security.Modal = o.Security.Modal
            Me.Security.Annualized = o.Security.Annualized
            Me.Psb.Factor = o.Psb.Factor
            Me.Psb.Modal = o.Psb.Modal
            Me.Psb.Annualized = o.Psb.Annualized
            Me.Hhc.Factor = o.Hhc.Factor
            Me.Hhc.Modal = o.Hhc.Modal
            Me.Hhc.Annualized = o.Hhc.Annualized
            Me.Alf.Factor = o.Alf.Factor
            Me.Alf.Modal = o.Alf.Modal
            Me.Alf.Annualized = o.Alf.Annualized
            Me.Cash.Factor = o.Cash.Factor
            Me.Cash.Modal = o.Cash.Modal
            Me.Cash.Annualized = o.Cash.Annualized
            Me.Ssb.Factor = o.Ssb.Factor
            Me.Ssb.Modal = o.Ssb.Modal
            Me.Ssb.Annualized = o.Ssb.Annualized
            Me.Injury.Factor = o.Injury.Factor
            Me.Injury.Modal = o.Injury.Modal
            Me.Injury.Annualized = o.Injury.Annualized
            Me.War.Factor = o.War.Factor
            Me.War.Modal = o.War.Modal
            Me.War.Annualized = o.War.Annualized
            Me.Rg.Factor = o.Rg.Factor
            Me.Rg.Modal = o.Rg.Modal
            Me.Rg.Annualized = o.Rg.Annualized
            Me.RgBuiltIn.Factor = o.RgBuiltIn.Factor
            Me.RgBuiltIn.Modal = o.RgBuiltIn.Modal
            Me.RgBuiltIn.Annualized = o.RgBuiltIn.Annualized
            Me.RgBuiltInAdd.Factor = o.RgBuiltInAdd.Factor
            Me.RgBuiltInAdd.Modal = o.RgBuiltInAdd.Modal
            Me.RgBuiltInAdd.Annualized = o.RgBuiltInAdd.Annualized
            Me.Product.Factor = o.Product.Factor
            Me.Product.Modal = o.Product.Modal
            Me.Product.Annualized = o.Product.Annualized
            Me.RgRemove.Factor = o.RgRemove.Factor
            Me.RgRemove.Modal = o.RgRemove.Modal
            Me.RgRemove.Annualized = o.RgRemove.Annualized
            Me.TotalWithoutRg.Factor = o.TotalWithoutRg.Factor
            Me.TotalWithoutRg.Modal = o.TotalWithoutRg.Modal
            Me.TotalWithoutRg.Annualized = o.TotalWithoutRg.Annualized
            ' The order of these assignments has no effect on the result, since each line reads
            ' only from o and writes only to Me, so totals may sit after their components without
            ' depending on them.
            Me.Total.Factor = o.Total.Factor
            Me.Total.Modal = o.Total.Modal
            Me.Total.Annualized = o.Total.Annualized
            Me.InflationAdjustment1.Factor = o.InflationAdjustment1.Factor
            Me.InflationAdjustment1.Modal = o.InflationAdjustment1.Modal
            Me.InflationAdjustment1.Annualized = o.InflationAdjustment1.Annualized
            Me.InflationAdjustment2.Factor = o.InflationAdjustment2.Factor
            Me.InflationAdjustment2.Modal = o.InflationAdjustment2.Modal
            Me.InflationAdjustment2.Annualized = o.InflationAdjustment2.Annualized
            Me.InflationAdjustment3.Factor = o.InflationAdjustment3.Factor
            Me.InflationAdjustment3.Modal = o.InflationAdjustment3.Modal
            Me.InflationAdjustment3.Annualized = o.InflationAdjustment3.Annualized
            Me.InflationAdjustment4.Factor = o.InflationAdjustment4.Factor
            Me.InflationAdjustment4.Modal = o.InflationAdjustment4.Modal
            Me.InflationAdjustment4.Annualized = o.InflationAdjustment4.Annualized
            Me.TotalWithInflationAdjustment.Factor = o.TotalWithInflationAdjustment.Factor
            Me.TotalWithInflationAdjustment.Modal = o.TotalWithInflationAdjustment.Modal
            Me.TotalWithInflationAdjustment.Annualized = o.TotalWithInflationAdjustment.Annualized
            ' The error code travels with the numbers, so a copied result carries the source's
            ' failure state. Reset will not clear it; ResetErrorCode must be called for that.
            Me.ErrorMessage.Code = o.ErrorMessage.Code
        End Sub
        ''' <summary>
        ''' Sets every Decimal that Copy transfers back to zero, covering the same members in the
        ''' same order. ErrorMessage.Code is left as it was. A caller reusing an instance for a new
        ''' quote also calls ResetErrorCode, or an earlier code such as Error_Ntq_Cash (32) stays
        ''' attached to the zeroed figures.
        ''' </summary>
        Public Sub Reset()

            ' New Decimal is the default Decimal, 0D with scale 0. A previous value of 123.45
            ' therefore becomes 0 and formats as "0" rather than "0.00".
            Me.State.Factor = New Decimal
            Me.State.Modal = New Decimal
            Me.State.Annualized = New Decimal
            Me.Married.Factor = New Decimal
            Me.Married.Modal = New Decimal
            Me.Married.Annualized = New Decimal
            Me.Group.Factor = New Decimal
            Me.Group.Modal = New Decimal
            Me.Group.Annualized = New Decimal
            Me.Rateclass.Factor = New Decimal
            Me.Rateclass.Modal = New Decimal
            Me.Rateclass.Annualized = New Decimal
            Me.Mode.Factor = New Decimal
            Me.Mode.Modal = New Decimal
            Me.Mode.Annualized = New Decimal
            Me.Benefit.Factor = New Decimal
            Me.Benefit.Modal = New Decimal
            Me.Benefit.Annualized = New Decimal
            Me.Elim.Factor = New Decimal
            Me.Elim.Modal = New Decimal
            Me.Elim.Annualized = New Decimal
            Me.Restore.Factor = New Decimal
            Me.Restore.Modal = New Decimal
            Me.Restore.Annualized = New Decimal
            Me.Ntq.Factor = New Decimal
            Me.Ntq.Modal = New Decimal
            Me.Ntq.Annualized = New Decimal
            Me.Inflation.Factor = New Decimal
            Me.Inflation.Modal = New Decimal
            Me.Inflation.Annualized = New Decimal
            Me.ZeroDay.Factor = New Decimal
            Me.ZeroDay.Modal = New Decimal
            Me.ZeroDay.Annualized = New Decimal
            Me.Sbpn.Factor = New Decimal
            Me.Sbpn.Modal = New Decimal
            Me.Sbpn.Annualized = New Decimal
            Me.Survive.Factor = New Decimal
            Me.Survive.Modal = New Decimal
            Me.Survive.Annualized = New Decimal
            Me.Rop.Factor = New Decimal
            Me.Rop.Modal = New Decimal
            Me.Rop.Annualized = New Decimal
            Me.PayPeriod.Factor = New Decimal
            Me.PayPeriod.Modal = New Decimal
            Me.PayPeriod.Annualized = New Decimal
            Me.MonthlyHhc.Factor = New Decimal
            Me.MonthlyHhc.Modal = New Decimal
            Me.MonthlyHhc.Annualized = New Decimal
            Me.Indemnity.Factor = New Decimal
            Me.Indemnity.Modal = New Decimal
            Me.Indemnity.Annualized = New Decimal
            Me.Security.Factor = New Decimal
            Me.Security.Modal = New Decimal
            Me.Security.Annualized = New Decimal
            Me.Psb.Factor = New Decimal
            Me.Psb.Modal = New Decimal
            Me.Psb.Annualized = New Decimal
            Me.Hhc.Factor = New Decimal
            Me.Hhc.Modal = New Decimal
            Me.Hhc.Annualized = New Decimal
            Me.Alf.Factor = New Decimal
            Me.Alf.Modal = New Decimal
            Me.Alf.Annualized = New Decimal
            Me.Cash.Factor = New Decimal
            Me.Cash.Modal = New Decimal
            Me.Cash.Annualized = New Decimal
            Me.Ssb.Factor = New Decimal
            Me.Ssb.Modal = New Decimal
            Me.Ssb.Annualized = New Decimal
            Me.Injury.Factor = New Decimal
            Me.Injury.Modal = New Decimal
            Me.Injury.Annualized = New Decimal
            Me.War.Factor = New Decimal
            Me.War.Modal = New Decimal
            Me.War.Annualized = New Decimal
            Me.Rg.Factor = New Decimal
            Me.Rg.Modal = New Decimal
            Me.Rg.Annualized = New Decimal
            Me.RgBuiltIn.Factor = New Decimal
            Me.RgBuiltIn.Modal = New Decimal
            Me.RgBuiltIn.Annualized = New Decimal
            Me.RgBuiltInAdd.Factor = New Decimal
            Me.RgBuiltInAdd.Modal = New Decimal
            Me.RgBuiltInAdd.Annualized = New Decimal
            Me.Product.Factor = New Decimal
            Me.Product.Modal = New Decimal
            Me.Product.Annualized = New Decimal
            Me.RgRemove.Factor = New Decimal
            Me.RgRemove.Modal = New Decimal
            Me.RgRemove.Annualized = New Decimal
            Me.TotalWithoutRg.Factor = New Decimal
            Me.TotalWithoutRg.Modal = New Decimal
            Me.TotalWithoutRg.Annualized = New Decimal
            ' The totals are zeroed like the components, so after Reset a read of Total.Modal
            ' gives 0 rather than the previous quote's figure.
            Me.Total.Factor = New Decimal
            Me.Total.Modal = New Decimal
            Me.Total.Annualized = New Decimal
            Me.InflationAdjustment1.Factor = New Decimal
            Me.InflationAdjustment1.Modal = New Decimal
            Me.InflationAdjustment1.Annualized = New Decimal
            Me.InflationAdjustment2.Factor = New Decimal
            Me.InflationAdjustment2.Modal = New Decimal
            Me.InflationAdjustment2.Annualized = New Decimal
            Me.InflationAdjustment3.Factor = New Decimal
            Me.InflationAdjustment3.Modal = New Decimal
            Me.InflationAdjustment3.Annualized = New Decimal
            Me.InflationAdjustment4.Factor = New Decimal
            Me.InflationAdjustment4.Modal = New Decimal
            Me.InflationAdjustment4.Annualized = New Decimal
            Me.TotalWithInflationAdjustment.Factor = New Decimal
            Me.TotalWithInflationAdjustment.Modal = New Decimal
            Me.TotalWithInflationAdjustment.Annualized = New Decimal

        End Sub
        ''' <summary>
        ''' Clears only the error code and leaves all Decimal results untouched; pair it with Reset
        ''' for a full clear. Error_None is 0, the value an ErrorMessageStructure holds when created
        ''' with default values, so after this call the instance reports no error in the same way.
        ''' </summary>
        Public Sub ResetErrorCode()

            Me.ErrorMessage.Code = ErrorCodeEnum.Error_None

        End Sub
    End Class
    ''' <summary>
    ''' Identifies which rule a quote broke. The numbers are explicit and not contiguous, so a new
    ''' member needs its own explicit number that collides with none listed here. Each member's
    ''' meaning is tied to its number, so renumbering an existing member changes what any saved or
    ''' passed-on numeric code means.
    ''' </summary>
    Public Enum ErrorCodeEnum
        ''' <summary>
        ''' Zero is the default for any ErrorCodeEnum field, so an error code that was never set
        ''' reads as Error_None.
        ''' </summary>
        Error_None = 0
        ''' <summary>
        ''' The numbering jumps from 1 to 4 here; no member has the value 2 or 3.
        ''' </summary>
        Error_Inflation_Ages18to79 = 1
        Error_Married_Security = 4
        Error_Married_Survive = 5
        Error_Married_Ssb = 6
        Error_ClassI_Survive = 7
        Error_ClassI_Ssb = 8
        Error_ClassI_Security = 9
        Error_ClassI_Pay10 = 10
        Error_ClassI_Pay20_Group = 11
        Error_ClassI_Payto65 = 12
        Error_ClassI_Rg = 13
        Error_ClassII_Survive = 14
        Error_ClassII_Ssb = 15
        Error_ClassII_Security = 16
        Error_ClassII_Pay10 = 17
        Error_ClassII_Pay20 = 18
        Error_ClassII_Payto65 = 19
        Error_ClassII_Rg = 20
        Error_Group_PayPeriod = 21
        ''' <summary>
        ''' Values resume at 32 after 21; 22 through 31 belong to no member, so converting one of
        ''' those numbers to this enum yields a value that matches no name.
        ''' </summary>
        Error_Ntq_Cash = 32
        Error_Ntq_Security = 33
        Error_Ntq_Rg = 34
        Error_Survive_Security = 35
        Error_Survive_PayPeriod = 36
        Error_Ssb_Security = 37
        Error_Ssb_RopFullRopLessClaims = 38
        Error_Ssb_BenefitUnlimited = 39
        Error_Ssb_InflationGPO = 40
        Error_GPO_PayPeriod = 41
        Error_Restore_BenefitUnlimited = 42
        Error_Security_Age69 = 43
        Error_RopFullRopLessClaims_Age65 = 44
        Error_PayPeriodPayto65_Age54 = 45
        Error_Injury_Age64 = 46
        Error_RopBeforeAge65_Age65 = 47
        Error_Hhc150_Nhf_200 = 48
        Error_Hhc100_Nhf_300 = 49
        Error_Ssb_Identical = 50
        Error_Survive_Both = 51
        Error_Ssb_Both = 52
        Error_RateclassPreferred_Age70 = 53
        Error_Ssb_BothQuoted = 54
        Error_sAppling_Married = 55
        Error_ApplicationAge = 56
        Error_Survive_BothQuoted = 57
        Error_Hhc300_Nhf_200 = 58
        Error_Hhc200_Nhf_300 = 59
        Error_ClassI_Elim = 60
        Error_ClassII_Elim = 61
        Error_ClassI_Benefit = 62
        Error_ClassII_Benefit = 63
        Error_ClassI_Elim_GA = 64
        Error_ClassII_Elim_GA = 65
        Error_PayPeriod_Nonforfeiture = 66
        Error_Nhf_60_WI = 67
        Error_Rg_RgBuiltIn = 68
        Error_ZeroDay_Elim_60_GA = 69
        Error_ClassI_Zeroday = 70
        Error_ClassII_Zeroday = 71
        Error_State_Not_Available = 72
        Error_Partnership_Qualified = 73
        Error_Partnership_Must_Pick_Inflation = 74
        Error_Partnership_InflationSimple5_Age61Plus = 75
        Error_Partnership_InflationCompound5Years20_Age61Plus = 76
        ''' <summary>
        ''' 77 is skipped between the previous member and this one.
        ''' </summary>
        Error_RopBeforeAge65_Age60_MN = 78
        Error_SD_NhfMdb_100 = 79
        Error_PayPeriod_Nonforfeiture_NJ = 80
        Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_56 = 81
        Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_66 = 82
        Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_61 = 83
        Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_76 = 84
        Error_Nhf_100_CA = 85
        Error_Hhc150_Nhf_200_CA = 86
        Error_Hhc100_Nhf_300_CA = 87
        Error_Shared_Application_Not_Available = 88

    End Enum
    ''' <summary>
    ''' Wraps the error code in its own structure. As a value type its Code defaults to 0, which is
    ''' Error_None, and assigning the structure copies the code instead of sharing it.
    ''' </summary>
    Public Structure ErrorMessageStructure
        Public Code As ErrorCodeEnum
    End Structure
    ''' <summary>
    ''' Holds one component's result as three Decimals. Being a Structure, assigning one
    ''' OutputStructure to another copies all three values rather than sharing them.
    ''' </summary>
    Public Structure OutputStructure
        ''' <summary>
        ''' XmlIgnore keeps Factor out of XmlSerializer output, and on deserialization it stays at
        ''' its default of 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnore()> _
        Public Factor As Decimal
        ''' <summary>
        ''' Modal is the only one of the three written by XmlSerializer. An Outputs serialized to
        ''' XML and read back keeps each Modal but returns Factor and Annualized as 0.
        ''' </summary>
        Public Modal As Decimal
        ''' <summary>
        ''' Annualized is excluded from XML in the same way as Factor. A value of 1200 here is lost
        ''' on an XML round trip and comes back as 0, while Copy still carries it between live
        ''' instances.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnore()> _
        Public Annualized As Decimal
    End Structure

End Class
