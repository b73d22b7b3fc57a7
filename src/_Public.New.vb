' Gathers the program's shared vocabulary in one standard module: single-letter console command
' codes, numeric queue codes, index constants for slots in an inbound value array (IB_) and in a
' project profile (PRO_), sub-block and block type letters, SD address numbers, fixed file paths
' and unit constants. It also holds the mutable Public fields for live readings, 201a results, and
' screen and connection state. A Module's members are shared and visible across the project
' without qualification, so each Public field is one global value that any code may read or
' overwrite. Nothing here orders those reads and writes; that depends entirely on the callers.
' Const values are fixed when the code is compiled, so renumbering one changes what every user of
' it stores and compares. Many groups only make sense side by side: indices with their hi/lo or
' value/_A partners, and letter sets that reuse the same letter with different meanings.
Partial Module _Public

    ''' <summary>
    ''' Held as text rather than a number, so any check against it is a string comparison, where "9"
    ''' sorts after "10".
    ''' </summary>
    Public Const Gs_Version As String = "90829"

    ''' <summary>
    ''' A named True/False pair that lets call sites read as words instead of bare literals;
    ''' INC_BLOCK_COUNTER, SAVE_WITH_DATA and the private NEW_PROJECT pair follow the same pattern,
    ''' and each pair holds exactly the two Boolean values.
    ''' </summary>
    Public Const LAUNCH_MSG_SCREEN_NOT As Boolean = False
    Public Const LAUNCH_MSG_SCREEN As Boolean = True

    'EPA METHOD 201a
    Public Gs_201a_Md As String
    ''' <summary>
    ''' These 201a results are declared as String, so any arithmetic on them has to parse the text
    ''' first, and a value that fails to parse has to be handled by whoever reads it.
    ''' </summary>
    Public Gs_201a_Mw As String
    Public Gs_201a_Ps As String
    Public Gs_201a_us As String
    Public Gs_201a_Vs As String
    Public Gs_201a_Cunningham As String
    Public Gs_201a_D50LL As String
    Public Gs_201a_D50T As String
    Public Gs_201a_Qs As String
    Public Gs_201a_Nre As String
    Public Gs_201a_iv1 As String
    Public Gs_201a_iv2 As String

    Public Gs_201a_Qs_Used As String
    Public Gs_201a_Target_dH_in_inches As String
    ''' <summary>
    ''' Holds the same quantity as Gs_201a_Qs_Used, but as a Double; code that updates one form and
    ''' not the other leaves the two disagreeing.
    ''' </summary>
    Public Gd_201a_Qs_Used As Double

    'OUTBOUND NOZZLE SCREEN MUST BE SWORN-OUT AS GI_NOZZLE_SCREEN_ACTIVE PRIOR TO SHOWING NOZZLE SCREEN
    Public Const Gd_Nre_MAGIC_VALUE As Double = 3162.0
    ''' <summary>
    ''' Expected to hold one of the four constants below. Their values are 0, 1, 3 and 4, so they
    ''' are distinct codes, not a count or a contiguous range to loop over or compare with
    ''' less-than.
    ''' </summary>
    Public Gi_Nozzle_Screen_Status As Integer
    Public Const Gi_NOZZLE_SCREEN_ACTIVE_NOT As Integer = 0
    Public Const Gi_NOZZLE_SCREEN_ACTIVE As Integer = 1
    Public Const Gi_NOZZLE_SCREEN_PM_LIVE_TRUE As Integer = 3
    Public Const Gi_NOZZLE_SCREEN_PM_LIVE_FALSE As Integer = 4

    'Temperature Conversions
    ''' <summary>
    ''' Add this to a Fahrenheit reading to get absolute Rankine, just as d_KELVIN is added to
    ''' Celsius. For example, 68 °F + 459.67 = 527.67 °R, and 20 °C + 273.15 = 293.15 K.
    ''' </summary>
    Public Const d_RANKINE As Double = 459.67
    ''' <summary>
    ''' Both d_Pi and Pi below are 3.14159, which is about 0.0000027 below Math.PI, a relative error
    ''' near 8.4e-7. A result computed with either one will differ from one computed with Math.PI in
    ''' about the sixth significant digit.
    ''' </summary>
    Public Const d_Pi As Double = 3.14159

    'FILE STRUCTURE DEFINITION
    Public Const Gi_MAXIMUM_WARNING_TRAVERSE_PTS As Integer = 24
    Public Const Gi_MAXIMUM_201a_TRAVERSE_PTS As Integer = 12   ' 9 - BEFORE 113-1928
    'CAN NOT GO OVER 127 ELEMENTS BECAUSE DIM SUPPORTS UP TO 255 ELEMENTS AND SAVED GRABS 1.5 NEED 5 MIN DOESN'T
    Public Const iSAVED_SMALLEST_NEGATIVE As Integer = 5000     '5000-10000

    Public i_Wait_4_LF_Timeout As Integer
    Public Gi_New_Project_Delay As Integer
    Public i_Inbound_Counter As Integer

    ''' <summary>
    ''' 65 and 66 are the character codes of "A" and "B", the first letters of Gs_EPA_METHOD_5 and
    ''' Gs_EPA_METHOD_201a below, so Chr(Gi_EPA_METHOD_5) gives that string's leading letter. The
    ''' _TX pair uses the separate small values 1 and 2, so the two pairs can't be swapped for each
    ''' other.
    ''' </summary>
    Public Const Gi_EPA_METHOD_5 As Integer = 65
    Public Const Gi_EPA_METHOD_201a As Integer = 66
    Public Const Gi_EPA_METHOD_5_TX As Integer = 1
    Public Const Gi_EPA_METHOD_201a_TX As Integer = 2

    Public Gs_201a_Export_Fore_Color As String
    Public Gs_201a_Export_Back_Color As String
    ''' <summary>
    ''' Both defaults are three comma-separated numbers, so any code that reads a colour from these
    ''' fields has to split on commas and expect exactly three parts.
    ''' </summary>
    Public Const Gs_201a_EXPORT_FORE_COLOR_DEFAULT As String = "0,0,0"
    Public Const Gs_201a_EXPORT_BACK_COLOR_DEFAULT As String = "202,254,202"

    Public Const E_201_MAX As Integer = 13

    Public Gs_201a_Test_Start As String
    Public Gs_201a_Test_End As String

    'http://www.epa.gov/ttn/

    'Apex-managed memory
    'IB_MEMORY;   Reserved memory block for data.
    '====================================================================
    Public Const iSD_DELTA_P As Integer = 0
    ''' <summary>
    ''' Six offsets running from 0 to 5 without gaps, so a block indexed by them needs at least six
    ''' elements.
    ''' </summary>
    Public Const iSD_DWELL_TIME As Integer = 1
    Public Const iSD_STACK_TEMP As Integer = 2
    Public Const iSD_VOL As Integer = 3
    Public Const iSD_ISO As Integer = 4
    Public Const iSD_EXTRA As Integer = 5

    ''' <summary>
    ''' Both firmware markers on the PRO_ index groups further down, 1121 and 1128, are lower than
    ''' this number.
    ''' </summary>
    Public Const Gi_FIRMWARE_MINIMAL_VER As Integer = 1209

    Public Gi_Parent_Screen_Loc_Busy_X As Integer
    Public Gi_Parent_Screen_Loc_Busy_Y As Integer
    Public Gi_Parent_Screen_Loc_X As Integer
    Public Gi_Parent_Screen_Loc_Y As Integer

    '============ ORIFICE VALES ============
    Public GB_Orifice_Vales As Byte
    Public Gi_Orifice_Vales_Alive As Integer
    Public Const Gi_ORIFICE_VALES_ALIVE_CONST As Integer = 4

    'http://www.epa.gov/ttn/data4.exe   - 201 A
    Public Const BIGGER_THAN_ANY_PC_BLOCK_NUMBER As Integer = 99999

    '================STATIC PATHS AND FILE NAMES  ======================================================
    Private Const Gs_XC5000_CFG_NAME As String = "C:\Apex_5\XC5000_Config.txt"
    ''' <summary>
    ''' Every path in this group is absolute and fixed, so a file is found only at exactly that
    ''' location, and moving the install folder means editing each constant. The configuration name
    ''' above is Private, so only code inside _Public can read it.
    ''' </summary>
    Public Const Gs_Help_File As String = "C:\Apex_5\XC5000_Help.txt"
    Public Const Gs_LANGUAGE_FILE As String = "C:\Apex_5\XC5000_Language_File.txt"
    Public Const Gs_Default_Cal_Table As String = "C:\Apex_5\XC5000_Default_Cal_Table.txt"
    Public Const Gs_Events_Log As String = "C:\Apex_5\XC5000_Events_Log.txt"
    Public Const Gs_EPA_METHOD5_LOCATION As String = "C:\Apex_5\EPA_Method_05.pdf"
    ''' <summary>
    ''' Unlike the others, this path sits at the root of the drive rather than in the program's
    ''' folder.
    ''' </summary>
    Public Const Gs_Allow_Sim_Delta_P_Resume As String = "C:\Sim_Delta_P.txt"

    Public Const Gi_MODE_TO_GET_TO_DELAY As Integer = 50   '30 Seconds  (50 * 600 = 30000)
    Public Const Gi_FAST_ISO_ERROR As Integer = 8880
    Public Const Gi_FAST_ISO_UNKNOW As Integer = 8881
    Public Const Gi_201A_STAGE_START_OF_TEST As Integer = 0

    '===========================================================
    'Ínsert character using Alt + "pi" key
    Public Const Pi As Double = 3.14159



    Public Const INC_BLOCK_COUNTER As Boolean = True
    Public Const INC_BLOCK_COUNTER_NOT As Boolean = False

    Public Const Gs_EPA_METHOD_5 As String = "A - Method 5"
    Public Const Gs_EPA_METHOD_201a As String = "B - Method 201a"

    ''' <summary>
    ''' Each tag's text is identical to its constant's name, so the stored text and the code that
    ''' writes it read the same, and the two values differ from each other.
    ''' </summary>
    Public Const Gs_201a_TYPE_TRAVERSED As String = "201a_TYPE_TRAVERSED"
    Public Const Gs_201a_TYPE_1ST_PT As String = "201a_TYPE_1ST_PT"

    '===========================================================
    Public Const Gi_BARO_OFFSET As Integer = 3000                    'THIS CONST MUST MATCH MCU'S BARO_OFFSET CONST! - DON'T CHANGE

    Public Gs_Exporting_File_Name As String
    Public Gb_Export_Active As Boolean                 'FLAG FOR FORMS INITILIZING TO SUPRESS MULTI DISPATCH

    ''' <summary>
    ''' The tilde makes this text differ from a plain "BLANK", so code that tests for the filler has
    ''' to compare against this constant and not against a literal word.
    ''' </summary>
    Public Const Gs_BLANK_FILLER As String = "B~LANK"

    Public Gs_Working_Path_Name As String
    Public Const PROFILE_LINE_HEADER_LEN As Integer = 5

    Public Const Gi_NOTES_LENGTH_64 As Integer = 64                  'NOTES LENGTH 

    Public Gs_Date_Str As String
    Public Gs_Time_Str As String

    Public Const Gi_FOCUS As Integer = 5

    Public Gs_Data_File_Name As String
    Public Gs_Str_4_Debug_Module As String

    '+===================================================
    Public Gs_Val_Str As String
    '===========================================================

    Public Const cCOMMAND_SEPERATOR As String = "`"      '[MUL1]

    '=====================HOLDING STACK STATIC PRESSURES=================

    Public Gd_Stack_Static_in As Double
    Public Gd_Stack_Static_mm As Double

    '===========================================================

    Public Gs_Export_Header As String
    ''' <summary>
    ''' These four block-type letters (C, R, S, F) are all distinct. The "S" here also appears as
    ''' Gs_SDRAM_RW below with a different name, so this set and the read/write set are separate
    ''' vocabularies and a letter from one must not be tested against the other.
    ''' </summary>
    Public Const sBLOCK_TYPE_CAL As String = "C"
    Public Const sBLOCK_TYPE_SDRAM_512 As String = "R"
    Public Const sBLOCK_TYPE_SD_512 As String = "S"
    Public Const sBLOCK_TYPE_FILE_NAME As String = "F"
    ''' <summary>
    ''' Together with Gs_SD_RW this gives two distinct memory letters, S and D.
    ''' </summary>
    Public Const Gs_SDRAM_RW As String = "S"                          'Shared RAM          (Read and Write)
    Public Const Gs_SD_RW As String = "D"                             '512k SD memory card (Read and Write)

    Public Gb_Connected As Boolean

    ''' <summary>
    ''' Apart from NONE, the codes are spaced 1000 apart (2000, 3000, 4000), so they are tags to
    ''' compare for equality, not indices or counts.
    ''' </summary>
    Public Const Gi_FLOW_CONTROL_NONE As Integer = 0
    Public Const Gi_FLOW_CONTROL_MANUAL_CODE_TAG As Integer = 2000
    Public Const Gi_FLOW_CONTROL_NO_CONTL_CODE_TAG As Integer = 3000
    Public Const Gi_FLOW_CONTROL_CONSOLE_AUDIT As Integer = 4000

    ''' <summary>
    ''' Fifteen sub-block letters, all distinct, but several differ only by case: "E" against "e",
    ''' and "P" against "p". Any test that ignores case would merge them, so comparisons must stay
    ''' case-sensitive. "D" here is unrelated to Gs_SD_RW, and "S" is unrelated to the block-type
    ''' "S" above.
    ''' </summary>
    Public Const SUB_BLOCK_BLANK_LINE As String = "B"
    Public Const SUB_BLOCK_DATA_PT As String = "D"
    Public Const SUB_BLOCK_USER_END_TEST As String = "E"
    Public Const SUB_BLOCK_FINAL_DATA_PT As String = "F"
    Public Const SUB_BLOCK_TEST_END As String = "e"
    Public Const SUB_BLOCK_LEAK_TEST As String = "L"
    Public Const SUB_BLOCK_TYPE_1M_AVG As String = "M"
    Public Const SUB_BLOCK_NOTE_USER As String = "N"
    Public Const SUB_BLOCK_TYPE_PC As String = "P"
    Public Const SUB_BLOCK_PAUSE As String = "p"
    Public Const SUB_BLOCK_TEST_PITOT As String = "Q"
    Public Const SUB_BLOCK_RESUME As String = "r"
    Public Const SUB_BLOCK_TEST_START As String = "S"
    Public Const SUB_BLOCK_TYPE_USER_SAVED As String = "U"
    Public Const SUB_BLOCK_RET_PWR_FAILURE As String = "X"


    ''' <summary>
    ''' The error codes run from 1 to 27 without gaps. For codes 1 to 10 (the eight thermocouples
    ''' and the two external ADCs), the matching IB_ value index is twice the code minus two: EXIT 1
    ''' gives IB_TC_EXIT 0, STACK 5 gives IB_TC_STACK 8, and ADC2 10 gives IB_EXT_ADC_2 18. This
    ''' stops at BARO 11, whose IB_ADC_BARO is 21 rather than 20, because 20 holds the memory slot
    ''' entry.
    ''' </summary>
    Public Const Gi_E_TC_STACK As Integer = 5
    Public Const Gi_E_TC_PROBE As Integer = 4
    Public Const Gi_E_TC_FILTER As Integer = 2
    Public Const Gi_E_TC_OVEN As Integer = 3
    Public Const Gi_E_TC_EXIT As Integer = 1
    Public Const Gi_E_TC_AUX As Integer = 6
    Public Const Gi_E_TC_DGM As Integer = 7
    Public Const Gi_E_TC_SPARE As Integer = 8
    Public Const Gi_E_ADC1 As Integer = 9
    Public Const Gi_E_ADC2 As Integer = 10
    Public Const Gi_E_BARO As Integer = 11
    Public Const Gi_E_DELTA_P As Integer = 12
    Public Const Gi_E_DELTA_H As Integer = 13
    Public Const Gi_E_VAC As Integer = 14
    Public Const Gi_E_DELTA_H_TARGET As Integer = 15

    ''' <summary>
    ''' Volume and DGM values each appear as an H and an L code, so a reading split this way uses
    ''' two adjacent codes.
    ''' </summary>
    Public Const Gi_E_DGM_H As Integer = 16
    Public Const Gi_E_DGM_L As Integer = 17
    Public Const Gi_E_VOLUME_H As Integer = 18
    Public Const Gi_E_VOLUME_L As Integer = 19
    Public Const Gi_E_INT_TEMP As Integer = 20
    Public Const Gi_E_VALS_M_B As Integer = 21
    Public Const Gi_E_PERCENT_ISOKINETIC As Integer = 22

    Public Const Gi_E_PORT_POINT As Integer = 23
    Public Const Gi_E_SQR_DEL_P_Metrics As Integer = 24
    Public Const Gi_E_SQR_DEL_P_English As Integer = 25
    Public Const Gi_E_ALARM_BITS As Integer = 26
    Public Const Gi_E_VAC_MAX As Integer = 27

    '================SD ADDRESS DEFINITIONS:======================
    Public Const Gi_SD_ADD_CONSOLE_AUDIT As Integer = 60
    ''' <summary>
    ''' Not the same as Gi_SD_STAT_VALUES (129) below, despite the near-identical name; the two are
    ''' different SD addresses.
    ''' </summary>
    Public Const Gi_SD_STATS_VALUE As Integer = 98        'CONSOLE WILL CALCULATE IT

    ''' <summary>
    ''' The SD address numbers in this group rise in the order listed, from 60 up to 200, and none
    ''' repeats.
    ''' </summary>
    Public Const Gi_SD_ADD_TEST_START As Integer = 100
    Public Const Gi_SD_ADD_TEST_RUN_PROFILE As Integer = 101
    Public Const Gi_SD_STAT_VALUES As Integer = 129
    Public Const Gi_SD_ADD_PRE_CONS_AUDIT As Integer = 130

    Public Const Gi_SD_ADD_STACK_PRESSURE As Integer = 185   'THIS SUB BLOCK IS IN SD CARD & SHARE RAM. GRABS SD'S 185 SECTOR
    Public Const Gi_SD_ADD_START_TEST_DATA As Integer = 200

    ''' <summary>
    ''' L, N and Q here match the sub-block letters for leak test, user note and pitot test. "S"
    ''' matches SUB_BLOCK_TEST_START instead, so a letter alone does not say which set it came from.
    ''' </summary>
    Public Const Gs_DATA_HEADER_LEAK_TEST As String = "L"
    Public Const Gs_DATA_HEADER_USER_NOTES As String = "N"
    Public Const Gs_DATA_HEADER_PITOT_TEST As String = "Q"
    Public Const Gs_DATA_HEADER_SYSTEM_LEAK_TEST As String = "S"

    '================  Please excuse re-definitions  =====================
    Public Const Gi_HUGE_BLOCK_SIZE As Integer = 100        'Except PC Leakage Audit
    Public Const Gi_BLOCK_OVERHEAD As Integer = 10          '10 BYTES PER BLOCK
    ''' <summary>
    ''' Three nearby sizes are easy to mix up: this 526, the 111 below, and the 110 of
    ''' Gi_SUB_BLOCK_LEN and Gi_NUM_OF_DATA_PTS_INCL_CHECKSUM. They are not interchangeable.
    ''' </summary>
    Public Const Gi_SUB_BLOCK_SIZE As Integer = 526         '512 + 10 + (110*2) + 2 = 526
    ''' <summary>
    ''' One more than Gi_SUB_BLOCK_LEN (110), so a loop bound taken from the wrong constant reads or
    ''' writes one element too many or too few.
    ''' </summary>
    Public Const Gi_SD_SUB_BLOCK_DATA_SIZE As Integer = 111




    '=== READ RETIRES ===
    Public Const Gi_LARGE_BLOCK_READ_RETRIES As Integer = 3          'Numer of Reading Retires
    ''' <summary>
    ''' At the 60 ms per count stated beside it, 4 counts is a 240 ms wait.
    ''' </summary>
    Public Const Gi_LARGE_BLOCK_READ_WAIT As Integer = 4            '60mS per count  - Grab Big Block

    Public Gb_Huge_Block_Timeout As Boolean

    ''' <summary>
    ''' Using the 40 ms per count in its own comment, this wait is 160 ms, shorter than the 240 ms
    ''' large-block wait above.
    ''' </summary>
    Public Const Gi_READ_WAIT As Integer = 4                        '4 * 40 Ms

    Public Gs_Str_2_Print As String

    ''' <summary>
    ''' The console modes run from 0 to 4 without gaps, so checking for a value from 0 to 4 covers
    ''' every named mode.
    ''' </summary>
    Public Const Gi_MODE_DONT_KNOW As Integer = 0                     '0 - Or CMD error
    Public Const Gi_MODE_SETUP As Integer = 1                         '1 - Preparing console to run 
    Public Const Gi_MODE_PAUSED As Integer = 2                        '2
    Public Const Gi_MODE_SAMPLING As Integer = 3
    Public Const Gi_MODE_DONE As Integer = 4                          '4 - Test is done


    '========================================================================
    '
    '==================== 7-18-12 G -QUEUE RELATED  =============================
    '
    '========================================================================

    Public Const Gi_Q_FACILITATOR As Integer = 1
    ''' <summary>
    ''' The queue codes are plain integers with no link to the command letters, so a queue code and
    ''' a Gc_CMD_ letter with similar names stay two separate values and are not derived from each
    ''' other.
    ''' </summary>
    Public Const Gi_Q_GET_CAL_STRING As Integer = 2
    Public Const Gi_Q_CMD_SET_SD_ADD_2_START As Integer = 3
    Public Const Gi_Q_SET_TEMPERATURE As Integer = 4
    Public Const Gi_Q_PAUSE As Integer = 5
    Public Const Gi_Q_SET_RTC As Integer = 6
    Public Const Gi_Q_SET_VAL_LEVEL As Integer = 7
    Public Const Gi_Q_CMD_ZERO_DGM As Integer = 8
    Public Const Gi_Q_CMD_DEBUG_CMD As Integer = 9
    Public Const Gi_Q_CMD_RUN_INIT As Integer = 10
    Public Const Gi_Q_JOB_ACTIVE As Integer = 11
    Public Const Gi_Q_CMD_GET_CURR_FILE_NAME As Integer = 12
    Public Const Gi_Q_CMD_SIM_DEL_P As Integer = 13
    Public Const Gi_Q_CMD_READ_FROM_SD As Integer = 14
    Public Const Gi_Q_CMD_READ_100_FROM_SD As Integer = 15
    Public Const Gi_Q_CMD_SAVE_SUB_BLOCK_TO_SD As Integer = 16
    Public Const Gi_Q_CMD_SAVE_DATA_NOW As Integer = 17               'S
    Public Const Gi_Q_CMD_SAVE_UPLOAD_508 As Integer = 18
    Public Const Gi_Q_CMD_SAVE_UPLOAD_DATA_SECTION As Integer = 19
    Public Const Gi_Q_CMD_READ_BLOCK As Integer = 20
    Public Const Gi_Q_CMD_SET_OPER_MODE As Integer = 21
    Public Const Gi_Q_CMD_INTER_DEVICES As Integer = 22
    Public Const Gi_Q_CMD_PAUSE_AT_NEXT_PT As Integer = 23
    Public Const Gi_Q_CMD_NEW_PROJECT As Integer = 24
    Public Const Gi_Q_CMD_ALARM_RELOAD As Integer = 25
    Public Const Gi_Q_CMD_CANCEL_LEAK_TEST As Integer = 26
    Public Const Gi_Q_CMD_BACK_LEAK_TEST_VALVES As Integer = 27
    Public Const Gi_Q_CMD_SET_MANUAL_DEL_H_TARGET As Integer = 28

    Public Const Gi_Q_AUTO_MODE As Integer = 29
    Public Const Gi_Q_FLOW_CONTROL_TYPE As Integer = 30
    Public Const Gi_Q_TEST_CMD As Integer = 31
    Public Const Gi_Q_WARNNING_CLR_ALL_MEMORIES As Integer = 32
    Public Const Gi_Q_CMD_ZERO_TRANSDUCER As Integer = 33
    Public Const Gi_Q_CMD_SAVE_USERS_NOTES As Integer = 34
    Public Const Gi_Q_CMD_SET_RELAYS As Integer = 35
    ''' <summary>
    ''' This is one past the highest queue code (35). The codes run from 1 to 35 with no gaps, so a
    ''' new code takes 36 and this value moves to 37.
    ''' </summary>
    Public Const Gi_QUEUE_MAX As Integer = 36


    Public Gs_Cal_String_TX As String
    Public Gs_Heaters_String_TX As String
    Public Gs_Run_Config_String As String
    Public Gs_Mem_Block_Str As String


    'FOR GUI DEBUGING.....
    Private Const NEW_PROJECT_SAVE As Boolean = True
    ''' <summary>
    ''' Private, so these two can be used only inside _Public, unlike the Public SAVE pair below.
    ''' </summary>
    Private Const NEW_PROJECT_NO_SAVE As Boolean = False

    Public Const SAVE_WITH_DATA As Boolean = True
    Public Const SAVE_NO_DATA As Boolean = False


    Public Gs_Msg_Screen_Text As String

    Public Gs_Console_Mode As String

    Public Gi_Sec As Integer

    Public Gs_DT_String2 As String
    Public Gs_DATE_String As String

    Public Const KP_CONST_ENGLISH As Double = 85.486

    Public Const QM_CONST_ENGLISH As Double = 0.75
    Public Const QM_CONST_METRIC As Double = 21.2

    '1 to 7 port - legtht - 0 to 7: 7 port values
    Public Const Gi_METHOD2_MAX_TRAVERSE_MEMBERS As Integer = 49
    ''' <summary>
    ''' Limits a profile number to nine digits, the same count as the 1 to 9 in the PRO_201A_EQ_
    ''' names, though the two are separate constants.
    ''' </summary>
    Public Const Gi_PRO_MAX_DIGITS As Integer = 9

    ''' <summary>
    ''' PRO_ values are slot numbers in a project profile, running from 0 up to 172, the last being
    ''' PRO_201A_PM25_ONLY. Each slot has one fixed meaning, so changing a number moves that field
    ''' to a different slot.
    ''' </summary>
    Public Const PRO_CLIENT_NAME As Integer = 0
    Public Const PRO_PLANT_NAME As Integer = 1
    Public Const PRO_PROJECT_ADDRESS As Integer = 2
    Public Const PRO_UNIT_TYPE As Integer = 3
    Public Const PRO_STANDARD_PRESSURE As Integer = 4
    Public Const PRO_STANDARD_TEMPERATURE As Integer = 5
    Public Const PRO_CO2 As Integer = 6
    Public Const PRO_O2 As Integer = 7
    Public Const PRO_CO As Integer = 8
    Public Const PRO_N2 As Integer = 9
    Public Const PRO_STACK_GAS_MOL_WEIGHT_DRY As Integer = 10
    Public Const PRO_NOT_USED As Integer = 11
    Public Const PRO_STACK_GEOMETRY As Integer = 12
    Public Const PRO_DIST_LFW As Integer = 13
    Public Const PRO_DIST_LNW As Integer = 14
    Public Const PRO_DIST_LW As Integer = 15
    Public Const PRO_DIST_DOWNSTREAM As Integer = 16
    Public Const PRO_DIST_UPSTREAM As Integer = 17
    Public Const PRO_PORTS_USE As Integer = 18
    Public Const PRO_POINTS_USE As Integer = 19
    Public Const PRO_SAMPLE_TIME_IN_SECONDS As Integer = 20
    Public Const PRO_SEC_2_NOTIFY As Integer = 21
    Public Const PRO_AUTO_PAUSE As Integer = 22
    ''' <summary>
    ''' These three are the settings stored in the PRO_AUTO_PAUSE slot, not slot numbers. Their
    ''' values 0 to 2 coincide with the slot numbers for client, plant and address, so they must
    ''' never be used to index the profile.
    ''' </summary>
    Public Const AUTO_PAUSE_PORT As Integer = 0
    Public Const AUTO_PAUSE_POINT As Integer = 1
    Public Const AUTO_PAUSE_NONE As Integer = 2


    Public Const PRO_OVERRIDE_MIN As Integer = 23
    Public Const PRO_SQR_DEL_P_AVG_NATIVE As Integer = 24
    ''' <summary>
    ''' The averaged delta P (25) sits just before the per-point slots, which start at 26.
    ''' </summary>
    Public Const PRO_DEL_P_AVG As Integer = 25
    ''' <summary>
    ''' Traverse point n is in slot 25 + n; for example, point 12 is PRO_DEL_P_TP12 = 37, and point
    ''' 49 is 74. That gives 49 consecutive slots, the same count as
    ''' Gi_METHOD2_MAX_TRAVERSE_MEMBERS, so a loop over points can compute the slot without naming
    ''' each constant.
    ''' </summary>
    Public Const PRO_DEL_P_TP1 As Integer = 26
    Public Const PRO_DEL_P_TP2 As Integer = 27
    Public Const PRO_DEL_P_TP3 As Integer = 28
    Public Const PRO_DEL_P_TP4 As Integer = 29
    Public Const PRO_DEL_P_TP5 As Integer = 30
    Public Const PRO_DEL_P_TP6 As Integer = 31
    Public Const PRO_DEL_P_TP7 As Integer = 32
    Public Const PRO_DEL_P_TP8 As Integer = 33
    Public Const PRO_DEL_P_TP9 As Integer = 34
    Public Const PRO_DEL_P_TP10 As Integer = 35

    Public Const PRO_DEL_P_TP11 As Integer = 36
    Public Const PRO_DEL_P_TP12 As Integer = 37
    Public Const PRO_DEL_P_TP13 As Integer = 38
    Public Const PRO_DEL_P_TP14 As Integer = 39
    Public Const PRO_DEL_P_TP15 As Integer = 40
    Public Const PRO_DEL_P_TP16 As Integer = 41
    Public Const PRO_DEL_P_TP17 As Integer = 42
    Public Const PRO_DEL_P_TP18 As Integer = 43
    Public Const PRO_DEL_P_TP19 As Integer = 44

    Public Const PRO_DEL_P_TP20 As Integer = 45
    Public Const PRO_DEL_P_TP21 As Integer = 46
    Public Const PRO_DEL_P_TP22 As Integer = 47
    Public Const PRO_DEL_P_TP23 As Integer = 48
    ''' <summary>
    ''' PRO_DEL_P_TP49 (74) is the last point slot; the next slot, 75, is PRO_KP, so writing a 50th
    ''' point at 25 + 50 would overwrite the KP value.
    ''' </summary>
    Public Const PRO_DEL_P_TP24 As Integer = 49
    Public Const PRO_DEL_P_TP25 As Integer = 50
    Public Const PRO_DEL_P_TP26 As Integer = 51
    Public Const PRO_DEL_P_TP27 As Integer = 52
    Public Const PRO_DEL_P_TP28 As Integer = 53
    Public Const PRO_DEL_P_TP29 As Integer = 54

    Public Const PRO_DEL_P_TP30 As Integer = 55
    Public Const PRO_DEL_P_TP31 As Integer = 56
    Public Const PRO_DEL_P_TP32 As Integer = 57
    Public Const PRO_DEL_P_TP33 As Integer = 58
    Public Const PRO_DEL_P_TP34 As Integer = 59
    Public Const PRO_DEL_P_TP35 As Integer = 60
    Public Const PRO_DEL_P_TP36 As Integer = 61
    Public Const PRO_DEL_P_TP37 As Integer = 62
    Public Const PRO_DEL_P_TP38 As Integer = 63
    Public Const PRO_DEL_P_TP39 As Integer = 64

    Public Const PRO_DEL_P_TP40 As Integer = 65
    Public Const PRO_DEL_P_TP41 As Integer = 66
    Public Const PRO_DEL_P_TP42 As Integer = 67
    Public Const PRO_DEL_P_TP43 As Integer = 68
    Public Const PRO_DEL_P_TP44 As Integer = 69
    Public Const PRO_DEL_P_TP45 As Integer = 70
    Public Const PRO_DEL_P_TP46 As Integer = 71
    Public Const PRO_DEL_P_TP47 As Integer = 72
    Public Const PRO_DEL_P_TP48 As Integer = 73
    Public Const PRO_DEL_P_TP49 As Integer = 74

    Public Const PRO_KP As Integer = 75
    Public Const PRO_CP As Integer = 76
    Public Const PRO_NATIVE_STACK_TEMP As Integer = 77
    Public Const PRO_STACK_ABSOLUTE_PRESSURE As Integer = 78
    Public Const PRO_STACK_VELOCITY As Integer = 79

    ''' <summary>
    ''' These slots store Booleans inside the profile, next to the numeric values they qualify, so a
    ''' reader must handle them as flags and not as numbers.
    ''' </summary>
    Public Const PRO_STACK_TEMP_LIVE_BOOLEAN As Integer = 80
    Public Const PRO_STACK_PRESSURE_LIVE_BOOLEAN As Integer = 81
    Public Const PRO_NOZZLE_QM As Integer = 82
    Public Const PRO_NOZZLE_PM As Integer = 83
    Public Const PRO_NOZZLE_TM As Integer = 84

    Public Const PRO_NOZZLE_BWM As Integer = 85
    Public Const PRO_NOZZLE_BWS As Integer = 86
    Public Const PRO_NOZZLE_CAL_VAL As Integer = 87
    Public Const PRO_NOZZLE_USED As Integer = 88
    Public Const PRO_NOZZLE_PRESSURE_LIVE_BOOLEAN As Integer = 89
    Public Const PRO_NOZZLE_DGM_TEMP_LIVE_BOOLEAN As Integer = 90
    Public Const PRO_NOZZLE_STACK_TEMP_LIVE_BOOLEAN As Integer = 91

    Public Const PRO_K_ORIF_COEF As Integer = 92     '4- 92 
    Public Const PRO_K_K As Integer = 93

    Public Const PRO_NOTES As Integer = 94
    Public Const PRO_SET_TEMP_PROBE As Integer = 95
    Public Const PRO_SET_TEMP_FILTER As Integer = 96

    ''' <summary>
    ''' The eleven checkbox slots run from 97 to 107 without gaps.
    ''' </summary>
    Public Const PRO_CHECKBOX_JOB_INFO As Integer = 97
    Public Const PRO_CHECKBOX_PRE_CONSOLE_AUDIT As Integer = 98
    Public Const PRO_CHECKBOX_METHOD_1 As Integer = 99
    Public Const PRO_CHECKBOX_METHOD_2 As Integer = 100
    Public Const PRO_CHECKBOX_OTHER_PRE_TEST_DATA As Integer = 101
    Public Const PRO_CHECKBOX_NOZZLE_SIZE_SELECTION As Integer = 102
    Public Const PRO_CHECKBOX_K_FACTOR_CALCULATION As Integer = 103
    Public Const PRO_CHECKBOX_PRE_LEAK_TEST As Integer = 104
    Public Const PRO_CHECKBOX_SAMPLE_DATA As Integer = 105
    Public Const PRO_CHECKBOX_POST_LEAK_TEST As Integer = 106
    Public Const PRO_CHECKBOX_POST_CONSOLE_AUDIT As Integer = 107

    ''' <summary>
    ''' PRO_WHICH_K and the three live-K flags are followed by PRO_MANUAL_K_VAL at 112, closing the
    ''' K group before the unit type at 113.
    ''' </summary>
    Public Const PRO_WHICH_K As Integer = 108
    Public Const PRO_LIVE_K_TS_BOOLEAN As Integer = 109
    Public Const PRO_LIVE_K_TM_BOOLEAN As Integer = 110
    Public Const PRO_LIVE_K_PM_BOOLEAN As Integer = 111
    Public Const PRO_MANUAL_K_VAL As Integer = 112

    Public Const PRO_UNIT_IN_METRIC_P_TYPE As Integer = 113
    ''' <summary>
    ''' Alarms take slots 114 to 135 inclusive, 22 slots. Only the start, the two TBD slots at 129
    ''' and 130, and the end have names, so code that walks the alarms has to step from
    ''' PRO_ALARM_START to PRO_ALARMS_END.
    ''' </summary>
    Public Const PRO_ALARM_START As Integer = 114       'WORKS

    Public Const PRO_ALARMS_TBD_1 As Integer = 129
    Public Const PRO_ALARMS_TBD_2 As Integer = 130

    Public Const PRO_ALARMS_END As Integer = 135

    '-------------------------FIRMWARE VERSION 1121 ---------------------
    Public Const PRO_OTHER_DATA_MANUAL_MD As Integer = 136
    ''' <summary>
    ''' Slots 136 to 139 are grouped under the 1121 firmware marker and 140 onward under 1128. Both
    ''' follow the alarm block and take numbers after PRO_ALARMS_END.
    ''' </summary>
    Public Const PRO_OVEN_NOT_USE_FILTER As Integer = 137
    Public Const PRO_EPA_METHOD As Integer = 138
    Public Const PRO_NO_CONNECTION_PROGRESS As Integer = 139
    '-------------------------FIRMWARE VERSION 1121 ---------------------

    '-------------------------FIRMWARE VERSION 1128 ---------------------
    Public Const PRO_201A_FIRST_PT_TRAVERSE_TIME As Integer = 140
    Public Const PRO_P_BAR As Integer = 141
    Public Const PRO_PG_STATIC As Integer = 142
    Public Const PRO_STACK_GAS_VISCOSITY As Integer = 143
    Public Const PRO_STACK_GAS_VELOCITY_NATIVE As Integer = 144
    Public Const PRO_QS_CYCLONE_FT3_PER_MINUTE_not_used As Integer = 145
    ''' <summary>
    ''' Not the same slot as PRO_201A_TARGET_DEL_H_inH2O (158), despite the near-identical name;
    ''' code reading one will not see a value written to the other.
    ''' </summary>
    Public Const PRO_201A_TARGET_DELTA_H_inH2O As Integer = 146

    Public Const PRO_201A_METER_DEL_H_ABS As Integer = 147
    Public Const PRO_NATIVE_201A_METER_TEMP_USED As Integer = 148

    Public Const PRO_201A_ESTIMATE_RUN_TIME As Integer = 150

    '---
    Public Const PRO_JOB_INFO_LOCATION As Integer = 151
    Public Const PRO_JOB_INFO_DATE As Integer = 152
    Public Const PRO_JOB_INFO_RUN_NUMBER As Integer = 153
    Public Const PRO_JOB_INFO_PERSONNEL As Integer = 154
    Public Const PRO_JOB_INFO_PROJECT_NUMBER As Integer = 155

    '<><><><><>THEN EPA PM TYPE (l,M,H) for shaking - PM25 ONLY NOT USED <><><><><>
    Public Const PRO_201A_PM_TYPE As Integer = 156

    ''' <summary>
    ''' Flow is kept in two separate slots, this one and PRO_201A_QS_LPM at 171, with no link
    ''' between them in this module.
    ''' </summary>
    Public Const PRO_201A_Qs_CFM As Integer = 157
    Public Const PRO_201A_TARGET_DEL_H_inH2O As Integer = 158
    Public Const PRO_PITOT_ID As Integer = 159

    Public Const PRO_NOZZLE_ID As Integer = 160

    ''' <summary>
    ''' The ten 201a equation slots run from 161 to 170 without gaps, with the tenth named for
    ''' Reynolds, so they can be walked as PRO_201A_EQ_1 + k for k from 0 to 9.
    ''' </summary>
    Public Const PRO_201A_EQ_1 As Integer = 161          'EPA 201a CUTTING SIZE EQ - RECALC PROFILE
    Public Const PRO_201A_EQ_2 As Integer = 162          'EPA 201a CUTTING SIZE EQ - RECALC PROFILE
    Public Const PRO_201A_EQ_3 As Integer = 163          'EPA 201a CUTTING SIZE EQ - RECALC PROFILE
    Public Const PRO_201A_EQ_4 As Integer = 164          'EPA 201a CUTTING SIZE EQ - RECALC PROFILE
    Public Const PRO_201A_EQ_5 As Integer = 165          'EPA 201a CUTTING SIZE EQ - RECALC PROFILE
    Public Const PRO_201A_EQ_6 As Integer = 166          'EPA 201a CUTTING SIZE EQ - RECALC PROFILE
    Public Const PRO_201A_EQ_7 As Integer = 167          'EPA 201a CUTTING SIZE EQ - RECALC PROFILE
    Public Const PRO_201A_EQ_8 As Integer = 168          'EPA 201a CUTTING SIZE EQ - RECALC PROFILE
    Public Const PRO_201A_EQ_9 As Integer = 169          'EPA 201a CUTTING SIZE EQ - RECALC PROFILE

    Public Const PRO_201A_EQ_10_REYNOLDS As Integer = 170          'EPA 201a CUTTING SIZE EQ - RECALC PROFILE
    Public Const PRO_201A_QS_LPM As Integer = 171          'EPA 201a CUTTING SIZE EQ - RECALC PROFILE

    '<><><><><><><><><><> CAN'T PUT ANY "DEFAULT=" ON THIS ONE!!! NOT WORKING FOR BOOLEANS <><><><><><><><><
    Public Const PRO_201A_PM25_ONLY As Integer = 172       'BOOLEAN


    '==================================================================
    Public Gi_Change_Pt_Notification As Integer

    Public Gi_Box_Ports As Integer
    Public Gi_Box_Points As Integer
    Public Gi_TP_Used As Integer

    Public Gb_Port_Pause As Boolean        'FLAG FOR RUN SCREEN TO PAUSE AT TOP OF NEXT PORT
    Public Gb_Point_Pause As Boolean

    '===========================================================
    'LIST ALL TEST VARIABLES HERE
    Public Const Gi_JOB_INFO As Integer = 1
    ''' <summary>
    ''' These step codes run from 1 to 7, but not in the order of the PRO_CHECKBOX_ slots.
    ''' OTHER_PRE_TEST_DATA is step 3 yet checkbox 101, while METHOD_1 is step 4 and checkbox 99, so
    ''' a checkbox slot cannot be found by adding a fixed offset to the step code.
    ''' </summary>
    Public Const Gi_PRE_CONSOLE_AUDIT As Integer = 2
    Public Const Gi_OTHER_PRE_TEST_DATA As Integer = 3
    Public Const Gi_METHOD_1 As Integer = 4
    Public Const Gi_METHOD_2 As Integer = 5
    Public Const Gi_NOZZLE_SIZE_SELECTION As Integer = 6
    Public Const GI_K_FACTOR_CALCULATION As Integer = 7

    '=========== MUST PULL DIRECTLY FROM PRO_FILE DURRING INIT ===========
    Public Gf_Nozzle_Size_Selected As Double
    ''' <summary>
    ''' These are Doubles despite the f prefix, so values assigned to them keep full Double
    ''' precision.
    ''' </summary>
    Public Gf_Orifice_Coefficient As Double
    Public Gf_Molecular_Weight As Double
    Public Gf_Moisture_Content As Double
    Public Gf_Pitot_Tube_Coeff As Double
    Public Gf_Meter_Temperature As Double
    Public Gf_Stack_Absolute_Pressure As Double
    Public Gf_Stack_Temperature As Double
    Public Gf_K_Value As Double

    ''' <summary>
    ''' Carriage return then line feed, two characters; the empty strings concatenated on either
    ''' side add nothing.
    ''' </summary>
    Public Const sNEWLINE As String = "" & ChrW(13) & ChrW(10) & ""
    Public Const sTAB As String = "" & ChrW(9) & ""
    ''' <summary>
    ''' A character outside ASCII, so the bytes it produces depend on the text encoding used
    ''' wherever it is written or read.
    ''' </summary>
    Public Const sDEGREE As String = "°"

    Public Gi_Last_Recv_Block_Type As Integer

    Public Gb_Pump_Cal As Boolean           'ZOOM MODE FLAG PUMP CAL

    '-------------------------------
    Public Const Gi_CONNECTION_TIMEOUT_NORMAL As Integer = 100
    ''' <summary>
    ''' The long timeout is 1.5 times the normal one, 150 against 100.
    ''' </summary>
    Public Const Gi_CONNECTION_TIMEOUT_LONG As Integer = 150

    Public Gd_TC_Probe As Double

    Public Gd_TC_Oven As Double

    Public Gd_TC_Filter As Double

    Public Gd_TC_Exit As Double

    Public Gd_TC_AUX As Double

    Public Gd_TC_DGM As Double

    Public Gd_TC_Spare As Double
    Public Gd_TC_Spare_A As Double


    Public Gi_Ext_ADC_1 As Integer
    Public Gi_Ext_ADC_1_A As Integer

    Public Gi_Ext_ADC_2 As Integer
    Public Gi_Ext_ADC_2_A As Integer

    Public Gb_Water As Boolean
    Public Gb_External_Paused As Boolean

    Public Gd_DGM_m3 As Double
    Public Gs_DGM_Whatever_Unit As String
    Public Gb_DGM_English_Unit As Boolean

    Public Gs_Outbound As String

    ''' <summary>
    ''' The three block type codes are distinct small integers from 1 to 3.
    ''' </summary>
    Public Const BLOCK_TYPE_ADC As Integer = 1              'TC & ADC reading to send
    Public Const BLOCK_TYPE_ACTUAL_VALS As Integer = 2
    Public Const BLOCK_TYPE_RUN_STATS As Integer = 3

    ''' <summary>
    ''' Every IB_ index in this module is between 0 and 91, so all of them are below this 110.
    ''' </summary>
    Public Const sMAX_IN_ARRAY As Integer = 110

    ''' <summary>
    ''' Each thermocouple and external ADC takes a pair of slots, a value at an even index and its
    ''' _A partner at the next odd index, from 0 to 19. This keeps the pair adjacent.
    ''' </summary>
    Public Const IB_TC_EXIT As Integer = 0
    Public Const IB_TC_EXIT_A As Integer = 1
    Public Const IB_TC_FILTER As Integer = 2
    Public Const IB_TC_FILTER_A As Integer = 3
    Public Const IB_TC_OVEN As Integer = 4
    Public Const IB_TC_OVEN_A As Integer = 5
    Public Const IB_TC_PROBE As Integer = 6
    Public Const IB_TC_PROBE_A As Integer = 7
    Public Const IB_TC_STACK As Integer = 8
    Public Const IB_TC_STACK_A As Integer = 9
    Public Const IB_TC_AUX As Integer = 10          'For 201a
    Public Const IB_TC_AUX_A As Integer = 11
    Public Const IB_TC_DGM As Integer = 12
    Public Const IB_TC_DGM_A As Integer = 13
    Public Const IB_TC_SPARE As Integer = 14
    Public Const IB_TC_SPARE_A As Integer = 15
    Public Const IB_EXT_ADC_1 As Integer = 16       'For 201a
    Public Const IB_EXT_ADC_1_A As Integer = 17
    Public Const IB_EXT_ADC_2 As Integer = 18
    Public Const IB_EXT_ADC_2_A As Integer = 19

    ''' <summary>
    ''' This single entry at 20 breaks the even/odd pattern, so the barometer and transducer pairs
    ''' after it start on odd indices (21, 23, 25, 27).
    ''' </summary>
    Public Const IB_MEM_SLOT_N_MUX_BLOCK_NUM As Integer = 20

    Public Const IB_ADC_BARO As Integer = 21
    Public Const IB_ADC_BARO_A As Integer = 22
    Public Const IB_ADC_DELTA_P As Integer = 23
    Public Const IB_ADC_DELTA_P_A As Integer = 24
    Public Const IB_ADC_DELTA_H As Integer = 25
    Public Const IB_ADC_DELTA_H_A As Integer = 26
    Public Const IB_ADC_VAC As Integer = 27
    Public Const IB_ADC_VAC_A As Integer = 28

    ''' <summary>
    ''' Multi-part values put their high part first and their low part at the next index; durations,
    ''' DGM, flow, K factor and elapsed traverse time all follow this order.
    ''' </summary>
    Public Const IB_TEST_DURATION_HI As Integer = 29
    Public Const IB_TEST_DURATION_LO As Integer = 30
    Public Const IB_INTERNAL_TEMPERATURE As Integer = 31
    Public Const IB_STATUS_0 As Integer = 32

    Public Const IB_RUN_PT_SAMPLE_IN_SEC_H As Integer = 33
    Public Const IB_RUN_PT_SAMPLE_IN_SEC_L As Integer = 34
    Public Const IB_RUN_CURR_SAMPLE_IN_SEC_H As Integer = 35
    Public Const IB_RUN_CURR_SAMPLE_IN_SEC_L As Integer = 36

    ''' <summary>
    ''' IB_DGM_HI_8 at 77 is a separate slot from this HI/LO pair, far from it in the array.
    ''' </summary>
    Public Const IB_DGM_HI As Integer = 37
    Public Const IB_DGM_LO As Integer = 38

    Public Const IB_VAL_MAIN As Integer = 39
    Public Const IB_VAL_BYPASS As Integer = 40
    Public Const IB_STATUS_1 As Integer = 41
    Public Const IB_ALARM_VALUES As Integer = 42
    Public Const IB_DEL_H_TARGET As Integer = 43

    Public Const IB_LAST_PC_COMMAND As Integer = 44
    Public Const IB_RTC_YYMM As Integer = 45
    Public Const IB_RTC_DDHH As Integer = 46
    Public Const IB_RTC_MMSS As Integer = 47
    ''' <summary>
    ''' The IB_ indices run from 0 to 91 without a gap, so each number from 0 to 91 names exactly
    ''' one slot.
    ''' </summary>
    Public Const IB_RCVED_ID As Integer = 48

    Public Const IB_FLOW_1MIN_HI As Integer = 49
    Public Const IB_FLOW_1MIN_LO As Integer = 50
    Public Const IB_VAL_LEVEL_4LEAK_TEST As Integer = 51
    Public Const IB_VAC_MAX As Integer = 52
    Public Const IB_HEATERS_LEVELS As Integer = 53

    Public Const IB_HEATER_PROBE_TARGET As Integer = 54
    Public Const IB_HEATER_OVEN_FILTER_TARGET As Integer = 55
    Public Const IB_PORT_POINT_4_RUN As Integer = 56
    Public Const IB_PORT_POINT_CURRENT As Integer = 57
    Public Const IB_PORT_POINT_NEXT As Integer = 58

    Public Const IB_K_FACTOR_HI As Integer = 59
    Public Const IB_K_FACTOR_LO As Integer = 60

    Public Const IB_CURRENT_SD_BLOCK As Integer = 61
    Public Const IB_CURRENT_TOTAL_SAMPLE_PTS As Integer = 62
    Public Const IB_PERCENT_ISO_POINT As Integer = 63
    Public Const IB_PERCENT_ISO_1MIN As Integer = 64
    Public Const IB_PERCENT_ISO_RUN As Integer = 65

    Public Const IB_1MIN_COUNT_DOWN As Integer = 66
    Public Const IB_DGM_VS_DEL_H_AUDIT As Integer = 67      'NOT USED
    Public Const IB_LPM_USING_DEL_H_X10 As Integer = 68

    Public Const IB_LAST_FAST_ISO_CAL As Integer = 69
    Public Const IB_LEAK_TEST_STATE As Integer = 70
    Public Const IB_LAST4DIGITS_SD_BLOCK As Integer = 71
    Public Const IB_SD_SUBBLOCK_N_OUTPUT_VAL As Integer = 72
    Public Const IB_MANUAL_DEL_H_TARGET As Integer = 73
    Public Const IB_FAST_ISO_PERCENT As Integer = 74
    Public Const IB_SAMPLE_DURATION_HI As Integer = 75
    Public Const IB_SAMPLE_DURATION_LO As Integer = 76
    Public Const IB_DGM_HI_8 As Integer = 77
    Public Const IB_SIMULATED_DELTA_P As Integer = 78
    Public Const IB_FC_PERCENT_OFFSET As Integer = 79
    Public Const IB_DELTA_P_RUNNING_AVERAGE As Integer = 80

    '================EPA 201a VARIABLES ================================
    Public Const IB_201A_DELTA_H_TARGET As Integer = 81
    ''' <summary>
    ''' Another high-then-low pair inside the 201a group, at 82 and 83.
    ''' </summary>
    Public Const IB_CURRENT_TRAVERSE_ELAPSE_H As Integer = 82
    Public Const IB_CURRENT_TRAVERSE_ELAPSE_L As Integer = 83
    Public Const IB_201A_DELTA_P_USED As Integer = 84
    Public Const IB_TARGET_DELTA_H As Integer = 85

    Public Const IB_CONSOLE_MODE_N_B_TEMP As Integer = 86           'To clarify and compact MCU's code

    Public Const IB_CAL_ZEROES_UPDATE_ADD As Integer = 87
    Public Const IB_CAL_ZEROES_UPDATE_VAL As Integer = 88

    ''' <summary>
    ''' One address slot followed by a high and a low data slot, at 89 to 91; these are the last IB_
    ''' indices in this module.
    ''' </summary>
    Public Const IB_STAT_ADD_10n9 As Integer = 89
    Public Const IB_STAT_DATA_H As Integer = 90
    Public Const IB_STAT_DATA_L As Integer = 91


    '=========== EXTERNS.VB ========================================
    Public moComm As Object                         ' ActiveX control

    Public Const Gi_DECOY1 As Integer = 323

    Public Gi_Baro_ADC_ As Integer
    Public Gb_Single_Heater_ As Boolean

    Public Const Gi_CAL_TABLE_LEDGER_LENGTH As Integer = 40

    Public Gb_Program_End_Flag As Boolean

    ''' <summary>
    ''' Two independent limits, a threshold of 5 and 2 tries.
    ''' </summary>
    Public Const Gi_COMM_TEST_THRESHOLD As Integer = 5
    Public Const Gi_COMM_TEST_TRIES As Integer = 2

    Public Gi_TCP_Inbound_Len As Integer

    ''' <summary>
    ''' Both serial numbers have the same fixed length, 16. The user-assigned name length, 64,
    ''' equals Gi_NOTES_LENGTH_64.
    ''' </summary>
    Public Const CONSOLE_SERIAL_NUMBER_LEN As Integer = 16
    Public Const DGM_SERIAL_NUMBER_LEN As Integer = 16

    Public Const USER_ASSIGNED_CONSOLE_NAME_LEN As Integer = 64

    Public Gs_Single_Heater As String
    ''' <summary>
    ''' 508 is four less than the 512 in the memory and block names above.
    ''' </summary>
    Public Const Gi_SECTOR_DATA_SIZE As Integer = 508

    Public Gs_LB_Inbound As String
    Public Gi_Out_Command As Integer
    Public Gs_OutData As String

    Public Const Gi_NUM_OF_DATA_PTS_INCL_CHECKSUM As Integer = 110

    Public Gd_DGM_Index_Multiplier As Double
    Public Gd_DGM_Index_Multiplier_Temp As Double

    Public Const Gi_PROFILE_DEF_LENGTH As Integer = 45


    Public Const Gi_SUB_BLOCK_LEN As Integer = 110

    Public Const WAIT_4_CONSOLE As Integer = 0
    Public Const WAIT_4_CONSOLE_INIT As Integer = 1

    Private bResult2 As Boolean

    '==================================================================
    '         IMPORTANT *** DON'T TOUCH CMD DEFINITIONS !!! ** 
    '==================================================================
    Public Const Gc_CMD_AUTO As String = "A"
    ''' <summary>
    ''' Forty-two command letters, each one distinct. Many pairs differ only by case, such as "A"
    ''' and "a" or "P" and "p", so command matching has to be case-sensitive. The backtick in
    ''' cCOMMAND_SEPERATOR is not among them, so it can divide commands in one string without being
    ''' read as a command.
    ''' </summary>
    Public Const Gc_CMD_CANCEL_LEAK_TEST As String = "a"
    Public Const Gc_CMD_HEATERS_SAVE As String = "B"
    Public Const Gc_CMD_ZERO_TRANSDUCER As String = "b"
    Public Const Gc_CMD_CALIB_SAVE As String = "C"
    Public Const Gc_CMD_SET_RTC As String = "c"
    Public Const Gc_CMD_ZERO_DGM As String = "D"
    Public Const Gc_CMD_SET_MEMORY_SLOT As String = "d"
    Public Const Gc_CMD_FLOW_CONTROL_TYPE As String = "f"             'Auto or manual - "V55"
    Public Const Gc_CMD_GET_CAL_TABLE_N_SOME As String = "G"
    Public Const Gc_CMD_SET_MANUAL_DEL_H_TARGET As String = "h"       ' Moved from capital "V" 
    Public Const Gc_CMD_SET_HEATERS As String = "H"
    Public Const Gc_CMD_INTER_DEVICES As String = "I"
    Public Const Gc_SET_SD_ADD_2_START As String = "i"
    Public Const Gc_JOB_ACTIVE As String = "J"
    Public Const Gc_CMD_VAC_LEVEL As String = "K"
    Public Const Gc_CMD_SIM_DEL_P As String = "k"
    Public Const Gc_CMD_BACK_LEAK_TEST_VALVES As String = "L"
    Public Const Gc_CMD_SET_OPER_MODE As String = "M"
    Public Const Gc_CMD_NEW_PROJECT As String = "N"
    Public Const Gc_CMD_NUMBERS As String = "n"
    Public Const Gc_CMD_PAUSE As String = "P"
    Public Const Gc_CMD_TEST_CMD As String = "O"
    Public Const Gc_CMD_CLEAR_CONSOLE_STAT As String = "o"
    ''' <summary>
    ''' Pauses at the next point, while upper-case "P" is Gc_CMD_PAUSE; the two differ only by case.
    ''' </summary>
    Public Const Gc_CMD_PAUSE_AT_NEXT_PT As String = "p"
    Public Const Gc_CMD_ALARM_RELOAD As String = "Q"
    Public Const Gc_CMD_RUN_INIT As String = "R"
    Public Const Gc_CMD_SET_RELAYS As String = "r"

    Public Const Gc_CMD_SAVE_DATA_NOW As String = "S"
    Public Const Gc_CMD_SAVE_SUB_BLOCK_TO_SD As String = "s"
    Public Const Gc_CMD_READ_100_FROM_SD As String = "T"
    Public Const Gc_CMD_READ_FROM_SD As String = "t"
    Public Const Gc_CMD_SAVE_UPLOAD_508 As String = "U"
    Public Const Gc_CMD_SAVE_UPLOAD_DATA_SECTION As String = "u"
    Public Const Gc_CMD_READ_BLOCK As String = "v"
    Public Const Gc_CMD_SET_DEL_H_KFACTOR As String = "V"
    Public Const Gc_CMD_NO_RAW_ADC As String = "X"
    Public Const Gc_CMD_WARNNING_CLR_ALL_MEMORIES As String = "x"
    Public Const Gc_CMD_SEND_RAW_ADC As String = "Y"
    Public Const Gc_CMD_RESET_CONSOLE As String = "y"
    Public Const Gc_CMD_DEBUG_CMD As String = "Z"
    Public Const Gc_CMD_PC_BLOCK_NUMBER As String = "z"

End Module
