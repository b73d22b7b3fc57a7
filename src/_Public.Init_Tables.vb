' Fills shared lookup tables with fixed numbers, and names the console-mode, method-index and
' flow-control constants as aliases of other module constants. Init_Tables writes Gf_TP_Cir row by
' row for the even counts 2 through 24. Each row n gets n ascending values on a 0 to 100 scale,
' where entry k and entry n+1-k mirror each other about 100. It then copies the lower half of each
' row into the four identical rows of Gf_TP_Cir_4x1 through Gf_TP_Cir_4x12, one array per
' half-length M. Within this module only Init_Tables sets these tables, so any read made before it
' runs sees unset elements. The constants below take their values at compile time from the names
' they alias.
Partial Module _Public

    ''' <summary>
    ''' Gf_TP_Cir must be dimensioned to at least (24, 24), and each Gf_TP_Cir_4xM to at least (4,
    ''' M). Otherwise the largest index writes throw IndexOutOfRangeException partway through and
    ''' leave the tables half filled. Odd row indexes and index 0 are never written, so they keep
    ''' whatever the arrays already held. Every value is a literal or derived from one, so a repeat
    ''' call leaves the same contents.
    ''' </summary>
    Public Sub Init_Tables()
        ' Row n holds n values. Only the first n/2 are literals; the rest are derived as 100 minus
        ' the entry at the mirrored position n+1-k. For n=2 this gives 14.6 and 100-14.6 = 85.4.
        Gf_TP_Cir(2, 1) = 14.6
        ' Each derived entry must be assigned after the literal it reads. Reading an element that
        ' has not been set yet would give the array's default value instead of the complement.
        Gf_TP_Cir(2, 2) = 100 - Gf_TP_Cir(2, 1)
        ' Row 4 traced: the literals are 6.7 and 25, then (4,3) = 100-25 = 75 and (4,4) = 100-6.7
        ' = 93.3. The row ascends 6.7, 25, 75, 93.3, and the middle pair (4,2)+(4,3) meets at 100.
        Gf_TP_Cir(4, 1) = 6.7
        Gf_TP_Cir(4, 2) = 25
        Gf_TP_Cir(4, 3) = 100 - Gf_TP_Cir(4, 2)
        Gf_TP_Cir(4, 4) = 100 - Gf_TP_Cir(4, 1)
        Gf_TP_Cir(6, 1) = 4.4
        Gf_TP_Cir(6, 2) = 14.6
        Gf_TP_Cir(6, 3) = 29.6
        ' Derived entries are written from the middle outward: (6,4) mirrors (6,3), (6,5) mirrors
        ' (6,2) and (6,6) mirrors (6,1). That gives 70.4, 85.4 and 95.6, so each k still reads a k
        ' that was set above it.
        Gf_TP_Cir(6, 4) = 100 - Gf_TP_Cir(6, 3)
        Gf_TP_Cir(6, 5) = 100 - Gf_TP_Cir(6, 2)
        Gf_TP_Cir(6, 6) = 100 - Gf_TP_Cir(6, 1)
        ' Every literal stays below 50 and the literals rise toward it, so the mirrored upper half
        ' stays above 50 and the whole row keeps ascending. A literal of 50 or more would break
        ' that order for the row.
        Gf_TP_Cir(8, 1) = 3.2
        Gf_TP_Cir(8, 2) = 10.5
        Gf_TP_Cir(8, 3) = 19.4
        Gf_TP_Cir(8, 4) = 32.3
        Gf_TP_Cir(8, 5) = 100 - Gf_TP_Cir(8, 4)
        Gf_TP_Cir(8, 6) = 100 - Gf_TP_Cir(8, 3)
        Gf_TP_Cir(8, 7) = 100 - Gf_TP_Cir(8, 2)
        Gf_TP_Cir(8, 8) = 100 - Gf_TP_Cir(8, 1)
        Gf_TP_Cir(10, 1) = 2.6
        Gf_TP_Cir(10, 2) = 8.2
        Gf_TP_Cir(10, 3) = 14.6
        Gf_TP_Cir(10, 4) = 22.6
        Gf_TP_Cir(10, 5) = 34.2
        Gf_TP_Cir(10, 6) = 100 - Gf_TP_Cir(10, 5)
        Gf_TP_Cir(10, 7) = 100 - Gf_TP_Cir(10, 4)
        Gf_TP_Cir(10, 8) = 100 - Gf_TP_Cir(10, 3)
        Gf_TP_Cir(10, 9) = 100 - Gf_TP_Cir(10, 2)
        Gf_TP_Cir(10, 10) = 100 - Gf_TP_Cir(10, 1)
        ' Row 12's last literal (12,6) = 35.6 mirrors to (12,7) = 64.4. These are the two entries
        ' nearest 50 in this row, and they sit on either side of the midpoint.
        Gf_TP_Cir(12, 1) = 2.1
        Gf_TP_Cir(12, 2) = 6.7
        Gf_TP_Cir(12, 3) = 11.8
        Gf_TP_Cir(12, 4) = 17.7
        Gf_TP_Cir(12, 5) = 25
        Gf_TP_Cir(12, 6) = 35.6
        Gf_TP_Cir(12, 7) = 100 - Gf_TP_Cir(12, 6)
        Gf_TP_Cir(12, 8) = 100 - Gf_TP_Cir(12, 5)
        Gf_TP_Cir(12, 9) = 100 - Gf_TP_Cir(12, 4)
        Gf_TP_Cir(12, 10) = 100 - Gf_TP_Cir(12, 3)
        Gf_TP_Cir(12, 11) = 100 - Gf_TP_Cir(12, 2)
        Gf_TP_Cir(12, 12) = 100 - Gf_TP_Cir(12, 1)
        Gf_TP_Cir(14, 1) = 1.8
        Gf_TP_Cir(14, 2) = 5.7
        Gf_TP_Cir(14, 3) = 9.9
        Gf_TP_Cir(14, 4) = 14.6
        Gf_TP_Cir(14, 5) = 20.1
        Gf_TP_Cir(14, 6) = 26.9
        Gf_TP_Cir(14, 7) = 36.6
        Gf_TP_Cir(14, 8) = 100 - Gf_TP_Cir(14, 7)
        Gf_TP_Cir(14, 9) = 100 - Gf_TP_Cir(14, 6)
        Gf_TP_Cir(14, 10) = 100 - Gf_TP_Cir(14, 5)
        Gf_TP_Cir(14, 11) = 100 - Gf_TP_Cir(14, 4)
        Gf_TP_Cir(14, 12) = 100 - Gf_TP_Cir(14, 3)
        Gf_TP_Cir(14, 13) = 100 - Gf_TP_Cir(14, 2)
        Gf_TP_Cir(14, 14) = 100 - Gf_TP_Cir(14, 1)
        Gf_TP_Cir(16, 1) = 1.6
        Gf_TP_Cir(16, 2) = 4.9
        Gf_TP_Cir(16, 3) = 8.5
        Gf_TP_Cir(16, 4) = 12.5
        Gf_TP_Cir(16, 5) = 16.9
        Gf_TP_Cir(16, 6) = 22
        Gf_TP_Cir(16, 7) = 28.3
        Gf_TP_Cir(16, 8) = 37.5
        Gf_TP_Cir(16, 9) = 100 - Gf_TP_Cir(16, 8)
        Gf_TP_Cir(16, 10) = 100 - Gf_TP_Cir(16, 7)
        Gf_TP_Cir(16, 11) = 100 - Gf_TP_Cir(16, 6)
        Gf_TP_Cir(16, 12) = 100 - Gf_TP_Cir(16, 5)
        Gf_TP_Cir(16, 13) = 100 - Gf_TP_Cir(16, 4)
        Gf_TP_Cir(16, 14) = 100 - Gf_TP_Cir(16, 3)
        Gf_TP_Cir(16, 15) = 100 - Gf_TP_Cir(16, 2)
        Gf_TP_Cir(16, 16) = 100 - Gf_TP_Cir(16, 1)
        Gf_TP_Cir(18, 1) = 1.4
        Gf_TP_Cir(18, 2) = 4.4
        Gf_TP_Cir(18, 3) = 7.5
        Gf_TP_Cir(18, 4) = 10.9
        Gf_TP_Cir(18, 5) = 14.6
        Gf_TP_Cir(18, 6) = 18.8
        Gf_TP_Cir(18, 7) = 23.6
        Gf_TP_Cir(18, 8) = 29.6
        Gf_TP_Cir(18, 9) = 38.2
        Gf_TP_Cir(18, 10) = 100 - Gf_TP_Cir(18, 9)
        Gf_TP_Cir(18, 11) = 100 - Gf_TP_Cir(18, 8)
        Gf_TP_Cir(18, 12) = 100 - Gf_TP_Cir(18, 7)
        Gf_TP_Cir(18, 13) = 100 - Gf_TP_Cir(18, 6)
        Gf_TP_Cir(18, 14) = 100 - Gf_TP_Cir(18, 5)
        Gf_TP_Cir(18, 15) = 100 - Gf_TP_Cir(18, 4)
        Gf_TP_Cir(18, 16) = 100 - Gf_TP_Cir(18, 3)
        Gf_TP_Cir(18, 17) = 100 - Gf_TP_Cir(18, 2)
        Gf_TP_Cir(18, 18) = 100 - Gf_TP_Cir(18, 1)
        Gf_TP_Cir(20, 1) = 1.3
        Gf_TP_Cir(20, 2) = 3.9
        Gf_TP_Cir(20, 3) = 6.7
        Gf_TP_Cir(20, 4) = 9.7
        Gf_TP_Cir(20, 5) = 12.9
        Gf_TP_Cir(20, 6) = 16.5
        Gf_TP_Cir(20, 7) = 20.4
        Gf_TP_Cir(20, 8) = 25
        Gf_TP_Cir(20, 9) = 30.6
        Gf_TP_Cir(20, 10) = 38.8
        Gf_TP_Cir(20, 11) = 100 - Gf_TP_Cir(20, 10)
        Gf_TP_Cir(20, 12) = 100 - Gf_TP_Cir(20, 9)
        Gf_TP_Cir(20, 13) = 100 - Gf_TP_Cir(20, 8)
        Gf_TP_Cir(20, 14) = 100 - Gf_TP_Cir(20, 7)
        Gf_TP_Cir(20, 15) = 100 - Gf_TP_Cir(20, 6)
        Gf_TP_Cir(20, 16) = 100 - Gf_TP_Cir(20, 5)
        Gf_TP_Cir(20, 17) = 100 - Gf_TP_Cir(20, 4)
        Gf_TP_Cir(20, 18) = 100 - Gf_TP_Cir(20, 3)
        Gf_TP_Cir(20, 19) = 100 - Gf_TP_Cir(20, 2)
        Gf_TP_Cir(20, 20) = 100 - Gf_TP_Cir(20, 1)
        Gf_TP_Cir(22, 1) = 1.1
        Gf_TP_Cir(22, 2) = 3.5
        Gf_TP_Cir(22, 3) = 6
        Gf_TP_Cir(22, 4) = 8.7
        Gf_TP_Cir(22, 5) = 11.6
        Gf_TP_Cir(22, 6) = 14.6
        Gf_TP_Cir(22, 7) = 18
        Gf_TP_Cir(22, 8) = 21.8
        Gf_TP_Cir(22, 9) = 26.2
        Gf_TP_Cir(22, 10) = 31.5
        Gf_TP_Cir(22, 11) = 39.3
        Gf_TP_Cir(22, 12) = 100 - Gf_TP_Cir(22, 11)
        Gf_TP_Cir(22, 13) = 100 - Gf_TP_Cir(22, 10)
        Gf_TP_Cir(22, 14) = 100 - Gf_TP_Cir(22, 9)
        Gf_TP_Cir(22, 15) = 100 - Gf_TP_Cir(22, 8)
        Gf_TP_Cir(22, 16) = 100 - Gf_TP_Cir(22, 7)
        Gf_TP_Cir(22, 17) = 100 - Gf_TP_Cir(22, 6)
        Gf_TP_Cir(22, 18) = 100 - Gf_TP_Cir(22, 5)
        Gf_TP_Cir(22, 19) = 100 - Gf_TP_Cir(22, 4)
        Gf_TP_Cir(22, 20) = 100 - Gf_TP_Cir(22, 3)
        Gf_TP_Cir(22, 21) = 100 - Gf_TP_Cir(22, 2)
        Gf_TP_Cir(22, 22) = 100 - Gf_TP_Cir(22, 1)
        ' Row 24 is the largest count filled. Raising that limit means enlarging Gf_TP_Cir and
        ' adding a row with the same layout: half literals, half mirrored values.
        Gf_TP_Cir(24, 1) = 1.1
        Gf_TP_Cir(24, 2) = 3.2
        Gf_TP_Cir(24, 3) = 5.5
        Gf_TP_Cir(24, 4) = 7.9
        Gf_TP_Cir(24, 5) = 10.5
        Gf_TP_Cir(24, 6) = 13.2
        Gf_TP_Cir(24, 7) = 16.1
        Gf_TP_Cir(24, 8) = 19.4
        Gf_TP_Cir(24, 9) = 23
        Gf_TP_Cir(24, 10) = 27.2
        Gf_TP_Cir(24, 11) = 32.3
        Gf_TP_Cir(24, 12) = 39.8
        Gf_TP_Cir(24, 13) = 100 - Gf_TP_Cir(24, 12)
        Gf_TP_Cir(24, 14) = 100 - Gf_TP_Cir(24, 11)
        Gf_TP_Cir(24, 15) = 100 - Gf_TP_Cir(24, 10)
        Gf_TP_Cir(24, 16) = 100 - Gf_TP_Cir(24, 9)
        Gf_TP_Cir(24, 17) = 100 - Gf_TP_Cir(24, 8)
        Gf_TP_Cir(24, 18) = 100 - Gf_TP_Cir(24, 7)
        Gf_TP_Cir(24, 19) = 100 - Gf_TP_Cir(24, 6)
        Gf_TP_Cir(24, 20) = 100 - Gf_TP_Cir(24, 5)
        Gf_TP_Cir(24, 21) = 100 - Gf_TP_Cir(24, 4)
        Gf_TP_Cir(24, 22) = 100 - Gf_TP_Cir(24, 3)
        Gf_TP_Cir(24, 23) = 100 - Gf_TP_Cir(24, 2)
        Gf_TP_Cir(24, 24) = 100 - Gf_TP_Cir(24, 1)

        ' Gf_TP_Cir_4xM holds the first M literals of Gf_TP_Cir row 2M in each of its rows 1 to 4.
        ' For example, every row of Gf_TP_Cir_4x3 is 4.4, 14.6, 29.6, as in Gf_TP_Cir(6, 1..3).
        ' Only the lower half is stored; the mirrored values above 50 are not kept here. The
        ' numbers are typed again rather than read from Gf_TP_Cir, so an edit to one table has to
        ' be repeated in the other by hand.
        Gf_TP_Cir_4x1(1, 1) = 14.6
        Gf_TP_Cir_4x1(2, 1) = 14.6
        Gf_TP_Cir_4x1(3, 1) = 14.6
        Gf_TP_Cir_4x1(4, 1) = 14.6
        ' Each line joins several statements with the colon separator. Every row of Gf_TP_Cir_4x2
        ' equals Gf_TP_Cir(4, 1..2).
        Gf_TP_Cir_4x2(1, 1) = 6.7 : Gf_TP_Cir_4x2(1, 2) = 25
        Gf_TP_Cir_4x2(2, 1) = 6.7 : Gf_TP_Cir_4x2(2, 2) = 25
        Gf_TP_Cir_4x2(3, 1) = 6.7 : Gf_TP_Cir_4x2(3, 2) = 25
        Gf_TP_Cir_4x2(4, 1) = 6.7 : Gf_TP_Cir_4x2(4, 2) = 25
        Gf_TP_Cir_4x3(1, 1) = 4.4 : Gf_TP_Cir_4x3(1, 2) = 14.6 : Gf_TP_Cir_4x3(1, 3) = 29.6
        ' Row 2's third entry, (2,3), begins the next line beside row 3, so all four rows of
        ' Gf_TP_Cir_4x3 are still fully set.
        Gf_TP_Cir_4x3(2, 1) = 4.4 : Gf_TP_Cir_4x3(2, 2) = 14.6
        Gf_TP_Cir_4x3(2, 3) = 29.6 : Gf_TP_Cir_4x3(3, 1) = 4.4 : Gf_TP_Cir_4x3(3, 2) = 14.6 : Gf_TP_Cir_4x3(3, 3) = 29.6
        Gf_TP_Cir_4x3(4, 1) = 4.4 : Gf_TP_Cir_4x3(4, 2) = 14.6 : Gf_TP_Cir_4x3(4, 3) = 29.6
        ' Matches Gf_TP_Cir(8, 1..4). Each 4xM array stops at column M, the last literal before
        ' the mirrored half of row 2M.
        Gf_TP_Cir_4x4(1, 1) = 3.2 : Gf_TP_Cir_4x4(1, 2) = 10.5 : Gf_TP_Cir_4x4(1, 3) = 19.4 : Gf_TP_Cir_4x4(1, 4) = 32.3
        Gf_TP_Cir_4x4(2, 1) = 3.2 : Gf_TP_Cir_4x4(2, 2) = 10.5 : Gf_TP_Cir_4x4(2, 3) = 19.4 : Gf_TP_Cir_4x4(2, 4) = 32.3
        Gf_TP_Cir_4x4(3, 1) = 3.2 : Gf_TP_Cir_4x4(3, 2) = 10.5 : Gf_TP_Cir_4x4(3, 3) = 19.4 : Gf_TP_Cir_4x4(3, 4) = 32.3
        Gf_TP_Cir_4x4(4, 1) = 3.2 : Gf_TP_Cir_4x4(4, 2) = 10.5 : Gf_TP_Cir_4x4(4, 3) = 19.4 : Gf_TP_Cir_4x4(4, 4) = 32.3
        Gf_TP_Cir_4x5(1, 1) = 2.6 : Gf_TP_Cir_4x5(1, 2) = 8.2 : Gf_TP_Cir_4x5(1, 3) = 14.6 : Gf_TP_Cir_4x5(1, 4) = 22.6 : Gf_TP_Cir_4x5(1, 5) = 34.2
        Gf_TP_Cir_4x5(2, 1) = 2.6 : Gf_TP_Cir_4x5(2, 2) = 8.2 : Gf_TP_Cir_4x5(2, 3) = 14.6 : Gf_TP_Cir_4x5(2, 4) = 22.6 : Gf_TP_Cir_4x5(2, 5) = 34.2
        Gf_TP_Cir_4x5(3, 1) = 2.6 : Gf_TP_Cir_4x5(3, 2) = 8.2 : Gf_TP_Cir_4x5(3, 3) = 14.6 : Gf_TP_Cir_4x5(3, 4) = 22.6 : Gf_TP_Cir_4x5(3, 5) = 34.2
        Gf_TP_Cir_4x5(4, 1) = 2.6 : Gf_TP_Cir_4x5(4, 2) = 8.2 : Gf_TP_Cir_4x5(4, 3) = 14.6 : Gf_TP_Cir_4x5(4, 4) = 22.6 : Gf_TP_Cir_4x5(4, 5) = 34.2
        Gf_TP_Cir_4x6(1, 1) = 2.1 : Gf_TP_Cir_4x6(1, 2) = 6.7 : Gf_TP_Cir_4x6(1, 3) = 11.8 : Gf_TP_Cir_4x6(1, 4) = 17.7 : Gf_TP_Cir_4x6(1, 5) = 25 : Gf_TP_Cir_4x6(1, 6) = 35.6
        Gf_TP_Cir_4x6(2, 1) = 2.1 : Gf_TP_Cir_4x6(2, 2) = 6.7 : Gf_TP_Cir_4x6(2, 3) = 11.8 : Gf_TP_Cir_4x6(2, 4) = 17.7 : Gf_TP_Cir_4x6(2, 5) = 25 : Gf_TP_Cir_4x6(2, 6) = 35.6
        Gf_TP_Cir_4x6(3, 1) = 2.1 : Gf_TP_Cir_4x6(3, 2) = 6.7 : Gf_TP_Cir_4x6(3, 3) = 11.8 : Gf_TP_Cir_4x6(3, 4) = 17.7 : Gf_TP_Cir_4x6(3, 5) = 25 : Gf_TP_Cir_4x6(3, 6) = 35.6
        Gf_TP_Cir_4x6(4, 1) = 2.1 : Gf_TP_Cir_4x6(4, 2) = 6.7 : Gf_TP_Cir_4x6(4, 3) = 11.8 : Gf_TP_Cir_4x6(4, 4) = 17.7 : Gf_TP_Cir_4x6(4, 5) = 25 : Gf_TP_Cir_4x6(4, 6) = 35.6
        Gf_TP_Cir_4x7(1, 1) = 1.8 : Gf_TP_Cir_4x7(1, 2) = 5.7 : Gf_TP_Cir_4x7(1, 3) = 9.9 : Gf_TP_Cir_4x7(1, 4) = 14.6 : Gf_TP_Cir_4x7(1, 5) = 20.1 : Gf_TP_Cir_4x7(1, 6) = 26.9 : Gf_TP_Cir_4x7(1, 7) = 36.6
        Gf_TP_Cir_4x7(2, 1) = 1.8 : Gf_TP_Cir_4x7(2, 2) = 5.7 : Gf_TP_Cir_4x7(2, 3) = 9.9 : Gf_TP_Cir_4x7(2, 4) = 14.6 : Gf_TP_Cir_4x7(2, 5) = 20.1 : Gf_TP_Cir_4x7(2, 6) = 26.9 : Gf_TP_Cir_4x7(2, 7) = 36.6
        Gf_TP_Cir_4x7(3, 1) = 1.8 : Gf_TP_Cir_4x7(3, 2) = 5.7 : Gf_TP_Cir_4x7(3, 3) = 9.9 : Gf_TP_Cir_4x7(3, 4) = 14.6 : Gf_TP_Cir_4x7(3, 5) = 20.1 : Gf_TP_Cir_4x7(3, 6) = 26.9 : Gf_TP_Cir_4x7(3, 7) = 36.6
        Gf_TP_Cir_4x7(4, 1) = 1.8 : Gf_TP_Cir_4x7(4, 2) = 5.7 : Gf_TP_Cir_4x7(4, 3) = 9.9 : Gf_TP_Cir_4x7(4, 4) = 14.6 : Gf_TP_Cir_4x7(4, 5) = 20.1 : Gf_TP_Cir_4x7(4, 6) = 26.9 : Gf_TP_Cir_4x7(4, 7) = 36.6
        Gf_TP_Cir_4x8(1, 1) = 1.6 : Gf_TP_Cir_4x8(1, 2) = 4.9 : Gf_TP_Cir_4x8(1, 3) = 8.5 : Gf_TP_Cir_4x8(1, 4) = 12.5 : Gf_TP_Cir_4x8(1, 5) = 16.9 : Gf_TP_Cir_4x8(1, 6) = 22 : Gf_TP_Cir_4x8(1, 7) = 28.3 : Gf_TP_Cir_4x8(1, 8) = 37.5
        Gf_TP_Cir_4x8(2, 1) = 1.6 : Gf_TP_Cir_4x8(2, 2) = 4.9 : Gf_TP_Cir_4x8(2, 3) = 8.5 : Gf_TP_Cir_4x8(2, 4) = 12.5 : Gf_TP_Cir_4x8(2, 5) = 16.9 : Gf_TP_Cir_4x8(2, 6) = 22 : Gf_TP_Cir_4x8(2, 7) = 28.3 : Gf_TP_Cir_4x8(2, 8) = 37.5
        Gf_TP_Cir_4x8(3, 1) = 1.6 : Gf_TP_Cir_4x8(3, 2) = 4.9 : Gf_TP_Cir_4x8(3, 3) = 8.5 : Gf_TP_Cir_4x8(3, 4) = 12.5 : Gf_TP_Cir_4x8(3, 5) = 16.9 : Gf_TP_Cir_4x8(3, 6) = 22 : Gf_TP_Cir_4x8(3, 7) = 28.3 : Gf_TP_Cir_4x8(3, 8) = 37.5
        Gf_TP_Cir_4x8(4, 1) = 1.6 : Gf_TP_Cir_4x8(4, 2) = 4.9 : Gf_TP_Cir_4x8(4, 3) = 8.5 : Gf_TP_Cir_4x8(4, 4) = 12.5 : Gf_TP_Cir_4x8(4, 5) = 16.9 : Gf_TP_Cir_4x8(4, 6) = 22 : Gf_TP_Cir_4x8(4, 7) = 28.3 : Gf_TP_Cir_4x8(4, 8) = 37.5
        Gf_TP_Cir_4x9(1, 1) = 1.4 : Gf_TP_Cir_4x9(1, 2) = 4.4 : Gf_TP_Cir_4x9(1, 3) = 7.5 : Gf_TP_Cir_4x9(1, 4) = 10.9 : Gf_TP_Cir_4x9(1, 5) = 14.6 : Gf_TP_Cir_4x9(1, 6) = 18.8 : Gf_TP_Cir_4x9(1, 7) = 23.6 : Gf_TP_Cir_4x9(1, 8) = 29.6 : Gf_TP_Cir_4x9(1, 9) = 38.2
        Gf_TP_Cir_4x9(2, 1) = 1.4 : Gf_TP_Cir_4x9(2, 2) = 4.4 : Gf_TP_Cir_4x9(2, 3) = 7.5 : Gf_TP_Cir_4x9(2, 4) = 10.9 : Gf_TP_Cir_4x9(2, 5) = 14.6 : Gf_TP_Cir_4x9(2, 6) = 18.8 : Gf_TP_Cir_4x9(2, 7) = 23.6 : Gf_TP_Cir_4x9(2, 8) = 29.6 : Gf_TP_Cir_4x9(2, 9) = 38.2
        Gf_TP_Cir_4x9(3, 1) = 1.4 : Gf_TP_Cir_4x9(3, 2) = 4.4 : Gf_TP_Cir_4x9(3, 3) = 7.5 : Gf_TP_Cir_4x9(3, 4) = 10.9 : Gf_TP_Cir_4x9(3, 5) = 14.6 : Gf_TP_Cir_4x9(3, 6) = 18.8 : Gf_TP_Cir_4x9(3, 7) = 23.6 : Gf_TP_Cir_4x9(3, 8) = 29.6 : Gf_TP_Cir_4x9(3, 9) = 38.2
        Gf_TP_Cir_4x9(4, 1) = 1.4 : Gf_TP_Cir_4x9(4, 2) = 4.4 : Gf_TP_Cir_4x9(4, 3) = 7.5 : Gf_TP_Cir_4x9(4, 4) = 10.9 : Gf_TP_Cir_4x9(4, 5) = 14.6 : Gf_TP_Cir_4x9(4, 6) = 18.8 : Gf_TP_Cir_4x9(4, 7) = 23.6 : Gf_TP_Cir_4x9(4, 8) = 29.6 : Gf_TP_Cir_4x9(4, 9) = 38.2
        ' Gf_TP_CIr_4x10 is written with a capital I. Visual Basic identifiers ignore case, so it
        ' binds to the same declaration whatever casing that uses. Its rows equal Gf_TP_Cir(20,
        ' 1..10).
        Gf_TP_CIr_4x10(1, 1) = 1.3 : Gf_TP_CIr_4x10(1, 2) = 3.9 : Gf_TP_CIr_4x10(1, 3) = 6.7 : Gf_TP_CIr_4x10(1, 4) = 9.7 : Gf_TP_CIr_4x10(1, 5) = 12.9 : Gf_TP_CIr_4x10(1, 6) = 16.5 : Gf_TP_CIr_4x10(1, 7) = 20.4 : Gf_TP_CIr_4x10(1, 8) = 25 : Gf_TP_CIr_4x10(1, 9) = 30.6 : Gf_TP_CIr_4x10(1, 10) = 38.8
        Gf_TP_CIr_4x10(2, 1) = 1.3 : Gf_TP_CIr_4x10(2, 2) = 3.9 : Gf_TP_CIr_4x10(2, 3) = 6.7 : Gf_TP_CIr_4x10(2, 4) = 9.7 : Gf_TP_CIr_4x10(2, 5) = 12.9 : Gf_TP_CIr_4x10(2, 6) = 16.5 : Gf_TP_CIr_4x10(2, 7) = 20.4 : Gf_TP_CIr_4x10(2, 8) = 25 : Gf_TP_CIr_4x10(2, 9) = 30.6 : Gf_TP_CIr_4x10(2, 10) = 38.8
        Gf_TP_CIr_4x10(3, 1) = 1.3 : Gf_TP_CIr_4x10(3, 2) = 3.9 : Gf_TP_CIr_4x10(3, 3) = 6.7 : Gf_TP_CIr_4x10(3, 4) = 9.7 : Gf_TP_CIr_4x10(3, 5) = 12.9 : Gf_TP_CIr_4x10(3, 6) = 16.5 : Gf_TP_CIr_4x10(3, 7) = 20.4 : Gf_TP_CIr_4x10(3, 8) = 25 : Gf_TP_CIr_4x10(3, 9) = 30.6 : Gf_TP_CIr_4x10(3, 10) = 38.8
        Gf_TP_CIr_4x10(4, 1) = 1.3 : Gf_TP_CIr_4x10(4, 2) = 3.9 : Gf_TP_CIr_4x10(4, 3) = 6.7 : Gf_TP_CIr_4x10(4, 4) = 9.7 : Gf_TP_CIr_4x10(4, 5) = 12.9 : Gf_TP_CIr_4x10(4, 6) = 16.5 : Gf_TP_CIr_4x10(4, 7) = 20.4 : Gf_TP_CIr_4x10(4, 8) = 25 : Gf_TP_CIr_4x10(4, 9) = 30.6 : Gf_TP_CIr_4x10(4, 10) = 38.8
        ' Matches Gf_TP_Cir(22, 1..11). Gf_TP_Cir_4x11 and Gf_TP_Cir_4x12 both start at 1.1, just
        ' as rows 22 and 24 do, and differ from their second entry on.
        Gf_TP_Cir_4x11(1, 1) = 1.1 : Gf_TP_Cir_4x11(1, 2) = 3.5 : Gf_TP_Cir_4x11(1, 3) = 6 : Gf_TP_Cir_4x11(1, 4) = 8.7 : Gf_TP_Cir_4x11(1, 5) = 11.6 : Gf_TP_Cir_4x11(1, 6) = 14.6 : Gf_TP_Cir_4x11(1, 7) = 18 : Gf_TP_Cir_4x11(1, 8) = 21.8 : Gf_TP_Cir_4x11(1, 9) = 26.2 : Gf_TP_Cir_4x11(1, 10) = 31.5 : Gf_TP_Cir_4x11(1, 11) = 39.3
        Gf_TP_Cir_4x11(2, 1) = 1.1 : Gf_TP_Cir_4x11(2, 2) = 3.5 : Gf_TP_Cir_4x11(2, 3) = 6 : Gf_TP_Cir_4x11(2, 4) = 8.7 : Gf_TP_Cir_4x11(2, 5) = 11.6 : Gf_TP_Cir_4x11(2, 6) = 14.6 : Gf_TP_Cir_4x11(2, 7) = 18 : Gf_TP_Cir_4x11(2, 8) = 21.8 : Gf_TP_Cir_4x11(2, 9) = 26.2 : Gf_TP_Cir_4x11(2, 10) = 31.5 : Gf_TP_Cir_4x11(2, 11) = 39.3
        Gf_TP_Cir_4x11(3, 1) = 1.1 : Gf_TP_Cir_4x11(3, 2) = 3.5 : Gf_TP_Cir_4x11(3, 3) = 6 : Gf_TP_Cir_4x11(3, 4) = 8.7 : Gf_TP_Cir_4x11(3, 5) = 11.6 : Gf_TP_Cir_4x11(3, 6) = 14.6 : Gf_TP_Cir_4x11(3, 7) = 18 : Gf_TP_Cir_4x11(3, 8) = 21.8 : Gf_TP_Cir_4x11(3, 9) = 26.2 : Gf_TP_Cir_4x11(3, 10) = 31.5 : Gf_TP_Cir_4x11(3, 11) = 39.3
        Gf_TP_Cir_4x11(4, 1) = 1.1 : Gf_TP_Cir_4x11(4, 2) = 3.5 : Gf_TP_Cir_4x11(4, 3) = 6 : Gf_TP_Cir_4x11(4, 4) = 8.7 : Gf_TP_Cir_4x11(4, 5) = 11.6 : Gf_TP_Cir_4x11(4, 6) = 14.6 : Gf_TP_Cir_4x11(4, 7) = 18 : Gf_TP_Cir_4x11(4, 8) = 21.8 : Gf_TP_Cir_4x11(4, 9) = 26.2 : Gf_TP_Cir_4x11(4, 10) = 31.5 : Gf_TP_Cir_4x11(4, 11) = 39.3
        ' The widest copy, matching Gf_TP_Cir(24, 1..12), and the last assignment Init_Tables
        ' makes.
        Gf_TP_Cir_4x12(1, 1) = 1.1 : Gf_TP_Cir_4x12(1, 2) = 3.2 : Gf_TP_Cir_4x12(1, 3) = 5.5 : Gf_TP_Cir_4x12(1, 4) = 7.9 : Gf_TP_Cir_4x12(1, 5) = 10.5 : Gf_TP_Cir_4x12(1, 6) = 13.2 : Gf_TP_Cir_4x12(1, 7) = 16.1 : Gf_TP_Cir_4x12(1, 8) = 19.4 : Gf_TP_Cir_4x12(1, 9) = 23 : Gf_TP_Cir_4x12(1, 10) = 27.2 : Gf_TP_Cir_4x12(1, 11) = 32.3 : Gf_TP_Cir_4x12(1, 12) = 39.8
        Gf_TP_Cir_4x12(2, 1) = 1.1 : Gf_TP_Cir_4x12(2, 2) = 3.2 : Gf_TP_Cir_4x12(2, 3) = 5.5 : Gf_TP_Cir_4x12(2, 4) = 7.9 : Gf_TP_Cir_4x12(2, 5) = 10.5 : Gf_TP_Cir_4x12(2, 6) = 13.2 : Gf_TP_Cir_4x12(2, 7) = 16.1 : Gf_TP_Cir_4x12(2, 8) = 19.4 : Gf_TP_Cir_4x12(2, 9) = 23 : Gf_TP_Cir_4x12(2, 10) = 27.2 : Gf_TP_Cir_4x12(2, 11) = 32.3 : Gf_TP_Cir_4x12(2, 12) = 39.8
        Gf_TP_Cir_4x12(3, 1) = 1.1 : Gf_TP_Cir_4x12(3, 2) = 3.2 : Gf_TP_Cir_4x12(3, 3) = 5.5 : Gf_TP_Cir_4x12(3, 4) = 7.9 : Gf_TP_Cir_4x12(3, 5) = 10.5 : Gf_TP_Cir_4x12(3, 6) = 13.2 : Gf_TP_Cir_4x12(3, 7) = 16.1 : Gf_TP_Cir_4x12(3, 8) = 19.4 : Gf_TP_Cir_4x12(3, 9) = 23 : Gf_TP_Cir_4x12(3, 10) = 27.2 : Gf_TP_Cir_4x12(3, 11) = 32.3 : Gf_TP_Cir_4x12(3, 12) = 39.8
        Gf_TP_Cir_4x12(4, 1) = 1.1 : Gf_TP_Cir_4x12(4, 2) = 3.2 : Gf_TP_Cir_4x12(4, 3) = 5.5 : Gf_TP_Cir_4x12(4, 4) = 7.9 : Gf_TP_Cir_4x12(4, 5) = 10.5 : Gf_TP_Cir_4x12(4, 6) = 13.2 : Gf_TP_Cir_4x12(4, 7) = 16.1 : Gf_TP_Cir_4x12(4, 8) = 19.4 : Gf_TP_Cir_4x12(4, 9) = 23 : Gf_TP_Cir_4x12(4, 10) = 27.2 : Gf_TP_Cir_4x12(4, 11) = 32.3 : Gf_TP_Cir_4x12(4, 12) = 39.8

    End Sub

    ' The main form's names for the console modes, its on/off steps, the profile's method entry and
    ' the flow-control tags of register 79 (thousands: 1000 auto, 2000 manual, 3000 no adjustment).
    Public Const CONST_0__OFF As Integer = 0
    ''' <summary>
    ''' Together with CONST_0__OFF, these are the literal on/off values 1 and 0; unlike the
    ''' constants below, they alias nothing.
    ''' </summary>
    Public Const CONST_1_YES As Integer = 1
    ''' <summary>
    ''' The mode names here are compile-time aliases of the Gi_MODE_* constants. Changing a
    ''' Gi_MODE_* value changes its alias, and a comparison against either name sees the same
    ''' number.
    ''' </summary>
    Public Const CONST_0_MODE_INIT As Integer = Gi_MODE_DONT_KNOW
    Public Const CONST_1_MODE_SETUP As Integer = Gi_MODE_SETUP
    Public Const CONST_4_MODE_DONE As Integer = Gi_MODE_DONE
    ''' <summary>
    ''' A test for live running must compare against Gi_Mode_Run_Live. Gi_Mode_Run_Sim, by contrast,
    ''' matches no reported mode.
    ''' </summary>
    Public Const Gi_Mode_Run_Live As Integer = Gi_MODE_SAMPLING
    Public Const Gi_Mode_Run_Paused As Integer = Gi_MODE_PAUSED
    ''' <summary>
    ''' The console reports modes 0 to 4 and no simulation mode, so no reported mode equals this.
    ''' </summary>
    Public Const Gi_Mode_Run_Sim As Integer = 5
    ''' <summary>
    ''' Index of the method entry in a profile. It is taken from PRO_EPA_METHOD, so both names
    ''' address the same slot.
    ''' </summary>
    Public Const Gi_ndx_Run_Prof_Method As Integer = PRO_EPA_METHOD
    ''' <summary>
    ''' Each name pairs an Auto part and a Manual part, each HI or LO. Both HI maps to the
    ''' no-control tag, Auto LO with Manual HI maps to the manual tag, and Auto HI with Manual LO
    ''' maps to the auto tag. Only these three pairings are named in this module.
    ''' </summary>
    Public Const Gi_Delta_H_Flow_Auto_HI_Manual_HI As Integer = Gi_FLOW_CONTROL_NO_CONTL_CODE_TAG
    Public Const Gi_Delta_H_Flow_Auto_LO_Manual_HI As Integer = Gi_FLOW_CONTROL_MANUAL_CODE_TAG
    Public Const Gi_Delta_H_Flow_Auto_HI_Manual_LO As Integer = Gi_FLOW_CONTROL_AUTO_CODE_TAG

End Module
