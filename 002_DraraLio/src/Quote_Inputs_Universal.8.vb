' Highlights and un-highlights rows of quote-input options by switching control background colors:
' yellow to mark, transparent to clear. Each option row pairs one shared label with two editors,
' prefixed c and s, and the cs argument picks the editor: 0 selects the c editor, any other value
' the s editor, while the label is marked either way. Each group has a Both routine that runs its
' All routine for 0 and then 1, and an All routine that marks every row of the group for one side.
' The clear routines reset the label and both editors of every row at once, so neither side can be
' cleared alone. markInflationSelected instead reads the chosen inflation option of q(cs) and
' marks just that row.
#Region " Imports "

Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Imports DraraLio.Support
Imports DrariNoRateEngine

#End Region

Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region " Preserved Field Mark / Clear Routines "

#Region " Benefit "

    'Benefit
    Private Sub markBenefitBoth()
        ' Marks both sides by running the All routine for cs = 0 and then cs = 1, so each benefit
        ' label and both its editors end up yellow; the order does not matter because every call
        ' only sets colors to yellow.
        markBenefitAll(0)
        markBenefitAll(1)
    End Sub
    ''' <summary>
    ''' Marks the seven benefit rows (2, 3, 4, 5, 6 and 8 years, and unlimited) for one side; each
    ''' row routine colors the shared label as well as that side's editor.
    ''' </summary>
    Private Sub markBenefitAll(ByVal cs As Short)
        markBenefitYears2(cs)
        markBenefitYears3(cs)
        markBenefitYears4(cs)
        markBenefitYears5(cs)
        markBenefitYears6(cs)
        markBenefitYears8(cs)
        markBenefitUnlimited(cs)

    End Sub
    ''' <summary>
    ''' Every row routine in this file follows this pattern: the label is colored whatever cs is,
    ''' and only one editor changes. For example, cs = 1 colors BenefitYears2Label and
    ''' sBenefitYears2 and leaves cBenefitYears2 untouched.
    ''' </summary>
    Private Sub markBenefitYears2(ByVal cs As Short)
        BenefitYears2Label.BackColor = Color.Yellow
        ' The test compares only with 0, so 1 and any other nonzero Short all reach the s editor.
        If cs = 0 Then
            cBenefitYears2.BackColor = Color.Yellow
        Else
            sBenefitYears2.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markBenefitYears3(ByVal cs As Short)
        BenefitYears3Label.BackColor = Color.Yellow
        If cs = 0 Then
            cBenefitYears3.BackColor = Color.Yellow
        Else
            sBenefitYears3.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markBenefitYears4(ByVal cs As Short)
        BenefitYears4Label.BackColor = Color.Yellow
        If cs = 0 Then
            cBenefitYears4.BackColor = Color.Yellow
        Else
            sBenefitYears4.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markBenefitYears5(ByVal cs As Short)
        BenefitYears5Label.BackColor = Color.Yellow
        If cs = 0 Then
            cBenefitYears5.BackColor = Color.Yellow
        Else
            sBenefitYears5.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markBenefitYears6(ByVal cs As Short)
        BenefitYears6Label.BackColor = Color.Yellow
        If cs = 0 Then
            cBenefitYears6.BackColor = Color.Yellow
        Else
            sBenefitYears6.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markBenefitYears8(ByVal cs As Short)
        BenefitYears8Label.BackColor = Color.Yellow
        If cs = 0 Then
            cBenefitYears8.BackColor = Color.Yellow
        Else
            sBenefitYears8.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Same shape as the year rows; the unlimited option has its own label and its own pair of
    ''' editors.
    ''' </summary>
    Private Sub markBenefitUnlimited(ByVal cs As Short)
        BenefitUnlimitedLabel.BackColor = Color.Yellow
        If cs = 0 Then
            cBenefitUnlimited.BackColor = Color.Yellow
        Else
            sBenefitUnlimited.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Resets all three controls of each benefit row regardless of side. Because the label is
    ''' shared, clearing and then marking one side again gives a yellow label beside a plain editor
    ''' on the other side.
    ''' </summary>
    Private Sub clearBenefit()

        ' Transparent lets the parent's background show through, which removes the highlight
        ' rather than painting a fixed color.
        BenefitYears2Label.BackColor = Color.Transparent
        cBenefitYears2.BackColor = Color.Transparent
        sBenefitYears2.BackColor = Color.Transparent

        BenefitYears3Label.BackColor = Color.Transparent
        cBenefitYears3.BackColor = Color.Transparent
        sBenefitYears3.BackColor = Color.Transparent

        BenefitYears4Label.BackColor = Color.Transparent
        cBenefitYears4.BackColor = Color.Transparent
        sBenefitYears4.BackColor = Color.Transparent

        BenefitYears5Label.BackColor = Color.Transparent
        cBenefitYears5.BackColor = Color.Transparent
        sBenefitYears5.BackColor = Color.Transparent

        BenefitYears6Label.BackColor = Color.Transparent
        cBenefitYears6.BackColor = Color.Transparent
        sBenefitYears6.BackColor = Color.Transparent

        BenefitYears8Label.BackColor = Color.Transparent
        cBenefitYears8.BackColor = Color.Transparent
        sBenefitYears8.BackColor = Color.Transparent

        BenefitUnlimitedLabel.BackColor = Color.Transparent
        cBenefitUnlimited.BackColor = Color.Transparent
        sBenefitUnlimited.BackColor = Color.Transparent

    End Sub

