' Holds this form's per-instance flags, text values, integer counters and a line buffer, plus the
' constructor that builds the form's controls and the disposal that releases the form's component
' container before the base form cleans up.
Partial Public Class Calibrations
    Inherits System.Windows.Forms.Form

#Region " 20131023 Class variables "
    Private b_Record As Boolean = False
#End Region

#Region " 20140226 Passwords & counters "
    Private s_Password_TC_Help As String = "pleh"
    Private s_Password_Stat As String = "stat"
    Private s_Password_Console_Serial As String = "Console"
    Private s_Password_DGM_Serial As String = "DGM"
    Private s_Password_Gamma As String = "Gamma"
    Private s_Password_Enable As String = "Enable"
    Private s_Password_Temp_HI_Flow As String = "upgrade"
    Private s_Password_TC_Only As String = "TC_Only"
    ''' <summary>
    ''' These three delays and the valve action delay below all start from the same PW_DELAY value,
    ''' so changing that constant changes all four starting values.
    ''' </summary>
    Private i_Password_Gamma_Delay As Integer = PW_DELAY
    Private i_Password_DGM_Serial_Delay As Integer = PW_DELAY
    Private i_Password_Console_Serial_Delay As Integer = PW_DELAY
    Private i_Allow_Zeroes_Update_Counter As Integer = 0
#End Region

#Region " 20150325 Class variables "
    Private d_Por_A As Double = 20.0#
#End Region

#Region " 20180212 Class variables "
    Private b_Saving As Boolean = False
#End Region

#Region " 20180222 Class variables "
    Private b_Enable As Boolean = False
    Private b_OneTime As Boolean = True
    Private b_OneTime_Temp_HI_Flow As Boolean = True
#End Region

#Region " 20220310 Class variable "
    Private i_Valves_Action_Delay As Integer = PW_DELAY
#End Region

#Region " 20220428 Class variables "
    ''' <summary>
    ''' The upper bound is 1000, so the array holds 1001 elements, indexes 0 through 1000.
    ''' </summary>
    Private sLineRead(1000) As String
#End Region

    ''' <summary>
    ''' InitializeComponent builds the form's designer-defined controls before any other code
    ''' touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's Dispose run even if disposing the components
        ' container throws.
        Try
            ' The container is released only on explicit disposal, not finalization, and is
            ' skipped when it is Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
