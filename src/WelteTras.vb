' Cleans and reshapes line-oriented test record text, where each record line ends in CRLF and
' fields are quoted and comma-separated. Most functions work the same way: they repeatedly cut the
' leading line off the input string, test it, and append the lines they keep to an output string.
' Notes_Parse is the only chain here; it runs bad-line filtering, B~LANK replacement, both
' separator strippers and the time-format change, in that order, before wrapping the notes in
' start and end markers. The only shared state is read-only globals: two text markers and the
' military-time flag.
Imports System.IO
Imports System.IO.Ports
Imports System.Xml.Serialization

Public Module WelteTras

    ''' <summary>
    ''' Rebuilds the text with a line holding only a period and CRLF between consecutive leak-check
    ''' blocks, and drops every line containing a quoted period. Example: lines A(start), x,
    ''' B(start) become A, x, ".", B.
    ''' </summary>
    Public Function Add_Line_Seperator_Between_Leak_Checks(ByVal sTemp As String) As String

        Dim b_FIRST_LEAK_CHECK_SEEN As Boolean = True
        Dim i_Line As Integer = 0
        Dim i_Newline_Pos As Integer
        ' Holds one input line per slot, each still ending in its LF. The array doubles when it
        ' fills, so the starting size is not a limit.
        Dim s_Leak_Check(10000) As String
        Dim s_Temp As String
        Dim i As Integer
        Dim i_Ptr As Integer
        Dim s_End_of_Line_Item As String

        ' Builds the three-character text quote, period, quote. Lines containing it are left out
        ' of the result.
        s_End_of_Line_Item = Chr(34) & "." & Chr(34)

        i_Newline_Pos = InStr(sTemp, vbLf)
        While (i_Newline_Pos > 0)
            If (i_Line > UBound(s_Leak_Check)) Then ReDim Preserve s_Leak_Check(i_Line * 2)
            s_Leak_Check(i_Line) = Left(sTemp, i_Newline_Pos)
            i_Line = i_Line + 1
            sTemp = Right(sTemp, Len(sTemp) - i_Newline_Pos)
            i_Newline_Pos = InStr(sTemp, vbLf)
        End While
        ' Text after the last LF is kept as a final line without a line end.
        If (sTemp <> "") Then 'load end of file
            If (i_Line > UBound(s_Leak_Check)) Then ReDim Preserve s_Leak_Check(i_Line)
            s_Leak_Check(i_Line) = sTemp
            i_Line = i_Line + 1
        End If
        sTemp = ""
        For i_Ptr = 0 To i_Line - 1
            ' The flag is True only until the first start marker is met, so no separator goes in
            ' front of the first block.
            If (InStr(s_Leak_Check(i_Ptr), "---[ LEAK_CHECK START ]---") <> 0) Then
                If (b_FIRST_LEAK_CHECK_SEEN <> True) Then
                    sTemp = sTemp & "." & vbCrLf
                End If
                b_FIRST_LEAK_CHECK_SEEN = False
            End If

            ' A line carrying the quoted-period item is dropped whole, including its line end.
            If (InStr(s_Leak_Check(i_Ptr), s_End_of_Line_Item) = 0) Then
                sTemp = sTemp & s_Leak_Check(i_Ptr)
            End If

        Next
        Return sTemp

    End Function
    ''' <summary>
    ''' The order matters. Bad-line filtering counts quotes on whole CRLF lines before the separator
    ''' strippers cut characters out. Trimming happens before wrapping, so the end marker follows
    ''' the last note character directly.
    ''' </summary>
    Public Function Notes_Parse(ByVal s_User_Notes As String) As String
        s_User_Notes = Get_Rid_of_Bad_Lines(s_User_Notes)
        ' B~LANK placeholders become single spaces only after the quote-count filter has kept or
        ' dropped their lines.
        s_User_Notes = s_User_Notes.Replace("B~LANK", " ")
        s_User_Notes = Get_Rid_Of_Note_Seperator(s_User_Notes)
        s_User_Notes = Get_Rid_Of_Note_Seperator2(s_User_Notes)
        s_User_Notes = Correct4Date_Time_Format(s_User_Notes)
        s_User_Notes = Trim(s_User_Notes)
        ' Empty notes give an empty string rather than an empty marker pair.
        If (s_User_Notes <> "") Then
            s_User_Notes = "---[ USER NOTES START ]---" & vbCrLf & s_User_Notes & "---[ /USER NOTES END ]---" & vbCrLf
        End If

        Return s_User_Notes

    End Function

    ''' <summary>
    ''' Strips separator runs: a leading backtick takes the first 16 characters with it, and every
    ''' "|" starts a skip of itself plus the 15 characters after it.
    ''' </summary>
    Function Get_Rid_Of_Note_Seperator(ByVal sIn As String) As String

        Dim i As Integer
        Dim iTemp As Integer = 0
        Dim s_Temp As String = ""
        Dim b_Line_Printable As Boolean = True
        Dim b_Line_Printable_Gap As Boolean

        If (sIn = "") Then
            Get_Rid_Of_Note_Seperator = ""
            Exit Function
        End If
        ' The backtick itself is among the 16 characters removed.
        If (AscW(Mid$(sIn, 1, 1)) = AscW("`")) Then
            sIn = Right$(sIn, Len(sIn) - 16)
        End If

        For i = 1 To Len(sIn)
            ' The counter is set to 16 and then decremented on the same pass, so the "|" itself is
            ' skipped. A second "|" inside a skip restarts the count.
            If (AscW(Mid$(sIn, i, 1)) = 124) Then 'found "|"
                iTemp = 16
            End If
            If (iTemp <> 0) Then
                iTemp = iTemp - 1
            Else
                s_Temp = s_Temp & Mid$(sIn, i, 1)
            End If
        Next
        Return s_Temp
    End Function
    ''' <summary>
    ''' Removes each stretch running from an end-of-text marker character through the next
    ''' start-of-text marker character, both markers included.
    ''' </summary>
    Function Get_Rid_Of_Note_Seperator2(ByVal sIn As String) As String

        Dim i As Integer
        Dim s_Temp As String = ""
        Dim b_Line_Printable As Boolean = True
        Dim b_Line_Printable_Gap As Boolean

        b_Line_Printable = True
        For i = 1 To Len(sIn)
            ' The flag is cleared before the append test, so the end marker itself is dropped. The
            ' start marker is also dropped, because the flag is only set again after the append
            ' test.
            If (Mid$(sIn, i, 1) = Gs_END_OF_TXT_MARKER) Then
                b_Line_Printable = False
            End If
            If (b_Line_Printable = True) Then
                s_Temp = s_Temp & Mid$(sIn, i, 1)
            End If
            If (Mid$(sIn, i, 1) = Gs_START_OF_TXT_MARKER) Then
                b_Line_Printable = True
            End If
        Next
        Return s_Temp
    End Function

    ''' <summary>
    ''' Returns the line that holds the first "Test START", cut just after that phrase and ending in
    ''' CRLF, or "" when the phrase is absent.
    ''' </summary>
    Function Extrac_Start_Time(ByVal sTemp As String) As String

        Dim i As Integer

        i = InStr(sTemp, "Test START")
        If (i = 0) Then
            Extrac_Start_Time = ""
            Exit Function
        End If
        ' The cut ends at the "T" of the match. The walk back to the previous LF gathers the line
        ' from its start up to that "T", and the remaining "est START" is added afterwards.
        ' Example: "a\n12:00 Test START x" gives "12:00 Test START" plus CRLF.
        Dim s As String = Left$(sTemp, i)
        Extrac_Start_Time = ""
        For i = Len(s) To 1 Step -1
            If (Mid$(s, i, 1) = vbLf) Then
                Exit For
            End If
            Extrac_Start_Time = Mid$(s, i, 1) & Extrac_Start_Time
        Next
        Extrac_Start_Time = Extrac_Start_Time & "est START" & vbCrLf

    End Function

    ''' <summary>
    ''' Each chunk runs through the CRLF plus the first character of the next line. Because that
    ''' character is also removed from sIn, the chunks rejoin into the original text.
    ''' </summary>
    Function Add_Space_Between_Headers(ByVal sIn) As String

        Dim i As Integer
        Dim sOut As String = ""
        Dim sTemp As String = ""

        While (InStr(sIn, vbCrLf) > 0)
            i = InStr(sIn, vbCrLf)
            sTemp = Left$(sIn, i + 2)
            Dim sTemp1 As String = sTemp
            sIn = Right$(sIn, Len(sIn) - Len(sTemp))
            ' Only chunks containing a space are logged and have a CRLF inserted after each quoted
            ' end marker.
            If (InStr(sTemp, " ") <> 0) Then
                F_Log_Events(sTemp)
                sTemp = sTemp.Replace("END ]---" & Chr(34), "END ]---" & Chr(34) & vbCrLf)
            End If
            sOut = sOut & sTemp
        End While
        Return sOut

    End Function

    ''' <summary>
    ''' True when "B~LANK" occurs at least twice.
    ''' </summary>
    Function Line_Has_2_B_LANKs(ByVal sTemp) As Boolean
        Dim i As Integer

        i = InStr(sTemp, "B~LANK")
        If (i > 0) Then
            ' This keeps only the text after the first six-character token. Example: with the
            ' token at 2 in "aB~LANKbB~LANK" (length 14), 14-2-5=7 characters remain, "bB~LANK".
            sTemp = Right$(sTemp, Len(sTemp) - i - 5)
            i = InStr(sTemp, "B~LANK")
            If (i <> 0) Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If

    End Function
    Function Got_Proper_Header(ByVal sTemp) As Boolean
        ' The InStr positions are combined with a bitwise Or, which is nonzero when any keyword is
        ' found.
        If (InStr(sTemp, "LEAK_CHECK") Or InStr(sTemp, "PITOT_TEST") Or InStr(sTemp, "USER_NOTES") Or _
                              InStr(sTemp, "Data_Point") Or InStr(sTemp, "Test END") Or InStr(sTemp, "1_Min_Avg") Or InStr(sTemp, "EOF")) Then
            Got_Proper_Header = True
        Else
            Got_Proper_Header = False
        End If
    End Function

    ''' <summary>
    ''' Drops everything before "Test START" up to and including the last underscore before it.
    ''' Example: "junk_12:00 Test START" becomes "12:00 Test START". Text with no underscore in
    ''' front is unchanged.
    ''' </summary>
    Function Get_Rid_of_Leading_Garbage(ByVal sIn) As String

        Dim i As Integer
        Dim s2 As String
        Dim sChar As String = "_"

        i = InStr(sIn, "Test START")
        If (i > 0) Then
            s2 = Left$(sIn, i)
            sIn = Right$(sIn, Len(sIn) - i)
            ' The line above this loop's second statement does the cut. With the one-character
            ' sChar, that second statement keeps s2 whole.
            While (InStr(s2, sChar) <> 0)
                s2 = Right$(s2, Len(s2) - InStr(s2, sChar))
                s2 = Right$(s2, Len(s2) - Len(sChar) + 1)
            End While
            sIn = s2 & sIn
        End If
        Get_Rid_of_Leading_Garbage = sIn

    End Function
    ''' <summary>
    ''' Cuts the text just after the first LF following "Test END". The text is returned whole when
    ''' the phrase or a later LF is missing.
    ''' </summary>
    Function Get_Rid_of_Trailling_Garbage(ByVal sIn) As String

        Dim i As Integer
        Dim q As Integer
        i = InStr(sIn, "Test END")
        If (i > 0) Then
            q = Len(sIn)
            For i = i To q
                If (Mid$(sIn, i, 1) = vbLf) Then
                    Return Left$(sIn, i)
                End If
            Next
            Return sIn
        Else
            Return sIn
        End If
    End Function


    Function Get_Rid_of_Incomplete_Lines(ByVal sIn) As String
        'all valid entris contain leading at ---[ /EOF ]--- trailing
        Dim iStart As Integer
        Dim s_Temp As String = ""
        Dim s_Out As String = ""

        iStart = InStr(sIn, vbCrLf)
        If (iStart = 0) Then
            Return ""
        End If
        ' Text containing "Test START" is returned untouched. Filtering only applies to fragments
        ' without it.
        If (InStr(sIn, "Test START") <> 0) Then
            Return sIn
        End If

        ' The loop stops at an empty line (CRLF at position 1) or when no CRLF is left, so text
        ' after the last CRLF is not kept.
        While (iStart > 1)
            s_Temp = Left$(sIn, iStart + 1)
            sIn = Right$(sIn, Len(sIn) - Len(s_Temp))
            iStart = InStr(sIn, vbCrLf)
            ' For a quoted line, the first two comma fields are removed, then characters up to the
            ' first digit. Example: "a","b","x 12 LEAK_CHECK" becomes 12 LEAK_CHECK". A line with
            ' no digit left becomes empty and fails the header test.
            If (Left$(s_Temp, 1) = Chr(34)) Then
                s_Temp = Right$(s_Temp, Len(s_Temp) - InStr(s_Temp, ","))
                s_Temp = Right$(s_Temp, Len(s_Temp) - InStr(s_Temp, ","))
                While (Len(s_Temp) > 0)
                    If (Asc(Mid$(s_Temp, 1, 1)) > 47 And Asc(Mid$(s_Temp, 1, 1)) < 58) Then
                        Exit While
                    Else
                        s_Temp = Right$(s_Temp, Len(s_Temp) - 1)
                    End If
                End While

            End If
            ' The trimmed form of the line is what goes to the output.
            If (Got_Proper_Header(s_Temp) = True) Then
                s_Out = s_Out & s_Temp
            End If
        End While
        Return s_Out
    End Function

    ''' <summary>
    ''' Keeps lines whose length, counting their CRLF, is greater than iLen. Example: with iLen 10,
    ''' "abcdefgh" plus CRLF has length 10 and is dropped.
    ''' </summary>
    Function Get_Rid_Of_Short_Lines(ByVal sIn As String, ByVal iLen As Integer) As String

        Dim iStart As Integer
        Dim s_Temp As String = ""
        Dim sOut As String = ""

        iStart = InStr(sIn, vbCrLf)
        ' Only a single leading empty line is skipped. Otherwise the loop below would stop at
        ' once.
        If (iStart = 1) Then
            sIn = Right$(sIn, Len(sIn) - 2)
            iStart = InStr(sIn, vbCrLf)
        End If
        If (iStart = 0) Then
            Return ""
        End If

        While (iStart > 1)
            s_Temp = Left(sIn, iStart + 1)
            sIn = Right$(sIn, Len(sIn) - Len(s_Temp))
            iStart = InStr(sIn, vbCrLf)
            If (Len(s_Temp) > iLen) Then
                sOut = sOut & s_Temp
            End If
        End While
        Return sOut

    End Function

    ''' <summary>
    ''' Keeps lines with exactly six double quotes or a PITOT_TEST tag. Lines containing -SPACE- are
    ''' kept whatever their quotes and get an extra CRLF after them.
    ''' </summary>
    Function Get_Rid_of_Bad_Lines(ByVal sIn) As String

        Dim i As Integer
        Dim j As Integer
        Dim iStart As Integer
        Dim s_Temp As String = ""
        Dim sOut As String = ""

        iStart = InStr(sIn, vbCrLf)
        If (iStart = 0) Then
            Return ""
        End If
        While (iStart > 1)
            s_Temp = Left$(sIn, iStart + 1)
            sIn = Right$(sIn, Len(sIn) - Len(s_Temp))
            iStart = InStr(sIn, vbCrLf)

            If (InStr(s_Temp, "PITOT_TEST") <> 0) Then
                j = 1 'special case for pitots with no temp!
            End If

            i = 0
            ' Counts every double quote, CRLF included. Example: "a","b","c" has six.
            For j = 1 To Len(s_Temp)
                If (Mid$(s_Temp, j, 1) = """") Then
                    i = i + 1
                End If
            Next

            ' User-note lines are marked by -SPACE- and bypass the quote count.
            If (InStr(s_Temp, "-SPACE-") = 0) Then
                If (i = 6) Then
                    sOut = sOut & s_Temp
                ElseIf ((InStr(s_Temp, "PITOT_TEST") <> 0)) Then
                    sOut = sOut & s_Temp
                End If
            Else 'for user notes
                sOut = sOut & s_Temp
                sOut = sOut & vbCrLf
            End If

        End While
        Return sOut
    End Function

    ''' <summary>
    ''' Returns the third comma field stripped of commas, quotes and non-printable characters, and
    ''' trimmed. Example: "d","t","LEAK_CHECK",x gives LEAK_CHECK.
    ''' </summary>
    Function Get_Data_Type(ByVal sTemp) As String
        Dim s_Type As String = ""
        Dim i_Comma_Count As Integer = 0
        Dim s_Value As String = ""
        Dim sTemp0 As String = ""

        For i_Ptr = 1 To Len(sTemp)
            If (Mid$(sTemp, i_Ptr, 1) = ",") Then i_Comma_Count = i_Comma_Count + 1
            ' The check runs on the third comma itself, before that comma could be added.
            If (i_Comma_Count = 3) Then
                Try
                    For q = 1 To Len(s_Value)
                        sTemp0 = Mid$(s_Value, q, 1)
                        If (sTemp0 <> ",") And (sTemp0 <> Chr(34)) Then
                            If (Asc(sTemp0) > 31 And Asc(sTemp0) < 127) Then
                                s_Type = s_Type & Mid$(s_Value, q, 1)
                            End If
                        End If
                    Next
                    Return Trim(s_Type)
                Catch ex As Exception
                    Return ""
                End Try
            End If
            ' Collection starts at the second comma, so s_Value begins with it. That comma is
            ' filtered out above.
            If (i_Comma_Count = 2) Then
                s_Value = s_Value & Mid$(sTemp, i_Ptr, 1)
            End If
        Next
        ' With fewer than three commas, the raw collected text comes back unfiltered, or "" with
        ' fewer than two.
        Return s_Value
    End Function

    ''' <summary>
    ''' Keeps note lines whose first two fields form a date and time that CDate accepts, and whose
    ''' third field does not start with xxx or B~L. Kept lines are appended in their original chunk
    ''' form.
    ''' </summary>
    Function Clean_Notes(ByVal sIn) As String
        Dim i_Ptr As Integer
        Dim sTemp As String = ""
        Dim s_Temp As String = ""

        Dim s_Date As String
        Dim s_Time As String
        Dim s_Line_Header As String

        While (InStr(sIn, vbCrLf) > 0)
            i_Ptr = InStr(sIn, vbCrLf)
            ' As in Add_Space_Between_Headers, the chunk carries the first character of the
            ' following line, so the kept pieces stay contiguous.
            s_Temp = Left$(sIn, i_Ptr + 2)
            Dim s_Temp1 As String = s_Temp

            sIn = Right$(sIn, Len(sIn) - Len(s_Temp))

            Try
                i_Ptr = InStr(s_Temp, ",")
                ' A line with too few commas is skipped with no output.
                If (i_Ptr = 0) Then Continue While
                s_Line_Header = Left$(s_Temp, i_Ptr)
                s_Temp = Right$(s_Temp, Len(s_Temp) - Len(s_Line_Header))
                s_Line_Header = Valid_Date_Char_Only(s_Line_Header)
                i_Ptr = InStr(s_Temp, ",")
                If (i_Ptr = 0) Then Continue While
                s_Time = Left$(s_Temp, i_Ptr)
                s_Temp = Right$(s_Temp, Len(s_Temp) - Len(s_Time))
                ' Dropping the last three characters and then the first turns a field written as
                ' quote, time, quote, tab, comma into the bare time.
                s_Time = Left$(s_Time, Len(s_Time) - 3)
                s_Time = Right$(s_Time, Len(s_Time) - 1)
                ' The date is used only as a check. A CDate failure lands in the empty Catch, and
                ' the line is skipped.
                Dim d_Temp As Date = CDate(s_Line_Header & " " & s_Time)

                i_Ptr = InStr(s_Temp, ",")
                If (i_Ptr = 0) Then Continue While
                Dim s_Temp_Header As String = Left$(s_Temp, i_Ptr)
                s_Temp = Right$(s_Temp, Len(s_Temp) - Len(s_Temp_Header))
                s_Temp_Header = Left$(s_Temp_Header, Len(s_Temp_Header) - 2)
                If (Left$(s_Temp_Header, 3) = "xxx") Then Continue While
                If (Left$(s_Temp_Header, 3) = "B~L") Then Continue While
                sTemp = sTemp & s_Temp1
            Catch ex As Exception

            End Try

        End While


        ' A trailing double quote is removed from the result, since the chunking can carry one
        ' over from the start of the next line.
        If (Len(sTemp) > 1) Then
            If (Asc(Right$(sTemp, 1)) = 34) Then 'chop off last "
                sTemp = Left$(sTemp, Len(sTemp) - 1)
            End If
        End If
        Clean_Notes = sTemp

    End Function
    ''' <summary>
    ''' Counts positions within the length of sStr1 where the two strings differ. Positions past the
    ''' end of sStr2 count as differences. Example: "abc" against "ab" gives 1.
    ''' </summary>
    Function Diff_Count(ByVal sStr1, ByVal sStr2) As Integer
        Dim d As Integer = 0
        Dim i As Integer

        For i = 1 To Len(sStr1)
            If (Mid$(sStr1, i, 1) <> Mid$(sStr2, i, 1)) Then
                d = d + 1
            End If
        Next
        Return d
    End Function

    ''' <summary>
    ''' Puts the 12-hour times in the note lines ("01:05:09 PM", as Gs_DT_String_ writes them) into
    ''' 24-hour form when Gb_Military_Time_Format is set. Otherwise the text is returned as it is.
    ''' </summary>
    Function Correct4Date_Time_Format(ByVal sIn As String) As String
        If Not Gb_Military_Time_Format Then Return sIn
        ' The hour is taken mod 12 and has 12 added for PM, then goes to TwoCharStr. Example:
        ' 01:05:09 PM gives 13:05:09, 12 PM stays 12, and 12 AM gives 0. Only uppercase A or P
        ' matches.
        Return System.Text.RegularExpressions.Regex.Replace(sIn, "\b(\d{1,2}):(\d\d):(\d\d) ?([AP])M\b",
            Function(m) TwoCharStr((CInt(m.Groups(1).Value) Mod 12) + IIf(m.Groups(4).Value = "P", 12, 0)) & ":" & m.Groups(2).Value & ":" & m.Groups(3).Value)
    End Function

    ''' <summary>
    ''' Keeps only the characters a date is written with: digits and the separators / - and . .
    ''' Quotes, tabs, commas and spaces are dropped, so a quoted date field followed by tab and comma
    ''' gives the bare date.
    ''' </summary>
    Function Valid_Date_Char_Only(ByVal sIn As String) As String
        Dim i As Integer
        Dim sOut As String = ""

        For i = 1 To Len(sIn)
            ' InStr returns 0 for any character outside the set, so that character is skipped.
            If InStr("0123456789/-.", Mid$(sIn, i, 1)) <> 0 Then sOut = sOut & Mid$(sIn, i, 1)
        Next
        Return sOut
    End Function
End Module