#End Region

#Region " Elim Days "

    'Elim Days
    Private Sub markElimBoth()
        ' Marks every waiting-period row for the c side and then the s side.
        markElimAll(0)
        markElimAll(1)
    End Sub
    ''' <summary>
    ''' Covers the nine waiting-period rows, 0, 15, 20, 30, 60, 90, 100, 180 and 365 days, for the
    ''' side given by cs.
    ''' </summary>
    Private Sub markElimAll(ByVal cs As Short)
        markElimDays0(cs)
        markElimDays15(cs)
        markElimDays20(cs)
        markElimDays30(cs)
        markElimDays60(cs)
        markElimDays90(cs)
        markElimDays100(cs)
        markElimDays180(cs)
        markElimDays365(cs)

    End Sub
    ''' <summary>
    ''' A zero-day row follows the same label-plus-editor rule as the others; cs = 0 colors
    ''' cElimDays0, any other value colors sElimDays0.
    ''' </summary>
    Private Sub markElimDays0(ByVal cs As Short)
        ElimDays0Label.BackColor = Color.Yellow
        If cs = 0 Then
            cElimDays0.BackColor = Color.Yellow
        Else
            sElimDays0.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markElimDays15(ByVal cs As Short)
        ElimDays15Label.BackColor = Color.Yellow
        If cs = 0 Then
            cElimDays15.BackColor = Color.Yellow
        Else
            sElimDays15.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markElimDays20(ByVal cs As Short)
        ElimDays20Label.BackColor = Color.Yellow
        If cs = 0 Then
            cElimDays20.BackColor = Color.Yellow
        Else
            sElimDays20.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markElimDays30(ByVal cs As Short)
        ElimDays30Label.BackColor = Color.Yellow
        If cs = 0 Then
            cElimDays30.BackColor = Color.Yellow
        Else
            sElimDays30.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markElimDays60(ByVal cs As Short)
        ElimDays60Label.BackColor = Color.Yellow
        If cs = 0 Then
            cElimDays60.BackColor = Color.Yellow
        Else
            sElimDays60.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markElimDays90(ByVal cs As Short)
        ElimDays90Label.BackColor = Color.Yellow
        If cs = 0 Then
            cElimDays90.BackColor = Color.Yellow
        Else
            sElimDays90.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markElimDays100(ByVal cs As Short)
        ElimDays100Label.BackColor = Color.Yellow
        If cs = 0 Then
            cElimDays100.BackColor = Color.Yellow
        Else
            sElimDays100.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markElimDays180(ByVal cs As Short)
        ElimDays180Label.BackColor = Color.Yellow
        If cs = 0 Then
            cElimDays180.BackColor = Color.Yellow
        Else
            sElimDays180.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Last row in the group; markElimAll calls it after the 180-day row, but since each call only
    ''' sets colors, the order in markElimAll has no effect on the result.
    ''' </summary>
    Private Sub markElimDays365(ByVal cs As Short)
        ElimDays365Label.BackColor = Color.Yellow
        If cs = 0 Then
            cElimDays365.BackColor = Color.Yellow
        Else
            sElimDays365.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Resets the label and both editors for all nine waiting-period rows in one pass, with no cs
    ''' parameter.
    ''' </summary>
    Private Sub clearElim()

        ElimDays0Label.BackColor = Color.Transparent
        cElimDays0.BackColor = Color.Transparent
        sElimDays0.BackColor = Color.Transparent

        ElimDays15Label.BackColor = Color.Transparent
        cElimDays15.BackColor = Color.Transparent
        sElimDays15.BackColor = Color.Transparent

        ElimDays20Label.BackColor = Color.Transparent
        cElimDays20.BackColor = Color.Transparent
        sElimDays20.BackColor = Color.Transparent

        ElimDays30Label.BackColor = Color.Transparent
        cElimDays30.BackColor = Color.Transparent
        sElimDays30.BackColor = Color.Transparent

        ElimDays60Label.BackColor = Color.Transparent
        cElimDays60.BackColor = Color.Transparent
        sElimDays60.BackColor = Color.Transparent

        ElimDays90Label.BackColor = Color.Transparent
        cElimDays90.BackColor = Color.Transparent
        sElimDays90.BackColor = Color.Transparent

        ElimDays100Label.BackColor = Color.Transparent
        cElimDays100.BackColor = Color.Transparent
        sElimDays100.BackColor = Color.Transparent

        ElimDays180Label.BackColor = Color.Transparent
        cElimDays180.BackColor = Color.Transparent
        sElimDays180.BackColor = Color.Transparent

        ElimDays365Label.BackColor = Color.Transparent
        cElimDays365.BackColor = Color.Transparent
        sElimDays365.BackColor = Color.Transparent

    End Sub

