' Holds the form's state: flags, colours, control arrays, selection indices and delay values, plus
' a constructor that builds the designed controls and a Dispose that releases them before the base
' form.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

Partial Public Class Method_1
    Inherits System.Windows.Forms.Form



    Private b_Quick_Flag As Boolean = False
    Private b_Scrn_Update As Boolean = True

    Private Color_Alert = Color.Red
    Dim Color_Auto_Cal = Color.Tan

    ''' <summary>
    ''' An upper bound of 49 gives 50 slots, indices 0 to 49, each Nothing until assigned.
    ''' </summary>
    Dim Label_TP(49) As Label
    Dim TextBox_DIST(49) As TextBox
    Dim TextBox_DIST_N(49) As TextBox

    Private Color_Disabled = Color.WhiteSmoke
    Private Color_BG2a = Color.PeachPuff
    Private o_Time_Inactive_Color As Color = Color.White
    ''' <summary>
    ''' Field initializers run in order, so this copies the white value set above.
    ''' </summary>
    Private Color_BG2b = o_Time_Inactive_Color
    Private Color_Port = Color.Blue
    Private Color_Point = Color.Purple

    Private iOld_Selected_Port As Integer = 2
    Private iOld_Selected_Point As Integer = 0

    Private b_init As Boolean = False

    Private i_Process_Delay As Integer = 5
    Private iAccept_Button_Delay As Integer = 20
    
    Private b_Traverse_Pts_Error As Boolean = False
    ''' <summary>
    ''' A bound of 2 gives three elements.
    ''' </summary>
    Private Circular_Items(2) As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base form dispose even if releasing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
