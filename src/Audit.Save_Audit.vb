' Save_Audit copies the audit form's readings and some shared console values into the shared grid
' s. It then turns that grid into comma-delimited text with a row number on each line, adds a line
' of checkbox flags and a version line, and appends a validation key computed from that text. The
' result is written to the chosen file. The print button cleans two input fields and asks for a
' file name. It then builds print text into the shared Gs_Str_2_Print and shows an Audit_Print
' form modally.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Drawing.Text
Partial Public Class Audit
    Inherits System.Windows.Forms.Form

#Region "Audit Save Routines"

    'Saves main audit file to disk
    Public Sub Save_Audit(ByVal sFileName As String)

        ' sTemp ends up as the whole file, while sTemp2 holds only the grid, flags and version
        ' line; only sTemp2 goes to Get_Audit_File_Key, so the validation line itself lies outside
        ' what the key covers.
        Dim sTemp As String = ""
        Dim sTemp2 As String
        Dim i As Integer
        Dim j As Integer
        Dim sTempID As String
        Dim sTempHolder As String = ""
        Dim iChars As Integer
        Dim iSpaces As Integer
        Dim sValidationString As String
        Dim sValidationKey As String
        Dim byTemp1 As Byte
        Dim byTemp2 As Byte
        Dim byTemp3 As Byte
        Dim byTemp4 As Byte
        Dim sTemp3 As String
        Dim sTemp4 As String

        sValidationKey = ""
        iChars = 0

        sTempID = ""
        ' j takes the values 1, 3, …, 15, so Mid reads eight two-character pairs from the first 16
        ' characters of Gs_ROM_ID; each pair is followed by a dash, including the last one, giving
        ' a 24-character ID with a trailing dash.
        For j = 1 To 16 Step 2
            sTempID = sTempID & Mid(Gs_ROM_ID, j, 2) & "-"
        Next j

        'NOTE:  >>>
        'Ensure iDEL_P_ARRAYS denotes the last element of the delta-p array

        'SYSTEM INFO
        Dim r As Integer

        ' s is a shared two-dimensional grid indexed as (row, column); r is the current row and
        ' only advances, and serialization later writes columns 0 to 10 of rows 0 through the last
        ' row used, so every cell written here must stay inside those bounds.
        r = 0
        ' Column 2 of the first row carries the file format number, "3".
        s(r, 0) = "--- XC-5000 Audit File --- "
        s(r, 1) = "Ver.:"
        s(r, 2) = "3"

        r = r + 1
        s(r, 0) = "CAUTION:"
        s(r, 1) = "Any changes made to this file will cause the 'File Validation String:' below to fail."

        r = r + 1
        s(r, 0) = "Console Serial #:"
        s(r, 1) = Trim(Gs_Console_Serial_Number)
        s(r, 2) = "Hardware ID:"
        s(r, 3) = sTempID

        r = r + 1
        s(r, 0) = "Console User Assigned Name:"
        s(r, 1) = Trim(Gs_User_Assigned_Console_Name)

        r = r + 1
        s(r, 0) = "Dry Gas Meter Serial #:"
        s(r, 1) = Trim(Gs_DGM_Serial_Number)

        r = r + 1
        s(r, 0) = "Audit By:"
        s(r, 1) = Trim(TextBox_Audit_By.Text)
        ' Quoting the date keeps any comma in the label text inside one field of the
        ' comma-delimited row.
        s(r, 3) = Chr(34) & Trim(Label_Date.Text) & Chr(34)

        r = r + 1
        s(r, 0) = "Audit Result:"
        ' Under Option Strict Off the Boolean Visible property is converted to the text "True" or
        ' "False", so this row records whether the final box is shown, not its text.
        s(r, 1) = TextBox_Final.Visible
        s(r, 3) = "Date/time:"
        s(r, 4) = Chr(34) & Label_Final2.Text & Chr(34)

        '-------------------------------        
        r = r + 1
        s(r, 0) = "----------------------------------------------------------------"

        ' The increment here plus the one below leaves an empty row after the separator line.
        r = r + 1
        'THERMO-COUPLE ARRAYS
        i = 1
        ' From here through the vacuum table, i = 1, and every column is an offset from it, so the
        ' table titles land in column 1 and the values in columns 3 to 7.
        r = r + 1
        s(r, i) = "Thermocouple"
        r = r + 1
        s(r, i) = "Test Point 1 of 2"
        r = r + 1
        'HEADERS
        s(r, i + 1) = "% Accepted:"
        s(r, i + 2) = TextBox_TC_Var_Max.Text
        s(r, i + 4) = "Unit:"
        s(r, i + 5) = Label_TC_Unit.Text
        r = r + 1
        ' Row_Header gets the current row and the base column; the data rows start on the
        ' following row.
        Call Row_Header(r, i)

        ' One row per channel j, each with a name at i+1 and then reference, max, con, min and
        ' result at i+2 to i+6, read from the matching control arrays at index j.
        For j = 1 To 8
            r = r + 1
            'NAMES
            If j = 1 Then s(r, i + 1) = "Stack"
            If j = 2 Then s(r, i + 1) = "Probe"
            If j = 3 Then s(r, i + 1) = "Oven"
            If j = 4 Then s(r, i + 1) = "Filter"
            If j = 5 Then s(r, i + 1) = "Exit"
            If j = 6 Then s(r, i + 1) = "Aux"
            If j = 7 Then s(r, i + 1) = "DGM"
            If j = 8 Then s(r, i + 1) = "Extra"
            'BODIES
            s(r, i + 2) = TextBox_TC_1_Ref(j).Text
            s(r, i + 3) = Label_TC_1_Max(j).Text
            s(r, i + 4) = Label_TC_1_Con(j).Text
            s(r, i + 5) = Label_TC_1_Min(j).Text
            s(r, i + 6) = Label_TC_1_Result(j).Text
        Next j

        'THERMO-COUPLE ARRAYS  #2
        r = r + 2
        s(r, i) = "Thermocouple"
        r = r + 1
        s(r, i) = "Test Point 2 of 2"
        r = r + 1
        'HEADERS
        s(r, i + 1) = "% Accepted:"
        s(r, i + 2) = TextBox_TC_Var_Max.Text
        s(r, i + 4) = "Unit:"
        s(r, i + 5) = Label_TC_Unit.Text
        r = r + 1
        Call Row_Header(r, i)

        For j = 1 To 8
            r = r + 1
            'NAMES
            If j = 1 Then s(r, i + 1) = "Stack"
            If j = 2 Then s(r, i + 1) = "Probe"
            If j = 3 Then s(r, i + 1) = "Oven"
            If j = 4 Then s(r, i + 1) = "Filter"
            If j = 5 Then s(r, i + 1) = "Exit"
            If j = 6 Then s(r, i + 1) = "Aux"
            If j = 7 Then s(r, i + 1) = "DGM"
            If j = 8 Then s(r, i + 1) = "Extra"
            'BODIES
            s(r, i + 2) = TextBox_TC_2_Ref(j).Text
            s(r, i + 3) = Label_TC_2_Max(j).Text
            s(r, i + 4) = Label_TC_2_Con(j).Text
            s(r, i + 5) = Label_TC_2_Min(j).Text
            s(r, i + 6) = Label_TC_2_Result(j).Text
        Next j

        'DELTA-P ARRAYS
        r = r + 2
        s(r, i) = "Delta-P"
        r = r + 1
        'HEADER
        s(r, i + 1) = "Accepted (" & Label_Delta_P_Unit2.Text & "):"
        s(r, i + 2) = TextBox_Del_P_Var_Max.Text
        r = r + 1

        Call Row_Header(r, i)

        ' Entries 1 and 8 first write a side heading on the current row and then advance r, so
        ' their name and values go on the next row. For example, if r becomes 40 at j = 1, "--
        ' POSITIVE Side" is on row 40 and "Zero+" with its values on row 41. Names exist only for
        ' j = 1 to 14; any higher j gets values with no name.
        For j = 1 To iDEL_P_ARRAYS
            r = r + 1
            'SIDE HEADERS
            If j = 1 Then
                s(r, i + 1) = "-- POSITIVE Side"
                r = r + 1
            End If
            If j = 8 Then
                s(r, i + 1) = "-- NEGATIVE Side"
                r = r + 1
            End If

            'POSITIVE
            If j = 1 Then s(r, i + 1) = "Zero+"
            If j = 2 Then s(r, i + 1) = "Pos.LO+"
            If j = 3 Then s(r, i + 1) = "Pos.MED+"
            If j = 4 Then s(r, i + 1) = "Pos.HI+"
            If j = 5 Then s(r, i + 1) = "Neg.LO+"
            If j = 6 Then s(r, i + 1) = "Neg.MED+"
            If j = 7 Then s(r, i + 1) = "Neg.HI+"

            'NEGATIVE
            If j = 8 Then s(r, i + 1) = "Zero-"
            If j = 9 Then s(r, i + 1) = "Pos.LO-"
            If j = 10 Then s(r, i + 1) = "Pos.MED-"
            If j = 11 Then s(r, i + 1) = "Pos.HI-"
            If j = 12 Then s(r, i + 1) = "Neg.LO-"
            If j = 13 Then s(r, i + 1) = "Neg.MED-"
            If j = 14 Then s(r, i + 1) = "Neg.HI-"

            'BODIES
            s(r, i + 2) = TextBox_Del_P_Ref(j).Text
            s(r, i + 3) = Label_Del_P_Max(j).Text
            s(r, i + 4) = Label_Del_P_Con(j).Text
            s(r, i + 5) = Label_Del_P_Min(j).Text
            s(r, i + 6) = Label_Del_P_Result(j).Text
        Next j

        'DELTA-H ARRAYS
        r = r + 2
        s(r, i) = "Delta-H"
        r = r + 1
        'HEADER
        s(r, i + 1) = "Accepted (" & Label_Delta_H_Unit2.Text & "):"
        s(r, i + 2) = TextBox_Del_H_Var_Max.Text
        r = r + 1
        Call Row_Header(r, i)

        ' The loop covers seven entries, but names are set only for j = 1 to 4, so rows 5 to 7
        ' carry values with an empty name column.
        For j = 1 To 7
            r = r + 1
            'NAMES
            If j = 1 Then s(r, i + 1) = "Zero"
            If j = 2 Then s(r, i + 1) = "LO"
            If j = 3 Then s(r, i + 1) = "MED"
            If j = 4 Then s(r, i + 1) = "HI"
            'BODIES
            s(r, i + 2) = TextBox_Del_H_Ref(j).Text
            s(r, i + 3) = Label_Del_H_Max(j).Text
            s(r, i + 4) = Label_Del_H_Con(j).Text
            s(r, i + 5) = Label_Del_H_Min(j).Text
            s(r, i + 6) = Label_Del_H_Result(j).Text
        Next j

        'VARIOUS
        'BARO
        r = r + 2
        s(r, i) = "Baro"
        r = r + 1
        s(r, i + 1) = "Accepted (" & Label_Baro_Unit2.Text & "):"
        s(r, i + 2) = TextBox_Baro_Max.Text
        r = r + 1
        Call Row_Header(r, i)
        'BODY
        r = r + 1
        ' The barometric table has a single data row and leaves the name column empty.
        s(r, i + 2) = TextBox_Baro_Ref.Text
        s(r, i + 3) = Label_Baro_Max.Text
        s(r, i + 4) = Label_Baro_Con.Text
        s(r, i + 5) = Label_Baro_Min.Text
        s(r, i + 6) = Label_Baro_Result.Text

        'VACUUM
        r = r + 2
        s(r, i) = "Vacuum"
        r = r + 1
        s(r, i + 1) = "Accepted (" & Label_Vac_Unit2.Text & "):"
        s(r, i + 2) = TextBox_Vac_Max.Text
        r = r + 1
        Call Row_Header(r, i)

        'BODY
        For j = 1 To 2
            ' Two rows, named Zero and Span, read from index 1 and 2 of the vacuum control arrays.
            r = r + 1
            'Names
            If j = 1 Then s(r, i + 1) = "Zero"
            If j = 2 Then s(r, i + 1) = "Span"
            'Body
            s(r, i + 2) = TextBox_Vac_Ref(j).Text
            s(r, i + 3) = Label_Vac_Max(j).Text
            s(r, i + 4) = Label_Vac_Con(j).Text
            s(r, i + 5) = Label_Vac_Min(j).Text
            s(r, i + 6) = Label_Vac_Result(j).Text
        Next 'BODY

        '------------DRY GAS METER START------------------

        'DGM ARRAYS
        'First DGM 
        i = 0
        ' With i reset to 0, the meter blocks use absolute columns. Each block is a title row, a
        ' heading row (Start, End, Final, Result in columns 5 to 8) and four data rows. The r + 2
        ' after each block plus the r + 2 before the next leaves three blank rows between blocks.
        r = r + 2
        s(r, 1) = "Dry Gas Meter 1 of 3"

        r = r + 1
        s(r, i + 5) = "Start"
        s(r, i + 6) = "End"
        s(r, i + 7) = "Final"
        s(r, i + 8) = "Result"
        r = r + 1

        s(r, i + 2) = Trim(Label_1_B1.Text)
        s(r, i + 3) = Trim(TextBox_WTM_Gamma1.Text)
        s(r, i + 4) = Trim(Label_RFD_Start1.Text)
        s(r, i + 5) = Trim(TextBox_WTM_Start1.Text)
        s(r, i + 6) = Trim(TextBox_WTM_End1.Text)
        s(r, i + 7) = Trim(Label_WTM_Total1.Text)

        r = r + 1
        ' The second data row has nothing in columns 2 and 3.
        s(r, i + 4) = Trim(Label_RFD_Temp1.Text)
        s(r, i + 5) = Trim(TextBox_TC_Start1.Text)
        s(r, i + 6) = Trim(TextBox_TC_End1.Text)
        s(r, i + 7) = Trim(Label_WTM_TC_Avg1.Text)

        r = r + 1
        s(r, i + 2) = Label_Vol_2_Test1.Text
        s(r, i + 3) = Trim(TextBox_Vol2Test1.Text)
        s(r, i + 4) = Trim(Label_Encoder_1.Text)
        s(r, i + 5) = Trim(Label_Encoder1.Text)
        s(r, i + 6) = Trim(Label_DGM_Temp1.Text)
        s(r, i + 7) = Trim(Label_DGM_Temp_1.Text)

        r = r + 1
        s(r, i + 2) = Trim(Label_Calib_Gamma1.Text)
        s(r, i + 3) = Trim(Label_DGM_Gamma1.Text)
        s(r, i + 4) = Trim(Label_Audit1_Gamma1.Text)
        s(r, i + 5) = Trim(Label_Audit_Gamma1.Text)
        s(r, i + 6) = Trim(Label_Gammar_Dif1.Text)
        s(r, i + 7) = Trim(Label_Diff1.Text)
        s(r, i + 8) = Trim(Label_DGM_Result1.Text)
        s(r, i + 9) = Trim(TextBox_Target_Flowrate1.Text)
        r = r + 2

        'Second DGM 
        r = r + 2
        i = 0
        s(r, 1) = "Dry Gas Meter 2 of 3"

        r = r + 1
        s(r, i + 5) = "Start"
        s(r, i + 6) = "End"
        s(r, i + 7) = "Final"
        s(r, i + 8) = "Result"
        r = r + 1

        s(r, i + 2) = Trim(Label_1_B2.Text)
        s(r, i + 3) = Trim(TextBox_WTM_Gamma2.Text)
        s(r, i + 4) = Trim(Label_RFD_Start2.Text)
        s(r, i + 5) = Trim(TextBox_WTM_Start2.Text)
        s(r, i + 6) = Trim(TextBox_WTM_End2.Text)
        s(r, i + 7) = Trim(Label_WTM_Total2.Text)

        r = r + 1
        s(r, i + 4) = Trim(Label_RFD_Temp2.Text)
        s(r, i + 5) = Trim(TextBox_TC_Start2.Text)
        s(r, i + 6) = Trim(TextBox_TC_End2.Text)
        s(r, i + 7) = Trim(Label_WTM_TC_Avg2.Text)

        r = r + 1
        s(r, i + 2) = Label_Vol_2_Test2.Text
        s(r, i + 3) = Trim(TextBox_Vol2Test2.Text)
        s(r, i + 4) = Trim(Label_Encoder_2.Text)
        s(r, i + 5) = Trim(Label_Encoder2.Text)
        s(r, i + 6) = Trim(Label_DGM_Temp2.Text)
        s(r, i + 7) = Trim(Label_DGM_Temp_2.Text)

        r = r + 1
        s(r, i + 2) = Trim(Label_Calib_Gamma2.Text)
        s(r, i + 3) = Trim(Label_DGM_Gamma2.Text)
        s(r, i + 4) = Trim(Label_Audit1_Gamma2.Text)
        s(r, i + 5) = Trim(Label_Audit_Gamma2.Text)
        s(r, i + 6) = Trim(Label_Gammar_Dif2.Text)
        s(r, i + 7) = Trim(Label_Diff2.Text)
        s(r, i + 8) = Trim(Label_DGM_Result2.Text)
        s(r, i + 9) = Trim(TextBox_Target_Flowrate2.Text)
        r = r + 2

        'Third DGM 
        r = r + 2
        i = 0
        s(r, 1) = "Dry Gas Meter 3 of 3"

        r = r + 1
        s(r, i + 5) = "Start"
        s(r, i + 6) = "End"
        s(r, i + 7) = "Final"
        s(r, i + 8) = "Result"
        r = r + 1

        s(r, i + 2) = Trim(Label_1_B3.Text)
        s(r, i + 3) = Trim(TextBox_WTM_Gamma3.Text)
        s(r, i + 4) = Trim(Label_RFD_Start3.Text)
        s(r, i + 5) = Trim(TextBox_WTM_Start3.Text)
        s(r, i + 6) = Trim(TextBox_WTM_End3.Text)
        s(r, i + 7) = Trim(Label_WTM_Total3.Text)

        r = r + 1
        s(r, i + 4) = Trim(Label_RFD_Temp3.Text)
        s(r, i + 5) = Trim(TextBox_TC_Start3.Text)
        s(r, i + 6) = Trim(TextBox_TC_End3.Text)
        s(r, i + 7) = Trim(Label_WTM_TC_Avg3.Text)

        r = r + 1
        s(r, i + 2) = Label_Vol_2_Test3.Text
        s(r, i + 3) = Trim(TextBox_Vol2Test3.Text)
        s(r, i + 4) = Trim(Label_Encoder_3.Text)
        s(r, i + 5) = Trim(Label_Encoder3.Text)
        s(r, i + 6) = Trim(Label_DGM_Temp3.Text)
        s(r, i + 7) = Trim(Label_DGM_Temp_3.Text)

        r = r + 1
        s(r, i + 2) = Trim(Label_Calib_Gamma3.Text)
        s(r, i + 3) = Trim(Label_DGM_Gamma3.Text)
        s(r, i + 4) = Trim(Label_Audit1_Gamma3.Text)
        s(r, i + 5) = Trim(Label_Audit_Gamma3.Text)
        s(r, i + 6) = Trim(Label_Gammar_Dif3.Text)
        s(r, i + 7) = Trim(Label_Diff3.Text)
        s(r, i + 8) = Trim(Label_DGM_Result3.Text)
        s(r, i + 9) = Trim(TextBox_Target_Flowrate3.Text)
        ' Only one blank row separates the last meter block from the notes heading, because no
        ' further advance follows this one.
        r = r + 2

        '---------------DRY GAS METER STOP----------------

        'NOTES
        s(r, 1) = "NOTES:  >>>"

        r = r + 1

        ' Notes longer than 9999 characters are cut in the text box itself, so the user sees the
        ' shortened notes after saving, not just the file.
        If Len(TextBox_Audit_Notes.Text) > 9999 Then TextBox_Audit_Notes.Text = Strings.Left(TextBox_Audit_Notes.Text, 9999)
        ' The formatted notes are written as one quoted field in column 2.
        s(r, 2) = Chr(34) & format_notes(TextBox_Audit_Notes.Text) & Chr(34)

        ' i is still 0 here, so the end marker goes in column 0.
        r = r + 2
        'END OF FILE
        s(r, i) = "---------------End Of File------------------------"

        ' iSpaces is reused to hold the last row index; the loop below runs through it
        ' inclusively.
        iSpaces = r '(Used to denote last element in data structure)

        Try

            sTemp2 = ""
            j = 0

            ' j starts at 0 and rises once per row, so the number written at the start of each
            ' line equals r. Each line has 12 fields (row number plus columns 0 to 10), each
            ' followed by a tab and a comma, including the last. Cells never set are Nothing,
            ' which concatenates as empty text.
            For r = 0 To iSpaces

                'First column is the row number
                sTemp2 = sTemp2 & j & vbTab & ","
                j = j + 1

                'Rest of row
                For i = 0 To 10
                    sTemp2 = sTemp2 & s(r, i) & vbTab & ","
                Next

                'Start new line for new row
                sTemp2 = sTemp2 & vbCrLf
            Next

            ' A line holding one space separates the grid from the flag line.
            sTemp2 = sTemp2 & " " & vbCrLf


            'Save vol. already standard checkbox value
            sTemp2 = sTemp2 & "Vol.Already.Std:"
            ' One digit per meter in order 1, 2, 3; for example, only the second box checked gives
            ' "Vol.Already.Std:010".
            If CheckBox_Vol_Already_Std_1.Checked = True Then sTemp2 = sTemp2 & "1" Else sTemp2 = sTemp2 & "0"
            If CheckBox_Vol_Already_Std_2.Checked = True Then sTemp2 = sTemp2 & "1" Else sTemp2 = sTemp2 & "0"
            If CheckBox_Vol_Already_Std_3.Checked = True Then sTemp2 = sTemp2 & "1" Else sTemp2 = sTemp2 & "0"

            sTemp2 = sTemp2 & " " & vbCrLf


            sTemp2 = sTemp2 & " " & vbCrLf

            'Save Version:
            sTemp2 = sTemp2 & " Software/Firmware: 90829"
            'Save Gi_Main version number
            Try
                ' A positive Gi_Main_Version is appended after a dash, so 12 gives "
                ' Software/Firmware: 90829-12". Any exception reading it is swallowed and the line
                ' is saved without the suffix.
                If Gi_Main_Version > 0 Then
                    sTemp2 = sTemp2 & "-" & CStr(Gi_Main_Version)
                End If
            Catch ex As Exception

            End Try

            sTemp2 = sTemp2 & vbCrLf


            ' sTemp starts empty, so after this it equals sTemp2. The validation label and the key
            ' in single quotes are then added after it. Any change to the body, including row
            ' numbers, flags or the version line, changes the text the key is computed from.
            sTemp = sTemp & sTemp2

            'Save validation string
            sTemp = sTemp & "'File Validation String:',"

            'Get validation key (the same steps File_Validation_Result repeats)
            sValidationKey = Get_Audit_File_Key(sTemp2)

            'Add validation strings
            sTemp = sTemp & "'" & sValidationKey & "'"

            'Write to file
            stream_writer = New StreamWriter(sFileName)
            ' The StreamWriter(String) constructor overwrites an existing file and uses UTF-8 by
            ' default; stream_writer is a shared field, not a local.
            stream_writer.Write(sTemp)
            Try
                ' Close flushes the text to disk. The success message appears only if Close
                ' succeeds; otherwise the inner Catch rethrows to the outer handler, which shows
                ' the error box.
                stream_writer.Close()

                MsgBox("Audit File: " & sFileName & vbCrLf & "Saved.")
            Catch ex As Exception
                Throw
            End Try


        Catch ex As Exception

            'Default error handling
            System.Windows.Forms.MessageBox.Show( _
                    "Error saving file " & sFileName & vbCrLf & ex.Message, _
                    "Save Error", _
                    System.Windows.Forms.MessageBoxButtons.OK, _
                    System.Windows.Forms.MessageBoxIcon.Error)

        End Try


    End Sub


