Imports System.IO
Imports System.IO.FileStream
Imports System.Threading ' Need to sleep during reset counter. 
Imports System.Diagnostics.Process
Imports System.Security.Permissions

'****************************************************************
'* These are notes for the main form. 
'* 
'* GLOBAL VARIABLES.    Gather here for observation only.   
'****************************************************************
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Audit
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label_Encoder_3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_TC_Start3 As System.Windows.Forms.TextBox
    Friend WithEvents Label_RFD_Temp3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_WTM_Start3 As System.Windows.Forms.TextBox
    Friend WithEvents Label_RFD_Start3 As System.Windows.Forms.Label
    Friend WithEvents Label_Calib_Gamma3 As System.Windows.Forms.Label
    Friend WithEvents Label_Vol_2_Test3 As System.Windows.Forms.Label
    Friend WithEvents Label_DGM_Gamma3 As System.Windows.Forms.Label
    Friend WithEvents Label_Audit1_Gamma3 As System.Windows.Forms.Label
    Friend WithEvents Label_Audit_Gamma3 As System.Windows.Forms.Label
    Friend WithEvents Label_DGM3 As System.Windows.Forms.Label
    Friend WithEvents Panel_DGM_Main_3 As System.Windows.Forms.Panel
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label_Flow_Rate_Min3 As System.Windows.Forms.Label
    Friend WithEvents Label_Flow_Rate_Unit3 As System.Windows.Forms.Label
    Friend WithEvents Label_Est_1_B3 As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_DGM_Variation3 As System.Windows.Forms.TextBox
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_DGM_Variation2 As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_Enable_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Enable_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Enable_2 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Declared as Label despite the TextBox prefix, as are TextBox_Est_B3 and TextBox_Est_B2
    ''' below. The operator cannot type into them, and only code sets their Text.
    ''' </summary>
    Friend WithEvents TextBox_Est_B1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Est_B3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Est_B2 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Dis_From_Orifice_Pos As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_Del_H_Row7 As System.Windows.Forms.Panel
    Friend WithEvents Button_Del_H7 As System.Windows.Forms.Button
    Friend WithEvents Label_Del_H_Min7 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Del_H_Ref7 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Del_H_Max7 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_H_Con7 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_H_Result7 As System.Windows.Forms.Label
    Friend WithEvents Panel_Del_H_Row6 As System.Windows.Forms.Panel
    Friend WithEvents Button_Del_H6 As System.Windows.Forms.Button
    Friend WithEvents Label_Del_H_Min6 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Del_H_Ref6 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Del_H_Max6 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_H_Con6 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_H_Result6 As System.Windows.Forms.Label
    Friend WithEvents Panel_Del_H_Row5 As System.Windows.Forms.Panel
    Friend WithEvents Button_Del_H5 As System.Windows.Forms.Button
    Friend WithEvents Label_Del_H_Min5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Del_H_Ref5 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Del_H_Max5 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_H_Con5 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_H_Result5 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Dis_From_Orifice_Neg As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' ProgressBar.Value must stay between Minimum and Maximum, and a value outside that range
    ''' throws ArgumentOutOfRangeException. Clamp a computed percentage before assigning it here and
    ''' to the two bars below.
    ''' </summary>
    Friend WithEvents ProgressBar3 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents CheckBox_Vol_Already_Std_3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Vol_Already_Std_2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Vol_Already_Std_1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel_Del_P_Row8 As System.Windows.Forms.Panel
    Friend WithEvents Button_Del_P8 As System.Windows.Forms.Button
    Friend WithEvents Label_Del_P_Min8 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Del_P_Ref8 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Del_P_Max8 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Con8 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Result8 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Panel_Del_P_Row14 As System.Windows.Forms.Panel
    Friend WithEvents Button_Del_P14 As System.Windows.Forms.Button
    Friend WithEvents Label_Del_P_Min14 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Del_P_Ref14 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Del_P_Max14 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Con14 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Result14 As System.Windows.Forms.Label
    Friend WithEvents Panel_Del_P_Row13 As System.Windows.Forms.Panel
    Friend WithEvents Button_Del_P13 As System.Windows.Forms.Button
    Friend WithEvents Label_Del_P_Min13 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Del_P_Ref13 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Del_P_Max13 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Con13 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Result13 As System.Windows.Forms.Label
    Friend WithEvents Panel_Del_P_Row12 As System.Windows.Forms.Panel
    Friend WithEvents Button_Del_P12 As System.Windows.Forms.Button
    Friend WithEvents Label_Del_P_Min12 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Del_P_Ref12 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Del_P_Max12 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Con12 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Result12 As System.Windows.Forms.Label
    Friend WithEvents Panel_Del_P_Row11 As System.Windows.Forms.Panel
    Friend WithEvents Button_Del_P11 As System.Windows.Forms.Button
    Friend WithEvents Label_Del_P_Min11 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Del_P_Ref11 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Del_P_Max11 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Con11 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Result11 As System.Windows.Forms.Label
    Friend WithEvents Panel_Del_P_Row10 As System.Windows.Forms.Panel
    Friend WithEvents Button_Del_P10 As System.Windows.Forms.Button
    Friend WithEvents Label_Del_P_Min10 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Del_P_Ref10 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Del_P_Max10 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Con10 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Result10 As System.Windows.Forms.Label
    Friend WithEvents Panel_Del_P_Row9 As System.Windows.Forms.Panel
    Friend WithEvents Button_Del_P9 As System.Windows.Forms.Button
    Friend WithEvents Label_Del_P_Min9 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Del_P_Ref9 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Del_P_Max9 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Con9 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Result9 As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label_Baro_Unit As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Panel_Baro_Row As System.Windows.Forms.Panel
    Friend WithEvents Button_Baro As System.Windows.Forms.Button
    Friend WithEvents Label_Baro_Min As System.Windows.Forms.Label
    Friend WithEvents TextBox_Baro_Ref As System.Windows.Forms.TextBox
    Friend WithEvents Label_TC_1_Max8 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_1_Con8 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_1_Result8 As System.Windows.Forms.Label
    Friend WithEvents Label_Spare_ As System.Windows.Forms.Label
    Friend WithEvents Panel_TC_1_Row7 As System.Windows.Forms.Panel
    Friend WithEvents Button_TC_1_7 As System.Windows.Forms.Button
    Friend WithEvents Label_TC_1_Min7 As System.Windows.Forms.Label
    Friend WithEvents TextBox_TC_1_Ref7 As System.Windows.Forms.TextBox
    Friend WithEvents Label_TC_1_Max7 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_1_Con7 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_1_Result7 As System.Windows.Forms.Label
    Friend WithEvents Label_DGM_ As System.Windows.Forms.Label
    Friend WithEvents Panel_TC_1_Row6 As System.Windows.Forms.Panel
    Friend WithEvents Button_TC_1_6 As System.Windows.Forms.Button
    Friend WithEvents Label_TC_1_Min6 As System.Windows.Forms.Label
    Friend WithEvents TextBox_TC_1_Ref6 As System.Windows.Forms.TextBox
    Friend WithEvents Label_TC_1_Max6 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_1_Con6 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_1_Result6 As System.Windows.Forms.Label
    Friend WithEvents Label_Aux_ As System.Windows.Forms.Label
    Friend WithEvents Panel_TC_1_Row5 As System.Windows.Forms.Panel
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Button_TC_1_5 As System.Windows.Forms.Button
    Friend WithEvents Label_TC_1_Min5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_TC_1_Ref5 As System.Windows.Forms.TextBox
    Friend WithEvents Label_TC_1_Max5 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_1_Con5 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_1_Result5 As System.Windows.Forms.Label
    Friend WithEvents Panel_TC_1_Row4 As System.Windows.Forms.Panel
    Friend WithEvents Button_TC_1_4 As System.Windows.Forms.Button
    Friend WithEvents Label_TC_1_Min4 As System.Windows.Forms.Label
    Friend WithEvents TextBox_TC_1_Ref4 As System.Windows.Forms.TextBox
    Friend WithEvents Label_TC_1_Max4 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_1_Con4 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_1_Result4 As System.Windows.Forms.Label
    Friend WithEvents Label_Filter_ As System.Windows.Forms.Label
    Friend WithEvents Panel_TC_1_Row3 As System.Windows.Forms.Panel
    Friend WithEvents Button_TC_1_3 As System.Windows.Forms.Button
    Friend WithEvents Label_TC_1_Min3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_TC_1_Ref3 As System.Windows.Forms.TextBox
    Friend WithEvents Label_TC_1_Max3 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_1_Con3 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_1_Result3 As System.Windows.Forms.Label
    Friend WithEvents Label_Oven_ As System.Windows.Forms.Label
    Friend WithEvents Panel_TC_1_Row2 As System.Windows.Forms.Panel
    Friend WithEvents Button_TC_1_2 As System.Windows.Forms.Button
    Friend WithEvents Label_TC_1_Min2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_TC_1_Ref2 As System.Windows.Forms.TextBox
    Friend WithEvents Label_TC_1_Max2 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_1_Con2 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_1_Result2 As System.Windows.Forms.Label
    Friend WithEvents Label_Probe_ As System.Windows.Forms.Label

#Region "Locals"
    ''' <summary>
    ''' A StreamWriter buffers its output, so text reaches the file only on Flush, Close or Dispose.
    ''' Until Close or Dispose the file stays open, and another attempt to open it for writing
    ''' fails.
    ''' </summary>
    Dim stream_writer As StreamWriter

    ' 0 = 10K, 9 = 2.5K, 14 = Std Vol
    ' Data Structures:
    '           These data structures correspond to the columns of the Audit file. 
    '           Some values are artifacts of the next tests, the DGMs are calibrated
    '           A formula will relate these results almost exactly and never have to be performed again. 
    '           A cancel function may come up with the final value and invalidate the calibration
    '           so the DGM has been tagged as bad and some other device would have to be tried. 


    ' *******************************************
    ' English DGM_Gamma is just alias for Gamma. lbs/sec psa F
    '*********************************************

    ''' <summary>
    ''' The constant is a bare tick count with no unit of its own. The 2 seconds holds only at a 100
    ''' ms tick: 20 x 100 ms = 2 s.
    ''' </summary>
    Const iAUTO_ACCEPT_DELAY = 20 ' x100ms, 2 Seconds delay between all Auto_Accpetance items. (Delta_P through Vacuum)

    ''' <summary>
    ''' DGM_START_ is 0 and DGM_START is 1, and the two names differ only by the trailing
    ''' underscore. Swapping them in a comparison still compiles, but it tests the wrong phase.
    ''' </summary>
    Const DGM_START_ = 0
    Const DGM_START = 1
    Const DGM_END = 2
    ''' <summary>
    ''' An untyped Const with a decimal literal is a Double.
    ''' </summary>
    Const dK3 = 0.3858 ' This is a constant for all DGM's Calibrated
    ''' <summary>
    ''' The field starts as DateTime.MinValue. An elapsed time taken from it before assignment spans
    ''' tens of billions of seconds, which is far past the Integer limit of about 2.1 billion.
    ''' Converting that to Integer overflows.
    ''' </summary>
    Dim dt_Time_Start As DateTime
    ''' <summary>
    ''' An Integer holds up to 2,147,483,647. Counted in seconds that is about 68 years; counted in
    ''' milliseconds it is only about 24.8 days.
    ''' </summary>
    Dim i_DGM_Duration As Integer
    Dim b_DGM_Orginal_Unit As Boolean ' If it was English, return if it was originally in English.
    Dim f_Delta As Double ' Difference betwen phase A and B

