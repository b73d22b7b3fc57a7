' Holds the declared state of a designer-marked Windows Forms form. That state covers references
' to its labels, text boxes, combo boxes, check boxes and buttons, and constants for tab positions
' and display text. It also keeps running sums for averaging many separate readings and a TCP
' listener paired with a thread. No methods are declared here, so each field below only carries
' data between whatever code in the class reads and writes it.
Imports System.IO
Imports System.IO.Ports
Imports System.ServiceModel
Imports System.Threading
Imports System.Net.Sockets

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class WelteTra
    Inherits System.Windows.Forms.Form

#Region " Controls"
    ''' <summary>
    ''' Stays Nothing until something assigns a container to it, so any code that disposes it must
    ''' check for Nothing first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Friend WithEvents lets a Handles clause bind an event handler to this control. Assigning a
    ''' new instance to the field moves those handlers to the new control automatically, which holds
    ''' for every control field in this region.
    ''' </summary>
    Friend WithEvents TextBox_Delta_P_Lo As System.Windows.Forms.TextBox
    Friend WithEvents Label_Tol_Temp As System.Windows.Forms.Label
    Friend WithEvents Button_Unit As System.Windows.Forms.Button
    Friend WithEvents Label_Alr_Del_H As System.Windows.Forms.Label
    Friend WithEvents Label_Alr_Del_P As System.Windows.Forms.Label
    Friend WithEvents Label_Alr_Vac As System.Windows.Forms.Label
    Friend WithEvents Label_Alr_Iso As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Enable_Audible As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_Delta_H_Lo As System.Windows.Forms.TextBox
    Friend WithEvents Label_Alr_Probe As System.Windows.Forms.Label
    Friend WithEvents Label_Alr_Stack As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label_Delay As System.Windows.Forms.Label
    Friend WithEvents Label_Alr_Filter As System.Windows.Forms.Label
    Friend WithEvents Label_Alr_Oven As System.Windows.Forms.Label
    Friend WithEvents Label__Delta_H As System.Windows.Forms.Label
    Friend WithEvents Label_Alr_Water As System.Windows.Forms.Label
    Friend WithEvents Label_Alr_Internal As System.Windows.Forms.Label
    Friend WithEvents Label_Alr_DGM As System.Windows.Forms.Label
    Friend WithEvents Label_Alr_Sample_Line As System.Windows.Forms.Label
    Friend WithEvents Label_Alr_Exit As System.Windows.Forms.Label
    Friend WithEvents Button_Clr_Alarm_ As System.Windows.Forms.Button
    Friend WithEvents Alerts As System.Windows.Forms.TabPage
    Friend WithEvents Button_Al_Cancel As System.Windows.Forms.Button
    Friend WithEvents Button_Notification As System.Windows.Forms.Button
    Friend WithEvents Button_Disable_All As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button_Accept As System.Windows.Forms.Button
    Friend WithEvents Panel_1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Vac_Hi As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Proportional As System.Windows.Forms.Label
    Friend WithEvents Label_Auto_Reset_Sec As System.Windows.Forms.Label
    Friend WithEvents Label_Auto_Reset As System.Windows.Forms.Label
    Friend WithEvents Label_Delay_Sec As System.Windows.Forms.Label
    Friend WithEvents Label__Delta_P As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Delta_H_Hi As System.Windows.Forms.TextBox
    Friend WithEvents Label_Action As System.Windows.Forms.Label
    Friend WithEvents TextBox_Delta_H_Reset As System.Windows.Forms.TextBox
    Friend WithEvents Label_High_Vac As System.Windows.Forms.Label
    Friend WithEvents TextBox_Delta_H_Delay As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_Vac_Action As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Delta_H_Action As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Hi_Vac As System.Windows.Forms.Label
    Friend WithEvents TextBox_Delta_P_Hi As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Vac_Delay As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Delta_P_Reset As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Vac_Reset As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Delta_P_Delay As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Delta_P_Action As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox_Delta_P As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Zero As System.Windows.Forms.Button
    Friend WithEvents PictureBox_X As System.Windows.Forms.PictureBox
    Friend WithEvents Button_Zero_ As System.Windows.Forms.Button
    Friend WithEvents Label_Base_Temperature_ As System.Windows.Forms.Label
    Friend WithEvents Label_Base_Temperature As System.Windows.Forms.Label
    Friend WithEvents Label_Re_Cal_Target_Del_H As System.Windows.Forms.Label
    Friend WithEvents CheckBox_ReCal_Tar_Del_H As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button_Manual_Flow_Rate As System.Windows.Forms.Button
    Friend WithEvents TextBox_Man_Flow_Rate As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_Actual As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Enable_Manual As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Mem_Slot As System.Windows.Forms.Label
#End Region 'Controls

