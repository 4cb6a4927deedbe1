Public Partial Class DrariNoRateEngine
#Region "Constants"
#End Region

#Region "Declarations"

#End Region


#Region " Private Subroutines "
    ''' <summary>
    ''' Fills columns 9 and 10 for rows 0 to 44. Across both columns the factor never rises as the
    ''' row index grows. Each entry is a multiplier, so a base premium of 100 at row 0, column 9
    ''' becomes 146.
    ''' </summary>
    Private Sub InitInflationFactorsYears() 'year indexing
        ' Every assignment writes a fixed Decimal literal to a fixed cell, so calling this sub
        ' again rewrites the same 90 cells (45 rows times 2 columns) with the same values, and the
        ' result does not depend on how often it runs.
        InflationFactors(0, 9) = 1.46D
        InflationFactors(1, 9) = 1.45D
        InflationFactors(2, 9) = 1.45D
        InflationFactors(3, 9) = 1.45D
        InflationFactors(4, 9) = 1.45D
        InflationFactors(5, 9) = 1.44D
        InflationFactors(6, 9) = 1.44D
        ' From row 5 the factor drops by 0.01 about every two rows. Rows 5 and 6 hold 1.44, rows 7
        ' and 8 hold 1.43, and row 9 holds 1.42.
        InflationFactors(7, 9) = 1.43D
        InflationFactors(8, 9) = 1.43D
        InflationFactors(9, 9) = 1.42D
        ' COUNT_MODE is 10 here, so this is row 10 of column 9.
        InflationFactors(COUNT_MODE, 9) = 1.42D
        ' Row 11 relies on the named constant above landing on row 10. With any other value, that
        ' 1.42 would go to a different row, and row 10 of column 9 would keep whatever it held
        ' before.
        InflationFactors(11, 9) = 1.41D
        ' The D suffix makes each literal a Decimal, so 1.4D is the same value as 1.40 and is held
        ' exactly, with no binary rounding when it multiplies a premium.
        InflationFactors(12, 9) = 1.4D
        InflationFactors(13, 9) = 1.4D
        ' COUNT_INFLATION is 14 here, so this is row 14 of column 9.
        InflationFactors(COUNT_INFLATION, 9) = 1.4D
        InflationFactors(15, 9) = 1.39D
        InflationFactors(16, 9) = 1.39D
        InflationFactors(17, 9) = 1.38D
        InflationFactors(18, 9) = 1.38D
        InflationFactors(19, 9) = 1.37D
        InflationFactors(20, 9) = 1.36D
        InflationFactors(21, 9) = 1.36D
        ' Rows 22 through 26 all hold 1.35. That run of five equal rows is the longest flat
        ' stretch in column 9.
        InflationFactors(22, 9) = 1.35D
        InflationFactors(23, 9) = 1.35D
        InflationFactors(24, 9) = 1.35D
        InflationFactors(25, 9) = 1.35D
        InflationFactors(26, 9) = 1.35D
        InflationFactors(27, 9) = 1.34D
        InflationFactors(28, 9) = 1.34D
        InflationFactors(29, 9) = 1.34D
        InflationFactors(30, 9) = 1.33D
        InflationFactors(31, 9) = 1.33D
        InflationFactors(32, 9) = 1.32D
        InflationFactors(33, 9) = 1.32D
        InflationFactors(34, 9) = 1.32D
        ' START_AGE is 35 here, so this is row 35 of column 9.
        InflationFactors(START_AGE, 9) = 1.31D
        InflationFactors(36, 9) = 1.31D
        InflationFactors(37, 9) = 1.3D
        ' From row 37 the steps widen: 1.30, 1.29, 1.28, then 1.26 at row 40, a fall of 0.02 in
        ' one row, ending at 1.23 on row 44. Nothing here writes column 9 above row 44.
        InflationFactors(38, 9) = 1.29D
        InflationFactors(39, 9) = 1.28D
        InflationFactors(40, 9) = 1.26D
        InflationFactors(41, 9) = 1.25D
        InflationFactors(42, 9) = 1.25D
        InflationFactors(43, 9) = 1.24D
        InflationFactors(44, 9) = 1.23D


        ' Column index is COUNT_MODE, which is 10. At row 0 the factor is 1.82 against 1.46 in
        ' column 9, so the same base premium of 100 becomes 182.
        InflationFactors(0, COUNT_MODE) = 1.82D
        ' Column 10 is higher than column 9 in every row. At row 44 the factors are 1.39 against
        ' 1.23, so a premium of 100 becomes 139 rather than 123.
        InflationFactors(1, COUNT_MODE) = 1.82D
        InflationFactors(2, COUNT_MODE) = 1.81D
        InflationFactors(3, COUNT_MODE) = 1.81D
        InflationFactors(4, COUNT_MODE) = 1.81D
        InflationFactors(5, COUNT_MODE) = 1.81D
        InflationFactors(6, COUNT_MODE) = 1.8D
        InflationFactors(7, COUNT_MODE) = 1.79D
        InflationFactors(8, COUNT_MODE) = 1.79D
        InflationFactors(9, COUNT_MODE) = 1.77D
        ' Both indices are COUNT_MODE, so this cell is row 10, column 10. Changing that constant
        ' would move this value on both axes, and would move every other write in this column with
        ' it.
        InflationFactors(COUNT_MODE, COUNT_MODE) = 1.76D
        InflationFactors(11, COUNT_MODE) = 1.75D
        InflationFactors(12, COUNT_MODE) = 1.75D
        InflationFactors(13, COUNT_MODE) = 1.74D
        InflationFactors(COUNT_INFLATION, COUNT_MODE) = 1.74D
        InflationFactors(15, COUNT_MODE) = 1.73D
        InflationFactors(16, COUNT_MODE) = 1.73D
        InflationFactors(17, COUNT_MODE) = 1.72D
        InflationFactors(18, COUNT_MODE) = 1.71D
        InflationFactors(19, COUNT_MODE) = 1.71D
        InflationFactors(20, COUNT_MODE) = 1.7D
        InflationFactors(21, COUNT_MODE) = 1.69D
        InflationFactors(22, COUNT_MODE) = 1.68D
        InflationFactors(23, COUNT_MODE) = 1.68D
        InflationFactors(24, COUNT_MODE) = 1.68D
        ' Rows 25 through 31 all hold 1.67, seven rows with no change. After them the column falls
        ' faster than in any earlier stretch.
        InflationFactors(25, COUNT_MODE) = 1.67D
        InflationFactors(26, COUNT_MODE) = 1.67D
        InflationFactors(27, COUNT_MODE) = 1.67D
        InflationFactors(28, COUNT_MODE) = 1.67D
        InflationFactors(29, COUNT_MODE) = 1.67D
        InflationFactors(30, COUNT_MODE) = 1.67D
        InflationFactors(31, COUNT_MODE) = 1.67D
        InflationFactors(32, COUNT_MODE) = 1.66D
        InflationFactors(33, COUNT_MODE) = 1.65D
        InflationFactors(34, COUNT_MODE) = 1.64D
        InflationFactors(START_AGE, COUNT_MODE) = 1.63D
        ' From row 35 the factor falls by 0.02 or 0.03 per row: 1.63, 1.61, 1.59, 1.56, 1.53,
        ' 1.50, 1.47, 1.44, 1.42, 1.39. Across those ten rows a premium of 100 drops from 163 to
        ' 139.
        InflationFactors(36, COUNT_MODE) = 1.61D
        InflationFactors(37, COUNT_MODE) = 1.59D
        InflationFactors(38, COUNT_MODE) = 1.56D
        InflationFactors(39, COUNT_MODE) = 1.53D
        InflationFactors(40, COUNT_MODE) = 1.5D
        InflationFactors(41, COUNT_MODE) = 1.47D
        InflationFactors(42, COUNT_MODE) = 1.44D
        InflationFactors(43, COUNT_MODE) = 1.42D
        InflationFactors(44, COUNT_MODE) = 1.39D
    End Sub

    ''' <summary>
    ''' Fills columns 11, 12 and 13 for rows 0 to 44. Each column's factor never rises as the row
    ''' index grows. Column 13 has the smallest factors at row 0: 1.35 against 1.68 in column 11.
    ''' </summary>
    Private Sub InitInflationFactorsStepRated()
        ' Column 11 starts at 1.68 and falls to 1.23 by row 44. Applied to a base premium of 100,
        ' that is 168 at row 0 and 123 at row 44.
        InflationFactors(0, 11) = 1.68D
        ' This sub writes only columns 11 to 13, which neither of the other two subs touches while
        ' COUNT_MODE stays at 10. The three subs can therefore run in any order without
        ' overwriting each other.
        InflationFactors(1, 11) = 1.68D
        InflationFactors(2, 11) = 1.68D
        InflationFactors(3, 11) = 1.68D
        InflationFactors(4, 11) = 1.68D
        InflationFactors(5, 11) = 1.67D
        InflationFactors(6, 11) = 1.67D
        InflationFactors(7, 11) = 1.67D
        InflationFactors(8, 11) = 1.67D
        InflationFactors(9, 11) = 1.66D
        InflationFactors(COUNT_MODE, 11) = 1.66D
        InflationFactors(11, 11) = 1.66D
        InflationFactors(12, 11) = 1.65D
        InflationFactors(13, 11) = 1.64D
        InflationFactors(COUNT_INFLATION, 11) = 1.62D
        InflationFactors(15, 11) = 1.61D
        InflationFactors(16, 11) = 1.59D
        InflationFactors(17, 11) = 1.58D
        InflationFactors(18, 11) = 1.58D
        InflationFactors(19, 11) = 1.57D
        InflationFactors(20, 11) = 1.57D
        InflationFactors(21, 11) = 1.57D
        ' From row 22 to row 27 column 11 falls by a steady 0.02 per row: 1.56, 1.54, 1.52, 1.50,
        ' 1.48, 1.46.
        InflationFactors(22, 11) = 1.56D
        InflationFactors(23, 11) = 1.54D
        InflationFactors(24, 11) = 1.52D
        InflationFactors(25, 11) = 1.5D
        InflationFactors(26, 11) = 1.48D
        InflationFactors(27, 11) = 1.46D
        InflationFactors(28, 11) = 1.45D
        InflationFactors(29, 11) = 1.44D
        InflationFactors(30, 11) = 1.42D
        InflationFactors(31, 11) = 1.41D
        InflationFactors(32, 11) = 1.4D
        InflationFactors(33, 11) = 1.37D
        InflationFactors(34, 11) = 1.35D
        InflationFactors(START_AGE, 11) = 1.33D
        InflationFactors(36, 11) = 1.31D
        InflationFactors(37, 11) = 1.29D
        InflationFactors(38, 11) = 1.28D
        InflationFactors(39, 11) = 1.26D
        InflationFactors(40, 11) = 1.25D
        InflationFactors(41, 11) = 1.25D
        InflationFactors(42, 11) = 1.24D
        InflationFactors(43, 11) = 1.24D
        ' Row 44 ends at 1.23, the same value column 9 holds at row 44. The two columns start 0.22
        ' apart at row 0 and meet at the last row.
        InflationFactors(44, 11) = 1.23D

        ' Column 12 runs from 1.56 at row 0 down to 1.21 at row 44.
        InflationFactors(0, 12) = 1.56D
        ' In every row, column 12 lies strictly between columns 11 and 13. At row 20, for example,
        ' a premium of 100 becomes 157, 140 and 125 in columns 11, 12 and 13.
        InflationFactors(1, 12) = 1.55D
        InflationFactors(2, 12) = 1.55D
        InflationFactors(3, 12) = 1.55D
        InflationFactors(4, 12) = 1.54D
        InflationFactors(5, 12) = 1.54D
        InflationFactors(6, 12) = 1.53D
        InflationFactors(7, 12) = 1.53D
        InflationFactors(8, 12) = 1.53D
        InflationFactors(9, 12) = 1.52D
        InflationFactors(COUNT_MODE, 12) = 1.52D
        InflationFactors(11, 12) = 1.51D
        InflationFactors(12, 12) = 1.5D
        InflationFactors(13, 12) = 1.49D
        InflationFactors(COUNT_INFLATION, 12) = 1.47D
        InflationFactors(15, 12) = 1.45D
        InflationFactors(16, 12) = 1.43D
        InflationFactors(17, 12) = 1.42D
        InflationFactors(18, 12) = 1.41D
        InflationFactors(19, 12) = 1.4D
        InflationFactors(20, 12) = 1.4D
        InflationFactors(21, 12) = 1.39D
        InflationFactors(22, 12) = 1.39D
        InflationFactors(23, 12) = 1.39D
        InflationFactors(24, 12) = 1.38D
        InflationFactors(25, 12) = 1.38D
        InflationFactors(26, 12) = 1.37D
        InflationFactors(27, 12) = 1.37D
        InflationFactors(28, 12) = 1.37D
        InflationFactors(29, 12) = 1.36D
        InflationFactors(30, 12) = 1.36D
        InflationFactors(31, 12) = 1.35D
        InflationFactors(32, 12) = 1.34D
        InflationFactors(33, 12) = 1.32D
        InflationFactors(34, 12) = 1.3D
        InflationFactors(START_AGE, 12) = 1.28D
        InflationFactors(36, 12) = 1.26D
        InflationFactors(37, 12) = 1.24D
        ' Rows 38 through 43 change by only 0.01 in total, holding 1.23 twice and then 1.22 four
        ' times, so past row 37 this column is nearly flat.
        InflationFactors(38, 12) = 1.23D
        InflationFactors(39, 12) = 1.23D
        InflationFactors(40, 12) = 1.22D
        InflationFactors(41, 12) = 1.22D
        InflationFactors(42, 12) = 1.22D
        InflationFactors(43, 12) = 1.22D
        InflationFactors(44, 12) = 1.21D
        ' Column 13 stays at 1.19 from row 34 through row 41, then drops to 1.18 for the last
        ' three rows.
        InflationFactors(0, 13) = 1.35D
        ' The 1.35 at row 0 and the 1.18 at row 44 differ by 0.17. That is the smallest spread of
        ' any column filled in this file; column 9 spreads 0.23 and column 11 spreads 0.45.
        InflationFactors(1, 13) = 1.34D
        InflationFactors(2, 13) = 1.34D
        InflationFactors(3, 13) = 1.34D
        InflationFactors(4, 13) = 1.33D
        InflationFactors(5, 13) = 1.33D
        InflationFactors(6, 13) = 1.32D
        InflationFactors(7, 13) = 1.32D
        InflationFactors(8, 13) = 1.32D
        InflationFactors(9, 13) = 1.31D
        InflationFactors(COUNT_MODE, 13) = 1.31D
        InflationFactors(11, 13) = 1.3D
        InflationFactors(12, 13) = 1.3D
        InflationFactors(13, 13) = 1.29D
        InflationFactors(COUNT_INFLATION, 13) = 1.29D
        InflationFactors(15, 13) = 1.28D
        InflationFactors(16, 13) = 1.28D
        ' Row 17 drops 0.02 from row 16 (1.28 to 1.26). It is one of only two 0.02 steps in column
        ' 13, the other being at row 30 (1.23 to 1.21). Every other step is 0.01 or none.
        InflationFactors(17, 13) = 1.26D
        InflationFactors(18, 13) = 1.25D
        InflationFactors(19, 13) = 1.25D
        InflationFactors(20, 13) = 1.25D
        InflationFactors(21, 13) = 1.24D
        InflationFactors(22, 13) = 1.24D
        InflationFactors(23, 13) = 1.24D
        InflationFactors(24, 13) = 1.24D
        InflationFactors(25, 13) = 1.24D
        InflationFactors(26, 13) = 1.24D
        InflationFactors(27, 13) = 1.24D
        InflationFactors(28, 13) = 1.23D
        InflationFactors(29, 13) = 1.23D
        InflationFactors(30, 13) = 1.21D
        InflationFactors(31, 13) = 1.21D
        InflationFactors(32, 13) = 1.2D
        InflationFactors(33, 13) = 1.2D
        InflationFactors(34, 13) = 1.19D
        InflationFactors(START_AGE, 13) = 1.19D
        InflationFactors(36, 13) = 1.19D
        InflationFactors(37, 13) = 1.19D
        InflationFactors(38, 13) = 1.19D
        InflationFactors(39, 13) = 1.19D
        InflationFactors(40, 13) = 1.19D
        InflationFactors(41, 13) = 1.19D
        InflationFactors(42, 13) = 1.18D
        InflationFactors(43, 13) = 1.18D
        InflationFactors(44, 13) = 1.18D
    End Sub

    ''' <summary>
    ''' Fills only column 2. Columns not written by any Init sub keep whatever they already held,
    ''' and a freshly allocated Decimal array holds 0 in every cell. A 0 factor multiplied into a
    ''' premium gives 0.
    ''' </summary>
    Private Sub InitInflationFactorsSimpleCA()
        ' Column 2 holds 1.89 for rows 0 through 7 and then falls to 1.46 at row 44. A base
        ' premium of 100 becomes 189 at row 0 and 146 at row 44.
        InflationFactors(0, 2) = 1.89D
        InflationFactors(1, 2) = 1.89D
        InflationFactors(2, 2) = 1.89D
        InflationFactors(3, 2) = 1.89D
        InflationFactors(4, 2) = 1.89D
        InflationFactors(5, 2) = 1.89D
        InflationFactors(6, 2) = 1.89D
        InflationFactors(7, 2) = 1.89D
        ' The first step down in column 2 comes at row 8. From there to row 25 the factor loses
        ' only 0.09, going from 1.88 to 1.79.
        InflationFactors(8, 2) = 1.88D
        InflationFactors(9, 2) = 1.88D
        InflationFactors(COUNT_MODE, 2) = 1.87D
        InflationFactors(11, 2) = 1.86D
        InflationFactors(12, 2) = 1.85D
        InflationFactors(13, 2) = 1.85D
        InflationFactors(COUNT_INFLATION, 2) = 1.84D
        InflationFactors(15, 2) = 1.84D
        InflationFactors(16, 2) = 1.83D
        InflationFactors(17, 2) = 1.83D
        InflationFactors(18, 2) = 1.81D
        InflationFactors(19, 2) = 1.81D
        InflationFactors(20, 2) = 1.8D
        InflationFactors(21, 2) = 1.8D
        InflationFactors(22, 2) = 1.8D
        InflationFactors(23, 2) = 1.79D
        InflationFactors(24, 2) = 1.79D
        InflationFactors(25, 2) = 1.79D
        InflationFactors(26, 2) = 1.77D
        InflationFactors(27, 2) = 1.77D
        InflationFactors(28, 2) = 1.76D
        InflationFactors(29, 2) = 1.76D
        InflationFactors(30, 2) = 1.75D
        InflationFactors(31, 2) = 1.74D
        InflationFactors(32, 2) = 1.73D
        InflationFactors(33, 2) = 1.71D
        InflationFactors(34, 2) = 1.7D
        InflationFactors(START_AGE, 2) = 1.69D
        InflationFactors(36, 2) = 1.67D
        InflationFactors(37, 2) = 1.65D
        InflationFactors(38, 2) = 1.62D
        InflationFactors(39, 2) = 1.61D
        ' Row 40 is 0.04 below row 39 (1.61 to 1.57), the largest single-row step in column 2. A
        ' premium of 100 goes from 161 to 157 across it.
        InflationFactors(40, 2) = 1.57D
        InflationFactors(41, 2) = 1.54D
        InflationFactors(42, 2) = 1.52D
        InflationFactors(43, 2) = 1.49D
        ' Row 44 ends at 1.46, the value column 9 starts with at row 0. In every row, column 2 is
        ' higher than every other column filled in this file; at row 44 it is 1.46 against 1.39 in
        ' column 10.
        InflationFactors(44, 2) = 1.46D
    End Sub
#End Region
End Class
