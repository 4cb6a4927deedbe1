' Keeps part of a quote-input user control in step with two quote objects, q(0) and q(1), and with
' v(0) and v(1) for the print setting. Editors with a c prefix write into q(0) and usually copy
' the same value into the second quote through setGroup, setNtq or setHhcPercent, while s-prefixed
' editors change only q(1). Most handlers raise init, write the model, lower init and then call
' recalc once. Other parts fill the state list alongside a parallel enum array, lay out the
' benefit rows that apply in the chosen state, and keep two check buttons working as a single
' old-or-new rates switch.
Imports DrariNoRateEngine
Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    Enum QuoteType
        One
        Two
        Census
    End Enum

    'prints old or new rates
    Public Sub setPrintOldRates(ByVal PrintOldRates As Boolean)
        q(0).PrintOldRates = PrintOldRates
        q(1).PrintOldRates = PrintOldRates
        v(0).PrintOldRates = PrintOldRates
        v(1).PrintOldRates = PrintOldRates
        ' The button set to True fires its CheckedChanged handler, which repeats the four flag
        ' writes, clears the other button and restyles both; for example, True here checks
        ' CheckButton2, and the captions then read "Will Print Old Rates" and "Print New Rates".
        CheckButton1.Checked = Not PrintOldRates
        CheckButton2.Checked = PrintOldRates
    End Sub

    ''' <summary>
    ''' CheckButton2 is the old-rates button, so its checked state is the answer; the handlers below
    ''' keep the two buttons opposite.
    ''' </summary>
    Public Function getPrintOldRates() As Boolean
        Return CheckButton2.Checked
    End Function

    ''' <summary>
    ''' Rebuilds the State combo and aStateItems together, so item i in the list and aStateItems(i)
    ''' name the same state and a selected index can be mapped to an Enums.State through the array.
    ''' Adding, removing or reordering a state must change both lines of its pair.
    ''' </summary>
    Private Sub setStateAvailable()

        'Fill the list of states that can be included in the rate quote

        Dim boolCompare As Boolean
        ' Starts at -1 so the first increment gives index 0; after the last entry it holds 48, the
        ' highest filled slot, which the search loop below uses as its upper bound.
        Dim enum_count As Short = -1

        'Check if the current state equals an enum in the array
        'If so, select it; if not, select the first state in the list

        State.Properties.Items.Clear()

        enum_count += 1 'first index is zero, then plus 1 each time
        State.Properties.Items.Add("Alabama")
        aStateItems(enum_count) = Enums.State.Alabama

        enum_count += 1
        State.Properties.Items.Add("Alaska")
        aStateItems(enum_count) = Enums.State.Alaska

        enum_count += 1
        State.Properties.Items.Add("Arizona")
        aStateItems(enum_count) = Enums.State.Arizona

        enum_count += 1
        State.Properties.Items.Add("Arkansas")
        aStateItems(enum_count) = Enums.State.Arkansas

        enum_count += 1
        State.Properties.Items.Add("California")
        aStateItems(enum_count) = Enums.State.California

        enum_count += 1
        State.Properties.Items.Add("Colorado")
        aStateItems(enum_count) = Enums.State.Colorado

        enum_count += 1
        State.Properties.Items.Add("Connecticut")
        aStateItems(enum_count) = Enums.State.Connecticut

        enum_count += 1
        State.Properties.Items.Add("Delaware")
        aStateItems(enum_count) = Enums.State.Delaware

        enum_count += 1
        ' The list shows "DC" while the array holds District_of_Columbia; only the shared index
        ' links the text to the enum.
        State.Properties.Items.Add("DC")
        aStateItems(enum_count) = Enums.State.District_of_Columbia

        enum_count += 1
        State.Properties.Items.Add("Florida")
        aStateItems(enum_count) = Enums.State.Florida

        enum_count += 1
        State.Properties.Items.Add("Georgia")
        aStateItems(enum_count) = Enums.State.Georgia

        enum_count += 1
        State.Properties.Items.Add("Idaho")
        aStateItems(enum_count) = Enums.State.Idaho

        enum_count += 1
        State.Properties.Items.Add("Illinois")
        aStateItems(enum_count) = Enums.State.Illinois

        enum_count += 1
        State.Properties.Items.Add("Indiana")
        aStateItems(enum_count) = Enums.State.Indiana

        enum_count += 1
        State.Properties.Items.Add("Iowa")
        aStateItems(enum_count) = Enums.State.Iowa

        enum_count += 1
        State.Properties.Items.Add("Kansas")
        aStateItems(enum_count) = Enums.State.Kansas
        enum_count += 1
        State.Properties.Items.Add("Kentucky")
        aStateItems(enum_count) = Enums.State.Kentucky
        enum_count += 1
        State.Properties.Items.Add("Louisiana")
        aStateItems(enum_count) = Enums.State.Louisiana
        enum_count += 1
        State.Properties.Items.Add("Maine")
        aStateItems(enum_count) = Enums.State.Maine
        enum_count += 1
        State.Properties.Items.Add("Maryland")
        aStateItems(enum_count) = Enums.State.Maryland
        enum_count += 1
        State.Properties.Items.Add("Massachusetts")
        aStateItems(enum_count) = Enums.State.Massachusetts
        enum_count += 1
        State.Properties.Items.Add("Michigan")
        aStateItems(enum_count) = Enums.State.Michigan
        enum_count += 1
        State.Properties.Items.Add("Minnesota")
        aStateItems(enum_count) = Enums.State.Minnesota
        enum_count += 1
        State.Properties.Items.Add("Mississippi")
        aStateItems(enum_count) = Enums.State.Mississippi
        enum_count += 1
        State.Properties.Items.Add("Missouri")
        aStateItems(enum_count) = Enums.State.Missouri
        enum_count += 1
        State.Properties.Items.Add("Montana")
        aStateItems(enum_count) = Enums.State.Montana
        enum_count += 1
        State.Properties.Items.Add("Nebraska")
        aStateItems(enum_count) = Enums.State.Nebraska
        enum_count += 1
        State.Properties.Items.Add("Nevada")
        aStateItems(enum_count) = Enums.State.Nevada
        enum_count += 1
        State.Properties.Items.Add("New Hampshire")
        aStateItems(enum_count) = Enums.State.New_Hampshire
        enum_count += 1
        State.Properties.Items.Add("New Jersey")
        aStateItems(enum_count) = Enums.State.New_Jersey
        enum_count += 1
        State.Properties.Items.Add("New Mexico")
        aStateItems(enum_count) = Enums.State.New_Mexico
        enum_count += 1
        State.Properties.Items.Add("North Carolina")
        aStateItems(enum_count) = Enums.State.North_Carolina
        enum_count += 1
        State.Properties.Items.Add("North Dakota")
        aStateItems(enum_count) = Enums.State.North_Dakota
        enum_count += 1
        State.Properties.Items.Add("Ohio")
        aStateItems(enum_count) = Enums.State.Ohio
        enum_count += 1
        State.Properties.Items.Add("Oklahoma")
        aStateItems(enum_count) = Enums.State.Oklahoma
        enum_count += 1
        State.Properties.Items.Add("Oregon")
        aStateItems(enum_count) = Enums.State.Oregon
        enum_count += 1
        State.Properties.Items.Add("Pennsylvania")
        aStateItems(enum_count) = Enums.State.Pennsylvania
        enum_count += 1
        State.Properties.Items.Add("Rhode Island")
        aStateItems(enum_count) = Enums.State.Rhode_Island
        enum_count += 1
        State.Properties.Items.Add("South Carolina")
        aStateItems(enum_count) = Enums.State.South_Carolina
        enum_count += 1
        State.Properties.Items.Add("South Dakota")
        aStateItems(enum_count) = Enums.State.South_Dakota
        enum_count += 1
        State.Properties.Items.Add("Tennessee")
        aStateItems(enum_count) = Enums.State.Tennessee
        enum_count += 1
        State.Properties.Items.Add("Texas")
        aStateItems(enum_count) = Enums.State.Texas
        enum_count += 1
        State.Properties.Items.Add("Utah")
        aStateItems(enum_count) = Enums.State.Utah
        enum_count += 1
        State.Properties.Items.Add("Vermont")
        aStateItems(enum_count) = Enums.State.Vermont
        enum_count += 1
        State.Properties.Items.Add("Virginia")
        aStateItems(enum_count) = Enums.State.Virginia
        enum_count += 1
        State.Properties.Items.Add("Washington")
        aStateItems(enum_count) = Enums.State.Washington
        enum_count += 1
        State.Properties.Items.Add("West Virginia")
        aStateItems(enum_count) = Enums.State.West_Virginia
        enum_count += 1
        State.Properties.Items.Add("Wisconsin")
        aStateItems(enum_count) = Enums.State.Wisconsin
        enum_count += 1
        State.Properties.Items.Add("Wyoming")
        aStateItems(enum_count) = Enums.State.Wyoming

        ' The loop checks all 49 filled slots and does not stop at a match, because boolCompare
        ' only records whether any slot equals q(0).State.
        boolCompare = False
        For x As Short = 0 To enum_count
            If q(0).State = aStateItems(x) Then
                boolCompare = True
            End If
        Next x

        ' init is raised only around setState and lowered right after it, the same bracket the
        ' handlers below use, so the two lines must stay paired.
        init += 1
        If boolCompare = True Then
            setState(0, q(0).State)
        Else
            ' Falls back to slot 0, Alabama, when q(0).State holds a value that is not in the
            ' list.
            setState(0, aStateItems(0))
        End If
        init -= 1

    End Sub

    ''' <summary>
    ''' Decides which of the Nhf, Alf and Hhc benefit rows are shown, records the final choice in
    ''' aNhf, aAlf and aHhc, and stacks the shown rows without gaps. The state and product rules
    ''' only ever clear pAlf or pHhc, so a row the caller turned off is never turned back on.
    ''' </summary>
    Private Sub setMdbAvailable(ByVal pNhf As Boolean, ByVal pAlf As Boolean, ByVal pHhc As Boolean)
        Dim top As Integer

        ' Y position of the first shown row; each shown row pushes the next one down by 26 pixels.
        top = 22

        '5/14/2007 disable alf in following
        Select Case q(0).State
            Case Enums.State.Kansas : pAlf = False
            Case Enums.State.Maryland : pAlf = False
        End Select

        'disable products in following
        If q(0).State = Enums.State.Wisconsin Then
            ' Wisconsin drops the Alf row only when the first quote's product is WISE.
            If q(0).Product = Enums.Product.WISE Then
                pAlf = False
            End If
        End If

        ' California reuses the Nhf row under a different caption and hides both other rows. The
        ' caption is reset on every call, so leaving California restores "Nursing Home Facility".
        If q(0).State = Enums.State.California Then
            NhfLabel.Text = "Maximum Daily Benefit"
            pAlf = False
            pHhc = False
        Else
            NhfLabel.Text = "Nursing Home Facility"
        End If

        ' Stored after the overrides, so these fields hold what is shown rather than what the
        ' caller asked for.
        aNhf = pNhf
        aAlf = pAlf
        aHhc = pHhc

        ' Example: pNhf False with pAlf and pHhc True puts the Alf row at 22 and the Hhc row at
        ' 48, with each label one pixel higher; rows that are not shown keep their old Top and are
        ' only hidden below.
        If pNhf = True Then
            NhfGridButton.Top = top
            NhfLabel.Top = top - 1
            cNhf.Top = top
            sNhf.Top = top
            top = top + 26
        End If
        If pAlf = True Then
            AlfGridButton.Top = top
            AlfLabel.Top = top - 1
            cAlf.Top = top
            sAlf.Top = top
            top = top + 26
        End If
        If pHhc = True Then
            HhcGridButton.Top = top
            HhcLabel.Top = top - 1
            cHhc.Top = top
            sHhc.Top = top
            top = top + 26
        End If

        ' A grid button needs both its row flag and gridbuttonsenabled, while the label and the
        ' two editors follow the row flag alone.
        NhfGridButton.Visible = (pNhf And gridbuttonsenabled)
        NhfLabel.Visible = pNhf
        cNhf.Visible = pNhf
        sNhf.Visible = pNhf
        AlfGridButton.Visible = (pAlf And gridbuttonsenabled)
        AlfLabel.Visible = pAlf
        cAlf.Visible = pAlf
        sAlf.Visible = pAlf
        HhcGridButton.Visible = (pHhc And gridbuttonsenabled)
        HhcLabel.Visible = pHhc
        cHhc.Visible = pHhc
        sHhc.Visible = pHhc

    End Sub

    ''' <summary>
    ''' A group picked for the first quote is copied to the second through setGroup, while the
    ''' s-side handlers below change only q(1), so picking a c-side group overwrites an earlier
    ''' s-side choice.
    ''' </summary>
    Private Sub cGroupNone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cGroupNone.CheckedChanged
        ' Returning when the control turns unchecked means only a change to checked updates the
        ' quote and runs recalc.
        If Not cGroupNone.Checked Then Exit Sub
        init += 1
        q(0).Group = Enums.Group.None
        setGroup(1, Enums.Group.None)
        init -= 1
        recalc()
    End Sub

    Private Sub cGroup5Percent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cGroup5Percent.CheckedChanged
        If Not cGroup5Percent.Checked Then Exit Sub
        init += 1
        q(0).Group = Enums.Group.Percent5
        setGroup(1, Enums.Group.Percent5)
        init -= 1
        recalc()
    End Sub

    Private Sub cGroup10Percent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cGroup10Percent.CheckedChanged
        If Not cGroup10Percent.Checked Then Exit Sub
        init += 1
        q(0).Group = Enums.Group.Percent10
        setGroup(1, Enums.Group.Percent10)
        init -= 1
        recalc()
    End Sub

    Private Sub cGroup15Percent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cGroup15Percent.CheckedChanged
        If Not cGroup15Percent.Checked Then Exit Sub
        init += 1
        q(0).Group = Enums.Group.Percent15
        setGroup(1, Enums.Group.Percent15)
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Changes only the second quote's group; nothing is copied back to q(0).
    ''' </summary>
    Private Sub sGroupNone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sGroupNone.CheckedChanged
        If Not sGroupNone.Checked Then Exit Sub
        init += 1
        q(1).Group = Enums.Group.None
        init -= 1
        recalc()
    End Sub

    Private Sub sGroup5Percent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sGroup5Percent.CheckedChanged
        If Not sGroup5Percent.Checked Then Exit Sub
        init += 1
        q(1).Group = Enums.Group.Percent5
        init -= 1
        recalc()
    End Sub

    Private Sub sGroup10Percent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sGroup10Percent.CheckedChanged
        If Not sGroup10Percent.Checked Then Exit Sub
        init += 1
        q(1).Group = Enums.Group.Percent10
        init -= 1
        recalc()
    End Sub

    Private Sub sGroup15Percent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sGroup15Percent.CheckedChanged
        If Not sGroup15Percent.Checked Then Exit Sub
        init += 1
        q(1).Group = Enums.Group.Percent15
        init -= 1
        recalc()
    End Sub

    Private Sub NTQ_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NTQ.SelectedIndexChanged
        init += 1

        ' The selected index is used directly as a position in aNtqItems, so that array must be
        ' filled in the same order as the NTQ list; the value goes to q(0) and, through setNtq, to
        ' the second quote.
        q(0).Ntq = aNtqItems(NTQ.SelectedIndex)
        setNtq(1, aNtqItems(NTQ.SelectedIndex))
        'following changes benefits
        changeProduct(q(0).Product)

        ' recalc runs once, after init is lowered and after changeProduct has reapplied the
        ' current product for the new value.
        init -= 1
        recalc()

    End Sub

    Private Sub cName_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cName.Enter

    End Sub

    Private Sub sName_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles sName.Enter

    End Sub

    ''' <summary>
    ''' A double-click on the product caption toggles the main form's WISE setting, but only while
    ''' the first quote is in Wisconsin; in other states nothing happens.
    ''' </summary>
    Private Sub ProductLabel_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProductLabel.DoubleClick
        If q(0).State = Enums.State.Wisconsin Then
            ' MainformRef is filled from ParentForm the first time it is needed and reused after
            ' that.
            If IsNothing(MainformRef) Then MainformRef = ParentForm
            MainformRef.setEnableProductWISE(Not MainformRef.getEnableProductWISE)
            ' The product list is rebuilt from the new setting before the current product is
            ' applied again, and Beep is the only sign that the toggle happened.
            setProductAvailable()
            changeProduct(q(0).Product)
            Beep()
        End If
    End Sub

    ''' <summary>
    ''' Shows the States dialog modally and applies its StatePicked to the first quote after the
    ''' dialog closes; the value is read before Dispose, and unlike in setStateAvailable this
    ''' setState call is not wrapped in init.
    ''' </summary>
    Private Sub StateLabel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateLabel.Click
        Dim f As States
        f = New States
        f.ShowDialog()
        setState(0, f.StatePicked)
        f.Dispose()
        f = Nothing
    End Sub

    ''' <summary>
    ''' Timer1 and Timer2 hand off to each other: each stops itself, sets one color and starts the
    ''' other, so DisabledStatesLabel blinks black and white with one timer running at a time, and
    ''' each color lasts for the interval of the timer that changes it back.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        DisabledStatesLabel.ForeColor = Color.Black
        Timer2.Enabled = True
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Enabled = False
        DisabledStatesLabel.ForeColor = Color.White
        Timer1.Enabled = True
    End Sub

    Private Sub Quote_Inputs_Universal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shows the first tab page on load, whatever page was selected before.
        MaxTabControl.SelectedTabPageIndex = 0
    End Sub

    ''' <summary>
    ''' The check is based on the first quote's state and only acts in California: checking cCFBI
    ''' sets both quotes to HhcPercent 150, and unchecking sets both to 100.
    ''' </summary>
    Private Sub cCFBI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cCFBI.CheckedChanged
        If q(0).State <> Enums.State.California Then Exit Sub 'exit if not in California
        init += 1
        If cCFBI.Checked Then 'if cfbi is checked
            setHhcPercent(0, Enums.HhcPercent.Percent150)
            setHhcPercent(1, Enums.HhcPercent.Percent150)
        Else
            setHhcPercent(0, Enums.HhcPercent.Percent100)
            setHhcPercent(1, Enums.HhcPercent.Percent100)
        End If
        init -= 1
        recalc()
    End Sub

    Private Sub sCFBI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sCFBI.CheckedChanged
        ' This changes only the second quote, yet it still tests q(0).State, so it does nothing
        ' unless the first quote is in California.
        If q(0).State <> Enums.State.California Then Exit Sub 'exit if not in California
        init += 1
        If sCFBI.Checked Then 'if sfbi is checked
            setHhcPercent(1, Enums.HhcPercent.Percent150)
        Else
            setHhcPercent(1, Enums.HhcPercent.Percent100)
        End If
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' CheckButton1 and CheckButton2 work as one two-way switch: the button turned on writes
    ''' PrintOldRates on all four quote objects, unchecks its partner and restyles both, the active
    ''' one borderless on a green-yellow back and the other as underlined blue text. Turning a
    ''' button off does nothing here, because the partner's handler does the work.
    ''' </summary>
    Private Sub CheckButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckButton1.CheckedChanged
        If CheckButton1.Checked Then
            ' Model writes are skipped while q(0) is Nothing, but the partner is still cleared and
            ' both buttons are still restyled.
            If Not IsNothing(q(0)) Then
                q(0).PrintOldRates = False
                q(1).PrintOldRates = False
                v(0).PrintOldRates = False
                v(1).PrintOldRates = False
            End If

            ' Unchecking the partner fires its handler, which returns at once because that button
            ' is no longer checked, so the two handlers do not call each other in a loop.
            CheckButton2.Checked = False
            CheckButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
            CheckButton1.Text = "Will Print New Rates"
            CheckButton1.ForeColor = Color.Black
            CheckButton1.Appearance.BackColor = Color.GreenYellow
            CheckButton1.Font = New Font("Tahoma", 8.5, FontStyle.Regular, GraphicsUnit.Point)

            CheckButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
            CheckButton2.Text = "Print Old Rates"
            CheckButton2.ForeColor = Color.Blue
            CheckButton2.Appearance.BackColor = Color.Transparent
            CheckButton2.Font = New Font("Tahoma", 8.5, FontStyle.Underline, GraphicsUnit.Point)

        End If
    End Sub

    ''' <summary>
    ''' Mirror of CheckButton1_CheckedChanged, writing True and swapping the captions and styles.
    ''' </summary>
    Private Sub CheckButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckButton2.CheckedChanged
        If CheckButton2.Checked Then
            If Not IsNothing(q(0)) Then
                q(0).PrintOldRates = True
                q(1).PrintOldRates = True
                v(0).PrintOldRates = True
                v(1).PrintOldRates = True
            End If

            CheckButton1.Checked = False
            CheckButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
            CheckButton2.Text = "Will Print Old Rates"
            CheckButton2.ForeColor = Color.Black
            CheckButton2.Appearance.BackColor = Color.GreenYellow
            CheckButton2.Font = New Font("Tahoma", 8.5, FontStyle.Regular, GraphicsUnit.Point)

            CheckButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
            CheckButton1.Text = "Print New Rates"
            CheckButton1.ForeColor = Color.Blue
            CheckButton1.Appearance.BackColor = Color.Transparent
            CheckButton1.Font = New Font("Tahoma", 8.5, FontStyle.Underline, GraphicsUnit.Point)

        End If
    End Sub

End Class
