Partial Public Class Audit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Used only as the column index, 10, of the target flow rate on each meter's gamma row.
    ''' Changing the value moves the column that is read.
    ''' </summary>
    Private Const iWAIT_TEXT_INPUT As Integer = 10
    ''' <summary>
    ''' Upper index of the Delta P control arrays. Index 0 is never used.
    ''' </summary>
    Private Const iDEL_P_ARRAYS As Integer = 14



    ''' <summary>
    ''' Fills the form from the stored audit lines, reading each value from a fixed row and CSV
    ''' column of Gs_Audit_File_Line. Gs_Audit_File_Line and every control array must be filled
    ''' before this runs. The highest row read is Temp + 94 = 103 (the notes), so at least 104 lines
    ''' must be present or the indexing throws. Rows and columns are positional: inserting a row in
    ''' the file shifts every read below it.
    ''' </summary>
    Sub Populate_Ver_3()

        Dim i As Integer
        Dim s2 As String
        Dim bRetVal As Boolean


        'changed 4-18-14 to us csv file as source 
        Label_Title.Text = Get_CSV_Member(Gs_Audit_File_Line(0), 1) 'Date Short
        TextBox_Audit_By.Text = Get_CSV_Member(Gs_Audit_File_Line(5), 2) 'Auditor's name 
        Label_Date.Text = Get_CSV_Member(Gs_Audit_File_Line(5), 4) 'Time of Audit
        ' Drops the last character and then the first one, whatever they are. Example: a
        ' 10-character field becomes 8. The field must hold at least one character, or
        ' Strings.Left gets a length of -1 and throws.
        Label_Date.Text = Strings.Left(Label_Date.Text, Len(Label_Date.Text) - 1) ' Account for \r
        Label_Date.Text = Strings.Right(Label_Date.Text, Len(Label_Date.Text) - 1) ' Account for \n
        Label_Console_Name.Text = Get_CSV_Member(Gs_Audit_File_Line(3), 2) 'console name
        ' CType on a String accepts "True" or "False" or a number, where nonzero gives True. Any
        ' other text throws InvalidCastException. When the flag is False the final-console
        ' controls keep whatever visibility they already had.
        bRetVal = CType(Get_CSV_Member(Gs_Audit_File_Line(6), 2), Boolean)  'Sometimes DGM data is at devation so it is not written to the audit_temp_23_8-28.csv
        If bRetVal Then
            TextBox_Final.Visible = True
            Label_Final2.Visible = True

            Label_Final2.Text = Get_CSV_Member(Gs_Audit_File_Line(6), 5) ' Final Console 
            ' Same trimming as the date: the last character and then the first are removed, so an
            ' empty field throws here too.
            Label_Final2.Text = Strings.Left(Label_Final2.Text, Len(Label_Final2.Text) - 1) ' Account for \r
            Label_Final2.Text = Strings.Right(Label_Final2.Text, Len(Label_Final2.Text) - 1) ' Account for \n
        End If
        'Row 2 values 1_B1 TC Ave, Temp1 TC, Vol 2 Test 1, DGM performance 
        'Col C arrat = {"","1_B1", "1_B2", "1_B3"}, 

        'Populate Row 3 
        'Col C
        'Col A              =            B                    C       D   E  F   G    H
        '0Date<sort>^ , 1  A.Audit^ , 2ConsoleLabel , 3Name , SN:302^, 4 Tank Capacity, 5 (326 Lbs)\r\n
        'ROW = 3 COL A - H
        'Name , SN:302^,  
        'Row = 4 col A - H
        'Tank Capacity, 
        '5 (326 Lbs)\r\n
        'row = 5 : A                      B    C                         D         E     F          G as row and COL
        'Zero_Value Verification^, ZVV, Audit DateAndTime, 11/5/15 10:45AM\r\n

        'row 7
        'Col A                   B    C                          D         E     F          G
        '2Test Volume (Cubic_Ft)^ , TV, Audit_Temperature(F), 78^ , T Factor<GammaR>, Gauge_Press PSIG^ , VAC Factor<Vf>, in_Hg\r\n
        'Audit Term Max ,4 as row and Col 

        Dim Temp As Integer

        'Fnd column location
        '1_B1 TC ave row 11

        TextBox_TC_Var_Max.Text = Get_CSV_Member(Gs_Audit_File_Line(11), 4) ' TC Var Max Value for 1,2,3
        ' ixxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxx

        ' ixxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxx
        'Populate Array = TextBox_TC_1_Ref(),Label_TC_1_Max(), and Label_TC_1_Con(),Label_TC_1_Min, Label_TC_1_Result
        'Populate Array = TextBox_TC_2_Ref(),Label_TC_2_Max(), and Label_TC_2_Con(),Label_TC_2_Min, Label_TC_2_Result
        For i = 1 To 8

            ' TC 1 reads rows 13 to 20 (12 + i) and TC 2 reads rows 26 to 33 (25 + i), columns 4
            ' to 8. Both array sets are indexed from 1 and need index 8.
            TextBox_TC_1_Ref(i).Text = Get_CSV_Member(Gs_Audit_File_Line(12 + i), 4) '7.5F \r/n
            Label_TC_1_Max(i).Text = Get_CSV_Member(Gs_Audit_File_Line(12 + i), 5) '-0.6F
            Label_TC_1_Con(i).Text = Get_CSV_Member(Gs_Audit_File_Line(12 + i), 6) 'Y
            Label_TC_1_Min(i).Text = Get_CSV_Member(Gs_Audit_File_Line(12 + i), 7) ' V
            Label_TC_1_Result(i).Text = Get_CSV_Member(Gs_Audit_File_Line(12 + i), 8) ' 1.1F /r/n

            TextBox_TC_2_Ref(i).Text = Get_CSV_Member(Gs_Audit_File_Line(25 + i), 4) '7.5F \r/n
            Label_TC_2_Max(i).Text = Get_CSV_Member(Gs_Audit_File_Line(25 + i), 5) '-0.6F
            Label_TC_2_Con(i).Text = Get_CSV_Member(Gs_Audit_File_Line(25 + i), 6) 'Y
            Label_TC_2_Min(i).Text = Get_CSV_Member(Gs_Audit_File_Line(25 + i), 7) ' V
            Label_TC_2_Result(i).Text = Get_CSV_Member(Gs_Audit_File_Line(25 + i), 8) ' 1.1F /r/n

        Next i

        'ixxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxx
        'Populate TextBox_Del_P_Ref(1...8),Label_Del_P_Max(1...8),Label_Del_P_Con(1...8),Label_Del_P_Min(1...8), Label_Del_P_Result(1...8)

        '36 row^,Delta_P Ref: Criteria <3% or 1.0H20"> ,PSI^,.4^,3% or 1.0H20"^,Y^, V^ ,.41^
        'Row 36
        'COL A = 0, B = 1, C = 2 , D = 3 , E = 4, F = 5, G = 6, H = 7, J = 8 
        TextBox_Del_P_Var_Max.Text = Get_CSV_Member(Gs_Audit_File_Line(36), 4) 'Delta P Ref: Criteria <3% or 1.0$)
        ' The unit shown is the text inside the parentheses of column 3 on row 36.
        Label_Delta_P_Unit2.Text = Get_Str_Inside_Paren(Get_CSV_Member(Gs_Audit_File_Line(36), 3))

        ' Rows 39 to 45 (38 + i) fill indexes 1 to 7 of the Delta P arrays.
        For i = 1 To 7

            TextBox_Del_P_Ref(i).Text = Get_CSV_Member(Gs_Audit_File_Line(38 + i), 4) '.4 N\R/N
            Label_Del_P_Max(i).Text = Get_CSV_Member(Gs_Audit_File_Line(38 + i), 5) '3% or 1.0H20"
            Label_Del_P_Con(i).Text = Get_CSV_Member(Gs_Audit_File_Line(38 + i), 6) ' Y
            Label_Del_P_Min(i).Text = Get_CSV_Member(Gs_Audit_File_Line(38 + i), 7) 'V
            Label_Del_P_Result(i).Text = Get_CSV_Member(Gs_Audit_File_Line(38 + i), 8) '.41

        Next i

        ' This loop reads 39 + i, one row further on than the loop above. So i = 7 reads row 45, i
        ' = 8 reads row 47, and row 46 is never read. The arrays must reach index iDEL_P_ARRAYS =
        ' 14, which is row 53.
        For i = 8 To iDEL_P_ARRAYS

            TextBox_Del_P_Ref(i).Text = Get_CSV_Member(Gs_Audit_File_Line(39 + i), 4) '.4 N\R/N

            Label_Del_P_Max(i).Text = Get_CSV_Member(Gs_Audit_File_Line(39 + i), 5) '3% or 1.0H20"
            Label_Del_P_Con(i).Text = Get_CSV_Member(Gs_Audit_File_Line(39 + i), 6) ' Y
            Label_Del_P_Min(i).Text = Get_CSV_Member(Gs_Audit_File_Line(39 + i), 7) 'V
            Label_Del_P_Result(i).Text = Get_CSV_Member(Gs_Audit_File_Line(39 + i), 8) '.41

        Next i

        'ix*****************************************************************************************************************************************
        'Baro and Vac Filling
        'ix*****************************************************************************************************************************************
        'Reset the pointer
        'Row 67
        '67^,  Barometric_Pressure(inHg^)^,In_Hg^, 1^,29.87^ 
        'col  0            1                 2       3  4 5 6 7 8 9 10
        Temp = 9
        ' Temp is 9, so this reads row 67. The barometric reference and result come from row 69
        ' (Temp + 60).
        TextBox_Baro_Max.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 58), 4) '29.87
        Label_Baro_Unit2.Text = Get_Str_Inside_Paren(Get_CSV_Member(Gs_Audit_File_Line(Temp + 58), 3)) 'In_Hg
        'Row 69
        '69^,  Current Reading(In_Hg^^)***	Y Values not log file values 
        'And column D-H
        TextBox_Baro_Ref.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 60), 4) '29.87 Manually Entered
        ' Columns 5 to 8 of row 69 hold max, con, min and result, in the same order as the other
        ' check rows.
        Label_Baro_Max.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 60), 5) 'Maybe Populated automatically
        Label_Baro_Con.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 60), 6) '** Y Values not log file values 
        Label_Baro_Min.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 60), 7) ''** Y Values not log file values'  CSV 27 Y Values not log file values 
        Label_Baro_Result.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 60), 8) '.31

        'Row 71
        'Del_H Ref: Criteria < 0.1 Absolute^,in_H2O^^^,0.1"or greater
        TextBox_Del_H_Var_Max.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 47), 4) '.4 N\R/N
        ' Temp + 47 is row 56, the Delta H limit row. Its unit is taken from the parentheses in
        ' column 3.
        Label_Delta_H_Unit2.Text = Get_Str_Inside_Paren(Get_CSV_Member(Gs_Audit_File_Line(Temp + 47), 3)) 'in_H2O

        For i = 1 To 7
            ' Rows Temp + 48 + i, which is 58 to 64 for i = 1 to 7.
            TextBox_Del_H_Ref(i).Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 48 + i), 4) '0" N\R/N
            'Populate Array = TextBox_Del_H_Ref(),Label_Del_H_Max(), and Label_Del_H_Con(),Label_Del_H_Min, Label_Del_H_Result
            Label_Del_H_Max(i).Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 48 + i), 5) '0.1"or greater
            Label_Del_H_Con(i).Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 48 + i), 6) ' Y
            Label_Del_H_Min(i).Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 48 + i), 7) ' V
            Label_Del_H_Result(i).Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 48 + i), 8) '.6

        Next i

        'ROW 76	^,	 Maximum Vacuum^,	in_Hg^ , ^	,  29.9^ ,
        '(COL 0)   (1)        (2)       (3) (4)  (5)
        'TextBox_Vac_Ref(),Label_Vac_Max(), and Label_Vac_Con(),Label_Vac_Min, Label_Vac_Result

        TextBox_Vac_Max.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 63), 4)
        ' Row Temp + 63 = 72, the same row as the maximum vacuum value just above; the unit is in
        ' the caption, column 3.
        Label_Vac_Unit2.Text = Get_Str_Inside_Paren(Get_CSV_Member(Gs_Audit_File_Line(Temp + 63), 3))

        ' Two vacuum rows, Temp + 64 + i, which are rows 74 and 75.
        For i = 1 To 2
            '77^,Horg Pumping^,in_Hg^,2.5^,0.25 Diff from Horg^,Y^, V^ N\R/N
            '(COL 0)   (1)      (2)   (3)   (4)      (5)      (6)  (7) 
            TextBox_Vac_Ref(i).Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 64 + i), 4)
            Label_Vac_Max(i).Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 64 + i), 5) '0.25 Diff from Horg^,Y^, V^ N\R
            Label_Vac_Con(i).Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 64 + i), 6) 'Y^, V^ N\R/N
            Label_Vac_Min(i).Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 64 + i), 7) 'Y^, V^ N\R/N
            Label_Vac_Result(i).Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 64 + i), 8) 'Y^, V^ N\R/N

        Next i


        'ix*****************************************************************************************************************************************
        'ix*****************************************************************************************************************************************
        'ix*****************************************************************************************************************************************
        'ix*****************************************************************************************************************************************
        'ix*****************************************************************************************************************************************
        'ix*****************************************************************************************************************************************

        'Reset the pointer
        'Set row 79^,1_B1^,SN:1133^,1.0010^,94.40571^,94.4096389706177^,94.4145904653937^,8.99350974262179^
        'GAMMAR input      'TextBox_WTM_Gamma1.Text
        'Start ACFM        Label_WTM_Start1.Text
        'End ACFM          TextBox_WTM_End1.Text
        'Total ACFM        Label_WTM_Total1.Text

        Label_1_B1.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 70), 3) '1_B1
        ' The three meter blocks are 9 rows apart, each holding four rows. Meter 1 uses rows 79 to
        ' 82, meter 2 uses 88 to 91, and meter 3 uses 97 to 100 (Temp plus 70, 79 and 88).
        TextBox_WTM_Gamma1.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 70), 4) '1.0010
        Label_RFD_Start1.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 70), 5) '94.40571
        TextBox_WTM_Start1.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 70), 6) '94.4096389706177'
        TextBox_WTM_End1.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 70), 7) '94.4096389706177'
        Label_WTM_Total1.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 70), 8) '94.4145904653937'

        'ix***************************************************************************************************************************************
        'Row 80	SN:35	 TC Ave^,Temp 1_TC (F^^),79.94825^,75.6963^,83.66911^ ,8.972813^^^ N\R/N
        'RFD_Temp1
        'TextBox_TC_Start1.Text
        'TextBox_TC_End1.Text
        'Label_WTM_TC_Avg1.Text
        Label_RFD_Temp1.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 71), 5) '79.94825
        ' Row Temp + 71 = 80 holds the temperature start, end and average for meter 1 in columns 6
        ' to 8.
        TextBox_TC_Start1.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 71), 6) '75.6963
        TextBox_TC_End1.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 71), 7) '83.66911
        Label_WTM_TC_Avg1.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 71), 8) '8.972813

        'Row 82
        '14^,Vol. 2 Test 1^,Cubic_Ft^^,2.55^^,1171328374^,N\R/N
        Label_Vol_2_Test1.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 72), 3)
        ' Row Temp + 72 = 81 holds volume, encoder and meter temperature values in columns 4 to 8.
        TextBox_Vol2Test1.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 72), 4)
        Label_Encoder_1.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 72), 5)
        Label_Encoder1.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 72), 6)
        Label_DGM_Temp1.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 72), 7)
        Label_DGM_Temp_1.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 72), 8)

        'Row 84	77.34792^, 1_B1^,0.999629^,1171328374^,   N\R/N

        Label_Calib_Gamma1.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 73), 3) '77.34792
        ' Row Temp + 73 = 82 holds the gamma values and differences in columns 3 to 8, with pass
        ' or fail in column 9.
        Label_DGM_Gamma1.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 73), 4) ' 1_B 1
        Label_Audit1_Gamma1.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 73), 5) '0.999629
        Label_Audit_Gamma1.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 73), 6) '1171328374
        Label_Gammar_Dif1.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 73), 7) '0.999629
        Label_Diff1.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 73), 8) '1171328374
        Label_DGM_Result1.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 73), 9) 'Pass Fail
        TextBox_Target_Flowrate1.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 73), 10) ''TB

        '********************* Start the second 1-B2 section
        '89^,1_B2^,SN:1135^,1.0015^,99.65528^,99.6618270698363^,99.6664306443316^,10.11162358521^
        '****************************************************************
        'GAMMAR input 'TextBox_WTM_Gamma2.Text
        'Start ACFM  'Label_WTM_Start2.Text
        'End ACFM    'TextBox_WTM_End2.Text
        'Total ACFM  'Label_WTM_Total2.Text

        Label_1_B2.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 79), 3) 'SN 1166
        ' Meter 2 block starts at row Temp + 79 = 88, with the same column layout as meter 1.
        TextBox_WTM_Gamma2.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 79), 4) '1.0015
        Label_RFD_Start2.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 79), 5) '99.65528
        TextBox_WTM_Start2.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 79), 6) '99.6618270698363'
        TextBox_WTM_End2.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 79), 7) '99.6618270698363'
        Label_WTM_Total2.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 79), 8) '99.6618270698363'

        '90  SN:1135^, 1_B2 TC Ave^,Temp 1_TC (F^^),80.46189^, 75.20557 ^,79.47863^,7.267772^^^
        '****************************************************************
        '(9) .. Label_RFD_Temp__
        '(10).. TextBox_TC_Start...
        '(11).. TextBox_TC_End..
        '(12).. Label_WTM_TC_Avg2.

        Label_RFD_Temp2.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 80), 5) 'SN 1166
        ' Row Temp + 80 = 89.
        TextBox_TC_Start2.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 80), 6) '1.0015
        TextBox_TC_End2.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 80), 7) '99.65528
        Label_WTM_TC_Avg2.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 80), 8) '99.6618270698363'

        'Row 91	15^,Vol. 2 Test 2^,Cubic_Ft^^,2.55^^,1171328374^,
        'Label Gs_Audit_File_Line(79), Column 6 
        '--------------------------
        Label_Vol_2_Test2.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 81), 3) 'Vol. 2 Test 2
        ' Row Temp + 81 = 90.
        TextBox_Vol2Test2.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 81), 4) '2.55
        Label_Encoder_2.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 81), 5) 'Encoder
        Label_Encoder2.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 81), 6) '1171328374
        Label_DGM_Temp2.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 81), 7) 'DGM Temp
        Label_DGM_Temp_2.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 81), 8)

        'Row 77.60967^,  1_B2^,1.002636^,1171328374^"
        '(9) .. Label_DGM_Temp_1...
        Label_Calib_Gamma2.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 82), 3)
        ' Row Temp + 82 = 91. The target flow rate is read from column 10, as for
        ' meter 1.
        Label_DGM_Gamma2.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 82), 4)
        Label_Audit1_Gamma2.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 82), 5)
        Label_Audit_Gamma2.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 82), 6)
        Label_Gammar_Dif2.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 82), 7)
        Label_Diff2.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 82), 8)
        Label_DGM_Result2.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 82), 9) 'Pass Fail
        TextBox_Target_Flowrate2.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 82), 10) ''TB

        '********************* Start the third 1-B3 section
        '****************************************************************
        'Row 95 1_B3^,SN:1165^,0.999415^,102.3025^,102.3091981166417^,102.3139803121516^,5.549025994598601^
        'GAMMAR input 'TextBox_WTM_Gamma3.Text
        'Start ACFM  'Label_WTM_Start3.Text
        'End ACFM    'TextBox_WTM_End3.Text
        'Total ACFM  'Label_WTM_Total3.Text

        Label_1_B3.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 88), 3) 'SN 1166
        ' Meter 3 block starts at row Temp + 88 = 97, with the same layout as meters 1 and 2.
        TextBox_WTM_Gamma3.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 88), 4) '1.0015
        Label_RFD_Start3.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 88), 5) '99.65528
        TextBox_WTM_Start3.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 88), 6) '99.6618270698363'
        TextBox_WTM_End3.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 88), 7) '99.6618270698363'
        Label_WTM_Total3.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 88), 8) '99.6618270698363'

        '97 SN:35     1_B3 TC Ave^,     Temp 3_TC (F^^),94.125^,    89.72949^, 99.22852^,4.923516^^^ 
        '****************************************************************
        '(9) .. Label_RFD_Temp__
        '(10).. TextBox_TC_Start...
        '(11).. TextBox_TC_End..
        '(12).. Label_WTM_TC_Avg2.
        Label_RFD_Temp3.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 89), 5) 'SN 1166
        ' Row Temp + 89 = 98.
        TextBox_TC_Start3.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 89), 6) '1.0015
        TextBox_TC_End3.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 89), 7) '99.65528
        Label_WTM_TC_Avg3.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 89), 8) '99.6618270698363'


        'Row 98 16^,Vol. 2 Test 3^,Cubic_Ft, 2.55^ ,  1171328374^
        Label_Vol_2_Test3.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 90), 3) 'Vol. 2 Test 2
        ' Row Temp + 90 = 99.
        TextBox_Vol2Test3.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 90), 4) '2.55
        Label_Encoder_3.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 90), 5) 'Encoder
        Label_Encoder3.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 90), 6) '1171328374
        Label_DGM_Temp3.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 90), 7) 'DGM Temp
        Label_DGM_Temp_3.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 90), 8)

        'Row 99 100.0062^,  1_B3^,1.004855^,1171328374^
        '(9) .. Label_DGM_Temp_1...
        Label_Calib_Gamma3.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 91), 3)
        ' Row Temp + 91 = 100. The notes are read three rows further on, at Temp + 94 = 103.
        Label_DGM_Gamma3.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 91), 4)
        Label_Audit1_Gamma3.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 91), 5)
        Label_Audit_Gamma3.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 91), 6)
        Label_Gammar_Dif3.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 91), 7)
        Label_Diff3.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 91), 8)
        Label_DGM_Result3.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 91), 9) 'Pass Fail
        TextBox_Target_Flowrate3.Text = Get_CSV_Member(Gs_Audit_File_Line(Temp + 91), 10) ''TB

        'Row  Audit Notes Row 100	102	^,     Failure_Text(See 7A8^	))^ 
        TextBox_Audit_Notes.Text = Extract_Audit_Notes(Gs_Audit_File_Line(Temp + 94))

        For i = 1 To Gi_Audit_File_Line_Count - 1
            If InStr(Gs_Audit_File_Line(i), "Vol.Already.Std") <> 0 Then 'Changed 10-23-14 Vol.Already.Std
                ' Takes the three characters after the first colon, one per volume. Example: "101"
                ' checks boxes 1 and 3 and leaves box 2 clear. Any character other than "1" leaves
                ' its box clear. With no colon, InStr returns 0 and the first three characters of
                ' the line are read instead.
                s2 = Mid(Gs_Audit_File_Line(i), InStr(Gs_Audit_File_Line(i), ":") + 1, 3)
                CheckBox_Vol_Already_Std_1.Checked = False
                CheckBox_Vol_Already_Std_2.Checked = False
                CheckBox_Vol_Already_Std_3.Checked = False
                If Mid(s2, 1, 1) = "1" Then CheckBox_Vol_Already_Std_1.Checked = True
                If Mid(s2, 2, 1) = "1" Then CheckBox_Vol_Already_Std_2.Checked = True
                If Mid(s2, 3, 1) = "1" Then CheckBox_Vol_Already_Std_3.Checked = True
            End If
        Next

    End Sub
#Region "ix*********************************Form Configuration Controls********************************************************"
    ''' <summary>
    ''' Clears only the read-only flag. No control is enabled or redrawn here.
    ''' </summary>
    Private Sub Button_Enable_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Enable_Edit.Click

        bRead_ONLY_Mode = False

    End Sub
    ''' <summary>
    ''' CheckedChanged is raised on unchecking as well as checking. So this runs whichever way the
    ''' ON button changes state.
    ''' </summary>
    Private Sub RadioButton_Pump_ON_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Pump_ON.CheckedChanged

        Gi_Del_H_To_Get_To = 0
        '     '*It is possible that the console can't turn on the pump so a flag is required
        b_Maximum_Vacuum_Flag = True


    End Sub
    ''' <summary>
    ''' Also raised on unchecking, so a switch between the two buttons runs both handlers. Both
    ''' handlers reset Gi_Del_H_To_Get_To to 0.
    ''' </summary>
    Private Sub RadioButton_Pump_OFF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Pump_OFF.CheckedChanged
        Gi_Del_H_To_Get_To = 0
        b_Maximum_Vacuum_Flag = False
    End Sub


#End Region

End Class
