''' <summary>
''' Per-type lookup tables and the conversion from a temperature to the expected signal. Every table
''' function takes a row index starting at 0, returns a whole number in scaled units, and returns 0
''' for a row outside its table.
''' </summary>
Module Module2

    ''' <summary>
    ''' Platinum table, rows 0–105, in hundredths (the conversion divides by 100). Row 20 holds
    ''' 10000 and is the zero row for types 0, 1 and 6–10. Rows are 10 degrees apart, so row 0 lies
    ''' 200 degrees below it and row 105 lies 850 degrees above it. Type 0 reads every value times
    ''' 10.
    ''' </summary>
    Public Function pt100_resistor_array(ByVal Ind As Long) As Long
        ' e_n is declared with the same type as the function's result, Long here and Integer in
        ' the three per-type functions that return Integer, so each Case Else hands back a 0 of
        ' the right type. Ind + 1 is computed in Long, so a negative Ind such as -1 gives 0,
        ' matches no label and also falls to Case Else.
        Dim e_n As Long
        ' Case labels count from 1, so Ind 0 selects the first row. Every table function in this
        ' module follows the same scheme.
        Select Case (Ind + 1)
            ' Row 0, reached by types 1 and 6–10 at -200 degrees through the negative branch.
            ' There Row = 20 + Int(-20) = 0 and the factor (-200 - 0 + 200) / 10 is 0, so type 1
            ' returns 1852 / 100 = 18.52. Type 0 reads 18520 and returns 185.2.
            Case 1
                pt100_resistor_array = 1852
            ' Below -200 the row stays at 0, and this row is the upper end of the extended first
            ' segment. Example, type 1 at -205: Int(-20.5) = -21 puts Row at -1, which is raised
            ' to 0. The factor is (-205 + 200) / 10 = -0.5, giving 1852 + (2283 - 1852) × -0.5 =
            ' 1636.5, returned as 16.365.
            Case 2
                pt100_resistor_array = 2283
            Case 3
                pt100_resistor_array = 2710
            Case 4
                pt100_resistor_array = 3134
            Case 5
                pt100_resistor_array = 3554
            Case 6
                pt100_resistor_array = 3972
            Case 7
                pt100_resistor_array = 4388
            Case 8
                pt100_resistor_array = 4800
            Case 9
                pt100_resistor_array = 5211
            Case 10
                pt100_resistor_array = 5619
            ' Row 10, which the negative branch lands on exactly at -100 degrees. There Row = 20 +
            ' Int(-10) = 10 and the factor is (-100 - 100 + 200) / 10 = 0, so type 1 returns 6026
            ' / 100 = 60.26 with no interpolation.
            Case 11
                pt100_resistor_array = 6026
            Case 12
                pt100_resistor_array = 6430
            Case 13
                pt100_resistor_array = 6833
            Case 14
                pt100_resistor_array = 7233
            Case 15
                pt100_resistor_array = 7633
            Case 16
                pt100_resistor_array = 8031
            Case 17
                pt100_resistor_array = 8427
            Case 18
                pt100_resistor_array = 8822
            Case 19
                pt100_resistor_array = 9216
            ' Row 19, the last row below zero. A temperature that is an exact negative multiple of
            ' 10 lands on a row with factor 0. Example, type 1 at -10: Int(-1) = -1 gives Row 19,
            ' and the factor is (-10 - 190 + 200) / 10 = 0, so the result is 96.09.
            Case 20
                pt100_resistor_array = 9609
            ' At exactly 0 degrees the positive branch is taken, because Cur_T >= 0 holds. Row =
            ' 20 + 0 \ 10 = 20 and smal = 0, so the factor is 0. Type 1 returns 10000 / 100 = 100,
            ' and type 0 returns 100000 / 100 = 1000, the value zero_out_value_array holds for
            ' type 0.
            Case 21
                pt100_resistor_array = 10000
            ' Type 1 at 10 degrees: Row = 20 + 10 \ 10 = 21 and smal = 10, so the factor is 0 and
            ' the result is 103.9. At 15 the operand stays 15 and 15 \ 10 = 1, so the row is still
            ' 21. The factor 0.5 then gives 10390 + 389 × 0.5 = 10584.5, returned as 105.845.
            Case 22
                pt100_resistor_array = 10390
            Case 23
                pt100_resistor_array = 10779
            Case 24
                pt100_resistor_array = 11167
            Case 25
                pt100_resistor_array = 11554
            Case 26
                pt100_resistor_array = 11940
            Case 27
                pt100_resistor_array = 12324
            Case 28
                pt100_resistor_array = 12708
            Case 29
                pt100_resistor_array = 13090
            Case 30
                pt100_resistor_array = 13471
            Case 31
                pt100_resistor_array = 13851
            Case 32
                pt100_resistor_array = 14229
            Case 33
                pt100_resistor_array = 14607
            Case 34
                pt100_resistor_array = 14983
            Case 35
                pt100_resistor_array = 15358
            Case 36
                pt100_resistor_array = 15733
            Case 37
                pt100_resistor_array = 16105
            Case 38
                pt100_resistor_array = 16477
            Case 39
                pt100_resistor_array = 16848
            Case 40
                pt100_resistor_array = 17217
            Case 41
                pt100_resistor_array = 17586
            Case 42
                pt100_resistor_array = 17953
            Case 43
                pt100_resistor_array = 18319
            Case 44
                pt100_resistor_array = 18684
            Case 45
                pt100_resistor_array = 19047
            Case 46
                pt100_resistor_array = 19410
            Case 47
                pt100_resistor_array = 19771
            Case 48
                pt100_resistor_array = 20131
            Case 49
                pt100_resistor_array = 20490
            Case 50
                pt100_resistor_array = 20848
            ' Row 50, at 300 degrees for the types that read this table. There Row = 20 + 300 \ 10
            ' = 50 and smal = 300, so the factor is 0. Type 1 returns 21205 / 100 = 212.05, and
            ' type 0 returns 212050 / 100 = 2120.5.
            Case 51
                pt100_resistor_array = 21205
            Case 52
                pt100_resistor_array = 21561
            Case 53
                pt100_resistor_array = 21915
            Case 54
                pt100_resistor_array = 22268
            Case 55
                pt100_resistor_array = 22621
            Case 56
                pt100_resistor_array = 22972
            Case 57
                pt100_resistor_array = 23321
            Case 58
                pt100_resistor_array = 23670
            Case 59
                pt100_resistor_array = 24018
            Case 60
                pt100_resistor_array = 24364
            Case 61
                pt100_resistor_array = 24709
            Case 62
                pt100_resistor_array = 25053
            Case 63
                pt100_resistor_array = 25396
            Case 64
                pt100_resistor_array = 25738
            Case 65
                pt100_resistor_array = 26078
            Case 66
                pt100_resistor_array = 26418
            Case 67
                pt100_resistor_array = 26756
            Case 68
                pt100_resistor_array = 27093
            Case 69
                pt100_resistor_array = 27429
            Case 70
                pt100_resistor_array = 27764
            Case 71
                pt100_resistor_array = 28098
            Case 72
                pt100_resistor_array = 28430
            Case 73
                pt100_resistor_array = 28762
            Case 74
                pt100_resistor_array = 29092
            Case 75
                pt100_resistor_array = 29421
            Case 76
                pt100_resistor_array = 29749
            Case 77
                pt100_resistor_array = 30075
            Case 78
                pt100_resistor_array = 30401
            Case 79
                pt100_resistor_array = 30725
            Case 80
                pt100_resistor_array = 31049
            Case 81
                pt100_resistor_array = 31371
            Case 82
                pt100_resistor_array = 31692
            Case 83
                pt100_resistor_array = 32012
            Case 84
                pt100_resistor_array = 32330
            Case 85
                pt100_resistor_array = 32648
            Case 86
                pt100_resistor_array = 32964
            Case 87
                pt100_resistor_array = 33279
            Case 88
                pt100_resistor_array = 33593
            Case 89
                pt100_resistor_array = 33906
            Case 90
                pt100_resistor_array = 34218
            Case 91
                pt100_resistor_array = 34528
            Case 92
                pt100_resistor_array = 34838
            Case 93
                pt100_resistor_array = 35146
            Case 94
                pt100_resistor_array = 35453
            Case 95
                pt100_resistor_array = 35759
            Case 96
                pt100_resistor_array = 36064
            Case 97
                pt100_resistor_array = 36367
            Case 98
                pt100_resistor_array = 36670
            Case 99
                pt100_resistor_array = 36971
            Case 100
                pt100_resistor_array = 37271
            Case 101
                pt100_resistor_array = 37570
            Case 102
                pt100_resistor_array = 37868
            Case 103
                pt100_resistor_array = 38165
            Case 104
                pt100_resistor_array = 38460
            ' Row 104 is the highest row the positive branch keeps after the clamp for types 0, 1
            ' and 6–10. Every temperature whose operand rounds to 840 or more ends on this
            ' segment, and its upper end is the row below.
            Case 105
                pt100_resistor_array = 38755
            ' Row 105 is only ever read as Row + 1. At 850 the factor is 1, so type 1 returns
            ' exactly 39048 / 100 = 390.48. At 860 Row is still 104 and the factor is (860 - 840)
            ' / 10 = 2, so the value is 38755 + 293 × 2 = 39341, returned as 393.41.
            Case 106
                pt100_resistor_array = 39048
            Case Else
                ' e_n is never assigned, so it keeps the Long default of 0. An index outside 0–105
                ' therefore reads as 0, the same as a real zero entry.
                pt100_resistor_array = e_n
        End Select

    End Function
    ''' <summary>
    ''' Table for type 2, rows 0–80, in hundredths. Row 20 holds 4600 and is the zero row. Rows are
    ''' 10 degrees apart, so row 80 lies 600 degrees above zero.
    ''' </summary>
    Public Function ba1_resistor_array(ByVal Ind As Long) As Long
        Dim e_n As Long
        Select Case (Ind + 1)
            ' Row 0 of the type 2 table, reached at -200 degrees. Row = 20 + Int(-20) = 0, and the
            ' factor (-200 - 0 + 2000 / 10) / 10 is 0, so type 2 returns 795 / 100 = 7.95.
            Case 1
                ba1_resistor_array = 795
            Case 2
                ba1_resistor_array = 996
            Case 3
                ba1_resistor_array = 1195
            Case 4
                ba1_resistor_array = 1393
            Case 5
                ba1_resistor_array = 1590
            Case 6
                ba1_resistor_array = 1785
            Case 7
                ba1_resistor_array = 1979
            Case 8
                ba1_resistor_array = 2172
            Case 9
                ba1_resistor_array = 2363
            Case 10
                ba1_resistor_array = 2554
            Case 11
                ba1_resistor_array = 2744
            Case 12
                ba1_resistor_array = 2933
            Case 13
                ba1_resistor_array = 3121
            Case 14
                ba1_resistor_array = 3308
            Case 15
                ba1_resistor_array = 3494
            Case 16
                ba1_resistor_array = 3680
            Case 17
                ba1_resistor_array = 3865
            Case 18
                ba1_resistor_array = 4050
            Case 19
                ba1_resistor_array = 4234
            Case 20
                ba1_resistor_array = 4417
            ' zero_out_value_array repeats this 4600 for type 2. At exactly 0 degrees the positive
            ' branch lands here with factor 0, so the conversion returns 46.
            Case 21
                ba1_resistor_array = 4600
            Case 22
                ba1_resistor_array = 4782
            ' Type 2 at 25 degrees uses rows 22 and 23. Row = 20 + 25 \ 10 = 22 and smal = 20, so
            ' the factor is 0.5. The value is 4964 + (5145 - 4964) × 0.5 = 5054.5, returned as
            ' 50.545.
            Case 23
                ba1_resistor_array = 4964
            Case 24
                ba1_resistor_array = 5145
            Case 25
                ba1_resistor_array = 5326
            Case 26
                ba1_resistor_array = 5506
            Case 27
                ba1_resistor_array = 5686
            Case 28
                ba1_resistor_array = 5865
            Case 29
                ba1_resistor_array = 6043
            Case 30
                ba1_resistor_array = 6221
            Case 31
                ba1_resistor_array = 6399
            Case 32
                ba1_resistor_array = 6576
            Case 33
                ba1_resistor_array = 6752
            Case 34
                ba1_resistor_array = 6928
            Case 35
                ba1_resistor_array = 7103
            Case 36
                ba1_resistor_array = 7278
            Case 37
                ba1_resistor_array = 7452
            Case 38
                ba1_resistor_array = 7626
            Case 39
                ba1_resistor_array = 7799
            Case 40
                ba1_resistor_array = 7971
            Case 41
                ba1_resistor_array = 8143
            Case 42
                ba1_resistor_array = 8315
            Case 43
                ba1_resistor_array = 8486
            Case 44
                ba1_resistor_array = 8656
            Case 45
                ba1_resistor_array = 8826
            Case 46
                ba1_resistor_array = 8996
            Case 47
                ba1_resistor_array = 9164
            Case 48
                ba1_resistor_array = 9333
            Case 49
                ba1_resistor_array = 9500
            Case 50
                ba1_resistor_array = 9668
            Case 51
                ba1_resistor_array = 9834
            Case 52
                ba1_resistor_array = 10001
            Case 53
                ba1_resistor_array = 10166
            Case 54
                ba1_resistor_array = 10331
            Case 55
                ba1_resistor_array = 10496
            Case 56
                ba1_resistor_array = 10660
            Case 57
                ba1_resistor_array = 10823
            Case 58
                ba1_resistor_array = 10986
            Case 59
                ba1_resistor_array = 11148
            Case 60
                ba1_resistor_array = 11310
            Case 61
                ba1_resistor_array = 11472
            Case 62
                ba1_resistor_array = 11632
            Case 63
                ba1_resistor_array = 11793
            Case 64
                ba1_resistor_array = 11952
            Case 65
                ba1_resistor_array = 12111
            Case 66
                ba1_resistor_array = 12270
            Case 67
                ba1_resistor_array = 12428
            Case 68
                ba1_resistor_array = 12586
            Case 69
                ba1_resistor_array = 12743
            Case 70
                ba1_resistor_array = 12899
            Case 71
                ba1_resistor_array = 13055
            Case 72
                ba1_resistor_array = 13210
            Case 73
                ba1_resistor_array = 13365
            Case 74
                ba1_resistor_array = 13520
            Case 75
                ba1_resistor_array = 13673
            Case 76
                ba1_resistor_array = 13827
            Case 77
                ba1_resistor_array = 13979
            Case 78
                ba1_resistor_array = 14131
            Case 79
                ba1_resistor_array = 14283
            ' Row 79 is where the clamp holds type 2 from the top of its range upward. At 600
            ' degrees Row = 20 + 60 = 80 is lowered to 79, smal is 590 and the factor is 1, so the
            ' result is this segment's upper end.
            Case 80
                ba1_resistor_array = 14434
            ' Last row of the type 2 table. At 600 degrees the result is 14585 / 100 = 145.85. At
            ' 610 the factor grows to 2, so the value is 14434 + 151 × 2 = 14736, returned as
            ' 147.36.
            Case 81
                ba1_resistor_array = 14585
            Case Else
                ba1_resistor_array = e_n
        End Select
    End Function
    ''' <summary>
    ''' Table for type 3, rows 0–80, in hundredths. Row 20 holds 10000 and is the zero row. Rows are
    ''' 10 degrees apart.
    ''' </summary>
    Public Function ba2_resistor_array(ByVal Ind As Long) As Long
        Dim e_n As Long
        Select Case (Ind + 1)
            ' Row 0 of the type 3 table. At -200 degrees Row = 20 + Int(-20) = 0 with factor 0, so
            ' type 3 returns 1728 / 100 = 17.28.
            Case 1
                ba2_resistor_array = 1728
            Case 2
                ba2_resistor_array = 2165
            Case 3
                ba2_resistor_array = 2598
            Case 4
                ba2_resistor_array = 3029
            Case 5
                ba2_resistor_array = 3456
            Case 6
                ba2_resistor_array = 3880
            Case 7
                ba2_resistor_array = 4302
            Case 8
                ba2_resistor_array = 4721
            Case 9
                ba2_resistor_array = 5138
            Case 10
                ba2_resistor_array = 5552
            Case 11
                ba2_resistor_array = 5965
            Case 12
                ba2_resistor_array = 6375
            Case 13
                ba2_resistor_array = 6784
            Case 14
                ba2_resistor_array = 7191
            Case 15
                ba2_resistor_array = 7596
            ' Row 15 of the type 3 table. At -50 degrees Row = 20 + Int(-5) = 15, and the factor
            ' (-50 - 150 + 200) / 10 is 0, so type 3 returns 8000 / 100 = 80.
            Case 16
                ba2_resistor_array = 8000
            Case 17
                ba2_resistor_array = 8403
            Case 18
                ba2_resistor_array = 8803
            Case 19
                ba2_resistor_array = 9204
            Case 20
                ba2_resistor_array = 9603
            Case 21
                ba2_resistor_array = 10000
            Case 22
                ba2_resistor_array = 10396
            Case 23
                ba2_resistor_array = 10791
            Case 24
                ba2_resistor_array = 11185
            Case 25
                ba2_resistor_array = 11578
            Case 26
                ba2_resistor_array = 11970
            Case 27
                ba2_resistor_array = 12360
            Case 28
                ba2_resistor_array = 12749
            Case 29
                ba2_resistor_array = 13137
            Case 30
                ' Row 30 of the type 3 table, at 100 degrees. Row = 20 + 100 \ 10 = 30 and smal =
                ' 100, so the factor is 0 and type 3 returns 13910 / 100 = 139.1.
                ba2_resistor_array = 13524
            Case 31
                ba2_resistor_array = 13910
            Case 32
                ba2_resistor_array = 14294
            Case 33
                ba2_resistor_array = 14678
            Case 34
                ba2_resistor_array = 15060
            Case 35
                ba2_resistor_array = 15441
            Case 36
                ba2_resistor_array = 15821
            Case 37
                ba2_resistor_array = 16200
            Case 38
                ba2_resistor_array = 16578
            Case 39
                ba2_resistor_array = 16954
            Case 40
                ba2_resistor_array = 17329
            Case 41
                ba2_resistor_array = 17703
            Case 42
                ba2_resistor_array = 18076
            Case 43
                ba2_resistor_array = 18448
            Case 44
                ba2_resistor_array = 18818
            Case 45
                ba2_resistor_array = 19188
            Case 46
                ba2_resistor_array = 19556
            Case 47
                ba2_resistor_array = 19923
            Case 48
                ba2_resistor_array = 20289
            Case 49
                ba2_resistor_array = 20653
            Case 50
                ba2_resistor_array = 21017
            Case 51
                ba2_resistor_array = 21379
            Case 52
                ba2_resistor_array = 21740
            Case 53
                ba2_resistor_array = 22100
            Case 54
                ba2_resistor_array = 22456
            Case 55
                ba2_resistor_array = 22807
            Case 56
                ba2_resistor_array = 23160
            Case 57
                ba2_resistor_array = 23529
            Case 58
                ba2_resistor_array = 23883
            Case 59
                ba2_resistor_array = 24236
            Case 60
                ba2_resistor_array = 24588
            Case 61
                ba2_resistor_array = 24938
            Case 62
                ba2_resistor_array = 25288
            Case 63
                ba2_resistor_array = 25636
            Case 64
                ba2_resistor_array = 25983
            Case 65
                ba2_resistor_array = 26329
            Case 66
                ba2_resistor_array = 26674
            Case 67
                ba2_resistor_array = 27018
            Case 68
                ba2_resistor_array = 27360
            Case 69
                ba2_resistor_array = 27701
            Case 70
                ba2_resistor_array = 28041
            Case 71
                ba2_resistor_array = 28380
            Case 72
                ba2_resistor_array = 28718
            Case 73
                ba2_resistor_array = 29055
            Case 74
                ba2_resistor_array = 29391
            Case 75
                ba2_resistor_array = 29725
            Case 76
                ba2_resistor_array = 30058
            Case 77
                ba2_resistor_array = 30390
            Case 78
                ba2_resistor_array = 30721
            Case 79
                ba2_resistor_array = 31050
            Case 80
                ba2_resistor_array = 31379
            Case 81
                ' Last row of the type 3 table. At 600 degrees Row = 80 is lowered to 79, smal is
                ' 590 and the factor is 1, so type 3 returns 31706 / 100 = 317.06.
                ba2_resistor_array = 31706
            Case Else
                ba2_resistor_array = e_n
        End Select

    End Function

    ''' <summary>
    ''' Copper table for type 5, rows 0–20, in hundredths. Row 5 holds 5300 and is the zero row.
    ''' Rows are 10 degrees apart, so row 0 is 50 degrees below zero and row 20 is 150 above.
    ''' </summary>
    Public Function cu53_resistor_array(ByVal Ind As Long) As Long
        Dim e_n As Long
        Select Case (Ind + 1)
            ' Row 0 of the type 5 table, at -50 degrees. Row = 5 + Int(-5) = 0 and the factor (-50
            ' - 0 + 500 / 10) / 10 is 0, so type 5 returns 4174 / 100 = 41.74.
            Case 1
                cu53_resistor_array = 4174
            Case 2
                cu53_resistor_array = 4399
            ' Row 2 of the type 5 table. At -25 degrees Int(-2.5) = -3 gives Row = 2, and the
            ' factor is (-25 - 20 + 50) / 10 = 0.5. The value is 4624 + (4850 - 4624) × 0.5 =
            ' 4737, returned as 47.37.
            Case 3
                cu53_resistor_array = 4624
            Case 4
                cu53_resistor_array = 4850
            Case 5
                cu53_resistor_array = 5075
            ' Zero row for type 5: at 0 degrees the result is 53. At 20 degrees Row = 5 + 20 \ 10
            ' = 7 and smal = 20, so the factor is 0 and the result is 5750 / 100 = 57.5, from two
            ' rows further on.
            Case 6
                cu53_resistor_array = 5300
            Case 7
                cu53_resistor_array = 5525
            Case 8
                cu53_resistor_array = 5750
            Case 9
                cu53_resistor_array = 5975
            Case 10
                cu53_resistor_array = 6201
            Case 11
                cu53_resistor_array = 6426
            Case 12
                cu53_resistor_array = 6652
            Case 13
                cu53_resistor_array = 6877
            Case 14
                cu53_resistor_array = 7102
            Case 15
                cu53_resistor_array = 7327
            Case 16
                cu53_resistor_array = 7552
            Case 17
                cu53_resistor_array = 7778
            Case 18
                cu53_resistor_array = 8003
            Case 19
                cu53_resistor_array = 8228
            Case 20
                cu53_resistor_array = 8454
            ' Last row of the type 5 table. At 150 degrees Row = 5 + 15 = 20 is lowered by the
            ' clamp to 19. smal is (19 - 5) × 10 = 140 and the factor is 1, so type 5 returns 8679
            ' / 100 = 86.79.
            Case 21
                cu53_resistor_array = 8679
            Case Else
                cu53_resistor_array = e_n
        End Select
    End Function

    ''' <summary>
    ''' Copper table for type 4, rows 0–20, in hundredths. Row 5 holds 5000 and is the zero row.
    ''' Rows are 10 degrees apart, covering 50 below zero to 150 above.
    ''' </summary>
    Public Function cu50_resistor_array(ByVal Ind As Long) As Long
        Dim e_n As Long
        Select Case (Ind + 1)
            ' Row 0 of the type 4 table, at -50 degrees. Row = 5 + Int(-5) = 0 with factor 0, so
            ' type 4 returns 3924 / 100 = 39.24.
            Case 1
                cu50_resistor_array = 3924
            Case 2
                cu50_resistor_array = 4140
            Case 3
                cu50_resistor_array = 4356
            ' Row 3 of the type 4 table. At -15 degrees Int(-1.5) = -2 gives Row = 3, and the
            ' factor is (-15 - 30 + 50) / 10 = 0.5. The value is 4571 + (4785 - 4571) × 0.5 =
            ' 4678, returned as 46.78.
            Case 4
                cu50_resistor_array = 4571
            Case 5
                cu50_resistor_array = 4785
            Case 6
                cu50_resistor_array = 5000
            Case 7
                cu50_resistor_array = 5214
            Case 8
                cu50_resistor_array = 5429
            ' Row 8 of the type 4 table. At 35 degrees Row = 5 + 35 \ 10 = 8 and smal = 30, so the
            ' factor is 0.5. The value is 5643 + (5857 - 5643) × 0.5 = 5750, returned as 57.5.
            Case 9
                cu50_resistor_array = 5643
            Case 10
                cu50_resistor_array = 5857
            Case 11
                cu50_resistor_array = 6070
            Case 12
                cu50_resistor_array = 6284
            Case 13
                cu50_resistor_array = 6498
            Case 14
                cu50_resistor_array = 6712
            Case 15
                cu50_resistor_array = 6926
            Case 16
                cu50_resistor_array = 7140
            Case 17
                cu50_resistor_array = 7354
            Case 18
                cu50_resistor_array = 7569
            Case 19
                cu50_resistor_array = 7784
            Case 20
                cu50_resistor_array = 7998
            ' Last row of the type 4 table. At 150 degrees Row is clamped to 19, smal is 140 and
            ' the factor is 1, so type 4 returns 8213 / 100 = 82.13.
            Case 21
                cu50_resistor_array = 8213
            Case Else
                cu50_resistor_array = e_n
        End Select
    End Function
    ''' <summary>
    ''' Thermocouple table for type 11, rows 0–86, in thousandths (the conversion divides by 1000).
    ''' The conversion treats row 0 as 100 degrees and spaces rows 20 degrees apart, so row 86 sits
    ''' at 1820.
    ''' </summary>
    Public Function tc_b_array(ByVal Ind As Long) As Long
        Dim e_n As Long
        Select Case (Ind + 1)
            ' Row 0 of the type 11 table, placed at 100 degrees. At exactly 100, Buf_T_More is 0,
            ' Row is 0, smal is 100 and the factor is 0, so the result is 33 / 1000 = 0.033. At 60
            ' the factor is (60 - 100) / 20 = -2, giving 33 + 20 × -2 = -7, returned as -0.007.
            Case 1
                tc_b_array = 33
            ' Row 1 of the type 11 table, at 120 degrees. Buf_T_More = 20, 20 \ 20 = 1, and smal =
            ' 1 × 20 + 100 = 120, so the factor is 0 and the result is 0.053.
            Case 2
                tc_b_array = 53
            Case 3
                tc_b_array = 78
            Case 4
                tc_b_array = 107
            Case 5
                tc_b_array = 141
            Case 6
                tc_b_array = 178
            Case 7
                tc_b_array = 220
            Case 8
                tc_b_array = 267
            Case 9
                tc_b_array = 317
            Case 10
                tc_b_array = 372
            Case 11
                tc_b_array = 431
            Case 12
                tc_b_array = 494
            Case 13
                tc_b_array = 561
            Case 14
                tc_b_array = 632
            Case 15
                tc_b_array = 707
            Case 16
                tc_b_array = 787
            Case 17
                tc_b_array = 870
            Case 18
                tc_b_array = 957
            Case 19
                tc_b_array = 1048
            Case 20
                tc_b_array = 1143
            Case 21
                tc_b_array = 1242
            Case 22
                tc_b_array = 1344
            Case 23
                tc_b_array = 1451
            Case 24
                tc_b_array = 1561
            Case 25
                tc_b_array = 1675
            Case 26
                tc_b_array = 1792
            Case 27
                tc_b_array = 1913
            Case 28
                tc_b_array = 2037
            Case 29
                tc_b_array = 2165
            Case 30
                tc_b_array = 2296
            Case 31
                tc_b_array = 2431
            Case 32
                tc_b_array = 2569
            Case 33
                tc_b_array = 2710
            Case 34
                tc_b_array = 2854
            Case 35
                tc_b_array = 3002
            Case 36
                tc_b_array = 3154
            Case 37
                tc_b_array = 3308
            Case 38
                tc_b_array = 3466
            Case 39
                tc_b_array = 3626
            Case 40
                tc_b_array = 3790
            Case 41
                tc_b_array = 3957
            Case 42
                tc_b_array = 4127
            Case 43
                tc_b_array = 4299
            Case 44
                tc_b_array = 4475
            Case 45
                tc_b_array = 4653
            ' Row 45 of the type 11 table, at 1000 degrees. Buf_T_More = 900, 900 \ 20 = 45, and
            ' smal = 45 × 20 + 100 = 1000, so the factor is 0 and the result is 4834 / 1000 =
            ' 4.834.
            Case 46
                tc_b_array = 4834
            Case 47
                tc_b_array = 5018
            Case 48
                tc_b_array = 5205
            Case 49
                tc_b_array = 5394
            Case 50
                tc_b_array = 5585
            Case 51
                tc_b_array = 5780
            Case 52
                tc_b_array = 5976
            Case 53
                tc_b_array = 6175
            Case 54
                tc_b_array = 6377
            Case 55
                tc_b_array = 6580
            Case 56
                tc_b_array = 6786
            Case 57
                tc_b_array = 6995
            Case 58
                tc_b_array = 7205
            Case 59
                tc_b_array = 7417
            Case 60
                tc_b_array = 7632
            Case 61
                tc_b_array = 7848
            Case 62
                tc_b_array = 8066
            Case 63
                tc_b_array = 8286
            Case 64
                tc_b_array = 8508
            Case 65
                tc_b_array = 8731
            Case 66
                tc_b_array = 8956
            Case 67
                tc_b_array = 9182
            Case 68
                tc_b_array = 9410
            Case 69
                tc_b_array = 9639
            Case 70
                tc_b_array = 9868
            Case 71
                tc_b_array = 10099
            Case 72
                tc_b_array = 10331
            Case 73
                tc_b_array = 10563
            Case 74
                tc_b_array = 10796
            Case 75
                tc_b_array = 11029
            Case 76
                tc_b_array = 11263
            Case 77
                tc_b_array = 11497
            Case 78
                tc_b_array = 11731
            Case 79
                tc_b_array = 11965
            Case 80
                tc_b_array = 12199
            Case 81
                tc_b_array = 12433
            Case 82
                tc_b_array = 12666
            Case 83
                tc_b_array = 12898
            Case 84
                tc_b_array = 13130
            Case 85
                tc_b_array = 13361
            ' Row 85 is where the clamp holds type 11: find_count_array is 86, so any Row above 84
            ' becomes 85, which is 85 × 20 + 100 = 1800 degrees.
            Case 86
                tc_b_array = 13591
            ' Last row of the type 11 table. At 1820 degrees the factor is (1820 - 1800) / 20 = 1,
            ' so the result is 13.82. At 1830 the factor is 1.5, giving 13591 + 229 × 1.5 =
            ' 13934.5, returned as 13.9345.
            Case 87
                tc_b_array = 13820
            Case Else
                tc_b_array = e_n
        End Select
    End Function
    ''' <summary>
    ''' Thermocouple table for type 12, rows 0–181, in thousandths. Row 5 holds 0 and is the zero
    ''' row. Type 12 uses 10-degree rows on both sides of zero, so row 0 is -50 and row 181 is 1760.
    ''' </summary>
    Public Function tc_s_array(ByVal Ind As Long) As Long
        Dim e_n As Long
        Select Case (Ind + 1)
            ' Row 0 of the type 12 table. At -50 degrees Row = 5 + Int(-5) = 0 with factor 0. With
            ' a cold junction at 0, the result is -236 / 1000 = -0.236.
            Case 1
                tc_s_array = -236
            Case 2
                tc_s_array = -194
            Case 3
                tc_s_array = -150
            Case 4
                tc_s_array = -103
            ' Row 4 of the type 12 table, which the negative cold-junction path reads at -10
            ' degrees. Row_col = 5 + Int(-1) = 4 and smal = -10, so the factor is 0 and the cold
            ' value is -53. The subtraction then adds 53 to the measured value.
            Case 5
                tc_s_array = -53
            ' Zero row for type 12. With both temperatures at 0 the measured and cold values are
            ' both read here with factor 0, so the result is 0.
            Case 6
                tc_s_array = 0
            Case 7
                tc_s_array = 55
            Case 8
                tc_s_array = 113
            Case 9
                tc_s_array = 173
            Case 10
                tc_s_array = 235
            Case 11
                tc_s_array = 299
            Case 12
                tc_s_array = 365
            Case 13
                tc_s_array = 433
            Case 14
                tc_s_array = 502
            Case 15
                tc_s_array = 573
            Case 16
                tc_s_array = 646
            Case 17
                tc_s_array = 720
            Case 18
                tc_s_array = 795
            Case 19
                tc_s_array = 872
            Case 20
                tc_s_array = 950
            Case 21
                tc_s_array = 1029
            Case 22
                tc_s_array = 1110
            Case 23
                tc_s_array = 1191
            Case 24
                tc_s_array = 1273
            Case 25
                tc_s_array = 1357
            Case 26
                tc_s_array = 1441
            Case 27
                tc_s_array = 1526
            Case 28
                tc_s_array = 1612
            Case 29
                tc_s_array = 1698
            Case 30
                tc_s_array = 1786
            Case 31
                tc_s_array = 1874
            Case 32
                tc_s_array = 1962
            Case 33
                tc_s_array = 2052
            Case 34
                tc_s_array = 2141
            Case 35
                tc_s_array = 2232
            Case 36
                tc_s_array = 2323
            Case 37
                tc_s_array = 2415
            Case 38
                tc_s_array = 2507
            Case 39
                tc_s_array = 2599
            Case 40
                tc_s_array = 2692
            Case 41
                tc_s_array = 2786
            Case 42
                tc_s_array = 2880
            Case 43
                tc_s_array = 2974
            Case 44
                tc_s_array = 3069
            Case 45
                tc_s_array = 3164
            Case 46
                tc_s_array = 3259
            Case 47
                tc_s_array = 3355
            Case 48
                tc_s_array = 3451
            Case 49
                tc_s_array = 3548
            Case 50
                tc_s_array = 3645
            Case 51
                tc_s_array = 3742
            Case 52
                tc_s_array = 3840
            Case 53
                tc_s_array = 3938
            Case 54
                tc_s_array = 4036
            Case 55
                tc_s_array = 4134
            Case 56
                tc_s_array = 4233
            Case 57
                tc_s_array = 4332
            Case 58
                tc_s_array = 4432
            Case 59
                tc_s_array = 4532
            Case 60
                tc_s_array = 4632
            Case 61
                tc_s_array = 4732
            Case 62
                tc_s_array = 4833
            Case 63
                tc_s_array = 4934
            Case 64
                tc_s_array = 5035
            Case 65
                tc_s_array = 5137
            Case 66
                tc_s_array = 5239
            Case 67
                tc_s_array = 5341
            Case 68
                tc_s_array = 5443
            Case 69
                tc_s_array = 5546
            Case 70
                tc_s_array = 5649
            Case 71
                tc_s_array = 5753
            Case 72
                tc_s_array = 5857
            Case 73
                tc_s_array = 5961
            Case 74
                tc_s_array = 6065
            Case 75
                tc_s_array = 6170
            Case 76
                tc_s_array = 6275
            Case 77
                tc_s_array = 6381
            Case 78
                tc_s_array = 6486
            Case 79
                tc_s_array = 6593
            Case 80
                tc_s_array = 6699
            Case 81
                tc_s_array = 6806
            Case 82
                tc_s_array = 6913
            Case 83
                tc_s_array = 7020
            Case 84
                tc_s_array = 7128
            Case 85
                tc_s_array = 7236
            Case 86
                tc_s_array = 7345
            Case 87
                tc_s_array = 7454
            Case 88
                tc_s_array = 7563
            Case 89
                tc_s_array = 7673
            Case 90
                tc_s_array = 7783
            Case 91
                tc_s_array = 7893
            Case 92
                tc_s_array = 8003
            Case 93
                tc_s_array = 8114
            Case 94
                tc_s_array = 8226
            Case 95
                tc_s_array = 8337
            Case 96
                tc_s_array = 8449
            Case 97
                tc_s_array = 8562
            Case 98
                tc_s_array = 8674
            Case 99
                tc_s_array = 8787
            Case 100
                tc_s_array = 8900
            Case 101
                tc_s_array = 9014
            Case 102
                tc_s_array = 9128
            Case 103
                tc_s_array = 9242
            Case 104
                tc_s_array = 9357
            Case 105
                tc_s_array = 9472
            ' Row 105 of the type 12 table, at 1000 degrees. Row = 5 + 1000 \ 10 = 105 and smal =
            ' 1000, so the factor is 0. With a cold junction at 0 the result is 9.587. With one at
            ' 25, Row_col = 5 + 25 \ 10 = 7, the cold value is 113 + 60 × 0.5 = 143, and the
            ' result is 9.444.
            Case 106
                tc_s_array = 9587
            Case 107
                tc_s_array = 9703
            Case 108
                tc_s_array = 9819
            Case 109
                tc_s_array = 9935
            Case 110
                tc_s_array = 10051
            Case 111
                tc_s_array = 10168
            Case 112
                tc_s_array = 10285
            Case 113
                tc_s_array = 10403
            Case 114
                tc_s_array = 10520
            Case 115
                tc_s_array = 10638
            Case 116
                tc_s_array = 10757
            Case 117
                tc_s_array = 10875
            Case 118
                tc_s_array = 10994
            Case 119
                tc_s_array = 11113
            Case 120
                tc_s_array = 11232
            Case 121
                tc_s_array = 11351
            Case 122
                tc_s_array = 11471
            Case 123
                tc_s_array = 11590
            Case 124
                tc_s_array = 11710
            Case 125
                tc_s_array = 11830
            Case 126
                tc_s_array = 11951
            Case 127
                tc_s_array = 12071
            Case 128
                tc_s_array = 12191
            Case 129
                tc_s_array = 12312
            Case 130
                tc_s_array = 12433
            Case 131
                tc_s_array = 12554
            Case 132
                tc_s_array = 12675
            Case 133
                tc_s_array = 12796
            Case 134
                tc_s_array = 12917
            Case 135
                tc_s_array = 13038
            Case 136
                tc_s_array = 13159
            Case 137
                tc_s_array = 13280
            Case 138
                tc_s_array = 13402
            Case 139
                tc_s_array = 13523
            Case 140
                tc_s_array = 13644
            Case 141
                tc_s_array = 13766
            Case 142
                tc_s_array = 13887
            Case 143
                tc_s_array = 14009
            Case 144
                tc_s_array = 14130
            Case 145
                tc_s_array = 14251
            Case 146
                tc_s_array = 14373
            Case 147
                tc_s_array = 14494
            Case 148
                tc_s_array = 14615
            Case 149
                tc_s_array = 14736
            Case 150
                tc_s_array = 14857
            Case 151
                tc_s_array = 14978
            Case 152
                tc_s_array = 15099
            Case 153
                tc_s_array = 15220
            Case 154
                tc_s_array = 15341
            Case 155
                tc_s_array = 15461
            Case 156
                tc_s_array = 15582
            Case 157
                tc_s_array = 15702
            Case 158
                tc_s_array = 15822
            Case 159
                tc_s_array = 15942
            Case 160
                tc_s_array = 16062
            Case 161
                tc_s_array = 16182
            Case 162
                tc_s_array = 16301
            Case 163
                tc_s_array = 16420
            Case 164
                tc_s_array = 16539
            Case 165
                tc_s_array = 16658
            Case 166
                tc_s_array = 16777
            Case 167
                tc_s_array = 16895
            Case 168
                tc_s_array = 17013
            Case 169
                tc_s_array = 17131
            Case 170
                tc_s_array = 17249
            Case 171
                tc_s_array = 17366
            Case 172
                tc_s_array = 17483
            Case 173
                tc_s_array = 17600
            Case 174
                tc_s_array = 17717
            Case 175
                tc_s_array = 17832
            Case 176
                tc_s_array = 17947
            Case 177
                tc_s_array = 18061
            Case 178
                tc_s_array = 18174
            Case 179
                tc_s_array = 18285
            Case 180
                tc_s_array = 18395
            Case 181
                tc_s_array = 18503
            ' Last row of the type 12 table. At 1760 degrees Row = 181 is lowered to 180, smal is
            ' 1750 and the factor is 1. With a cold junction at 0, the result is 18609 / 1000 =
            ' 18.609.
            Case 182
                tc_s_array = 18609
            Case Else
                tc_s_array = e_n
        End Select

    End Function
    ''' <summary>
    ''' Thermocouple table shared by types 13 and 20–24, rows 0–95, in thousandths. Row 27 holds 0
    ''' and is the zero row. Rows below it are 10 degrees apart (row 0 is -270). Rows above it are
    ''' 20 degrees apart, so row 95 is 1360.
    ''' </summary>
    Public Function tc_k_array(ByVal Ind As Long) As Long
        Dim e_n As Long
        Select Case (Ind + 1)
            ' Row 0 of the table shared by types 13 and 20–24. At -270 degrees Row = 27 + Int(-27)
            ' = 0, and the factor (-270 - 0 + 270) / 10 is 0. With a cold junction at 0, the
            ' result is -6.458.
            Case 1
                tc_k_array = -6458
            ' Below -270 the row stays 0 and this row is the upper end of the extended segment. At
            ' -280 the factor is -1, giving -6458 + 17 × -1 = -6475, returned as -6.475 with a
            ' cold junction at 0. At -300 the factor is -3 and the value is -6509.
            Case 2
                tc_k_array = -6441
            Case 3
                tc_k_array = -6404
            Case 4
                tc_k_array = -6344
            Case 5
                tc_k_array = -6262
            Case 6
                tc_k_array = -6158
            Case 7
                tc_k_array = -6035
            Case 8
                tc_k_array = -5891
            Case 9
                tc_k_array = -5730
            Case 10
                tc_k_array = -5550
            Case 11
                tc_k_array = -5354
            Case 12
                tc_k_array = -5141
            Case 13
                tc_k_array = -4913
            Case 14
                tc_k_array = -4669
            Case 15
                tc_k_array = -4411
            Case 16
                tc_k_array = -4138
            Case 17
                tc_k_array = -3852
            Case 18
                tc_k_array = -3554
            Case 19
                tc_k_array = -3243
            Case 20
                tc_k_array = -2920
            Case 21
                tc_k_array = -2587
            Case 22
                tc_k_array = -2243
            Case 23
                tc_k_array = -1889
            Case 24
                tc_k_array = -1527
            Case 25
                tc_k_array = -1156
            Case 26
                tc_k_array = -778
            Case 27
                tc_k_array = -392
            Case 28
                tc_k_array = 0
            ' Row 28 is the first row above zero and stands 20 degrees above row 27, twice the
            ' span between rows 26 and 27. At 5 degrees Row = 27 + 5 \ 20 = 27 and smal = 0, so
            ' the factor is 0.25 and the value is 798 × 0.25 = 199.5.
            Case 29
                tc_k_array = 798
            Case 30
                tc_k_array = 1612
            Case 31
                tc_k_array = 2436
            Case 32
                tc_k_array = 3267
            Case 33
                tc_k_array = 4096
            Case 34
                tc_k_array = 4920
            Case 35
                tc_k_array = 5735
            Case 36
                tc_k_array = 6540
            Case 37
                tc_k_array = 7340
            Case 38
                tc_k_array = 8138
            Case 39
                tc_k_array = 8940
            Case 40
                tc_k_array = 9747
            Case 41
                tc_k_array = 10561
            Case 42
                tc_k_array = 11382
            Case 43
                tc_k_array = 12209
            Case 44
                tc_k_array = 13040
            Case 45
                tc_k_array = 13874
            Case 46
                tc_k_array = 14713
            Case 47
                tc_k_array = 15554
            Case 48
                tc_k_array = 16397
            Case 49
                tc_k_array = 17243
            Case 50
                tc_k_array = 18091
            Case 51
                tc_k_array = 18941
            Case 52
                tc_k_array = 19792
            Case 53
                tc_k_array = 20644
            Case 54
                tc_k_array = 21497
            Case 55
                tc_k_array = 22350
            Case 56
                tc_k_array = 23203
            Case 57
                tc_k_array = 24055
            Case 58
                tc_k_array = 24905
            Case 59
                tc_k_array = 25755
            Case 60
                tc_k_array = 26602
            Case 61
                tc_k_array = 27447
            Case 62
                tc_k_array = 28289
            Case 63
                tc_k_array = 29129
            Case 64
                tc_k_array = 29965
            Case 65
                tc_k_array = 30798
            Case 66
                tc_k_array = 31628
            Case 67
                tc_k_array = 32453
            Case 68
                tc_k_array = 33275
            Case 69
                tc_k_array = 34093
            Case 70
                tc_k_array = 34908
            Case 71
                tc_k_array = 35718
            Case 72
                tc_k_array = 36524
            Case 73
                tc_k_array = 37326
            Case 74
                tc_k_array = 38124
            Case 75
                tc_k_array = 38918
            Case 76
                tc_k_array = 39708
            Case 77
                tc_k_array = 40494
            ' Row 77 of the shared K table, at 1000 degrees. Row = 27 + 1000 \ 20 = 77 and smal =
            ' 50 × 20 = 1000, so the factor is 0. With a cold junction at 0, the result is 41276 /
            ' 1000 = 41.276.
            Case 78
                tc_k_array = 41276
            Case 79
                tc_k_array = 42053
            Case 80
                tc_k_array = 42826
            Case 81
                tc_k_array = 43595
            Case 82
                tc_k_array = 44359
            Case 83
                tc_k_array = 45119
            Case 84
                tc_k_array = 45873
            Case 85
                tc_k_array = 46623
            Case 86
                tc_k_array = 47367
            Case 87
                tc_k_array = 48105
            Case 88
                tc_k_array = 48838
            Case 89
                tc_k_array = 49565
            Case 90
                tc_k_array = 50286
            Case 91
                tc_k_array = 51000
            Case 92
                tc_k_array = 51708
            Case 93
                tc_k_array = 52410
            Case 94
                tc_k_array = 53106
            Case 95
                tc_k_array = 53795
            ' Last row of the shared K table. At 1360 degrees Row = 95 is lowered to 94, smal is
            ' 67 × 20 = 1340 and the factor is 1. With a cold junction at 0, the result is 54479 /
            ' 1000 = 54.479.
            Case 96
                tc_k_array = 54479
            Case Else
                tc_k_array = e_n
        End Select
    End Function
    ''' <summary>
    ''' Thermocouple table for type 14, rows 0–77, in thousandths. Row 27 holds 0 and is the zero
    ''' row. Rows are 10 degrees apart below it and 20 above it, so row 77 is 1000.
    ''' </summary>
    Public Function tc_e_array(ByVal Ind As Long) As Long
        Dim e_n As Long
        Select Case (Ind + 1)
            ' Row 0 of the type 14 table. At -270 degrees Row = 27 + Int(-27) = 0 with factor 0.
            ' With a cold junction at 0, the result is -9.835.
            Case 1
                tc_e_array = -9835
            Case 2
                tc_e_array = -9797
            Case 3
                tc_e_array = -9718
            Case 4
                tc_e_array = -9604
            Case 5
                tc_e_array = -9455
            Case 6
                tc_e_array = -9274
            Case 7
                tc_e_array = -9063
            Case 8
                tc_e_array = -8825
            Case 9
                tc_e_array = -8561
            Case 10
                tc_e_array = -8273
            Case 11
                tc_e_array = -7963
            Case 12
                tc_e_array = -7632
            Case 13
                tc_e_array = -7279
            Case 14
                tc_e_array = -6907
            Case 15
                tc_e_array = -6516
            Case 16
                tc_e_array = -6107
            Case 17
                tc_e_array = -5681
            Case 18
                tc_e_array = -5237
            Case 19
                tc_e_array = -4777
            Case 20
                tc_e_array = -4302
            Case 21
                tc_e_array = -3811
            Case 22
                tc_e_array = -3306
            Case 23
                tc_e_array = -2787
            Case 24
                tc_e_array = -2255
            Case 25
                tc_e_array = -1709
            Case 26
                tc_e_array = -1152
            Case 27
                tc_e_array = -582
            Case 28
                tc_e_array = 0
            Case 29
                tc_e_array = 1192
            Case 30
                tc_e_array = 2420
            Case 31
                tc_e_array = 3685
            Case 32
                tc_e_array = 4985
            Case 33
                tc_e_array = 6319
            Case 34
                tc_e_array = 7685
            Case 35
                tc_e_array = 9081
            Case 36
                tc_e_array = 10503
            Case 37
                tc_e_array = 11951
            Case 38
                ' Row 37 of the type 14 table, at 200 degrees. Row = 27 + 200 \ 20 = 37 and smal =
                ' 200, so the factor is 0. With a cold junction at 0, the result is 13.421.
                tc_e_array = 13421
            Case 39
                tc_e_array = 14912
            Case 40
                tc_e_array = 16420
            Case 41
                tc_e_array = 17945
            Case 42
                tc_e_array = 19484
            Case 43
                tc_e_array = 21036
            Case 44
                tc_e_array = 22600
            Case 45
                tc_e_array = 24174
            Case 46
                tc_e_array = 25757
            Case 47
                tc_e_array = 27348
            Case 48
                tc_e_array = 28946
            Case 49
                tc_e_array = 30550
            Case 50
                tc_e_array = 32159
            Case 51
                tc_e_array = 33772
            Case 52
                tc_e_array = 35387
            Case 53
                tc_e_array = 37005
            Case 54
                tc_e_array = 38624
            Case 55
                tc_e_array = 40243
            Case 56
                tc_e_array = 41862
            Case 57
                tc_e_array = 43479
            Case 58
                tc_e_array = 45093
            Case 59
                tc_e_array = 46705
            Case 60
                tc_e_array = 48313
            Case 61
                tc_e_array = 49917
            Case 62
                tc_e_array = 51517
            Case 63
                tc_e_array = 53112
            Case 64
                tc_e_array = 54703
            Case 65
                tc_e_array = 56289
            Case 66
                tc_e_array = 57870
            Case 67
                tc_e_array = 59446
            Case 68
                tc_e_array = 61017
            Case 69
                tc_e_array = 62583
            Case 70
                tc_e_array = 64144
            Case 71
                tc_e_array = 65698
            Case 72
                tc_e_array = 67246
            Case 73
                tc_e_array = 68787
            Case 74
                tc_e_array = 70319
            Case 75
                tc_e_array = 71844
            Case 76
                tc_e_array = 73360
            Case 77
                tc_e_array = 74869
            Case 78
                ' Last row of the type 14 table. At 1000 degrees Row = 77 is lowered to 76, smal
                ' is 980 and the factor is 1, so the result is 76.373. At 1100 the factor is 6,
                ' giving 74869 + 1504 × 6 = 83893, returned as 83.893.
                tc_e_array = 76373
            Case Else
                tc_e_array = e_n
        End Select
    End Function
    ''' <summary>
    ''' Thermocouple table for type 15, rows 0–47, in thousandths. Row 27 holds 0 and is the zero
    ''' row. Rows are 10 degrees apart below it and 20 above it, so row 47 is 400.
    ''' </summary>
    Public Function tc_t_array(ByVal Ind As Long) As Long
        Dim e_n As Long
        Select Case (Ind + 1)
            ' Row 0 of the type 15 table. At -270 degrees Row is 0 with factor 0. With a cold
            ' junction at 0, the result is -6.258.
            Case 1
                tc_t_array = -6258
            Case 2
                tc_t_array = -6232
            Case 3
                tc_t_array = -6180
            Case 4
                tc_t_array = -6105
            Case 5
                tc_t_array = -6007
            Case 6
                tc_t_array = -5888
            Case 7
                tc_t_array = -5753
            Case 8
                ' Row 7 of the type 15 table. At -200 degrees Row = 27 + Int(-20) = 7, and the
                ' factor (-200 - 70 + 270) / 10 is 0, so the measured value is exactly -5603.
                tc_t_array = -5603
            Case 9
                tc_t_array = -5439
            Case 10
                tc_t_array = -5261
            Case 11
                tc_t_array = -5070
            Case 12
                tc_t_array = -4865
            Case 13
                tc_t_array = -4648
            Case 14
                tc_t_array = -4419
            Case 15
                tc_t_array = -4177
            Case 16
                tc_t_array = -3923
            Case 17
                tc_t_array = -3657
            Case 18
                tc_t_array = -3379
            Case 19
                tc_t_array = -3089
            Case 20
                tc_t_array = -2788
            Case 21
                tc_t_array = -2476
            Case 22
                tc_t_array = -2153
            Case 23
                tc_t_array = -1819
            Case 24
                tc_t_array = -1475
            Case 25
                tc_t_array = -1121
            Case 26
                ' Row 25 of the type 15 table, read for a cold junction at -20. Row_col = 27 +
                ' Int(-2) = 25 and smal = -20, so the factor is 0 and the cold value is -757.
                tc_t_array = -757
            Case 27
                tc_t_array = -383
            Case 28
                tc_t_array = 0
            Case 29
                tc_t_array = 790
            Case 30
                tc_t_array = 1612
            Case 31
                tc_t_array = 2468
            Case 32
                tc_t_array = 3358
            Case 33
                ' Row 32 of the type 15 table, at 100 degrees. Row = 27 + 100 \ 20 = 32 and smal =
                ' 100, so the factor is 0. With a cold junction at 0, the result is 4.279.
                tc_t_array = 4279
            Case 34
                tc_t_array = 5228
            Case 35
                tc_t_array = 6206
            Case 36
                tc_t_array = 7209
            Case 37
                tc_t_array = 8237
            Case 38
                tc_t_array = 9288
            Case 39
                tc_t_array = 10362
            Case 40
                tc_t_array = 11458
            Case 41
                tc_t_array = 12574
            Case 42
                tc_t_array = 13709
            Case 43
                tc_t_array = 14862
            Case 44
                tc_t_array = 16032
            Case 45
                tc_t_array = 17219
            Case 46
                tc_t_array = 18422
            Case 47
                tc_t_array = 19641
            ' Last row of the type 15 table. At 400 degrees Row = 47 is lowered to 46, smal is 19
            ' × 20 = 380 and the factor is 1, so the result is 20872 / 1000 = 20.872.
            Case 48
                tc_t_array = 20872
            Case Else
                tc_t_array = e_n
        End Select
    End Function
    ''' <summary>
    ''' Thermocouple table for type 16, rows 0–81, in thousandths. Row 21 holds 0 and is the zero
    ''' row. Rows are 10 degrees apart below it (row 0 is -210) and 20 above it, so row 81 is 1200.
    ''' </summary>
    Public Function tc_j_array(ByVal Ind As Long) As Long
        Dim e_n As Long
        Select Case (Ind + 1)
            ' Row 0 of the type 16 table. At -210 degrees Row = 21 + Int(-21) = 0, and the factor
            ' (-210 - 0 + 2100 / 10) / 10 is 0, so the measured value is -8095.
            Case 1
                tc_j_array = -8095
            Case 2
                tc_j_array = -7890
            Case 3
                tc_j_array = -7659
            Case 4
                tc_j_array = -7403
            Case 5
                tc_j_array = -7123
            Case 6
                tc_j_array = -6821
            Case 7
                tc_j_array = -6500
            Case 8
                tc_j_array = -6159
            Case 9
                tc_j_array = -5801
            Case 10
                tc_j_array = -5426
            Case 11
                tc_j_array = -5037
            Case 12
                tc_j_array = -4633
            Case 13
                tc_j_array = -4215
            Case 14
                tc_j_array = -3786
            Case 15
                tc_j_array = -3344
            Case 16
                tc_j_array = -2893
            Case 17
                tc_j_array = -2431
            Case 18
                tc_j_array = -1961
            ' Rows 18 and 19 of the type 16 table. At -15 degrees Int(-1.5) = -2 gives Row 19, and
            ' the factor is (-15 - 190 + 210) / 10 = 0.5. The value is -995 + 494 × 0.5 = -748,
            ' returned as -0.748 with a cold junction at 0.
            Case 19
                tc_j_array = -1482
            Case 20
                tc_j_array = -995
            Case 21
                tc_j_array = -501
            Case 22
                tc_j_array = 0
            ' Row 22 of the type 16 table, 20 degrees above the zero row. A cold junction at 20
            ' gives Row_col = 21 + 20 \ 20 = 22 with factor 0, so 1019 is subtracted.
            Case 23
                tc_j_array = 1019
            Case 24
                tc_j_array = 2059
            Case 25
                tc_j_array = 3116
            Case 26
                tc_j_array = 4187
            ' Row 26 of the type 16 table, at 100 degrees. Row = 21 + 100 \ 20 = 26 and smal =
            ' 100, so the factor is 0. With a cold junction at 0, the result is 5.269.
            Case 27
                tc_j_array = 5269
            Case 28
                tc_j_array = 6360
            Case 29
                tc_j_array = 7459
            Case 30
                tc_j_array = 8562
            Case 31
                tc_j_array = 9669
            Case 32
                tc_j_array = 10779
            Case 33
                tc_j_array = 11889
            Case 34
                tc_j_array = 13000
            Case 35
                tc_j_array = 14110
            Case 36
                tc_j_array = 15219
            Case 37
                tc_j_array = 16327
            Case 38
                tc_j_array = 17434
            Case 39
                tc_j_array = 18538
            Case 40
                tc_j_array = 19642
            Case 41
                tc_j_array = 20745
            Case 42
                tc_j_array = 21848
            Case 43
                tc_j_array = 22952
            Case 44
                tc_j_array = 24057
            Case 45
                tc_j_array = 25164
            Case 46
                tc_j_array = 26276
            Case 47
                tc_j_array = 27393
            Case 48
                tc_j_array = 28516
            Case 49
                tc_j_array = 29647
            Case 50
                tc_j_array = 30788
            Case 51
                tc_j_array = 31939
            Case 52
                tc_j_array = 33102
            Case 53
                tc_j_array = 34279
            Case 54
                tc_j_array = 35470
            Case 55
                tc_j_array = 36675
            Case 56
                tc_j_array = 37896
            Case 57
                tc_j_array = 39132
            Case 58
                tc_j_array = 40382
            Case 59
                tc_j_array = 41645
            Case 60
                tc_j_array = 42919
            Case 61
                tc_j_array = 44203
            Case 62
                tc_j_array = 45494
            Case 63
                tc_j_array = 46786
            Case 64
                tc_j_array = 48074
            Case 65
                tc_j_array = 49353
            Case 66
                tc_j_array = 50622
            Case 67
                tc_j_array = 51877
            Case 68
                tc_j_array = 53119
            Case 69
                tc_j_array = 54347
            Case 70
                tc_j_array = 55561
            Case 71
                tc_j_array = 56763
            Case 72
                tc_j_array = 57953
            Case 73
                tc_j_array = 59134
            Case 74
                tc_j_array = 60307
            Case 75
                tc_j_array = 61473
            Case 76
                tc_j_array = 62634
            Case 77
                tc_j_array = 63792
            Case 78
                tc_j_array = 64948
            Case 79
                tc_j_array = 66102
            Case 80
                tc_j_array = 67255
            Case 81
                tc_j_array = 68406
            ' Last row of the type 16 table. At 1200 degrees Row = 81 is lowered to 80, smal is 59
            ' × 20 = 1180 and the factor is 1. With a cold junction at 0, the result is 69553 /
            ' 1000 = 69.553.
            Case 82
                tc_j_array = 69553
            Case Else
                tc_j_array = e_n
        End Select
    End Function
    ''' <summary>
    ''' Thermocouple table for type 17, rows 0–93, in thousandths. Row 5 holds 0 and is the zero
    ''' row. Rows are 10 degrees apart below it (row 0 is -50) and 20 above it, so row 93 is 1760.
    ''' </summary>
    Public Function tc_r_array(ByVal Ind As Long) As Long

        Dim e_n As Long
        Select Case (Ind + 1)
            ' Row 0 of the type 17 table. At -50 degrees Row = 5 + Int(-5) = 0 with factor 0. With
            ' a cold junction at 0, the result is -0.226.
            Case 1
                tc_r_array = -226
            Case 2
                tc_r_array = -188
            Case 3
                tc_r_array = -145
            Case 4
                tc_r_array = -100
            Case 5
                tc_r_array = -51
            Case 6
                tc_r_array = 0
            ' Rows 6 and 7 of the type 17 table. A cold junction at 25 gives Row_col = 5 + 25 \ 20
            ' = 6, smal = 20 and factor 0.25. The cold value is 111 + (232 - 111) × 0.25 = 141.25.
            Case 7
                tc_r_array = 111
            Case 8
                tc_r_array = 232
            Case 9
                tc_r_array = 363
            Case 10
                tc_r_array = 501
            ' Row 10 of the type 17 table, at 100 degrees. Row = 5 + 100 \ 20 = 10 with factor 0,
            ' so the measured value is 647. With a cold junction at 25, the result is (647 -
            ' 141.25) / 1000 = 0.50575.
            Case 11
                tc_r_array = 647
            Case 12
                tc_r_array = 800
            Case 13
                tc_r_array = 959
            Case 14
                tc_r_array = 1124
            Case 15
                tc_r_array = 1294
            Case 16
                tc_r_array = 1469
            Case 17
                tc_r_array = 1648
            Case 18
                tc_r_array = 1831
            Case 19
                tc_r_array = 2017
            Case 20
                tc_r_array = 2207
            Case 21
                tc_r_array = 2401
            Case 22
                tc_r_array = 2597
            Case 23
                tc_r_array = 2796
            Case 24
                tc_r_array = 2997
            Case 25
                tc_r_array = 3201
            Case 26
                tc_r_array = 3408
            Case 27
                tc_r_array = 3616
            Case 28
                tc_r_array = 3827
            Case 29
                tc_r_array = 4040
            Case 30
                tc_r_array = 4255
            Case 31
                tc_r_array = 4471
            Case 32
                tc_r_array = 4690
            Case 33
                tc_r_array = 4910
            Case 34
                tc_r_array = 5133
            Case 35
                tc_r_array = 5357
            Case 36
                tc_r_array = 5583
            Case 37
                tc_r_array = 5812
            Case 38
                tc_r_array = 6041
            Case 39
                tc_r_array = 6273
            Case 40
                tc_r_array = 6507
            Case 41
                tc_r_array = 6743
            Case 42
                tc_r_array = 6980
            Case 43
                tc_r_array = 7220
            Case 44
                tc_r_array = 7461
            Case 45
                tc_r_array = 7705
            Case 46
                tc_r_array = 7950
            Case 47
                tc_r_array = 8197
            Case 48
                tc_r_array = 8445
            Case 49
                tc_r_array = 8697
            Case 50
                tc_r_array = 8950
            Case 51
                tc_r_array = 9205
            Case 52
                tc_r_array = 9461
            Case 53
                tc_r_array = 9720
            Case 54
                tc_r_array = 9980
            Case 55
                tc_r_array = 10242
            Case 56
                tc_r_array = 10506
            Case 57
                tc_r_array = 10771
            Case 58
                tc_r_array = 11039
            Case 59
                tc_r_array = 11307
            Case 60
                tc_r_array = 11578
            Case 61
                tc_r_array = 11850
            Case 62
                tc_r_array = 12123
            Case 63
                tc_r_array = 12397
            Case 64
                tc_r_array = 12673
            Case 65
                tc_r_array = 12950
            Case 66
                tc_r_array = 13228
            Case 67
                tc_r_array = 13507
            Case 68
                tc_r_array = 13786
            Case 69
                tc_r_array = 14066
            Case 70
                tc_r_array = 14347
            Case 71
                tc_r_array = 14629
            Case 72
                tc_r_array = 14911
            Case 73
                tc_r_array = 15193
            Case 74
                tc_r_array = 15475
            Case 75
                tc_r_array = 15758
            Case 76
                tc_r_array = 16040
            Case 77
                tc_r_array = 16323
            Case 78
                tc_r_array = 16605
            Case 79
                tc_r_array = 16887
            Case 80
                tc_r_array = 17169
            Case 81
                tc_r_array = 17451
            Case 82
                tc_r_array = 17732
            Case 83
                tc_r_array = 18012
            Case 84
                tc_r_array = 18292
            Case 85
                tc_r_array = 18571
            Case 86
                tc_r_array = 18849
            Case 87
                tc_r_array = 19126
            Case 88
                tc_r_array = 19402
            Case 89
                tc_r_array = 19677
            Case 90
                tc_r_array = 19951
            Case 91
                tc_r_array = 20222
            Case 92
                tc_r_array = 20488
            Case 93
                tc_r_array = 20749
            ' Last row of the type 17 table. At 1760 degrees Row = 93 is lowered to 92, smal is 87
            ' × 20 = 1740 and the factor is 1. With a cold junction at 0, the result is 21.003.
            Case 94
                tc_r_array = 21003
            Case Else
                tc_r_array = e_n
        End Select
    End Function
    ''' <summary>
    ''' Thermocouple table for type 18, rows 0–92, in thousandths. Row 27 holds 0 and is the zero
    ''' row. Rows are 10 degrees apart below it and 20 above it, so row 92 is 1300.
    ''' </summary>
    Public Function tc_n_array(ByVal Ind As Long) As Long
        Dim e_n As Long
        Select Case (Ind + 1)
            ' Row 0 of the type 18 table. At -270 degrees Row = 27 + Int(-27) = 0 with factor 0.
            ' With a cold junction at 0, the result is -4.345.
            Case 1
                tc_n_array = -4345
            Case 2
                tc_n_array = -4336
            Case 3
                tc_n_array = -4313
            Case 4
                tc_n_array = -4277
            Case 5
                tc_n_array = -4226
            Case 6
                tc_n_array = -4162
            Case 7
                tc_n_array = -4083
            Case 8
                tc_n_array = -3990
            Case 9
                tc_n_array = -3884
            Case 10
                tc_n_array = -3766
            Case 11
                tc_n_array = -3634
            Case 12
                tc_n_array = -3491
            Case 13
                tc_n_array = -3336
            Case 14
                tc_n_array = -3171
            Case 15
                tc_n_array = -2994
            Case 16
                tc_n_array = -2808
            Case 17
                tc_n_array = -2612
            Case 18
                tc_n_array = -2407
            Case 19
                tc_n_array = -2193
            Case 20
                tc_n_array = -1972
            Case 21
                tc_n_array = -1744
            Case 22
                tc_n_array = -1509
            Case 23
                tc_n_array = -1269
            Case 24
                tc_n_array = -1023
            Case 25
                tc_n_array = -772
            Case 26
                tc_n_array = -518
            Case 27
                tc_n_array = -260
            Case 28
                tc_n_array = 0
            Case 29
                tc_n_array = 525
            Case 30
                tc_n_array = 1065
            Case 31
                tc_n_array = 1619
            Case 32
                tc_n_array = 2189
            Case 33
                ' Row 32 of the type 18 table, at 100 degrees. Row = 27 + 5 = 32 and smal = 100,
                ' so the factor is 0. With a cold junction at 0, the result is 2.774.
                tc_n_array = 2774
            Case 34
                tc_n_array = 3374
            Case 35
                tc_n_array = 3989
            Case 36
                tc_n_array = 4618
            Case 37
                tc_n_array = 5259
            Case 38
                tc_n_array = 5913
            Case 39
                tc_n_array = 6579
            Case 40
                tc_n_array = 7255
            Case 41
                tc_n_array = 7941
            Case 42
                tc_n_array = 8637
            Case 43
                tc_n_array = 9341
            Case 44
                tc_n_array = 10054
            Case 45
                tc_n_array = 10774
            Case 46
                tc_n_array = 11501
            Case 47
                tc_n_array = 12234
            Case 48
                tc_n_array = 12974
            Case 49
                tc_n_array = 13719
            Case 50
                tc_n_array = 14469
            Case 51
                tc_n_array = 15225
            Case 52
                tc_n_array = 15984
            Case 53
                tc_n_array = 16748
            Case 54
                tc_n_array = 17515
            Case 55
                tc_n_array = 18286
            Case 56
                tc_n_array = 19059
            Case 57
                tc_n_array = 19835
            Case 58
                tc_n_array = 20613
            Case 59
                tc_n_array = 21393
            Case 60
                tc_n_array = 22175
            Case 61
                tc_n_array = 22958
            Case 62
                tc_n_array = 23742
            Case 63
                tc_n_array = 24527
            Case 64
                tc_n_array = 25312
            Case 65
                tc_n_array = 26098
            Case 66
                tc_n_array = 26883
            Case 67
                tc_n_array = 27669
            Case 68
                tc_n_array = 28455
            Case 69
                tc_n_array = 29239
            Case 70
                tc_n_array = 30024
            Case 71
                tc_n_array = 30807
            Case 72
                tc_n_array = 31590
            Case 73
                tc_n_array = 32371
            Case 74
                tc_n_array = 33151
            Case 75
                tc_n_array = 33930
            Case 76
                tc_n_array = 34707
            Case 77
                tc_n_array = 35482
            Case 78
                tc_n_array = 36256
            Case 79
                tc_n_array = 37027
            Case 80
                tc_n_array = 37795
            Case 81
                tc_n_array = 38562
            Case 82
                tc_n_array = 39326
            Case 83
                tc_n_array = 40087
            Case 84
                tc_n_array = 40845
            Case 85
                tc_n_array = 41600
            Case 86
                tc_n_array = 42352
            Case 87
                tc_n_array = 43101
            Case 88
                tc_n_array = 43846
            Case 89
                tc_n_array = 44588
            Case 90
                tc_n_array = 45326
            Case 91
                tc_n_array = 46060
            Case 92
                tc_n_array = 46789
            ' Last row of the type 18 table. At 1300 degrees Row = 92 is lowered to 91, smal is 64
            ' × 20 = 1280 and the factor is 1. With a cold junction at 0, the result is 47.513.
            Case 93
                tc_n_array = 47513
            Case Else
                tc_n_array = e_n
        End Select
    End Function
    ''' <summary>
    ''' Thermocouple table for type 19, rows 0–121, in thousandths. Row 5 holds 0 and is the zero
    ''' row. Rows are 10 degrees apart below it (row 0 is -50) and 20 above it, so row 121 is 2320.
    ''' </summary>
    Public Function tc_c_array(ByVal Ind As Long) As Long
        Dim e_n As Long
        Select Case (Ind + 1)
            ' Row 0 of the type 19 table. At -50 degrees Row = 5 + Int(-5) = 0 with factor 0. With
            ' a cold junction at 0, the result is -0.698.
            Case 1
                tc_c_array = -698
            Case 2
                tc_c_array = -554
            Case 3
                tc_c_array = -412
            Case 4
                tc_c_array = -272
            Case 5
                tc_c_array = -135
            Case 6
                tc_c_array = 0
            Case 7
                tc_c_array = 272
            Case 8
                tc_c_array = 554
            Case 9
                tc_c_array = 845
            Case 10
                tc_c_array = 1144
            ' Row 10 of the type 19 table, at 100 degrees. Row = 5 + 100 \ 20 = 10 and smal = 100,
            ' so the factor is 0. With a cold junction at 0, the result is 1.451.
            Case 11
                tc_c_array = 1451
            Case 12
                tc_c_array = 1765
            Case 13
                tc_c_array = 2087
            Case 14
                tc_c_array = 2415
            Case 15
                tc_c_array = 2749
            Case 16
                tc_c_array = 3089
            Case 17
                tc_c_array = 3434
            Case 18
                tc_c_array = 3785
            Case 19
                tc_c_array = 4140
            Case 20
                tc_c_array = 4500
            Case 21
                tc_c_array = 4863
            Case 22
                tc_c_array = 5231
            Case 23
                tc_c_array = 5601
            Case 24
                tc_c_array = 5975
            Case 25
                tc_c_array = 6352
            Case 26
                tc_c_array = 6731
            Case 27
                tc_c_array = 7112
            Case 28
                tc_c_array = 7496
            Case 29
                tc_c_array = 7881
            Case 30
                tc_c_array = 8267
            Case 31
                tc_c_array = 8655
            Case 32
                tc_c_array = 9044
            Case 33
                tc_c_array = 9434
            Case 34
                tc_c_array = 9824
            Case 35
                tc_c_array = 10215
            Case 36
                tc_c_array = 10606
            Case 37
                tc_c_array = 10997
            Case 38
                tc_c_array = 11388
            Case 39
                tc_c_array = 11778
            Case 40
                tc_c_array = 12169
            Case 41
                tc_c_array = 12558
            Case 42
                tc_c_array = 12947
            Case 43
                tc_c_array = 13336
            Case 44
                tc_c_array = 13723
            Case 45
                tc_c_array = 14109
            Case 46
                tc_c_array = 14494
            Case 47
                tc_c_array = 14877
            Case 48
                tc_c_array = 15260
            Case 49
                tc_c_array = 15640
            Case 50
                tc_c_array = 16020
            Case 51
                tc_c_array = 16397
            Case 52
                tc_c_array = 16773
            Case 53
                tc_c_array = 17147
            Case 54
                tc_c_array = 17519
            Case 55
                tc_c_array = 17889
            Case 56
                tc_c_array = 18257
            Case 57
                tc_c_array = 18623
            Case 58
                tc_c_array = 18987
            Case 59
                tc_c_array = 19349
            Case 60
                tc_c_array = 19709
            Case 61
                tc_c_array = 20066
            Case 62
                tc_c_array = 20421
            Case 63
                tc_c_array = 20774
            Case 64
                tc_c_array = 21125
            Case 65
                tc_c_array = 21473
            Case 66
                tc_c_array = 21819
            Case 67
                tc_c_array = 22163
            Case 68
                tc_c_array = 22504
            Case 69
                tc_c_array = 22843
            Case 70
                tc_c_array = 23180
            Case 71
                tc_c_array = 23514
            Case 72
                tc_c_array = 23846
            Case 73
                tc_c_array = 24175
            Case 74
                tc_c_array = 24502
            Case 75
                tc_c_array = 24826
            Case 76
                tc_c_array = 25148
            Case 77
                tc_c_array = 25468
            Case 78
                tc_c_array = 25785
            Case 79
                tc_c_array = 26100
            Case 80
                tc_c_array = 26412
            Case 81
                tc_c_array = 26722
            Case 82
                tc_c_array = 27030
            Case 83
                tc_c_array = 27335
            Case 84
                tc_c_array = 27637
            Case 85
                tc_c_array = 27938
            Case 86
                tc_c_array = 28236
            Case 87
                tc_c_array = 28531
            Case 88
                tc_c_array = 28824
            Case 89
                tc_c_array = 29114
            Case 90
                tc_c_array = 29402
            Case 91
                tc_c_array = 29688
            Case 92
                tc_c_array = 29971
            Case 93
                tc_c_array = 30252
            Case 94
                tc_c_array = 30530
            Case 95
                tc_c_array = 30805
            Case 96
                tc_c_array = 31078
            Case 97
                tc_c_array = 31349
            Case 98
                tc_c_array = 31617
            Case 99
                tc_c_array = 31882
            Case 100
                tc_c_array = 32144
            Case 101
                tc_c_array = 32404
            Case 102
                tc_c_array = 32661
            Case 103
                tc_c_array = 32915
            Case 104
                tc_c_array = 33166
            Case 105
                tc_c_array = 33415
            Case 106
                tc_c_array = 33660
            Case 107
                tc_c_array = 33902
            Case 108
                tc_c_array = 34142
            Case 109
                tc_c_array = 34378
            Case 110
                tc_c_array = 34610
            Case 111
                tc_c_array = 34839
            Case 112
                tc_c_array = 35065
            Case 113
                tc_c_array = 35288
            Case 114
                tc_c_array = 35506
            Case 115
                tc_c_array = 35721
            Case 116
                tc_c_array = 35932
            Case 117
                tc_c_array = 36138
            Case 118
                tc_c_array = 36341
            Case 119
                tc_c_array = 36539
            Case 120
                tc_c_array = 36733
            Case 121
                tc_c_array = 36922
            ' Last row of the type 19 table. At 2320 degrees Row = 121 is lowered to 120, smal is
            ' 115 × 20 = 2300 and the factor is 1. With a cold junction at 0, the result is 37107
            ' / 1000 = 37.107.
            Case 122
                tc_c_array = 37107
            Case Else
                tc_c_array = e_n
        End Select
    End Function
    ''' <summary>
    ''' For each type, this equals the value out_look_table_value_progarm returns at row
    ''' pos_find_count_array. Examples: type 0 gives 10 × 10000, type 2 gives 4600, type 5 gives
    ''' 5300, and type 11 gives its row 0 value of 33. The other thermocouple types give 0.
    ''' </summary>
    Public Function zero_out_value_array(ByVal Ind As Long) As Long
        Dim e_n As Long
        Select Case (Ind + 1)
            Case 1
                ' Type 0's entry is ten times type 1's because out_look_table_value_progarm
                ' multiplies every pt100 row by 10 for type 0. The conversion therefore returns
                ' 1000 for type 0 at 0 degrees, against 100 for type 1.
                zero_out_value_array = 100000
            Case 2
                zero_out_value_array = 10000
            Case 3
                zero_out_value_array = 4600
            Case 4
                zero_out_value_array = 10000
            Case 5
                zero_out_value_array = 5000
            Case 6
                zero_out_value_array = 5300
            Case 7
                zero_out_value_array = 10000
            Case 8
                zero_out_value_array = 10000
            Case 9
                zero_out_value_array = 10000
            Case 10
                zero_out_value_array = 10000
            Case 11
                zero_out_value_array = 10000
            Case 12
                ' For type 11 this equals the value at row 0, which the conversion places at 100
                ' degrees. At exactly 100 it returns 33 / 1000 = 0.033.
                zero_out_value_array = 33
            Case 13
                ' Types 12–24 all hold 0 here, matching the 0 stored at each of their zero rows. A
                ' cold junction at exactly 0 degrees therefore subtracts nothing from the measured
                ' value.
                zero_out_value_array = 0
            Case 14
                zero_out_value_array = 0
            Case 15
                zero_out_value_array = 0
            Case 16
                zero_out_value_array = 0
            Case 17
                zero_out_value_array = 0
            Case 18
                zero_out_value_array = 0
            Case 19
                zero_out_value_array = 0
            Case 20
                zero_out_value_array = 0
            Case 21
                zero_out_value_array = 0
            Case 22
                zero_out_value_array = 0
            Case 23
                zero_out_value_array = 0
            Case 24
                zero_out_value_array = 0
            Case 25
                zero_out_value_array = 0
            Case Else
                zero_out_value_array = e_n
        End Select
    End Function
    ''' <summary>
    ''' For every type except 11, this is 100 × pos_find_count_array (type 13: 2700 = 100 × 27). The
    ''' negative branch divides it by 10 to get how far below 0 degrees row 0 lies: 270 for type 13,
    ''' 50 for types 4, 5, 12, 17 and 19.
    ''' </summary>
    Public Function start_temp_array(ByVal Ind As Long) As Long
        Dim e_n As Long
        Select Case (Ind + 1)
            Case 1
                start_temp_array = 2000
            Case 2
                start_temp_array = 2000
            Case 3
                start_temp_array = 2000
            Case 4
                start_temp_array = 2000
            Case 5
                start_temp_array = 500
            Case 6
                start_temp_array = 500
            Case 7
                start_temp_array = 2000
            Case 8
                start_temp_array = 2000
            Case 9
                start_temp_array = 2000
            Case 10
                start_temp_array = 2000
            Case 11
                start_temp_array = 2000
            Case 12
                start_temp_array = -1000
            Case 13
                start_temp_array = 500
            Case 14
                start_temp_array = 2700
            Case 15
                start_temp_array = 2700
            Case 16
                start_temp_array = 2700
            Case 17
                ' Type 16's 2100 enters the negative-branch factor as 210, which is 10 × 21. At
                ' -15 degrees, Row 19 gives the factor (-15 - 190 + 210) / 10 = 0.5.
                start_temp_array = 2100
            Case 18
                start_temp_array = 500
            Case 19
                start_temp_array = 2700
            Case 20
                start_temp_array = 500
            Case 21
                start_temp_array = 2700
            Case 22
                start_temp_array = 2700
            Case 23
                start_temp_array = 2700
            Case 24
                start_temp_array = 2700
            Case 25
                start_temp_array = 2700
            Case Else
                start_temp_array = e_n
        End Select
    End Function

    ''' <summary>
    ''' For every type except 11, this is pos_find_count_array + 1 (type 13: 28). For type 11, both
    ''' arrays hold 0.
    ''' </summary>
    Public Function neg_find_count_array(ByVal Ind As Long) As Integer
        Dim e_n As Integer
        Select Case (Ind + 1)
            Case 1
                neg_find_count_array = 21
            Case 2
                neg_find_count_array = 21
            Case 3
                neg_find_count_array = 21
            Case 4
                neg_find_count_array = 21
            Case 5
                neg_find_count_array = 6
            Case 6
                neg_find_count_array = 6
            Case 7
                neg_find_count_array = 21
            Case 8
                neg_find_count_array = 21
            Case 9
                neg_find_count_array = 21
            Case 10
                neg_find_count_array = 21
            Case 11
                neg_find_count_array = 21
            Case 12
                neg_find_count_array = 0
            Case 13
                neg_find_count_array = 6
            Case 14
                neg_find_count_array = 28
            Case 15
                neg_find_count_array = 28
            Case 16
                neg_find_count_array = 28
            Case 17
                ' Type 16's entry is 22, one past its zero row 21. Row 22 of tc_j holds 1019, the
                ' first value above zero.
                neg_find_count_array = 22
            Case 18
                neg_find_count_array = 6
            Case 19
                neg_find_count_array = 28
            Case 20
                neg_find_count_array = 6
            Case 21
                neg_find_count_array = 28
            Case 22
                neg_find_count_array = 28
            Case 23
                neg_find_count_array = 28
            Case 24
                neg_find_count_array = 28
            Case 25
                neg_find_count_array = 28
            Case Else
                neg_find_count_array = e_n
        End Select
    End Function
    ''' <summary>
    ''' Highest row index of each type's table; every table holds this many rows plus one. The
    ''' conversion clamps Row to this value minus 1 so that Row + 1 still lands on a real row.
    ''' Example, type 0: 105, with pt100 rows 0–105. Shortening a table without lowering this entry
    ''' makes the top segment read 0 as its upper end.
    ''' </summary>
    Public Function find_count_array(ByVal Ind As Long) As Integer
        Dim e_n As Integer
        Select Case (Ind + 1)
            Case 1
                find_count_array = 105
            Case 2
                find_count_array = 105
            Case 3
                find_count_array = 80
            Case 4
                find_count_array = 80
            Case 5
                ' With 20 here the clamp holds type 4 at Row 19, which is (19 - 5) × 10 = 140
                ' degrees. Any temperature whose row would pass that point is extended along the
                ' 140–150 segment.
                find_count_array = 20
            Case 6
                find_count_array = 20
            Case 7
                find_count_array = 105
            Case 8
                find_count_array = 105
            Case 9
                find_count_array = 105
            Case 10
                find_count_array = 105
            Case 11
                find_count_array = 105
            Case 12
                ' With 86 here the clamp holds type 11 at Row 85. The conversion places that row
                ' at 85 × 20 + 100 = 1800 degrees.
                find_count_array = 86
            Case 13
                ' With 181 here type 12 is held at Row 180, which is (180 - 5) × 10 = 1750
                ' degrees, because type 12 uses 10-degree rows above zero.
                find_count_array = 181
            Case 14
                find_count_array = 95
            Case 15
                find_count_array = 77
            Case 16
                ' With 47 here type 15 is held at Row 46, which is (46 - 27) × 20 = 380 degrees.
                ' The 380–400 segment is extended for anything hotter.
                find_count_array = 47
            Case 17
                find_count_array = 81
            Case 18
                find_count_array = 93
            Case 19
                find_count_array = 92
            Case 20
                ' With 121 here type 19 is held at Row 120, which is (120 - 5) × 20 = 2300
                ' degrees.
                find_count_array = 121
            Case 21
                find_count_array = 95
            Case 22
                find_count_array = 95
            Case 23
                find_count_array = 95
            Case 24
                find_count_array = 95
            Case 25
                find_count_array = 95
            Case Else
                find_count_array = e_n
        End Select

    End Function
    ''' <summary>
    ''' Row that the conversion treats as 0 degrees for each type. Because rows start at 0, it is
    ''' also the number of rows below zero. Example, type 13: 27, so the K table's first 27 rows lie
    ''' below zero, 10 degrees apart. For type 11 the entry is 0, and the conversion treats that row
    ''' as 100 degrees.
    ''' </summary>
    Public Function pos_find_count_array(ByVal Ind As Long) As Integer
        Dim e_n As Integer
        Select Case (Ind + 1)
            Case 1
                pos_find_count_array = 20
            Case 2
                pos_find_count_array = 20
            Case 3
                pos_find_count_array = 20
            Case 4
                pos_find_count_array = 20
            Case 5
                pos_find_count_array = 5
            Case 6
                pos_find_count_array = 5
            Case 7
                pos_find_count_array = 20
            Case 8
                pos_find_count_array = 20
            Case 9
                pos_find_count_array = 20
            Case 10
                pos_find_count_array = 20
            Case 11
                pos_find_count_array = 20
            Case 12
                ' Because this entry is 0, the type 11 row is (buf_t - 100) \ 20, clamped at 0
                ' below and 85 above. Example at 1000 degrees: 900 \ 20 = 45, smal = 1000 and the
                ' factor is 0, so the result is 4.834.
                pos_find_count_array = 0
            Case 13
                pos_find_count_array = 5
            Case 14
                pos_find_count_array = 27
            Case 15
                pos_find_count_array = 27
            Case 16
                pos_find_count_array = 27
            Case 17
                ' Type 16's zero row is 21, the only entry that differs from the 5, 20 and 27 used
                ' elsewhere. That is why its start_temp_array and neg_find_count_array entries are
                ' 2100 and 22.
                pos_find_count_array = 21
            Case 18
                pos_find_count_array = 5
            Case 19
                pos_find_count_array = 27
            Case 20
                pos_find_count_array = 5
            Case 21
                pos_find_count_array = 27
            Case 22
                pos_find_count_array = 27
            Case 23
                pos_find_count_array = 27
            Case 24
                pos_find_count_array = 27
            Case 25
                pos_find_count_array = 27
            Case Else
                pos_find_count_array = e_n
        End Select
    End Function
    
    ''' <summary>
    ''' Maps signal type 0–24 to its table. The same type index also selects pos_find_count_array,
    ''' find_count_array, start_temp_array and the other per-type arrays, so a new type needs a
    ''' matching entry in each of them. Type 0 reads the pt100 table times 10, and types 1 and 6–10
    ''' read it unchanged. Types 13 and 20–24 all read the K table. Any other Ind returns 0, and so
    ''' does any j outside the chosen table.
    ''' </summary>
    Public Function out_look_table_value_progarm(ByVal Ind As Long, ByVal j As Long) As Long
        ' The branches test Ind in order from 0 to 24, and each type maps to exactly one table.
        ' Every interpolation calls this function three times with two distinct rows. The tables
        ' are constants, so repeated calls with the same row return the same value.
        If Ind = 0 Then
            ' The × 10 applies only to type 0. For any temperature type 0 returns ten times what
            ' type 1 returns, because both types share every per-type entry except
            ' zero_out_value_array.
            out_look_table_value_progarm = pt100_resistor_array(j) * 10
        ElseIf Ind = 1 Then
            ' Types 1 and 6–10 read the same table and share pos_find_count_array 20,
            ' find_count_array 105, start_temp_array 2000 and the 10-degree spacing. The
            ' conversion therefore gives identical results for all six.
            out_look_table_value_progarm = pt100_resistor_array(j) * 1

        ElseIf Ind = 2 Then
            out_look_table_value_progarm = ba1_resistor_array(j)
        ElseIf Ind = 3 Then
            out_look_table_value_progarm = ba2_resistor_array(j)
        ElseIf Ind = 4 Then
            out_look_table_value_progarm = cu50_resistor_array(j)
        ElseIf Ind = 5 Then
            out_look_table_value_progarm = cu53_resistor_array(j)

        ElseIf Ind = 6 Then
            out_look_table_value_progarm = pt100_resistor_array(j)
        ElseIf Ind = 7 Then
            out_look_table_value_progarm = pt100_resistor_array(j)
        ElseIf Ind = 8 Then
            out_look_table_value_progarm = pt100_resistor_array(j)
        ElseIf Ind = 9 Then
            out_look_table_value_progarm = pt100_resistor_array(j)
        ElseIf Ind = 10 Then
            out_look_table_value_progarm = pt100_resistor_array(j)

        ElseIf Ind = 11 Then
            ' Type 11 is the only thermocouple type whose row at pos_find_count_array holds a
            ' nonzero value, 33. The conversion adds a 100-degree offset to its row temperatures.
            out_look_table_value_progarm = tc_b_array(j)
        ElseIf Ind = 12 Then
            out_look_table_value_progarm = tc_s_array(j)
        ElseIf Ind = 13 Then
            ' Types 13 and 20–24 share this table and every per-type entry: pos_find_count_array
            ' 27, find_count_array 95, start_temp_array 2700 and spacing 20. Any pair of
            ' temperatures therefore gives the same result for all six.
            out_look_table_value_progarm = tc_k_array(j)
        ElseIf Ind = 14 Then
            out_look_table_value_progarm = tc_e_array(j)
        ElseIf Ind = 15 Then
            out_look_table_value_progarm = tc_t_array(j)
        ElseIf Ind = 16 Then
            out_look_table_value_progarm = tc_j_array(j)
        ElseIf Ind = 17 Then
            out_look_table_value_progarm = tc_r_array(j)
        ElseIf Ind = 18 Then
            out_look_table_value_progarm = tc_n_array(j)
        ElseIf Ind = 19 Then
            out_look_table_value_progarm = tc_c_array(j)
        ElseIf Ind = 20 Then
            out_look_table_value_progarm = tc_k_array(j)
        ElseIf Ind = 21 Then
            out_look_table_value_progarm = tc_k_array(j)
        ElseIf Ind = 22 Then
            out_look_table_value_progarm = tc_k_array(j)
        ElseIf Ind = 23 Then
            out_look_table_value_progarm = tc_k_array(j)
        ElseIf Ind = 24 Then
            out_look_table_value_progarm = tc_k_array(j)
        Else
            ' Any type outside 0–24 reads 0 for every row, so each interpolation built from these
            ' reads is 0. For a Byte signal type that covers 25 to 255, and the conversion then
            ' returns 0.
            out_look_table_value_progarm = 0
        End If
    End Function

    ''' <summary>
    ''' Turns a temperature into the expected sensor signal for signal type buffer_signal_type. The
    ''' type runs 0 to 24 and is the same index used by every per-type array in this module. buf_t
    ''' is the measured-point temperature. buf_col_t is the cold-junction temperature and is read
    ''' only for types 12 and above. Resistance types 0–10 return the interpolated table value
    ''' divided by 100. Thermocouple types 11–24 return it divided by 1000, and types 12–24 first
    ''' have the cold-junction value subtracted.
    ''' </summary>
    Public Function cal_temp_change_r_mv(ByVal buffer_signal_type As Byte, ByVal buf_t As Double, ByVal buf_col_t As Double) As Double '将缓冲区的电阻值或者电压值转换为温度

        ' A VB.NET Dim list with a single As clause gives every name in it that type, so Cur_T,
        ' Cur_col_T and Buf_T_More are all Single. Likewise Row and Row_col are both Long, and
        ' Temp_up_mv and Temp_col_mv are both Single.
        Dim Cur_T, Cur_col_T, Buf_T_More As Single      ' 连续变量
        ' Row and Row_col are used as table indexes, and Row + 1 selects the upper end of each
        ' interpolation segment.
        Dim Row, Row_col As Long             '离散变量    必须定义为LONG
        ' Both variables hold values in table units, hundredths or thousandths. Being Single, they
        ' keep about seven significant digits, and that precision carries into the returned Double
        ' because the final division is done on the Single.
        Dim Temp_up_mv, Temp_col_mv As Single      '电压的变量
        ' smal holds whole degrees: the row temperature relative to the zero row, plus 100 for
        ' type 11. After the measured value is computed, it is overwritten for the cold-junction
        ' row.
        Dim smal As Long
        ' Row spacing in degrees for the part of each table at or above the zero row. The part
        ' below zero is always handled with a spacing of 10.
        Dim min_buf As Integer
        ' Type 12 joins the 10-degree group, so its table rows above zero are 10 degrees apart.
        ' Type 11 and types 13–24 use 20-degree rows above zero.
        If (buffer_signal_type < 11 Or buffer_signal_type = 12) Then        'AD7142
            min_buf = 10
        Else                                   'MAX6675
            min_buf = 20
        End If

        ' Cur_T is Single, so buf_t is narrowed here. This implicit Double-to-Single conversion
        ' compiles only with Option Strict Off, and the same holds for the Single results later
        ' assigned to the Long Row and Row_col.
        Cur_T = buf_t
        ' Type 11 always takes this branch, even for a negative buf_t, because its offset and
        ' clamp below keep the row index at 0 or above.
        If (Cur_T >= 0 Or buffer_signal_type = 11) Then    'b型的情况
            ' Buf_T_More is only used to pick the row. The interpolation factor further down still
            ' uses the unclamped Cur_T.
            Buf_T_More = Cur_T
            If (buffer_signal_type = 11) Then
                ' The code treats row 0 of the type 11 table as 100 degrees, so 100 is taken off
                ' before dividing by the 20-degree row spacing. Any temperature below 100,
                ' including a negative buf_t, clamps to row 0.
                Buf_T_More = Cur_T - 100
                If (Buf_T_More < 0) Then
                    Buf_T_More = 0
                End If
            End If
            ' The `\` operator first rounds a Single to the nearest whole number (ties to even),
            ' then divides and truncates toward zero. Example, type 1 at 25 degrees: 20 + 25 \ 10
            ' = row 22. A value such as 39.6 rounds to 40 and lands on row 24. The factor computed
            ' later is then -0.04, so the result comes from the row 24 segment extended back by a
            ' small step.
            Row = pos_find_count_array(buffer_signal_type) + Buf_T_More \ min_buf

            ' Keeps Row + 1 inside the table. Every table holds find_count_array + 1 rows, so the
            ' highest Row that still has a next row is find_count_array - 1. Above that point Row
            ' stays on the last segment and the factor passes 1, so the value is extended along
            ' that segment. Example, type 0: Row is held at 104 (840 degrees), the factor is
            ' exactly 1 at 850, and it exceeds 1 above 850.
            If (Row > find_count_array(buffer_signal_type) - 2) Then
                ' The assignment only lowers Row or leaves it unchanged, because Row equal to
                ' find_count_array - 1 also passes the test. Example, type 14 at 1100: Row = 27 +
                ' 55 = 82 becomes 76, smal = 980, and the factor (1100 - 980) / 20 = 6 extends the
                ' last segment.
                Row = find_count_array(buffer_signal_type) - 1
            End If
            ' smal is the temperature of Row measured from the zero row: (Row -
            ' pos_find_count_array) × row spacing. Example, type 1 at 25 degrees: (22 - 20) × 10 =
            ' 20, so the factor below is (25 - 20) / 10 = 0.5.
            smal = (Row - pos_find_count_array(buffer_signal_type)) * min_buf
            ' Only type 11 needs its own formula here, because its row temperatures carry the
            ' 100-degree offset. Every other type measures smal from its zero row directly.
            If (buffer_signal_type = 11) Then

                ' At or below 45 degrees, a type 11 signal is returned as 0. Between 45 and 100
                ' the row stays at 0 and the factor (Cur_T - 100) / 20 is negative, so the value
                ' is taken below row 0 along the first segment.
                If (Cur_T > 45) Then
                    ' Adds back the 100 degrees removed above, so smal is the absolute temperature
                    ' of Row. Example at 250 degrees: Buf_T_More = 150, Row = 150 \ 20 = 7, smal =
                    ' 7 × 20 + 100 = 240.
                    smal = smal + 100
                    ' Linear interpolation between Row and Row + 1. Example at 250 degrees: 267 +
                    ' (317 - 267) × (250 - 240) / 20 = 292, returned below as 0.292.
                    Temp_up_mv = out_look_table_value_progarm(buffer_signal_type, Row) + (out_look_table_value_progarm(buffer_signal_type, Row + 1) - out_look_table_value_progarm(buffer_signal_type, Row)) * (Cur_T - smal) / min_buf
                Else
                    ' Type 11 has no cold-junction step, so this 0 leaves as 0 / 1000 = 0.
                    Temp_up_mv = 0
                End If
            Else

                ' Same interpolation for every type except 11. Example, type 1 at 25 degrees:
                ' 10779 + (11167 - 10779) × (25 - 20) / 10 = 10973, returned as 109.73. Type 0
                ' reads the same rows times 10 and returns 1097.3.
                Temp_up_mv = out_look_table_value_progarm(buffer_signal_type, Row) + (out_look_table_value_progarm(buffer_signal_type, Row + 1) _
                - out_look_table_value_progarm(buffer_signal_type, Row)) * (Cur_T - smal) / min_buf

            End If
            ' Types below 12 return here without reading buf_col_t, so no cold-junction value is
            ' subtracted for them.
            If (buffer_signal_type < 12) Then                 '单通道的情况
                If (buffer_signal_type < 11) Then
                    ' Resistance tables hold hundredths, so dividing by 100 gives the returned
                    ' value.
                    cal_temp_change_r_mv = Temp_up_mv / 100
                Else
                    ' Thermocouple tables hold thousandths, so dividing by 1000 gives the
                    ' millivolt result. Type 11 returns it as it stands.
                    cal_temp_change_r_mv = Temp_up_mv / 1000

                End If

            Else
                ' Only types 12–24 reach this point. The expected signal is the measured-point
                ' value minus the value the same table gives at the cold-junction temperature.
                Cur_col_T = buf_col_t
                ' A cold-junction temperature of exactly 0 takes this branch and lands on the zero
                ' row with factor 0. Every table for types 12–24 holds 0 there, so nothing is
                ' subtracted.
                If (Cur_col_T >= 0 Or buffer_signal_type = 11) Then    'b型的情况
                    Buf_T_More = Cur_col_T
                    If (buffer_signal_type = 11) Then
                        Buf_T_More = Cur_col_T - 100
                        If (Buf_T_More < 0) Then
                            Buf_T_More = 0
                        End If
                    End If
                    ' Same row choice as for the measured temperature, now driven by buf_col_t.
                    ' The same rounding and truncation of `\` apply.
                    Row_col = pos_find_count_array(buffer_signal_type) + Buf_T_More \ min_buf


                    ' Same upper clamp as for Row, keeping Row_col + 1 inside the table.
                    If (Row_col > find_count_array(buffer_signal_type) - 2) Then
                        Row_col = find_count_array(buffer_signal_type) - 1
                    End If
                    ' For types 12 and up this is the cold row's temperature relative to 0
                    ' degrees. Example, type 17 with buf_col_t = 25: Row_col = 5 + 25 \ 20 = 6, so
                    ' smal = 20 and the factor is (25 - 20) / 20 = 0.25.
                    smal = (Row_col - pos_find_count_array(buffer_signal_type)) * min_buf
                    If (buffer_signal_type = 11) Then
                        smal = smal + 100
                    End If

                    ' Cold-junction value interpolated in the same table and the same units as
                    ' Temp_up_mv, so the two can be subtracted directly.
                    Temp_col_mv = out_look_table_value_progarm(buffer_signal_type, Row_col) + (out_look_table_value_progarm(buffer_signal_type, Row_col + 1) _
                    - out_look_table_value_progarm(buffer_signal_type, Row_col)) * (Cur_col_T - smal) / min_buf

                    ' The returned thermocouple signal is the measured-point value minus the
                    ' cold-junction value from the same table. Example, type 13 with buf_t = 100
                    ' and buf_col_t = 25: the hot row is 27 + 100 \ 20 = 32, which gives 4096. The
                    ' cold row is 28, which gives 798 + (1612 - 798) × 5 / 20 = 1001.5. The result
                    ' is (4096 - 1001.5) / 1000 = 3.0945.
                    Temp_up_mv = Temp_up_mv - Temp_col_mv


                    ' Types 12–24 all hold thousandths, so the difference is divided by 1000.
                    ' Example, type 17 with buf_t = 100 and buf_col_t = 25: (647 - 141.25) / 1000
                    ' = 0.50575.
                    cal_temp_change_r_mv = Temp_up_mv / 1000
                Else
                    ' Negative cold-junction temperature. Rows below the zero row are 10 degrees
                    ' apart for every type, so this uses a fixed spacing of 10 instead of min_buf.
                    ' As with Row in the negative measured branch, Int rounds the quotient down.
                    Row_col = pos_find_count_array(buffer_signal_type) + Int(Cur_col_T / 10)
                    If (Row_col = find_count_array(buffer_signal_type)) Then
                        Row_col = find_count_array(buffer_signal_type) - 1
                    End If
                    ' Below the first table row, Row_col is held at 0. The factor then goes
                    ' negative and the value is extended below row 0.
                    If (Row_col < 0) Then
                        Row_col = 0

                    End If
                    ' Temperature of Row_col relative to the zero row, which is zero or negative
                    ' in this branch.
                    smal = (Row_col - pos_find_count_array(buffer_signal_type)) * 10
                    ' Example, type 13 with buf_col_t = -5: Int(-0.5) = -1, so Row_col is
                    ' 26, smal = -10 and the factor is 0.5. The value is -392 + (0 - (-392)) × 0.5
                    ' = -196, and the result is (Temp_up_mv + 196) / 1000.
                    Temp_col_mv = out_look_table_value_progarm(buffer_signal_type, Row_col) + (out_look_table_value_progarm(buffer_signal_type, Row_col + 1) _
                    - out_look_table_value_progarm(buffer_signal_type, Row_col)) * (Cur_col_T - smal) / 10

                    ' Example, type 12 with buf_t = 1000 and buf_col_t = -10: the measured value
                    ' is 9587 and the cold value, from row 4 with factor 0, is -53. The difference
                    ' is 9640, returned as 9.64.
                    Temp_up_mv = Temp_up_mv - Temp_col_mv

                    cal_temp_change_r_mv = Temp_up_mv / 1000
                End If
            End If

        Else                                  '不是b型的情况
            ' Negative measured temperature for any type except 11. Rows below the zero row are 10
            ' degrees apart for every type, so the spacing here is a fixed 10 and not min_buf. Int
            ' rounds the quotient down, so -25 gives -3 and -5 gives -1.
            Row = pos_find_count_array(buffer_signal_type) + Int(Cur_T / 10)

            ' Below the first table row, Row is held at 0. The factor then becomes negative and
            ' the first segment is extended downward.
            If (Row < 0) Then
                ' Example, type 13 at -300 degrees: Row = 27 + Int(-30) = -3 is raised to 0. The
                ' factor (-300 - 0 + 270) / 10 = -3 gives -6458 + 17 × -3 = -6509, three row spans
                ' below the first table value.
                Row = 0
            End If
            ' Interpolates with the row temperature written as 10 × Row - start_temp_array / 10.
            ' For every type that reaches this branch, start_temp_array is 100 ×
            ' pos_find_count_array, so this equals 10 × (Row - pos_find_count_array), the same row
            ' temperature the positive branch calls smal. Example, type 13 at -5 degrees: Row =
            ' 26, factor (-5 - 260 + 270) / 10 = 0.5, value -392 + (0 - (-392)) × 0.5 = -196.
            ' Example, type 1 at -5 degrees: Row = 19, factor 0.5, value 9609 + 391 × 0.5 =
            ' 9804.5, returned as 98.045. At -25 with type 13, Row is 24, whose row temperature is
            ' -30, and the factor is 0.5.
            Temp_up_mv = out_look_table_value_progarm(buffer_signal_type, Row) + (out_look_table_value_progarm(buffer_signal_type, Row + 1) _
                - out_look_table_value_progarm(buffer_signal_type, Row)) * (Cur_T - 10 * Row + start_temp_array(buffer_signal_type) / 10) / 10
            ' Resistance types return here. Thermocouple types go on to the cold-junction
            ' subtraction, with the same rules as in the positive branch.
            If (buffer_signal_type < 11) Then
                ' Example, type 5 at -25 degrees: Row = 5 + Int(-2.5) = 2 and the factor is (-25 -
                ' 20 + 50) / 10 = 0.5. The value is 4624 + 226 × 0.5 = 4737, returned as 47.37.
                cal_temp_change_r_mv = Temp_up_mv / 100
            Else
                ' Same cold-junction handling as in the positive branch: a positive buf_col_t uses
                ' rows min_buf apart, and a negative one uses 10-degree rows.
                Cur_col_T = buf_col_t
                If (Cur_col_T >= 0 Or buffer_signal_type = 11) Then    'b型的情况
                    Buf_T_More = Cur_col_T
                    If (buffer_signal_type = 11) Then
                        Buf_T_More = Cur_col_T - 100
                        If (Buf_T_More < 0) Then
                            Buf_T_More = 0
                        End If
                    End If
                    Row_col = pos_find_count_array(buffer_signal_type) + Buf_T_More \ min_buf

                    If (Row_col > find_count_array(buffer_signal_type) - 2) Then
                        Row_col = find_count_array(buffer_signal_type) - 1
                    End If

                    smal = (Row_col - pos_find_count_array(buffer_signal_type)) * min_buf
                    If (buffer_signal_type = 11) Then
                        smal = smal + 100
                    End If
                    ' Example, type 16 with buf_col_t = 20: Row_col = 21 + 20 \ 20 = 22 and smal =
                    ' 20. The factor is 0, so the cold value is row 22's 1019.
                    Temp_col_mv = out_look_table_value_progarm(buffer_signal_type, Row_col) + (out_look_table_value_progarm(buffer_signal_type, Row_col + 1) _
                    - out_look_table_value_progarm(buffer_signal_type, Row_col)) * (Cur_col_T - smal) / min_buf

                    ' Example, type 13 with buf_t = -5 and buf_col_t = 25: (-196 - 1001.5) / 1000
                    ' = -1.1975.
                    Temp_up_mv = Temp_up_mv - Temp_col_mv


                    ' Example, type 16 with buf_t = -210 and buf_col_t = 20: the measured value
                    ' -8095 minus the cold value 1019 gives -9114, returned as -9.114.
                    cal_temp_change_r_mv = Temp_up_mv / 1000
                Else
                    ' Same negative cold-junction row choice as in the positive branch.
                    Row_col = pos_find_count_array(buffer_signal_type) + Int(Cur_col_T / 10)
                    If (Row_col = find_count_array(buffer_signal_type)) Then
                        Row_col = find_count_array(buffer_signal_type) - 1
                    End If
                    If (Row_col < 0) Then
                        Row_col = 0
                    End If

                    ' Example, type 15 with buf_col_t = -20: Row_col = 27 + Int(-2) = 25 and smal
                    ' = (25 - 27) × 10 = -20. The factor below is therefore 0, and the cold value
                    ' is row 25's -757.
                    smal = (Row_col - pos_find_count_array(buffer_signal_type)) * 10
                    Temp_col_mv = out_look_table_value_progarm(buffer_signal_type, Row_col) + (out_look_table_value_progarm(buffer_signal_type, Row_col + 1) _
                    - out_look_table_value_progarm(buffer_signal_type, Row_col)) * (Cur_col_T - smal) / 10


                    ' For type 15 with buf_t = -200 and buf_col_t = -20, the measured value is
                    ' -5603 from row 7 with factor 0. Subtracting the cold value -757 gives -4846.
                    Temp_up_mv = Temp_up_mv - Temp_col_mv

                    ' -4846 / 1000 = -4.846. Both temperatures are negative, so both lookups used
                    ' 10-degree rows.
                    cal_temp_change_r_mv = Temp_up_mv / 1000
                End If
            End If
        End If

    End Function

End Module
