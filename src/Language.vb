' Loads a two-language text table from a fixed file into the shared array Gs_Lang, indexed by
' string ID and language column. Get_Languages reads the file line by line and passes each line
' that starts with "|" to Parse_Language, which splits it into an ID and two texts and stores them
' in row ID. Calling Parse_Language with "INIT" blanks the table instead.
Option Explicit On

Module Language
    Public Const L_ENG = 1
    Public Const L_CHT = 2
    ''' <summary>
    ''' Row numbers into Gs_Lang; Parse_Language stores each file line in the row named by its first
    ''' field.
    ''' </summary>
    Public Const Ln_TEST = 1
    Public Const Ln_JOB_PROGRESS = 2
    Public Const Ln_JOB_INFO = 3
    Public Const Ln_PRE_CONSOLE_AUDIT = 4
    Public Const Ln_METHOD_1 = 5
    Public Const Ln_METHOD_2 = 6
    Public Const Ln_NOZZLE_SIZE_SELECTION = 7
    Public Const Ln_K_FACTOR_CALCULATION = 8
    Public Const Ln_PRE_LEAK_TEST = 9
    Public Const Ln_SAMPLE_DATA = 10
    Public Const Ln_POST_LEAK_TEST = 11
    Public Const Ln_POST_CONSOLE_AUDIT = 12
    Public Const Ln_CONNECT = 13
    Public Const Ln_LOAD_PROJECT = 14
    Public Const Ln_NEW_PROJECT = 15
    Public Const Ln_CONFIG_UTILITIES = 16
    Public Const Ln_EXPORT_DATA = 17
    Public Const Ln_END = 18
    Public Const Ln_STACK = 19
    Public Const Ln_FILTER = 20
    Public Const Ln_OVEN = 21
    Public Const Ln_SAMPLE_LINE = 22
    Public Const Ln_EXIT = 23
    Public Const Ln_WATER_DETECTOR = 24
    Public Const Ln_VACUUM = 25
    Public Const Ln_MAIN = 26
    Public Const Ln_BY_PASS = 27
    Public Const Ln_DGM = 28
    Public Const Ln_BAROMETRIC_PRESSURE = 29
    Public Const Ln_DELTA_P = 30
    Public Const Ln_DELTA_H = 31
    Public Const Ln_OPEN = 32
    Public Const Ln_CLOSE = 33
    Public Const Ln_ON = 34
    Public Const Ln_OFF = 35
    Public Const Ln_VELOCITY = 36
    Public Const Ln_CURRENT_TRAVERSE_POINT = 37
    Public Const Ln_PORT = 38
    Public Const Ln_POINT = 39
    Public Const Ln_CURRENT = 40
    Public Const Ln_NEXT = 41
    Public Const Ln_LAST_POINT = 42
    Public Const Ln_DYNAMIC = 43
    Public Const Ln_AUTO_MANUAL = 44
    Public Const Ln_AUTO = 45
    Public Const Ln_MANUAL = 46
    Public Const Ln_START_TEST = 47
    Public Const Ln_PAUSED = 48
    Public Const Ln_LEAK_TEST = 49
    Public Const Ln_SAVE_NOTES = 50
    Public Const Ln_NOTES = 51
    Public Const Ln_END_TEST = 52
    Public Const Ln_GO = 53
    Public Const Ln_STATIC = 54
    Public Const Ln_DELTA_H_TARGET = 55
    Public Const Ln_MAX = 56
    Public Const Ln_PROBE = 57

    Public L_MAX As Integer = 512
    Public L_SUPPORTED As Integer = 2
    ''' <summary>
    ''' Bounds are inclusive, so rows 0 to 512 and columns 0 to 2 exist; row 0 and column 0 are
    ''' never filled here.
    ''' </summary>
    Public Gs_Lang(L_MAX, L_SUPPORTED) As String
    Public Gi_Lang As Integer = 1


    Public Sub Get_Languages()
        Dim ii As Integer
        Dim Language_File As System.IO.StreamReader = Nothing
        Dim s As String
        ii = 1
        Try
            Language_File = New IO.StreamReader("C:\Apex_5\XC5000_Language_File.txt")
            While Not Language_File.EndOfStream
                s = Language_File.ReadLine
                ' Lines without a leading "|" are skipped. Any exception raised while parsing ends
                ' the load, but rows already stored are kept.
                If Left(s, 1) = "|" Then Parse_Language(s)
                ii = ii + 1
            End While
            Language_File.Close()
        Catch ex As Exception
            If Language_File IsNot Nothing Then Language_File.Close()
        End Try
    End Sub

    Public Sub Parse_Language(ByVal sStr)
        Dim ii As Integer
        Dim jj As Integer
        Dim si As Integer
        Dim sS As String
        ii = 1
        If sStr = "INIT" Then
            For jj = 1 To L_MAX
                For ii = 1 To L_SUPPORTED
                    Gs_Lang(jj, ii) = ""
                Next
            Next
        Else
            ' Each field is cut at the next "|", so a line needs a trailing "|" after its second
            ' text. For example, "|7|Nozzle|X|" becomes "7|Nozzle|X|", giving ID 7, then column 1
            ' "Nozzle" and column 2 "X".
            sStr = Right(sStr, Len(sStr) - 1)
            ' Val reads a non-numeric ID as 0, which would write to row 0, while an ID above 512
            ' raises an out-of-range error.
            si = CInt(Val(Left(sStr, InStr(sStr, "|") - 1)))
            sStr = Right(sStr, Len(sStr) - InStr(sStr, "|"))
            jj = si
            sS = Left(sStr, InStr(sStr, "|") - 1)
            sStr = Right(sStr, Len(sStr) - InStr(sStr, "|"))
            ' Trim removes the padding around each text, so spaces beside the "|" separators are
            ' allowed.
            Gs_Lang(jj, 1) = Trim(sS)
            sS = Left(sStr, InStr(sStr, "|") - 1)
            sStr = Right(sStr, Len(sStr) - InStr(sStr, "|"))
            Gs_Lang(jj, 2) = Trim(sS)
        End If
    End Sub
End Module