#End Region

#Region " Restore "

    ''' <summary>
    ''' The restore group has a single row, so marking both sides means two calls that both color
    ''' RestoreLabel and then one editor each.
    ''' </summary>
    Private Sub markRestoreBoth()
        markRestoreAll(0)
        markRestoreAll(1)
    End Sub
    ''' <summary>
    ''' Forwards straight to markRestore. The extra layer gives this single-row group the same
    ''' Both/All/row call shape as the groups with several rows.
    ''' </summary>
    Private Sub markRestoreAll(ByVal cs As Short)
        markRestore(cs)
    End Sub
    ''' <summary>
    ''' cs = 0 colors cRestore and any other value colors sRestore; RestoreLabel is colored in both
    ''' cases.
    ''' </summary>
    Private Sub markRestore(ByVal cs As Short)
        RestoreLabel.BackColor = Color.Yellow
        If cs = 0 Then
            cRestore.BackColor = Color.Yellow
        Else
            sRestore.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Clears both sides at once, matching the other clear routines.
    ''' </summary>
    Private Sub clearRestore()
        RestoreLabel.BackColor = Color.Transparent
        cRestore.BackColor = Color.Transparent
        sRestore.BackColor = Color.Transparent
    End Sub


#End Region

#Region " Ntq/Pre-Existing/Immediate "

    ''' <summary>
    ''' Calls markNtqAll twice, but the second call changes nothing because markNtq colors the same
    ''' two controls whatever cs is.
    ''' </summary>
    Private Sub markNtqBoth()
        markNtqAll(0)
        markNtqAll(1)
    End Sub
    ''' <summary>
    ''' Forwards to markNtq and passes cs along, even though markNtq never reads it.
    ''' </summary>
    Private Sub markNtqAll(ByVal cs As Short)
        markNtq(cs)
    End Sub
    ''' <summary>
    ''' Unlike the other row routines, this has no c or s editor; it colors NtqLabel and the single
    ''' NTQ control, and cs is not used.
    ''' </summary>
    Private Sub markNtq(ByVal cs As Short)
        NtqLabel.BackColor = Color.Yellow
        NTQ.BackColor = Color.Yellow

    End Sub
    ''' <summary>
    ''' The label goes back to transparent, but the NTQ control goes back to the system Window
    ''' color.
    ''' </summary>
    Private Sub clearNtq()
        NtqLabel.BackColor = Color.Transparent
        ' KnownColor.Window is the system window background color, so the NTQ control regains a
        ' solid standard background instead of showing the parent through it.
        NTQ.BackColor = Color.FromKnownColor(KnownColor.Window)
    End Sub

