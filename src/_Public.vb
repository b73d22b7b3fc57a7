' Shared state for the whole program and a few helpers: public flags, counters, buffers, marker
' strings and lookup arrays that other code reads and writes directly, with no locking or
' accessors. UniformLen fits a string to a fixed width. Comm_Config creates the moComm connection
' object, or disposes and recreates it. ControlArrayUtils.getControlArray turns numbered controls
' on a form into an index-addressable array. Comm_Config must first run with an empty argument so
' that moComm exists before any later call asks it to dispose its socket.
Imports System.ServiceModel

Imports RWC
Imports System.Runtime.InteropServices
Imports System.IO.Ports


Partial Module _Public


#Region "NEW-7000"

    ''' <summary>
    ''' Thirteen numbered communication debug integers that all start at zero; nothing in this file
    ''' reads or changes them.
    ''' </summary>
    Public Gi_Comm_Debug_1 As Integer = 0
    Public Gi_Comm_Debug_2 As Integer = 0
    Public Gi_Comm_Debug_3 As Integer = 0
    Public Gi_Comm_Debug_4 As Integer = 0
    Public Gi_Comm_Debug_5 As Integer = 0
    Public Gi_Comm_Debug_6 As Integer = 0
    Public Gi_Comm_Debug_7 As Integer = 0
    Public Gi_Comm_Debug_8 As Integer = 0
    Public Gi_Comm_Debug_9 As Integer = 0
    Public Gi_Comm_Debug_10 As Integer = 0
    Public Gi_Comm_Debug_11 As Integer = 0
    Public Gi_Comm_Debug_12 As Integer = 0
    Public Gi_Comm_Debug_13 As Integer = 0
