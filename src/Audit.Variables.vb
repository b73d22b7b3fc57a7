' Holds the state of the audit form: option flags, tick counters, display colours and the per-row
' control arrays for the delta P, delta H, two thermocouple and vacuum tables. The constructor
' builds the designer controls, and Dispose releases them. Fields declared without an As clause
' are typed Object, because type inference applies only to locals; they then hold boxed Booleans
' or Colors.
Imports System.IO.Ports
Partial Public Class Audit
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    '=============================================================================================================================================================================
    'Audit Screen Scope Level Variables
    '=============================================================================================================================================================================
    Dim b_Already_Std_1 = False 'This Booleans will hold if the meters are already on the standard coefficients.
    ''' <summary>
    ''' Like b_Already_Std_1 above, this has no As clause, so it is an Object holding a boxed False
    ''' rather than a Boolean.
    ''' </summary>
    Dim b_Already_Std_2 = False
    Dim b_Already_Std_3 = False
    Dim iAudit_Current_Flow_Control_Mode As Integer = 0
    Dim b_Maximum_Vacuum_Flag As Boolean = False  'Flag to determine if the Maximum Vacuum was ever reached in this audit Cycle.
    Dim b_Load_From_File_Flag As Boolean = False
    ''' <summary>
    ''' Despite the b prefix this is an Integer, and it starts at -1 rather than 0.
    ''' </summary>
    Dim b_Auto_Enable_DGM_Selection As Integer = -1
    Dim b_Stop_Flow_Flag As Boolean = False
    Dim b_Clear_DGM As Boolean = False
    Dim iETA_Delay As Integer = 0 ' 0 = Not, > 20 is is, not a 100 to 0 count, sort of a debounce.
    ''' <summary>
    ''' At 20 ms per tick, 30 ticks gives 30 × 20 = 600 ms, which matches the name.
    ''' </summary>
    Dim iETA_DELAY_600MS As Integer = 30 'Number of 20ms ticks of the clock.
    Dim d_Console_Gamma As Double = 0
    '-----------------------------------------------------------------------------------------------------------------------------------------------------------------------------

    '================================================================================================================================================================================
    'New Control Variables
    '================================================================================================================================================================================
    '-----------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Dim bRead_ONLY_Mode As Boolean = False
    ''' <summary>
    ''' Both delays are copied from the named constants when the form is constructed, so later
    ''' changes to those constants do not reach a form that already exists.
    ''' </summary>
    Dim iAuto_Acceptance_Delay As Integer = iAUTO_ACCEPT_DELAY
    Dim iWait_While_Text_Input As Integer = iWAIT_TEXT_INPUT
    ''' <summary>
    ''' This holds a Color, not a Boolean, in spite of its b prefix, and with no As clause it is
    ''' typed Object.
    ''' </summary>
    Dim bBack_ReadOnly = System.Drawing.Color.White
    Dim bBack_Normal = System.Drawing.Color.Yellow
    Dim bChanged As Boolean = False
    Dim bRedo_DGM As Boolean = False
    ''' <summary>
    ''' This is the only Public field here, so it is the one piece of this state that code outside
    ''' the form can read or set.
    ''' </summary>
    Public i_DGM_Audit_Active As Integer = 0
    Dim b_Start_of_DGM_Audit As Boolean = True
    Dim b_DGM_B_Active As Boolean = False
    Dim iDGM_Status As Integer = 0
    Dim b_Got_To_The_End As Boolean = False
    '-----------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Dim b_Re_Doing_B As Boolean = False
    Dim b_Stop_Issued_B As Boolean = False
    '-----------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    '================================================================================================================================================================================
    'Flow Audit Page Variables
    '================================================================================================================================================================================
    '-----------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    'If operating console in Read Only Mode this flags true( 1 ).
    Dim b_Read_Only As Boolean = False
    'Read from Excel DGM Audit File diapForm.TabPage_Calibration.CheckBox_Sample_Points_Fixed_to_Standard.Checked.
    'Sample Gas Volumes both on and off Production Meter.
    Dim b_Skip_Vol_Convert As Boolean = True ' TRUE For Fixed Points Mode.
    '-----------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    'Local Color Definitions.
    Dim oActive_Color = System.Drawing.Color.Yellow
    Dim oInactive_Color = System.Drawing.Color.Gainsboro
    '-----------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Dim oRow_Active_Color = System.Drawing.Color.MistyRose
    ''' <summary>
    ''' Three-argument FromArgb sets red, green and blue with alpha 255, giving a pale red slightly
    ''' lighter than MistyRose (255, 228, 225).
    ''' </summary>
    Dim oRow_Active_Color2 = System.Drawing.Color.FromArgb(255, 240, 240)
    Dim oRow_inActive_Color = System.Drawing.Color.Honeydew
    ''' <summary>
    ''' This is a darker green, 220/240/220, than Honeydew (240, 255, 240), so alternate inactive
    ''' rows can be told apart.
    ''' </summary>
    Dim oRow_inActive_Color1 = System.Drawing.Color.FromArgb(220, 240, 220)
    '-----------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    '================================================================================================================================================================================
    'Flow Audit Page Variables
    '================================================================================================================================================================================
    Dim bDelta_P_Accepted(14) As Boolean
    Dim TextBox_Del_P_Ref(14) As TextBox
    Dim Label_Del_P_Max(14) As Label
    Dim Label_Del_P_Con(14) As Label
    Dim Label_Del_P_Min(14) As Label
    Dim Label_Del_P_Result(14) As Label
    Dim Button_Del_P(14) As Button
    ''' <summary>
    ''' The panel array has no As clause, so its elements are Object.
    ''' </summary>
    Dim Panel_Row_Delta_P(14)
    '-----------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Dim bDelta_H_Accepted(7) As Boolean
    Dim TextBox_Del_H_Ref(7) As TextBox
    Dim Label_Del_H_Max(7) As Label
    Dim Label_Del_H_Con(7) As Label
    Dim Label_Del_H_Min(7) As Label
    Dim Label_Del_H_Result(7) As Label
    Dim Button_Del_H(7) As Button
    Dim Panel_Row_Delta_H(7)
    '-----------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Dim sTC_x(8) As String
    Dim fTC_x(8) As Double
    Dim bTC_1_Accepted(8) As Boolean
    Dim TextBox_TC_1_Ref(8) As TextBox
    Dim Label_TC_1_Max(8) As Label
    Dim Label_TC_1_Con(8) As Label
    Dim Label_TC_1_Min(8) As Label
    Dim Label_TC_1_Result(8) As Label
    Dim Button_TC_1_(8) As Button
    Dim Panel_Row_TC_1_(8)
    '-----------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Dim bTC_2_Accepted(8) As Boolean
    Dim TextBox_TC_2_Ref(8) As TextBox
    Dim Label_TC_2_Max(8) As Label
    Dim Label_TC_2_Con(8) As Label
    Dim Label_TC_2_Min(8) As Label
    Dim Label_TC_2_Result(8) As Label
    Dim Button_TC_2_(8) As Button
    Dim Panel_Row_TC_2_(8)
    '-----------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Dim bVac_Accepted(2) As Boolean
    Dim TextBox_Vac_Ref(2) As TextBox
    Dim Label_Vac_Max(2) As Label
    Dim Label_Vac_Con(2) As Label
    Dim Label_Vac_Min(2) As Label
    Dim Label_Vac_Result(2) As Label
    Dim Button_Vac(2) As Button
    Dim Panel_Row_Vac(2)
    '-----------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Dim bBaro_Accepted As Boolean = False
    '-----------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Dim b_DGM_Done As Boolean = False 'Set to True when operator selects DGM. When True doesn't actually perform and DGM correction until leaving this screen.
    Dim b_DGM_Auditing As Boolean = False
    ''' <summary>
    ''' Each form instance creates its own Delay object when it is constructed.
    ''' </summary>
    Dim delay As New Delay
    '================================================================================================================================================================================
    'Audit_Module Variables
    '================================================================================================================================================================================
    Dim d_DGM_Gamma(4) As Double
    ''' <summary>
    ''' This grid has 501 × 11 = 5511 string cells, and every cell is Nothing until it is assigned.
    ''' </summary>
    Dim s(500, 10) As String

    ''' <summary>
    ''' Field initializers run before this body, so the control arrays are still empty when
    ''' InitializeComponent creates the designer controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit dispose (disposing True), not when
            ' called from finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Because this sits in the Finally block, the base form is always disposed, even if
            ' disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
