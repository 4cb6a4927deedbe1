Partial Public Class DrariNoRateEngine
	
	'Used in All States
	''' <summary>
	''' Age tables hold one row per age, indexed by age - START_AGE: age 35 is row 0, age 79 is row
	''' 44, so COUNT_AGE is 45.
	''' </summary>
	
	'Factor Arrays
	
	
	
	'Used by LoadRates, not LookupRates
	Private Sub InitRopFactors()
		
		Dim i As Short
		
		' Column 0 is a flat 1 for every age. Columns 1 to 3 are filled only for rows 0 to 30,
		' which are ages 35 to 65.
		For i = START_AGE To FINAL_AGE
			RopFactors(i - START_AGE, 0) = 1
		Next i
		
		RopFactors(0, 1) = 1.77
		RopFactors(1, 1) = 1.79
		RopFactors(2, 1) = 1.81
		RopFactors(3, 1) = 1.82
		RopFactors(4, 1) = 1.84
		RopFactors(5, 1) = 1.86
		RopFactors(6, 1) = 1.88
		RopFactors(7, 1) = 1.9
		RopFactors(8, 1) = 1.93
		RopFactors(9, 1) = 1.97
		RopFactors(10, 1) = 2.01
		RopFactors(11, 1) = 2.05
		RopFactors(12, 1) = 2.1
		RopFactors(13, 1) = 2.16
		RopFactors(14, 1) = 2.23
		RopFactors(15, 1) = 2.29
		RopFactors(16, 1) = 2.36
		RopFactors(17, 1) = 2.43
		RopFactors(18, 1) = 2.49
		RopFactors(19, 1) = 2.56
		RopFactors(20, 1) = 2.65
		RopFactors(21, 1) = 2.75
		RopFactors(22, 1) = 2.87
		RopFactors(23, 1) = 3.01
		RopFactors(24, 1) = 3.19
		RopFactors(25, 1) = 3.39
		RopFactors(26, 1) = 3.63
		RopFactors(27, 1) = 3.9
		RopFactors(28, 1) = 4.22
		RopFactors(29, 1) = 4.59
		RopFactors(30, 1) = 5.01
		
		' Ages 66 to 79 (rows 31 to 44) get 0 in this column, so any premium multiplied by it
		' becomes 0.
		For i = 66 To FINAL_AGE
			RopFactors(i - START_AGE, 1) = 0
		Next i
		
		RopFactors(0, 2) = 1.6
		RopFactors(1, 2) = 1.61
		RopFactors(2, 2) = 1.63
		RopFactors(3, 2) = 1.63
		RopFactors(4, 2) = 1.65
		RopFactors(5, 2) = 1.66
		RopFactors(6, 2) = 1.67
		RopFactors(7, 2) = 1.69
		RopFactors(8, 2) = 1.72
		RopFactors(9, 2) = 1.74
		RopFactors(10, 2) = 1.77
		RopFactors(11, 2) = 1.81
		RopFactors(12, 2) = 1.85
		RopFactors(13, 2) = 1.9
		RopFactors(14, 2) = 1.95
		RopFactors(15, 2) = 2
		RopFactors(16, 2) = 2.06
		RopFactors(17, 2) = 2.11
		RopFactors(18, 2) = 2.16
		RopFactors(19, 2) = 2.22
		RopFactors(20, 2) = 2.29
		RopFactors(21, 2) = 2.37
		RopFactors(22, 2) = 2.47
		RopFactors(23, 2) = 2.59
		RopFactors(24, 2) = 2.73
		RopFactors(25, 2) = 2.89
		RopFactors(26, 2) = 3.09
		RopFactors(27, 2) = 3.32
		RopFactors(28, 2) = 3.58
		RopFactors(29, 2) = 3.89
		RopFactors(30, 2) = 4.23
		
		For i = 66 To FINAL_AGE
			RopFactors(i - START_AGE, 2) = 0
		Next i
		
		RopFactors(0, 3) = 1.075
		RopFactors(1, 3) = 1.072
		RopFactors(2, 3) = 1.069
		RopFactors(3, 3) = 1.066
		RopFactors(4, 3) = 1.063
		RopFactors(5, 3) = 1.06
		RopFactors(6, 3) = 1.057
		RopFactors(7, 3) = 1.054
		RopFactors(8, 3) = 1.051
		RopFactors(9, 3) = 1.048
		RopFactors(10, 3) = 1.045
		RopFactors(11, 3) = 1.043
		RopFactors(12, 3) = 1.041
		RopFactors(13, 3) = 1.039
		RopFactors(14, 3) = 1.037
		RopFactors(15, 3) = 1.035
		RopFactors(16, 3) = 1.033
		RopFactors(17, 3) = 1.031
		RopFactors(18, 3) = 1.029
		RopFactors(19, 3) = 1.027
		RopFactors(20, 3) = 1.025
		RopFactors(21, 3) = 1.022
		RopFactors(22, 3) = 1.019
		RopFactors(23, 3) = 1.016
		RopFactors(24, 3) = 1.013
		RopFactors(25, 3) = 1.01
		RopFactors(26, 3) = 1.008
		RopFactors(27, 3) = 1.006
		RopFactors(28, 3) = 1.004
		RopFactors(29, 3) = 1.002
		RopFactors(30, 3) = 1
		
		For i = 66 To FINAL_AGE
			RopFactors(i - START_AGE, 3) = 0
		Next i
		
	End Sub
	
	'Used by LoadRates, not LookupRates
	Private Sub InitMarriedFactors()
		
		MarriedFactors(0) = 0.65 'Single Male
		MarriedFactors(1) = 0.85 'Single Female
		MarriedFactors(2) = 0.9 'Married Male
		MarriedFactors(3) = 1 'Married Female
		MarriedFactors(4) = 0.8 'Single Non-Gender
		MarriedFactors(5) = 0.9 'Married Non-Gender
		
	End Sub
	
	'Used by LoadRates, not LookupRates
	Private Sub InitGroupFactors()
		
		GroupFactors(0) = 1 '0%
		GroupFactors(1) = 0.95 '5%
		GroupFactors(2) = 0.9 'Graded
		GroupFactors(3) = 0.85 'CompGr5
		
	End Sub
	
	'Used by LoadRates, not LookupRates
	Private Sub InitRateclassFactors()
		
		RateclassFactors(0) = 0.85 'Preferred
		RateclassFactors(1) = 1 'Standard
		RateclassFactors(2) = 1.25 'Substandard A
		RateclassFactors(3) = 1.5 'Substandard B
		
	End Sub
	
	'Used by LoadRates, not LookupRates
	Private Sub InitModeFactors()
		
		' ModeFactors and ModalFrequencyFactors are matched by index. Factor times frequency is
		' 1.02 for semi-annual (0.51 x 2) and 1.04 for quarterly (0.26 x 4). For indexes 3 to 9 it
		' is 1.08, for example 0.09 x 12 and 0.0415384615384615 x 26.
		ModeFactors(0) = 1 'Annual
		ModeFactors(1) = 0.51 'Semi-Annual
		ModeFactors(2) = 0.26 'Quarterly
		ModeFactors(3) = 0.09 'Monthly
		ModeFactors(4) = 0.12 'Salary
		ModeFactors(5) = 0.108 'EmployerBilled
		' The long decimals are 1.08 divided by the frequency at the same index in
		' ModalFrequencyFactors, for example 1.08 / 11 = 0.0981818...
		ModeFactors(6) = 0.0981818181818182D '10% Downpayment
		ModeFactors(7) = 0.045
		ModeFactors(8) = 0.0415384615384615D '20% Downpmt
		ModeFactors(9) = 0.0207692307692308D 'Payroll Add
		
	End Sub
	
	'Used by LoadRates, not LookupRates
	Private Sub InitElimFactors()
		
		ElimFactors(0) = 1.4 'No Elimination
		ElimFactors(1) = 1.3 'Elim = 365
		ElimFactors(2) = 1.27 'Elim = 180
		ElimFactors(3) = 1.25 'Elim = 120
		ElimFactors(4) = 1.09 'Elim = 90
		ElimFactors(5) = 1 'Elim = 21, 60 and 61 days
		ElimFactors(6) = 0.98 'Elim = 20
		ElimFactors(7) = 0.9 'Elim = 15
		ElimFactors(8) = 0.8 'Elim = 10
		
	End Sub
	
	'Used by LoadRates, not LookupRates
	Private Sub InitRestoreFactors()
		
		RestoreFactors(0) = 1.04 'One Day Restore
		RestoreFactors(1) = 1.03 'Two Day Restore
		RestoreFactors(2) = 1.02 'Three Day Restore
		RestoreFactors(3) = 1.01 'Four Day Restore
		RestoreFactors(4) = 1.01 'Five Day Restore
		RestoreFactors(5) = 1.01 'Down to 60 day Restore
		RestoreFactors(6) = 1 'Full Restore
		
	End Sub
	
	'Used by LoadRates, not LookupRates
	Private Sub InitNtqFactors()
		
		NtqFactors(0) = 1 ''Full NTI
		NtqFactors(1) = 1.15 'NTQ -- WI 59-83 rates
		
	End Sub
	
	'Used by LoadRates, not LookupRates
	Private Sub InitZeroDayFactors()
		
		ZeroDayFactors(0) = 1 'Zr Reduction Standard
		'Zero Reductions	365	180	120	90	60-61	20	15	10
		ZeroDayFactors(1) = 1.02 '30		| 365
		ZeroDayFactors(2) = 1.02 '60		| 180
		ZeroDayFactors(3) = 1.02 '90		| 120
		ZeroDayFactors(4) = 1.06 '180	| 90
		ZeroDayFactors(5) = 1.08 '365		| 60-61
		ZeroDayFactors(6) = 1.09 '				| 365	| 20
		ZeroDayFactors(7) = 1.13 '				| 365	| 180 | 15
		ZeroDayFactors(8) = 1.16 '				| 365	| 180 | 120 | 10
		
	End Sub
	
	'Used by LoadRates, not LookupRates
	Private Sub InitSurviveFactors()
		
		SurviveFactors(0) = 1 '30 Days
		SurviveFactors(1) = 1.18 '60 Days
		SurviveFactors(2) = 1.16 '180 Days
		SurviveFactors(3) = 1.14 '365 Days
		
	End Sub
	
	'Used by LoadRates, not LookupRates
	Private Sub InitMonthlyHhcFactors()
		
		MonthlyHhcFactors(0) = 1 'No
		MonthlyHhcFactors(1) = 1.08
		
	End Sub
	
	'Used by LoadRates, not LookupRates
	Private Sub InitIndemnityFactors()
		
		IndemnityFactors(0) = 1 'NH Factors
		IndemnityFactors(1) = 1.05
		IndemnityFactors(2) = 1.15
		IndemnityFactors(3) = 1.25
		
	End Sub
	
	'Used by LoadRates, not LookupRates
	Private Sub InitSecurityFactors()
		
		SecurityFactors(0) = 1 'No Security Option
		SecurityFactors(1) = 1.6
		
	End Sub
	
	'Used by LoadRates, not LookupRates
	Private Sub InitHhcFactors()
		
		HhcFactors(0) = 0.9 'No HHC
		HhcFactors(1) = 1 'Homehealth Only
		HhcFactors(2) = 1.15
		HhcFactors(3) = 0.918
		HhcFactors(4) = 1.02
		HhcFactors(5) = 1.173
		
	End Sub
	
	'Used by LoadRates, not LookupRates
	Private Sub InitAlfFactors()
		
		AlfFactors(0) = 0.9 'No ALF
		AlfFactors(1) = 0.93
		AlfFactors(2) = 0.96
		AlfFactors(3) = 0.97
		AlfFactors(4) = 0.98
		AlfFactors(5) = 1 'ALF Only
		
	End Sub
	
	'Used by LoadRates, not LookupRates
	Private Sub InitCashFactors()
		
		' These entries are indexed by the Hhc value, so the six entries line up with HhcFactors.
		' Entries 0 to 2 and 3 to 5 hold the same values.
		CashFactors(0) = 1.015 'No Cash Incentive for 20 and 30 Year Benefits
		CashFactors(1) = 1.02
		CashFactors(2) = 1.04
		
		CashFactors(3) = 1.015 'No Cash Incentive for 5,8,10 and 40 Year Benefits
		CashFactors(4) = 1.02
		CashFactors(5) = 1.04
		
	End Sub
	
	'Used by LoadRates, not LookupRates
	Private Sub InitSsbFactors()
		
		' Indexed by the Benefit value. The Ssb choice only switches this factor on or off.
		SsbFactors(0) = 1.16 'With Self Sufficiency Benefit-HM
		SsbFactors(1) = 1.17 'Self Sufficiency Benefit
		SsbFactors(2) = 1.19 'Self Sufficiency Benefit
		SsbFactors(3) = 1.15 'Self Sufficiency Benefit
		SsbFactors(4) = 1.14 'Self Sufficiency Benefit
		SsbFactors(5) = 1.08 'Self Sufficiency Benefit
		SsbFactors(6) = 1 'No Self Sufficiency Benefit
		
	End Sub
	
	'Used by LoadRates, not LookupRates
	Private Sub InitInjuryFactors()
		
		InjuryFactors(0) = 1 'HCF-5, SNH-B
		InjuryFactors(1) = 1.01 'SNH-3 Only
		
	End Sub
	
	'Used by LoadRates, not LookupRates
	Private Sub InitWarFactors()
		
		WarFactors(0) = 1 'No War And Civil Insurrection Benefit
		WarFactors(1) = 1.01
		
	End Sub
	
	'Used by LoadRates, not LookupRates
	Private Sub InitRgFactors()
		
		RgFactors(0) = 1 'Return Of Excess
		RgFactors(1) = 1.05
		RgFactors(2) = 1.06
		RgFactors(3) = 1.09
		RgFactors(4) = 1.11
		RgFactors(5) = 1.13
		RgFactors(6) = 1.15
		
	End Sub
	
	'Used by LoadRates, not LookupRates
	Private Sub InitRgBuiltInFactors()
		
		RgBuiltInFactors(0) = 1 'RG Only
		RgBuiltInFactors(1) = 1.005
		RgBuiltInFactors(2) = 1.015
		
	End Sub
	
	'Used by LoadRates, not LookupRates
	Private Sub InitRgBuiltInAddFactors()
		
		RgBuiltInAddFactors(0) = 1 'RG Built In Add
		RgBuiltInAddFactors(1) = 1.022
		RgBuiltInAddFactors(2) = 1.057
		RgBuiltInAddFactors(3) = 1.081
		RgBuiltInAddFactors(4) = 1.101
		RgBuiltInAddFactors(5) = 1.123
		
	End Sub

	''' <summary>
	''' Must stay index-aligned with ModeFactors.
	''' </summary>
	Private Sub InitModalFrequencyFactors()

		ModalFrequencyFactors(0) = 1.0 'NewFactor
		ModalFrequencyFactors(1) = 2.0
		ModalFrequencyFactors(2) = 4.0
		ModalFrequencyFactors(3) = 12.0
		ModalFrequencyFactors(4) = 9.0
		ModalFrequencyFactors(5) = 10.0
		ModalFrequencyFactors(6) = 11.0
		ModalFrequencyFactors(7) = 24.0 ' 10% Downpayment
		ModalFrequencyFactors(8) = 26.0 '20% Downpmt
		ModalFrequencyFactors(9) = 52 ' Weekly Frequency Addl Admin Fee

	End Sub

	'Original Method Name - InitializeFactor
	Private Sub InitFactors(ByVal state As Enums.State)
		
		' Only InitInflationFactors receives the state, so a different state needs InitFactors to
		' run again to rebuild that table.
		InitBenefitFactors()
		InitInflationFactors(state)
		InitSbpnFactors()
		InitSbpnFactorsMD()
		InitPayPeriodFactors()
		InitNJLimitedPayAdjustmentFactors()
		
		InitRopFactors()
		InitMarriedFactors()
		InitGroupFactors()
		InitRateclassFactors()
		InitModeFactors()
		InitElimFactors()
		InitRestoreFactors()
		InitNtqFactors()
		InitZeroDayFactors()
		InitSurviveFactors()
		InitMonthlyHhcFactors()
		InitIndemnityFactors()
		InitSecurityFactors()
		InitHhcFactors()
		InitAlfFactors()
		InitCashFactors()
		InitSsbFactors()
		InitInjuryFactors()
		InitWarFactors()
		InitRgFactors()
		InitRgBuiltInFactors()
		InitRgBuiltInAddFactors()
		InitModalFrequencyFactors()
		
	End Sub
	
	'Used by LoadRatesFL
	Private Sub InitFactorsFL()
		
		' This fills only these four tables. Every other table keeps whatever it held before.
		InitBenefitFactorsFL()
		InitInflationFactorsFL()
		InitPayPeriodFactorsFL()
		InitRopFactorsFL()
		
	End Sub
	
	'Used by LookupRates
	'  used to be in UoocomboBox - INter-office Mail No.-21 only
	'  It is always populated to 1.  Setup to potentially be changed.
	Private Function getStateFactor(ByVal Value As Enums.State) As Decimal

		Dim temp As Decimal
		temp = 1

		Return temp

	End Function
	
	'Used by LookupRates
	Private Function getMarriedFactor(ByVal Value As Enums.Married) As Decimal
		
		Dim temp As Decimal
		' Every lookup below indexes an array with an enum. The enum's numeric value must match
		' the array position, and a value past the end throws IndexOutOfRangeException.
		temp = MarriedFactors(Value)
		
		Return temp
		
	End Function
	
	'Used by LookupRates
	Private Function getGroupFactor(ByVal Value As Enums.Group) As Decimal
		
		Dim temp As Decimal
		temp = GroupFactors(Value)
		
		Return temp
		
	End Function
	
	'Used by LookupRates
	Private Function getRateclassFactor(ByVal Value As Enums.Rateclass) As Decimal
		
		Dim temp As Decimal
		temp = RateclassFactors(Value)
		
		Return temp
		
	End Function
	
	'Used by LookupRates
	Private Function getModeFactor(ByVal Value As Enums.Mode) As Decimal
		
		Dim temp As Decimal
		temp = ModeFactors(Value)
		
		Return temp
		
	End Function
	
	'Used by LookupRates
	Private Function getBenefitFactor(ByVal ageindex As Integer, ByVal Value As Enums.Benefit) As Decimal
		
		Dim temp As Decimal
		temp = BenefitFactors(ageindex, Value)
		
		Return temp
		
	End Function
	
	'Used by LookupRates
	Private Function getElimFactor(ByVal Value As Enums.Elim) As Decimal
		
		Dim temp As Decimal
		temp = ElimFactors(Value)
		
		Return temp
		
	End Function
	
	'Used by LookupRates
	Private Function getRestoreFactor(ByVal Value As Enums.Restore, ByVal Value2 As Enums.Benefit) As Decimal
		
		Dim temp As Decimal
		
		' Restore only decides whether a factor applies. The factor itself is picked by Benefit,
		' so Benefit values must stay within 0 to 6.
		If Value = Enums.Restore.None Then
			temp = 1
		Else
			temp = RestoreFactors(Value2)
		End If
		
		Return temp
		
	End Function
	
	'Used by LookupRates
	Private Function getNtqFactor(ByVal Value As Enums.Ntq) As Decimal
		
		Dim temp As Decimal
		temp = NtqFactors(Value)
		
		Return temp
		
	End Function
	
	'Used by LookupRates
	Private Function getInflationFactor(ByVal ntq As Enums.Ntq, ByVal group As Enums.Group, ByVal state As Enums.State, ByVal product As Enums.Product, ByVal ageindex As Integer, ByVal Value As Enums.Inflation) As Decimal
		
		' Louisiana compound options are raised 5% and rounded to the penny. This returns early,
		' so the Wisconsin branch never sees Louisiana.
		If state = Enums.State.Louisiana Then
			Select Case Value
				Case Enums.Inflation.Compound25, Enums.Inflation.Compound3, Enums.Inflation.Compound35, Enums.Inflation.Compound4, _
					Enums.Inflation.Compound45, Enums.Inflation.Compound5
					' The D suffix keeps the math in Decimal. A Double literal would make the
					' product a Double and then convert it back.
					Return RoundToPenny(InflationFactors(ageindex, Value) * 1.05D)
			End Select
		End If
		
		'Wisconsin Rounded Normal Rates To The First Decimal
		If state = Enums.State.Wisconsin Then
			Select Case product
				Case Enums.Product.WISE
					' The factor is multiplied by column 1 of the same age row and is not rounded.
					' For example, 2.00 x 1.10 = 2.20. For WISE this applies to every Value,
					' including column 1 itself, which gives its square.
					Return InflationFactors(ageindex, Value) * InflationFactors(ageindex, 1)
				Case Enums.Product.Universal, Enums.Product.PlanB
					' For Universal and PlanB, the column 1 multiplier applies only when the group
					' is Percent5, there is no NTQ, and the option is one of the three 5% compound
					' choices. All other cases fall through to the plain table value.
					If group = Enums.Group.Percent5 Then
						If ntq = Enums.Ntq.None Then
							Select Case Value
								Case Enums.Inflation.Compound5, Enums.Inflation.Years10Compound5, Enums.Inflation.Years20Compound5
									Return InflationFactors(ageindex, Value) * InflationFactors(ageindex, 1)
							End Select
						End If
					End If
			End Select
		End If
		
		Return InflationFactors(ageindex, Value)
		
	End Function
	
	'Used by LookupRates
	Private Function getZeroDayFactor(ByVal StateIndex As Enums.State, ByVal Value As Enums.ZeroDay, ByVal Value2 As Enums.Elim) As Decimal
		
		Dim temp As Decimal
		
		If Value = Enums.ZeroDay.None Then
			temp = 1
		Else
			' For Massachusetts and Connecticut, 0.05 is added rather than multiplied, so 1.06
			' becomes 1.11. Elim.Days0 is left unadjusted.
			If (StateIndex = Enums.State.Massachusetts Or StateIndex = Enums.State.Connecticut) _
				And Value2 <> Enums.Elim.Days0 Then
				' The table is indexed by the Elim value. The ZeroDay value only decides whether
				' any factor applies.
				temp = ZeroDayFactors(Value2) + 0.05D
			Else
				temp = ZeroDayFactors(Value2)
			End If
		End If
		
		Return temp
		
	End Function
	
	'Used by LookupRates
	Private Function getSbpnFactor(ByVal StateIndex As Enums.State, ByVal AgeIndex As Integer, ByVal Value As Enums.Sbpn) As Decimal
		
		Dim temp As Decimal
		
		' Maryland reads its own table. Both tables must be sized to the same age rows and Sbpn
		' columns.
		If StateIndex = Enums.State.Maryland Then
			temp = SbpnFactorsMD(AgeIndex, Value)
		Else
			temp = SbpnFactors(AgeIndex, Value)
		End If
		Return temp
		
	End Function

	'Used by LookupRates
	Private Function getSurviveFactor(ByVal Value As Enums.Survive) As Decimal

		Dim temp As Decimal

		temp = SurviveFactors(Value)

		Return temp

	End Function
	
	'Used by LookupRates
	Private Function getRopFactor(ByVal AgeIndex As Integer, ByVal Value As Enums.Rop) As Decimal
		
		Dim temp As Decimal
		temp = RopFactors(AgeIndex, Value)
		
		Return temp
		
	End Function
	
	'Used by LookupRates
	'On 20071207 the Texas' factor was changed from 1.1 to 1.05
	'Not use Decimal.Round anymore. Use RoundToPenny(number) instead.
	Private Function getPayPeriodFactor(ByVal state As Enums.State, ByVal AgeIndex As Integer, ByVal Value As Enums.PayPeriod) As Decimal
		
		' Texas raises only Pay10, by 5%, rounded to the penny. It returns before the New Jersey
		' check.
		If state = Enums.State.Texas Then
			Select Case Value
				Case Enums.PayPeriod.Pay10
					Return RoundToPenny(PayPeriodFactors(AgeIndex, Value) * 1.05D)
			End Select
		End If
		
		If state = Enums.State.New_Jersey Then
			Select Case Value
				Case Enums.PayPeriod.Pay10, Enums.PayPeriod.Pay20, Enums.PayPeriod.PayTo65
					' The New Jersey adjustment is per age, so NJLimitedPayAdjustmentFactors needs
					' one entry per age row.
					Return RoundToPenny(PayPeriodFactors(AgeIndex, Value) * NJLimitedPayAdjustmentFactors(AgeIndex))
			End Select
		End If
		
		Return PayPeriodFactors(AgeIndex, Value)
		
	End Function
	
	'Used by LookupRates
	'For Firmwide Compliance movement, the only factor affecting rate in CA Periodic rate file changing.
	'Monthly HH Care % Benefit, the affected plans are E5, E7, E8, HM, IA, IC, SN, SH.
	'In short, in CA, whenever monthly HH Care % Benefit(HHC) is yes, it is 1.1. 
	Private Function getMonthlyHhcFactor(ByVal state As Enums.State, ByVal Value As Enums.MonthlyHhc) As Decimal
		
		Select Case state
			' California ignores MonthlyHhcFactors and returns fixed values. A change to that
			' table's index 1 has no effect here.
			Case Enums.State.California
				If Value = Enums.MonthlyHhc.Yes Then
					Return 1.1
				Else
					Return 1
				End If
			Case Else
				Return MonthlyHhcFactors(Value)
		End Select
		
	End Function
	
	'Used by LookupRates
	Private Function getIndemnityFactor(ByVal state As Enums.State, ByVal Value As Enums.Indemnity) As Decimal
		
		'Note: Run does not return if Value is set to NhfOnly and benefitType is Hm.
		If state = Enums.State.Oregon Then
			' Oregon uses fixed values that are each 0.01 above the table for the three paid
			' options (1.05 becomes 1.06). Any other Indemnity value in Oregon falls through to
			' the table.
			Select Case Value
				Case Enums.Indemnity.None
					Return 1
				Case Enums.Indemnity.NhfOnly
					Return 1.06
				Case Enums.Indemnity.NhfAlf
					Return 1.16
				Case Enums.Indemnity.NhfAlfHhc
					Return 1.26
			End Select
		End If
		
		Return IndemnityFactors(Value)
		
	End Function
	
	'Used by LookupRates
	Private Function getSecurityFactor(ByVal Value As Enums.Security) As Decimal
		
		Dim temp As Decimal
		temp = SecurityFactors(Value)
		
		Return temp
		
	End Function
	
	'Used by LookupRates
	Private Function getHhcFactor(ByVal Value As Enums.Hhc) As Decimal
		
		Dim temp As Decimal
		temp = HhcFactors(Value)
		
		Return temp
		
	End Function
	
	'Used by LookupRates
	Private Function getAlfFactor(ByVal Value As Enums.Alf) As Decimal
		
		Dim temp As Decimal
		temp = AlfFactors(Value)
		
		Return temp
		
	End Function
	
	'Used by LookupRates
	Private Function getCashFactor(ByVal StateIndex As Enums.State, ByVal Value As Enums.Cash, ByVal Value2 As Enums.Hhc) As Decimal
		
		Dim temp As Decimal
		
		If Value = Enums.Cash.None Then
			temp = 1
		Else
			' Connecticut and Massachusetts add a flat 0.07 to the table value, so 1.02 becomes
			' 1.09. This is not a 7% multiplier.
			Select Case StateIndex
				Case Enums.State.Connecticut
					' The table is indexed by the Hhc value. The Cash value only decides whether a
					' factor applies.
					temp = CashFactors(Value2) + 0.07D
				Case Enums.State.Massachusetts
					'Callback-17396: Factor increasing by 7% for Massachusetts
					temp = CashFactors(Value2) + 0.07D
				Case Else
					temp = CashFactors(Value2)
			End Select
		End If
		
		Return temp
		
	End Function
	
	'Used by LookupRates
	Private Function getSsbFactor(ByVal Value As Enums.Ssb, ByVal Value2 As Enums.Benefit) As Decimal
		
		Dim temp As Decimal
		
		If Value = Enums.Ssb.None Then
			temp = 1
		Else
			' The table is indexed by Benefit, so Benefit values must stay within 0 to 6.
			temp = SsbFactors(Value2)
		End If
		
		Return temp
		
	End Function
	
	'Used by LookupRates
	Private Function getInjuryFactor(ByVal Value As Enums.Injury) As Decimal
		
		Dim temp As Decimal
		temp = InjuryFactors(Value)
		
		Return temp
		
	End Function
	
	'Used by LookupRates
	Private Function getWarFactor(ByVal Value As Enums.War) As Decimal
		
		Dim temp As Decimal
		temp = WarFactors(Value)
		
		Return temp
		
	End Function
	
	'Used by LookupRates
	Private Function getRgFactor(ByVal Value As Enums.Rg) As Decimal
		
		Dim temp As Decimal
		temp = RgFactors(Value)
		
		Return temp
		
	End Function
	
	'Used by LookupRates
	Private Function getRgBuiltInFactor(ByVal Value As Enums.RgBuiltIn) As Decimal
		
		Dim temp As Decimal
		temp = RgBuiltInFactors(Value)
		
		Return temp
		
	End Function
	
	'Used by LookupRates
	Private Function getRgBuiltInAddFactor(ByVal Value As Enums.RgBuiltInAdd) As Decimal
		
		Dim temp As Decimal
		temp = RgBuiltInAddFactors(Value)
		
		Return temp
		
	End Function
	
	
End Class
