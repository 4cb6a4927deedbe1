' Flags form inputs that need attention by painting their backgrounds yellow, and removes the flag
' by restoring a transparent or window background. Most groups share one shape: a single-row mark
' routine takes a side selector and paints the row label plus either the c-prefixed or the
' s-prefixed control. An All routine marks every row of a group for one side, and a Both routine
' runs All for side 0 and then side 1. A clear routine resets the label and both sides' controls
' together. Nothing here removes yellow except the clear routines, so a caller that checks inputs
' again must clear a group before marking it, or old highlights stay visible.
Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Mark Missing Input"

    ''' <summary>
    ''' Resets the label and both side controls of the four survive rows (none, 7, 8 and 10 years)
    ''' to Transparent. Running it when nothing is marked is harmless, because each assignment just
    ''' stores the same colour again.
    ''' </summary>
    Private Sub clearSurvive()
        SurviveNoneLabel.BackColor = System.Drawing.Color.Transparent
        cSurviveNone.BackColor = System.Drawing.Color.Transparent
        sSurviveNone.BackColor = System.Drawing.Color.Transparent

        SurviveYears7Label.BackColor = System.Drawing.Color.Transparent
        cSurviveYears7.BackColor = System.Drawing.Color.Transparent
        sSurviveYears7.BackColor = System.Drawing.Color.Transparent

        SurviveYears8Label.BackColor = System.Drawing.Color.Transparent
        cSurviveYears8.BackColor = System.Drawing.Color.Transparent
        sSurviveYears8.BackColor = System.Drawing.Color.Transparent

        SurviveYears10Label.BackColor = System.Drawing.Color.Transparent
        cSurviveYears10.BackColor = System.Drawing.Color.Transparent
        sSurviveYears10.BackColor = System.Drawing.Color.Transparent
    End Sub

    ''' <summary>
    ''' Marks every Rop row in both columns: markRopAll(0) paints the c controls, then markRopAll(1)
    ''' paints the s controls. The shared labels are written yellow twice, and the second write
    ''' changes nothing.
    ''' </summary>
    Private Sub markRopBoth()
        markRopAll(0)
        markRopAll(1)
    End Sub

    ''' <summary>
    ''' Applies one side selector to all four Rop rows. For example, markRopAll(1) turns the four
    ''' Rop labels and sRopNone, sRopFull, sRopLessClaims and sRopBeforeAge65 yellow, and leaves
    ''' every cRop control as it was.
    ''' </summary>
    Private Sub markRopAll(ByVal cs As Short)
        markRopNone(cs)
        markRopFull(cs)
        markRopLessClaims(cs)
        markRopBeforeAge65(cs)
    End Sub

    ''' <summary>
    ''' The row label is shared by both columns, so marking only side 1 still turns it yellow. cs =
    ''' 0 selects the c control, and any other value, including 2 or a negative number, falls to the
    ''' Else branch and selects the s control.
    ''' </summary>
    Private Sub markRopNone(ByVal cs As Short)
        RopNoneLabel.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cRopNone.BackColor = System.Drawing.Color.Yellow Else sRopNone.BackColor = System.Drawing.Color.Yellow
    End Sub

    ''' <summary>
    ''' Same single-row pattern as markRopNone: the label is always painted and cs picks exactly one
    ''' of the two controls.
    ''' </summary>
    Private Sub markRopFull(ByVal cs As Short)
        RopFullLabel.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cRopFull.BackColor = System.Drawing.Color.Yellow Else sRopFull.BackColor = System.Drawing.Color.Yellow
    End Sub

    Private Sub markRopLessClaims(ByVal cs As Short)
        RopLessClaimsLabel.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cRopLessClaims.BackColor = System.Drawing.Color.Yellow Else sRopLessClaims.BackColor = System.Drawing.Color.Yellow
    End Sub

    ''' <summary>
    ''' Like the other Rop rows, this never touches the opposite column, so earlier yellow on the
    ''' other side stays until clearRop runs.
    ''' </summary>
    Private Sub markRopBeforeAge65(ByVal cs As Short)
        RopBeforeAge65Label.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cRopBeforeAge65.BackColor = System.Drawing.Color.Yellow Else sRopBeforeAge65.BackColor = System.Drawing.Color.Yellow
    End Sub

    ''' <summary>
    ''' Always resets the label and both columns of all four Rop rows, so one side cannot be cleared
    ''' alone. If only side 0 is still wrong after this call, the caller must mark side 0 again.
    ''' </summary>
    Private Sub clearRop()
        RopNoneLabel.BackColor = System.Drawing.Color.Transparent
        cRopNone.BackColor = System.Drawing.Color.Transparent
        sRopNone.BackColor = System.Drawing.Color.Transparent

        RopFullLabel.BackColor = System.Drawing.Color.Transparent
        cRopFull.BackColor = System.Drawing.Color.Transparent
        sRopFull.BackColor = System.Drawing.Color.Transparent

        RopLessClaimsLabel.BackColor = System.Drawing.Color.Transparent
        cRopLessClaims.BackColor = System.Drawing.Color.Transparent
        sRopLessClaims.BackColor = System.Drawing.Color.Transparent

        RopBeforeAge65Label.BackColor = System.Drawing.Color.Transparent
        cRopBeforeAge65.BackColor = System.Drawing.Color.Transparent
        sRopBeforeAge65.BackColor = System.Drawing.Color.Transparent
    End Sub

    ''' <summary>
    ''' Runs the pay-period marking for side 0 and then for side 1. The order does not matter,
    ''' because the two passes write to different controls except for the shared labels, which get
    ''' the same colour both times.
    ''' </summary>
    Private Sub markPayPeriodBoth()
        markPayPeriodAll(0)
        markPayPeriodAll(1)
    End Sub

    ''' <summary>
    ''' Marks all four pay-period rows for one side. markPayPeriodAll(0) yields four yellow labels
    ''' plus cPayPeriodLifetime, cPayPeriodPay10, cPayPeriodPay20 and cPayPeriodPayto65.
    ''' </summary>
    Private Sub markPayPeriodAll(ByVal cs As Short)
        markPayPeriodLifetime(cs)
        markPayPeriodPay10(cs)
        markPayPeriodPay20(cs)
        markPayPeriodPayTo65(cs)

    End Sub

    ''' <summary>
    ''' Single pay-period row: the label is set unconditionally, and the one-line If sends cs = 0 to
    ''' the c control and every other value to the s control.
    ''' </summary>
    Private Sub markPayPeriodLifetime(ByVal cs As Short)
        PayPeriodLifetimeLabel.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cPayPeriodLifetime.BackColor = System.Drawing.Color.Yellow Else sPayPeriodLifetime.BackColor = System.Drawing.Color.Yellow
    End Sub

    Private Sub markPayPeriodPay10(ByVal cs As Short)
        PayPeriodPay10Label.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cPayPeriodPay10.BackColor = System.Drawing.Color.Yellow Else sPayPeriodPay10.BackColor = System.Drawing.Color.Yellow
    End Sub

    Private Sub markPayPeriodPay20(ByVal cs As Short)
        PayPeriodPay20Label.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cPayPeriodPay20.BackColor = System.Drawing.Color.Yellow Else sPayPeriodPay20.BackColor = System.Drawing.Color.Yellow
    End Sub

    ''' <summary>
    ''' The control names are spelled Payto65 while this routine is named PayTo65; the code uses
    ''' them exactly as spelled.
    ''' </summary>
    Private Sub markPayPeriodPayTo65(ByVal cs As Short)
        PayPeriodPayto65Label.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cPayPeriodPayto65.BackColor = System.Drawing.Color.Yellow Else sPayPeriodPayto65.BackColor = System.Drawing.Color.Yellow
    End Sub

    ''' <summary>
    ''' Clears the label and both columns of each pay-period row. After this call, all twelve
    ''' backgrounds it touches are Transparent.
    ''' </summary>
    Private Sub clearPayPeriod()
        PayPeriodLifetimeLabel.BackColor = System.Drawing.Color.Transparent
        cPayPeriodLifetime.BackColor = System.Drawing.Color.Transparent
        sPayPeriodLifetime.BackColor = System.Drawing.Color.Transparent

        PayPeriodPay10Label.BackColor = System.Drawing.Color.Transparent
        cPayPeriodPay10.BackColor = System.Drawing.Color.Transparent
        sPayPeriodPay10.BackColor = System.Drawing.Color.Transparent

        PayPeriodPay20Label.BackColor = System.Drawing.Color.Transparent
        cPayPeriodPay20.BackColor = System.Drawing.Color.Transparent
        sPayPeriodPay20.BackColor = System.Drawing.Color.Transparent

        PayPeriodPayto65Label.BackColor = System.Drawing.Color.Transparent
        cPayPeriodPayto65.BackColor = System.Drawing.Color.Transparent
        sPayPeriodPayto65.BackColor = System.Drawing.Color.Transparent
    End Sub

    ''' <summary>
    ''' The monthly Hhc group has a single row, so All only forwards to markMonthlyHhc. Both still
    ''' makes two calls, one per side, which keeps the calling shape identical to the groups that
    ''' have several rows.
    ''' </summary>
    Private Sub markMonthlyHhcBoth()
        markMonthlyHhcAll(0)
        markMonthlyHhcAll(1)
    End Sub

    Private Sub markMonthlyHhcAll(ByVal cs As Short)
        markMonthlyHhc(cs)
    End Sub

    ''' <summary>
    ''' Paints MonthlyHhcLabel and, depending on cs, either cMonthlyHhc (0) or sMonthlyHhc (any
    ''' other value).
    ''' </summary>
    Private Sub markMonthlyHhc(ByVal cs As Short)
        MonthlyHhcLabel.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cMonthlyHhc.BackColor = System.Drawing.Color.Yellow Else sMonthlyHhc.BackColor = System.Drawing.Color.Yellow
    End Sub

    ''' <summary>
    ''' Clears both sides of the monthly Hhc row. Unlike clearHhc, this uses Transparent for the
    ''' controls rather than the Window colour.
    ''' </summary>
    Private Sub clearMonthlyHhc()
        MonthlyHhcLabel.BackColor = System.Drawing.Color.Transparent
        cMonthlyHhc.BackColor = System.Drawing.Color.Transparent
        sMonthlyHhc.BackColor = System.Drawing.Color.Transparent
    End Sub

    ''' <summary>
    ''' Marks the four indemnity rows on both sides. The call order is 0 then 1, though either order
    ''' gives the same end state.
    ''' </summary>
    Private Sub markIndemnityBoth()
        markIndemnityAll(0)
        markIndemnityAll(1)
    End Sub

    ''' <summary>
    ''' Covers the indemnity rows None, NhfOnly, NhfAlf and NhfAlfHhc for one side, each through its
    ''' own single-row routine.
    ''' </summary>
    Private Sub markIndemnityAll(ByVal cs As Short)
        markIndemnityNone(cs)
        markIndemnityNhfOnly(cs)
        markIndemnityNhfAlf(cs)
        markIndemnityNhfAlfHhc(cs)
    End Sub

    ''' <summary>
    ''' Same single-row pattern: the label is always painted, and cs picks the c or s control.
    ''' </summary>
    Private Sub markIndemnityNone(ByVal cs As Short)
        IndemnityNoneLabel.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cIndemnityNone.BackColor = System.Drawing.Color.Yellow Else sIndemnityNone.BackColor = System.Drawing.Color.Yellow
    End Sub

    Private Sub markIndemnityNhfOnly(ByVal cs As Short)
        IndemnityNhfOnlyLabel.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cIndemnityNhfOnly.BackColor = System.Drawing.Color.Yellow Else sIndemnityNhfOnly.BackColor = System.Drawing.Color.Yellow
    End Sub

    Private Sub markIndemnityNhfAlf(ByVal cs As Short)
        IndemnityNhfAlfLabel.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cIndemnityNhfAlf.BackColor = System.Drawing.Color.Yellow Else sIndemnityNhfAlf.BackColor = System.Drawing.Color.Yellow
    End Sub

    Private Sub markIndemnityNhfAlfHhc(ByVal cs As Short)
        IndemnityNhfAlfHhcLabel.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cIndemnityNhfAlfHhc.BackColor = System.Drawing.Color.Yellow Else sIndemnityNhfAlfHhc.BackColor = System.Drawing.Color.Yellow
    End Sub

    ''' <summary>
    ''' Resets all twelve indemnity backgrounds (four labels and eight controls) to Transparent,
    ''' whichever side was marked.
    ''' </summary>
    Private Sub clearIndemnity()
        IndemnityNoneLabel.BackColor = System.Drawing.Color.Transparent
        cIndemnityNone.BackColor = System.Drawing.Color.Transparent
        sIndemnityNone.BackColor = System.Drawing.Color.Transparent

        IndemnityNhfOnlyLabel.BackColor = System.Drawing.Color.Transparent
        cIndemnityNhfOnly.BackColor = System.Drawing.Color.Transparent
        sIndemnityNhfOnly.BackColor = System.Drawing.Color.Transparent

        IndemnityNhfAlfLabel.BackColor = System.Drawing.Color.Transparent
        cIndemnityNhfAlf.BackColor = System.Drawing.Color.Transparent
        sIndemnityNhfAlf.BackColor = System.Drawing.Color.Transparent

        IndemnityNhfAlfHhcLabel.BackColor = System.Drawing.Color.Transparent
        cIndemnityNhfAlfHhc.BackColor = System.Drawing.Color.Transparent
        sIndemnityNhfAlfHhc.BackColor = System.Drawing.Color.Transparent
    End Sub

    ''' <summary>
    ''' Security has one row. Both marks the c and s controls and paints the shared label twice.
    ''' </summary>
    Private Sub markSecurityBoth()
        markSecurityAll(0)
        markSecurityAll(1)
    End Sub

    Private Sub markSecurityAll(ByVal cs As Short)
        markSecurity(cs)
    End Sub

    ''' <summary>
    ''' The label is set first, then cs = 0 paints cSecurity and any other value paints sSecurity.
    ''' </summary>
    Private Sub markSecurity(ByVal cs As Short)
        SecurityLabel.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cSecurity.BackColor = System.Drawing.Color.Yellow Else sSecurity.BackColor = System.Drawing.Color.Yellow
    End Sub

    ''' <summary>
    ''' Returns the label and both security controls to Transparent.
    ''' </summary>
    Private Sub clearSecurity()
        SecurityLabel.BackColor = System.Drawing.Color.Transparent
        cSecurity.BackColor = System.Drawing.Color.Transparent
        sSecurity.BackColor = System.Drawing.Color.Transparent
    End Sub

    ''' <summary>
    ''' Psb follows the one-row pattern: Both runs sides 0 and 1, and All forwards to markPsb.
    ''' </summary>
    Private Sub markPsbBoth()
        markPsbAll(0)
        markPsbAll(1)
    End Sub

    Private Sub markPsbAll(ByVal cs As Short)
        markPsb(cs)
    End Sub

    Private Sub markPsb(ByVal cs As Short)
        PsbLabel.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cPsb.BackColor = System.Drawing.Color.Yellow Else sPsb.BackColor = System.Drawing.Color.Yellow
    End Sub

    ''' <summary>
    ''' Resets the Psb label and both controls together, so one side cannot be cleared alone.
    ''' </summary>
    Private Sub clearPsb()
        PsbLabel.BackColor = System.Drawing.Color.Transparent
        cPsb.BackColor = System.Drawing.Color.Transparent
        sPsb.BackColor = System.Drawing.Color.Transparent
    End Sub

    ''' <summary>
    ''' One-row Hhc group, marked on both sides through the usual All pass-through.
    ''' </summary>
    Private Sub markHhcBoth()
        markHhcAll(0)
        markHhcAll(1)
    End Sub

    Private Sub markHhcAll(ByVal cs As Short)
        markHhc(cs)
    End Sub

    Private Sub markHhc(ByVal cs As Short)
        HhcLabel.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cHhc.BackColor = System.Drawing.Color.Yellow Else sHhc.BackColor = System.Drawing.Color.Yellow
    End Sub

    ''' <summary>
    ''' The label goes Transparent, but cHhc and sHhc return to the system Window colour. After
    ''' clearing, these two controls show the standard editor background rather than the parent's
    ''' colour.
    ''' </summary>
    Private Sub clearHhc()
        HhcLabel.BackColor = System.Drawing.Color.Transparent
        cHhc.BackColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.Window)
        sHhc.BackColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.Window)
    End Sub

    Private Sub markAlfBoth()
        markAlfAll(0)
        markAlfAll(1)
    End Sub

    Private Sub markAlfAll(ByVal cs As Short)
        markAlf(cs)
    End Sub

    ''' <summary>
    ''' Paints AlfLabel and, for cs = 0, cAlf, otherwise sAlf.
    ''' </summary>
    Private Sub markAlf(ByVal cs As Short)
        AlfLabel.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cAlf.BackColor = System.Drawing.Color.Yellow Else sAlf.BackColor = System.Drawing.Color.Yellow
    End Sub

    ''' <summary>
    ''' As with Hhc, the Alf controls are reset to the Window known colour and only the label
    ''' becomes Transparent.
    ''' </summary>
    Private Sub clearAlf()
        AlfLabel.BackColor = System.Drawing.Color.Transparent
        cAlf.BackColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.Window)
        sAlf.BackColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.Window)
    End Sub

    Private Sub markCashBoth()
        markCashAll(0)
        markCashAll(1)
    End Sub

    Private Sub markCashAll(ByVal cs As Short)
        markCash(cs)
    End Sub

    ''' <summary>
    ''' Cash flags two controls per side: cs = 0 paints cCash and cCashAlways, and any other value
    ''' paints sCash and sCashAlways. A block If is used because each branch sets two backgrounds.
    ''' </summary>
    Private Sub markCash(ByVal cs As Short)
        CashLabel.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then
            cCash.BackColor = System.Drawing.Color.Yellow
            cCashAlways.BackColor = System.Drawing.Color.Yellow
        Else
            sCash.BackColor = System.Drawing.Color.Yellow
            sCashAlways.BackColor = System.Drawing.Color.Yellow
        End If
    End Sub

    ''' <summary>
    ''' Resets five backgrounds (the label plus the Cash and CashAlways controls on both sides) so
    ''' that no cash highlight survives.
    ''' </summary>
    Private Sub clearCash()
        CashLabel.BackColor = System.Drawing.Color.Transparent
        cCash.BackColor = System.Drawing.Color.Transparent
        sCash.BackColor = System.Drawing.Color.Transparent
        cCashAlways.BackColor = System.Drawing.Color.Transparent
        sCashAlways.BackColor = System.Drawing.Color.Transparent
    End Sub

    ''' <summary>
    ''' Ssb is a one-row group, marked on both sides through the All pass-through.
    ''' </summary>
    Private Sub markSsbBoth()
        markSsbAll(0)
        markSsbAll(1)
    End Sub

    Private Sub markSsbAll(ByVal cs As Short)
        markSsb(cs)
    End Sub

    ''' <summary>
    ''' The label is always painted, and cs chooses cSsb (0) or sSsb (anything else).
    ''' </summary>
    Private Sub markSsb(ByVal cs As Short)
        SsbLabel.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cSsb.BackColor = System.Drawing.Color.Yellow Else sSsb.BackColor = System.Drawing.Color.Yellow
    End Sub

    Private Sub clearSsb()
        SsbLabel.BackColor = System.Drawing.Color.Transparent
        cSsb.BackColor = System.Drawing.Color.Transparent
        sSsb.BackColor = System.Drawing.Color.Transparent
    End Sub

    ''' <summary>
    ''' Injury is a one-row group. Both runs sides 0 and 1 in turn.
    ''' </summary>
    Private Sub markInjuryBoth()
        markInjuryAll(0)
        markInjuryAll(1)
    End Sub

    Private Sub markInjuryAll(ByVal cs As Short)
        markInjury(cs)
    End Sub

    Private Sub markInjury(ByVal cs As Short)
        InjuryLabel.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cInjury.BackColor = System.Drawing.Color.Yellow Else sInjury.BackColor = System.Drawing.Color.Yellow
    End Sub

    ''' <summary>
    ''' Returns the injury label and both controls to Transparent.
    ''' </summary>
    Private Sub clearInjury()
        InjuryLabel.BackColor = System.Drawing.Color.Transparent
        cInjury.BackColor = System.Drawing.Color.Transparent
        sInjury.BackColor = System.Drawing.Color.Transparent
    End Sub

    ''' <summary>
    ''' Partnership follows the same one-row Both/All/single chain.
    ''' </summary>
    Private Sub markPartnershipBoth()
        markPartnershipAll(0)
        markPartnershipAll(1)
    End Sub

    Private Sub markPartnershipAll(ByVal cs As Short)
        markPartnership(cs)
    End Sub

    Private Sub markPartnership(ByVal cs As Short)
        PartnershipLabel.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cPartnership.BackColor = System.Drawing.Color.Yellow Else sPartnership.BackColor = System.Drawing.Color.Yellow
    End Sub

    ''' <summary>
    ''' Clears the partnership label and both side controls at once.
    ''' </summary>
    Private Sub clearPartnership()
        PartnershipLabel.BackColor = System.Drawing.Color.Transparent
        cPartnership.BackColor = System.Drawing.Color.Transparent
        sPartnership.BackColor = System.Drawing.Color.Transparent
    End Sub

    ''' <summary>
    ''' War is a one-row group, marked on both sides.
    ''' </summary>
    Private Sub markWarBoth()
        markWarAll(0)
        markWarAll(1)
    End Sub

    Private Sub markWarAll(ByVal cs As Short)
        markWar(cs)
    End Sub

    Private Sub markWar(ByVal cs As Short)
        WarLabel.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cWar.BackColor = System.Drawing.Color.Yellow Else sWar.BackColor = System.Drawing.Color.Yellow
    End Sub

    ''' <summary>
    ''' Resets the war label and both controls to Transparent.
    ''' </summary>
    Private Sub clearWar()
        WarLabel.BackColor = System.Drawing.Color.Transparent
        cWar.BackColor = System.Drawing.Color.Transparent
        sWar.BackColor = System.Drawing.Color.Transparent
    End Sub

    ''' <summary>
    ''' Marks every Rg row for side 0 and then side 1, which gives yellow on eight labels and
    ''' sixteen controls.
    ''' </summary>
    Private Sub markRgBoth()
        markRgAll(0)
        markRgAll(1)
    End Sub

    ''' <summary>
    ''' Covers exactly eight Rg rows, in this order: None and then 3, 5, 6, 7, 8, 9 and 10 years.
    ''' For example, markRgAll(0) paints the eight labels and cRgNone through cRgYears10.
    ''' </summary>
    Private Sub markRgAll(ByVal cs As Short)
        markRgNone(cs)
        markRgYears3(cs)
        markRgYears5(cs)
        markRgYears6(cs)
        markRgYears7(cs)
        markRgYears8(cs)
        markRgYears9(cs)
        markRgYears10(cs)
    End Sub

    ''' <summary>
    ''' Each Rg row routine paints its label and then one control, chosen by whether cs equals 0.
    ''' </summary>
    Private Sub markRgNone(ByVal cs As Short)
        RgNoneLabel.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cRgNone.BackColor = System.Drawing.Color.Yellow Else sRgNone.BackColor = System.Drawing.Color.Yellow
    End Sub

    Private Sub markRgYears3(ByVal cs As Short)
        RgYears3Label.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cRgYears3.BackColor = System.Drawing.Color.Yellow Else sRgYears3.BackColor = System.Drawing.Color.Yellow
    End Sub

    Private Sub markRgYears5(ByVal cs As Short)
        RgYears5Label.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cRgYears5.BackColor = System.Drawing.Color.Yellow Else sRgYears5.BackColor = System.Drawing.Color.Yellow
    End Sub

    Private Sub markRgYears6(ByVal cs As Short)
        RgYears6Label.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cRgYears6.BackColor = System.Drawing.Color.Yellow Else sRgYears6.BackColor = System.Drawing.Color.Yellow
    End Sub

    Private Sub markRgYears7(ByVal cs As Short)
        RgYears7Label.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cRgYears7.BackColor = System.Drawing.Color.Yellow Else sRgYears7.BackColor = System.Drawing.Color.Yellow
    End Sub

    Private Sub markRgYears8(ByVal cs As Short)
        RgYears8Label.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cRgYears8.BackColor = System.Drawing.Color.Yellow Else sRgYears8.BackColor = System.Drawing.Color.Yellow
    End Sub

    Private Sub markRgYears9(ByVal cs As Short)
        RgYears9Label.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cRgYears9.BackColor = System.Drawing.Color.Yellow Else sRgYears9.BackColor = System.Drawing.Color.Yellow
    End Sub

    Private Sub markRgYears10(ByVal cs As Short)
        RgYears10Label.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cRgYears10.BackColor = System.Drawing.Color.Yellow Else sRgYears10.BackColor = System.Drawing.Color.Yellow
    End Sub

    ''' <summary>
    ''' Resets the same eight Rg rows the mark routines cover, 24 backgrounds in all, to
    ''' Transparent.
    ''' </summary>
    Private Sub clearRg()
        RgNoneLabel.BackColor = System.Drawing.Color.Transparent
        cRgNone.BackColor = System.Drawing.Color.Transparent
        sRgNone.BackColor = System.Drawing.Color.Transparent

        RgYears3Label.BackColor = System.Drawing.Color.Transparent
        cRgYears3.BackColor = System.Drawing.Color.Transparent
        sRgYears3.BackColor = System.Drawing.Color.Transparent

        RgYears5Label.BackColor = System.Drawing.Color.Transparent
        cRgYears5.BackColor = System.Drawing.Color.Transparent
        sRgYears5.BackColor = System.Drawing.Color.Transparent

        RgYears6Label.BackColor = System.Drawing.Color.Transparent
        cRgYears6.BackColor = System.Drawing.Color.Transparent
        sRgYears6.BackColor = System.Drawing.Color.Transparent

        RgYears7Label.BackColor = System.Drawing.Color.Transparent
        cRgYears7.BackColor = System.Drawing.Color.Transparent
        sRgYears7.BackColor = System.Drawing.Color.Transparent

        RgYears8Label.BackColor = System.Drawing.Color.Transparent
        cRgYears8.BackColor = System.Drawing.Color.Transparent
        sRgYears8.BackColor = System.Drawing.Color.Transparent

        RgYears9Label.BackColor = System.Drawing.Color.Transparent
        cRgYears9.BackColor = System.Drawing.Color.Transparent
        sRgYears9.BackColor = System.Drawing.Color.Transparent

        RgYears10Label.BackColor = System.Drawing.Color.Transparent
        cRgYears10.BackColor = System.Drawing.Color.Transparent
        sRgYears10.BackColor = System.Drawing.Color.Transparent
    End Sub

    ''' <summary>
    ''' Built-in Rg is a one-row group. Both forwards to All for each side.
    ''' </summary>
    Private Sub markRgBuiltInBoth()
        markRgBuiltInAll(0)
        markRgBuiltInAll(1)
    End Sub

    Private Sub markRgBuiltInAll(ByVal cs As Short)
        markRgBuiltIn(cs)
    End Sub

    ''' <summary>
    ''' Paints rgBuiltInLabel and cRgBuiltIn for cs = 0, or sRgBuiltIn for any other value.
    ''' </summary>
    Private Sub markRgBuiltIn(ByVal cs As Short)
        rgBuiltInLabel.BackColor = System.Drawing.Color.Yellow
        If cs = 0 Then cRgBuiltIn.BackColor = System.Drawing.Color.Yellow Else sRgBuiltIn.BackColor = System.Drawing.Color.Yellow
    End Sub

    ''' <summary>
    ''' Clears the built-in Rg label and both controls together.
    ''' </summary>
    Private Sub clearRgBuiltIn()
        rgBuiltInLabel.BackColor = System.Drawing.Color.Transparent
        cRgBuiltIn.BackColor = System.Drawing.Color.Transparent
        sRgBuiltIn.BackColor = System.Drawing.Color.Transparent
    End Sub

    ''' <summary>
    ''' Product takes no side argument and is marked once, because Product is a single control with
    ''' no c/s pair. Both and All are plain pass-throughs to markProduct.
    ''' </summary>
    Private Sub markProductBoth()
        markProductAll()
    End Sub

    Private Sub markProductAll()
        markProduct()
    End Sub

    ''' <summary>
    ''' Paints the product label and the Product control. No branch is needed since there is only
    ''' one control.
    ''' </summary>
    Private Sub markProduct()
        ProductLabel.BackColor = System.Drawing.Color.Yellow
        Product.BackColor = System.Drawing.Color.Yellow
    End Sub

    ''' <summary>
    ''' The label becomes Transparent, but Product returns to the Window colour, matching how Hhc
    ''' and Alf controls are cleared.
    ''' </summary>
    Private Sub clearProduct()
        ProductLabel.BackColor = System.Drawing.Color.Transparent
        Product.BackColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.Window)
    End Sub

    ''' <summary>
    ''' Takes no side selector and touches only sApplyingLabel and sName. Calling it repeatedly
    ''' leaves the same state.
    ''' </summary>
    Private Sub marksApplying()
        sApplyingLabel.BackColor = System.Drawing.Color.Yellow
        sName.BackColor = System.Drawing.Color.Yellow
    End Sub

    ''' <summary>
    ''' Resets sName with Color.FromKnownColor(KnownColor.Transparent), and the label with
    ''' Color.Transparent. Both give a transparent background, unlike the Window colour used by
    ''' clearProduct.
    ''' </summary>
    Private Sub clearsApplying()
        sApplyingLabel.BackColor = System.Drawing.Color.Transparent
        sName.BackColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.Transparent)
    End Sub

#End Region

End Class
