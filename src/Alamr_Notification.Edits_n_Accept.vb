Imports System.IO

Partial Public Class Alamr_Notification
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The password box is masked first, and then the stored settings are loaded into the controls.
    ''' Loading sets Text and Checked values, which fires the change handlers below.
    ''' </summary>
    Private Sub Alarm_Notification_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The mask changes only how the characters are drawn. Text still returns the typed
        ' characters, and those are what Accept saves.
        TextBox_Password.PasswordChar = "*"
        ' Each control value that Populate_Screen changes raises its handler and sets bChanges.
        ' Timer1_Tick clears the flag only while iUpdate_Delay is above zero.
        Populate_Screen()
    End Sub


    ''' <summary>
    ''' Each edit handler only raises bChanges and stores nothing. The controls are read back only
    ''' in Button_Accept_Click, and Timer1_Tick turns the flag into the Accept button's enabled
    ''' state.
    ''' </summary>
    Private Sub TextBox_Mail_Server_Add_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mail_Server_Add.TextChanged
        bChanges = True
    End Sub

    Private Sub TextBox_Port_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Port.TextChanged
        bChanges = True
    End Sub

    Private Sub TextBox_From_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_From.TextChanged
        bChanges = True
    End Sub

    Private Sub TextBox_Subject_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Subject.TextChanged
        bChanges = True
    End Sub

    Private Sub TextBox_User_Name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_User_Name.TextChanged
        bChanges = True
    End Sub

    Private Sub TextBox_Password_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Password.TextChanged
        bChanges = True
    End Sub

    Private Sub TextBox_To_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Email_1.TextChanged
        bChanges = True
    End Sub

    ''' <summary>
    ''' The enable check boxes work like the text boxes. A checked-state change sets bChanges, and
    ''' the state itself is read only when Accept saves it.
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Email_En_1.CheckedChanged
        bChanges = True
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Email_2.TextChanged
        bChanges = True
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Email_En_2.CheckedChanged
        bChanges = True
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Email_3.TextChanged
        bChanges = True
    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Email_En_3.CheckedChanged
        bChanges = True
    End Sub
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Email_4.TextChanged
        bChanges = True
    End Sub
    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Email_En_4.CheckedChanged
        bChanges = True
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Email_5.TextChanged
        bChanges = True
    End Sub

    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Email_En_5.CheckedChanged
        bChanges = True
    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Email_6.TextChanged
        bChanges = True
    End Sub

    Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Email_En_6.CheckedChanged
        bChanges = True
    End Sub

    Private Sub TextBox_TM_Phone_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_TM_Phone_1.TextChanged
        bChanges = True
    End Sub

    ''' <summary>
    ''' Changing a radio button raises CheckedChanged on the button being checked and, in a shared
    ''' container, on the one being cleared. One click can therefore set bChanges twice, which has
    ''' the same effect as setting it once.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_1_1.CheckedChanged
        bChanges = True
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_1_2.CheckedChanged
        bChanges = True
    End Sub
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_1_3.CheckedChanged
        bChanges = True
    End Sub
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_1_5.CheckedChanged
        bChanges = True
    End Sub
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_1_4.CheckedChanged
        bChanges = True
    End Sub
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Text_Msg_En_1.CheckedChanged
        bChanges = True
    End Sub
    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_TM_Phone_2.TextChanged
        bChanges = True
    End Sub
    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_2_5.CheckedChanged
        bChanges = True
    End Sub
    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_2_4.CheckedChanged
        bChanges = True
    End Sub
    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_2_3.CheckedChanged
        bChanges = True
    End Sub
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_2_1.CheckedChanged
        bChanges = True
    End Sub
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_2_2.CheckedChanged
        bChanges = True
    End Sub
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Text_Msg_En_2.CheckedChanged
        bChanges = True
    End Sub
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_TM_Phone_3.TextChanged
        bChanges = True
    End Sub


    Private Sub RadioButton15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_3_5.CheckedChanged
        bChanges = True
    End Sub
    Private Sub RadioButton14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_3_4.CheckedChanged
        bChanges = True
    End Sub
    Private Sub RadioButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_3_3.CheckedChanged
        bChanges = True
    End Sub
    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_3_1.CheckedChanged
        bChanges = True
    End Sub
    Private Sub RadioButton12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_3_2.CheckedChanged
        bChanges = True
    End Sub
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Text_Msg_En_3.CheckedChanged
        bChanges = True
    End Sub
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_TM_Phone_4.TextChanged
        bChanges = True
    End Sub


    Private Sub RadioButton20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_4_5.CheckedChanged
        bChanges = True
    End Sub
    Private Sub RadioButton19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_4_4.CheckedChanged
        bChanges = True
    End Sub
    Private Sub RadioButton18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_4_3.CheckedChanged
        bChanges = True
    End Sub
    Private Sub RadioButton16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_4_1.CheckedChanged
        bChanges = True
    End Sub
    Private Sub RadioButton17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_4_2.CheckedChanged
        bChanges = True
    End Sub
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Text_Msg_En_4.CheckedChanged
        bChanges = True
    End Sub
    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_TM_Phone_5.TextChanged
        bChanges = True
    End Sub


    Private Sub RadioButton25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_5_5.CheckedChanged
        bChanges = True
    End Sub
    Private Sub RadioButton24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_5_4.CheckedChanged
        bChanges = True
    End Sub
    Private Sub RadioButton23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_5_3.CheckedChanged
        bChanges = True
    End Sub
    Private Sub RadioButton21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_5_1.CheckedChanged
        bChanges = True
    End Sub
    Private Sub RadioButton22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_5_2.CheckedChanged
        bChanges = True
    End Sub
    Private Sub CheckBox11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Text_Msg_En_5.CheckedChanged
        bChanges = True
    End Sub
    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_TM_Phone_6.TextChanged
        bChanges = True
    End Sub


    Private Sub RadioButton30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_6_5.CheckedChanged
        bChanges = True
    End Sub
    Private Sub RadioButton29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_6_4.CheckedChanged
        bChanges = True
    End Sub
    Private Sub RadioButton28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_6_3.CheckedChanged
        bChanges = True
    End Sub
    Private Sub RadioButton26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_6_1.CheckedChanged
        bChanges = True
    End Sub
    Private Sub RadioButton27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T_6_2.CheckedChanged
        bChanges = True
    End Sub
    Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Text_Msg_En_6.CheckedChanged
        bChanges = True
    End Sub

    ''' <summary>
    ''' This tick is the only place that enables or disables Button_Accept, so the button can lag an
    ''' edit by up to one timer interval.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' While iUpdate_Delay is above zero, each tick uses up one count and discards any pending
        ' change. Edits made in that window, including those raised by Populate_Screen, never
        ' enable Accept. For example, with iUpdate_Delay at 3, ticks 1 to 3 clear bChanges and
        ' tick 4 is the first that can enable the button. A value of zero or less leaves the flag
        ' alone.
        If iUpdate_Delay > 0 Then
            iUpdate_Delay -= 1
            bChanges = False
        End If
        ' The button mirrors bChanges on every tick, so after a successful save clears the flag,
        ' the next tick disables Accept again.
        If bChanges Then Button_Accept.Enabled = True Else Button_Accept.Enabled = False


    End Sub

    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click
        ' The confirmation appears only while bChanges is True. After a successful save or with no
        ' edits, the form closes at once.
        If bChanges Then
            ' Only an explicit No keeps the form open and the edits in place. Yes falls through to
            ' Close.
            If MsgBoxResult.No = MsgBox("Are you sure that you want to discard changes?", MsgBoxStyle.YesNo) Then
                Exit Sub
            End If
        End If
        ' Close, not Dispose: a modal dialog that disposes itself leaves its owner disabled under Mono.
        Me.Close()
    End Sub

    ''' <summary>
    ''' The controls are copied into Gs_Ext_Notification using the row and column layout that
    ''' Populate_Screen reads. The same values are collected into one text in that order, and the
    ''' text is written to the settings file in a single write.
    ''' </summary>
    Private Sub Button_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Accept.Click
        Dim iIndex As Integer
        ' The whole file text is built in memory before the file is opened, so the file is opened
        ' only after every value has been collected.
        Dim sNotificationString As String = ""
        ' s1 stays Nothing if the StreamWriter constructor throws, and the cleanup in the Catch
        ' block depends on that.
        Dim s1 As StreamWriter
        ' Catch Ex below assigns the exception to this local variable rather than declaring a new
        ' one.
        Dim Ex As Exception
        ' Every text value is trimmed before it is stored, the password included, so leading and
        ' trailing spaces are never saved.
        Gs_Ext_Notification(0, 0) = Trim(TextBox_Mail_Server_Add.Text)
        Gs_Ext_Notification(0, 1) = Trim(TextBox_Port.Text)
        Gs_Ext_Notification(0, 2) = Trim(TextBox_From.Text)
        Gs_Ext_Notification(0, 3) = Trim(TextBox_Subject.Text)
        Gs_Ext_Notification(0, 4) = Trim(TextBox_User_Name.Text)
        Gs_Ext_Notification(0, 5) = Trim(TextBox_Password.Text)
        ' Row 0 contributes six lines: server address, port, sender, subject, user name and
        ' password.
        For iIndex = 0 To 5
            sNotificationString = sNotificationString & Gs_Ext_Notification(0, iIndex) & vbCrLf
        Next iIndex
        Gs_Ext_Notification(1, 0) = Trim(TextBox_Email_1.Text)
        ' CStr of a Boolean gives "True" or "False". Populate_Screen assigns that text straight to
        ' Checked, which converts it back.
        Gs_Ext_Notification(1, 1) = CStr(CheckBox_Email_En_1.Checked)
        Gs_Ext_Notification(1, 2) = Trim(TextBox_Email_2.Text)
        Gs_Ext_Notification(1, 3) = CStr(CheckBox_Email_En_2.Checked)
        Gs_Ext_Notification(1, 4) = Trim(TextBox_Email_3.Text)
        Gs_Ext_Notification(1, 5) = CStr(CheckBox_Email_En_3.Checked)
        Gs_Ext_Notification(1, 6) = Trim(TextBox_Email_4.Text)
        Gs_Ext_Notification(1, 7) = CStr(CheckBox_Email_En_4.Checked)
        Gs_Ext_Notification(1, 8) = Trim(TextBox_Email_5.Text)
        Gs_Ext_Notification(1, 9) = CStr(CheckBox_Email_En_5.Checked)
        Gs_Ext_Notification(1, 10) = Trim(TextBox_Email_6.Text)
        Gs_Ext_Notification(1, 11) = CStr(CheckBox_Email_En_6.Checked)
        ' Row 1 contributes twelve lines, an address followed by its enable flag for each of the
        ' six recipients.
        For iIndex = 0 To 11
            sNotificationString = sNotificationString & Gs_Ext_Notification(1, iIndex) & vbCrLf
        Next iIndex
        ' Row 2 holds six blocks of seven columns. Each block holds the phone number, the five
        ' radio button flags in button order 1 to 5, and then the enable flag. Phone n starts at
        ' column 7(n-1).
        Gs_Ext_Notification(2, 0) = Trim(TextBox_TM_Phone_1.Text)
        ' Each of the five radio buttons is saved as its own flag, so the saved block records
        ' exactly which buttons were checked, even none.
        Gs_Ext_Notification(2, 1) = CStr(RadioButton_T_1_1.Checked)
        Gs_Ext_Notification(2, 2) = CStr(RadioButton_T_1_2.Checked)
        Gs_Ext_Notification(2, 3) = CStr(RadioButton_T_1_3.Checked)
        Gs_Ext_Notification(2, 4) = CStr(RadioButton_T_1_4.Checked)
        Gs_Ext_Notification(2, 5) = CStr(RadioButton_T_1_5.Checked)
        Gs_Ext_Notification(2, 6) = CStr(CheckBox_Text_Msg_En_1.Checked)

        Gs_Ext_Notification(2, 7) = Trim(TextBox_TM_Phone_2.Text)
        Gs_Ext_Notification(2, 8) = CStr(RadioButton_T_2_1.Checked)
        Gs_Ext_Notification(2, 9) = CStr(RadioButton_T_2_2.Checked)
        Gs_Ext_Notification(2, 10) = CStr(RadioButton_T_2_3.Checked)
        Gs_Ext_Notification(2, 11) = CStr(RadioButton_T_2_4.Checked)
        Gs_Ext_Notification(2, 12) = CStr(RadioButton_T_2_5.Checked)
        Gs_Ext_Notification(2, 13) = CStr(CheckBox_Text_Msg_En_2.Checked)

        Gs_Ext_Notification(2, 14) = Trim(TextBox_TM_Phone_3.Text)
        Gs_Ext_Notification(2, 15) = CStr(RadioButton_T_3_1.Checked)
        Gs_Ext_Notification(2, 16) = CStr(RadioButton_T_3_2.Checked)
        Gs_Ext_Notification(2, 17) = CStr(RadioButton_T_3_3.Checked)
        Gs_Ext_Notification(2, 18) = CStr(RadioButton_T_3_4.Checked)
        Gs_Ext_Notification(2, 19) = CStr(RadioButton_T_3_5.Checked)
        Gs_Ext_Notification(2, 20) = CStr(CheckBox_Text_Msg_En_3.Checked)

        Gs_Ext_Notification(2, 21) = Trim(TextBox_TM_Phone_4.Text)
        Gs_Ext_Notification(2, 22) = CStr(RadioButton_T_4_1.Checked)
        Gs_Ext_Notification(2, 23) = CStr(RadioButton_T_4_2.Checked)
        Gs_Ext_Notification(2, 24) = CStr(RadioButton_T_4_3.Checked)
        Gs_Ext_Notification(2, 25) = CStr(RadioButton_T_4_4.Checked)
        Gs_Ext_Notification(2, 26) = CStr(RadioButton_T_4_5.Checked)
        Gs_Ext_Notification(2, 27) = CStr(CheckBox_Text_Msg_En_4.Checked)

        Gs_Ext_Notification(2, 28) = Trim(TextBox_TM_Phone_5.Text)
        Gs_Ext_Notification(2, 29) = CStr(RadioButton_T_5_1.Checked)
        Gs_Ext_Notification(2, 30) = CStr(RadioButton_T_5_2.Checked)
        Gs_Ext_Notification(2, 31) = CStr(RadioButton_T_5_3.Checked)
        Gs_Ext_Notification(2, 32) = CStr(RadioButton_T_5_4.Checked)
        Gs_Ext_Notification(2, 33) = CStr(RadioButton_T_5_5.Checked)
        Gs_Ext_Notification(2, 34) = CStr(CheckBox_Text_Msg_En_5.Checked)
        Gs_Ext_Notification(2, 35) = Trim(TextBox_TM_Phone_6.Text)
        Gs_Ext_Notification(2, 36) = CStr(RadioButton_T_6_1.Checked)
        Gs_Ext_Notification(2, 37) = CStr(RadioButton_T_6_2.Checked)
        Gs_Ext_Notification(2, 38) = CStr(RadioButton_T_6_3.Checked)
        Gs_Ext_Notification(2, 39) = CStr(RadioButton_T_6_4.Checked)
        Gs_Ext_Notification(2, 40) = CStr(RadioButton_T_6_5.Checked)
        Gs_Ext_Notification(2, 41) = CStr(CheckBox_Text_Msg_En_6.Checked)
        For iIndex = 0 To 41

            sNotificationString = sNotificationString & Gs_Ext_Notification(2, iIndex) & vbCrLf
        Next iIndex
        Try
            ' The False argument opens the file for overwrite, not append, so each save replaces
            ' the whole file with the current 60 lines.
            s1 = New StreamWriter("C:\Apex_5\XC5000_Ext_Notification.txt", False)
            ' The text is written in one call, and Close flushes it to disk. A failure in either
            ' step goes to the Catch block.
            s1.Write(sNotificationString)
            s1.Close()
        Catch Ex
            ' On failure bChanges is set back to True, so the next tick keeps Accept enabled and
            ' Exit still asks before discarding. The array above already holds the new values even
            ' though the file was not written.
            bChanges = True
            Try
                ' s1 is Nothing when the constructor itself failed. A second error from Close is
                ' swallowed so that the message below is still shown.
                If s1 IsNot Nothing Then s1.Close()
            Catch
            End Try
            ' The exception text is shown to the user, and the method returns early so the success
            ' path below does not clear the flag.
            MsgBox("Unable to save notification settings: " & Ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        ' Only a completed write clears bChanges. The next timer tick then disables Accept, and
        ' Exit closes without asking.
        bChanges = False
    End Sub


End Class
