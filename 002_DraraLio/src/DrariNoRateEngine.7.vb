' Fills the engine's per-age factor tables with fixed values. Each table is a two-dimensional
' array: the first index is the age minus START_AGE and the second picks a column.
' InitInflationFactors sets two shared columns for every age, then dispatches on the state to
' either the California or the general column initializers. The SBPN, Maryland SBPN and pay period
' initializers each set column 0 to 1 for every age and hard-code rows 0 through 44 of their other
' columns. These methods only write cells, so each array must already be allocated, and any cell
' not written here keeps whatever value it held.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports DraraLio.Extensions
Imports lm = DraraLio.LogMessage


Partial Public Class DrariNoRateEngine

    ' calculate policy rates here

    Private Sub InitInflationFactorsYearsCA()
        ' Writes two adjacent columns, COUNT_INFLATION - 5 and COUNT_INFLATION - 4, so their
        ' position follows that constant rather than a fixed index. Rows 0 through 44 are written
        ' directly, so the array needs at least 45 rows; otherwise the first out-of-range row
        ' raises IndexOutOfRangeException. In this first column the values fall from 1.53 at row 0
        ' to 1.29 at row 44, with flat stretches such as rows 11 through 19, which all hold 1.48.
        InflationFactors(0, COUNT_INFLATION - 5) = 1.53
        InflationFactors(1, COUNT_INFLATION - 5) = 1.52
        InflationFactors(2, COUNT_INFLATION - 5) = 1.52
        InflationFactors(3, COUNT_INFLATION - 5) = 1.52
        InflationFactors(4, COUNT_INFLATION - 5) = 1.52
        InflationFactors(5, COUNT_INFLATION - 5) = 1.51
        InflationFactors(6, COUNT_INFLATION - 5) = 1.51
        InflationFactors(7, COUNT_INFLATION - 5) = 1.5
        InflationFactors(8, COUNT_INFLATION - 5) = 1.5
        InflationFactors(9, COUNT_INFLATION - 5) = 1.49
        InflationFactors(10, COUNT_INFLATION - 5) = 1.49
        InflationFactors(11, COUNT_INFLATION - 5) = 1.48
        InflationFactors(12, COUNT_INFLATION - 5) = 1.48
        InflationFactors(13, COUNT_INFLATION - 5) = 1.48
        InflationFactors(14, COUNT_INFLATION - 5) = 1.48
        InflationFactors(15, COUNT_INFLATION - 5) = 1.48
        InflationFactors(16, COUNT_INFLATION - 5) = 1.48
        InflationFactors(17, COUNT_INFLATION - 5) = 1.48
        InflationFactors(18, COUNT_INFLATION - 5) = 1.48
        InflationFactors(19, COUNT_INFLATION - 5) = 1.48
        InflationFactors(20, COUNT_INFLATION - 5) = 1.47
        InflationFactors(21, COUNT_INFLATION - 5) = 1.47
        InflationFactors(22, COUNT_INFLATION - 5) = 1.47
        InflationFactors(23, COUNT_INFLATION - 5) = 1.47
        InflationFactors(24, COUNT_INFLATION - 5) = 1.47
        InflationFactors(25, COUNT_INFLATION - 5) = 1.47
        InflationFactors(26, COUNT_INFLATION - 5) = 1.45
        InflationFactors(27, COUNT_INFLATION - 5) = 1.45
        InflationFactors(28, COUNT_INFLATION - 5) = 1.42
        InflationFactors(29, COUNT_INFLATION - 5) = 1.41
        InflationFactors(30, COUNT_INFLATION - 5) = 1.4
        InflationFactors(31, COUNT_INFLATION - 5) = 1.4
        InflationFactors(32, COUNT_INFLATION - 5) = 1.39
        InflationFactors(33, COUNT_INFLATION - 5) = 1.39
        InflationFactors(34, COUNT_INFLATION - 5) = 1.39
        InflationFactors(35, COUNT_INFLATION - 5) = 1.38
        InflationFactors(36, COUNT_INFLATION - 5) = 1.38
        InflationFactors(37, COUNT_INFLATION - 5) = 1.37
        InflationFactors(38, COUNT_INFLATION - 5) = 1.35
        InflationFactors(39, COUNT_INFLATION - 5) = 1.34
        InflationFactors(40, COUNT_INFLATION - 5) = 1.32
        InflationFactors(41, COUNT_INFLATION - 5) = 1.31
        InflationFactors(42, COUNT_INFLATION - 5) = 1.31
        InflationFactors(43, COUNT_INFLATION - 5) = 1.3
        InflationFactors(44, COUNT_INFLATION - 5) = 1.29

        ' This second column is larger than the first at every row: row 0 holds 1.91 against 1.53,
        ' and row 44 holds 1.46 against 1.29. It stays between 1.84 and 1.91 through row 27, then
        ' drops steadily from 1.8 at row 28.
        InflationFactors(0, COUNT_INFLATION - 4) = 1.91
        InflationFactors(1, COUNT_INFLATION - 4) = 1.91
        InflationFactors(2, COUNT_INFLATION - 4) = 1.9
        InflationFactors(3, COUNT_INFLATION - 4) = 1.9
        InflationFactors(4, COUNT_INFLATION - 4) = 1.9
        InflationFactors(5, COUNT_INFLATION - 4) = 1.9
        InflationFactors(6, COUNT_INFLATION - 4) = 1.89
        InflationFactors(7, COUNT_INFLATION - 4) = 1.88
        InflationFactors(8, COUNT_INFLATION - 4) = 1.88
        InflationFactors(9, COUNT_INFLATION - 4) = 1.86
        InflationFactors(10, COUNT_INFLATION - 4) = 1.86
        InflationFactors(11, COUNT_INFLATION - 4) = 1.86
        InflationFactors(12, COUNT_INFLATION - 4) = 1.86
        InflationFactors(13, COUNT_INFLATION - 4) = 1.86
        InflationFactors(14, COUNT_INFLATION - 4) = 1.86
        InflationFactors(15, COUNT_INFLATION - 4) = 1.86
        InflationFactors(16, COUNT_INFLATION - 4) = 1.86
        InflationFactors(17, COUNT_INFLATION - 4) = 1.86
        InflationFactors(18, COUNT_INFLATION - 4) = 1.86
        InflationFactors(19, COUNT_INFLATION - 4) = 1.86
        InflationFactors(20, COUNT_INFLATION - 4) = 1.85
        InflationFactors(21, COUNT_INFLATION - 4) = 1.85
        InflationFactors(22, COUNT_INFLATION - 4) = 1.85
        InflationFactors(23, COUNT_INFLATION - 4) = 1.85
        InflationFactors(24, COUNT_INFLATION - 4) = 1.85
        InflationFactors(25, COUNT_INFLATION - 4) = 1.85
        InflationFactors(26, COUNT_INFLATION - 4) = 1.84
        InflationFactors(27, COUNT_INFLATION - 4) = 1.84
        InflationFactors(28, COUNT_INFLATION - 4) = 1.8
        InflationFactors(29, COUNT_INFLATION - 4) = 1.76
        InflationFactors(30, COUNT_INFLATION - 4) = 1.74
        InflationFactors(31, COUNT_INFLATION - 4) = 1.72
        InflationFactors(32, COUNT_INFLATION - 4) = 1.7
        InflationFactors(33, COUNT_INFLATION - 4) = 1.69
        InflationFactors(34, COUNT_INFLATION - 4) = 1.69
        InflationFactors(35, COUNT_INFLATION - 4) = 1.69
        InflationFactors(36, COUNT_INFLATION - 4) = 1.69
        InflationFactors(37, COUNT_INFLATION - 4) = 1.67
        InflationFactors(38, COUNT_INFLATION - 4) = 1.64
        InflationFactors(39, COUNT_INFLATION - 4) = 1.61
        InflationFactors(40, COUNT_INFLATION - 4) = 1.58
        InflationFactors(41, COUNT_INFLATION - 4) = 1.54
        InflationFactors(42, COUNT_INFLATION - 4) = 1.51
        InflationFactors(43, COUNT_INFLATION - 4) = 1.49
        InflationFactors(44, COUNT_INFLATION - 4) = 1.46
    End Sub

    ''' <summary>
    ''' Builds the inflation table for one state. Columns 0 and 1 are set here for every age, and
    ''' the Select hands the remaining columns to state-specific initializers.
    ''' </summary>
    Private Sub InitInflationFactors(ByVal state As Enums.State)
        ' The row is age - START_AGE, so START_AGE maps to row 0 and START_AGE + 3 maps to row 3.
        ' Unlike the hard-coded columns, column 1 is the same 1.02 at every age.
        For age As Int16 = START_AGE To FINAL_AGE
            InflationFactors(age - START_AGE, 0) = 1      ' Base Rate
            InflationFactors(age - START_AGE, 1) = 1.02   ' Simple 2%
        Next

        ' Only California takes the CA variants of the simple, compound and years initializers;
        ' any other state value falls to Case Else. Both branches end with the same
        ' InitInflationFactorsStepRated call.
        Select Case state
            Case Enums.State.California
                Me.InitInflationFactorsSimpleCA()
                Me.InitInflationFactorsCompoundCA()
                ' The CA years initializer writes only columns COUNT_INFLATION - 5 and
                ' COUNT_INFLATION - 4, rows 0 through 44.
                Me.InitInflationFactorsYearsCA()
                Me.InitInflationFactorsStepRated()
            Case Else
                Me.InitInflationFactorsSimple()
                Me.InitInflationFactorsCompound()
                Me.InitInflationFactorsYears()
                Me.InitInflationFactorsStepRated()
        End Select
    End Sub

    ''' <summary>
    ''' Fills a two-column SBPN table. Column 0 is 1 at every age, and column 1 is hard-coded for
    ''' rows 0 through 44.
    ''' </summary>
    Private Sub InitSbpnFactors()
        For age As Int16 = START_AGE To FINAL_AGE
            SbpnFactors(age - START_AGE, 0) = 1               ' Base Rate
        Next

        ' The rows are indexed directly rather than through age - START_AGE, so row 0 still means
        ' START_AGE. Column 1 declines in steps of 0.01, from 1.21 at row 0 to 1.1 at row 44,
        ' holding each value for several rows; for example, rows 5 through 9 all hold 1.2.
        SbpnFactors(0, 1) = 1.21
        SbpnFactors(1, 1) = 1.21
        SbpnFactors(2, 1) = 1.21
        SbpnFactors(3, 1) = 1.21
        SbpnFactors(4, 1) = 1.21
        SbpnFactors(5, 1) = 1.2
        SbpnFactors(6, 1) = 1.2
        SbpnFactors(7, 1) = 1.2
        SbpnFactors(8, 1) = 1.2
        SbpnFactors(9, 1) = 1.2
        SbpnFactors(10, 1) = 1.19
        SbpnFactors(11, 1) = 1.19
        SbpnFactors(12, 1) = 1.19
        SbpnFactors(13, 1) = 1.19
        SbpnFactors(14, 1) = 1.19
        SbpnFactors(15, 1) = 1.18
        SbpnFactors(16, 1) = 1.18
        SbpnFactors(17, 1) = 1.18
        SbpnFactors(18, 1) = 1.18
        SbpnFactors(19, 1) = 1.18
        SbpnFactors(20, 1) = 1.17
        SbpnFactors(21, 1) = 1.17
        SbpnFactors(22, 1) = 1.17
        SbpnFactors(23, 1) = 1.17
        SbpnFactors(24, 1) = 1.16
        SbpnFactors(25, 1) = 1.16
        SbpnFactors(26, 1) = 1.15
        SbpnFactors(27, 1) = 1.15
        SbpnFactors(28, 1) = 1.15
        SbpnFactors(29, 1) = 1.15
        SbpnFactors(30, 1) = 1.14
        SbpnFactors(31, 1) = 1.14
        SbpnFactors(32, 1) = 1.14
        SbpnFactors(33, 1) = 1.14
        SbpnFactors(34, 1) = 1.14
        SbpnFactors(35, 1) = 1.14
        SbpnFactors(36, 1) = 1.13
        SbpnFactors(37, 1) = 1.13
        SbpnFactors(38, 1) = 1.13
        SbpnFactors(39, 1) = 1.12
        SbpnFactors(40, 1) = 1.12
        SbpnFactors(41, 1) = 1.11
        SbpnFactors(42, 1) = 1.11
        SbpnFactors(43, 1) = 1.11
        SbpnFactors(44, 1) = 1.1

    End Sub

    ''' <summary>
    ''' Same layout as InitSbpnFactors but writes the separate SbpnFactorsMD array, so the two
    ''' tables can be filled in either order without affecting each other.
    ''' </summary>
    Private Sub InitSbpnFactorsMD()
        For age As Int16 = START_AGE To FINAL_AGE
            SbpnFactorsMD(age - START_AGE, 0) = 1               ' Base Rate
        Next

        ' This column starts higher and falls faster than the plain SBPN column: 1.36 against 1.21
        ' at row 0. The two are equal at rows 28 through 30, and from row 31 on this one is lower,
        ' ending at 1.09 against 1.1 at row 44.
        SbpnFactorsMD(0, 1) = 1.36
        SbpnFactorsMD(1, 1) = 1.36
        SbpnFactorsMD(2, 1) = 1.35
        SbpnFactorsMD(3, 1) = 1.34
        SbpnFactorsMD(4, 1) = 1.34
        SbpnFactorsMD(5, 1) = 1.33
        SbpnFactorsMD(6, 1) = 1.33
        SbpnFactorsMD(7, 1) = 1.32
        SbpnFactorsMD(8, 1) = 1.31
        SbpnFactorsMD(9, 1) = 1.31
        SbpnFactorsMD(10, 1) = 1.3
        SbpnFactorsMD(11, 1) = 1.3
        SbpnFactorsMD(12, 1) = 1.29
        SbpnFactorsMD(13, 1) = 1.28
        SbpnFactorsMD(14, 1) = 1.27
        SbpnFactorsMD(15, 1) = 1.27
        SbpnFactorsMD(16, 1) = 1.26
        SbpnFactorsMD(17, 1) = 1.25
        SbpnFactorsMD(18, 1) = 1.24
        SbpnFactorsMD(19, 1) = 1.23
        SbpnFactorsMD(20, 1) = 1.23
        SbpnFactorsMD(21, 1) = 1.22
        SbpnFactorsMD(22, 1) = 1.21
        SbpnFactorsMD(23, 1) = 1.2
        SbpnFactorsMD(24, 1) = 1.19
        SbpnFactorsMD(25, 1) = 1.18
        SbpnFactorsMD(26, 1) = 1.17
        SbpnFactorsMD(27, 1) = 1.16
        SbpnFactorsMD(28, 1) = 1.15
        SbpnFactorsMD(29, 1) = 1.15
        SbpnFactorsMD(30, 1) = 1.14
        SbpnFactorsMD(31, 1) = 1.13
        SbpnFactorsMD(32, 1) = 1.13
        SbpnFactorsMD(33, 1) = 1.13
        SbpnFactorsMD(34, 1) = 1.12
        SbpnFactorsMD(35, 1) = 1.12
        SbpnFactorsMD(36, 1) = 1.11
        SbpnFactorsMD(37, 1) = 1.11
        SbpnFactorsMD(38, 1) = 1.11
        SbpnFactorsMD(39, 1) = 1.1
        SbpnFactorsMD(40, 1) = 1.1
        SbpnFactorsMD(41, 1) = 1.09
        SbpnFactorsMD(42, 1) = 1.09
        SbpnFactorsMD(43, 1) = 1.09
        SbpnFactorsMD(44, 1) = 1.09
    End Sub

    ''' <summary>
    ''' Fills four pay period columns. Column 0 is 1 for every age, columns 1 and 2 are hard-coded
    ''' for rows 0 through 44, and column 3 is hard-coded for rows 0 through 20 and zeroed from age
    ''' 56 on.
    ''' </summary>
    Private Sub InitPayPeriodFactors()
        ' Annual
        For age As Int16 = START_AGE To FINAL_AGE
            PayPeriodFactors(age - START_AGE, 0) = 1                 ' YRT = Annual Rate
        Next
        ' Column 1 strictly decreases row by row, from 3.83 at row 0 to 1.39 at row 44.
        PayPeriodFactors(0, 1) = 3.83
        PayPeriodFactors(1, 1) = 3.81
        PayPeriodFactors(2, 1) = 3.79
        PayPeriodFactors(3, 1) = 3.78
        PayPeriodFactors(4, 1) = 3.76
        PayPeriodFactors(5, 1) = 3.74
        PayPeriodFactors(6, 1) = 3.71
        PayPeriodFactors(7, 1) = 3.68
        PayPeriodFactors(8, 1) = 3.64
        PayPeriodFactors(9, 1) = 3.6
        PayPeriodFactors(10, 1) = 3.55
        PayPeriodFactors(11, 1) = 3.5
        PayPeriodFactors(12, 1) = 3.45
        PayPeriodFactors(13, 1) = 3.39
        PayPeriodFactors(14, 1) = 3.34
        PayPeriodFactors(15, 1) = 3.28
        PayPeriodFactors(16, 1) = 3.22
        PayPeriodFactors(17, 1) = 3.16
        PayPeriodFactors(18, 1) = 3.1
        PayPeriodFactors(19, 1) = 3.05
        PayPeriodFactors(20, 1) = 2.99
        PayPeriodFactors(21, 1) = 2.94
        PayPeriodFactors(22, 1) = 2.88
        PayPeriodFactors(23, 1) = 2.84
        PayPeriodFactors(24, 1) = 2.79
        PayPeriodFactors(25, 1) = 2.73
        PayPeriodFactors(26, 1) = 2.67
        PayPeriodFactors(27, 1) = 2.6
        PayPeriodFactors(28, 1) = 2.51
        PayPeriodFactors(29, 1) = 2.42
        PayPeriodFactors(30, 1) = 2.33
        PayPeriodFactors(31, 1) = 2.23
        PayPeriodFactors(32, 1) = 2.14
        PayPeriodFactors(33, 1) = 2.06
        PayPeriodFactors(34, 1) = 1.99
        PayPeriodFactors(35, 1) = 1.91
        PayPeriodFactors(36, 1) = 1.85
        PayPeriodFactors(37, 1) = 1.79
        PayPeriodFactors(38, 1) = 1.72
        PayPeriodFactors(39, 1) = 1.66
        PayPeriodFactors(40, 1) = 1.59
        PayPeriodFactors(41, 1) = 1.53
        PayPeriodFactors(42, 1) = 1.48
        PayPeriodFactors(43, 1) = 1.43
        PayPeriodFactors(44, 1) = 1.39

        ' Semi-Annual
        PayPeriodFactors(0, 2) = 2.4
        ' Column 2 begins with 2.4 at row 0 on the line above and is lower than column 1 at every
        ' row. It falls to 1.15 at row 38 and stays at 1.15 through row 44.
        PayPeriodFactors(1, 2) = 2.39
        PayPeriodFactors(2, 2) = 2.37
        PayPeriodFactors(3, 2) = 2.36
        PayPeriodFactors(4, 2) = 2.35
        PayPeriodFactors(5, 2) = 2.33
        PayPeriodFactors(6, 2) = 2.31
        PayPeriodFactors(7, 2) = 2.29
        PayPeriodFactors(8, 2) = 2.27
        PayPeriodFactors(9, 2) = 2.24
        PayPeriodFactors(10, 2) = 2.21
        PayPeriodFactors(11, 2) = 2.19
        PayPeriodFactors(12, 2) = 2.16
        PayPeriodFactors(13, 2) = 2.13
        PayPeriodFactors(14, 2) = 2.1
        PayPeriodFactors(15, 2) = 2.08
        PayPeriodFactors(16, 2) = 2.06
        PayPeriodFactors(17, 2) = 2.04
        PayPeriodFactors(18, 2) = 2.02
        PayPeriodFactors(19, 2) = 2
        PayPeriodFactors(20, 2) = 1.98
        PayPeriodFactors(21, 2) = 1.96
        PayPeriodFactors(22, 2) = 1.93
        PayPeriodFactors(23, 2) = 1.88
        PayPeriodFactors(24, 2) = 1.83
        PayPeriodFactors(25, 2) = 1.78
        PayPeriodFactors(26, 2) = 1.72
        PayPeriodFactors(27, 2) = 1.65
        PayPeriodFactors(28, 2) = 1.59
        PayPeriodFactors(29, 2) = 1.54
        PayPeriodFactors(30, 2) = 1.48
        PayPeriodFactors(31, 2) = 1.43
        PayPeriodFactors(32, 2) = 1.38
        PayPeriodFactors(33, 2) = 1.32
        PayPeriodFactors(34, 2) = 1.27
        PayPeriodFactors(35, 2) = 1.22
        PayPeriodFactors(36, 2) = 1.19
        PayPeriodFactors(37, 2) = 1.16
        PayPeriodFactors(38, 2) = 1.15
        PayPeriodFactors(39, 2) = 1.15
        PayPeriodFactors(40, 2) = 1.15
        PayPeriodFactors(41, 2) = 1.15
        PayPeriodFactors(42, 2) = 1.15
        PayPeriodFactors(43, 2) = 1.15
        PayPeriodFactors(44, 2) = 1.15

        ' Re-calculate OIP pay period factors.  Standarized on all modes and step-rated
        PayPeriodFactors(0, 3) = 1.74
        ' Column 3 begins with 1.74 at row 0 on the line above and, unlike the other columns,
        ' rises with age, reaching 2.99 at row 20. It is the only column left partly unwritten by
        ' explicit assignments.
        PayPeriodFactors(1, 3) = 1.78
        PayPeriodFactors(2, 3) = 1.82
        PayPeriodFactors(3, 3) = 1.83
        PayPeriodFactors(4, 3) = 1.85
        PayPeriodFactors(5, 3) = 1.89
        PayPeriodFactors(6, 3) = 1.95
        PayPeriodFactors(7, 3) = 2.01
        PayPeriodFactors(8, 3) = 2.08
        PayPeriodFactors(9, 3) = 2.16
        PayPeriodFactors(10, 3) = 2.21
        PayPeriodFactors(11, 3) = 2.3
        PayPeriodFactors(12, 3) = 2.37
        PayPeriodFactors(13, 3) = 2.38
        PayPeriodFactors(14, 3) = 2.39
        PayPeriodFactors(15, 3) = 2.41
        PayPeriodFactors(16, 3) = 2.45
        PayPeriodFactors(17, 3) = 2.51
        PayPeriodFactors(18, 3) = 2.61
        PayPeriodFactors(19, 3) = 2.75
        PayPeriodFactors(20, 3) = 2.99
        ' This loop zeroes column 3 from row 56 - START_AGE through row FINAL_AGE - START_AGE. The
        ' explicit rows end at 20, so the two ranges meet with no gap only when START_AGE is 35;
        ' for a larger gap, the rows in between keep their prior values.
        For age As Int16 = 56 To FINAL_AGE
            PayPeriodFactors(age - START_AGE, 3) = 0
        Next
    End Sub

End Class
