' Designer-generated partial form that releases its component container on disposal and declares
' the form's labels, a set of label arrays named one per column, row colors, a running sum and
' count, and an update flag.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Set_Sample_Time_201a
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on explicit disposal, and only if the container was
            ' ever created, since it stays Nothing when the designer adds no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, the base form's Dispose still runs even if releasing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label_Stats As System.Windows.Forms.Label
    Friend WithEvents TextBox_First_PT_Traverse_Time As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Each label array stays Nothing until it is allocated, so indexing it first raises a
    ''' NullReferenceException.
    ''' </summary>
    Private Label_TP() As Label
    Private Label_PORT() As Label
    Private Label_POINT() As Label
    Private Label_Pre_Dp() As Label
    Private Label_Pre_Dp_Sqrt() As Label
    Private Label_Pre_Cal_Dwell_Time() As Label
    Private Label_Pre_Temp() As Label
    Private Label_Actual_Dp() As Label
    Private Label_Actual_Dwell_Min() As Label
    Private Label_Actual_Dwell_Sec() As Label
    Private Label_Actual_Temp() As Label
    Private Label_Actual_Temp_Diff() As Label
    Private Label_Volume() As Label
    Private cColor_Active_Row As Color
    Private cColor_Odd_Row As Color
    Private cColor_Even_Row As Color
    Private cColor_Odd_Row_P As Color
    Private cColor_Even_Row_P As Color
    Private dAvg_TS_Sum As Double
    Private iAvg_TS_Count
    Private b_Scr_Update As Boolean
End Class
