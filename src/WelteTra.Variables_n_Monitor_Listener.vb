' Holds the form's working state (connection and timing counters, display flags, alarm pairs and
' colors) and runs a small TCP broadcast server beside the UI. Start_TCP_Listen opens the listener
' and hands it to a background thread running Accept_Clients, which blocks on each incoming
' connection and adds it to the clients list. Wireless_Tx pushes Gs_Wireless_Out to every stored
' client from the caller's thread. The clients list is the shared state, so both sides lock it.
' Closing the form stops the listener, which ends the accept loop.
Imports System.Net.Sockets
Imports System.Threading
Imports System.ServiceModel

Partial Public Class WelteTra
    Inherits System.Windows.Forms.Form

    Dim b_Recal_Flash As Boolean = False
    Dim i_Recal_Flash As Integer = 0
    Dim i_Tasks_Stagger As Integer = 0
    Dim i_Fast_Range_Err_N_Manual_Del_H As Integer = 0
    Dim b_Monitor_Scr_Update As Boolean = False
    Dim Set_Sample_Time As New Set_Sample_Time_201a
    Dim b_Clear_User_Notes_Text As Boolean = False
    Dim TC_BG_NORMAL = Color.FromArgb(255, 255, 128)
    Dim TC_BG_DISCONNECTED = Color.FromArgb(255, 192, 192)
    Dim b_Launch_Debug_After_Connected As Boolean = False

    Dim i_Vac_Max_Observed As Integer = 0
    Dim d_Baro_Average As Double = 0.0
    Dim iSample_Time As Integer = 0

    Dim b_No_Delta_P_Sim_Resume_Allowed As Boolean = True
    Dim iUpdate_Msg_Timer As Integer = 0
    Dim b_Init_Connection_Active As Boolean = False
    Dim i_Init_Connection_Count As Integer = 0
    Dim Li_Facilitator_Sel As Integer = 0
    Dim s_Debug_Notes As String = ""
    Dim b_Got_Inbound As Boolean = False
    Dim b_Clear_Old_Project As Boolean = False
    Dim iGot_Inbound As Integer = 0
    Dim b_Flash As Boolean = False
    Dim i_Record_Second As Integer = 60
    Dim i_Auto_Pause_Old_Port As Integer = 1

    Dim i_Panel_Buttons_Main_Grayout As Integer = 0
    Dim b_Velocity_Big_Unit As Boolean = False

    Dim i_Language As Integer = -1
    Dim b_OneTime_Upload As Boolean = True

    Dim i_Connect_Timeout As Integer = 0
    Dim b_Connect_Wait As Boolean = False
    Dim b_Changed As Boolean = False

    Dim i_TX_File_Name_Timeout As Integer = 0

    Dim b_Connect_Pressed As Boolean = False
    Dim b_Connect_Success As Boolean = False
    Dim i_Save_Note_Msg As Integer = 0

    Dim i_Update_Delay As Integer = 0

    Dim f_Iso_Data_Pt As Single = 0.0
    Dim f_Iso_1min As Single = 0.0
    Dim f_Iso_Run As Single = 0.0

    ''' <summary>
    ''' These previous-state alarm flags all start True, while the matching current flags below all
    ''' start False.
    ''' </summary>
    Dim Alr_Old_Iso As Boolean = True
    Dim Alr_Old_Vac As Boolean = True
    Dim Alr_Old_Del_P As Boolean = True
    Dim Alr_Old_Del_H As Boolean = True
    Dim Alr_Old_Stack As Boolean = True
    Dim Alr_Old_Probe As Boolean = True
    Dim Alr_Old_Oven As Boolean = True
    Dim Alr_Old_Filter As Boolean = True
    Dim Alr_Old_Exit As Boolean = True
    Dim Alr_Old_Sample_Line As Boolean = True
    Dim Alr_Old_DGM As Boolean = True
    Dim Alr_Old_Internal As Boolean = True
    Dim Alr_Old_Water As Boolean = True

    Dim Alr_Iso As Boolean = False
    Dim Alr_Vac As Boolean = False
    Dim Alr_Del_P As Boolean = False
    Dim Alr_Del_H As Boolean = False
    Dim Alr_Stack As Boolean = False
    Dim Alr_Probe As Boolean = False
    Dim Alr_Oven As Boolean = False
    Dim Alr_Filter As Boolean = False
    Dim Alr_Exit As Boolean = False
    Dim Alr_Sample_Line As Boolean = False
    Dim Alr_DGM As Boolean = False
    Dim Alr_Internal As Boolean = False
    Dim Alr_Water As Boolean = False


    Dim delay As New Delay

    'put this in your global variables
    Dim clients As New List(Of ConnectedClient)
    'Variable to hold incoming string from TCP port
    Dim s_TCP_in As String = ""

    'Configurable TX monitor Values For Alerts
    Dim oc_Cur_Val_Normal_BG As Object = System.Drawing.Color.Transparent
    Dim oc_Cur_Val_Normal_FG As Object = System.Drawing.Color.Blue
    Dim oc_Cur_Val_Alert_BG As Object = System.Drawing.Color.Red
    Dim oc_Cur_Val_Alert_Over_FG As Object = System.Drawing.Color.Yellow
    Dim oc_Cur_Val_Alert_Under_FG As Object = System.Drawing.Color.White

    Dim oc_Mon_P_Normal_BG As Object = System.Drawing.Color.Honeydew
    Dim oc_Mon_P_Normal_FG As Object = System.Drawing.Color.DarkGreen
    Dim oc_Mon_TC_Normal_BG As Object = System.Drawing.Color.FromArgb(255, 255, 128)
    Dim oc_Mon_TC_Normal_FG As Object = System.Drawing.Color.SaddleBrown

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

    ''' <summary>
    ''' Opens the read-only monitor listener on the settings file's port. Each client that connects
    ''' is kept in clients and is sent the live line by Wireless_Tx. A busy or bad port leaves the
    ''' program without the listener.
    ''' </summary>
    Public Sub Start_TCP_Listen()
        Try
            ' IPAddress.Any accepts connections on every local interface. If the port setting is
            ' not numeric, CInt throws and the Catch below handles it like a busy port.
            listener = New TcpListener(Net.IPAddress.Any, CInt(Gs_CFG_Listen_Port))
            listener.Start()
        Catch ex As Exception
            ' After logging, the method returns before any accept thread is created, so no clients
            ' are ever added.
            Log_Events("Start_TCP_Listen(): " & ex.Message)
            Exit Sub
        End Try
        listenThread = New Thread(AddressOf Accept_Clients)
        ' As a background thread, the accept loop does not keep the process alive once the UI
        ' exits.
        listenThread.IsBackground = True
        listenThread.Start()
    End Sub

    ''' <summary>
    ''' Runs on listenThread until the listener is stopped.
    ''' </summary>
    Private Sub Accept_Clients()
        Try
            ' The loop has no exit condition of its own. When listener.Stop is called, the blocked
            ' AcceptTcpClient throws, and the empty Catch lets the thread end quietly.
            Do
                Dim client As New ConnectedClient(listener.AcceptTcpClient())
                ' The lock is needed because Wireless_Tx reads and prunes the same list from
                ' another thread.
                SyncLock clients
                    clients.Add(client)
                End SyncLock
            Loop
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sends Gs_Wireless_Out to every connected client and drops the ones that are gone.
    ''' </summary>
    Public Sub Wireless_Tx()
        SyncLock clients
            ' RemoveAll calls SendMessage once per client and drops each one that returns False.
            ' For example, with three clients where only the second fails, the first and third
            ' stay. The lock is held through every send, so a new connection waits until the
            ' broadcast finishes.
            clients.RemoveAll(Function(c) Not c.SendMessage(Gs_Wireless_Out))
        End SyncLock
    End Sub

    Private Sub WelteTra_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The check skips Stop when no listener was ever created. Stopping it unblocks
        ' Accept_Clients so its thread finishes.
        If listener IsNot Nothing Then listener.Stop()
    End Sub

End Class
