''' <summary>
''' Pre- and post-sampling leak test (the main form's Pre-Leak Tests and Post-Leak Test buttons). It
''' runs the procedure of Leak_Test_Back on the pressure side of the Delta-H, saves the result as a
''' LEAK_CHECK section and marks the checklist step done.
''' </summary>
Public Class Leak_Test
    Inherits Leak_Test_Back

    Public Sub New()
        MyBase.New()
        sBlock_Type = "LEAK_CHECK"
        sMarker = "LEAK_CHECK"
        If Gb_Do_Postleak Then sTest_Name = "Post-Leak Test" Else sTest_Name = "Pre-Leak Test"
        Label_Current_Traverse_Pt.Text = sTest_Name
        Label_Passed.Text = sTest_Name & " PASSED"
    End Sub

    Protected Overrides Sub Set_Valves()
        Set_Leak_Check_Vales_4_Pos_Side()
    End Sub

    Protected Overrides Sub Test_Saved()
        If Gb_Do_Postleak Then Gb_CheckBox_Post_Leak_Test = True Else Gb_CheckBox_Pre_Leak_Test = True
        ' The profile save clears the queues: the valves-to-normal command goes out first.
        While Gb_Connected And Gs_TX_Queue(Gi_Q_CMD_BACK_LEAK_TEST_VALVES) <> ""
            Application.DoEvents()
        End While
        Run_Profile_Save(Gs_Default_Profile, "l")
    End Sub
End Class