#Region " Constants"
    ''' <summary>
    ''' Zero-based tab page positions. Any code that selects a page by index relies on the pages
    ''' staying in this order: 0, 1 and then 2.
    ''' </summary>
    Private Const TAB_CONTL_MAIN As Integer = 0
    Private Const TAB_CONTL_MONITOR As Integer = 1
    Private Const TAB_CONTL_ALERT As Integer = 2
    ''' <summary>
    ''' A two-character separator made of a tab followed by a comma. Joining the values "a" and "b"
    ''' with it gives a, tab, comma, b rather than a single delimiter.
    ''' </summary>
    Private Const SEP = Chr(9) + ","

    Private Const FAST_RANGE_ERR_N_MANUAL_DEL_H As Integer = 50
#End Region 'Constants

#Region " Variables"
    '
    'Variable Types: I = Integer, S = String, B = Boolean, D = Double, F = Single
    '
    'RECAL VARIABLES

    '
    'Kinetic-Probe / Debug screen
    Private Const iBUSY_MSG_OFFSET_X = 518, iBUSY_MSG_OFFSET_Y = 307
    ''' <summary>
    ''' Both placeholder constants hold the same three-character text, so a missing value looks
    ''' identical wherever either one is shown.
    ''' </summary>
    Private Const sTC_DISC = "-?-"
    Private Const s_EXP_DISC = "-?-"

    ''' <summary>
    ''' Like every Boolean field here, it starts as False until some code sets it.
    ''' </summary>
    Private b_TCP_Cannot_Connect As Boolean

    'Startup/Init Vars

    Private d_K_Factor As Double

    ''' <summary>
    ''' Starts at 0, so the first comparison against it sees 0 unless a value is stored beforehand.
    ''' </summary>
    Private i_Alarm_Old_Sec As Integer 'Save old alarm second

    Private b_English_Unit_Old As Boolean

    '
    Private b_Onetime_connect As Boolean 'When true and connected, update Sample Port Status

    ''' <summary>
    ''' Starts as Nothing. VB string concatenation treats Nothing as an empty string, but calling a
    ''' String method on it throws a NullReferenceException.
    ''' </summary>
    Private sExport_Header As String
#End Region 'Variables

#Region " Vars for Averaging Last 4 Seconds"

    ''' <summary>
    ''' Declared Integer while the sums below are Double, so dividing a sum by it with / yields a
    ''' Double. With a count of 0 that division does not throw: 400.0 / 0 gives Infinity and 0.0 / 0
    ''' gives NaN.
    ''' </summary>
    Private d_Sum_Count As Integer

    ''' <summary>
    ''' One running total per channel. If four readings of 100, 102, 98 and 100 are added and the
    ''' count reaches 4, the sum is 400 and the average is 400 / 4 = 100. A sum and the count must
    ''' be reset together, or later averages mix old and new readings.
    ''' </summary>
    Private d_Sum_TC_Stack As Double
    Private d_Sum_TC_Probe As Double
    Private d_Sum_TC_Filter As Double
    Private d_Sum_TC_Oven As Double
    Private d_Sum_TC_Exit As Double
    Private d_Sum_TC_Aux As Double
    Private d_Sum_TC_DGM As Double
    Private d_Sum_TC_Spare As Double

    ''' <summary>
    ''' A second set of totals, one per channel, parallel to the set above. It averages the same way
    ''' and needs resetting at the same time as the first set.
    ''' </summary>
    Private d_Sum_TC_Stack_Disc As Double
    Private d_Sum_TC_Probe_Disc As Double
    Private d_Sum_TC_Filter_Disc As Double
    Private d_Sum_TC_Oven_Disc As Double
    Private d_Sum_TC_Exit_Disc As Double
    Private d_Sum_TC_Aux_Disc As Double
    Private d_Sum_TC_DGM_Disc As Double
    Private d_Sum_TC_Spare_Disc As Double

    Private d_Sum_Ext1 As Double
    Private d_Sum_Ext2 As Double
    Private d_Sum_Baro As Double 'Current Ext1 in Kinetic. 
    Private d_Sum_Delta_P As Double
    Private d_Sum_Delta_H As Double
    Private d_Sum_Delta_H_Target As Double
    Private d_Sum_Vac As Double
    Private d_Sum_Iso As Double

    ''' <summary>
    ''' These four Doubles start at 0.0 until assigned, so reading them before any calculation
    ''' yields zero rather than an error.
    ''' </summary>
    Private d_Corr_DGM As Double
    Private d_Std_DGM As Double
    Private d_Corr_Volume As Double
    Private d_Std_Volume As Double
#End Region

    '
    '  Used to start a new delay counter.
    '
    Private listener As TcpListener
    ''' <summary>
    ''' A foreground Thread keeps the process running after the form closes unless its IsBackground
    ''' property is True. A thread blocked in a listener's accept call also needs the listener
    ''' stopped before it can finish.
    ''' </summary>
    Private listenThread As Thread

#Region " Color types for Converting TC colors. "
#End Region

#Region " Sampler Config Constants. "
    ''' <summary>
    ''' Being a Const, this value is fixed at compile time and substituted into every expression
    ''' that uses it, so changing it requires rebuilding every place that refers to it.
    ''' </summary>
    Private Const d_TAR_DEL_H_CONST_METRICS As Double = 1169.6 'Kinetic Sampler Delta H constant in mm Hg
#End Region

End Class  'WelteTra