#End Region

#Region "Audit Print Routines"
    ''' <summary>
    ''' Does nothing while Gb_Still_Saving_2_Console is set. Otherwise it cleans the inputs and asks
    ''' for a target name. On OK, it stores the text built by Assemble_String in the shared
    ''' Gs_Str_2_Print, remembers the folder, and shows a new Audit_Print form modally.
    ''' </summary>
    Private Sub Button_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Print.Click

        Dim sTempFile As String
        Dim Audit_Print As Audit_Print

        If Gb_Still_Saving_2_Console = True Then
            Exit Sub
        Else
            ' Cleaning first means Assemble_String sees the notes and audit-by text with quote
            ' characters already swapped.
            Call Clean_Input_Strings()
            dlgSaveFile.AddExtension = True
            dlgSaveFile.DefaultExt = "._5K_Audit.bmp"
            ' Clearing FileName stops the previous selection from being offered again.
            dlgSaveFile.FileName = ""
            dlgSaveFile.InitialDirectory = Gs_Working_Path_Name
            ' The default extension and the filter share the same compound suffix, so a plain name
            ' typed by the user gets "._5K_Audit.bmp" appended.
            dlgSaveFile.Filter = "Profiles (*._5K_Audit.bmp)|*._5K_Audit.bmp"

            If dlgSaveFile.ShowDialog = Windows.Forms.DialogResult.OK Then
                sTempFile = dlgSaveFile.FileName

                'Build print string in temp
                Gs_Str_2_Print = Assemble_String(sTempFile)

                Gs_Working_Path_Name = GetPathName(sTempFile)
                Audit_Print = New Audit_Print
                Audit_Print.StartPosition = FormStartPosition.CenterScreen
                Audit_Print.ShowDialog()

            End If
        End If

    End Sub

    'Gets rid of delimiters
    Public Sub Clean_Input_Strings()

        ' Both fields go through Clean_String with the double-quote character and an apostrophe.
        ' Save_Audit wraps the notes in double quotes when writing them out.
        TextBox_Audit_Notes.Text = Clean_String(TextBox_Audit_Notes.Text, Chr(34), "'")
        TextBox_Audit_By.Text = Clean_String(TextBox_Audit_By.Text, Chr(34), "'")

    End Sub

#End Region

End Class
