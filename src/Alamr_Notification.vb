' Holds the designer-side half of a Windows Forms dialog whose fields reference the controls for a
' mail-server setup (address, port, sender, subject, user name, password), six e-mail rows, six
' phone rows, accept and exit buttons and a timer. Each e-mail row pairs a text box with an enable
' check box and a button, and each phone row adds five radio buttons to that trio. The constructor
' must run InitializeComponent before any control field is non-Nothing. Dispose releases the
' designer's component container and then hands off to the base Form. Two private fields start as
' an integer 5 and a Boolean False for the rest of the partial class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Alamr_Notification
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means assigning a new instance to one of these fields detaches Handles-clause
    ''' handlers from the old control and attaches them to the new one, and Friend scope lets any
    ''' code in the same assembly read or replace the controls.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' There is a single server address, sender and subject box, while recipients come in six
    ''' numbered rows.
    ''' </summary>
    Friend WithEvents TextBox_Mail_Server_Add As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_From As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Subject As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' E-mail rows numbered 1 to 6 follow one naming pattern: TextBox_Email_n, CheckBox_Email_En_n
    ''' and Button_En. Adding a row means declaring all three together.
    ''' </summary>
    Friend WithEvents TextBox_Email_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Phone rows numbered 1 to 6 follow the pattern TextBox_TM_Phone_n, CheckBox_Text_Msg_En_n,
    ''' Button_Text_Msg_n and RadioButton_T_n_1 to RadioButton_T_n_5. They are declared out of
    ''' numeric order, so find them by name rather than position.
    ''' </summary>
    Friend WithEvents TextBox_TM_Phone_1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' In RadioButton_T_n_m the first index is the phone row and the second runs 1 to 5. Radio
    ''' buttons sharing a parent container are mutually exclusive in Windows Forms, so the container
    ''' each one sits in decides whether checking it clears another row's choice.
    ''' </summary>
    Friend WithEvents RadioButton_T_1_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_T_1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_T_1_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_T_1_5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_T_1_3 As System.Windows.Forms.RadioButton
    Friend WithEvents Button_Text_Msg_1 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Text_Msg_En_1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_Text_Msg_En_2 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton_T_2_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_T_2_5 As System.Windows.Forms.RadioButton
    Friend WithEvents Button_Text_Msg_2 As System.Windows.Forms.Button
    Friend WithEvents RadioButton_T_2_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_T_2_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_T_2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox_TM_Phone_2 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button_E1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox_Email_En_1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_Email_En_2 As System.Windows.Forms.CheckBox
    Friend WithEvents Button_E2 As System.Windows.Forms.Button
    Friend WithEvents TextBox_Email_2 As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_Email_En_5 As System.Windows.Forms.CheckBox
    Friend WithEvents Button_E5 As System.Windows.Forms.Button
    Friend WithEvents TextBox_Email_5 As System.Windows.Forms.TextBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_Email_En_6 As System.Windows.Forms.CheckBox
    Friend WithEvents Button_E6 As System.Windows.Forms.Button
    Friend WithEvents TextBox_Email_6 As System.Windows.Forms.TextBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_Email_En_3 As System.Windows.Forms.CheckBox
    Friend WithEvents Button_E3 As System.Windows.Forms.Button
    Friend WithEvents TextBox_Email_3 As System.Windows.Forms.TextBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_Email_En_4 As System.Windows.Forms.CheckBox
    Friend WithEvents Button_E4 As System.Windows.Forms.Button
    Friend WithEvents TextBox_Email_4 As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_Text_Msg_En_5 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton_T_5_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_T_5_5 As System.Windows.Forms.RadioButton
    Friend WithEvents Button_Text_Msg_5 As System.Windows.Forms.Button
    Friend WithEvents RadioButton_T_5_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_T_5_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_T_5_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox_TM_Phone_5 As System.Windows.Forms.TextBox
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_Text_Msg_En_6 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton_T_6_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_T_6_5 As System.Windows.Forms.RadioButton
    Friend WithEvents Button_Text_Msg_6 As System.Windows.Forms.Button
    Friend WithEvents RadioButton_T_6_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_T_6_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_T_6_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox_TM_Phone_6 As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_Text_Msg_En_3 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton_T_3_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_T_3_5 As System.Windows.Forms.RadioButton
    Friend WithEvents Button_Text_Msg_3 As System.Windows.Forms.Button
    Friend WithEvents RadioButton_T_3_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_T_3_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_T_3_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox_TM_Phone_3 As System.Windows.Forms.TextBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_Text_Msg_En_4 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton_T_4_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_T_4_5 As System.Windows.Forms.RadioButton
    Friend WithEvents Button_Text_Msg_4 As System.Windows.Forms.Button
    Friend WithEvents RadioButton_T_4_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_T_4_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_T_4_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox_TM_Phone_4 As System.Windows.Forms.TextBox
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox_User_Name As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Password As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    ''' <summary>
    ''' The port arrives as TextBox text, so any code that needs it as a number has to parse it and
    ''' deal with empty or non-numeric input.
    ''' </summary>
    Friend WithEvents TextBox_Port As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    ''' <summary>
    ''' Accept and Exit are ordinary Buttons; any dialog result they carry comes from properties set
    ''' when the controls are created, not from this declaration.
    ''' </summary>
    Friend WithEvents Button_Accept As System.Windows.Forms.Button
    Friend WithEvents Button_Exit As System.Windows.Forms.Button
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handler can touch these controls
    ''' directly. It raises nothing until Enabled is set or Start is called.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label

    ''' <summary>
    ''' Field initialisers run inside the constructor after the base Form constructor and before
    ''' InitializeComponent, so each new form instance starts with 5 here.
    ''' </summary>
    Private iUpdate_Delay As Integer = 5
    ''' <summary>
    ''' Starts False on every new form instance; nothing in this half of the class changes it.
    ''' </summary>
    Private bChanges As Boolean = False

    ''' <summary>
    ''' InitializeComponent must come first, because until it runs every control field above is
    ''' Nothing and any access would throw a null reference.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally guarantees the base Form disposal still runs even if disposing the component
        ' container throws.
        Try
            ' disposing is False on the finalizer path, where managed objects may already be
            ' collected, so the container is only disposed on an explicit Dispose. The Nothing
            ' check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container also disposes every component registered with it, such
                ' as a timer added through the designer, so none outlives the form.
                components.Dispose()
            End If
        Finally
            ' The base call tears down the window handle and child controls, so it runs last,
            ' after the container has released what it owns.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
