' Checks, for eight states, whether a partnership choice agrees with the applicant's age and
' inflation option, and returns an ErrorCodeEnum. Each function acts only when the Inputs' State
' matches its own state and Ntq is None; otherwise it returns Error_None, so running all of them
' on the same Inputs lets only the matching state's rules fail. Within a function, a Yes choice is
' tested for an inflation option not allowed at that age or for a missing inflation pick. A None
' choice is tested for being already eligible, which yields Error_Partnership_Qualified. The first
' error found is returned; otherwise Error_None.
Option Strict On
Option Explicit On


Partial Public Class DrariNoRateEngine

#Region "Verify Partnership"
    ''' <summary>
    ''' Oregon rules. With Yes under 76, compound options from 5 down to 3 percent pass and
    ''' Compound25 always fails. Simple5 needs age 61, Years20Compound5 needs 56 and
    ''' Years10Compound5 needs 66. None, Gpo or any other option asks for an inflation pick. With
    ''' None, the same age floors decide when the applicant already qualifies. Example: Yes, age 60,
    ''' Simple5 returns the below-61 error; at 61 it returns Error_None.
    ''' </summary>
    Private Function VerifyOregonPartnership(ByVal i As Inputs) As ErrorCodeEnum
        ' And evaluates both comparisons rather than short-circuiting, which is harmless for plain
        ' enum tests. Any other state, or an Ntq other than None, goes straight to the final
        ' Error_None.
        If i.State = Enums.State.Oregon And i.Ntq = Enums.Ntq.None Then
            ' Yes checked against valid age & inflation
            If i.Partnership = Enums.Partnership.Yes AndAlso i.Age < 76 Then
                ' VB Select Case does not fall through, so each empty Case below ends the match
                ' with no error: those compound options are accepted at any age under 76.
                Select Case i.Inflation
                    Case Enums.Inflation.Compound5
                    Case Enums.Inflation.Compound45
                    Case Enums.Inflation.Compound4
                    Case Enums.Inflation.Compound35
                    Case Enums.Inflation.Compound3
                    Case Enums.Inflation.Compound25
                        ' The outer guard already keeps age below 76, so Compound25 with Yes
                        ' returns this error whenever it gets here.
                        If i.Age < 76 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_76
                    Case Enums.Inflation.Simple5
                        ' Simple5 is allowed from 61: age 60 fails, 61 passes.
                        If i.Age < 61 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_61
                    Case Enums.Inflation.Years20Compound5
                        ' Years20Compound5 has the lowest floor here: age 55 fails, 56 passes.
                        If i.Age < 56 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_56
                    Case Enums.Inflation.Years10Compound5
                        If i.Age < 66 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_66
                    ' None and Gpo are treated the same as any unlisted option: each asks for an
                    ' inflation choice when age is under 76.
                    Case Enums.Inflation.None, Enums.Inflation.Gpo
                        If i.Age < 76 Then Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                    Case Else  ' Do not need to check for Gpo on Partnership
                        If i.Age < 76 Then Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                End Select
            End If

            ' No qualified
            If i.Partnership = Enums.Partnership.None Then
                ' Age 76 or above with no partnership counts as qualified before inflation is
                ' examined, so the later >= 76 tests in this block never fire. Yes at 76 or above
                ' skips both blocks and returns Error_None.
                If i.Age >= 76 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                ' There is no Case Else here, so an option not listed below leaves this block with
                ' no error.
                Select Case i.Inflation
                    ' These compound options qualify at any age under 76, so choosing None with
                    ' them always fails.
                    Case Enums.Inflation.Compound5, Enums.Inflation.Compound45, Enums.Inflation.Compound4, Enums.Inflation.Compound35, Enums.Inflation.Compound3
                        Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Compound25
                        If i.Age >= 76 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Simple5
                        ' This mirrors the Yes floor: None with Simple5 at age 61 returns
                        ' Qualified, while at 60 it returns Error_None.
                        If i.Age >= 61 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Years10Compound5
                        If i.Age >= 66 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Years20Compound5
                        If i.Age >= 56 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.None, Enums.Inflation.Gpo
                        If i.Age >= 76 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                End Select
            End If
        End If

        ' Reached when no rule matched, including Partnership values other than Yes and None.
        Return ErrorCodeEnum.Error_None

    End Function

    ''' <summary>
    ''' Pennsylvania names only Compound5, Years20Compound5 and Simple5. Under Yes, Compound5
    ''' passes, Years20Compound5 always fails and Simple5 needs 61. Every other option, including
    ''' the other compound rates, lands in Case Else and asks for an inflation pick. Under None,
    ''' Compound5 qualifies at any age and Simple5 qualifies from 61.
    ''' </summary>
    Private Function VerifyPennsylvaniaPartnership(ByVal i As Inputs) As ErrorCodeEnum
        If i.State = Enums.State.Pennsylvania And i.Ntq = Enums.Ntq.None Then
            ' Yes checked against valid age & inflation
            If i.Partnership = Enums.Partnership.Yes AndAlso i.Age < 76 Then
                ' Compound45, Compound4, Compound35, Compound3, Compound25 and Years10Compound5
                ' are not listed, so with Yes they reach Case Else and return
                ' Error_Partnership_Must_Pick_Inflation.
                Select Case i.Inflation
                    Case Enums.Inflation.Compound5
                    Case Enums.Inflation.Years20Compound5
                        ' With age already below 76, Years20Compound5 under Yes always returns
                        ' this error.
                        If i.Age < 76 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_76
                    Case Enums.Inflation.Simple5
                        If i.Age < 61 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_61
                    Case Enums.Inflation.None, Enums.Inflation.Gpo
                        If i.Age < 76 Then Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                    Case Else  ' Do not need to check for Gpo on Partnership
                        If i.Age < 76 Then Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                End Select
            End If

            ' No qualified
            If i.Partnership = Enums.Partnership.None Then
                ' Same early exit as the other states: age 76 or more with None is reported as
                ' qualified regardless of inflation.
                If i.Age >= 76 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                ' Options not listed here, such as the lower compound rates, give Error_None with
                ' None under 76.
                Select Case i.Inflation
                    Case Enums.Inflation.Compound5
                        Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Years20Compound5
                        If i.Age >= 76 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Simple5
                        ' Example: None, Simple5, age 65 returns Qualified; age 60 returns
                        ' Error_None.
                        If i.Age >= 61 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.None, Enums.Inflation.Gpo
                        If i.Age >= 76 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                End Select
            End If
        End If

        ' Reached when the state or Ntq does not match, or no rule fired.
        Return ErrorCodeEnum.Error_None

    End Function

    ''' <summary>
    ''' Kansas rules. With Yes, all six compound rates pass below 76, Simple5 needs 61,
    ''' Years20Compound5 needs 56 and Years10Compound5 needs 66. Example: Yes, age 55,
    ''' Years20Compound5 returns the below-56 error; at 56 it passes. With None, any compound rate
    ''' qualifies, and the other options qualify at those same floors.
    ''' </summary>
    Private Function VerifyKansasPartnership(ByVal i As Inputs) As ErrorCodeEnum
        If i.State = Enums.State.Kansas And i.Ntq = Enums.Ntq.None Then
            ' Yes checked against valid age & inflation
            If i.Partnership = Enums.Partnership.Yes AndAlso i.Age < 76 Then
                ' The six compound cases are empty and end the match without an error, because VB
                ' Select Case has no fall-through.
                Select Case i.Inflation
                    Case Enums.Inflation.Compound5
                    Case Enums.Inflation.Compound45
                    Case Enums.Inflation.Compound4
                    Case Enums.Inflation.Compound35
                    Case Enums.Inflation.Compound3
                    Case Enums.Inflation.Compound25
                    ' Only Simple5 reaches this test; the empty Compound25 case above does not
                    ' share it.
                    Case Enums.Inflation.Simple5
                        If i.Age < 61 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_61
                    Case Enums.Inflation.Years20Compound5
                        If i.Age < 56 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_56
                    Case Enums.Inflation.Years10Compound5
                        If i.Age < 66 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_66
                    Case Enums.Inflation.None, Enums.Inflation.Gpo
                        If i.Age < 76 Then Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                    Case Else  ' Do not need to check for Gpo on Partnership
                        If i.Age < 76 Then Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                End Select
            End If

            ' No qualified
            If i.Partnership = Enums.Partnership.None Then
                ' Age 76 or above with None returns here first, so the >= 76 test for None and Gpo
                ' further down cannot fire.
                If i.Age >= 76 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                Select Case i.Inflation
                    ' None with any compound rate always qualifies, whatever the age.
                    Case Enums.Inflation.Compound5, Enums.Inflation.Compound45, Enums.Inflation.Compound4, Enums.Inflation.Compound35, Enums.Inflation.Compound3, Enums.Inflation.Compound25
                        Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Simple5
                        If i.Age >= 61 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Years10Compound5
                        ' Example: None, Years10Compound5, age 66 returns Qualified; age 65
                        ' returns Error_None.
                        If i.Age >= 66 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Years20Compound5
                        If i.Age >= 56 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.None, Enums.Inflation.Gpo
                        If i.Age >= 76 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                End Select
            End If
        End If

        ' Also reached for Yes at age 76 or above, because both blocks are skipped.
        Return ErrorCodeEnum.Error_None

    End Function

    ''' <summary>
    ''' North Dakota applies the same table as the Kansas function: compound rates pass under Yes,
    ''' with floors of 61, 56 and 66 for Simple5, Years20Compound5 and Years10Compound5. A change
    ''' meant for several states has to be made in each copy.
    ''' </summary>
    Private Function VerifyNorthDakotaPartnership(ByVal i As Inputs) As ErrorCodeEnum
        If i.State = Enums.State.North_Dakota And i.Ntq = Enums.Ntq.None Then
            ' Yes checked against valid age & inflation
            If i.Partnership = Enums.Partnership.Yes AndAlso i.Age < 76 Then
                ' The empty compound cases accept those options for Yes at any age under 76.
                Select Case i.Inflation
                    Case Enums.Inflation.Compound5
                    Case Enums.Inflation.Compound45
                    Case Enums.Inflation.Compound4
                    Case Enums.Inflation.Compound35
                    Case Enums.Inflation.Compound3
                    Case Enums.Inflation.Compound25
                    Case Enums.Inflation.Simple5
                        If i.Age < 61 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_61
                    Case Enums.Inflation.Years20Compound5
                        If i.Age < 56 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_56
                    Case Enums.Inflation.Years10Compound5
                        If i.Age < 66 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_66
                    ' None or Gpo under Yes, like any unlisted option, requires an inflation pick.
                    Case Enums.Inflation.None, Enums.Inflation.Gpo
                        If i.Age < 76 Then Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                    Case Else  ' Do not need to check for Gpo on Partnership
                        If i.Age < 76 Then Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                End Select
            End If

            ' No qualified
            If i.Partnership = Enums.Partnership.None Then
                ' With None, age 76 or above qualifies before inflation is examined.
                If i.Age >= 76 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                Select Case i.Inflation
                    ' Any compound rate with None qualifies at every age.
                    Case Enums.Inflation.Compound5, Enums.Inflation.Compound45, Enums.Inflation.Compound4, Enums.Inflation.Compound35, Enums.Inflation.Compound3, Enums.Inflation.Compound25
                        Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Simple5
                        If i.Age >= 61 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Years10Compound5
                        If i.Age >= 66 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Years20Compound5
                        If i.Age >= 56 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.None, Enums.Inflation.Gpo
                        If i.Age >= 76 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                End Select
            End If
        End If

        ' No rule matched, or the inputs belong to another state or have Ntq set.
        Return ErrorCodeEnum.Error_None

    End Function

    ''' <summary>
    ''' Virginia differs from most states: Compound25 and Years20Compound5 share Simple5's floor of
    ''' 61, and Years10Compound5 keeps 66. Compound5 through Compound3 pass under Yes at any age
    ''' below 76. The None branch applies the same floors to decide when the applicant already
    ''' qualifies.
    ''' </summary>
    Private Function VerifyVirginiaPartnership(ByVal i As Inputs) As ErrorCodeEnum
        If i.State = Enums.State.Virginia And i.Ntq = Enums.Ntq.None Then
            ' Yes checked against valid age & inflation
            If i.Partnership = Enums.Partnership.Yes AndAlso i.Age < 76 Then
                Select Case i.Inflation
                    Case Enums.Inflation.Compound5
                    Case Enums.Inflation.Compound45
                    Case Enums.Inflation.Compound4
                    Case Enums.Inflation.Compound35
                    Case Enums.Inflation.Compound3
                    Case Enums.Inflation.Compound25
                        ' Only Compound25 reaches this test, because the compound cases above are
                        ' empty and do not fall through. Example: Compound25 at age 60 returns the
                        ' below-61 error; at 61 it passes.
                        If i.Age < 61 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_61
                    Case Enums.Inflation.Simple5
                        If i.Age < 61 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_61
                    Case Enums.Inflation.Years20Compound5
                        ' Years20Compound5 uses 61 here instead of the 56 used by most other
                        ' states: age 58 fails.
                        If i.Age < 61 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_61
                    Case Enums.Inflation.Years10Compound5
                        ' Years10Compound5 needs 66: age 65 fails, 66 passes.
                        If i.Age < 66 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_66
                    Case Enums.Inflation.None, Enums.Inflation.Gpo
                        If i.Age < 76 Then Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                    Case Else  ' Do not need to check for Gpo on Partnership
                        If i.Age < 76 Then Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                End Select
            End If

            ' No qualified
            If i.Partnership = Enums.Partnership.None Then
                ' Age 76 or above with None returns Qualified at once, so the None and Gpo test
                ' further down never fires.
                If i.Age >= 76 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                Select Case i.Inflation
                    ' Compound25 is left out of this list, so it is age-checked below rather than
                    ' always qualifying.
                    Case Enums.Inflation.Compound5, Enums.Inflation.Compound45, Enums.Inflation.Compound4, Enums.Inflation.Compound35, Enums.Inflation.Compound3
                        Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Compound25
                        ' Example: None, Compound25, age 61 returns Qualified; age 60 returns
                        ' Error_None.
                        If i.Age >= 61 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Simple5
                        If i.Age >= 61 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Years20Compound5
                        If i.Age >= 61 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Years10Compound5
                        ' None with Years10Compound5 qualifies from 66.
                        If i.Age >= 66 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.None, Enums.Inflation.Gpo
                        If i.Age >= 76 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                End Select
            End If
        End If

        ' Reached for other states, for Ntq not None, or when no rule fired.
        Return ErrorCodeEnum.Error_None

    End Function

    ''' <summary>
    ''' Nebraska uses the same table as Kansas: under Yes, compound rates pass and Simple5,
    ''' Years20Compound5 and Years10Compound5 need ages 61, 56 and 66. Under None, compound rates
    ''' always qualify, and the others qualify at those floors.
    ''' </summary>
    Private Function VerifyNebraskaPartnership(ByVal i As Inputs) As ErrorCodeEnum
        If i.State = Enums.State.Nebraska And i.Ntq = Enums.Ntq.None Then
            ' Yes checked against valid age & inflation
            If i.Partnership = Enums.Partnership.Yes AndAlso i.Age < 76 Then
                ' The empty compound cases end the match without error.
                Select Case i.Inflation
                    Case Enums.Inflation.Compound5
                    Case Enums.Inflation.Compound45
                    Case Enums.Inflation.Compound4
                    Case Enums.Inflation.Compound35
                    Case Enums.Inflation.Compound3
                    Case Enums.Inflation.Compound25
                    Case Enums.Inflation.Simple5
                        If i.Age < 61 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_61
                    Case Enums.Inflation.Years20Compound5
                        ' Example: Yes, Years20Compound5, age 50 returns the below-56 error.
                        If i.Age < 56 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_56
                    Case Enums.Inflation.Years10Compound5
                        If i.Age < 66 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_66
                    Case Enums.Inflation.None, Enums.Inflation.Gpo
                        If i.Age < 76 Then Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                    Case Else  ' Do not need to check for Gpo on Partnership
                        If i.Age < 76 Then Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                End Select
            End If

            ' No qualified
            If i.Partnership = Enums.Partnership.None Then
                ' With None, age 76 or above qualifies before inflation is looked at.
                If i.Age >= 76 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                Select Case i.Inflation
                    ' None with any compound rate always qualifies.
                    Case Enums.Inflation.Compound5, Enums.Inflation.Compound45, Enums.Inflation.Compound4, Enums.Inflation.Compound35, Enums.Inflation.Compound3, Enums.Inflation.Compound25
                        Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Simple5
                        If i.Age >= 61 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Years10Compound5
                        If i.Age >= 66 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Years20Compound5
                        If i.Age >= 56 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.None, Enums.Inflation.Gpo
                        If i.Age >= 76 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                End Select
            End If
        End If

        ' No rule matched for these inputs.
        Return ErrorCodeEnum.Error_None

    End Function

    ''' <summary>
    ''' Florida uses the same table as Kansas and Nebraska. Compound rates pass under Yes below 76,
    ''' and Simple5, Years20Compound5 and Years10Compound5 need 61, 56 and 66. None with any
    ''' compound rate, or at age 76 and above, is reported as qualified.
    ''' </summary>
    Private Function VerifyFloridaPartnership(ByVal i As Inputs) As ErrorCodeEnum
        If i.State = Enums.State.Florida And i.Ntq = Enums.Ntq.None Then
            ' Yes checked against valid age & inflation
            If i.Partnership = Enums.Partnership.Yes AndAlso i.Age < 76 Then
                ' The compound cases have no body, so they return no error.
                Select Case i.Inflation
                    Case Enums.Inflation.Compound5
                    Case Enums.Inflation.Compound45
                    Case Enums.Inflation.Compound4
                    Case Enums.Inflation.Compound35
                    Case Enums.Inflation.Compound3
                    Case Enums.Inflation.Compound25
                    Case Enums.Inflation.Simple5
                        ' Example: Yes, Simple5, age 64 passes this test; age 59 returns the
                        ' below-61 error.
                        If i.Age < 61 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_61
                    Case Enums.Inflation.Years20Compound5
                        If i.Age < 56 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_56
                    Case Enums.Inflation.Years10Compound5
                        If i.Age < 66 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_66
                    Case Enums.Inflation.None, Enums.Inflation.Gpo
                        If i.Age < 76 Then Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                    ' Any unlisted option under Yes requires an inflation pick.
                    Case Else  ' Do not need to check for Gpo on Partnership
                        If i.Age < 76 Then Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                End Select
            End If

            ' No qualified
            If i.Partnership = Enums.Partnership.None Then
                ' Age 76 or above with None returns Qualified before the Select.
                If i.Age >= 76 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                Select Case i.Inflation
                    Case Enums.Inflation.Compound5, Enums.Inflation.Compound45, Enums.Inflation.Compound4, Enums.Inflation.Compound35, Enums.Inflation.Compound3, Enums.Inflation.Compound25
                        Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Simple5
                        ' None with Simple5 qualifies from 61, matching the Yes floor.
                        If i.Age >= 61 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Years10Compound5
                        If i.Age >= 66 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Years20Compound5
                        If i.Age >= 56 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.None, Enums.Inflation.Gpo
                        If i.Age >= 76 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                End Select
            End If
        End If

        ' Reached when nothing matched.
        Return ErrorCodeEnum.Error_None

    End Function

    ''' <summary>
    ''' Arkansas differs in one respect: under Yes, Compound25 is never allowed, while Compound5
    ''' through Compound3 pass below 76. Years20Compound5, Simple5 and Years10Compound5 need 56, 61
    ''' and 66. Under None, Compound5 through Compound3 always qualify and the floors above decide
    ''' the rest.
    ''' </summary>
    Private Function VerifyArkansasPartnership(ByVal i As Inputs) As ErrorCodeEnum
        If i.State = Enums.State.Arkansas And i.Ntq = Enums.Ntq.None Then
            ' Yes checked against valid age & inflation
            If i.Partnership = Enums.Partnership.Yes AndAlso i.Age < 76 Then
                ' The empty compound cases up to Compound3 accept those options; the Case order
                ' here does not matter since only one Case runs.
                Select Case i.Inflation
                    Case Enums.Inflation.Compound5
                    Case Enums.Inflation.Compound45
                    Case Enums.Inflation.Compound4
                    Case Enums.Inflation.Compound35
                    Case Enums.Inflation.Compound3
                    Case Enums.Inflation.Years20Compound5
                        If i.Age < 56 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_56
                    Case Enums.Inflation.Simple5
                        If i.Age < 61 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_61
                    Case Enums.Inflation.Years10Compound5
                        If i.Age < 66 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_66
                    Case Enums.Inflation.Compound25
                        ' Age is already below 76, so Compound25 with Yes always returns this
                        ' error.
                        If i.Age < 76 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_76
                    Case Enums.Inflation.None, Enums.Inflation.Gpo
                        If i.Age < 76 Then Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                    Case Else  ' Do not need to check for Gpo on Partnership
                        If i.Age < 76 Then Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                End Select
            End If

            ' No qualified
            If i.Partnership = Enums.Partnership.None Then
                ' None at 76 or above is reported as qualified first, before the inflation is
                ' checked.
                If i.Age >= 76 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                Select Case i.Inflation
                    Case Enums.Inflation.Compound5, Enums.Inflation.Compound45, Enums.Inflation.Compound4, Enums.Inflation.Compound35, Enums.Inflation.Compound3
                        Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Years20Compound5
                        ' Example: None, Years20Compound5, age 56 returns Qualified; age 55
                        ' returns Error_None.
                        If i.Age >= 56 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Simple5
                        If i.Age >= 61 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Years10Compound5
                        If i.Age >= 66 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Compound25
                        ' Ages 76 and above already returned above, so None with Compound25 gives
                        ' Error_None.
                        If i.Age >= 76 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.None, Enums.Inflation.Gpo
                        If i.Age >= 76 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                End Select
            End If
        End If

        ' Reached for other states, for Ntq not None, or when no rule fired.
        Return ErrorCodeEnum.Error_None

    End Function


#End Region


End Class
