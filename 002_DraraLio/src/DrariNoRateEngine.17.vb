Option Strict Off
Option Explicit On

Partial Public Class DrariNoRateEngine


    ''' <summary>
    ''' Fills only column 2, rows 0 through 44, and touches no other cell. It can run before or
    ''' after InitInflationFactorsCompoundFL, and rerunning it just rewrites the same values. Cells
    ''' it skips keep whatever the array held, which is 0D after a fresh allocation.
    ''' </summary>
    Private Sub InitInflationFactorsSimpleFL()


        ' The D suffix keeps each literal a Decimal, so the two-place factors are stored exactly.
        ' A plain literal would be a Double, and with Option Strict Off it would be converted
        ' without any warning. Example: a base of 1,000.00 times this 1.98 gives 1,980.00.
        InflationFactors(0, 2) = 1.98D
        ' Rows 0 through 7 all hold 1.98, so any row index in that range yields the same factor,
        ' and the column only starts to fall at row 8.
        InflationFactors(1, 2) = 1.98D
        InflationFactors(2, 2) = 1.98D
        InflationFactors(3, 2) = 1.98D
        InflationFactors(4, 2) = 1.98D
        InflationFactors(5, 2) = 1.98D
        InflationFactors(6, 2) = 1.98D
        InflationFactors(7, 2) = 1.98D
        ' Row 8 is the first drop, to 1.97. From here the column never rises as the row grows, but
        ' it falls in uneven steps of 0.00 to 0.04. No fixed step size can rebuild it from the
        ' first value, so each cell has to be written out.
        InflationFactors(8, 2) = 1.97D
        InflationFactors(9, 2) = 1.97D
        InflationFactors(10, 2) = 1.96D
        InflationFactors(11, 2) = 1.95D
        InflationFactors(12, 2) = 1.94D
        InflationFactors(13, 2) = 1.94D
        InflationFactors(14, 2) = 1.93D
        InflationFactors(15, 2) = 1.93D
        InflationFactors(16, 2) = 1.91D
        InflationFactors(17, 2) = 1.91D
        InflationFactors(18, 2) = 1.89D
        InflationFactors(19, 2) = 1.89D
        InflationFactors(20, 2) = 1.88D
        InflationFactors(21, 2) = 1.88D
        InflationFactors(22, 2) = 1.88D
        InflationFactors(23, 2) = 1.87D
        InflationFactors(24, 2) = 1.87D
        InflationFactors(25, 2) = 1.87D
        InflationFactors(26, 2) = 1.86D
        InflationFactors(27, 2) = 1.86D
        InflationFactors(28, 2) = 1.85D
        InflationFactors(29, 2) = 1.85D
        InflationFactors(30, 2) = 1.84D
        InflationFactors(31, 2) = 1.83D
        InflationFactors(32, 2) = 1.82D
        ' Rows 0 to 32 lose 0.16 in all (1.98 to 1.82), while the twelve steps from row 32 to row
        ' 44 lose 0.29 (1.82 to 1.53), so the column falls fastest near its end.
        InflationFactors(33, 2) = 1.79D
        InflationFactors(34, 2) = 1.78D
        InflationFactors(35, 2) = 1.77D
        InflationFactors(36, 2) = 1.75D
        InflationFactors(37, 2) = 1.73D
        InflationFactors(38, 2) = 1.71D
        InflationFactors(39, 2) = 1.68D
        InflationFactors(40, 2) = 1.65D
        InflationFactors(41, 2) = 1.62D
        ' 1.62 to 1.58 is the largest single step in column 2, 0.04. With a 1,000.00 base that is
        ' 1,620.00 at row 41 against 1,580.00 here.
        InflationFactors(42, 2) = 1.58D
        InflationFactors(43, 2) = 1.56D
        ' Row 44 is the last row either method writes, so the array's first dimension needs an
        ' upper bound of at least 44. A smaller bound makes the first out-of-range assignment
        ' throw IndexOutOfRangeException, and the cells after it in the method stay unwritten.
        InflationFactors(44, 2) = 1.53D

    End Sub
    ''' <summary>
    ''' Fills columns 3 through 8, six tables of 45 rows each, and shares no cell with column 2, so
    ''' its order relative to InitInflationFactorsSimpleFL does not matter. Each block must cover
    ''' exactly rows 0 to 44. A dropped assignment does not fail; that cell silently keeps its
    ''' previous value.
    ''' </summary>
    Private Sub InitInflationFactorsCompoundFL()


        ' Worked number: 1,000.00 times 3.34 gives 3,340.00 at row 0, against 1,540.00 with the
        ' row 44 factor of 1.54.
        InflationFactors(0, 3) = 3.34D
        ' Rows 0 to 5 hold 3.34, and row 6 only drops to 3.33. From row 7 on, column 3 falls by
        ' 0.01 to 0.09 per row, never rising.
        InflationFactors(1, 3) = 3.34D
        InflationFactors(2, 3) = 3.34D
        InflationFactors(3, 3) = 3.34D
        InflationFactors(4, 3) = 3.34D
        InflationFactors(5, 3) = 3.34D
        InflationFactors(6, 3) = 3.33D
        InflationFactors(7, 3) = 3.29D
        InflationFactors(8, 3) = 3.27D
        InflationFactors(9, 3) = 3.22D
        InflationFactors(10, 3) = 3.17D
        InflationFactors(11, 3) = 3.12D
        InflationFactors(12, 3) = 3.1D
        InflationFactors(13, 3) = 3.05D
        ' The literal 3D has scale 0, whereas its neighbours carry two decimal places. As a
        ' Decimal it equals 3.00 but formats as 3; multiplying 1,000.00 by it still gives 3000.00.
        InflationFactors(14, 3) = 3D
        InflationFactors(15, 3) = 2.95D
        InflationFactors(16, 3) = 2.88D
        InflationFactors(17, 3) = 2.85D
        InflationFactors(18, 3) = 2.8D
        InflationFactors(19, 3) = 2.76D
        InflationFactors(20, 3) = 2.72D
        InflationFactors(21, 3) = 2.68D
        InflationFactors(22, 3) = 2.61D
        InflationFactors(23, 3) = 2.58D
        InflationFactors(24, 3) = 2.56D
        InflationFactors(25, 3) = 2.52D
        InflationFactors(26, 3) = 2.48D
        InflationFactors(27, 3) = 2.47D
        InflationFactors(28, 3) = 2.42D
        InflationFactors(29, 3) = 2.35D
        ' Steps grow in the middle rows: rows 29 to 35 fall from 2.35 to 1.89, up to 0.09 per row,
        ' against 0.02 to 0.05 per row over rows 7 to 15.
        InflationFactors(30, 3) = 2.27D
        InflationFactors(31, 3) = 2.21D
        InflationFactors(32, 3) = 2.12D
        InflationFactors(33, 3) = 2.05D
        InflationFactors(34, 3) = 1.98D
        InflationFactors(35, 3) = 1.89D
        InflationFactors(36, 3) = 1.83D
        InflationFactors(37, 3) = 1.77D
        InflationFactors(38, 3) = 1.73D
        InflationFactors(39, 3) = 1.69D
        InflationFactors(40, 3) = 1.66D
        InflationFactors(41, 3) = 1.63D
        InflationFactors(42, 3) = 1.6D
        InflationFactors(43, 3) = 1.57D
        ' Column 3 ends at 1.54, only 0.01 above column 2's 1.53 for the same row, though at row 0
        ' it starts 1.36 higher (3.34 against 1.98).
        InflationFactors(44, 3) = 1.54D


        ' Each later column starts lower at row 0: 3.34, 3.11, 2.84, 2.53, 2.23 and 1.95 for
        ' columns 3 to 8. Rows 0 to 5 repeat the same value in every column.
        InflationFactors(0, 4) = 3.11D
        ' Column 4 has the same shape as column 3, one level lower: 3.11 for rows 0 to 5, then
        ' 3.10 and 3.04. The gap to column 3 shrinks from 0.23 at row 0 to 0.01 at row 44.
        InflationFactors(1, 4) = 3.11D
        InflationFactors(2, 4) = 3.11D
        InflationFactors(3, 4) = 3.11D
        InflationFactors(4, 4) = 3.11D
        InflationFactors(5, 4) = 3.11D
        InflationFactors(6, 4) = 3.1D
        InflationFactors(7, 4) = 3.04D
        InflationFactors(8, 4) = 3.02D
        InflationFactors(9, 4) = 2.98D
        InflationFactors(10, 4) = 2.93D
        InflationFactors(11, 4) = 2.88D
        InflationFactors(12, 4) = 2.86D
        InflationFactors(13, 4) = 2.82D
        InflationFactors(14, 4) = 2.75D
        InflationFactors(15, 4) = 2.7D
        InflationFactors(16, 4) = 2.66D
        InflationFactors(17, 4) = 2.62D
        InflationFactors(18, 4) = 2.58D
        InflationFactors(19, 4) = 2.54D
        InflationFactors(20, 4) = 2.51D
        InflationFactors(21, 4) = 2.48D
        InflationFactors(22, 4) = 2.41D
        InflationFactors(23, 4) = 2.38D
        InflationFactors(24, 4) = 2.35D
        InflationFactors(25, 4) = 2.32D
        InflationFactors(26, 4) = 2.28D
        ' Rows 26 and 27 both hold 2.28, so two adjacent rows give the same factor here.
        InflationFactors(27, 4) = 2.28D
        InflationFactors(28, 4) = 2.23D
        InflationFactors(29, 4) = 2.19D
        InflationFactors(30, 4) = 2.14D
        InflationFactors(31, 4) = 2.09D
        InflationFactors(32, 4) = 2.02D
        InflationFactors(33, 4) = 1.95D
        InflationFactors(34, 4) = 1.89D
        InflationFactors(35, 4) = 1.83D
        InflationFactors(36, 4) = 1.77D
        InflationFactors(37, 4) = 1.72D
        InflationFactors(38, 4) = 1.68D
        InflationFactors(39, 4) = 1.65D
        InflationFactors(40, 4) = 1.63D
        InflationFactors(41, 4) = 1.61D
        InflationFactors(42, 4) = 1.57D
        InflationFactors(43, 4) = 1.55D
        ' Column 4's last value, 1.53, equals column 2's row 44 value, so at this row both give
        ' 1,530.00 on a 1,000.00 base.
        InflationFactors(44, 4) = 1.53D


        ' Column 5 keeps its row 0 value through row 6, one row longer than columns 3 and 4, and
        ' first changes at row 7 (2.79). Columns 6, 7 and 8 follow the same pattern.
        InflationFactors(0, 5) = 2.84D
        InflationFactors(1, 5) = 2.84D
        InflationFactors(2, 5) = 2.84D
        InflationFactors(3, 5) = 2.84D
        InflationFactors(4, 5) = 2.84D
        InflationFactors(5, 5) = 2.84D
        InflationFactors(6, 5) = 2.84D
        InflationFactors(7, 5) = 2.79D
        InflationFactors(8, 5) = 2.78D
        InflationFactors(9, 5) = 2.73D
        InflationFactors(10, 5) = 2.69D
        InflationFactors(11, 5) = 2.64D
        InflationFactors(12, 5) = 2.63D
        InflationFactors(13, 5) = 2.58D
        InflationFactors(14, 5) = 2.52D
        InflationFactors(15, 5) = 2.47D
        InflationFactors(16, 5) = 2.43D
        InflationFactors(17, 5) = 2.38D
        InflationFactors(18, 5) = 2.35D
        InflationFactors(19, 5) = 2.32D
        InflationFactors(20, 5) = 2.29D
        InflationFactors(21, 5) = 2.26D
        InflationFactors(22, 5) = 2.2D
        InflationFactors(23, 5) = 2.17D
        InflationFactors(24, 5) = 2.14D
        InflationFactors(25, 5) = 2.11D
        InflationFactors(26, 5) = 2.08D
        ' Row 27 repeats row 26's 2.08, as columns 4, 7 and 8 also do at this row.
        InflationFactors(27, 5) = 2.08D
        InflationFactors(28, 5) = 2.05D
        InflationFactors(29, 5) = 2.02D
        InflationFactors(30, 5) = 1.98D
        InflationFactors(31, 5) = 1.94D
        InflationFactors(32, 5) = 1.9D
        InflationFactors(33, 5) = 1.86D
        InflationFactors(34, 5) = 1.8D
        InflationFactors(35, 5) = 1.76D
        InflationFactors(36, 5) = 1.71D
        InflationFactors(37, 5) = 1.65D
        InflationFactors(38, 5) = 1.63D
        InflationFactors(39, 5) = 1.61D
        InflationFactors(40, 5) = 1.58D
        InflationFactors(41, 5) = 1.57D
        InflationFactors(42, 5) = 1.55D
        InflationFactors(43, 5) = 1.53D
        ' At row 44 columns 3 to 8 hold 1.54, 1.53, 1.51, 1.47, 1.43 and 1.38. They are still
        ' ordered by column as at row 0, but spread over 0.16 instead of 1.39.
        InflationFactors(44, 5) = 1.51D


        InflationFactors(0, 6) = 2.53D
        InflationFactors(1, 6) = 2.53D
        InflationFactors(2, 6) = 2.53D
        InflationFactors(3, 6) = 2.53D
        InflationFactors(4, 6) = 2.53D
        InflationFactors(5, 6) = 2.53D
        InflationFactors(6, 6) = 2.53D
        InflationFactors(7, 6) = 2.51D
        InflationFactors(8, 6) = 2.5D
        InflationFactors(9, 6) = 2.47D
        InflationFactors(10, 6) = 2.42D
        InflationFactors(11, 6) = 2.39D
        InflationFactors(12, 6) = 2.38D
        InflationFactors(13, 6) = 2.34D
        InflationFactors(14, 6) = 2.27D
        InflationFactors(15, 6) = 2.24D
        InflationFactors(16, 6) = 2.21D
        InflationFactors(17, 6) = 2.16D
        InflationFactors(18, 6) = 2.13D
        InflationFactors(19, 6) = 2.1D
        InflationFactors(20, 6) = 2.07D
        InflationFactors(21, 6) = 2.04D
        InflationFactors(22, 6) = 1.98D
        InflationFactors(23, 6) = 1.96D
        InflationFactors(24, 6) = 1.94D
        InflationFactors(25, 6) = 1.91D
        InflationFactors(26, 6) = 1.88D
        ' Row 27 holds 1.89, above row 26's 1.88, so column 6 rises once between neighbouring
        ' rows. Code that assumes each row is at most the one before would see the rise here.
        InflationFactors(27, 6) = 1.89D
        InflationFactors(28, 6) = 1.87D
        InflationFactors(29, 6) = 1.84D
        InflationFactors(30, 6) = 1.81D
        InflationFactors(31, 6) = 1.79D
        InflationFactors(32, 6) = 1.75D
        InflationFactors(33, 6) = 1.72D
        InflationFactors(34, 6) = 1.68D
        InflationFactors(35, 6) = 1.65D
        InflationFactors(36, 6) = 1.62D
        InflationFactors(37, 6) = 1.58D
        InflationFactors(38, 6) = 1.56D
        InflationFactors(39, 6) = 1.55D
        InflationFactors(40, 6) = 1.53D
        InflationFactors(41, 6) = 1.52D
        InflationFactors(42, 6) = 1.51D
        InflationFactors(43, 6) = 1.49D
        ' From row 38 on, column 6 moves by at most 0.02 per row, ending at 1.47.
        InflationFactors(44, 6) = 1.47D


        ' Column 7 loses 0.80 over its 45 rows: on a 1,000.00 base, row 0 gives 2,230.00 and row
        ' 44 gives 1,430.00.
        InflationFactors(0, 7) = 2.23D
        InflationFactors(1, 7) = 2.23D
        InflationFactors(2, 7) = 2.23D
        InflationFactors(3, 7) = 2.23D
        InflationFactors(4, 7) = 2.23D
        InflationFactors(5, 7) = 2.23D
        InflationFactors(6, 7) = 2.23D
        InflationFactors(7, 7) = 2.22D
        InflationFactors(8, 7) = 2.21D
        InflationFactors(9, 7) = 2.18D
        InflationFactors(10, 7) = 2.15D
        InflationFactors(11, 7) = 2.12D
        InflationFactors(12, 7) = 2.12D
        InflationFactors(13, 7) = 2.08D
        InflationFactors(14, 7) = 2.04D
        InflationFactors(15, 7) = 2.01D
        InflationFactors(16, 7) = 1.98D
        InflationFactors(17, 7) = 1.94D
        InflationFactors(18, 7) = 1.92D
        InflationFactors(19, 7) = 1.89D
        InflationFactors(20, 7) = 1.86D
        InflationFactors(21, 7) = 1.83D
        ' Row 22 brings the largest single drop in column 7, 0.05 (1.83 to 1.78); every other step
        ' in this column is 0.04 or less.
        InflationFactors(22, 7) = 1.78D
        InflationFactors(23, 7) = 1.76D
        InflationFactors(24, 7) = 1.74D
        InflationFactors(25, 7) = 1.73D
        InflationFactors(26, 7) = 1.7D
        InflationFactors(27, 7) = 1.7D
        InflationFactors(28, 7) = 1.69D
        InflationFactors(29, 7) = 1.66D
        InflationFactors(30, 7) = 1.65D
        InflationFactors(31, 7) = 1.62D
        InflationFactors(32, 7) = 1.6D
        InflationFactors(33, 7) = 1.57D
        InflationFactors(34, 7) = 1.56D
        InflationFactors(35, 7) = 1.54D
        InflationFactors(36, 7) = 1.52D
        InflationFactors(37, 7) = 1.51D
        InflationFactors(38, 7) = 1.5D
        InflationFactors(39, 7) = 1.49D
        InflationFactors(40, 7) = 1.47D
        InflationFactors(41, 7) = 1.46D
        InflationFactors(42, 7) = 1.45D
        InflationFactors(43, 7) = 1.44D
        ' Column 7 crosses column 2. At row 0 it is 0.25 higher (2.23 against 1.98), both hold
        ' 1.89 at row 19, and from row 20 on column 7 is lower, ending 0.10 below at row 44.
        InflationFactors(44, 7) = 1.43D


        ' Column 8 is the highest index written by either method, which sets the minimum column
        ' bound the array needs.
        InflationFactors(0, 8) = 1.95D
        ' Column 8 is the only column in this method whose row 0 value, 1.95, is already below
        ' column 2's 1.98.
        InflationFactors(1, 8) = 1.95D
        InflationFactors(2, 8) = 1.95D
        InflationFactors(3, 8) = 1.95D
        InflationFactors(4, 8) = 1.95D
        InflationFactors(5, 8) = 1.95D
        InflationFactors(6, 8) = 1.95D
        InflationFactors(7, 8) = 1.94D
        InflationFactors(8, 8) = 1.94D
        InflationFactors(9, 8) = 1.92D
        InflationFactors(10, 8) = 1.9D
        InflationFactors(11, 8) = 1.88D
        ' Row 12 holds 1.89, above row 11's 1.88, so like column 6 at row 27, this column rises
        ' once between neighbouring rows.
        InflationFactors(12, 8) = 1.89D
        InflationFactors(13, 8) = 1.88D
        InflationFactors(14, 8) = 1.84D
        InflationFactors(15, 8) = 1.82D
        InflationFactors(16, 8) = 1.78D
        InflationFactors(17, 8) = 1.76D
        InflationFactors(18, 8) = 1.73D
        InflationFactors(19, 8) = 1.7D
        InflationFactors(20, 8) = 1.68D
        InflationFactors(21, 8) = 1.65D
        InflationFactors(22, 8) = 1.6D
        InflationFactors(23, 8) = 1.58D
        InflationFactors(24, 8) = 1.57D
        InflationFactors(25, 8) = 1.55D
        InflationFactors(26, 8) = 1.53D
        InflationFactors(27, 8) = 1.53D
        InflationFactors(28, 8) = 1.52D
        InflationFactors(29, 8) = 1.5D
        InflationFactors(30, 8) = 1.49D
        InflationFactors(31, 8) = 1.48D
        InflationFactors(32, 8) = 1.45D
        InflationFactors(33, 8) = 1.44D
        InflationFactors(34, 8) = 1.44D
        InflationFactors(35, 8) = 1.43D
        InflationFactors(36, 8) = 1.43D
        InflationFactors(37, 8) = 1.42D
        InflationFactors(38, 8) = 1.42D
        ' Rows 37 to 39 all hold 1.42, and from row 33 on the column moves by at most 0.02 per
        ' step.
        InflationFactors(39, 8) = 1.42D
        InflationFactors(40, 8) = 1.41D
        InflationFactors(41, 8) = 1.39D
        InflationFactors(42, 8) = 1.39D
        InflationFactors(43, 8) = 1.38D
        ' 1.38, shared by rows 43 and 44, is the lowest factor either method writes. On a 1,000.00
        ' base it gives 1,380.00 for either index.
        InflationFactors(44, 8) = 1.38D

    End Sub

End Class
