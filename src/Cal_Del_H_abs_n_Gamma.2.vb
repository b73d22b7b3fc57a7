Option Strict Off
Option Explicit On

Partial Public Class Cal_Del_H_abs_n_Gamma
    Inherits System.Windows.Forms.Form

#Region "Functions/Subroutines"
    Private Sub Cal_Del_H_abs_n_Gamma_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load

        ' Default flow rates per run, indexed 1 to 5. Clear_Values copies entry 1 into run 1's
        ' flow-rate box.
        iDefault_Flow_Rate(1) = "1.00"
        iDefault_Flow_Rate(2) = "0.85"
        iDefault_Flow_Rate(3) = "0.75"
        iDefault_Flow_Rate(4) = "0.50"
        iDefault_Flow_Rate(5) = "0.25"

        Start_Buttons = ControlArrayUtils.getControlArray(Me, "Button_Start_", "")
        Label_Complete = ControlArrayUtils.getControlArray(Me, "Label_Complete_", "")
        TextBox_Flow_Rate = ControlArrayUtils.getControlArray(Me, "TextBox_Flow_Rate_", "")
        TextBox_RD_Temp = ControlArrayUtils.getControlArray(Panel_RD, "TextBox_RD_Temp_", "")
        TextBox_RD_Start = ControlArrayUtils.getControlArray(Panel_RD, "TextBox_RD_Start_", "")
        TextBox_RD_End = ControlArrayUtils.getControlArray(Panel_RD, "TextBox_RD_End_", "")
        TextBox_RD_Vol = ControlArrayUtils.getControlArray(Panel_RD, "TextBox_RD_Vol_", "")
        TextBox_DGM_Vol = ControlArrayUtils.getControlArray(Me, "TextBox_DGM_Vol_", "")
        TextBox_DGM_Temp = ControlArrayUtils.getControlArray(Me, "TextBox_DGM_Temp_", "")
        TextBox_DGM_Gamma = ControlArrayUtils.getControlArray(Me, "TextBox_DGM_Gamma_", "")
        TextBox_Del_H_English = ControlArrayUtils.getControlArray(Me, "TextBox_Del_H_English_", "")
        TextBox_Del_H_Metric = ControlArrayUtils.getControlArray(Me, "TextBox_Del_H_Metric_", "")

        Dim x As Integer
        ' Assumes the start-button lookup holds entries 1 through 5. Index 0 is never used,
        ' matching the 1-based flow-rate defaults above.
        For x = 1 To 5 Step 1
            AddHandler Start_Buttons(x).Click, AddressOf Start_Button_Click_Handler
        Next

        ' Clear_Values blanks run 1's temperature and start reading, so these prefills must come
        ' after it or they are wiped.
        Call Clear_Values()

        TextBox_RD_Temp(1).Text = "76"
        TextBox_RD_Start(1).Text = "0"

    End Sub
    ''' <summary>
    ''' Resets all of the variables and data for the current test
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Clear_Values()
        TextBox_By.BackColor = System.Drawing.Color.Yellow
        TextBox_By.Enabled = True
        TextBox_Vol_2_Test.BackColor = System.Drawing.Color.Yellow
        TextBox_Vol_2_Test.Enabled = True
        TextBox_RD_Serial.BackColor = System.Drawing.Color.Yellow
        TextBox_RD_Serial.Enabled = True
        TextBox_RD_Gamma.BackColor = System.Drawing.Color.Yellow
        TextBox_RD_Gamma.Enabled = True

        Dim y As Integer
        ' Rows 2 to 5 are emptied and hidden, so after a reset only run 1 is shown. Their input
        ' boxes are re-enabled ahead of time for when they are shown.
        For y = 2 To 5 Step 1
            Label_Complete(y).Text = ""
            Label_Complete(y).Visible = False
            Start_Buttons(y).Visible = False
            TextBox_Flow_Rate(y).Text = ""
            TextBox_Flow_Rate(y).Visible = False
            TextBox_RD_Temp(y).Text = ""
            TextBox_RD_Temp(y).Visible = False
            TextBox_RD_Start(y).Text = ""
            TextBox_RD_Start(y).Visible = False
            TextBox_RD_End(y).Text = ""
            TextBox_RD_End(y).Visible = False
            TextBox_RD_Vol(y).Text = ""
            TextBox_RD_Vol(y).Visible = False
            TextBox_DGM_Vol(y).Text = ""
            TextBox_DGM_Vol(y).Visible = False
            TextBox_DGM_Temp(y).Text = ""
            TextBox_DGM_Temp(y).Visible = False
            TextBox_DGM_Gamma(y).Text = ""
            TextBox_DGM_Gamma(y).Visible = False
            TextBox_Del_H_English(y).Text = ""
            TextBox_Del_H_English(y).Visible = False
            TextBox_Del_H_Metric(y).Text = ""
            TextBox_Del_H_Metric(y).Visible = False

            TextBox_Flow_Rate(y).BackColor = System.Drawing.Color.Yellow
            TextBox_Flow_Rate(y).Enabled = True
            TextBox_RD_Temp(y).BackColor = System.Drawing.Color.Yellow
            TextBox_RD_Temp(y).Enabled = True
            TextBox_RD_Start(y).BackColor = System.Drawing.Color.Yellow
            TextBox_RD_Start(y).Enabled = True

        Next

        Label_Complete_1.Font = New Drawing.Font("Microsoft Sans Serif", 10, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Complete(1).Text = "(.90)"
        ' The Start button stays hidden until the timer finds run 1's required inputs filled in.
        Start_Buttons(1).Visible = False
        Start_Buttons(1).Text = "Start"
        TextBox_Flow_Rate(1).Text = iDefault_Flow_Rate(1)
        TextBox_RD_Temp(1).Text = ""
        TextBox_RD_Start(1).Text = ""
        TextBox_Flow_Rate(1).BackColor = System.Drawing.Color.Yellow
        TextBox_Flow_Rate(1).Enabled = True
        TextBox_RD_Temp(1).BackColor = System.Drawing.Color.Yellow
        TextBox_RD_Temp(1).Enabled = True
        TextBox_RD_Start(1).BackColor = System.Drawing.Color.Yellow
        TextBox_RD_Start(1).Enabled = True
        TextBox_RD_End(1).Text = ""
        ' Run 1's end reading is read-only and blank at reset. Unlike the start reading, it is not
        ' part of what must be entered before starting.
        TextBox_RD_End(1).Enabled = False
        TextBox_RD_End(1).BackColor = System.Drawing.Color.WhiteSmoke
        TextBox_RD_Vol(1).Text = ""
        TextBox_DGM_Vol(1).Text = ""
        TextBox_DGM_Temp(1).Text = ""
        TextBox_DGM_Gamma(1).Text = ""
        TextBox_Del_H_English(1).Text = ""
        TextBox_Del_H_Metric(1).Text = ""

    End Sub
    ''' <summary>
    ''' Declared without sender and e; VB's relaxed delegate conversion lets AddHandler bind it to
    ''' every Start button's Click. It cannot tell which button was clicked, so the active run comes
    ''' only from iTest_Number.
    ''' </summary>
    Public Sub Start_Button_Click_Handler()

        Select Case iTest_Number

'---------------------------------------------------------------------------------------------------------------------

            '       START FIRST RUN
            Case 1

                ' Start and Stop share one button, and the branch is chosen by its caption. The
                ' captions set below must stay exactly "Start" and "Stop", or every click is taken
                ' as a stop.
                If Start_Buttons(iTest_Number).Text = "Start" Then
                    '            CLICKED THE START BUTTON
                    TextBox_By.Text = Trim(TextBox_By.Text)
                    TextBox_By.BackColor = System.Drawing.Color.WhiteSmoke
                    TextBox_By.Enabled = True
                    TextBox_Vol_2_Test.BackColor = System.Drawing.Color.WhiteSmoke
                    TextBox_Vol_2_Test.Enabled = False
                    TextBox_RD_Serial.BackColor = System.Drawing.Color.WhiteSmoke
                    TextBox_RD_Serial.Enabled = True
                    TextBox_RD_Gamma.BackColor = System.Drawing.Color.WhiteSmoke
                    TextBox_RD_Gamma.Enabled = True

                    TextBox_RD_Serial.Text = Trim(TextBox_RD_Serial.Text)
                    TextBox_RD_Gamma.Text = Trim(TextBox_RD_Gamma.Text)
                    TextBox_Vol_2_Test.Text = Trim(TextBox_Vol_2_Test.Text)
                    TextBox_Flow_Rate(iTest_Number).Text = Trim(TextBox_Flow_Rate(iTest_Number).Text)
                    TextBox_RD_Temp(iTest_Number).Text = Trim(TextBox_RD_Temp(iTest_Number).Text)
                    TextBox_RD_Start(iTest_Number).Text = Trim(TextBox_RD_Start(iTest_Number).Text)
                    TextBox_RD_End(iTest_Number).Text = Trim(TextBox_RD_End(iTest_Number).Text)

                    ' The run's own inputs are locked for the length of the run. Stop unlocks them
                    ' again so the run can be re-entered.
                    TextBox_Flow_Rate(iTest_Number).BackColor = System.Drawing.Color.WhiteSmoke
                    TextBox_Flow_Rate(iTest_Number).Enabled = False
                    TextBox_RD_Temp(iTest_Number).BackColor = System.Drawing.Color.WhiteSmoke
                    TextBox_RD_Temp(iTest_Number).Enabled = False
                    TextBox_RD_Start(iTest_Number).BackColor = System.Drawing.Color.WhiteSmoke
                    TextBox_RD_Start(iTest_Number).Enabled = False

                    Start_Buttons(iTest_Number).Text = "Stop"
                    b_Running = True
                    Label_Complete(iTest_Number).Font = New Drawing.Font("Microsoft Sans Serif", 10, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
                    Label_Complete(1).Text = "0%"

                Else
                    '            CLICKED THE STOP BUTTON
                    b_Running = False

                    TextBox_Flow_Rate(iTest_Number).BackColor = System.Drawing.Color.Yellow
                    TextBox_Flow_Rate(iTest_Number).Enabled = True
                    TextBox_RD_Temp(iTest_Number).BackColor = System.Drawing.Color.Yellow
                    TextBox_RD_Temp(iTest_Number).Enabled = True
                    TextBox_RD_Start(iTest_Number).BackColor = System.Drawing.Color.Yellow
                    TextBox_RD_Start(iTest_Number).Enabled = True

                    Start_Buttons(iTest_Number).Text = "Start"
                    Label_Complete(iTest_Number).Font = New Drawing.Font("Microsoft Sans Serif", 10, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
                    ' After a stop, the progress label shows this run's default flow rate, e.g.
                    ' "1.00" for run 1, in place of the percentage.
                    Label_Complete(iTest_Number).Text = iDefault_Flow_Rate(iTest_Number)
                End If


            Case 2

            Case 3

            Case 4

            Case 5

        End Select

    End Sub
    ''' <summary>
    ''' Resets the screen through Clear_Values only. iTest_Number and b_Running are not changed
    ''' here.
    ''' </summary>
    Private Sub Button_Redo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
     Handles Button_Redo.Click

        Call Clear_Values()

    End Sub


    ''' <summary>
    ''' Exit closes this screen only (Close, not Dispose: a modal dialog that disposes itself leaves
    ''' its owner disabled under Mono).
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
     Handles Button2.Click
        Close()
    End Sub

    ''' <summary>
    ''' Polls the inputs on every tick instead of reacting to each text change. Showing or hiding
    ''' the Start button is how incomplete entry is blocked.
    ''' </summary>
    Private Sub Timer_Main_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Main.Tick

        Select Case iTest_Number

            ' FIRST RUN
            Case 1
                'ENABLE START BUTTONS
                If Len(Trim(TextBox_By.Text)) > 0 And Len(Trim(TextBox_RD_Serial.Text)) > 0 And Is_a_Number(Trim(TextBox_RD_Gamma.Text)) And Is_a_Number(Trim(TextBox_Vol_2_Test.Text)) And Is_a_Number(Trim(TextBox_Flow_Rate(iTest_Number).Text)) And Is_a_Number(Trim(TextBox_RD_Temp(iTest_Number).Text)) And Is_a_Number(Trim(TextBox_RD_Start(iTest_Number).Text)) Then
                    Start_Buttons(1).Visible = True
                Else
                    Start_Buttons(1).Visible = False
                End If


            Case 2

            Case 3

            Case 4

        End Select

    End Sub
#End Region


End Class
