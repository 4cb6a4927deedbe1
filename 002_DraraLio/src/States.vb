''' <summary>
''' Presents a modal picker in which each state or district appears as a clickable abbreviation at
''' fixed coordinates on Panel2, and also supplies shared lookups from the State enum to full names
''' and postal abbreviations. The constructor runs the designer setup and then MyInit, which calls
''' addState once per enum member; each label carries its enum value in Tag. A click copies that Tag
''' into mStatePicked and sets DialogResult to OK, after which a caller reads StatePicked. The
''' lookups depend on the enum's order matching the order of both string arrays exactly.
''' </summary>
Public Class States

    ''' <summary>
    ''' Members take the default values 0 through 50 in this order, and those values double as
    ''' indexes into the GetNames and GetAbbrs arrays and into stateLabels, so inserting or
    ''' reordering a member shifts every lookup.
    ''' </summary>
    Public Enum State
        Alabama
        Alaska
        Arizona
        Arkansas
        California
        Colorado
        Connecticut
        Delaware
        District_of_Columbia
        Florida
        Georgia
        Hawaii
        Idaho
        Illinois
        Indiana
        Iowa
        Kansas
        Kentucky
        Louisiana
        Maine
        Maryland
        Massachusetts
        Michigan
        Minnesota
        Mississippi
        Missouri
        Montana
        Nebraska
        Nevada
        New_Hampshire
        New_Jersey
        New_Mexico
        New_York
        North_Carolina
        North_Dakota
        Ohio
        Oklahoma
        Oregon
        Pennsylvania
        Rhode_Island
        South_Carolina
        South_Dakota
        Tennessee
        Texas
        Utah
        Vermont
        Virginia
        Washington
        West_Virginia
        Wisconsin
        Wyoming
    End Enum


    ''' <summary>
    ''' Builds a fresh 51-element array on every call; VB's Dim names(50) sets the upper bound, so
    ''' indexes run 0 to 50. Names use spaces where the enum members use underscores, e.g. index 8
    ''' is District of Columbia for District_of_Columbia.
    ''' </summary>
    Friend Shared Function GetNames() As String()
        Dim names(50) As String
        names(0) = "Alabama"
        names(1) = "Alaska"
        names(2) = "Arizona"
        names(3) = "Arkansas"
        names(4) = "California"
        names(5) = "Colorado"
        names(6) = "Connecticut"
        names(7) = "Delaware"
        names(8) = "District of Columbia"
        names(9) = "Florida"
        names(10) = "Georgia"
        names(11) = "Hawaii"
        names(12) = "Idaho"
        names(13) = "Illinois"
        names(14) = "Indiana"
        names(15) = "Iowa"
        names(16) = "Kansas"
        names(17) = "Kentucky"
        names(18) = "Louisiana"
        names(19) = "Maine"
        names(20) = "Maryland"
        names(21) = "Massachusetts"
        names(22) = "Michigan"
        names(23) = "Minnesota"
        names(24) = "Mississippi"
        names(25) = "Missouri"
        names(26) = "Montana"
        names(27) = "Nebraska"
        names(28) = "Nevada"
        names(29) = "New Hampshire"
        names(30) = "New Jersey"
        names(31) = "New Mexico"
        names(32) = "New York"
        names(33) = "North Carolina"
        names(34) = "North Dakota"
        names(35) = "Ohio"
        names(36) = "Oklahoma"
        names(37) = "Oregon"
        names(38) = "Pennsylvania"
        names(39) = "Rhode Island"
        names(40) = "South Carolina"
        names(41) = "South Dakota"
        names(42) = "Tennessee"
        names(43) = "Texas"
        names(44) = "Utah"
        names(45) = "Vermont"
        names(46) = "Virginia"
        names(47) = "Washington"
        names(48) = "West Virginia"
        names(49) = "Wisconsin"
        names(50) = "Wyoming"
        Return names
    End Function

    ''' <summary>
    ''' Same layout as GetNames: entry i is the postal abbreviation for the enum member with value
    ''' i, e.g. index 8 (District_of_Columbia) gives DC. MyInit uses these strings as the label
    ''' text.
    ''' </summary>
    Friend Shared Function GetAbbrs() As String()
        Dim abbrs(50) As String
        abbrs(0) = "AL"
        abbrs(1) = "AK"
        abbrs(2) = "AZ"
        abbrs(3) = "AR"
        abbrs(4) = "CA"
        abbrs(5) = "CO"
        abbrs(6) = "CT"
        abbrs(7) = "DE"
        abbrs(8) = "DC"
        abbrs(9) = "FL"
        abbrs(10) = "GA"
        abbrs(11) = "HI"
        abbrs(12) = "ID"
        abbrs(13) = "IL"
        abbrs(14) = "IN"
        abbrs(15) = "IA"
        abbrs(16) = "KS"
        abbrs(17) = "KY"
        abbrs(18) = "LA"
        abbrs(19) = "ME"
        abbrs(20) = "MD"
        abbrs(21) = "MA"
        abbrs(22) = "MI"
        abbrs(23) = "MN"
        abbrs(24) = "MS"
        abbrs(25) = "MO"
        abbrs(26) = "MT"
        abbrs(27) = "NE"
        abbrs(28) = "NV"
        abbrs(29) = "NH"
        abbrs(30) = "NJ"
        abbrs(31) = "NM"
        abbrs(32) = "NY"
        abbrs(33) = "NC"
        abbrs(34) = "ND"
        abbrs(35) = "OH"
        abbrs(36) = "OK"
        abbrs(37) = "OR"
        abbrs(38) = "PA"
        abbrs(39) = "RI"
        abbrs(40) = "SC"
        abbrs(41) = "SD"
        abbrs(42) = "TN"
        abbrs(43) = "TX"
        abbrs(44) = "UT"
        abbrs(45) = "VT"
        abbrs(46) = "VA"
        abbrs(47) = "WA"
        abbrs(48) = "WV"
        abbrs(49) = "WI"
        abbrs(50) = "WY"
        Return abbrs
    End Function

    ''' <summary>
    ''' Converts the enum to its integer value and indexes the array, so State.Texas (43) yields TX;
    ''' a value cast from outside 0 to 50 throws IndexOutOfRangeException. The array is rebuilt on
    ''' each call, so calling this in a loop rebuilds it every time.
    ''' </summary>
    Public Shared Function GetAbbr(ByVal i As State) As String
        Dim abbrs() As String = GetAbbrs()
        GetAbbr = abbrs(i)
    End Function
    ''' <summary>
    ''' Works like GetAbbr but against GetNames, so State.New_York (32) yields New York.
    ''' </summary>
    Public Shared Function GetName(ByVal i As State) As String
        Dim names() As String = GetNames()
        GetName = names(i)
    End Function

    ''' <summary>
    ''' Holds the integer value of the last label clicked; it stays 0, which equals State.Alabama,
    ''' if the form closes without a click, so callers need to check the dialog result before
    ''' trusting it.
    ''' </summary>
    Friend ReadOnly Property StatePicked() As Integer
        Get
            StatePicked = mStatePicked
        End Get
    End Property

    ''' <summary>
    ''' Defined purely as the complement of IsAimState, so every enum member falls into exactly one
    ''' of the two groups.
    ''' </summary>
    Public Shared Function IsGcUsaState(ByVal WhichState As State) As Boolean
        IsGcUsaState = Not IsAimState(WhichState)
    End Function

    ''' <summary>
    ''' Returns True only for the 24 members listed in the Case; any other value, including one cast
    ''' from outside the enum, keeps the False set first.
    ''' </summary>
    Public Shared Function IsAimState(ByVal WhichState As State) As Boolean
        IsAimState = False
        Select Case WhichState
            Case State.Alaska, State.Arizona, State.Arkansas, State.California, State.Colorado, State.Hawaii, State.Idaho, State.Kansas, State.Louisiana, State.Maine, State.Michigan, State.Montana, State.Nebraska, State.Nevada, State.New_Hampshire, State.New_Mexico, State.New_York, State.Oklahoma, State.Oregon, State.Texas, State.Utah, State.Vermont, State.Washington, State.Wyoming
                IsAimState = True
        End Select
    End Function

    Private mStatePicked As Integer
    ''' <summary>
    ''' Shared by every label: lblMouseDown stores the pressed label's colour here and lblMouseUp
    ''' writes it back, so it holds only one colour at a time.
    ''' </summary>
    Private saveColor As System.Drawing.Color
    ''' <summary>
    ''' Indexed by enum value (0 to 50), one slot per label created in addState.
    ''' </summary>
    Dim stateLabels(50) As System.Windows.Forms.LinkLabel

    ''' <summary>
    ''' Creates one link label, stores it in stateLabels at the enum's index and tags it with the
    ''' enum value that lblstateclick later reads back. leftPos and topPos are pixel offsets inside
    ''' Panel2.
    ''' </summary>
    Private Sub addState(ByVal stateText As String, ByVal stateValue As State, ByVal leftPos As Integer, ByVal topPos As Integer, ByVal labelBackColor As System.Drawing.Color)
        stateLabels(stateValue) = New System.Windows.Forms.LinkLabel
        ' Adding the label to the form and then setting Parent to Panel2 below moves it into
        ' Panel2's control collection, so its Left and Top are measured from Panel2's corner.
        Controls.Add(CType(stateLabels(stateValue), Control))
        With stateLabels(stateValue)
            .Tag = stateValue
            .Left = leftPos
            .Top = topPos
            .AutoSize = True
            .Height = 14
            .Text = stateText
            .Parent = Panel2
            .BackColor = labelBackColor
            .ForeColor = System.Drawing.Color.Blue
            .Visible = True
            .LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
            ' Raises the label above controls already in Panel2 so it stays visible and clickable.
            .BringToFront()
            AddHandler .Click, AddressOf lblstateclick
            AddHandler .MouseDown, AddressOf lblMouseDown
            AddHandler .MouseUp, AddressOf lblMouseUp
            AddHandler .KeyUp, AddressOf mykeyup

        End With
    End Sub

    ''' <summary>
    ''' Called from the constructor after InitializeComponent, since addState needs Panel2 to exist.
    ''' Each call pairs the abbreviation at index i with the enum member of value i, so these lines
    ''' must follow the enum order.
    ''' </summary>
    Private Sub MyInit()
        Dim backColor1 As System.Drawing.Color = System.Drawing.Color.FromArgb(240, 240, 240)
        ' This blue-grey shade is used for ten entries (CT, DE, DC, HI, MD, MA, NH, NJ, RI, VT);
        ' every other label gets the light grey above.
        Dim backcolor2 As System.Drawing.Color = System.Drawing.Color.FromArgb(156, 182, 206)
        Dim abbrs() As String = GetAbbrs()

        addState(abbrs(0), DraraLio.States.State.Alabama, 281, 174, backColor1)
        addState(abbrs(1), DraraLio.States.State.Alaska, 48, 204, backColor1)
        addState(abbrs(2), DraraLio.States.State.Arizona, 80, 154, backColor1)
        addState(abbrs(3), DraraLio.States.State.Arkansas, 232, 156, backColor1)
        addState(abbrs(4), DraraLio.States.State.California, 21, 118, backColor1)
        addState(abbrs(5), DraraLio.States.State.Colorado, 131, 113, backColor1)
        addState(abbrs(6), DraraLio.States.State.Connecticut, 402, 80, backcolor2)
        addState(abbrs(7), DraraLio.States.State.Delaware, 390, 106, backcolor2)
        addState(abbrs(8), DraraLio.States.State.District_of_Columbia, 384, 133, backcolor2)
        addState(abbrs(9), DraraLio.States.State.Florida, 333, 216, backColor1)
        addState(abbrs(10), DraraLio.States.State.Georgia, 308, 170, backColor1)
        addState(abbrs(11), DraraLio.States.State.Hawaii, 119, 230, backcolor2)
        addState(abbrs(12), DraraLio.States.State.Idaho, 73, 60, backColor1)
        addState(abbrs(13), DraraLio.States.State.Illinois, 257, 102, backColor1)
        addState(abbrs(14), DraraLio.States.State.Indiana, 278, 101, backColor1)
        addState(abbrs(15), DraraLio.States.State.Iowa, 223, 84, backColor1)
        addState(abbrs(16), DraraLio.States.State.Kansas, 187, 120, backColor1)
        addState(abbrs(17), DraraLio.States.State.Kentucky, 292, 123, backColor1)
        addState(abbrs(18), DraraLio.States.State.Louisiana, 235, 192, backColor1)
        addState(abbrs(19), DraraLio.States.State.Maine, 387, 23, backColor1)
        addState(abbrs(20), DraraLio.States.State.Maryland, 387, 119, backcolor2)
        addState(abbrs(21), DraraLio.States.State.Massachusetts, 409, 48, backcolor2)
        addState(abbrs(22), DraraLio.States.State.Michigan, 285, 70, backColor1)
        addState(abbrs(23), DraraLio.States.State.Minnesota, 211, 47, backColor1)
        addState(abbrs(24), DraraLio.States.State.Mississippi, 256, 174, backColor1)
        addState(abbrs(25), DraraLio.States.State.Missouri, 229, 121, backColor1)
        addState(abbrs(26), DraraLio.States.State.Montana, 111, 32, backColor1)
        addState(abbrs(27), DraraLio.States.State.Nebraska, 178, 90, backColor1)
        addState(abbrs(28), DraraLio.States.State.Nevada, 49, 98, backColor1)
        addState(abbrs(29), DraraLio.States.State.New_Hampshire, 406, 34, backcolor2)
        addState(abbrs(30), DraraLio.States.State.New_Jersey, 393, 92, backcolor2)
        addState(abbrs(31), DraraLio.States.State.New_Mexico, 124, 158, backColor1)
        addState(abbrs(32), DraraLio.States.State.New_York, 353, 57, backColor1)
        addState(abbrs(33), DraraLio.States.State.North_Carolina, 340, 135, backColor1)
        addState(abbrs(34), DraraLio.States.State.North_Dakota, 173, 32, backColor1)
        addState(abbrs(35), DraraLio.States.State.Ohio, 300, 94, backColor1)
        addState(abbrs(36), DraraLio.States.State.Oklahoma, 196, 150, backColor1)
        addState(abbrs(37), DraraLio.States.State.Oregon, 30, 49, backColor1)
        addState(abbrs(38), DraraLio.States.State.Pennsylvania, 338, 82, backColor1)
        addState(abbrs(39), DraraLio.States.State.Rhode_Island, 406, 66, backcolor2)
        addState(abbrs(40), DraraLio.States.State.South_Carolina, 327, 154, backColor1)
        addState(abbrs(41), DraraLio.States.State.South_Dakota, 174, 61, backColor1)
        addState(abbrs(42), DraraLio.States.State.Tennessee, 280, 142, backColor1)
        addState(abbrs(43), DraraLio.States.State.Texas, 181, 190, backColor1)
        addState(abbrs(44), DraraLio.States.State.Utah, 88, 108, backColor1)
        addState(abbrs(45), DraraLio.States.State.Vermont, 361, 12, backcolor2)
        addState(abbrs(46), DraraLio.States.State.Virginia, 339, 115, backColor1)
        addState(abbrs(47), DraraLio.States.State.Washington, 39, 17, backColor1)
        addState(abbrs(48), DraraLio.States.State.West_Virginia, 316, 111, backColor1)
        addState(abbrs(49), DraraLio.States.State.Wisconsin, 246, 59, backColor1)
        addState(abbrs(50), DraraLio.States.State.Wyoming, 119, 72, backColor1)
    End Sub
    Private Sub lblstateclick(ByVal lbl As Object, ByVal e As System.EventArgs)
        Dim theLabel As System.Windows.Forms.LinkLabel = CType(lbl, System.Windows.Forms.LinkLabel)
        ' Tag holds the boxed State value set in addState, so CInt recovers its index, e.g.
        ' clicking NY stores 32.
        mStatePicked = CInt(theLabel.Tag)
        ' Setting DialogResult on a form shown with ShowDialog closes it and returns OK to the
        ' caller.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub States_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus
        ' Restores the normal arrow cursor whenever the form gets focus, in case a wait cursor was
        ' left set before it was shown.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint

    End Sub
    Private Sub lblMouseDown(ByVal lbl As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim theLabel As System.Windows.Forms.LinkLabel = CType(lbl, System.Windows.Forms.LinkLabel)
        ' Turns the label red while the mouse button is held; the current colour is saved first so
        ' lblMouseUp can put it back.
        saveColor = theLabel.ForeColor
        theLabel.ForeColor = System.Drawing.Color.Red
    End Sub
    Private Sub lblMouseUp(ByVal lbl As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim theLabel As System.Windows.Forms.LinkLabel = CType(lbl, System.Windows.Forms.LinkLabel)
        theLabel.ForeColor = Me.saveColor
    End Sub

    Private Sub mykeyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Must follow InitializeComponent because the labels are parented to Panel2, which the
        ' designer code creates.
        MyInit()

    End Sub

End Class