#End Region

#Region " Inflation "

    'Inflation
    Private Sub markInflationBoth()
        ' Marks all fourteen inflation rows for the c side and then the s side.
        markInflationAll(0)
        markInflationAll(1)
    End Sub

    ''' <summary>
    ''' Reads the Inflation value of q(cs) and marks only the row that matches it, using the same cs
    ''' to pick the editor. For example, if q(1).Inflation is Compound4, then
    ''' InflationCompound4Label and sInflationCompound4 turn yellow and no other inflation control
    ''' changes. A value that matches none of the fourteen Case lines marks nothing, because there
    ''' is no Case Else.
    ''' </summary>
    Private Sub markInflationSelected(ByVal cs As Short)
        ' Each Case calls the same row routine that markInflationAll calls, so marking one option
        ' here looks the same as that row does after marking all options.
        Select Case q(cs).Inflation
            Case DrariNoRateEngine.Enums.Inflation.None
                markInflationNone(cs)
            Case DrariNoRateEngine.Enums.Inflation.Gpo
                markInflationGpo(cs)
            Case DrariNoRateEngine.Enums.Inflation.Simple5
                markInflationSimple5(cs)
            Case DrariNoRateEngine.Enums.Inflation.Compound5
                markInflationCompound5(cs)
            Case DrariNoRateEngine.Enums.Inflation.Compound45
                markInflationCompound45(cs)
            Case DrariNoRateEngine.Enums.Inflation.Compound4
                markInflationCompound4(cs)
            Case DrariNoRateEngine.Enums.Inflation.Compound35
                markInflationCompound35(cs)
            Case DrariNoRateEngine.Enums.Inflation.Compound3
                markInflationCompound3(cs)
            Case DrariNoRateEngine.Enums.Inflation.Compound25
                markInflationCompound25(cs)
            Case DrariNoRateEngine.Enums.Inflation.Years10Compound5
                markInflationYears10Compound5(cs)
            Case DrariNoRateEngine.Enums.Inflation.Years20Compound5
                markInflationYears20Compound5(cs)
            Case DrariNoRateEngine.Enums.Inflation.StepRate5
                markInflationStepRate5(cs)
            Case DrariNoRateEngine.Enums.Inflation.StepRate4
                markInflationStepRate4(cs)
            Case DrariNoRateEngine.Enums.Inflation.StepRate3
                markInflationStepRate3(cs)
        End Select
    End Sub

    ''' <summary>
    ''' Marks all fourteen inflation rows for one side, whatever option q(cs) actually holds;
    ''' markInflationSelected is the routine that marks just the chosen one.
    ''' </summary>
    Private Sub markInflationAll(ByVal cs As Short)
        markInflationNone(cs)
        markInflationGpo(cs)
        markInflationSimple5(cs)
        markInflationCompound5(cs)
        markInflationCompound45(cs)
        markInflationCompound4(cs)
        markInflationCompound35(cs)
        markInflationCompound3(cs)
        markInflationCompound25(cs)
        markInflationYears10Compound5(cs)
        markInflationYears20Compound5(cs)
        markInflationStepRate5(cs)
        markInflationStepRate4(cs)
        markInflationStepRate3(cs)

    End Sub
    ''' <summary>
    ''' The None row is marked like any other option, so a quote with no inflation can still be
    ''' highlighted.
    ''' </summary>
    Private Sub markInflationNone(ByVal cs As Short)
        InflationNoneLabel.BackColor = Color.Yellow
        If cs = 0 Then
            cInflationNone.BackColor = Color.Yellow
        Else
            sInflationNone.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' The label control is named InflationGPOLabel, with different capitals from the routine name;
    ''' the matching editors are cInflationGPO and sInflationGPO.
    ''' </summary>
    Private Sub markInflationGpo(ByVal cs As Short)
        InflationGPOLabel.BackColor = Color.Yellow
        If cs = 0 Then
            cInflationGPO.BackColor = Color.Yellow
        Else
            sInflationGPO.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markInflationSimple5(ByVal cs As Short)
        InflationSimple5Label.BackColor = Color.Yellow
        If cs = 0 Then
            cInflationSimple5.BackColor = Color.Yellow
        Else
            sInflationSimple5.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Besides its own label, this row also colors InflationCompoundLabel. The other compound-rate
    ''' routines do not touch it, so marking just Compound4, for example, leaves
    ''' InflationCompoundLabel as it was.
    ''' </summary>
    Private Sub markInflationCompound5(ByVal cs As Short)
        InflationCompoundLabel.BackColor = Color.Yellow
        InflationCompound5Label.BackColor = Color.Yellow
        If cs = 0 Then
            cInflationCompound5.BackColor = Color.Yellow
        Else
            sInflationCompound5.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Like the other compound rates below it, this row colors only its own label and one editor,
    ''' not InflationCompoundLabel.
    ''' </summary>
    Private Sub markInflationCompound45(ByVal cs As Short)
        InflationCompound45Label.BackColor = Color.Yellow
        If cs = 0 Then
            cInflationCompound45.BackColor = Color.Yellow
        Else
            sInflationCompound45.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markInflationCompound4(ByVal cs As Short)
        InflationCompound4Label.BackColor = Color.Yellow
        If cs = 0 Then
            cInflationCompound4.BackColor = Color.Yellow
        Else
            sInflationCompound4.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markInflationCompound35(ByVal cs As Short)
        InflationCompound35Label.BackColor = Color.Yellow
        If cs = 0 Then
            cInflationCompound35.BackColor = Color.Yellow
        Else
            sInflationCompound35.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markInflationCompound3(ByVal cs As Short)
        InflationCompound3Label.BackColor = Color.Yellow
        If cs = 0 Then
            cInflationCompound3.BackColor = Color.Yellow
        Else
            sInflationCompound3.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markInflationCompound25(ByVal cs As Short)
        InflationCompound25Label.BackColor = Color.Yellow
        If cs = 0 Then
            cInflationCompound25.BackColor = Color.Yellow
        Else
            sInflationCompound25.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' The 10-year and 20-year compound rows have their own labels, separate from the plain
    ''' compound rows, and do not color InflationCompoundLabel.
    ''' </summary>
    Private Sub markInflationYears10Compound5(ByVal cs As Short)
        InflationYears10Compound5Label.BackColor = Color.Yellow
        If cs = 0 Then
            cInflationYears10Compound5.BackColor = Color.Yellow
        Else
            sInflationYears10Compound5.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markInflationYears20Compound5(ByVal cs As Short)
        InflationYears20Compound5Label.BackColor = Color.Yellow
        If cs = 0 Then
            cInflationYears20Compound5.BackColor = Color.Yellow
        Else
            sInflationYears20Compound5.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' The step-rate rows (5, 4, 3) follow the same single-label pattern as the other inflation
    ''' rows.
    ''' </summary>
    Private Sub markInflationStepRate5(ByVal cs As Short)
        InflationStepRate5Label.BackColor = Color.Yellow
        If cs = 0 Then
            cInflationStepRate5.BackColor = Color.Yellow
        Else
            sInflationStepRate5.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markInflationStepRate4(ByVal cs As Short)
        InflationStepRate4Label.BackColor = Color.Yellow
        If cs = 0 Then
            cInflationStepRate4.BackColor = Color.Yellow
        Else
            sInflationStepRate4.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markInflationStepRate3(ByVal cs As Short)
        InflationStepRate3Label.BackColor = Color.Yellow
        If cs = 0 Then
            cInflationStepRate3.BackColor = Color.Yellow
        Else
            sInflationStepRate3.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Resets every inflation row on both sides, including InflationCompoundLabel, which is reset
    ''' in the Compound5 block because only markInflationCompound5 sets it.
    ''' </summary>
    Private Sub clearInflation()

        InflationNoneLabel.BackColor = Color.Transparent
        cInflationNone.BackColor = Color.Transparent
        sInflationNone.BackColor = Color.Transparent

        InflationGPOLabel.BackColor = Color.Transparent
        cInflationGPO.BackColor = Color.Transparent
        sInflationGPO.BackColor = Color.Transparent

        InflationSimple5Label.BackColor = Color.Transparent
        cInflationSimple5.BackColor = Color.Transparent
        sInflationSimple5.BackColor = Color.Transparent

        InflationCompound5Label.BackColor = Color.Transparent
        ' Without this line, the group label set by markInflationCompound5 would stay yellow after
        ' everything else was cleared.
        InflationCompoundLabel.BackColor = Color.Transparent
        cInflationCompound5.BackColor = Color.Transparent
        sInflationCompound5.BackColor = Color.Transparent

        InflationCompound45Label.BackColor = Color.Transparent
        cInflationCompound45.BackColor = Color.Transparent
        sInflationCompound45.BackColor = Color.Transparent

        InflationCompound4Label.BackColor = Color.Transparent
        cInflationCompound4.BackColor = Color.Transparent
        sInflationCompound4.BackColor = Color.Transparent

        InflationCompound35Label.BackColor = Color.Transparent
        cInflationCompound35.BackColor = Color.Transparent
        sInflationCompound35.BackColor = Color.Transparent

        InflationCompound3Label.BackColor = Color.Transparent
        cInflationCompound3.BackColor = Color.Transparent
        sInflationCompound3.BackColor = Color.Transparent

        InflationCompound25Label.BackColor = Color.Transparent
        cInflationCompound25.BackColor = Color.Transparent
        sInflationCompound25.BackColor = Color.Transparent

        InflationYears10Compound5Label.BackColor = Color.Transparent
        cInflationYears10Compound5.BackColor = Color.Transparent
        sInflationYears10Compound5.BackColor = Color.Transparent

        InflationYears20Compound5Label.BackColor = Color.Transparent
        cInflationYears20Compound5.BackColor = Color.Transparent
        sInflationYears20Compound5.BackColor = Color.Transparent

        InflationStepRate5Label.BackColor = Color.Transparent
        cInflationStepRate5.BackColor = Color.Transparent
        sInflationStepRate5.BackColor = Color.Transparent

        InflationStepRate4Label.BackColor = Color.Transparent
        cInflationStepRate4.BackColor = Color.Transparent
        sInflationStepRate4.BackColor = Color.Transparent

        InflationStepRate3Label.BackColor = Color.Transparent
        cInflationStepRate3.BackColor = Color.Transparent
        sInflationStepRate3.BackColor = Color.Transparent

    End Sub

