' Declares the controls and private fields of a Windows Forms window, as the designer-generated
' half of the partial class Calibrations. Controls are Friend WithEvents fields, so any handler
' with a Handles clause attaches when a control is assigned to its field and detaches when the
' field is reassigned. Typed arrays of buttons, text boxes and labels let code reach groups of
' controls by index instead of by name. Win32 BitBlt and GetWindowDC declarations sit beside a
' Bitmap field and a PrintDocument: the pieces needed to copy window pixels into a bitmap that a
' page handler can draw.
Imports System.IO.Ports

Imports System.Drawing
Imports System.Drawing.Printing
Imports System.ComponentModel
Imports System.Exception

Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Calibrations
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Delta_P As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Eleven numbered text boxes, declared from 11 down to 1. Declaration order has no effect on
    ''' position or tab order; the trailing number is the only link to the Label_Calib_pt_ of the
    ''' same number.
    ''' </summary>
    Friend WithEvents TextBox_Calib_pt_11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Calib_pt_10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Calib_pt_9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Calib_pt_8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Calib_pt_7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Calib_pt_6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Calib_pt_5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Calib_pt_4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Calib_pt_3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Calib_pt_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Calib_pt_1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Main As System.Windows.Forms.Label
    Friend WithEvents Label_By_Pass As System.Windows.Forms.Label
    Friend WithEvents TextBox_Protect As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A TrackBar's Value is always an integer clamped between its Minimum and Maximum, so any
    ''' reading taken from it comes in whole steps.
    ''' </summary>
    Friend WithEvents TrackBar_Main As System.Windows.Forms.TrackBar
    ''' <summary>
    ''' Seven numbered text boxes, again declared in descending order; nothing in the declaration
    ''' ties them to TextBox_TC array slots, so array contents depend on whatever code fills that
    ''' array.
    ''' </summary>
    Friend WithEvents TextBox_TC7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TC6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TC5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TC4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TC3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TC2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TC1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' Buttons 1 through 77 plus 100 to 102 are declared in scattered order. Each is a separate
    ''' field, so handling them in bulk needs them gathered into TC_Buttons or mButtons first.
    ''' </summary>
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents Button76 As System.Windows.Forms.Button
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label_TC_6 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_7 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_1 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_4 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_3 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_2 As System.Windows.Forms.Label
    Friend WithEvents Label_Calib_pt_11 As System.Windows.Forms.Label
    Friend WithEvents Label_Calib_pt_10 As System.Windows.Forms.Label
    Friend WithEvents Label_Calib_pt_9 As System.Windows.Forms.Label
    Friend WithEvents Label_Calib_pt_8 As System.Windows.Forms.Label
    Friend WithEvents Label_Calib_pt_7 As System.Windows.Forms.Label
    Friend WithEvents Label_Calib_pt_6 As System.Windows.Forms.Label
    Friend WithEvents Label_Calib_pt_5 As System.Windows.Forms.Label
    Friend WithEvents Label_Calib_pt_4 As System.Windows.Forms.Label
    Friend WithEvents Label_Calib_pt_3 As System.Windows.Forms.Label
    Friend WithEvents Label_Calib_pt_2 As System.Windows.Forms.Label
    Friend WithEvents Label_Calib_pt_1 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button77 As System.Windows.Forms.Button
    Friend WithEvents Button100 As System.Windows.Forms.Button
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents TrackBar_Bypass As System.Windows.Forms.TrackBar
    Friend WithEvents Label57 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can read and write these
    ''' controls directly without Invoke, but a slow handler freezes the window.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Declaring the file dialogs as fields keeps one instance for the form's life. Properties such
    ''' as InitialDirectory or FileName left from one use carry into the next ShowDialog.
    ''' </summary>
    Friend WithEvents dlgOpenFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents dlgSaveFile As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' Setting Enabled or Visible on a Panel also applies to every control placed inside it, so one
    ''' assignment can lock or show a whole group.
    ''' </summary>
    Friend WithEvents Panel_Valves_Controls As System.Windows.Forms.Panel
    Friend WithEvents Label_Read_ONLY As System.Windows.Forms.Label
    Friend WithEvents Label_Main_ As System.Windows.Forms.Label
    Friend WithEvents Label_Bypass_ As System.Windows.Forms.Label
    Friend WithEvents Button_AutoValvesCal As System.Windows.Forms.Button
    Friend WithEvents Label_Del_H_in As System.Windows.Forms.Label
    Friend WithEvents Panel_Valves As System.Windows.Forms.Panel
    Friend WithEvents Button_Record As System.Windows.Forms.Button

    ''' <summary>
    ''' Class-level Dim declares private fields. Each array is Nothing until code assigns it, and
    ''' indexing it before then throws NullReferenceException.
    ''' </summary>
    Dim TC_Buttons() As Button
    Dim mButtons() As Button
    Dim TextBox_TC() As TextBox
    Dim TCs_Label() As Label
    Dim TextBox_Cal_Pts() As TextBox
    Dim TextBox_Vac() As TextBox
    Dim TextBox_Mass() As TextBox
    Dim TextBox_Delta_P_() As TextBox
    Dim TextBox_Baro_() As TextBox


    ''' <summary>
    ''' A Double field starts at 0 until something assigns it, so any math that divides by it before
    ''' assignment yields Infinity or NaN rather than an exception.
    ''' </summary>
    Dim d_StepSize As Double

    ''' <summary>
    ''' Being a Const, 1000 is fixed at compile time; any bound built on it changes only by editing
    ''' this line and rebuilding.
    ''' </summary>
    Const MAX_CAL_LINE As Integer = 1000

    ''' <summary>
    ''' 13369376 equals &amp;HCC0020, the standard GDI raster operation that copies source pixels to
    ''' the destination unchanged.
    ''' </summary>
    Const SRCCOPY As Integer = 13369376
    ''' <summary>
    ''' BitBlt copies a rectangle of pixels from the source device context to the destination and
    ''' returns True on success. Width and height are in pixels, and the source offsets are relative
    ''' to the source context's origin.
    ''' </summary>
    Private Declare Auto Function BitBlt Lib "gdi32.dll" Alias "BitBlt" (ByVal hdcDest As IntPtr, ByVal nXDest As Int32, ByVal nYDest As Int32,
                                                                    ByVal nWidth As Int32, ByVal nHeight As Int32, ByVal hdcSrc As IntPtr,
                                                                    ByVal nXSrc As Int32, ByVal nYSrc As Int32, ByVal dwRop As Int32) As Boolean

    ''' <summary>
    ''' GetWindowDC returns a device context for the whole window, title bar and borders included,
    ''' unlike GetDC, which covers the client area only. Win32 requires each context obtained this
    ''' way to be released with ReleaseDC by the same thread.
    ''' </summary>
    Private Declare Auto Function GetWindowDC Lib "user32" Alias "GetWindowDC" (ByVal hwnd As IntPtr) As IntPtr
    ''' <summary>
    ''' Bitmap implements IDisposable and holds GDI+ resources. Replacing this field without calling
    ''' Dispose on the old bitmap leaves its memory until the finalizer runs.
    ''' </summary>
    Dim m_PrintBitmap As Bitmap

    ''' <summary>
    ''' Being WithEvents, a handler declared with Handles m_PrintDocument.PrintPage runs once per
    ''' page after Print is called. It keeps printing pages while the handler sets HasMorePages to
    ''' True.
    ''' </summary>
    Friend WithEvents m_PrintDocument As Drawing.Printing.PrintDocument

End Class
