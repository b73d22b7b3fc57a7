' Declares the controls and per-form state of a Windows Forms window built around numbered groups
' of buttons, Label_TP labels, point text boxes and temperature text boxes, with further fields
' for the results the labels and text boxes name and for accept, cancel and clear actions. Dispose
' releases the designer's component container first and then hands off to the base form, and that
' order must hold. The control fields are Friend WithEvents, so event handlers bind to them
' through Handles clauses. Below the controls sit arrays that give access to the numbered controls
' by position, plus flags and counters for detecting setting changes and gating acceptance. These
' arrays are declared without bounds and stay Nothing until assigned.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Method_2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base Dispose run even when disposing the component container
        ' throws, so the form's window handle and child controls are still released in that case.
        Try
            ' disposing is False when the call comes from the finalizer, when other managed
            ' objects may already be finalized, so the container is touched only on an explicit
            ' Dispose; the field is Nothing when the form holds no components that need a
            ' container.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container disposes each component added to it; this field is
                ' Private to this class, so the base class cannot reach it and nothing but this
                ' call will release those components.
                components.Dispose()
            End If
        Finally
            ' Passes the same flag through so the base form runs its own cleanup for both explicit
            ' disposal and finalization.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from other code in the same assembly, and WithEvents
    ''' lets methods attach to its events with Handles clauses; assigning a new instance to one of
    ''' these fields moves those handlers to the new control and unhooks the old one.
    ''' </summary>
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Md As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Kp As System.Windows.Forms.TextBox
    Friend WithEvents Label_Kp As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Button_More_Ps As System.Windows.Forms.Button
    Friend WithEvents TextBox_BWS As System.Windows.Forms.TextBox
    Friend WithEvents Panel_Stack_Vel_Cal As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_Temp As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Stack_Pressure_Live As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_Line_18 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Stack_Absolute_Pressure As System.Windows.Forms.TextBox
    Friend WithEvents Label_Unit_Pressure As System.Windows.Forms.Label
    Friend WithEvents TextBox_Cp As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox_Stack_Velocity As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Vel_Cal As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Stack_Vel_Unit As System.Windows.Forms.Label
    Friend WithEvents Panel_Line_3 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Line_4 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread through the message loop, so its handler
    ''' can touch these controls directly, but a slow handler freezes the form; it raises nothing
    ''' until Enabled is set or Start is called.
    ''' </summary>
    Friend WithEvents Timer_Method_2 As System.Windows.Forms.Timer
    Friend WithEvents Label_SQR_Avg_Del_P As System.Windows.Forms.Label
    Friend WithEvents Label_Read_ONLY As System.Windows.Forms.Label
    Friend WithEvents Panel_Line_14 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Line_13 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Line_12 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox_SQR_Delta_P_Avg As System.Windows.Forms.TextBox
    Friend WithEvents Label_Unit_Del_P As System.Windows.Forms.Label
    Friend WithEvents Button_Accept As System.Windows.Forms.Button
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button
    Friend WithEvents Label_Current_Del_P As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button_Pitot As System.Windows.Forms.Button
    Friend WithEvents Label_Unit_Type As System.Windows.Forms.Label
    Friend WithEvents Button_Clear_Data As System.Windows.Forms.Button
    Friend WithEvents Button_Use_This_Number As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label_H2O_a As System.Windows.Forms.Label
    Friend WithEvents Panel_Measure_Del_P As System.Windows.Forms.Panel
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_H2O_b As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label_Delta_P_Avg_Measuring As System.Windows.Forms.Label
    Friend WithEvents Label_Items_Count As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Label_201a_Required As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Button_Set_Sample_Time As System.Windows.Forms.Button
    ''' <summary>
    ''' A TableLayoutPanel places its children by row and column cell, so a child's position in the
    ''' grid comes from its cell assignment rather than from its Location.
    ''' </summary>
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TextBox_POINT1 As System.Windows.Forms.TextBox
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Label_TP11 As System.Windows.Forms.Label
    Friend WithEvents Button48 As System.Windows.Forms.Button
    ''' <summary>
    ''' The numbered Button fields appear in mixed order; when T_Button is built from them, each
    ''' must go to the index that matches its Label_TP partner, or a button will act on one run
    ''' while its label names another.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT42 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_POINT41 As System.Windows.Forms.TextBox
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT48 As System.Windows.Forms.TextBox
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT40 As System.Windows.Forms.TextBox
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT39 As System.Windows.Forms.TextBox
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT38 As System.Windows.Forms.TextBox
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT45 As System.Windows.Forms.TextBox
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT30 As System.Windows.Forms.TextBox
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT44 As System.Windows.Forms.TextBox
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT37 As System.Windows.Forms.TextBox
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT43 As System.Windows.Forms.TextBox
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT28 As System.Windows.Forms.TextBox
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT35 As System.Windows.Forms.TextBox
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT34 As System.Windows.Forms.TextBox
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT33 As System.Windows.Forms.TextBox
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT26 As System.Windows.Forms.TextBox
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT36 As System.Windows.Forms.TextBox
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT27 As System.Windows.Forms.TextBox
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT13 As System.Windows.Forms.TextBox
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_POINT25 As System.Windows.Forms.TextBox
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT11 As System.Windows.Forms.TextBox
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT31 As System.Windows.Forms.TextBox
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT24 As System.Windows.Forms.TextBox
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT23 As System.Windows.Forms.TextBox
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT10 As System.Windows.Forms.TextBox
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT22 As System.Windows.Forms.TextBox
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT21 As System.Windows.Forms.TextBox
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT9 As System.Windows.Forms.TextBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT20 As System.Windows.Forms.TextBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    ''' <summary>
    ''' The Label_TP fields, numbered 1 to 49, are declared in mixed order, so anything that loads
    ''' them into T_Label_TP must place each one by the number in its name, not by declaration
    ''' order.
    ''' </summary>
    Friend WithEvents Label_TP2 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT17 As System.Windows.Forms.TextBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT8 As System.Windows.Forms.TextBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT14 As System.Windows.Forms.TextBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label_TP3 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_POINT12 As System.Windows.Forms.TextBox
    Friend WithEvents Label_TP4 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_POINT18 As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label_TP5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_POINT5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_POINT15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_POINT4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_POINT3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_POINT19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_POINT2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_POINT16 As System.Windows.Forms.TextBox
    Friend WithEvents Label_TP6 As System.Windows.Forms.Label
    Friend WithEvents Label_TP8 As System.Windows.Forms.Label
    Friend WithEvents Label_TP7 As System.Windows.Forms.Label
    Friend WithEvents Label_TP9 As System.Windows.Forms.Label
    Friend WithEvents Label_TP10 As System.Windows.Forms.Label
    Friend WithEvents Label_TP12 As System.Windows.Forms.Label
    Friend WithEvents Label_TP13 As System.Windows.Forms.Label
    Friend WithEvents Label_TP14 As System.Windows.Forms.Label
    Friend WithEvents Label_TP15 As System.Windows.Forms.Label
    Friend WithEvents Label_TP16 As System.Windows.Forms.Label
    Friend WithEvents Label_TP17 As System.Windows.Forms.Label
    Friend WithEvents Label_TP18 As System.Windows.Forms.Label
    Friend WithEvents Label_TP19 As System.Windows.Forms.Label
    Friend WithEvents Label_TP20 As System.Windows.Forms.Label
    Friend WithEvents Label_TP21 As System.Windows.Forms.Label
    Friend WithEvents Label_TP22 As System.Windows.Forms.Label
    Friend WithEvents Label_TP23 As System.Windows.Forms.Label
    Friend WithEvents Label_TP24 As System.Windows.Forms.Label
    Friend WithEvents Label_TP25 As System.Windows.Forms.Label
    Friend WithEvents Label_TP26 As System.Windows.Forms.Label
    Friend WithEvents Label_TP27 As System.Windows.Forms.Label
    Friend WithEvents Label_TP28 As System.Windows.Forms.Label
    Friend WithEvents Label_TP29 As System.Windows.Forms.Label
    Friend WithEvents Label_TP30 As System.Windows.Forms.Label
    Friend WithEvents Label_TP31 As System.Windows.Forms.Label
    Friend WithEvents Label_TP32 As System.Windows.Forms.Label
    Friend WithEvents Label_TP33 As System.Windows.Forms.Label
    Friend WithEvents Label_TP34 As System.Windows.Forms.Label
    Friend WithEvents Label_TP35 As System.Windows.Forms.Label
    Friend WithEvents Label_TP36 As System.Windows.Forms.Label
    Friend WithEvents Label_TP37 As System.Windows.Forms.Label
    Friend WithEvents Label_TP38 As System.Windows.Forms.Label
    Friend WithEvents Label_TP49 As System.Windows.Forms.Label
    Friend WithEvents Label_TP48 As System.Windows.Forms.Label
    Friend WithEvents Label_TP47 As System.Windows.Forms.Label
    Friend WithEvents Label_TP46 As System.Windows.Forms.Label
    Friend WithEvents Label_TP45 As System.Windows.Forms.Label
    Friend WithEvents Label_TP44 As System.Windows.Forms.Label
    Friend WithEvents Label_TP43 As System.Windows.Forms.Label
    Friend WithEvents Label_TP42 As System.Windows.Forms.Label
    Friend WithEvents Label_TP41 As System.Windows.Forms.Label
    Friend WithEvents Label_TP40 As System.Windows.Forms.Label
    Friend WithEvents Label_TP39 As System.Windows.Forms.Label
    Friend WithEvents Label_TP1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_POINT29 As System.Windows.Forms.TextBox
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents TextBox_POINT47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_POINT46 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Stack_Temperature As System.Windows.Forms.Label
    ''' <summary>
    ''' The TextBox_TEMP fields are also declared out of numeric order; declaration order carries no
    ''' meaning here, so filling the TextBox_TEMP array must map each numbered field to its slot
    ''' explicitly.
    ''' </summary>
    Friend WithEvents TextBox_TEMP49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TEMP1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel_Line_17 As System.Windows.Forms.Panel
    Friend WithEvents Label_Avg_Stack_TC As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Stack_Temp_Avg As System.Windows.Forms.TextBox
    Friend WithEvents Panel_Line_16 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Line_2 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Line_1 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Line_15 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Line_6 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Line_5 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Line_7 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Line_8 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Line_11 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Line_9 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Line_10 As System.Windows.Forms.Panel
    Friend WithEvents Label_Stack_Temp As System.Windows.Forms.Label
    Friend WithEvents Label_Avg_SQR_Delta_P As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_Line_38 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Line_28 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Despite its Label prefix this field is a TextBox, so it exposes TextBox members such as
    ''' ReadOnly, and it cannot be stored where a Label is required, for example in T_Label_TP.
    ''' </summary>
    Friend WithEvents Label_Delta_P_Avg As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This name differs from the TextBox field above only by the trailing underscore, and this one
    ''' is the actual Label, so check which of the two is meant before editing code that uses
    ''' either.
    ''' </summary>
    Friend WithEvents Label_Delta_P_Avg_ As System.Windows.Forms.Label
    Friend WithEvents Panel_Line_19 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Average_Del_Error As System.Windows.Forms.Label
    Friend WithEvents Label_TC_Disconnected As System.Windows.Forms.Label

    ''' <summary>
    ''' A class-level Dim declares a Private field; sDebug starts as Nothing and iDebug as 0.
    ''' </summary>
    Dim sDebug As String
    Dim iDebug As Integer

    ''' <summary>
    ''' As an Integer field this starts at 0, so a loop that runs from 1 To this value does nothing
    ''' until it is assigned.
    ''' </summary>
    Dim iMaxium_Sample_Pts As Integer

    'These Arrays will be used to control the colors and Label Text Shown
    'to the User.  Importantly, these buttons are what drives the LimitChecks
    'ENGINE.

    Dim T_Button() As Button 'This is the main array of Buttons that are ON(Green)/OFF(Red) CONTROLS
    ''' <summary>
    ''' This array must stay the same length and order as T_Button, because a position in one is
    ''' used to find the matching entry in the other; both are Nothing until assigned, and indexing
    ''' either before then throws NullReferenceException.
    ''' </summary>
    Dim T_Label_TP() As Label 'This is an Array of labels that SHOW what run the specific button in the same element is associated with.

    Dim iAccept_Button_Delay As Integer 'prevents user from exciting the form before profile is saved to file
    ''' <summary>
    ''' Starts False, so a newly created form reports no changes until code sets it.
    ''' </summary>
    Dim b_Changed_Flag As Boolean ' This is true when a change is made to settings
    Dim i_Change_Flag_Delay As Integer 'prevents the setting change flag from being set immediately in case the user hits accept
    ''' <summary>
    ''' Declared without bounds, so it is Nothing until an array is assigned; the named
    ''' TextBox_POINT fields run up to 49, and Visual Basic arrays start at index 0, so filling this
    ''' from those fields needs an explicit rule for whether POINT1 lands at index 0 or 1.
    ''' </summary>
    Dim TextBox_POINT() As TextBox 'keep integration der points in an array for easy access
    ''' <summary>
    ''' Follows the same pattern as TextBox_POINT for the TextBox_TEMP fields; a point and its
    ''' temperature are looked up at the same position, so both arrays must be filled in the same
    ''' order with the same base index.
    ''' </summary>
    Dim TextBox_TEMP() As TextBox 'keep temperatures for run in array for easy access

    ''' <summary>
    ''' Public, so other forms can read or set it directly; it starts False on each new instance of
    ''' the form.
    ''' </summary>
    Public b_Run_Profile_Save As Boolean 'This is set as soon as the "savetofile" point is set to apply the current seting to all runs

    ''' <summary>
    ''' This is an auto-implemented property typed As Object, not a control field. It holds Nothing
    ''' until assigned, and because it is not WithEvents, Handles clauses cannot bind to it. Member
    ''' access through it is late bound, which compiles only with Option Strict Off and then fails
    ''' at run time if the member does not exist.
    ''' </summary>
    Public Property CheckBox_Stack_Temp_Live As Object

End Class