#End Region

#Region " Zero Day "

    ''' <summary>
    ''' Marks the zero-day row for the c side and then the s side; ZeroDayLabel is colored by both
    ''' calls.
    ''' </summary>
    Private Sub markZeroDayBoth()
        markZeroDayAll(0)
        markZeroDayAll(1)
    End Sub
    ''' <summary>
    ''' Single-row group, so this just forwards cs to markZeroDay.
    ''' </summary>
    Private Sub markZeroDayAll(ByVal cs As Short)
        markZeroDay(cs)

    End Sub
    ''' <summary>
    ''' cs = 0 colors cZeroDay and any other value colors sZeroDay; the label is colored either way.
    ''' </summary>
    Private Sub markZeroDay(ByVal cs As Short)
        ZeroDayLabel.BackColor = Color.Yellow
        If cs = 0 Then
            cZeroDay.BackColor = Color.Yellow
        Else
            sZeroDay.BackColor = Color.Yellow
        End If

    End Sub
    ''' <summary>
    ''' Returns the label and both editors to transparent together.
    ''' </summary>
    Private Sub clearZeroDay()
        ZeroDayLabel.BackColor = Color.Transparent
        cZeroDay.BackColor = Color.Transparent
        sZeroDay.BackColor = Color.Transparent

    End Sub

#End Region

#Region " SBPN - Active Rehabilitation Addition "

    ''' <summary>
    ''' Marks the Sbpn row on both sides with two calls through markSbpnAll.
    ''' </summary>
    Private Sub markSbpnBoth()
        markSbpnAll(0)
        markSbpnAll(1)
    End Sub
    ''' <summary>
    ''' Forwards cs unchanged; there is only the one Sbpn row.
    ''' </summary>
    Private Sub markSbpnAll(ByVal cs As Short)
        markSbpn(cs)

    End Sub
    ''' <summary>
    ''' Same rule as the other single rows: label always, then cSbpn for 0 or sSbpn for anything
    ''' else.
    ''' </summary>
    Private Sub markSbpn(ByVal cs As Short)
        SbpnLabel.BackColor = Color.Yellow
        If cs = 0 Then
            cSbpn.BackColor = Color.Yellow
        Else
            sSbpn.BackColor = Color.Yellow
        End If

    End Sub
    ''' <summary>
    ''' Clears label and both editors, so after this neither side is highlighted.
    ''' </summary>
    Private Sub clearSbpn()
        SbpnLabel.BackColor = Color.Transparent
        cSbpn.BackColor = Color.Transparent
        sSbpn.BackColor = Color.Transparent

    End Sub

