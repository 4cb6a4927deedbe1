' Fills two rate tables of DrariNoRateEngine with fixed Decimal values. InitBenefitFactorsFL
' writes a literal grid of 45 rows by 7 columns into BenefitFactors. InitInflationFactorsFL first
' seeds two default columns of InflationFactors for every age from START_AGE to FINAL_AGE, then
' calls four further routines in a fixed order. Neither sub reads back the cells it writes, so
' both arrays must already be allocated with large enough bounds before either runs. Running
' either sub again writes the same values into the same cells.
Partial Public Class DrariNoRateEngine

    ''' <summary>
    ''' Assigns 315 cells one by one, rows 0 to 44 in each of columns 0 to 6. BenefitFactors
    ''' therefore needs upper bounds of at least 44 and 6; a smaller array throws
    ''' IndexOutOfRangeException at the first out-of-range store, and the cells stored before it
    ''' stay set. The D suffix makes every literal a Decimal, so each value is stored exactly as
    ''' written, with no binary floating-point rounding.
    ''' </summary>
    Private Sub InitBenefitFactorsFL()
        ' Column 0 holds the smallest value of its row. Down the column the values climb from
        ' 31.64 at row 0 to 395.76 at row 44. Row 0 also rises across the columns, from 31.64 here
        ' to 83.37 in column 6. Nothing depends on the order of these stores, because no cell is
        ' read while the table is filled.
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
        BenefitFactors(10, 0) = 35.51D
        BenefitFactors(11, 0) = 36.2D
        BenefitFactors(12, 0) = 37.02D
        BenefitFactors(13, 0) = 38.24D
        BenefitFactors(14, 0) = 39.46D
        BenefitFactors(15, 0) = 40.74D
        BenefitFactors(16, 0) = 42.1D
        BenefitFactors(17, 0) = 43.56D
        BenefitFactors(18, 0) = 44.88D
        BenefitFactors(19, 0) = 46.29D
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
        BenefitFactors(31, 0) = 101.15D
        BenefitFactors(32, 0) = 111.73D
        BenefitFactors(33, 0) = 127.28D
        BenefitFactors(34, 0) = 143.17D
        BenefitFactors(35, 0) = 159.79D
        BenefitFactors(36, 0) = 177.53D
        BenefitFactors(37, 0) = 196.73D
        BenefitFactors(38, 0) = 215.62D
        BenefitFactors(39, 0) = 236.65D
        BenefitFactors(40, 0) = 260.41D
        BenefitFactors(41, 0) = 287.57D
        BenefitFactors(42, 0) = 318.75D
        BenefitFactors(43, 0) = 354.61D
        BenefitFactors(44, 0) = 395.76D

        ' Column 1 runs from 36.97 to 481.3 and sits above column 0 in each row. For example, row
        ' 10 holds 41.7 here against 35.51 in column 0.
        BenefitFactors(0, 1) = 36.97D
        BenefitFactors(1, 1) = 37.3D
        BenefitFactors(2, 1) = 37.65D
        BenefitFactors(3, 1) = 37.97D
        BenefitFactors(4, 1) = 38.3D
        BenefitFactors(5, 1) = 38.64D
        BenefitFactors(6, 1) = 38.96D
        BenefitFactors(7, 1) = 39.3D
        BenefitFactors(8, 1) = 39.99D
        BenefitFactors(9, 1) = 40.79D
        BenefitFactors(10, 1) = 41.7D
        BenefitFactors(11, 1) = 42.71D
        BenefitFactors(12, 1) = 43.82D
        BenefitFactors(13, 1) = 45.11D
        BenefitFactors(14, 1) = 46.34D
        BenefitFactors(15, 1) = 47.53D
        BenefitFactors(16, 1) = 48.73D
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
        BenefitFactors(35, 1) = 187.77D
        BenefitFactors(36, 1) = 209.11D
        BenefitFactors(37, 1) = 232.43D
        BenefitFactors(38, 1) = 255.44D
        BenefitFactors(39, 1) = 281.26D
        BenefitFactors(40, 1) = 310.72D
        BenefitFactors(41, 1) = 344.61D
        BenefitFactors(42, 1) = 383.81D
        BenefitFactors(43, 1) = 429.07D
        BenefitFactors(44, 1) = 481.3D

        ' Column 2 runs from 42.95 to 613.34. The 45D at row 3 is written without a fraction but
        ' is still a Decimal, equal to 45.00.
        BenefitFactors(0, 2) = 42.95D
        BenefitFactors(1, 2) = 43.61D
        BenefitFactors(2, 2) = 44.29D
        BenefitFactors(3, 2) = 45D
        BenefitFactors(4, 2) = 45.65D
        BenefitFactors(5, 2) = 46.3D
        BenefitFactors(6, 2) = 46.96D
        BenefitFactors(7, 2) = 47.64D
        BenefitFactors(8, 2) = 48.39D
        BenefitFactors(9, 2) = 49.25D
        BenefitFactors(10, 2) = 50.23D
        BenefitFactors(11, 2) = 51.34D
        BenefitFactors(12, 2) = 52.65D
        BenefitFactors(13, 2) = 54.48D
        BenefitFactors(14, 2) = 56.39D
        BenefitFactors(15, 2) = 58.37D
        BenefitFactors(16, 2) = 60.49D
        BenefitFactors(17, 2) = 62.78D
        BenefitFactors(18, 2) = 64.9D
        BenefitFactors(19, 2) = 67.18D
        BenefitFactors(20, 2) = 69.72D
        BenefitFactors(21, 2) = 72.56D
        BenefitFactors(22, 2) = 75.76D
        BenefitFactors(23, 2) = 78.69D
        BenefitFactors(24, 2) = 82.45D
        BenefitFactors(25, 2) = 87.14D
        BenefitFactors(26, 2) = 92.86D
        BenefitFactors(27, 2) = 99.67D
        BenefitFactors(28, 2) = 108.79D
        BenefitFactors(29, 2) = 118.37D
        BenefitFactors(30, 2) = 129.44D
        BenefitFactors(31, 2) = 147.9D
        BenefitFactors(32, 2) = 162.69D
        BenefitFactors(33, 2) = 181.72D
        BenefitFactors(34, 2) = 202.11D
        BenefitFactors(35, 2) = 224.32D
        BenefitFactors(36, 2) = 248.75D
        BenefitFactors(37, 2) = 275.86D
        BenefitFactors(38, 2) = 306.63D
        BenefitFactors(39, 2) = 341.93D
        BenefitFactors(40, 2) = 382.54D
        BenefitFactors(41, 2) = 429.2D
        BenefitFactors(42, 2) = 482.71D
        BenefitFactors(43, 2) = 543.82D
        BenefitFactors(44, 2) = 613.34D

        ' Column 3 runs from 47.01 to 671.57, and the step between rows widens toward the end. Row
        ' 0 to row 1 adds 0.76 (47.01 to 47.77), while row 43 to row 44 adds 76.11 (595.46 to
        ' 671.57).
        BenefitFactors(0, 3) = 47.01D
        BenefitFactors(1, 3) = 47.77D
        BenefitFactors(2, 3) = 48.49D
        BenefitFactors(3, 3) = 49.21D
        BenefitFactors(4, 3) = 49.93D
        BenefitFactors(5, 3) = 50.65D
        BenefitFactors(6, 3) = 51.37D
        BenefitFactors(7, 3) = 52.16D
        BenefitFactors(8, 3) = 53.02D
        BenefitFactors(9, 3) = 53.99D
        BenefitFactors(10, 3) = 55.05D
        BenefitFactors(11, 3) = 56.26D
        BenefitFactors(12, 3) = 57.64D
        BenefitFactors(13, 3) = 59.55D
        BenefitFactors(14, 3) = 61.44D
        BenefitFactors(15, 3) = 63.41D
        BenefitFactors(16, 3) = 65.48D
        BenefitFactors(17, 3) = 67.73D
        BenefitFactors(18, 3) = 69.83D
        BenefitFactors(19, 3) = 72.16D
        BenefitFactors(20, 3) = 74.78D
        BenefitFactors(21, 3) = 77.82D
        BenefitFactors(22, 3) = 81.33D
        BenefitFactors(23, 3) = 84.84D
        BenefitFactors(24, 3) = 89.27D
        BenefitFactors(25, 3) = 94.72D
        BenefitFactors(26, 3) = 101.31D
        BenefitFactors(27, 3) = 109.13D
        BenefitFactors(28, 3) = 119.2D
        BenefitFactors(29, 3) = 129.71D
        BenefitFactors(30, 3) = 141.83D
        BenefitFactors(31, 3) = 161.99D
        BenefitFactors(32, 3) = 178.13D
        BenefitFactors(33, 3) = 198.96D
        BenefitFactors(34, 3) = 221.25D
        BenefitFactors(35, 3) = 245.56D
        BenefitFactors(36, 3) = 272.33D
        BenefitFactors(37, 3) = 302.03D
        BenefitFactors(38, 3) = 335.74D
        BenefitFactors(39, 3) = 374.4D
        BenefitFactors(40, 3) = 418.87D
        BenefitFactors(41, 3) = 469.95D
        BenefitFactors(42, 3) = 528.54D
        BenefitFactors(43, 3) = 595.46D
        BenefitFactors(44, 3) = 671.57D

        ' Column 4 runs from 55.18 to 816.49. At row 0 it sits 8.17 above column 3 (55.18 against
        ' 47.01).
        BenefitFactors(0, 4) = 55.18D
        BenefitFactors(1, 4) = 56.05D
        BenefitFactors(2, 4) = 56.91D
        BenefitFactors(3, 4) = 57.85D
        BenefitFactors(4, 4) = 58.74D
        BenefitFactors(5, 4) = 59.55D
        BenefitFactors(6, 4) = 60.36D
        BenefitFactors(7, 4) = 61.23D
        BenefitFactors(8, 4) = 62.18D
        BenefitFactors(9, 4) = 63.26D
        BenefitFactors(10, 4) = 64.49D
        BenefitFactors(11, 4) = 65.95D
        BenefitFactors(12, 4) = 67.66D
        BenefitFactors(13, 4) = 70.22D
        BenefitFactors(14, 4) = 72.82D
        BenefitFactors(15, 4) = 75.5D
        BenefitFactors(16, 4) = 78.37D
        BenefitFactors(17, 4) = 81.47D
        BenefitFactors(18, 4) = 84.2D
        BenefitFactors(19, 4) = 87.12D
        BenefitFactors(20, 4) = 90.38D
        BenefitFactors(21, 4) = 94.06D
        BenefitFactors(22, 4) = 98.27D
        BenefitFactors(23, 4) = 102.36D
        BenefitFactors(24, 4) = 107.52D
        BenefitFactors(25, 4) = 113.87D
        BenefitFactors(26, 4) = 121.54D
        BenefitFactors(27, 4) = 130.64D
        BenefitFactors(28, 4) = 142.54D
        BenefitFactors(29, 4) = 155.03D
        BenefitFactors(30, 4) = 169.5D
        BenefitFactors(31, 4) = 193.72D
        BenefitFactors(32, 4) = 213.26D
        BenefitFactors(33, 4) = 238.78D
        BenefitFactors(34, 4) = 266.13D
        BenefitFactors(35, 4) = 295.89D
        BenefitFactors(36, 4) = 328.66D
        BenefitFactors(37, 4) = 365.06D
        BenefitFactors(38, 4) = 406.04D
        BenefitFactors(39, 4) = 453.06D
        BenefitFactors(40, 4) = 507.2D
        BenefitFactors(41, 4) = 569.53D
        BenefitFactors(42, 4) = 641.16D
        BenefitFactors(43, 4) = 723.1D
        BenefitFactors(44, 4) = 816.49D

        ' Column 5 runs from 71.45 to 938.71. At row 0 the gap to column 4 is 16.27 (71.45 minus
        ' 55.18), about twice the gap between columns 3 and 4 in that row.
        BenefitFactors(0, 5) = 71.45D
        BenefitFactors(1, 5) = 72.2D
        BenefitFactors(2, 5) = 72.94D
        BenefitFactors(3, 5) = 73.36D
        BenefitFactors(4, 5) = 73.95D
        BenefitFactors(5, 5) = 74.68D
        BenefitFactors(6, 5) = 75.59D
        BenefitFactors(7, 5) = 76.67D
        BenefitFactors(8, 5) = 77.93D
        BenefitFactors(9, 5) = 79.39D
        BenefitFactors(10, 5) = 81.04D
        BenefitFactors(11, 5) = 82.89D
        BenefitFactors(12, 5) = 84.97D
        BenefitFactors(13, 5) = 87.68D
        BenefitFactors(14, 5) = 90.34D
        BenefitFactors(15, 5) = 93.03D
        BenefitFactors(16, 5) = 95.76D
        BenefitFactors(17, 5) = 98.66D
        BenefitFactors(18, 5) = 101.4D
        BenefitFactors(19, 5) = 104.48D
        BenefitFactors(20, 5) = 107.99D
        BenefitFactors(21, 5) = 112.09D
        BenefitFactors(22, 5) = 116.93D
        BenefitFactors(23, 5) = 121.86D
        BenefitFactors(24, 5) = 128.13D
        BenefitFactors(25, 5) = 135.91D
        BenefitFactors(26, 5) = 145.35D
        BenefitFactors(27, 5) = 156.59D
        BenefitFactors(28, 5) = 170.99D
        BenefitFactors(29, 5) = 186.05D
        BenefitFactors(30, 5) = 203.45D
        BenefitFactors(31, 5) = 232.43D
        BenefitFactors(32, 5) = 255.7D
        BenefitFactors(33, 5) = 288.16D
        BenefitFactors(34, 5) = 321.41D
        BenefitFactors(35, 5) = 356.32D
        BenefitFactors(36, 5) = 393.86D
        BenefitFactors(37, 5) = 434.93D
        BenefitFactors(38, 5) = 478.73D
        BenefitFactors(39, 5) = 529.11D
        BenefitFactors(40, 5) = 587.76D
        BenefitFactors(41, 5) = 656.36D
        BenefitFactors(42, 5) = 736.6D
        BenefitFactors(43, 5) = 830.14D
        BenefitFactors(44, 5) = 938.71D

        ' Column 6 is the last column written and holds the largest value in both row 0 and row
        ' 44, rising from 83.37 to 1095.16.
        BenefitFactors(0, 6) = 83.37D
        BenefitFactors(1, 6) = 84.23D
        BenefitFactors(2, 6) = 85.1D
        BenefitFactors(3, 6) = 85.6D
        BenefitFactors(4, 6) = 86.27D
        BenefitFactors(5, 6) = 87.12D
        BenefitFactors(6, 6) = 88.19D
        BenefitFactors(7, 6) = 89.46D
        BenefitFactors(8, 6) = 90.92D
        BenefitFactors(9, 6) = 92.62D
        BenefitFactors(10, 6) = 94.54D
        BenefitFactors(11, 6) = 96.71D
        BenefitFactors(12, 6) = 99.13D
        BenefitFactors(13, 6) = 102.29D
        BenefitFactors(14, 6) = 105.4D
        BenefitFactors(15, 6) = 108.53D
        BenefitFactors(16, 6) = 111.73D
        BenefitFactors(17, 6) = 115.1D
        BenefitFactors(18, 6) = 118.3D
        BenefitFactors(19, 6) = 121.88D
        BenefitFactors(20, 6) = 125.99D
        BenefitFactors(21, 6) = 130.78D
        BenefitFactors(22, 6) = 136.43D
        BenefitFactors(23, 6) = 142.18D
        BenefitFactors(24, 6) = 149.49D
        BenefitFactors(25, 6) = 158.56D
        BenefitFactors(26, 6) = 169.58D
        BenefitFactors(27, 6) = 182.69D
        BenefitFactors(28, 6) = 199.5D
        BenefitFactors(29, 6) = 217.06D
        BenefitFactors(30, 6) = 237.35D
        BenefitFactors(31, 6) = 271.16D
        BenefitFactors(32, 6) = 298.32D
        BenefitFactors(33, 6) = 336.2D
        BenefitFactors(34, 6) = 374.98D
        BenefitFactors(35, 6) = 415.71D
        BenefitFactors(36, 6) = 459.5D
        BenefitFactors(37, 6) = 507.41D
        BenefitFactors(38, 6) = 558.52D
        BenefitFactors(39, 6) = 617.3D
        BenefitFactors(40, 6) = 685.71D
        BenefitFactors(41, 6) = 765.74D
        BenefitFactors(42, 6) = 859.35D
        BenefitFactors(43, 6) = 968.49D
        ' After this store every cell in rows 0 to 44 and columns 0 to 6 is set. Any cell outside
        ' that range, if the array has one, keeps its earlier value, which is 0 for a newly
        ' allocated Decimal array.
        BenefitFactors(44, 6) = 1095.16D
    End Sub

    ''' <summary>
    ''' Writes a baseline for every age offset before the specialised routines run. Any cells those
    ''' routines leave untouched therefore still read 1 in column 0 and 0 in column 1.
    ''' </summary>
    Private Sub InitInflationFactorsFL()
        ' The For range includes both ends, so FINAL_AGE minus START_AGE plus 1 rows are written.
        ' If FINAL_AGE were below START_AGE, the body would not run and no defaults would be set.
        For TAge As Short = START_AGE To FINAL_AGE
            ' Subtracting START_AGE turns an age into a zero-based row, so START_AGE lands in row
            ' 0 and START_AGE plus 3 in row 3. InflationFactors therefore needs at least FINAL_AGE
            ' minus START_AGE plus 1 rows and at least two columns, or this store throws
            ' IndexOutOfRangeException.
            InflationFactors(TAge - START_AGE, 0) = 1D
            ' Only columns 0 and 1 get defaults here. Other columns, if the array has any, keep
            ' whatever they held until the routines below write them.
            InflationFactors(TAge - START_AGE, 1) = 0D
        Next TAge
        ' The four calls come after the loop so that the loop cannot overwrite what they store in
        ' columns 0 and 1 with 1 and 0. Where two of them write the same cell, the later call in
        ' this list decides the final value, so reordering them can change the table.
        InitInflationFactorsSimpleFL()
        InitInflationFactorsCompoundFL()
        InitInflationFactorsYearsFL()
        InitInflationFactorsStepRatedFL()
    End Sub

End Class
