Partial Public Class DrariNoRateEngine


#Region "FL"

    ''' <summary>
    ''' Fills inflation columns 9 and 10 for every issue age. In both columns a value never
    ''' rises as age rises, and column 10 is higher than column 9 in every row. An edit that
    ''' breaks either pattern is worth a second look.
    ''' </summary>
    Private Sub InitInflationFactorsYearsFL()

        ' Row 0 is issue age 35, and row 44 at the end of each block is age 79.
        InflationFactors(0, 9) = 1.69
        ' Rows 1 to 4 repeat 1.68 after the 1.69 in row 0, so this column does not fall at every
        ' step. Equal neighbours still fit the summary's never-rises rule, and a lookup at row 1
        ' gives the same value as one at row 4.
        InflationFactors(1, 9) = 1.68
        InflationFactors(2, 9) = 1.68
        InflationFactors(3, 9) = 1.68
        InflationFactors(4, 9) = 1.68
        InflationFactors(5, 9) = 1.67
        InflationFactors(6, 9) = 1.67
        InflationFactors(7, 9) = 1.66
        InflationFactors(8, 9) = 1.66
        InflationFactors(9, 9) = 1.65
        InflationFactors(10, 9) = 1.65
        ' Rows 11 through 19 all hold 1.64, a run of nine equal values. Column 10 has its own flat
        ' run of 2.05 over rows 9 through 19, so both columns come off their runs at row 20.
        InflationFactors(11, 9) = 1.64
        InflationFactors(12, 9) = 1.64
        InflationFactors(13, 9) = 1.64
        InflationFactors(14, 9) = 1.64
        InflationFactors(15, 9) = 1.64
        InflationFactors(16, 9) = 1.64
        InflationFactors(17, 9) = 1.64
        InflationFactors(18, 9) = 1.64
        InflationFactors(19, 9) = 1.64
        ' From row 20 the column falls again. It holds 1.62 for rows 20 to 22, then drops by 0 to
        ' 0.04 per row. The largest drop is 0.04, between row 25 (1.56) and row 26 (1.52).
        InflationFactors(20, 9) = 1.62
        InflationFactors(21, 9) = 1.62
        InflationFactors(22, 9) = 1.62
        InflationFactors(23, 9) = 1.59
        InflationFactors(24, 9) = 1.58
        InflationFactors(25, 9) = 1.56
        InflationFactors(26, 9) = 1.52
        InflationFactors(27, 9) = 1.52
        InflationFactors(28, 9) = 1.49
        InflationFactors(29, 9) = 1.47
        InflationFactors(30, 9) = 1.46
        InflationFactors(31, 9) = 1.46
        InflationFactors(32, 9) = 1.45
        InflationFactors(33, 9) = 1.45
        InflationFactors(34, 9) = 1.45
        InflationFactors(35, 9) = 1.44
        InflationFactors(36, 9) = 1.44
        InflationFactors(37, 9) = 1.43
        InflationFactors(38, 9) = 1.42
        InflationFactors(39, 9) = 1.41
        InflationFactors(40, 9) = 1.39
        InflationFactors(41, 9) = 1.38
        InflationFactors(42, 9) = 1.38
        InflationFactors(43, 9) = 1.36
        ' Row 44 at 1.35 is the lowest value in the column. Against 1.69 in row 0, that is a total
        ' fall of 0.34 across the 45 rows.
        InflationFactors(44, 9) = 1.35

        ' Column 10 starts at 2.11 for age 35 and falls to 1.53 for age 79.
        InflationFactors(0, 10) = 2.11
        ' The gap between column 10 and column 9 narrows with age. Row 0 gives 2.11 minus 1.69, a
        ' gap of 0.42, while row 44 gives 1.53 minus 1.35, only 0.18. Row 44 has the smallest gap
        ' in the table, so an edit there is the most likely to break the ordering between the two
        ' columns.
        InflationFactors(1, 10) = 2.11
        InflationFactors(2, 10) = 2.1
        InflationFactors(3, 10) = 2.1
        InflationFactors(4, 10) = 2.1
        InflationFactors(5, 10) = 2.1
        InflationFactors(6, 10) = 2.09
        InflationFactors(7, 10) = 2.08
        InflationFactors(8, 10) = 2.08
        ' Row 9 is 0.03 lower than row 8 (2.08 to 2.05). Before row 23 this is the only step
        ' larger than 0.01, and 2.05 then holds unchanged through row 19.
        InflationFactors(9, 10) = 2.05
        InflationFactors(10, 10) = 2.05
        InflationFactors(11, 10) = 2.05
        InflationFactors(12, 10) = 2.05
        InflationFactors(13, 10) = 2.05
        InflationFactors(14, 10) = 2.05
        InflationFactors(15, 10) = 2.05
        InflationFactors(16, 10) = 2.05
        InflationFactors(17, 10) = 2.05
        InflationFactors(18, 10) = 2.05
        InflationFactors(19, 10) = 2.05
        InflationFactors(20, 10) = 2.04
        InflationFactors(21, 10) = 2.04
        InflationFactors(22, 10) = 2.03
        ' The column loses only 0.08 from row 0 to row 22 (2.11 to 2.03) but 0.50 from row 22 to
        ' row 44 (2.03 to 1.53). Row 23 at 2.0 opens that steeper stretch.
        InflationFactors(23, 10) = 2.0
        InflationFactors(24, 10) = 1.98
        InflationFactors(25, 10) = 1.96
        InflationFactors(26, 10) = 1.93
        InflationFactors(27, 10) = 1.93
        InflationFactors(28, 10) = 1.88
        InflationFactors(29, 10) = 1.85
        InflationFactors(30, 10) = 1.83
        InflationFactors(31, 10) = 1.8
        InflationFactors(32, 10) = 1.78
        ' Rows 33 to 36 hold 1.77, a flat run of four rows, before the fall resumes at row 37 with
        ' 1.75.
        InflationFactors(33, 10) = 1.77
        InflationFactors(34, 10) = 1.77
        InflationFactors(35, 10) = 1.77
        InflationFactors(36, 10) = 1.77
        InflationFactors(37, 10) = 1.75
        InflationFactors(38, 10) = 1.72
        InflationFactors(39, 10) = 1.68
        InflationFactors(40, 10) = 1.65
        InflationFactors(41, 10) = 1.62
        InflationFactors(42, 10) = 1.58
        InflationFactors(43, 10) = 1.56
        InflationFactors(44, 10) = 1.53

    End Sub

    ''' <summary>
    ''' Sets inflation columns 11 to 13 to zero for all 45 rows. A newly allocated Decimal array
    ''' already holds 0, so these writes matter only when the array still holds values from an
    ''' earlier load. They keep leftover values out of these cells.
    ''' </summary>
    Private Sub InitInflationFactorsStepRatedFL()

        ' Each of rows 0 to 44 gets exactly one write in each of columns 11, 12 and 13. After this
        ' method runs, those 135 cells read 0 whatever they held before. Cells outside rows 0 to
        ' 44 or outside columns 11 to 13 are left as they were.
        InflationFactors(0, 11) = 0
        InflationFactors(1, 11) = 0
        InflationFactors(2, 11) = 0
        InflationFactors(3, 11) = 0
        InflationFactors(4, 11) = 0
        InflationFactors(5, 11) = 0
        InflationFactors(6, 11) = 0
        InflationFactors(7, 11) = 0
        InflationFactors(8, 11) = 0
        InflationFactors(9, 11) = 0
        InflationFactors(10, 11) = 0
        InflationFactors(11, 11) = 0
        InflationFactors(12, 11) = 0
        InflationFactors(13, 11) = 0
        InflationFactors(14, 11) = 0
        InflationFactors(15, 11) = 0
        InflationFactors(16, 11) = 0
        InflationFactors(17, 11) = 0
        InflationFactors(18, 11) = 0
        InflationFactors(19, 11) = 0
        InflationFactors(20, 11) = 0
        InflationFactors(21, 11) = 0
        InflationFactors(22, 11) = 0
        InflationFactors(23, 11) = 0
        InflationFactors(24, 11) = 0
        InflationFactors(25, 11) = 0
        InflationFactors(26, 11) = 0
        InflationFactors(27, 11) = 0
        InflationFactors(28, 11) = 0
        InflationFactors(29, 11) = 0
        InflationFactors(30, 11) = 0
        InflationFactors(31, 11) = 0
        InflationFactors(32, 11) = 0
        InflationFactors(33, 11) = 0
        InflationFactors(34, 11) = 0
        InflationFactors(35, 11) = 0
        InflationFactors(36, 11) = 0
        InflationFactors(37, 11) = 0
        InflationFactors(38, 11) = 0
        InflationFactors(39, 11) = 0
        InflationFactors(40, 11) = 0
        InflationFactors(41, 11) = 0
        InflationFactors(42, 11) = 0
        InflationFactors(43, 11) = 0
        InflationFactors(44, 11) = 0

        ' Column 12 follows the same pattern as column 11, with one zero per row from 0 to 44 and
        ' no row skipped. No cell in it can keep a value from an earlier load.
        InflationFactors(0, 12) = 0
        InflationFactors(1, 12) = 0
        InflationFactors(2, 12) = 0
        InflationFactors(3, 12) = 0
        InflationFactors(4, 12) = 0
        InflationFactors(5, 12) = 0
        InflationFactors(6, 12) = 0
        InflationFactors(7, 12) = 0
        InflationFactors(8, 12) = 0
        InflationFactors(9, 12) = 0
        InflationFactors(10, 12) = 0
        InflationFactors(11, 12) = 0
        InflationFactors(12, 12) = 0
        InflationFactors(13, 12) = 0
        InflationFactors(14, 12) = 0
        InflationFactors(15, 12) = 0
        InflationFactors(16, 12) = 0
        InflationFactors(17, 12) = 0
        InflationFactors(18, 12) = 0
        InflationFactors(19, 12) = 0
        InflationFactors(20, 12) = 0
        InflationFactors(21, 12) = 0
        InflationFactors(22, 12) = 0
        InflationFactors(23, 12) = 0
        InflationFactors(24, 12) = 0
        InflationFactors(25, 12) = 0
        InflationFactors(26, 12) = 0
        InflationFactors(27, 12) = 0
        InflationFactors(28, 12) = 0
        InflationFactors(29, 12) = 0
        InflationFactors(30, 12) = 0
        InflationFactors(31, 12) = 0
        InflationFactors(32, 12) = 0
        InflationFactors(33, 12) = 0
        InflationFactors(34, 12) = 0
        InflationFactors(35, 12) = 0
        InflationFactors(36, 12) = 0
        InflationFactors(37, 12) = 0
        InflationFactors(38, 12) = 0
        InflationFactors(39, 12) = 0
        InflationFactors(40, 12) = 0
        InflationFactors(41, 12) = 0
        InflationFactors(42, 12) = 0
        InflationFactors(43, 12) = 0
        InflationFactors(44, 12) = 0

        ' Column 13 completes the set, with the same 45 writes. Removing any single line here
        ' would let that one cell carry over whatever was stored in it before.
        InflationFactors(0, 13) = 0
        InflationFactors(1, 13) = 0
        InflationFactors(2, 13) = 0
        InflationFactors(3, 13) = 0
        InflationFactors(4, 13) = 0
        InflationFactors(5, 13) = 0
        InflationFactors(6, 13) = 0
        InflationFactors(7, 13) = 0
        InflationFactors(8, 13) = 0
        InflationFactors(9, 13) = 0
        InflationFactors(10, 13) = 0
        InflationFactors(11, 13) = 0
        InflationFactors(12, 13) = 0
        InflationFactors(13, 13) = 0
        InflationFactors(14, 13) = 0
        InflationFactors(15, 13) = 0
        InflationFactors(16, 13) = 0
        InflationFactors(17, 13) = 0
        InflationFactors(18, 13) = 0
        InflationFactors(19, 13) = 0
        InflationFactors(20, 13) = 0
        InflationFactors(21, 13) = 0
        InflationFactors(22, 13) = 0
        InflationFactors(23, 13) = 0
        InflationFactors(24, 13) = 0
        InflationFactors(25, 13) = 0
        InflationFactors(26, 13) = 0
        InflationFactors(27, 13) = 0
        InflationFactors(28, 13) = 0
        InflationFactors(29, 13) = 0
        InflationFactors(30, 13) = 0
        InflationFactors(31, 13) = 0
        InflationFactors(32, 13) = 0
        InflationFactors(33, 13) = 0
        InflationFactors(34, 13) = 0
        InflationFactors(35, 13) = 0
        InflationFactors(36, 13) = 0
        InflationFactors(37, 13) = 0
        InflationFactors(38, 13) = 0
        InflationFactors(39, 13) = 0
        InflationFactors(40, 13) = 0
        InflationFactors(41, 13) = 0
        InflationFactors(42, 13) = 0
        InflationFactors(43, 13) = 0
        InflationFactors(44, 13) = 0
    End Sub

    ''' <summary>
    ''' Fills pay-period columns 0 to 3 for every issue age. Each column is written in a
    ''' separate block, so the blocks do not depend on one another's order.
    ''' </summary>
    Private Sub InitPayPeriodFactorsFL()

        ' The subtraction below turns an age of 35 to 79 into a row of 0 to 44, well inside
        ' Short's range.
        Dim ageIndex As Short

        ' Column 0 is 1 for every age. A loop bound other than START_AGE to FINAL_AGE would
        ' either leave rows unset or run past row 44.
        For ageIndex = START_AGE To FINAL_AGE
            ' Tracing the loop, the first pass has ageIndex equal to START_AGE and writes row 0.
            ' Age 50 writes row 15, and the last pass writes row 44. Because column 0 is 1 in
            ' every row, it is the lowest nonzero value in any row of this method's four columns.
            PayPeriodFactors(ageIndex - START_AGE, 0) = 1D
        Next

        ' Column 1 falls with every step in age, from 4.02 at age 35 to 1.46 at age 79.
        PayPeriodFactors(0, 1) = 4.02
        ' No two neighbouring rows in column 1 are equal. Steps range from 0.01 (row 2 to row 3)
        ' to 0.11 (row 30 to row 31). The factor in row 0 is about 2.75 times the one in row 44
        ' (4.02 divided by 1.46).
        PayPeriodFactors(1, 1) = 4.0
        PayPeriodFactors(2, 1) = 3.98
        PayPeriodFactors(3, 1) = 3.97
        PayPeriodFactors(4, 1) = 3.95
        PayPeriodFactors(5, 1) = 3.93
        PayPeriodFactors(6, 1) = 3.9
        PayPeriodFactors(7, 1) = 3.86
        PayPeriodFactors(8, 1) = 3.82
        PayPeriodFactors(9, 1) = 3.78
        PayPeriodFactors(10, 1) = 3.73
        PayPeriodFactors(11, 1) = 3.68
        PayPeriodFactors(12, 1) = 3.62
        PayPeriodFactors(13, 1) = 3.56
        PayPeriodFactors(14, 1) = 3.51
        PayPeriodFactors(15, 1) = 3.44
        PayPeriodFactors(16, 1) = 3.38
        PayPeriodFactors(17, 1) = 3.32
        PayPeriodFactors(18, 1) = 3.26
        PayPeriodFactors(19, 1) = 3.2
        PayPeriodFactors(20, 1) = 3.14
        PayPeriodFactors(21, 1) = 3.09
        PayPeriodFactors(22, 1) = 3.02
        PayPeriodFactors(23, 1) = 2.98
        PayPeriodFactors(24, 1) = 2.93
        PayPeriodFactors(25, 1) = 2.87
        PayPeriodFactors(26, 1) = 2.8
        PayPeriodFactors(27, 1) = 2.73
        PayPeriodFactors(28, 1) = 2.64
        PayPeriodFactors(29, 1) = 2.54
        PayPeriodFactors(30, 1) = 2.45
        PayPeriodFactors(31, 1) = 2.34
        PayPeriodFactors(32, 1) = 2.25
        PayPeriodFactors(33, 1) = 2.16
        PayPeriodFactors(34, 1) = 2.09
        PayPeriodFactors(35, 1) = 2.01
        PayPeriodFactors(36, 1) = 1.94
        PayPeriodFactors(37, 1) = 1.88
        PayPeriodFactors(38, 1) = 1.81
        PayPeriodFactors(39, 1) = 1.74
        PayPeriodFactors(40, 1) = 1.67
        PayPeriodFactors(41, 1) = 1.61
        PayPeriodFactors(42, 1) = 1.55
        PayPeriodFactors(43, 1) = 1.5
        PayPeriodFactors(44, 1) = 1.46

        ' Column 2 falls from 2.52 at age 35 to 1.22 at row 37 (age 72), then stays at 1.21
        ' from row 38 (age 73) onward.
        PayPeriodFactors(0, 2) = 2.52
        ' In every row, column 1 is above column 2 and column 2 is above the 1 in column 0. For
        ' example, row 0 holds 4.02, 2.52 and 1, and row 44 holds 1.46, 1.21 and 1.
        PayPeriodFactors(1, 2) = 2.51
        PayPeriodFactors(2, 2) = 2.49
        PayPeriodFactors(3, 2) = 2.48
        PayPeriodFactors(4, 2) = 2.47
        PayPeriodFactors(5, 2) = 2.45
        PayPeriodFactors(6, 2) = 2.43
        PayPeriodFactors(7, 2) = 2.4
        PayPeriodFactors(8, 2) = 2.38
        PayPeriodFactors(9, 2) = 2.35
        PayPeriodFactors(10, 2) = 2.32
        PayPeriodFactors(11, 2) = 2.3
        PayPeriodFactors(12, 2) = 2.27
        PayPeriodFactors(13, 2) = 2.24
        PayPeriodFactors(14, 2) = 2.21
        PayPeriodFactors(15, 2) = 2.18
        PayPeriodFactors(16, 2) = 2.16
        PayPeriodFactors(17, 2) = 2.14
        PayPeriodFactors(18, 2) = 2.12
        PayPeriodFactors(19, 2) = 2.1
        PayPeriodFactors(20, 2) = 2.08
        PayPeriodFactors(21, 2) = 2.06
        PayPeriodFactors(22, 2) = 2.03
        PayPeriodFactors(23, 2) = 1.97
        PayPeriodFactors(24, 2) = 1.92
        PayPeriodFactors(25, 2) = 1.87
        PayPeriodFactors(26, 2) = 1.81
        PayPeriodFactors(27, 2) = 1.73
        PayPeriodFactors(28, 2) = 1.67
        PayPeriodFactors(29, 2) = 1.62
        PayPeriodFactors(30, 2) = 1.55
        PayPeriodFactors(31, 2) = 1.5
        PayPeriodFactors(32, 2) = 1.45
        PayPeriodFactors(33, 2) = 1.39
        PayPeriodFactors(34, 2) = 1.33
        PayPeriodFactors(35, 2) = 1.28
        PayPeriodFactors(36, 2) = 1.25
        PayPeriodFactors(37, 2) = 1.22
        ' Rows 38 through 44 all hold 1.21. Any row in that range returns the same factor, so the
        ' column stops separating ages after row 37.
        PayPeriodFactors(38, 2) = 1.21
        PayPeriodFactors(39, 2) = 1.21
        PayPeriodFactors(40, 2) = 1.21
        PayPeriodFactors(41, 2) = 1.21
        PayPeriodFactors(42, 2) = 1.21
        PayPeriodFactors(43, 2) = 1.21
        PayPeriodFactors(44, 2) = 1.21

        ' Unlike columns 1 and 2, column 3 rises with age, from 1.83 at age 35 to 3.14 at row
        ' 20 (age 55).
        PayPeriodFactors(0, 3) = 1.83
        ' Column 3 rises at every step. The smallest rises are 0.01, for example from row 2 (1.91)
        ' to row 3 (1.92), and the largest is 0.25, from row 19 (2.89) to row 20 (3.14). In rows 0
        ' to 19 column 3 stays below column 1, and row 20 is the one row where the two columns
        ' match, both at 3.14.
        PayPeriodFactors(1, 3) = 1.87
        PayPeriodFactors(2, 3) = 1.91
        PayPeriodFactors(3, 3) = 1.92
        PayPeriodFactors(4, 3) = 1.94
        PayPeriodFactors(5, 3) = 1.98
        PayPeriodFactors(6, 3) = 2.05
        PayPeriodFactors(7, 3) = 2.11
        PayPeriodFactors(8, 3) = 2.18
        PayPeriodFactors(9, 3) = 2.27
        PayPeriodFactors(10, 3) = 2.32
        PayPeriodFactors(11, 3) = 2.42
        PayPeriodFactors(12, 3) = 2.49
        PayPeriodFactors(13, 3) = 2.5
        PayPeriodFactors(14, 3) = 2.51
        PayPeriodFactors(15, 3) = 2.53
        PayPeriodFactors(16, 3) = 2.57
        PayPeriodFactors(17, 3) = 2.64
        PayPeriodFactors(18, 3) = 2.74
        PayPeriodFactors(19, 3) = 2.89
        ' Row 20 is the last positive entry in column 3. Reading rows 21 to 44 of this column
        ' yields 0, not the last nonzero factor, so the value drops straight from 3.14 to 0
        ' between rows 20 and 21.
        PayPeriodFactors(20, 3) = 3.14
        ' From row 21 (issue age 56) through row 44, column 3 is zero. Like the zero columns
        ' above, these writes overwrite any earlier contents rather than relying on the
        ' array's default.
        PayPeriodFactors(21, 3) = 0
        PayPeriodFactors(22, 3) = 0
        PayPeriodFactors(23, 3) = 0
        PayPeriodFactors(24, 3) = 0
        PayPeriodFactors(25, 3) = 0
        PayPeriodFactors(26, 3) = 0
        PayPeriodFactors(27, 3) = 0
        PayPeriodFactors(28, 3) = 0
        PayPeriodFactors(29, 3) = 0
        PayPeriodFactors(30, 3) = 0
        PayPeriodFactors(31, 3) = 0
        PayPeriodFactors(32, 3) = 0
        PayPeriodFactors(33, 3) = 0
        PayPeriodFactors(34, 3) = 0
        PayPeriodFactors(35, 3) = 0
        PayPeriodFactors(36, 3) = 0
        PayPeriodFactors(37, 3) = 0
        PayPeriodFactors(38, 3) = 0
        PayPeriodFactors(39, 3) = 0
        PayPeriodFactors(40, 3) = 0
        PayPeriodFactors(41, 3) = 0
        PayPeriodFactors(42, 3) = 0
        PayPeriodFactors(43, 3) = 0
        ' Row 44 is the last row this method writes in any column. Each of columns 0 to 3 gets one
        ' write per row from 0 to 44: through the loop for column 0, and one line per row for the
        ' others.
        PayPeriodFactors(44, 3) = 0

    End Sub

#End Region

End Class