#End Region

#Region " Survive "

    ''' <summary>
    ''' Marks all four Survive rows for the c side and then the s side.
    ''' </summary>
    Private Sub markSurviveBoth()
        markSurviveAll(0)
        markSurviveAll(1)
    End Sub

    ''' <summary>
    ''' Covers the None, 7-year, 8-year and 10-year rows for one side; each row colors its own label
    ''' and the editor chosen by cs.
    ''' </summary>
    Private Sub markSurviveAll(ByVal cs As Short)
        markSurviveNone(cs)
        markSurviveYears7(cs)
        markSurviveYears8(cs)
        markSurviveYears10(cs)

    End Sub
    ''' <summary>
    ''' The None option is highlighted like the year options, so marking all rows includes it.
    ''' </summary>
    Private Sub markSurviveNone(ByVal cs As Short)
        SurviveNoneLabel.BackColor = Color.Yellow
        If cs = 0 Then
            cSurviveNone.BackColor = Color.Yellow
        Else
            sSurviveNone.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markSurviveYears7(ByVal cs As Short)
        SurviveYears7Label.BackColor = Color.Yellow
        If cs = 0 Then
            cSurviveYears7.BackColor = Color.Yellow
        Else
            sSurviveYears7.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markSurviveYears8(ByVal cs As Short)
        SurviveYears8Label.BackColor = Color.Yellow
        If cs = 0 Then
            cSurviveYears8.BackColor = Color.Yellow
        Else
            sSurviveYears8.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Last of the Survive rows; like the others, cs = 0 selects cSurviveYears10 and any other
    ''' value selects sSurviveYears10.
    ''' </summary>
    Private Sub markSurviveYears10(ByVal cs As Short)
        SurviveYears10Label.BackColor = Color.Yellow
        If cs = 0 Then
            cSurviveYears10.BackColor = Color.Yellow
        Else
            sSurviveYears10.BackColor = Color.Yellow
        End If
    End Sub

#End Region

#End Region

End Class