#End Region


    ''' <summary>
    ''' A VB array bound is the upper index, so this scratch buffer holds 65535 bytes, indices 0 to
    ''' 65534.
    ''' </summary>
    Public GByt_Temp(65534) As Byte

    Public Gs_Wireless_Out As String = ""
    Public Gs_Foo As String = ""

    Public Gb_Flag_Update_method_buttons As Boolean = False
    Public Gb_Stack_Press_Bypass As Boolean = False
    Public Gb_Skip_Inbound_Once As Boolean = False

    Public Gi_Current_Mem_Slot As Integer = 0
    Public Gi_Update_New_Del_H_2_Console As Integer = 0
    Public Gb_Nozzle_Screen_Update_Pm As Boolean = True

    Public Gs_FW_Uploaded_Re_Connect_Flag As String = ""
    Public i_Get_Out_Counter As Integer = 0
    Public b_Trying_To_Connect As Boolean = False
    Public Gb_New_Static_Stack_Pressure As Boolean = False
    Public Gi_201a_Base_Temperature As Integer = 0

    Public Gi_Block_Type_ADC_Counter As Integer = 0

    ''' <summary>
    ''' Current position in the Gs_201a_* arrays below, each of which holds 14 entries (indices 0 to
    ''' 13).
    ''' </summary>
    Public Gi_201a_Index As Integer = 0 '-start out from point 0.

    ''' <summary>
    ''' The nine Gs_201a_* arrays share one bound of 13, so a single index value selects the
    ''' matching entry in every one of them.
    ''' </summary>
    Public Gs_201a_clk(13) As String
    Public Gs_201a_DGM(13) As String
    Public Gs_201a_DEL_P(13) As String
    Public Gs_201a_DEL_H(13) As String
    Public Gs_201a_VAC(13) As String
    Public Gs_201a_TC_DGM(13) As String
    Public Gs_201a_TC_STACK(13) As String
    Public Gs_201a_TC_FILTER(13) As String
    Public Gs_201a_TC_IMP(13) As String


#Region "Saving to Console..."
    Public Gi_Display_Connecting_Counter As Integer = 0
    Public Gb_Still_Saving_2_Console As Boolean = False
    Public Gb_Job_Info_New_Project_Flag As Boolean = False
    Public Gi_Save_2_Console_Timer_Counter As Integer = 0
    Public Gb_Aboard_Save_Str_2_Console As Boolean = False
    Public Gb_Auto_Saving_Abort As Boolean = True
#End Region

    ''' <summary>
    ''' A 50 by 7 string grid: rows 0 to 49, columns 0 to 6.
    ''' </summary>
    Public sSD_Data(49, 6) As String
    Public Gb_Allow_Delta_P_Sim As Boolean = False

    Public Gi_Set_Sample_Time_Active As Integer = 0
    Public Gb_Set_Sample_Time_Reload As Boolean = False
    Public Gb_Set_Sample_Time_Active As Boolean = False
    Public Gb_Clear_Inbound_Buffer As Boolean = False

    Public Gi_Export_Fix_Hanging_at_the_end As Integer = 0

    Public sDP_TEMPERATURE_SEP_CHAR As String = "|"

    Public Gi_Current_Sample_Pt As Integer = 0
    Public Gi_Total_Sample_Pt As Integer = 0
    Public Gb_Onetime_Auto_Switch As Boolean = True

    Public Gb_Uploading_Launch As Boolean = False

    Public Gs_Got_Inbounds_What2Do As String = ""

    Public Gb_Console_Debug_Mode As Boolean = False
    Public Gb_Comm_Debug As Boolean = True

    Public Gi_Rx_Seq_number As Integer = 0


    Public Gi_Del_H_To_Get_To As Integer = 0
    Public Gi_Busy_Msg_Delay As Integer = 0

    ''' <summary>
    ''' Kept as a string, not a number, so it can be compared with or written into text lines
    ''' directly.
    ''' </summary>
    Public Gs_CURRENT_AUDIT_FILE_VERSION As String = "3"
    ''' <summary>
    ''' 201 audit line slots, indices 0 to 200.
    ''' </summary>
    Public Gs_Audit_File_Line(200) As String

    Public Gb_Save_Data_Stream As Boolean = False
    Public Gb_TXing_Block As Boolean = False

    Public Gs_facilitator_What2Do As String = "INIT"
    Public Gb_Init_Test_Run_On_Console As Boolean = False

    Public Gi_Retry_TX_Count As Integer = 0
    Public Gi_Retry_TX_Gave_Up As Integer = 0
    ''' <summary>
    ''' Starts at -1, a value a counter that counts up from zero never takes, so it can be told
    ''' apart from a real count.
    ''' </summary>
    Public Gi_Alarm_Reload_TX_Counter As Integer = -1
    ''' <summary>
    ''' Starts at 99999, well outside the range a block counter starting at 1 reaches early on.
    ''' </summary>
    Public Gi_Save_Last_Good_PC_Block_Number As Integer = 99999

    Public Gs_Default_Profile As String = "C:\Talrotec\XC5000_Default_Profile.txt"
    Public Gs_Firmware_File As String = "C:\Talrotec\5_Main.hex"
    Public Gs_Location_4_Chart As String = "C:\Talrotec\Min_Traverse_Pt.png"

    Public Gi_Audit_Cal_Manual_Control As Integer = 0

    Public Go_Read_ONLY_Back_Color As Object = System.Drawing.Color.Violet

    Public Gs_Pre_Console_Audit As String = ""

    Public Gb_Export_Skip_Until_TEST_START As Boolean = False

    Public Gi_Delay_Clearing_Project As Integer = 0

    Public Gi_Mode_To_Get_To As Integer = -1
    Public Gi_Mode_To_Get_To_Active As Integer = 0
    Public Gi_201a_Stage As Integer = 0

    Public Gi_Auto_Set_Mode_Delay As Integer = 0
    Public Gi_AUTO_SET_MODE_CLEAR As Integer = 0

    Public Gb_OK_While_Updating As Boolean = False

    Public Gb_Save_Block_Error As Boolean = False

    Public Gi_SD_Read_Retries As Integer = 0

    Public Gi_Debug_TX_Str_len As Integer = 0
    Public Gi_Debug1 As Integer = 0
    Public Gi_Debug2 As Integer = 0

    Public Gi_Auto_Connect As Integer = 0
    Public Gi_Temp_Probe_Target As Integer = -9999
    Public Gi_Temp_Heater_Filter_Target As Integer = -9999

    Public Gi_Good_Block_Count As Integer = 0
    Public Gb_Stack_Press_Enable_Transfer_Button As Boolean = False
    Public Gb_Transfer_Stack_Press_2_Method2 As Boolean = False

    Public Gb_Busy_Msg_Active As Boolean = False
    Public Gb_Lost_Connection_Active As Boolean = False

    Public Gb_TX_Enabled As Boolean = True
    Public Gb_Launch_Busy_Msg As Boolean = False

    Public Gb_Debug_Screen_Dispose As Boolean = False
    Public Gi_Debug_Scrn_Alive As Integer = 0


    Public Gi_Re_TX_Delay_Max As Integer = 50  '50 x 100ms = 5 seconds
    Public Gi_TX_Given_Up_Max As Integer = 100

    ''' <summary>
    ''' Declared without As, so under the language rules it is typed Object (or Variant-like) and
    ''' holds a Boolean only by assignment.
    ''' </summary>
    Public Gb_Switch_2_Main_Screen = False
    Public Gs_Stats As String = ""

    Public Gi_SD_Blocks_Used As Integer = 0
    Public Gi_SD_Data_Point_Count As Integer = 0

    Public Gi_SD_Data_PT_Processed As Integer = 0
    Public Gi_SD_Reading_Address As Integer = 0

    ''' <summary>
    ''' Built from a quote, a tab, a comma and a quote, so it sits between two quoted fields,
    ''' closing one and opening the next. For example, A and B joined by it and wrapped in outer
    ''' quotes give "A", tab, ",", "B".
    ''' </summary>
    Public Gs_Member_Sep As String = """" & vbTab & "," & """"
    Public Gb_First_Time_Parse As Boolean = False

    ''' <summary>
    ''' A 4 by 51 grid: rows 0 to 3, columns 0 to 50.
    ''' </summary>
    Public Gs_Ext_Notification(3, 50) As String

    Public Gs_Text_View As String = ""

    Public Gb_Busy_Saving2Console As Boolean = False

    Public Gs_Busy_Msg As String = ""


    Public Gi_Main_Focus As Integer = 5

    Public Gb_Launch_Console_Audit As Boolean = False

    Public Gs_Data_File As String = ""
    Public Gi_Data_File_Name_Read_Counter As Integer = 0

    Public Gi_Mode_Update_Delay As Integer = 0
    Public Gb_Launch_Cal As Boolean = False

    Public Gb_Profile_Was_Loaded As Boolean = False
    Public Gs_Location_4_EPA_Method5_Manual As String = "C:\Talrotec\EPA_Method_05.pdf"

    Public Gb_Do_Postleak As Boolean = False
    Public Gs_CFG_Target_IP As String = "192.168.1.5"
    Public Gs_CFG_Target_Port As String = "81"
    Public Gs_CFG_Connection_Type As String = ""
    Public Gs_CFG_Target_CommPort As String = ""
    Public i_Disconnection_Delay As Integer = 0
    Public Gs_Run_Pause As String = ""
    Public Gs_Mode As String = ""

    Public Gb_No_Disconnection_Checking As Boolean = False
    Public Gb_Change_Notification As Boolean = False

    Public Gb_SD_Type_HC As Boolean = False

    ''' <summary>
    ''' The framing markers below are single-character strings. Most come in start/end pairs, and
    ''' every one is a different character from the others.
    ''' </summary>
    Public s_BLOCK_PC_START As String = "ú"
    Public s_BLOCK_PC_END As String = "ù"

    Public sBLOCK_512_SD_START As String = "ø"
    Public sBLOCK_512_SD_END As String = "÷"

    Public sBLOCK_SD_START As String = "ö"
    Public sBLOCK_SD_END As String = "õ"

    Public Gs_START_OF_TXT_MARKER As String = "ô"
    Public Gs_END_OF_TXT_MARKER As String = "ó"

    Public Gs_LAST_SD_WRITTEN_BLOCK As String = "ò"

    Public Gs_START_OF_STAT_MARKER As String = "ñ"
    Public Gs_END_OF_STAT_MARKER As String = "ð"

    Public Gs_BLOCK_PC_ABORT As String = "ï"
    ''' <summary>
    ''' 101 slots, indices 0 to 100.
    ''' </summary>
    Public Gs_SD_100(100) As String

    ''' <summary>
    ''' A tab followed by a comma, the same tab-comma core as Gs_Member_Sep but without the quotes.
    ''' </summary>
    Public Gs_Exp_Seperator As String = vbTab & ","


    Public Gb_Large_Block_Mode As Boolean = False
    Public Gb_EOB_Large_Block As Boolean = False
    Public Gs_Large_Block As String = ""


    Public Gi_Stat_Socket_Reconnect As Integer = 0
    Public Gi_Last_Good_PC_Block As Integer = 0

    Public Gi_Tx_Block_Num As Integer = 1


    Public Gi_100msCounter As Integer = 0
    Public Gb_LED_Sampling As Boolean = False
    Public Gb_LED_Pause As Boolean = False
    Public Gb_LED_Alert As Boolean = False
    Public Gb_LED_H2O As Boolean = False
    Public Gb_LED_Orsat As Boolean = False

    Public Gb_Ext_Input_Relay_1 As Boolean = False
    Public Gb_Ext_Input_Relay_2 As Boolean = False

    Public Gb_Pump_Audit As Boolean = False
    Public Gi_PWM_Main_Audit As Integer = 0
    Public Gi_PWM_Bypass_Audit As Integer = 0

    Public Gi_Alive_TX_Audit As Integer = 0
    Public Gb_Alive_Calibration As Boolean = False
    Public Gi_Alive_TX_Cal_n_Audit As Integer = 0
    ''' <summary>
    ''' Declared without As, so it is Object-typed and holds an Integer only by assignment.
    ''' </summary>
    Public Gi_Leak_Test_Active = 0
    Public Gb_Checking_4_Disconnection As Boolean = True
    Public Gb_Prog_Mode As Boolean = False

    Public Gd_Flow_Rate_LPM_Via_Del_H As Double = 0
    Public Gd_Flow_Rate_LPM_Via_DGM As Double = 0

    ''' <summary>
    ''' 36 queue slots, indices 0 to 35.
    ''' </summary>
    Public Gs_TX_Queue(35) As String

    Public Gb_TX_Cal As Boolean = False
    Public Gb_TX_Heaters As Boolean = False
    Public Gi_Tx_Block_ID As Integer = 0
    Public Gi_Rx_Block_ID As Integer = 0

    Public Gl_Test_Duration As Long = 0
    Public Gl_Sample_Duration As Long = 0

    Public Gd_DGM_in_Litre As Double = 0.0


    Public Gs_Leak_Test_Result As String = ""
    Public Gb_LeakTest_Passed As Boolean = False

    Public Gb_LeakTestScreen_Mode_Preleakcheck As Boolean = True


    Public Gb_CTS As Boolean = True

    Public Gb_Pump_Monitor As Boolean = False
    Public Gb_Probe As Boolean = False
    Public Gb_Oven As Boolean = False

    Public Gi_PWM_Main As Integer = 500
    ''' <summary>
    ''' Field initializers run in declaration order, so this copies the 500 already stored in
    ''' Gi_PWM_Main. It is a one-time value copy; later changes to Gi_PWM_Main do not reach it.
    ''' </summary>
    Public Gi_PWM_Main_Cal As Integer = Gi_PWM_Main
    Public Gi_PWM_Bypass As Integer = 500
    ''' <summary>
    ''' Same as Gi_PWM_Main_Cal. It takes Gi_PWM_Bypass's initial 500 once, and moving these two
    ''' lines above their sources would make the copies zero.
    ''' </summary>
    Public Gi_PWM_Bypass_Cal As Integer = Gi_PWM_Bypass
    Public Gi_PWM_Freq As Integer = 250

    Public Gs_ROM_ID As String = ""
    Public Gi_Main_Version As Integer = 0

    Public Gl_100ms_Counter As Long = 0
    Public Gb_Primary_Timers_Enable As Boolean = True

    Public Gs_Firmware_Upload_Status As String = ""
    Public Gb_Firmware_Upload_Status As Boolean = False

    Public Gi_Current_Port As Integer = 0
    Public Gi_Current_Point As Integer = 0
    Public Gi_Seconds_Remained As Integer = 0

    Public Gi_Seconds_At_Each_Pt As Integer = 0
    Public Gi_Ports_Max As Integer = 0
    Public Gi_Points_Max As Integer = 0
    Public Gi_Traver_Pt_Max As Integer = 0
    Public Gi_Port_Next As Integer = 0
    Public Gi_Point_Next As Integer = 0

    ''' <summary>
    ''' Profile values and their names use the same 0 to 200 index, so entry i of each array belongs
    ''' together.
    ''' </summary>
    Public Gs_Run_Profile(200) As String
    Public Gs_Run_Profile_Name(200) As String
    ''' <summary>
    ''' Member numbers for alarm settings, 1 through 5. Index 0 is never named here.
    ''' </summary>
    Public ALARM_MEMBER_LO As Integer = 1
    Public ALARM_MEMBER_HI As Integer = 2
    Public ALARM_MEMBER_DELAY As Integer = 3
    Public ALARM_MEMBER_RESET As Integer = 4
    Public ALARM_MEMBER_ACTION As Integer = 5
    ''' <summary>
    ''' 50 TextBox slots that stay Nothing until code assigns controls to them.
    ''' </summary>
    Public Gs_PORT(49) As TextBox
    Public Gs_POINT(49) As TextBox
#Region "Runtime Statistics"
    Public Gi_Err_Large_Block_CS As Integer = 0
    Public Gi_Err_Stream_Data_CS As Integer = 0
    Public Gi_Err_Large_Block_EOB As Integer = 0

    Public Gi_Log_Large_Block_Good As Integer = 0
    Public Gi_Log_Stream_Data_Good As Integer = 0

    Public Gi_CS_Good_Counter As Integer = 0
#End Region

#Region "For Export string..."
    Public Gb_CheckBox_Job_Info As Boolean = False
    Public Gb_CheckBox_Pre_Console_Audit As Boolean = False
    Public Gb_CheckBox_Other_Pre_Test_Data As Boolean = False
    Public Gb_CheckBox_Method_1 As Boolean = False
    Public Gb_CheckBox_Method_2 As Boolean = False
    Public Gb_CheckBox_Nozzle_Size_Selection As Boolean = False
    Public Gb_CheckBox_K_Factor_Calculation As Boolean = False
    Public Gb_CheckBox_Pre_Leak_Test As Boolean = False
    Public Gb_CheckBox_Sample_Data As Boolean = False
    Public Gb_CheckBox_Post_Leak_Test As Boolean = False
    Public Gb_CheckBox_Post_Console_Audit As Boolean = False
#End Region


#Region "Flags and others for connections"


    Public Gb_Not_Connected As Boolean = True
    Public Gb_Prog_End As Boolean = False
    Public Gb_First_Rcvd_Block As Boolean = True

    Public Gs_Cal_String As String = ""

    Public Gb_English_Unit As Boolean = False

    Public Gi_Connection_Timeout As Integer = 100
    Public Gi_Connection_Back2Normal As Integer = 0




    ''' <summary>
    ''' A 25 by 25 grid, indices 0 to 24 in both dimensions.
    ''' </summary>
    Public Gf_TP_Cir(24, 24) As Single

    ''' <summary>
    ''' Each Gf_TP_Cir_4xN array is 5 by N+1 because both bounds are upper indices. For example, 4x3
    ''' gives 5 rows by 4 columns.
    ''' </summary>
    Public Gf_TP_Cir_4x1(4, 1) As Single
    Public Gf_TP_Cir_4x2(4, 2) As Single
    Public Gf_TP_Cir_4x3(4, 3) As Single
    Public Gf_TP_Cir_4x4(4, 4) As Single
    Public Gf_TP_Cir_4x5(4, 5) As Single
    Public Gf_TP_Cir_4x6(4, 6) As Single
    Public Gf_TP_Cir_4x7(4, 7) As Single
    Public Gf_TP_Cir_4x8(4, 8) As Single
    Public Gf_TP_Cir_4x9(4, 9) As Single
    Public Gf_TP_Cir_4x10(4, 10) As Single
    Public Gf_TP_Cir_4x11(4, 11) As Single
    Public Gf_TP_Cir_4x12(4, 12) As Single


    Public Gd_Delta_P As Double = 0
    Public Gd_Delta_H As Double = 0
    Public Gd_Baro As Double = 0
    Public Gd_Vac As Double = 0
    Public Gd_Delta_P_A As Double = 0
    Public Gd_Delta_H_A As Double = 0

    Public Gd_Target_Delta_H As Double = 0

    Public Gd_Baro_A As Double = 0
    Public Gd_Vac_A As Double = 0

    Public Gd_Internal_Temp_C As Double = 0

    ''' <summary>
    ''' Three parallel 111-entry arrays (0 to 110), one integer, one raw integer and one
    ''' single-precision, that share a single index.
    ''' </summary>
    Public Gi_Inbound(110) As Integer
    Public Gi_Inbound_RW(110) As Integer
    Public Gf_Inbound_RW(110) As Single

#End Region

#Region "Stats"
    Public Gb_Stat_Inbound As Boolean = True
    Public Gl_Stat_Console_ON_Time As Integer = 0
    Public Gl_Stat_Running_Time As Integer = 0
    Public Gl_Stat_Start_Job As Integer = 0
    Public Gl_Stat_SD_Bad_Block As Integer = 0
    Public Gl_Stat_SD_Write As Integer = 0
    Public Gl_Stat_RX_CS_Fail As Integer = 0
    Public Gl_Stat_Return_Power_Failure As Integer = 0

    Public Gl_Stat_Pump_ON As Integer = 0

    Public Gl_Stat_Power_ON_Counter As Integer = 0
    Public Gl_Stat_Firmware As Integer = 0


#End Region

    Public Gb_K_Factor_Dynamic As Boolean = True

    Public Gi_Probe_Dif(9) As Integer
    Public Gi_Probe_Pwr(9) As Integer
    Public Gi_Oven_Dif(9) As Integer
    Public Gi_Oven_Pwr(9) As Integer
    Public Gi_Filter_Dif(9) As Integer
    Public Gi_Filter_Pwr(9) As Integer

    Public Gb_End As Boolean = False

    Public Gb_Screen_Help As Boolean = False
    Public Gs_Help As String = ""

    Public Gb_Lost_Comm_Active As Boolean = False

    Public Gi_Button_Delay As Integer = 0

    Public Gi_TCP_Send_TimeOut As Integer = 10 '10ms

    Public Gi_Gi_COMM_TEST_THRESHOLD As Integer = 5
    Public Gi_Gi_COMM_TEST_TRIES As Integer = 2

    Public Gs_TCP_Inbound As String = ""
    Public Gs_User_Assigned_Console_Name As String = ""

    Public TC_Cal_Pts(12) As Integer
    Public Gb_Calibaration_Changed As Boolean = False

    Public Gb_Military_Time_Format As Boolean = False
    Public Gb_dd_mm_yy As Boolean = False

#Region "CRC COMPUTING..."

    ''' <summary>
    ''' 1,000,001 bytes are allocated when the module initializes, whether or not a CRC is ever
    ''' computed.
    ''' </summary>
    Private Gc_CRC16_Table(1000000) As Byte

    Private iCounter2 As Integer = 0

#End Region


#Region "Other possible comm flags"
    Public Gi_TX_BlocK_TimeOut As Integer = 0 '100mS
    Public Gi_TX_Retry_TimeOut As Integer = 0

#End Region


#Region "Various Functions..."
    ''' <summary>
    ''' Fits sString to exactly iLen characters: it truncates on the right with Left, or pads with
    ''' trailing spaces. For example, ("AB", 4) gives "AB  " and ("ABCDE", 3) gives "ABC".
    ''' Len(Nothing) is 0 and Nothing &amp; " " is " ", so (Nothing, 2) gives two spaces.
    ''' </summary>
    Public Function UniformLen(ByVal sString As String, ByVal iLen As Integer) As String


        ' A negative iLen makes Left throw for any string of length 0 or more. An iLen of zero
        ' returns "" for a non-empty input.
        If Len(sString) > iLen Then
            Return Left(sString, iLen)
        End If
        ' Pads one space per pass. This is only reached when the string is not longer than iLen,
        ' so the loop always ends at exactly iLen.
        Do While Len(sString) < iLen
            sString = sString & " "
        Loop

        Return sString

    End Function


    ''' <summary>
    ''' sWhat2Do has no type, so it is Object. Under VB comparison rules both Nothing and "" take
    ''' the first branch, which creates a new moComm without touching any old one. Any other value
    ''' calls SocketDispost on the existing moComm before replacing it, so that branch fails if
    ''' moComm is still Nothing.
    ''' </summary>
    Public Sub Comm_Config(ByVal sWhat2Do)

        'Need to call this function if user changes the communication parameters in the setup.

        If sWhat2Do = "" Then

            'Initialize the console comm class...
            moComm = New Comm

        Else

            'We need to recyle the console communication socket...
            moComm.SocketDispost()

            'Re-creating the socket again...
            moComm = New Comm

        End If


    End Sub


#End Region

    ''' <summary>
    ''' Control arrays by name, as the forms use them.
    ''' </summary>
    Public Class ControlArrayUtils
        ''' <summary>
        ''' Returns the direct children of oContainer named sPrefix &amp; number &amp; sSuffix, each at the index
        ''' of its number (unused indices are Nothing), in an array of the controls' own type so that
        ''' it can be assigned to a Button(), Label() or TextBox() field. Nothing when none matches.
        ''' </summary>
        Public Shared Function getControlArray(ByVal oContainer As Control, ByVal sPrefix As String, ByVal sSuffix As String) As Object
            ' The dictionary is keyed by the parsed number, so "Btn01" and "Btn1" both become 1,
            ' and whichever comes later in Controls order overwrites the other.
            Dim oFound As New Dictionary(Of Integer, Control)
            Dim oType As Type = Nothing
            Dim oMatch As System.Text.RegularExpressions.Match
            For Each oCtl As Control In oContainer.Controls
                ' Prefix and suffix are escaped, so characters such as "." match literally, and
                ' the anchors stop partial matches. With prefix "Btn" and suffix "" the pattern
                ' matches "Btn12" (12) but not "Btn12a" or "xBtn12". A digit run too long for
                ' Integer makes CInt throw.
                oMatch = System.Text.RegularExpressions.Regex.Match(oCtl.Name, "^" & System.Text.RegularExpressions.Regex.Escape(sPrefix) & "([0-9]+)" & System.Text.RegularExpressions.Regex.Escape(sSuffix) & "$")
                If oMatch.Success Then
                    oFound(CInt(oMatch.Groups(1).Value)) = oCtl
                    ' Controls of mixed types go into a Control array.
                    If oType Is Nothing Then oType = oCtl.GetType() Else If oType IsNot oCtl.GetType() Then oType = GetType(Control)
                End If
            Next
            ' With no match, oType is never set, and the method returns Nothing instead of an
            ' empty array.
            If oType Is Nothing Then Return Nothing
            ' The length is the largest number plus one, so indices line up with the numbers. For
            ' example, numbers 1 and 3 give length 4, with slots 0 and 2 left as Nothing. Creating
            ' the array with oType makes it a real Button(), TextBox() and so on, so assigning it
            ' to a typed array field succeeds.
            Dim aCtls As Array = Array.CreateInstance(oType, oFound.Keys.Max() + 1)
            For Each oPair In oFound
                ' SetValue stores by number, so dictionary order does not matter.
                aCtls.SetValue(oPair.Value, oPair.Key)
            Next
            Return aCtls
        End Function
    End Class

End Module
