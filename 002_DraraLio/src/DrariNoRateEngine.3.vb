#Region " Option Statements "

Option Explicit On
Option Strict On

#End Region

#Region " Imports "

Imports System.Configuration
Imports System.Data.SqlClient
Imports AimSkin.DevExpress
Imports AimSkin.DevExpress.XtraGrid
Imports AimSkin.DevExpress.XtraTreeList
Imports AimSkin.DevExpress.XtraTreeList.Nodes
Imports AimSkin.DevExpress.XtraGrid.Columns
Imports MyMapi
Imports MyMapi.Outlook

#End Region

Public Partial Class DrariNoRateEngine

#Region " Constants "

#End Region

#Region " Configuration data tables "

#End Region

    ''' <summary>
    ''' Writes fixed premium factors into all 45 rows by 7 columns, 315 cells in total. Each
    ''' cell is set exactly once and no other cell is touched. Cells past row 44 or column 6
    ''' keep their Decimal default of 0. Calling this again only rewrites the same literals, so
    ''' it is repeatable.
    ''' </summary>
    Private Sub InitBenefitFactors()

        ' Column 0 covers rows 0 to 44 in order. The D suffix is required because Option
        ' Strict On rejects the narrowing from a Double literal to Decimal. It also keeps each
        ' factor exact to the cent.
        BenefitFactors(0, 0) = 31.64D
        BenefitFactors(1, 0) = 31.97D
        BenefitFactors(2, 0) = 32.32D
        BenefitFactors(3, 0) = 32.67D
        BenefitFactors(4, 0) = 32.98D
        BenefitFactors(5, 0) = 33.29D
        BenefitFactors(6, 0) = 33.64D
        BenefitFactors(7, 0) = 34.01D
        BenefitFactors(8, 0) = 34.43D
        BenefitFactors(9, 0) = 34.94D
        ' COUNT_MODE equals 10, so this writes row 10 between rows 9 and 11. A literal 10
        ' would do the same, and the constant's name has no bearing on the row.
        BenefitFactors(COUNT_MODE, 0) = 35.51D
        ' Neighbouring rows differ by little at the top of this column. Row 0 to row 1 adds 0.33
        ' (31.64 to 31.97) and row 1 to row 2 adds 0.35, so a typo that shifts a value by a whole
        ' unit is easy to spot here.
        BenefitFactors(11, 0) = 36.2D
        BenefitFactors(12, 0) = 37.02D
        ' The step into row 13 is 1.22 (37.02 to 38.24), up from 0.82 into row 12. No earlier step
        ' in this column reaches a whole unit.
        BenefitFactors(13, 0) = 38.24D
        ' COUNT_INFLATION equals 14, so this is simply row 14.
        BenefitFactors(COUNT_INFLATION, 0) = 39.46D
        BenefitFactors(15, 0) = 40.74D
        BenefitFactors(16, 0) = 42.1D
        BenefitFactors(17, 0) = 43.56D
        BenefitFactors(18, 0) = 44.88D
        BenefitFactors(19, 0) = 46.29D
        ' Within a column the factors rise with the row. Column 0 goes from 31.64 at row 0 to
        ' 395.76 at row 44, so a value out of order after an edit stands out.
        BenefitFactors(20, 0) = 47.9D
        BenefitFactors(21, 0) = 49.72D
        BenefitFactors(22, 0) = 51.81D
        BenefitFactors(23, 0) = 53.93D
        BenefitFactors(24, 0) = 56.52D
        BenefitFactors(25, 0) = 59.72D
        BenefitFactors(26, 0) = 63.6D
        BenefitFactors(27, 0) = 68.22D
        BenefitFactors(28, 0) = 74.29D
        BenefitFactors(29, 0) = 80.75D
        BenefitFactors(30, 0) = 88.35D
        ' Row 31 jumps by more than its neighbours: 88.35 to 101.15 is 12.80, against 7.60 into
        ' row 30 and 10.58 into row 32. Every column has the same bulge, for example 164.57 to
        ' 188.08 (23.51) in column 4, so a comparison across columns should find it in all seven.
        BenefitFactors(31, 0) = 101.15D
        BenefitFactors(32, 0) = 111.73D
        BenefitFactors(33, 0) = 127.28D
        BenefitFactors(34, 0) = 143.17D
        ' START_AGE equals 35, so this is row 35 of column 0, which is 159.79, not a value
        ' tied to age 35 by name.
        BenefitFactors(START_AGE, 0) = 159.79D
        ' Rows 36 to 44 go back to literal indexes. In each column, only the three rows written
        ' through COUNT_MODE, COUNT_INFLATION and START_AGE use names.
        BenefitFactors(36, 0) = 177.53D
        BenefitFactors(37, 0) = 196.73D
        BenefitFactors(38, 0) = 215.62D
        BenefitFactors(39, 0) = 236.65D
        BenefitFactors(40, 0) = 260.41D
        BenefitFactors(41, 0) = 287.57D
        BenefitFactors(42, 0) = 318.75D
        BenefitFactors(43, 0) = 354.61D
        ' Row 44 is the highest row written, so the first array bound must reach at least 44.
        BenefitFactors(44, 0) = 395.76D

        ' Column 1. In each shown row the factor is above column 0's, for example 35.89
        ' against 31.64 at row 0.
        BenefitFactors(0, 1) = 35.89D
        ' The steps in column 1 start as small as column 0's: 36.21 minus 35.89 is 0.32. The ratio
        ' to column 0 widens down the rows, from about 1.13 at row 0 to about 1.22 at row 44
        ' (481.3 against 395.76).
        BenefitFactors(1, 1) = 36.21D
        BenefitFactors(2, 1) = 36.55D
        BenefitFactors(3, 1) = 36.86D
        BenefitFactors(4, 1) = 37.18D
        BenefitFactors(5, 1) = 37.51D
        BenefitFactors(6, 1) = 37.83D
        BenefitFactors(7, 1) = 38.16D
        BenefitFactors(8, 1) = 38.9D
        BenefitFactors(9, 1) = 39.76D
        ' Each named index appears once per column, seven times in all, so changing COUNT_MODE
        ' moves seven factors together. Each cell is written only once as long as COUNT_MODE,
        ' COUNT_INFLATION and START_AGE differ from each other and from every literal row used
        ' here. If two of them matched, the later line would overwrite the earlier one in that
        ' column, and the row they skipped would stay at 0.
        BenefitFactors(COUNT_MODE, 1) = 40.72D
        BenefitFactors(11, 1) = 41.79D
        BenefitFactors(12, 1) = 42.96D
        BenefitFactors(13, 1) = 44.4D
        BenefitFactors(COUNT_INFLATION, 1) = 45.79D
        BenefitFactors(15, 1) = 47.15D
        BenefitFactors(16, 1) = 48.54D
        BenefitFactors(17, 1) = 49.98D
        BenefitFactors(18, 1) = 51.38D
        BenefitFactors(19, 1) = 52.98D
        BenefitFactors(20, 1) = 54.81D
        BenefitFactors(21, 1) = 56.96D
        BenefitFactors(22, 1) = 59.5D
        BenefitFactors(23, 1) = 62.46D
        BenefitFactors(24, 1) = 65.92D
        BenefitFactors(25, 1) = 69.98D
        BenefitFactors(26, 1) = 74.79D
        BenefitFactors(27, 1) = 80.45D
        BenefitFactors(28, 1) = 87.43D
        BenefitFactors(29, 1) = 94.79D
        BenefitFactors(30, 1) = 103.48D
        BenefitFactors(31, 1) = 118.32D
        BenefitFactors(32, 1) = 130.59D
        BenefitFactors(33, 1) = 149.03D
        BenefitFactors(34, 1) = 167.92D
        BenefitFactors(START_AGE, 1) = 187.77D
        BenefitFactors(36, 1) = 209.11D
        BenefitFactors(37, 1) = 232.43D
        BenefitFactors(38, 1) = 255.44D
        BenefitFactors(39, 1) = 281.26D
        BenefitFactors(40, 1) = 310.72D
        BenefitFactors(41, 1) = 344.61D
        BenefitFactors(42, 1) = 383.81D
        BenefitFactors(43, 1) = 429.07D
        BenefitFactors(44, 1) = 481.3D

        ' Column 2, in the same row order as the columns before it.
        BenefitFactors(0, 2) = 41.7D
        BenefitFactors(1, 2) = 42.34D
        ' 43D and 43.00D are equal as Decimal values but carry different scales. Formatting
        ' without a format string therefore prints 43 here and 36.2 for row 11 of column 0, not
        ' two decimals. A display that needs cents must pass an explicit format.
        BenefitFactors(2, 2) = 43D
        BenefitFactors(3, 2) = 43.69D
        BenefitFactors(4, 2) = 44.33D
        BenefitFactors(5, 2) = 44.96D
        BenefitFactors(6, 2) = 45.6D
        BenefitFactors(7, 2) = 46.26D
        BenefitFactors(8, 2) = 46.99D
        BenefitFactors(9, 2) = 47.82D
        BenefitFactors(COUNT_MODE, 2) = 48.77D
        BenefitFactors(11, 2) = 49.85D
        BenefitFactors(12, 2) = 51.12D
        BenefitFactors(13, 2) = 52.9D
        BenefitFactors(COUNT_INFLATION, 2) = 54.75D
        BenefitFactors(15, 2) = 56.67D
        BenefitFactors(16, 2) = 58.73D
        BenefitFactors(17, 2) = 60.96D
        BenefitFactors(18, 2) = 63.01D
        BenefitFactors(19, 2) = 65.23D
        BenefitFactors(20, 2) = 67.69D
        BenefitFactors(21, 2) = 70.45D
        BenefitFactors(22, 2) = 73.56D
        BenefitFactors(23, 2) = 76.4D
        BenefitFactors(24, 2) = 80.05D
        BenefitFactors(25, 2) = 84.61D
        BenefitFactors(26, 2) = 90.16D
        BenefitFactors(27, 2) = 96.77D
        BenefitFactors(28, 2) = 105.63D
        BenefitFactors(29, 2) = 114.93D
        BenefitFactors(30, 2) = 125.67D
        BenefitFactors(31, 2) = 143.6D
        BenefitFactors(32, 2) = 157.96D
        BenefitFactors(33, 2) = 176.43D
        BenefitFactors(34, 2) = 196.23D
        BenefitFactors(START_AGE, 2) = 217.79D
        BenefitFactors(36, 2) = 241.51D
        BenefitFactors(37, 2) = 267.83D
        BenefitFactors(38, 2) = 297.7D
        BenefitFactors(39, 2) = 331.98D
        BenefitFactors(40, 2) = 371.4D
        BenefitFactors(41, 2) = 416.7D
        BenefitFactors(42, 2) = 468.66D
        BenefitFactors(43, 2) = 527.99D
        ' Row 44 across the columns written so far rises 395.76, 481.3, 595.48. Column 2's last
        ' step, 527.99 to 595.48, is 67.49, the largest step in the method up to this line.
        BenefitFactors(44, 2) = 595.48D

        ' Column 3, in the same row order.
        BenefitFactors(0, 3) = 45.65D
        ' Column 3 sits above column 2 at both ends checked here: 45.65 against 41.7 at row 0, and
        ' 652.01 against 595.48 at row 44.
        BenefitFactors(1, 3) = 46.38D
        BenefitFactors(2, 3) = 47.08D
        BenefitFactors(3, 3) = 47.78D
        BenefitFactors(4, 3) = 48.48D
        BenefitFactors(5, 3) = 49.18D
        BenefitFactors(6, 3) = 49.88D
        BenefitFactors(7, 3) = 50.65D
        BenefitFactors(8, 3) = 51.48D
        BenefitFactors(9, 3) = 52.42D
        BenefitFactors(COUNT_MODE, 3) = 53.45D
        BenefitFactors(11, 3) = 54.63D
        BenefitFactors(12, 3) = 55.97D
        BenefitFactors(13, 3) = 57.82D
        BenefitFactors(COUNT_INFLATION, 3) = 59.66D
        BenefitFactors(15, 3) = 61.57D
        BenefitFactors(16, 3) = 63.58D
        BenefitFactors(17, 3) = 65.76D
        BenefitFactors(18, 3) = 67.8D
        BenefitFactors(19, 3) = 70.06D
        BenefitFactors(20, 3) = 72.61D
        BenefitFactors(21, 3) = 75.56D
        BenefitFactors(22, 3) = 78.97D
        BenefitFactors(23, 3) = 82.37D
        BenefitFactors(24, 3) = 86.67D
        BenefitFactors(25, 3) = 91.97D
        BenefitFactors(26, 3) = 98.36D
        BenefitFactors(27, 3) = 105.96D
        BenefitFactors(28, 3) = 115.73D
        BenefitFactors(29, 3) = 125.94D
        BenefitFactors(30, 3) = 137.7D
        ' In column 3 the row 31 step is 19.58 (137.7 to 157.28), again larger than the 11.76
        ' before it and the 15.67 after it.
        BenefitFactors(31, 3) = 157.28D
        BenefitFactors(32, 3) = 172.95D
        BenefitFactors(33, 3) = 193.17D
        BenefitFactors(34, 3) = 214.81D
        BenefitFactors(START_AGE, 3) = 238.41D
        BenefitFactors(36, 3) = 264.4D
        BenefitFactors(37, 3) = 293.24D
        BenefitFactors(38, 3) = 325.97D
        BenefitFactors(39, 3) = 363.5D
        BenefitFactors(40, 3) = 406.67D
        BenefitFactors(41, 3) = 456.27D
        BenefitFactors(42, 3) = 513.15D
        BenefitFactors(43, 3) = 578.12D
        BenefitFactors(44, 3) = 652.01D

        ' Column 4, in the same row order.
        BenefitFactors(0, 4) = 53.58D
        ' Column 4 starts at 53.58, which is 7.93 over column 3's 45.65. At row 0 only the gap
        ' from column 4 to column 5, 14.47, is wider.
        BenefitFactors(1, 4) = 54.42D
        BenefitFactors(2, 4) = 55.26D
        BenefitFactors(3, 4) = 56.17D
        BenefitFactors(4, 4) = 57.03D
        BenefitFactors(5, 4) = 57.82D
        BenefitFactors(6, 4) = 58.61D
        BenefitFactors(7, 4) = 59.45D
        BenefitFactors(8, 4) = 60.37D
        BenefitFactors(9, 4) = 61.42D
        BenefitFactors(COUNT_MODE, 4) = 62.62D
        BenefitFactors(11, 4) = 64.03D
        BenefitFactors(12, 4) = 65.69D
        BenefitFactors(13, 4) = 68.18D
        BenefitFactors(COUNT_INFLATION, 4) = 70.7D
        BenefitFactors(15, 4) = 73.31D
        BenefitFactors(16, 4) = 76.09D
        BenefitFactors(17, 4) = 79.1D
        BenefitFactors(18, 4) = 81.75D
        BenefitFactors(19, 4) = 84.59D
        BenefitFactors(20, 4) = 87.75D
        BenefitFactors(21, 4) = 91.33D
        BenefitFactors(22, 4) = 95.41D
        BenefitFactors(23, 4) = 99.38D
        BenefitFactors(24, 4) = 104.39D
        BenefitFactors(25, 4) = 110.56D
        ' 118D has scale 0 like 43D in column 2, so it prints as 118 while its neighbours print
        ' two decimals.
        BenefitFactors(26, 4) = 118D
        BenefitFactors(27, 4) = 126.84D
        BenefitFactors(28, 4) = 138.39D
        BenefitFactors(29, 4) = 150.52D
        BenefitFactors(30, 4) = 164.57D
        BenefitFactors(31, 4) = 188.08D
        BenefitFactors(32, 4) = 207.05D
        BenefitFactors(33, 4) = 231.83D
        BenefitFactors(34, 4) = 258.38D
        BenefitFactors(START_AGE, 4) = 287.28D
        BenefitFactors(36, 4) = 319.09D
        BenefitFactors(37, 4) = 354.43D
        BenefitFactors(38, 4) = 394.22D
        BenefitFactors(39, 4) = 439.87D
        BenefitFactors(40, 4) = 492.43D
        BenefitFactors(41, 4) = 552.95D
        BenefitFactors(42, 4) = 622.49D
        BenefitFactors(43, 4) = 702.04D
        BenefitFactors(44, 4) = 792.71D

        ' Column 5, in the same row order.
        BenefitFactors(0, 5) = 68.05D
        BenefitFactors(1, 5) = 68.76D
        BenefitFactors(2, 5) = 69.47D
        ' Steps here are uneven. 68.05, 68.76 and 69.47 rise by 0.71 each, then row 3 adds only
        ' 0.40 and row 4 adds 0.56, so a check for order should compare values and not expect
        ' steady differences. Column 6 shows the same dip at row 3.
        BenefitFactors(3, 5) = 69.87D
        BenefitFactors(4, 5) = 70.43D
        BenefitFactors(5, 5) = 71.12D
        BenefitFactors(6, 5) = 71.99D
        BenefitFactors(7, 5) = 73.02D
        BenefitFactors(8, 5) = 74.22D
        BenefitFactors(9, 5) = 75.61D
        BenefitFactors(COUNT_MODE, 5) = 77.18D
        BenefitFactors(11, 5) = 78.94D
        BenefitFactors(12, 5) = 80.92D
        BenefitFactors(13, 5) = 83.5D
        BenefitFactors(COUNT_INFLATION, 5) = 86.04D
        BenefitFactors(15, 5) = 88.6D
        BenefitFactors(16, 5) = 91.2D
        BenefitFactors(17, 5) = 93.96D
        BenefitFactors(18, 5) = 96.57D
        BenefitFactors(19, 5) = 99.5D
        BenefitFactors(20, 5) = 102.85D
        BenefitFactors(21, 5) = 106.75D
        BenefitFactors(22, 5) = 111.36D
        BenefitFactors(23, 5) = 116.06D
        BenefitFactors(24, 5) = 122.03D
        BenefitFactors(25, 5) = 129.44D
        BenefitFactors(26, 5) = 138.43D
        BenefitFactors(27, 5) = 149.13D
        BenefitFactors(28, 5) = 162.85D
        BenefitFactors(29, 5) = 177.19D
        BenefitFactors(30, 5) = 193.76D
        BenefitFactors(31, 5) = 221.36D
        BenefitFactors(32, 5) = 243.52D
        BenefitFactors(33, 5) = 274.44D
        BenefitFactors(34, 5) = 306.1D
        BenefitFactors(START_AGE, 5) = 339.35D
        BenefitFactors(36, 5) = 375.1D
        BenefitFactors(37, 5) = 414.22D
        BenefitFactors(38, 5) = 455.93D
        BenefitFactors(39, 5) = 503.91D
        BenefitFactors(40, 5) = 559.77D
        BenefitFactors(41, 5) = 625.1D
        BenefitFactors(42, 5) = 701.52D
        BenefitFactors(43, 5) = 790.61D
        ' Column 5 ends at 894.01, so columns 4 to 6 at row 44 run 792.71, 894.01, 993.34, each
        ' about 100 apart.
        BenefitFactors(44, 5) = 894.01D

        ' Column 6 is the highest column written, so the second array bound must reach at
        ' least 6. Its row 44 value, 993.34, is the largest factor in the table.
        BenefitFactors(0, 6) = 75.62D
        ' Each value in column 6 is close to 1.11 times column 5's value in the same row. For
        ' instance, 114.28 against 102.85 at row 20, and 993.34 against 894.01 at row 44. This
        ' gives a quick cross-check when editing either column.
        BenefitFactors(1, 6) = 76.4D
        BenefitFactors(2, 6) = 77.19D
        BenefitFactors(3, 6) = 77.64D
        BenefitFactors(4, 6) = 78.25D
        BenefitFactors(5, 6) = 79.02D
        BenefitFactors(6, 6) = 79.99D
        BenefitFactors(7, 6) = 81.14D
        BenefitFactors(8, 6) = 82.47D
        BenefitFactors(9, 6) = 84.01D
        BenefitFactors(COUNT_MODE, 6) = 85.75D
        BenefitFactors(11, 6) = 87.71D
        BenefitFactors(12, 6) = 89.91D
        BenefitFactors(13, 6) = 92.78D
        BenefitFactors(COUNT_INFLATION, 6) = 95.6D
        BenefitFactors(15, 6) = 98.44D
        BenefitFactors(16, 6) = 101.34D
        BenefitFactors(17, 6) = 104.4D
        BenefitFactors(18, 6) = 107.3D
        BenefitFactors(19, 6) = 110.55D
        BenefitFactors(20, 6) = 114.28D
        BenefitFactors(21, 6) = 118.62D
        BenefitFactors(22, 6) = 123.74D
        BenefitFactors(23, 6) = 128.96D
        BenefitFactors(24, 6) = 135.59D
        BenefitFactors(25, 6) = 143.82D
        BenefitFactors(26, 6) = 153.81D
        BenefitFactors(27, 6) = 165.7D
        BenefitFactors(28, 6) = 180.95D
        BenefitFactors(29, 6) = 196.88D
        BenefitFactors(30, 6) = 215.29D
        BenefitFactors(31, 6) = 245.95D
        BenefitFactors(32, 6) = 270.58D
        BenefitFactors(33, 6) = 304.94D
        BenefitFactors(34, 6) = 340.11D
        BenefitFactors(START_AGE, 6) = 377.06D
        BenefitFactors(36, 6) = 416.78D
        BenefitFactors(37, 6) = 460.24D
        BenefitFactors(38, 6) = 506.59D
        BenefitFactors(39, 6) = 559.9D
        BenefitFactors(40, 6) = 621.96D
        BenefitFactors(41, 6) = 694.55D
        BenefitFactors(42, 6) = 779.46D
        BenefitFactors(43, 6) = 878.45D
        ' After this write the method returns. It reads nothing back and checks neither order nor
        ' completeness, so keeping the rows rising and every cell filled depends on whoever edits
        ' these literals.
        BenefitFactors(44, 6) = 993.34D

    End Sub

End Class
