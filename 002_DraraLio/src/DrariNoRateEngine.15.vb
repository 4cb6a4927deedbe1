' Checks a quote's partnership choice against its age and inflation option for Missouri, Ohio and
' Colorado, and returns one error code per call, with Error_None meaning the check passed. Each
' state function does nothing unless the input's State matches and Ntq is None. It then applies
' two mirrored tests. With Partnership.Yes, an age below the chosen option's minimum is refused;
' with Partnership.None, an age at or above that minimum returns Error_Partnership_Qualified so
' the user can be told. The functions read only the Inputs passed in and share no state, so call
' order does not matter; only the per-option minimum ages differ by state.
Imports DraraLio.DrariNoRateEngine.Enums

Partial Public Class DrariNoRateEngine

#Region "State Partnership Validation"

    ' Verifies that the partnership option has been chosen correctly for Missouri
    Private Function VerifyMissouriPartnership(ByVal i As Inputs) As ErrorCodeEnum
        'if partnership is checked and we pass all our other validations so far
        If i.State = Enums.State.Missouri And i.Ntq = Ntq.None Then
            'if partnership is checked and we have a qualified age
            If (i.Partnership = Partnership.Yes) Then
                ' From age 76 this whole check is skipped and the function ends with Error_None,
                ' so any inflation option is accepted with partnership at 76 or older.
                If i.Age < 76 Then
                    ' Missouri minimum ages: none for Compound5 through Compound3, 56 for
                    ' Years20Compound5, 61 for Simple5, 66 for Years10Compound5, and 76 for
                    ' Compound25, None and Gpo; the None branch below applies the same table
                    ' inverted.
                    Select Case i.Inflation
                        ' VB Select Case does not fall through, so these five empty cases accept
                        ' their options at any age under 76 rather than sharing the
                        ' Years20Compound5 test.
                        Case Enums.Inflation.Compound5
                        Case Enums.Inflation.Compound45
                        Case Enums.Inflation.Compound4
                        Case Enums.Inflation.Compound35
                        Case Enums.Inflation.Compound3
                        Case Enums.Inflation.Years20Compound5
                            ' Example: Years20Compound5 at age 55 returns the 56 code; at 56 the
                            ' case ends and the function returns Error_None.
                            If (i.Age < 56) Then
                                Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_56
                            End If
                        Case Enums.Inflation.Simple5
                            If (i.Age < 61) Then
                                Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_61
                            End If
                        Case Enums.Inflation.Years10Compound5
                            If (i.Age < 66) Then
                                Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_66
                            End If
                        Case Enums.Inflation.Compound25
                            ' The outer guard already holds Age below 76, so Compound25 with
                            ' partnership is refused every time it reaches this point.
                            If (i.Age < 76) Then
                                Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_76
                            End If
                        ' No inflation or Gpo gets a request to pick an inflation option, not an
                        ' age error.
                        Case Enums.Inflation.None, Enums.Inflation.Gpo
                            If (i.Age < 76) Then
                                Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                            End If
                        ' Any inflation value not named above gets the same must-pick answer, so
                        ' an added enum member is refused with partnership until it is given its
                        ' own case.
                        Case Else
                            If (i.Age < 76) Then
                                Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                            End If
                    End Select
                End If
            End If
            'if partnership is not checked and we have a qualified age
            If (i.Partnership = Partnership.None) Then
                ' At 76 the Yes branch above does nothing, while here it yields Qualified, so
                ' declining partnership at 76 or older is not a silent pass.
                If (i.Age >= 76) Then
                    ' If the user has chosen the NONE for partnership and an age over the max for an inflation option
                    ' they are automatically accepting the partnership. Throw this error so that we can inform the user.
                    Return ErrorCodeEnum.Error_Partnership_Qualified
                Else
                    ' This is the inverse of the Yes table: reaching an option's minimum age means
                    ' the quote qualifies for partnership anyway.
                    Select Case i.Inflation
                        ' Compound options with no minimum age qualify at any age.
                        Case Enums.Inflation.Compound5
                            Return ErrorCodeEnum.Error_Partnership_Qualified
                        Case Enums.Inflation.Compound45
                            Return ErrorCodeEnum.Error_Partnership_Qualified
                        Case Enums.Inflation.Compound4
                            Return ErrorCodeEnum.Error_Partnership_Qualified
                        Case Enums.Inflation.Compound35
                            Return ErrorCodeEnum.Error_Partnership_Qualified
                        Case Enums.Inflation.Compound3
                            Return ErrorCodeEnum.Error_Partnership_Qualified
                        ' Example: Years20Compound5 at 56 returns Qualified; at 55 it leaves the
                        ' Select and yields Error_None.
                        Case Enums.Inflation.Years20Compound5
                            If (i.Age >= 56) Then
                                Return ErrorCodeEnum.Error_Partnership_Qualified
                            End If
                        Case Enums.Inflation.Simple5
                            If (i.Age >= 61) Then
                                Return ErrorCodeEnum.Error_Partnership_Qualified
                            End If
                        Case Enums.Inflation.Years10Compound5
                            If (i.Age >= 66) Then
                                Return ErrorCodeEnum.Error_Partnership_Qualified
                            End If
                        Case Enums.Inflation.Compound25
                            If (i.Age >= 76) Then
                                Return ErrorCodeEnum.Error_Partnership_Qualified
                            End If
                        ' This Select has no Case Else, so an inflation value not listed here
                        ' passes with Error_None when partnership is declined.
                        Case Enums.Inflation.None, Enums.Inflation.Gpo
                            If (i.Age >= 76) Then
                                Return ErrorCodeEnum.Error_Partnership_Qualified
                            End If
                    End Select
                End If
            End If
        End If
        ' Reached when the state or Ntq does not match, when Partnership is neither Yes nor None,
        ' or when no rule above returned.
        Return ErrorCodeEnum.Error_None
    End Function

    ' Verifies that the partnership option has been chosen correctly for Ohio
    Private Function VerifyOhioPartnership(ByVal i As Inputs) As ErrorCodeEnum
        'if partnership is checked and we pass all our other validations so far
        If i.State = Enums.State.Ohio And i.Ntq = Ntq.None Then
            'if partnership is checked and we have a qualified age
            If (i.Partnership = Partnership.Yes) Then
                ' The structure is the same as Missouri's; only the minimum ages differ.
                If i.Age < 76 Then
                    ' Ohio minimum ages: none for Compound5 through Compound3, 61 for Simple5, and
                    ' 76 for Years20Compound5, Years10Compound5, Compound25, None and Gpo.
                    Select Case i.Inflation
                        Case Enums.Inflation.Compound5
                        Case Enums.Inflation.Compound45
                        Case Enums.Inflation.Compound4
                        Case Enums.Inflation.Compound35
                        Case Enums.Inflation.Compound3
                        Case Enums.Inflation.Years20Compound5
                            ' Example: Years20Compound5 at age 70 returns the 76 code here, where
                            ' Missouri would accept it from 56.
                            If (i.Age < 76) Then
                                Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_76
                            End If
                        ' Simple5 is accepted from 61 through 75; at 60 it is refused with the 61
                        ' code.
                        Case Enums.Inflation.Simple5
                            If (i.Age < 61) Then
                                Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_61
                            End If
                        Case Enums.Inflation.Years10Compound5
                            If (i.Age < 76) Then
                                Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_76
                            End If
                        Case Enums.Inflation.Compound25
                            If (i.Age < 76) Then
                                Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_76
                            End If
                        Case Enums.Inflation.None, Enums.Inflation.Gpo
                            If (i.Age < 76) Then
                                Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                            End If
                        Case Else
                            If (i.Age < 76) Then
                                Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                            End If
                    End Select
                End If
            End If
            'if partnership is not checked and we have a qualified age
            If (i.Partnership = Partnership.None) Then
                If (i.Age >= 76) Then
                    ' If the user has chosen the NONE for partnership and an age over the max for an inflation option
                    ' they are automatically accepting the partnership. Throw this error so that we can inform the user.
                    Return ErrorCodeEnum.Error_Partnership_Qualified
                Else
                    ' This mirrors the Yes table with Ohio's thresholds; below 76, Simple5 from 61
                    ' is the only age-dependent Qualified result.
                    Select Case i.Inflation
                        Case Enums.Inflation.Compound5
                            Return ErrorCodeEnum.Error_Partnership_Qualified
                        Case Enums.Inflation.Compound45
                            Return ErrorCodeEnum.Error_Partnership_Qualified
                        Case Enums.Inflation.Compound4
                            Return ErrorCodeEnum.Error_Partnership_Qualified
                        Case Enums.Inflation.Compound35
                            Return ErrorCodeEnum.Error_Partnership_Qualified
                        Case Enums.Inflation.Compound3
                            Return ErrorCodeEnum.Error_Partnership_Qualified
                        Case Enums.Inflation.Years20Compound5
                            If (i.Age >= 76) Then
                                Return ErrorCodeEnum.Error_Partnership_Qualified
                            End If
                        Case Enums.Inflation.Simple5
                            If (i.Age >= 61) Then
                                Return ErrorCodeEnum.Error_Partnership_Qualified
                            End If
                        Case Enums.Inflation.Years10Compound5
                            If (i.Age >= 76) Then
                                Return ErrorCodeEnum.Error_Partnership_Qualified
                            End If
                        Case Enums.Inflation.Compound25
                            If (i.Age >= 76) Then
                                Return ErrorCodeEnum.Error_Partnership_Qualified
                            End If
                        Case Enums.Inflation.None, Enums.Inflation.Gpo
                            If (i.Age >= 76) Then
                                Return ErrorCodeEnum.Error_Partnership_Qualified
                            End If
                    End Select
                End If
            End If
        End If
        ' The pass conditions are the same as in the Missouri function.
        Return ErrorCodeEnum.Error_None
    End Function

    ' Verifies that partnership has been chosen correctly for Colorado
    Private Function VerifyColoradoPartnership(ByVal i As Inputs) As ErrorCodeEnum
        'if partnership is checked and we pass all our other validations so far
        If i.State = Enums.State.Colorado And i.Ntq = Ntq.None Then
            'if partnership is checked and we have a qualified age
            If (i.Partnership = Partnership.Yes) Then
                ' Colorado puts five options under one 61-year minimum, which leaves Compound5 as
                ' the only option with no age limit.
                If i.Age < 76 Then
                    Select Case i.Inflation
                        ' Compound5 is an empty case, so it is accepted at any age below 76 and
                        ' does not run the grouped test below.
                        Case Enums.Inflation.Compound5
                        Case Enums.Inflation.Simple5, _
                             Enums.Inflation.Compound45, _
                             Enums.Inflation.Compound4, _
                             Enums.Inflation.Compound35, _
                             Enums.Inflation.Compound3, _
                             Enums.Inflation.Years20Compound5
                            ' Example: Compound4 at 60 returns the 61 code; at 61 it is accepted.
                            If (i.Age < 61) Then
                                Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_61
                            End If
                        ' Years10Compound5 and Compound25 are always refused here, because the
                        ' outer guard keeps Age under 76.
                        Case Enums.Inflation.Years10Compound5
                            If (i.Age < 76) Then
                                Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_76
                            End If
                        Case Enums.Inflation.Compound25
                            If (i.Age < 76) Then
                                Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_76
                            End If
                        Case Enums.Inflation.None, Enums.Inflation.Gpo
                            If (i.Age < 76) Then
                                Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                            End If
                        Case Else
                            If (i.Age < 76) Then
                                Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                            End If
                    End Select
                End If
            End If
            'if partnership is not checked and we have a qualified age
            If (i.Partnership = Partnership.None) Then
                ' Declining partnership at 76 or older is reported as qualifying, as in the other
                ' two states.
                If (i.Age >= 76) Then
                    ' If the user has chosen the NONE for partnership and an age over the max for an inflation option
                    ' they are automatically accepting the partnership. Throw this error so that we know that we can inform the user.
                    Return ErrorCodeEnum.Error_Partnership_Qualified
                Else
                    ' This mirrors the Yes table: Compound5 always qualifies, and the grouped
                    ' options qualify from 61.
                    Select Case i.Inflation
                        Case Enums.Inflation.Compound5
                            Return ErrorCodeEnum.Error_Partnership_Qualified
                        Case Enums.Inflation.Simple5, _
                             Enums.Inflation.Compound45, _
                             Enums.Inflation.Compound4, _
                             Enums.Inflation.Compound35, _
                             Enums.Inflation.Compound3, _
                             Enums.Inflation.Years20Compound5
                            ' Example: Simple5 or Compound3 at 61 with partnership declined
                            ' returns Qualified; at 60 it yields Error_None.
                            If (i.Age >= 61) Then
                                Return ErrorCodeEnum.Error_Partnership_Qualified
                            End If
                        Case Enums.Inflation.Years10Compound5
                            If (i.Age >= 76) Then
                                Return ErrorCodeEnum.Error_Partnership_Qualified
                            End If
                        Case Enums.Inflation.Compound25
                            If (i.Age >= 76) Then
                                Return ErrorCodeEnum.Error_Partnership_Qualified
                            End If
                        Case Enums.Inflation.None, Enums.Inflation.Gpo
                            If (i.Age >= 76) Then
                                Return ErrorCodeEnum.Error_Partnership_Qualified
                            End If
                    End Select
                End If
            End If
        End If
        ' The fall-through result is the same as in the other two states.
        Return ErrorCodeEnum.Error_None
    End Function

#End Region

End Class
