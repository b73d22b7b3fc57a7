' Declares the controls and printing helpers of a Windows Forms audit sheet. A top area holds
' title, date, name, console and software/firmware labels. Below it are measurement sections where
' each row is a panel that pairs one reference text box with min, max, con and result labels. Rows
' are grouped by the prefix in their names (TC in two numbered sets, Del_H, and Del_P) and are
' numbered within each group. The printing region adds Win32 declarations for sending window
' messages, getting a window device context and block-copying pixels, plus form-level bitmap and
' file-name fields that any routine in the class can share.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Audit_Print
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets any handler in this class attach with a Handles clause. Assigning a
    ''' new control to one of these fields moves those handlers from the old instance to the new
    ''' one.
    ''' </summary>
    Friend WithEvents PictureBox_Baro As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Final As System.Windows.Forms.TextBox
    Friend WithEvents Label_Console_Name As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label_By As System.Windows.Forms.Label
    Friend WithEvents Label_Date As System.Windows.Forms.Label
    Friend WithEvents Label_Title As System.Windows.Forms.Label
    Friend WithEvents Panel_TC As System.Windows.Forms.Panel
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_TC As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox_TC_Var_Max As System.Windows.Forms.TextBox
    Friend WithEvents Label_Final2 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_Unit As System.Windows.Forms.Label
    ''' <summary>
    ''' Each TC row is one panel holding controls named by set and row index. For example, set 2 row
    ''' 1 gives Label_TC_2_Min1, TextBox_TC_2_Ref1, Label_TC_2_Max1, Label_TC_2_Con1 and
    ''' Label_TC_2_Result1. Only the reference value is a TextBox, so it is the one field in the row
    ''' typed for text entry.
    ''' </summary>
    Friend WithEvents Panel_TC_2_Row1 As System.Windows.Forms.Panel
    Friend WithEvents Label_TC_2_Min1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_TC_2_Ref1 As System.Windows.Forms.TextBox
    Friend WithEvents Label_TC_2_Max1 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_2_Con1 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_2_Result1 As System.Windows.Forms.Label
    Friend WithEvents Panel_TC_1_Row1 As System.Windows.Forms.Panel
    Friend WithEvents Label_TC_1_Min1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_TC_1_Ref1 As System.Windows.Forms.TextBox
    Friend WithEvents Label_TC_1_Max1 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_1_Con1 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_1_Result1 As System.Windows.Forms.Label
    Friend WithEvents Label_Stack_ As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel_TC_2_Row8 As System.Windows.Forms.Panel
    Friend WithEvents Label_TC_2_Min8 As System.Windows.Forms.Label
    Friend WithEvents TextBox_TC_2_Ref8 As System.Windows.Forms.TextBox
    Friend WithEvents Label_TC_2_Max8 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_2_Con8 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_2_Result8 As System.Windows.Forms.Label
    Friend WithEvents Panel_TC_2_Row7 As System.Windows.Forms.Panel
    Friend WithEvents Label_TC_2_Min7 As System.Windows.Forms.Label
    Friend WithEvents TextBox_TC_2_Ref7 As System.Windows.Forms.TextBox
    Friend WithEvents Label_TC_2_Max7 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_2_Con7 As System.Windows.Forms.Label
    Friend WithEvents Label_TC_2_Result7 As System.Windows.Forms.Label
    Friend WithEvents Panel_TC_2_Row6 As System.Windows.Forms.Panel
    Friend WithEvents Label_TC_2_Result6 As System.Windows.Forms.Label
    Friend WithEvents Panel_TC_2_Row5 As System.Windows.Forms.Panel
    Friend WithEvents Label_TC_2_Min5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Del_H rows follow the same Min/Ref/Max/Con/Result pattern, but some row panels have generic
    ''' names (Panel10, Panel11) and each row also holds an extra numbered label. The row index
    ''' therefore appears only in the child control names, not always in the panel name.
    ''' </summary>
    Friend WithEvents Panel_Del_H As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label_Del_H_Min7 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Del_H_Ref7 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Del_H_Max7 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_H_Con7 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_H_Result7 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Del_H_Ref6 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Del_H_Max6 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_H_Con6 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_H_Result6 As System.Windows.Forms.Label
    Friend WithEvents Panel_Del_H_Row3 As System.Windows.Forms.Panel
    Friend WithEvents Label_Del_H_Min3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Del_H_Ref3 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Del_H_Max3 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_H_Con3 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_H_Result3 As System.Windows.Forms.Label
    Friend WithEvents Panel_Del_H_Row2 As System.Windows.Forms.Panel
    Friend WithEvents Label_Del_H_Min2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Del_H_Ref2 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Del_H_Max2 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_H_Con2 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_H_Result2 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_H As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Del_P row panels have generic names, so the row number must be read from their children.
    ''' Panel14 holds row 8, Panel20 row 9, Panel19 row 10, Panel18 row 11, Panel17 row 12, Panel16
    ''' row 13 and Panel166 row 14.
    ''' </summary>
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Label_Del_P_Min8 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Del_P_Ref8 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Del_P_Max8 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Con8 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Result8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Panel166 As System.Windows.Forms.Panel
    Friend WithEvents Label_Del_P_Min14 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Del_P_Ref14 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Del_P_Max14 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Con14 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Result14 As System.Windows.Forms.Label
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Label_Del_P_Min13 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Del_P_Ref13 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Del_P_Max13 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Con13 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Result13 As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label_Del_P_Min12 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Del_P_Ref12 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Del_P_Max12 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Con12 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Result12 As System.Windows.Forms.Label
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Label_Del_P_Min11 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Del_P_Ref11 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Del_P_Max11 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Con11 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Result11 As System.Windows.Forms.Label
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Label_Del_P_Min10 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Del_P_Ref10 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Del_P_Max10 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Con10 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Result10 As System.Windows.Forms.Label
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Label_Del_P_Min9 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Del_P_Ref9 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Del_P_Max9 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Con9 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Result9 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label_Console_Info As System.Windows.Forms.Label
    Friend WithEvents Label_SW_FW_Ver As System.Windows.Forms.Label

#Region "Global variables for Printing"

    ''' <summary>
    ''' Holds a file name at form level, so one routine in the class can set it and another can read
    ''' it later. It is Nothing until something assigns it.
    ''' </summary>
    Private sFilename As String

#End Region

#Region "API, functions, variables for Printing"

    ''' <summary>
    ''' SendMessage delivers Msg to window hWnd and blocks until that window's procedure returns,
    ''' then passes back its Int32 result. Declare Auto resolves to the Unicode entry point on
    ''' current Windows, and Public makes it reachable from outside the form.
    ''' </summary>
    Public Declare Auto Function SendMessage Lib "user32" (ByVal hWnd As IntPtr, ByVal Msg As Int32, ByVal wParam As IntPtr, ByVal lParam As Int32) As Int32
    ''' <summary>
    ''' BitBlt copies an nWidth by nHeight pixel rectangle from hdcSrc at (nXSrc, nYSrc) to hdcDest
    ''' at (nXDest, nYDest) with no scaling. For example, width 800 and height 600 from 0,0 to 0,0
    ''' copies exactly an 800x600 block. It returns False when the copy fails.
    ''' </summary>
    Private Declare Auto Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Int32, ByVal nYDest As Int32, ByVal nWidth As Int32, ByVal nHeight As Int32, ByVal hdcSrc As IntPtr, ByVal nXSrc As Int32, ByVal nYSrc As Int32, ByVal dwRop As Int32) As Boolean

    ''' <summary>
    ''' GetWindowDC returns a device context for the whole window, title bar and borders included,
    ''' with (0,0) at the window's outer top-left corner rather than at the client area. Win32
    ''' requires each DC obtained this way to be handed back with ReleaseDC.
    ''' </summary>
    Private Declare Auto Function GetWindowDC Lib "user32" (ByVal hwnd As IntPtr) As IntPtr

    Private Const iNEXT_MEM As Integer = 1
    ''' <summary>
    ''' SRCCOPY is the raster-operation code that makes BitBlt write source pixels to the
    ''' destination unchanged instead of combining them with the pixels already there.
    ''' </summary>
    Private Const SRCCOPY As Integer = &HCC0020

    ''' <summary>
    ''' A Bitmap owns unmanaged GDI+ memory that Dispose releases, so assigning a new Bitmap here
    ''' without disposing the old one leaves that release to the finalizer. Graphics.FromImage on
    ''' this bitmap gives a surface whose GetHdc handle can act as a BitBlt destination.
    ''' </summary>
    Private m_PrintBitmap As Bitmap

#End Region

End Class
