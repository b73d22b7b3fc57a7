' Designer-generated half of a Windows Forms form that declares its WithEvents labels, text boxes
' and table layout panel, plus private fields for alert delays, changed and visible flags, four
' Double size values and two minimum duct diameter constants.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Method_1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses.
    ''' </summary>
    Friend WithEvents Label_Alert_Min_Down As System.Windows.Forms.Label
    Friend WithEvents Label_Dia_Down As System.Windows.Forms.Label
    Friend WithEvents Label_Dia_Up As System.Windows.Forms.Label
    Friend WithEvents TextBox_DN_Dist As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_UP_Dist As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_Title As System.Windows.Forms.Label
    Friend WithEvents Label_Many_pts_Warning As System.Windows.Forms.Label

#Region " Variables "
    ''' <summary>
    ''' Both delay fields start at 0 until code assigns them.
    ''' </summary>
    Private i_Alert_Delay_Dn As Integer
    Private i_Alert_Delay_Up As Integer

    ''' <summary>
    ''' Stored as Single constants, so the upstream minimum of 2.0 is four times the downstream
    ''' minimum of 0.5.
    ''' </summary>
    Private Const i_MIN_DUCT_DIAMETER_UP As Single = 2.0
    Private Const i_MIN_DUCT_DIAMETER_DN As Single = 0.5
    Private i_Min_Pts_Required As Integer   'i_Min_Pts_Required reflect Equation 1-1 of 40 CFR 60 Appendix A - Traverse points are a function of particulate
    Private b_Changed_Flag As Boolean
    Private b_Visible_Flag As Boolean
    Private d_TextBox_FW As Double
    Private d_TextBox_NW As Double
    Private d_TextBox_Width As Double
    Private d_Label_D As Double

#End Region  'Variables
End Class
