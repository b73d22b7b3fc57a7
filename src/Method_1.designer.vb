Partial Class Method_1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Method_1))
        Me.Timer_Method_1 = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label_Read_ONLY = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label_D = New System.Windows.Forms.Label()
        Me.Label_Eq = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label_Rec_4 = New System.Windows.Forms.Label()
        Me.Label_Rec_3 = New System.Windows.Forms.Label()
        Me.Label_Rec_1 = New System.Windows.Forms.Label()
        Me.Label_Rec_2 = New System.Windows.Forms.Label()
        Me.TextBox_Width = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label_AOS3 = New System.Windows.Forms.Label()
        Me.Label_AOS1 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label_AOS2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox_FW = New System.Windows.Forms.TextBox()
        Me.Button_Cancel = New System.Windows.Forms.Button()
        Me.TextBox_NW = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.PictureBox_Manual = New System.Windows.Forms.PictureBox()
        Me.Label_Unit_Type_2 = New System.Windows.Forms.Label()
        Me.Panel_Min_Disturbance = New System.Windows.Forms.Panel()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Panel_TP_Required = New System.Windows.Forms.Panel()
        Me.Label_Dn_Particulate = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label_Dn_Velocity = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label_Required_Velocity = New System.Windows.Forms.Label()
        Me.Label_Up_Particulate = New System.Windows.Forms.Label()
        Me.Label_Up_Velocity = New System.Windows.Forms.Label()
        Me.Label_Required_Particulate = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Panel_Test_Para = New System.Windows.Forms.Panel()
        Me.Label_Many_pts_Warning = New System.Windows.Forms.Label()
        Me.Panel_Interval_alert = New System.Windows.Forms.Panel()
        Me.Label_Seconds_Duration_Alert = New System.Windows.Forms.Label()
        Me.Panel_Test_Duration = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RadioButton_Duration_Point = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Duration_Test = New System.Windows.Forms.RadioButton()
        Me.Panel_Time_Test = New System.Windows.Forms.Panel()
        Me.TextBox_Test_Duration_Hrs = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox_Test_Duration_Minutes = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel_Time_Point = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox_Sample_Duration_Sec = New System.Windows.Forms.TextBox()
        Me.TextBox_Sample_Duration_Min = New System.Windows.Forms.TextBox()
        Me.TextBox_Change_Pt_Notification = New System.Windows.Forms.TextBox()
        Me.Label_Pts_Required_ = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label_Pts_Required = New System.Windows.Forms.Label()
        Me.Panel_Override = New System.Windows.Forms.Panel()
        Me.RadioButton_YES = New System.Windows.Forms.RadioButton()
        Me.RadioButton_NO = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel_Test_Para2 = New System.Windows.Forms.Panel()
        Me.Label_Do_not_Pause = New System.Windows.Forms.Label()
        Me.Label_Point_Pause = New System.Windows.Forms.Label()
        Me.Label_Port_Pause = New System.Windows.Forms.Label()
        Me.RadioButton_Point_Pause = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Do_NOT_Pause = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Port_Pause = New System.Windows.Forms.RadioButton()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label_TP_Used = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.ComboBox_Ports = New System.Windows.Forms.ComboBox()
        Me.Label_Ports2 = New System.Windows.Forms.Label()
        Me.ComboBox_Points = New System.Windows.Forms.ComboBox()
        Me.Label_Points2 = New System.Windows.Forms.Label()
        Me.Label_Unit_Type_1 = New System.Windows.Forms.Label()
        Me.Panel_Disturbances = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label_Alert_Min_Up = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label_Alert_Min_Down = New System.Windows.Forms.Label()
        Me.Label_Dia_Down = New System.Windows.Forms.Label()
        Me.Label_Dia_Up = New System.Windows.Forms.Label()
        Me.TextBox_DN_Dist = New System.Windows.Forms.TextBox()
        Me.TextBox_UP_Dist = New System.Windows.Forms.TextBox()
        Me.PictureBox_Disturbance = New System.Windows.Forms.PictureBox()
        Me.Panel_TP_Points = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label_Unit_Type_3 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TextBox_DIST_N49 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N48 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N47 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N46 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N45 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N44 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N43 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N42 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N41 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N40 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N39 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N38 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N37 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N36 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N35 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N34 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N33 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N32 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N31 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N30 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N29 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N28 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N27 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N26 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N25 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N24 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N23 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N22 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N21 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N20 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N19 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N18 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N17 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N16 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N15 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N14 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N13 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N12 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N11 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N10 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N9 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N8 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N7 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N6 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N5 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N3 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N2 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N1 = New System.Windows.Forms.TextBox()
        Me.Label_TP11 = New System.Windows.Forms.Label()
        Me.TextBox_DIST49 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST48 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST47 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST46 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST45 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST44 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST43 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST42 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST41 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST40 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST39 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST38 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST37 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST36 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST35 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST34 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST33 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST32 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST31 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST30 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST29 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST28 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST27 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST26 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST25 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST24 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST23 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST22 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST21 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST20 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST19 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST18 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST17 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST16 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST15 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST14 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST13 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST12 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST11 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST10 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST9 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST8 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST7 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST6 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST5 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST4 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST3 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST2 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST1 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT42 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT49 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT41 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT48 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT40 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT47 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT39 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT46 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT38 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT45 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT30 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT44 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT37 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT43 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT28 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT35 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT34 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT33 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT26 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT36 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT27 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT13 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT32 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT25 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT11 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT31 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT24 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT23 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT10 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT22 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT21 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT9 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT20 = New System.Windows.Forms.TextBox()
        Me.Label_TP2 = New System.Windows.Forms.Label()
        Me.TextBox_POINT17 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT8 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT14 = New System.Windows.Forms.TextBox()
        Me.Label_TP3 = New System.Windows.Forms.Label()
        Me.TextBox_POINT7 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT12 = New System.Windows.Forms.TextBox()
        Me.Label_TP4 = New System.Windows.Forms.Label()
        Me.TextBox_POINT6 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT18 = New System.Windows.Forms.TextBox()
        Me.Label_TP5 = New System.Windows.Forms.Label()
        Me.TextBox_POINT5 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT49 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT15 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT4 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT41 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT3 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT19 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT1 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT2 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT48 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT33 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT47 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT16 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT40 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT46 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT25 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT44 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT39 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT45 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT32 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT43 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT38 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT42 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT17 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT37 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT31 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT36 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT24 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT35 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT30 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT34 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT9 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT29 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT23 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT28 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT16 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT27 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT22 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT26 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT21 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT15 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT20 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT8 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT19 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT14 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT18 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT13 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT7 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT12 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT1 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT11 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT6 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT10 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT4 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT3 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT2 = New System.Windows.Forms.TextBox()
        Me.Label_TP6 = New System.Windows.Forms.Label()
        Me.Label_TP8 = New System.Windows.Forms.Label()
        Me.Label_TP7 = New System.Windows.Forms.Label()
        Me.Label_TP9 = New System.Windows.Forms.Label()
        Me.Label_TP10 = New System.Windows.Forms.Label()
        Me.Label_TP12 = New System.Windows.Forms.Label()
        Me.Label_TP13 = New System.Windows.Forms.Label()
        Me.Label_TP14 = New System.Windows.Forms.Label()
        Me.Label_TP15 = New System.Windows.Forms.Label()
        Me.Label_TP16 = New System.Windows.Forms.Label()
        Me.Label_TP17 = New System.Windows.Forms.Label()
        Me.Label_TP18 = New System.Windows.Forms.Label()
        Me.Label_TP19 = New System.Windows.Forms.Label()
        Me.Label_TP20 = New System.Windows.Forms.Label()
        Me.Label_TP21 = New System.Windows.Forms.Label()
        Me.Label_TP22 = New System.Windows.Forms.Label()
        Me.Label_TP23 = New System.Windows.Forms.Label()
        Me.Label_TP24 = New System.Windows.Forms.Label()
        Me.Label_TP25 = New System.Windows.Forms.Label()
        Me.Label_TP26 = New System.Windows.Forms.Label()
        Me.Label_TP27 = New System.Windows.Forms.Label()
        Me.Label_TP28 = New System.Windows.Forms.Label()
        Me.Label_TP29 = New System.Windows.Forms.Label()
        Me.Label_TP30 = New System.Windows.Forms.Label()
        Me.Label_TP31 = New System.Windows.Forms.Label()
        Me.Label_TP32 = New System.Windows.Forms.Label()
        Me.Label_TP33 = New System.Windows.Forms.Label()
        Me.Label_TP34 = New System.Windows.Forms.Label()
        Me.Label_TP35 = New System.Windows.Forms.Label()
        Me.Label_TP36 = New System.Windows.Forms.Label()
        Me.Label_TP37 = New System.Windows.Forms.Label()
        Me.Label_TP38 = New System.Windows.Forms.Label()
        Me.Label_TP49 = New System.Windows.Forms.Label()
        Me.Label_TP48 = New System.Windows.Forms.Label()
        Me.Label_TP47 = New System.Windows.Forms.Label()
        Me.Label_TP46 = New System.Windows.Forms.Label()
        Me.Label_TP45 = New System.Windows.Forms.Label()
        Me.Label_TP44 = New System.Windows.Forms.Label()
        Me.Label_TP43 = New System.Windows.Forms.Label()
        Me.Label_TP42 = New System.Windows.Forms.Label()
        Me.Label_TP41 = New System.Windows.Forms.Label()
        Me.Label_TP40 = New System.Windows.Forms.Label()
        Me.Label_TP39 = New System.Windows.Forms.Label()
        Me.Label_TP1 = New System.Windows.Forms.Label()
        Me.TextBox_POINT29 = New System.Windows.Forms.TextBox()
        Me.TextBox_PORT5 = New System.Windows.Forms.TextBox()
        Me.TextBox_DIST_N4 = New System.Windows.Forms.TextBox()
        Me.Label_Port = New System.Windows.Forms.Label()
        Me.Label_Point = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Button_Accept = New System.Windows.Forms.Button()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_Geometry = New System.Windows.Forms.PictureBox()
        Me.Label_Title = New System.Windows.Forms.Label()
        Me.Panel_Stack_Type = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Button_Clear = New System.Windows.Forms.Button()
        Me.RadioButton_Rectangular = New System.Windows.Forms.RadioButton()
        Me.Label_Auto_Fill_in = New System.Windows.Forms.Label()
        Me.RadioButton_Circular = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Manual, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Min_Disturbance.SuspendLayout()
        Me.Panel_TP_Required.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Test_Para.SuspendLayout()
        Me.Panel_Interval_alert.SuspendLayout()
        Me.Panel_Test_Duration.SuspendLayout()
        Me.Panel_Time_Test.SuspendLayout()
        Me.Panel_Time_Point.SuspendLayout()
        Me.Panel_Override.SuspendLayout()
        Me.Panel_Test_Para2.SuspendLayout()
        Me.Panel_Disturbances.SuspendLayout()
        CType(Me.PictureBox_Disturbance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_TP_Points.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Geometry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Stack_Type.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer_Method_1
        '
        Me.Timer_Method_1.Enabled = True
        Me.Timer_Method_1.Interval = 250
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel2.AutoScroll = True
        Me.TableLayoutPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel2.BackgroundImage = My.Resources.Resources.background_textures_038
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 959.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel4, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label_Title, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel_Stack_Type, 0, 1)
        Me.TableLayoutPanel2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(-11, 2)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 4
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(959, 573)
        Me.TableLayoutPanel2.TabIndex = 665
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel4.BackgroundImage = My.Resources.Resources.background_textures_038
        Me.Panel4.Controls.Add(Me.Label_Read_ONLY)
        Me.Panel4.Controls.Add(Me.Panel3)
        Me.Panel4.Controls.Add(Me.Label_Eq)
        Me.Panel4.Controls.Add(Me.Label60)
        Me.Panel4.Controls.Add(Me.Label_Rec_4)
        Me.Panel4.Controls.Add(Me.Label_Rec_3)
        Me.Panel4.Controls.Add(Me.Label_Rec_1)
        Me.Panel4.Controls.Add(Me.Label_Rec_2)
        Me.Panel4.Controls.Add(Me.TextBox_Width)
        Me.Panel4.Controls.Add(Me.Panel2)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.TextBox_FW)
        Me.Panel4.Controls.Add(Me.Button_Cancel)
        Me.Panel4.Controls.Add(Me.TextBox_NW)
        Me.Panel4.Controls.Add(Me.Label87)
        Me.Panel4.Controls.Add(Me.PictureBox10)
        Me.Panel4.Controls.Add(Me.Label86)
        Me.Panel4.Controls.Add(Me.PictureBox_Manual)
        Me.Panel4.Controls.Add(Me.Label_Unit_Type_2)
        Me.Panel4.Controls.Add(Me.Panel_Min_Disturbance)
        Me.Panel4.Controls.Add(Me.Panel_TP_Required)
        Me.Panel4.Controls.Add(Me.Panel_Test_Para)
        Me.Panel4.Controls.Add(Me.Label_Unit_Type_1)
        Me.Panel4.Controls.Add(Me.Panel_Disturbances)
        Me.Panel4.Controls.Add(Me.Panel_TP_Points)
        Me.Panel4.Controls.Add(Me.Button_Accept)
        Me.Panel4.Controls.Add(Me.Label70)
        Me.Panel4.Controls.Add(Me.Label71)
        Me.Panel4.Controls.Add(Me.Label61)
        Me.Panel4.Controls.Add(Me.Label59)
        Me.Panel4.Controls.Add(Me.Label58)
        Me.Panel4.Controls.Add(Me.PictureBox5)
        Me.Panel4.Controls.Add(Me.PictureBox_Geometry)
        Me.Panel4.Location = New System.Drawing.Point(3, 63)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(911, 1029)
        Me.Panel4.TabIndex = 701
        '
        'Label_Read_ONLY
        '
        Me.Label_Read_ONLY.AutoSize = True
        Me.Label_Read_ONLY.BackColor = System.Drawing.Color.Yellow
        Me.Label_Read_ONLY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Read_ONLY.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Read_ONLY.Location = New System.Drawing.Point(17, 984)
        Me.Label_Read_ONLY.Name = "Label_Read_ONLY"
        Me.Label_Read_ONLY.Size = New System.Drawing.Size(97, 22)
        Me.Label_Read_ONLY.TabIndex = 808
        Me.Label_Read_ONLY.Text = "Read ONLY"
        Me.Label_Read_ONLY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Read_ONLY.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.Label32)
        Me.Panel3.Controls.Add(Me.Label_D)
        Me.Panel3.Location = New System.Drawing.Point(19, 270)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(211, 29)
        Me.Panel3.TabIndex = 800
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(4, 5)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(133, 20)
        Me.Label32.TabIndex = 745
        Me.Label32.Text = "Stack Diameter"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_D
        '
        Me.Label_D.BackColor = System.Drawing.Color.Gainsboro
        Me.Label_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_D.Location = New System.Drawing.Point(142, 1)
        Me.Label_D.Name = "Label_D"
        Me.Label_D.Size = New System.Drawing.Size(68, 27)
        Me.Label_D.TabIndex = 775
        Me.Label_D.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Eq
        '
        Me.Label_Eq.AutoSize = True
        Me.Label_Eq.BackColor = System.Drawing.Color.White
        Me.Label_Eq.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Eq.Location = New System.Drawing.Point(230, 275)
        Me.Label_Eq.Name = "Label_Eq"
        Me.Label_Eq.Size = New System.Drawing.Size(91, 20)
        Me.Label_Eq.TabIndex = 807
        Me.Label_Eq.Text = "(equivalent)"
        Me.Label_Eq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.White
        Me.Label60.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(508, 63)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(110, 18)
        Me.Label60.TabIndex = 724
        Me.Label60.Text = "Measurement"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Rec_4
        '
        Me.Label_Rec_4.BackColor = System.Drawing.Color.Fuchsia
        Me.Label_Rec_4.Location = New System.Drawing.Point(107, 207)
        Me.Label_Rec_4.Name = "Label_Rec_4"
        Me.Label_Rec_4.Size = New System.Drawing.Size(30, 5)
        Me.Label_Rec_4.TabIndex = 805
        '
        'Label_Rec_3
        '
        Me.Label_Rec_3.BackColor = System.Drawing.Color.Fuchsia
        Me.Label_Rec_3.Location = New System.Drawing.Point(50, 179)
        Me.Label_Rec_3.Name = "Label_Rec_3"
        Me.Label_Rec_3.Size = New System.Drawing.Size(5, 59)
        Me.Label_Rec_3.TabIndex = 806
        '
        'Label_Rec_1
        '
        Me.Label_Rec_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Rec_1.Location = New System.Drawing.Point(19, 62)
        Me.Label_Rec_1.Name = "Label_Rec_1"
        Me.Label_Rec_1.Size = New System.Drawing.Size(5, 176)
        Me.Label_Rec_1.TabIndex = 804
        '
        'Label_Rec_2
        '
        Me.Label_Rec_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Rec_2.Location = New System.Drawing.Point(53, 51)
        Me.Label_Rec_2.Name = "Label_Rec_2"
        Me.Label_Rec_2.Size = New System.Drawing.Size(30, 5)
        Me.Label_Rec_2.TabIndex = 803
        '
        'TextBox_Width
        '
        Me.TextBox_Width.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Width.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Width.Location = New System.Drawing.Point(176, 26)
        Me.TextBox_Width.Name = "TextBox_Width"
        Me.TextBox_Width.Size = New System.Drawing.Size(68, 26)
        Me.TextBox_Width.TabIndex = 802
        Me.TextBox_Width.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.Label_AOS3)
        Me.Panel2.Controls.Add(Me.Label_AOS1)
        Me.Panel2.Controls.Add(Me.Label43)
        Me.Panel2.Controls.Add(Me.Label33)
        Me.Panel2.Controls.Add(Me.Label_AOS2)
        Me.Panel2.Location = New System.Drawing.Point(19, 241)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(211, 29)
        Me.Panel2.TabIndex = 799
        '
        'Label_AOS3
        '
        Me.Label_AOS3.BackColor = System.Drawing.Color.Transparent
        Me.Label_AOS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_AOS3.Location = New System.Drawing.Point(118, 1)
        Me.Label_AOS3.Name = "Label_AOS3"
        Me.Label_AOS3.Size = New System.Drawing.Size(12, 17)
        Me.Label_AOS3.TabIndex = 731
        Me.Label_AOS3.Text = "2"
        Me.Label_AOS3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label_AOS1
        '
        Me.Label_AOS1.BackColor = System.Drawing.Color.Gainsboro
        Me.Label_AOS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_AOS1.Location = New System.Drawing.Point(142, 1)
        Me.Label_AOS1.Name = "Label_AOS1"
        Me.Label_AOS1.Size = New System.Drawing.Size(68, 27)
        Me.Label_AOS1.TabIndex = 729
        Me.Label_AOS1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(127, 5)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(10, 20)
        Me.Label43.TabIndex = 748
        Me.Label43.Text = ")"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(3, 5)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(98, 20)
        Me.Label33.TabIndex = 746
        Me.Label33.Text = "Stack Area"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_AOS2
        '
        Me.Label_AOS2.BackColor = System.Drawing.Color.Transparent
        Me.Label_AOS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_AOS2.Location = New System.Drawing.Point(90, 5)
        Me.Label_AOS2.Name = "Label_AOS2"
        Me.Label_AOS2.Size = New System.Drawing.Size(33, 20)
        Me.Label_AOS2.TabIndex = 730
        Me.Label_AOS2.Text = "(ft"
        Me.Label_AOS2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(476, 86)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(30, 5)
        Me.Label11.TabIndex = 798
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Fuchsia
        Me.Label9.Location = New System.Drawing.Point(439, 144)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(5, 30)
        Me.Label9.TabIndex = 797
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(438, 39)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(5, 30)
        Me.Label10.TabIndex = 796
        '
        'TextBox_FW
        '
        Me.TextBox_FW.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_FW.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_FW.Location = New System.Drawing.Point(16, 31)
        Me.TextBox_FW.Name = "TextBox_FW"
        Me.TextBox_FW.Size = New System.Drawing.Size(68, 26)
        Me.TextBox_FW.TabIndex = 716
        Me.TextBox_FW.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button_Cancel
        '
        Me.Button_Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Cancel.Location = New System.Drawing.Point(662, 984)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(75, 28)
        Me.Button_Cancel.TabIndex = 697
        Me.Button_Cancel.Text = "Cancel"
        Me.Button_Cancel.UseVisualStyleBackColor = True
        '
        'TextBox_NW
        '
        Me.TextBox_NW.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_NW.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_NW.Location = New System.Drawing.Point(69, 185)
        Me.TextBox_NW.Name = "TextBox_NW"
        Me.TextBox_NW.Size = New System.Drawing.Size(68, 26)
        Me.TextBox_NW.TabIndex = 717
        Me.TextBox_NW.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(6, 369)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(73, 80)
        Me.Label87.TabIndex = 789
        Me.Label87.Text = "Minimum Traverse Points Chart"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(17, 315)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(56, 65)
        Me.PictureBox10.TabIndex = 788
        Me.PictureBox10.TabStop = False
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(832, 371)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(79, 40)
        Me.Label86.TabIndex = 787
        Me.Label86.Text = "EPA Method-5"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'PictureBox_Manual
        '
        Me.PictureBox_Manual.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Manual.Image = CType(resources.GetObject("PictureBox_Manual.Image"), System.Drawing.Image)
        Me.PictureBox_Manual.Location = New System.Drawing.Point(843, 315)
        Me.PictureBox_Manual.Name = "PictureBox_Manual"
        Me.PictureBox_Manual.Size = New System.Drawing.Size(56, 65)
        Me.PictureBox_Manual.TabIndex = 786
        Me.PictureBox_Manual.TabStop = False
        '
        'Label_Unit_Type_2
        '
        Me.Label_Unit_Type_2.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Label_Unit_Type_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Unit_Type_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Type_2.Location = New System.Drawing.Point(824, 121)
        Me.Label_Unit_Type_2.Name = "Label_Unit_Type_2"
        Me.Label_Unit_Type_2.Size = New System.Drawing.Size(72, 26)
        Me.Label_Unit_Type_2.TabIndex = 750
        Me.Label_Unit_Type_2.Text = "feet"
        Me.Label_Unit_Type_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_Min_Disturbance
        '
        Me.Panel_Min_Disturbance.Controls.Add(Me.Label80)
        Me.Panel_Min_Disturbance.Controls.Add(Me.Label76)
        Me.Panel_Min_Disturbance.Controls.Add(Me.Label79)
        Me.Panel_Min_Disturbance.Controls.Add(Me.Label78)
        Me.Panel_Min_Disturbance.Controls.Add(Me.Label77)
        Me.Panel_Min_Disturbance.Controls.Add(Me.Label75)
        Me.Panel_Min_Disturbance.Controls.Add(Me.Label74)
        Me.Panel_Min_Disturbance.Controls.Add(Me.Label73)
        Me.Panel_Min_Disturbance.Location = New System.Drawing.Point(635, 13)
        Me.Panel_Min_Disturbance.Name = "Panel_Min_Disturbance"
        Me.Panel_Min_Disturbance.Size = New System.Drawing.Size(259, 124)
        Me.Panel_Min_Disturbance.TabIndex = 785
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(47, 93)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(18, 16)
        Me.Label80.TabIndex = 8
        Me.Label80.Text = "D"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(98, 83)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(15, 24)
        Me.Label76.TabIndex = 7
        Me.Label76.Text = "/"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(33, 85)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(221, 20)
        Me.Label79.TabIndex = 6
        Me.Label79.Text = "B    = (B)    (D)     Minimum  2.0"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(98, 27)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(15, 24)
        Me.Label78.TabIndex = 5
        Me.Label78.Text = "/"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(48, 37)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(18, 16)
        Me.Label77.TabIndex = 4
        Me.Label77.Text = "D"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(15, 65)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(174, 20)
        Me.Label75.TabIndex = 3
        Me.Label75.Text = "Diameters Upstream"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(13, 9)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(196, 20)
        Me.Label74.TabIndex = 1
        Me.Label74.Text = "Diameters Downstream"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(33, 28)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(221, 20)
        Me.Label73.TabIndex = 0
        Me.Label73.Text = "A    = (A)    (D)     Minimum  0.5"
        '
        'Panel_TP_Required
        '
        Me.Panel_TP_Required.BackColor = System.Drawing.Color.Transparent
        Me.Panel_TP_Required.Controls.Add(Me.Label_Dn_Particulate)
        Me.Panel_TP_Required.Controls.Add(Me.Label49)
        Me.Panel_TP_Required.Controls.Add(Me.Label_Dn_Velocity)
        Me.Panel_TP_Required.Controls.Add(Me.Label41)
        Me.Panel_TP_Required.Controls.Add(Me.Label_Required_Velocity)
        Me.Panel_TP_Required.Controls.Add(Me.Label_Up_Particulate)
        Me.Panel_TP_Required.Controls.Add(Me.Label_Up_Velocity)
        Me.Panel_TP_Required.Controls.Add(Me.Label_Required_Particulate)
        Me.Panel_TP_Required.Controls.Add(Me.PictureBox6)
        Me.Panel_TP_Required.Location = New System.Drawing.Point(79, 315)
        Me.Panel_TP_Required.Name = "Panel_TP_Required"
        Me.Panel_TP_Required.Size = New System.Drawing.Size(755, 250)
        Me.Panel_TP_Required.TabIndex = 784
        '
        'Label_Dn_Particulate
        '
        Me.Label_Dn_Particulate.BackColor = System.Drawing.Color.Tan
        Me.Label_Dn_Particulate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Dn_Particulate.Location = New System.Drawing.Point(566, 72)
        Me.Label_Dn_Particulate.Name = "Label_Dn_Particulate"
        Me.Label_Dn_Particulate.Size = New System.Drawing.Size(89, 27)
        Me.Label_Dn_Particulate.TabIndex = 780
        Me.Label_Dn_Particulate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Cyan
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(670, 23)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(65, 17)
        Me.Label49.TabIndex = 774
        Me.Label49.Text = "Velocity"
        '
        'Label_Dn_Velocity
        '
        Me.Label_Dn_Velocity.BackColor = System.Drawing.Color.Tan
        Me.Label_Dn_Velocity.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Dn_Velocity.Location = New System.Drawing.Point(656, 72)
        Me.Label_Dn_Velocity.Name = "Label_Dn_Velocity"
        Me.Label_Dn_Velocity.Size = New System.Drawing.Size(89, 27)
        Me.Label_Dn_Velocity.TabIndex = 783
        Me.Label_Dn_Velocity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Cyan
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(568, 22)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(86, 17)
        Me.Label41.TabIndex = 773
        Me.Label41.Text = "Particulate"
        '
        'Label_Required_Velocity
        '
        Me.Label_Required_Velocity.BackColor = System.Drawing.Color.Tan
        Me.Label_Required_Velocity.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Required_Velocity.Location = New System.Drawing.Point(656, 100)
        Me.Label_Required_Velocity.Name = "Label_Required_Velocity"
        Me.Label_Required_Velocity.Size = New System.Drawing.Size(89, 27)
        Me.Label_Required_Velocity.TabIndex = 782
        Me.Label_Required_Velocity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Up_Particulate
        '
        Me.Label_Up_Particulate.BackColor = System.Drawing.Color.Tan
        Me.Label_Up_Particulate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Up_Particulate.Location = New System.Drawing.Point(566, 44)
        Me.Label_Up_Particulate.Name = "Label_Up_Particulate"
        Me.Label_Up_Particulate.Size = New System.Drawing.Size(89, 27)
        Me.Label_Up_Particulate.TabIndex = 778
        Me.Label_Up_Particulate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Up_Velocity
        '
        Me.Label_Up_Velocity.BackColor = System.Drawing.Color.Tan
        Me.Label_Up_Velocity.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Up_Velocity.Location = New System.Drawing.Point(656, 44)
        Me.Label_Up_Velocity.Name = "Label_Up_Velocity"
        Me.Label_Up_Velocity.Size = New System.Drawing.Size(89, 27)
        Me.Label_Up_Velocity.TabIndex = 781
        Me.Label_Up_Velocity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Required_Particulate
        '
        Me.Label_Required_Particulate.BackColor = System.Drawing.Color.Tan
        Me.Label_Required_Particulate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Required_Particulate.Location = New System.Drawing.Point(566, 100)
        Me.Label_Required_Particulate.Name = "Label_Required_Particulate"
        Me.Label_Required_Particulate.Size = New System.Drawing.Size(89, 27)
        Me.Label_Required_Particulate.TabIndex = 779
        Me.Label_Required_Particulate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()

    End Sub
End Class