#End Region

    ' This code will fill array and be used for tests. The DataGridView object will update in sync.


    ' These variables use both strings and floats because on the screen they are a particular length
    ' and are compared with string functions. However, sometimes numerical conversions are called for. 
    '*************
    '* Delta_P.  (INH2O)
    '**************
#Region "Delta_P"

    Dim sDelta_P As String
    Dim fDelta_P As Double

    ' Conditions are: Label_Result.text, TextBox_Ref.textm and Label_Con.text are identical
    ' This sub gets the Nom, Min, and Max string values from the GotoData event triggered by 
    ' a mouse click in the DataGridView cell. This event causes and event based on the selected
    ' cell within the DGV.
    ' Consider to split the TextBox into two.  One Textbox is invisible when the accept button is pressed.
#End Region ' These variables us both strings and floats because on the screen they are a particular length
    ' and are compared with string functions. However, sometimes numerical conversions are called for. 
    '*************
    '* Delta_H.  (INH2O)
    '**************
#Region "Delta_H"
    Dim sDelta_H As String
    Dim fDelta_H As Double
    ''' <summary>
    ''' The count equals the seven Panel_Del_H_Row panels declared above, Row1 through Row7.
    ''' </summary>
    Const iDEL_H_ARRAYS = 7

#End Region

#Region "TC_x"
    '*************
    '* TC_x.  (Thermocouples_1..8) (Deg F)
    '**************
    ' Same as above procedures
    ' TC_2_x  (Thermocouples_2..8)
    ' <--> 1 - based array! <-->
    ' ************************************************************************
    Const iTC_x_ARRAYS = 8

#End Region
    '*************
    '* Vacuum. (Inches of Mercury)
    '**************

#Region "Vacuum"
    Dim sVac_x As String
    Dim fVac_x As Double
    ''' <summary>
    ''' The count equals the two vacuum rows, Panel_Vac_Row1 and Panel_Vac_Row2.
    ''' </summary>
    Const iVAC_ARRAYS = 2

