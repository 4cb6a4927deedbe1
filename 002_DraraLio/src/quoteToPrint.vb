''' <summary>
''' Holds everything needed to print one quote: rating inputs for one or two clients, client and
''' agent names, an on/off flag for each report page, and two print-style flags. The constructor
''' sets every field and derives quoteBoth from whether a second input exists and from the first
''' client's Married value. copy then overwrites every field from another instance.
''' </summary>
Public Class quoteToPrint
    ''' <summary>
    ''' c2_input may be Nothing. Whether the second client is quoted is decided by quoteBoth, not by
    ''' this field alone.
    ''' </summary>
    Public c1_input As DrariNoRateEngine.Inputs
    Public c2_input As DrariNoRateEngine.Inputs

    Public quoteName As String
    Public quoteBoth As Boolean
    Public show_cover_page As Boolean
    Public show_quote_page As Boolean
    Public show_alternate_1 As Boolean
    Public show_alternate_2 As Boolean
    Public show_inflation_projection As Boolean
    Public show_cost_of_waiting As Boolean
    Public show_break_even As Boolean

    Public agent_name As String
    Public agent_phone As String

    Public client_1_first_name As String
    Public client_1_last_name As String
    Public client_2_first_name As String
    Public client_2_last_name As String

    Public showWatermark As Boolean
    Public showBlackBands As Boolean

    ''' <summary>
    ''' c1_input must not be Nothing. Or evaluates every operand, so the Married checks read
    ''' c1_input even when c2_input is Nothing.
    ''' </summary>
    Public Sub New(ByVal c1_input As DrariNoRateEngine.Inputs, Optional ByVal c2_input As DrariNoRateEngine.Inputs = Nothing, Optional ByVal quotename As String = "", Optional ByVal agentname As String = "", Optional ByVal agentphone As String = "", Optional ByVal client1firstname As String = "Client 1", Optional ByVal client1lastname As String = "", Optional ByVal client2firstname As String = "Client 2", Optional ByVal client2lastname As String = "")
        Me.c1_input = c1_input
        Me.c2_input = c2_input
        Me.quoteName = quotename
        ' Quoting both needs a second input and a Married value outside the three one-insured
        ' cases. For example, MarriedOneInsured gives False even when c2_input is supplied.
        If c2_input Is Nothing Or c1_input.Married = DrariNoRateEngine.Enums.Married.HouseholdOneInsuredMT Or c1_input.Married = DrariNoRateEngine.Enums.Married.MarriedOneInsured Or c1_input.Married = DrariNoRateEngine.Enums.Married.SingleOneInsured Then
            Me.quoteBoth = False
        Else
            Me.quoteBoth = True
        End If
        ' By default only the quote page is on; every alternate and optional report starts off.
        Me.show_cover_page = False
        Me.show_quote_page = True
        Me.show_alternate_1 = False
        Me.show_alternate_2 = False
        Me.show_inflation_projection = False
        Me.show_cost_of_waiting = False
        Me.show_break_even = False

        Me.agent_name = agentname
        Me.agent_phone = agentphone

        Me.client_1_first_name = client1firstname
        ' An omitted first name keeps the default "Client 1" with a space, while an explicit empty
        ' string becomes "Client1" without one.
        If client1firstname = "" Then Me.client_1_first_name = "Client1"
        Me.client_1_last_name = client1lastname
        Me.client_2_first_name = client2firstname
        If client2firstname = "" Then Me.client_2_first_name = "Client2"
        Me.client_2_last_name = client2lastname

        Me.showWatermark = False
        Me.showBlackBands = True

    End Sub

    ''' <summary>
    ''' Copies every public field from qt, including quoteBoth as stored, so quoteBoth is not worked
    ''' out again from the copied inputs.
    ''' </summary>
    Public Sub copy(ByVal qt As quoteToPrint)
        Me.c1_input = qt.c1_input
        Me.c2_input = qt.c2_input
        Me.quoteName = qt.quoteName
        Me.agent_name = qt.agent_name
        Me.agent_phone = qt.agent_phone

        Me.client_1_first_name = qt.client_1_first_name
        Me.client_1_last_name = qt.client_1_last_name
        Me.client_2_first_name = qt.client_2_first_name
        Me.client_2_last_name = qt.client_2_last_name

        Me.quoteBoth = qt.quoteBoth
        Me.show_alternate_1 = qt.show_alternate_1
        Me.show_alternate_2 = qt.show_alternate_2
        Me.show_cost_of_waiting = qt.show_cost_of_waiting
        Me.show_break_even = qt.show_break_even
        Me.show_cover_page = qt.show_cover_page
        Me.show_inflation_projection = qt.show_inflation_projection
        Me.show_quote_page = qt.show_quote_page

        Me.showWatermark = qt.showWatermark
        Me.showBlackBands = qt.showBlackBands
    End Sub
End Class
