' A Windows Forms dialog for a calibration of five points, each with a flow rate, readings from a
' second meter and Delta H values. The designer-made controls are declared one by one, and private
' arrays group them so that code can reach a row by its index. The form also keeps the state of
' the run under way: whether one is running, when it started, and the sums and count of the
' readings from which averages are taken. Dispose releases the designer's component container
' before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Cal_Del_H_abs_n_Gamma
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Designer controls; the trailing digit in a name such as TextBox_RD_Start_2 marks its row,
    ''' and Label and TextBox names with bare numbers follow the designer's own order.
    ''' </summary>
    Friend WithEvents TextBox_RD_End_3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_RD_Temp_3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_RD_Start_3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_RD_Vol_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_RD_End_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_RD_Temp_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_RD_Start_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_RD_Vol_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextBox_RD_End_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TextBox_RD_Temp_1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_RD_Start_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Flow_Rate_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Button_Redo As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Timer_Main As System.Windows.Forms.Timer
    Friend WithEvents TextBox_By As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label

  ''' <summary>
  ''' Row count shared by the arrays below; iDefault_Flow_Rate takes its bound from it.
  ''' </summary>
  Private Const CAL_POINTS As Integer = 5

  ''' <summary>
  ''' These arrays are declared without bounds, so each stays Nothing until code assigns it, and
  ''' indexing one before that throws NullReferenceException.
  ''' </summary>
  Private Start_Buttons As Button()
  Private Label_Complete() As Label
  Private TextBox_Flow_Rate() As TextBox

    Private TextBox_RD_Temp() As TextBox
    Private TextBox_RD_Start() As TextBox
    Private TextBox_RD_End() As TextBox
    Private TextBox_RD_Vol() As TextBox

    ''' <summary>
    ''' Per-row boxes for the second meter's volume, temperature and Gamma, read like the RD arrays
    ''' above.
    ''' </summary>
    Private TextBox_DGM_Vol() As TextBox
    Private TextBox_DGM_Temp() As TextBox
    Private TextBox_DGM_Gamma() As TextBox

    ''' <summary>
    ''' Delta H per row in English and in metric units, kept apart from the averaged TextBox_Del_H
    ''' column.
    ''' </summary>
    Private TextBox_Del_H_English() As TextBox
    Private TextBox_Del_H_Metric() As TextBox
    ''' <summary>
    ''' The Delta_H column (in-H2O): the run's average Delta H, TextBox5 in row 1 up to TextBox1 in row 5.
    ''' </summary>
    Private TextBox_Del_H() As TextBox

    ''' <summary>
    ''' Starts at 1, so test numbers count from one.
    ''' </summary>
    Private iTest_Number As Integer = 1
    ''' <summary>
    ''' False until a run begins.
    ''' </summary>
    Private b_Running As Boolean = False
    ''' <summary>
    ''' The run under way: zeroing of the meter asked, its start, the sums of the meter temperature
    ''' and Delta H readings (C, mm H2O) and their count; the minutes it ran, kept from Stop.
    ''' </summary>
    Private b_Clear_DGM As Boolean, dt_Time_Start As Date, d_Sum_Temp, d_Sum_Del_H, d_Minutes As Double, i_Readings As Integer

    ''' <summary>
    ''' In Visual Basic the figure is the upper bound, so CAL_POINTS + 1 = 6 gives seven slots, 0
    ''' through 6; as Object, each slot starts as Nothing.
    ''' </summary>
    Private iDefault_Flow_Rate(CAL_POINTS + 1) As Object

    ''' <summary>
    ''' InitializeComponent must run first, since it creates the controls that every field above
    ''' refers to.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base form dispose even if releasing components throws.
        Try
            ' Components are released only on an explicit Dispose, and components is Nothing when
            ' the designer added none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
