''' <summary>
''' A dialog lets the user choose an audit CSV file, reads it through _Public.Get_Audit_File and
''' sends it to the console with Save2Console when the read succeeds and its version matches
''' Gs_CURRENT_AUDIT_FILE_VERSION. While the save flag stays set, Timer1 blinks the saving label and
''' advances the progress bar. Skip marks the audit step done without sending, and Cancel only
''' leaves. Do_exit closes the form on those paths. While a busy message is active, the button
''' handlers do nothing. Outside setup or unknown mode, loading is disabled and a read-only label is
''' shown.
''' </summary>
Public Class Pre_Console_Audit
  Public Gs_Pre_Audit_File_Name As String
  Dim b_Flashing_Msg As Boolean = False
  Dim sLine(100) As String
  Dim b_Blinker As Boolean
  Dim i_Clk_Counter As Integer = 0
  ''' <summary>
  ''' One constant serves two purposes: it is the tick count that fills the progress bar, and it is
  ''' the pause in milliseconds inside Do_exit.
  ''' </summary>
  Const iBAR_FULL_SCALE_TIMER As Integer = 100

  Private Sub Button_Accept_Click(sender As System.Object, e As System.EventArgs) Handles Button_Accept.Click
    Dim s_Version As String
    Dim s_List As String
    Dim s_Audit_Version As String = ""
    Dim b_checked As Boolean

    If _Public.Gb_Busy_Msg_Active = True Then
      Exit Sub
    Else
      b_Flashing_Msg = True
    End If

    s_List = ""
    ' Save2Console later sends Gs_Pre_Console_Audit, so it is emptied before the read.
    _Public.Gs_Pre_Console_Audit = ""

    s_Version = _Public.Get_Audit_File(Gs_Pre_Audit_File_Name, s_List, s_Audit_Version, b_checked)

    ' With no connection the form stays open and no message is shown.
    If _Public.Gb_Not_Connected = True Then
      Exit Sub
    End If

    If s_Version = "1" Then
      _Public.Gb_Auto_Saving_Abort = False
      If s_Audit_Version = _Public.Gs_CURRENT_AUDIT_FILE_VERSION Then

        If _Public.Save2Console(130, _Public.Gs_Pre_Console_Audit, "2", True) = False Then
          MsgBox("ERROR: Unable to save the Audit File to the console")
        End If

        i_Clk_Counter = 0
        Label_Saving.Visible = True
        ProgressBar1.Visible = True
        Timer1.Enabled = True

        ' Pumping messages keeps Timer1 ticking while this loop waits for
        ' Gb_Still_Saving_2_Console to be cleared elsewhere.
        While _Public.Gb_Still_Saving_2_Console = True
          System.Windows.Forms.Application.DoEvents()
        End While
        ' These are the same progress marks Skip sets, but here the default profile is also saved.
        _Public.Gb_CheckBox_Pre_Console_Audit = True
        _Public.Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS) = 2
        _Public.Run_Profile_Save(_Public.Gs_Default_Profile, "d")


      Else
        ' This leaves without Do_exit, so the form stays open for another file, and
        ' Gb_Auto_Saving_Abort remains False.
        MsgBox("ERROR: Unable to parse the Audit File [wrong version(?)]" & Gs_Pre_Audit_File_Name)
        Exit Sub
      End If
    Else
      MsgBox("ERROR: Unable to READ the Audit File.")
    End If
    _Public.Gb_Auto_Saving_Abort = True
    Do_exit()
  End Sub

  Private Sub Button_Exit_Click(sender As System.Object, e As System.EventArgs) Handles Button_Cancel.Click
    If _Public.Gb_Busy_Msg_Active = True Then Exit Sub
    Do_exit()
  End Sub
  Private Sub Button_Load_Pre_Audit_File_Click(sender As System.Object, e As System.EventArgs) Handles Button_Load_Pre_Audit_File.Click

    If _Public.Gb_Busy_Msg_Active = True Then Exit Sub

    dlgOpenFile.AddExtension = True
    dlgOpenFile.Filter = "Profiles (*._5K_Audit.csv)|*._5K_Audit.csv"

    If dlgOpenFile.ShowDialog() = DialogResult.OK Then
      Button_Accept.Enabled = True
      Label_Audit_File_Name.Text = dlgOpenFile.FileName
      Gs_Pre_Audit_File_Name = dlgOpenFile.FileName
      PictureBox_Got_File.Visible = True
    End If

  End Sub

  Private Sub Pre_Console_Audit_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
    If _Public.Gi_Console_Mode = Gi_MODE_SETUP Then
      ' The job is re-initialised on the console only when the current point or port is past the
      ' first.
      If (_Public.Gi_Current_Point > 1) Or (_Public.Gi_Current_Port > 1) Then
        _Public.Job_TX_Job_Init_2_Console()
      End If
    End If

    Label_Audit_File_Name.Text = Gs_Pre_Audit_File_Name

    Button_Accept.Enabled = False
    If (_Public.Gi_Console_Mode = Gi_MODE_SETUP) Or (_Public.Gi_Console_Mode = Gi_MODE_DONT_KNOW) Or (_Public.Gb_OK_While_Updating = True) Then
      ' The override allows loading once and is cleared as soon as it is used.
      _Public.Gb_OK_While_Updating = False
    Else
      Button_Load_Pre_Audit_File.Enabled = False
      Label_Read_ONLY.BackColor = IIf(_Public.Go_Read_ONLY_Back_Color Is Nothing, Nothing, _Public.Go_Read_ONLY_Back_Color)
      Label_Read_ONLY.Visible = True
    End If

    ' Showing the form and pumping messages first lets focus land on a visible button.
    Me.Show()
    System.Windows.Forms.Application.DoEvents()
    Button_Load_Pre_Audit_File.Focus()
  End Sub

  Sub Do_exit()
    WelteTra.Focus()
    _Public.Main_Focus()
    ' Closed first and disposed after the pause: under Mono a modal dialog that only disposes
    ' itself leaves its owner disabled, and one disposed before DoEvents never ends its dialog.
    Me.Close()
    System.Windows.Forms.Application.DoEvents()
    System.Threading.Thread.Sleep(iBAR_FULL_SCALE_TIMER)
    System.Windows.Forms.Application.DoEvents()
    Me.Dispose()
    WelteTra.Focus()
  End Sub

  Private Sub Button_Skip_Click(sender As System.Object, e As System.EventArgs) Handles Button_Skip.Click
    _Public.Gb_CheckBox_Pre_Console_Audit = True
    _Public.Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS) = 2
    Do_exit()
  End Sub

  Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

    Dim n As Double
    i_Clk_Counter = i_Clk_Counter + 1

    Try
      ' Each tick adds one hundredth of full scale, so tick 25 gives n = 0.25 and Value 25.
      n = CDbl(i_Clk_Counter) / CDbl(iBAR_FULL_SCALE_TIMER)
      ProgressBar1.Value = CInt(n * 100)
    Catch ex As Exception
    End Try

    If Label_Saving.Visible = True Then
      ' The label alternates each tick between green and a pale yellow.
      If b_Blinker = True Then
        b_Blinker = False
        Label_Saving.ForeColor = Color.Green
      Else
        b_Blinker = True
        Label_Saving.ForeColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      End If
      Me.Refresh()
    End If
  End Sub
End Class