#End Region

    '*************
    '* X.  (Pressure) (INCHES OF HG)
    '**************
    ' This line can be removed or placed if X is measured (Transducer appears operational)
    ' Need a special pressure measuing device and calibration.
    ''' <summary>
    ''' Barometric pressure has a single row, Panel_Baro_Row. It is kept in plain scalar fields
    ''' rather than the per-row arrays the other sections use.
    ''' </summary>
    Dim sBaro As String ' Used with development machine analog pressure box
    ''' <summary>
    ''' Unlike the other readings this is a Single. Storing a Double here narrows it to about seven
    ''' significant digits.
    ''' </summary>
    Dim fBaro As Single ' Used with development machine analog pressure box

    ' Control_Flow Variables Used For programming loops.
    Dim i_Del_P_Done, i_Vac_Done As Integer
    ''' <summary>
    ''' The As Integer covers both names, and both start at 0.
    ''' </summary>
    Dim i_TCs_Done, i_Del_H_Done As Integer

    ''' <summary>
    ''' The As Boolean covers both names, and both start False.
    ''' </summary>
    Dim b_Local_DGM_English, b_Local_English As Boolean

    ''' <summary>
    ''' This auto-implemented property keeps its own hidden backing field. It is separate storage
    ''' from b_Stop_Flow_Flag, so setting one never changes the other. Being Public, it can be set
    ''' from outside this form at any time.
    ''' </summary>
    Public Property b_Stop_Flow() As Boolean

End Class
