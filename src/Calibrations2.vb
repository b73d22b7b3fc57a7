' Designer half of a Windows Forms calibration dialog. The constructor builds the controls, and
' Dispose releases the designer's component container before the base form's cleanup. The class
' declares paired differential and power text boxes for probe and oven entries, slot labels, save
' dialogs and a read-only label. It also holds form-wide state: colours, change flags, external
' flow and mac integers, and text box arrays. A GDI BitBlt import, a GetWindowDC import, a bitmap
' and a PrintDocument support copying window pixels and printing.
Imports Microsoft.VisualBasic
Imports System
Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.Win32
Imports System.Threading
Imports System.Runtime.InteropServices
Imports System.IO.Ports
Imports System.ServiceModel
Imports System.Drawing.Printing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Calibrations2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent runs first, so the form's setup is complete before the constructor
    ''' returns; until then every WithEvents control field is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the component container
        ' throws.
        Try
            ' When disposing is False the call comes from finalization, so managed objects are
            ' left alone; components is Nothing when the designer added no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each differential box pairs with the power box of the same suffix number, for one probe or
    ''' oven entry.
    ''' </summary>
    Friend WithEvents TextBox_Probe_Dif_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Probe_Pwr_1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Probe_Dif_1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Oven_Pwr_8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Oven_Dif_8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Oven_Pwr_7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Oven_Dif_7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Oven_Pwr_6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Oven_Dif_6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Oven_Pwr_5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Oven_Dif_5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Oven_Pwr_4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Oven_Dif_4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Oven_Pwr_3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Oven_Dif_3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Oven_Pwr_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Oven_Dif_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Oven_Pwr_1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Oven_Dif_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Name_Slot18 As System.Windows.Forms.Label
    Friend WithEvents Label_Name_Slot17 As System.Windows.Forms.Label
    Friend WithEvents Label_Name_Slot16 As System.Windows.Forms.Label
    Friend WithEvents Label_Name_Slot15 As System.Windows.Forms.Label
    Friend WithEvents Label_Name_Slot14 As System.Windows.Forms.Label
    Friend WithEvents Label_Name_Slot13 As System.Windows.Forms.Label
    Friend WithEvents Label_Name_Slot12 As System.Windows.Forms.Label
    Friend WithEvents Label_Name_Slot11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents SaveFileDialog_Probe As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SaveFileDialog_Oven As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SaveFileDialog_Filter As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label_Read_ONLY As System.Windows.Forms.Label

    ''' <summary>
    ''' Class fields declared without As are typed Object, because type inference covers only
    ''' locals, so these two hold boxed Color values.
    ''' </summary>
    Dim oEnabled_Color = Color.White
    Dim oDisabled_Color = Color.Gray
    Dim bCalibaration_Changed As Boolean = False
    ''' <summary>
    ''' This is a variable, not a Const, so code elsewhere in the class could reassign it.
    ''' </summary>
    Dim Gi_HEATERS_VALUE_ARRAY_SIZE As Integer = 9
    ''' <summary>
    ''' These integers start at 0 until assigned.
    ''' </summary>
    Dim Gi_Ext_Flow_0V_ As Integer
    Dim Gi_Ext_Flow_10V_ As Integer
    Dim Gi_Ext_Flow_4mA_ As Integer
    Dim Gi_Ext_Flow_20mA_ As Integer

    Dim Gi_Ext_Mac_0V_ As Integer
    Dim Gi_Ext_Mac_10V_ As Integer
    Dim Gi_Ext_Mac_4mA_ As Integer
    Dim Gi_Ext_Mac_20mA_ As Integer
    ''' <summary>
    ''' Unlike the other flags, this one starts True.
    ''' </summary>
    Dim Gb_Ext_Flow_Relay_Energized As Boolean = True
    Dim bChanged As Boolean = False
    Dim iChange_Delay As Integer

    ''' <summary>
    ''' These arrays are declared without a size and stay Nothing until an instance is assigned.
    ''' </summary>
    Dim Probe_Dif() As TextBox
    Dim Probe_Pwr() As TextBox
    Dim Oven_Dif() As TextBox
    Dim Oven_Pwr() As TextBox
    Dim Filter_Dif() As TextBox
    Dim Filter_Pwr() As TextBox


    ''' <summary>
    ''' BitBlt copies a rectangle of pixels from the source device context to the destination;
    ''' SetLastError lets Marshal.GetLastWin32Error report why a False result occurred.
    ''' </summary>
    <DllImport("gdi32.dll", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function BitBlt(ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal _
    nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, _
    ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, _
    ByVal dwRop As Integer) As Boolean
    End Function
    <DllImport("user32", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function GetWindowDC(ByVal hwnd As IntPtr) As IntPtr
    End Function
    ''' <summary>
    ''' Raster operation code passed to BitBlt to copy source pixels unchanged.
    ''' </summary>
    Const SRCCOPY As Integer = &HCC0020

    Dim m_PrintBitmap As Bitmap

    ''' <summary>
    ''' WithEvents lets methods handle this document's printing events through Handles clauses.
    ''' </summary>
    Private WithEvents m_PrintDocument As PrintDocument

End Class
