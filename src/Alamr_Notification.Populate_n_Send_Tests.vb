' Shows notification settings held in the shared two-dimensional array _Public.Gs_Ext_Notification
' and lets the user send test messages. Populate_Screen copies the array into the form's controls.
' Clicking Label2 first has _Public.Read_Gs_Notification_File refill the array, then repopulates
' the screen so it matches the file. Each of the twelve buttons only forwards a fixed index from 1
' to 6 to _Public.Send_Email or _Public.Send_Text. The form keeps no state of its own, and nothing
' here writes control values back into the array.
Partial Public Class Alamr_Notification
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills every control from fixed array positions. Row 0 holds six server settings in columns 0
    ''' to 5, row 1 holds six address and enable pairs, and row 2 holds six blocks of seven columns.
    ''' Elements are assigned straight to Text and Checked through implicit conversion, so a value
    ''' that cannot convert raises an exception.
    ''' </summary>
    Public Sub Populate_Screen()

        ' Any exception jumps to the empty Catch. Controls not yet reached keep their earlier
        ' values, and the caller gets no sign that anything failed.
        Try
            TextBox_Mail_Server_Add.Text = _Public.Gs_Ext_Notification(0, 0)
            TextBox_Port.Text = _Public.Gs_Ext_Notification(0, 1)
            TextBox_From.Text = _Public.Gs_Ext_Notification(0, 2)
            TextBox_Subject.Text = _Public.Gs_Ext_Notification(0, 3)
            TextBox_User_Name.Text = _Public.Gs_Ext_Notification(0, 4)
            TextBox_Password.Text = _Public.Gs_Ext_Notification(0, 5)

            ' Address n sits in column 2*(n-1), and its enable flag is in the next column. For
            ' example, address 4 is column 6 and its flag is column 7.
            TextBox_Email_1.Text = _Public.Gs_Ext_Notification(1, 0)
            CheckBox_Email_En_1.Checked = _Public.Gs_Ext_Notification(1, 1)
            TextBox_Email_2.Text = _Public.Gs_Ext_Notification(1, 2)
            CheckBox_Email_En_2.Checked = _Public.Gs_Ext_Notification(1, 3)
            TextBox_Email_3.Text = _Public.Gs_Ext_Notification(1, 4)
            CheckBox_Email_En_3.Checked = _Public.Gs_Ext_Notification(1, 5)
            TextBox_Email_4.Text = _Public.Gs_Ext_Notification(1, 6)
            CheckBox_Email_En_4.Checked = _Public.Gs_Ext_Notification(1, 7)
            TextBox_Email_5.Text = _Public.Gs_Ext_Notification(1, 8)
            CheckBox_Email_En_5.Checked = _Public.Gs_Ext_Notification(1, 9)
            TextBox_Email_6.Text = _Public.Gs_Ext_Notification(1, 10)
            CheckBox_Email_En_6.Checked = _Public.Gs_Ext_Notification(1, 11)

            ' Phone n's block starts at column 7*(n-1) and holds the phone, five radio-button
            ' values, then the enable flag. For example, phone 5 starts at column 28, its radio
            ' values run from 29 to 33, and its flag is 34.
            TextBox_TM_Phone_1.Text = _Public.Gs_Ext_Notification(2, 0)
            ' If these radio buttons share a container, setting one to True clears the others. So
            ' when several stored values are True, the last one assigned stays checked.
            RadioButton_T_1_1.Checked = _Public.Gs_Ext_Notification(2, 1)
            RadioButton_T_1_2.Checked = _Public.Gs_Ext_Notification(2, 2)
            RadioButton_T_1_3.Checked = _Public.Gs_Ext_Notification(2, 3)
            RadioButton_T_1_4.Checked = _Public.Gs_Ext_Notification(2, 4)
            RadioButton_T_1_5.Checked = _Public.Gs_Ext_Notification(2, 5)
            CheckBox_Text_Msg_En_1.Checked = _Public.Gs_Ext_Notification(2, 6)

            TextBox_TM_Phone_2.Text = _Public.Gs_Ext_Notification(2, 7)
            RadioButton_T_2_1.Checked = _Public.Gs_Ext_Notification(2, 8)
            RadioButton_T_2_2.Checked = _Public.Gs_Ext_Notification(2, 9)
            RadioButton_T_2_3.Checked = _Public.Gs_Ext_Notification(2, 10)
            RadioButton_T_2_4.Checked = _Public.Gs_Ext_Notification(2, 11)
            RadioButton_T_2_5.Checked = _Public.Gs_Ext_Notification(2, 12)
            CheckBox_Text_Msg_En_2.Checked = _Public.Gs_Ext_Notification(2, 13)

            TextBox_TM_Phone_3.Text = _Public.Gs_Ext_Notification(2, 14)
            RadioButton_T_3_1.Checked = _Public.Gs_Ext_Notification(2, 15)
            RadioButton_T_3_2.Checked = _Public.Gs_Ext_Notification(2, 16)
            RadioButton_T_3_3.Checked = _Public.Gs_Ext_Notification(2, 17)
            RadioButton_T_3_4.Checked = _Public.Gs_Ext_Notification(2, 18)
            RadioButton_T_3_5.Checked = _Public.Gs_Ext_Notification(2, 19)
            CheckBox_Text_Msg_En_3.Checked = _Public.Gs_Ext_Notification(2, 20)

            TextBox_TM_Phone_4.Text = _Public.Gs_Ext_Notification(2, 21)
            RadioButton_T_4_1.Checked = _Public.Gs_Ext_Notification(2, 22)
            RadioButton_T_4_2.Checked = _Public.Gs_Ext_Notification(2, 23)
            RadioButton_T_4_3.Checked = _Public.Gs_Ext_Notification(2, 24)
            RadioButton_T_4_4.Checked = _Public.Gs_Ext_Notification(2, 25)
            RadioButton_T_4_5.Checked = _Public.Gs_Ext_Notification(2, 26)
            CheckBox_Text_Msg_En_4.Checked = _Public.Gs_Ext_Notification(2, 27)

            TextBox_TM_Phone_5.Text = _Public.Gs_Ext_Notification(2, 28)
            RadioButton_T_5_1.Checked = _Public.Gs_Ext_Notification(2, 29)
            RadioButton_T_5_2.Checked = _Public.Gs_Ext_Notification(2, 30)
            RadioButton_T_5_3.Checked = _Public.Gs_Ext_Notification(2, 31)
            RadioButton_T_5_4.Checked = _Public.Gs_Ext_Notification(2, 32)
            RadioButton_T_5_5.Checked = _Public.Gs_Ext_Notification(2, 33)
            CheckBox_Text_Msg_En_5.Checked = _Public.Gs_Ext_Notification(2, 34)

            TextBox_TM_Phone_6.Text = _Public.Gs_Ext_Notification(2, 35)
            RadioButton_T_6_1.Checked = _Public.Gs_Ext_Notification(2, 36)
            RadioButton_T_6_2.Checked = _Public.Gs_Ext_Notification(2, 37)
            RadioButton_T_6_3.Checked = _Public.Gs_Ext_Notification(2, 38)
            RadioButton_T_6_4.Checked = _Public.Gs_Ext_Notification(2, 39)
            RadioButton_T_6_5.Checked = _Public.Gs_Ext_Notification(2, 40)
            CheckBox_Text_Msg_En_6.Checked = _Public.Gs_Ext_Notification(2, 41)

        Catch ex As Exception
        End Try

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        ' The file must be read first because Populate_Screen only reads the in-memory array; in
        ' the reverse order the screen would show the old values.
        _Public.Read_Gs_Notification_File()
        Populate_Screen()
    End Sub

    Private Sub Button_E1_Click(sender As System.Object, e As System.EventArgs) Handles Button_E1.Click
        ' The index matches the numbering of TextBox_Email_1 to TextBox_Email_6. Only the number
        ' is passed; no control value is handed over with it.
        _Public.Send_Email(1)
    End Sub

    Private Sub Button_E2_Click(sender As System.Object, e As System.EventArgs) Handles Button_E2.Click
        _Public.Send_Email(2)
    End Sub

    Private Sub Button_E3_Click(sender As System.Object, e As System.EventArgs) Handles Button_E3.Click
        _Public.Send_Email(3)
    End Sub

    Private Sub Button_E4_Click(sender As System.Object, e As System.EventArgs) Handles Button_E4.Click
        _Public.Send_Email(4)
    End Sub

    Private Sub Button_E5_Click(sender As System.Object, e As System.EventArgs) Handles Button_E5.Click
        _Public.Send_Email(5)
    End Sub

    Private Sub Button_E6_Click(sender As System.Object, e As System.EventArgs) Handles Button_E6.Click
        _Public.Send_Email(6)
    End Sub

    Private Sub Button_Text_Msg_1_Click(sender As System.Object, e As System.EventArgs) Handles Button_Text_Msg_1.Click
        ' Text buttons follow the same pattern. Index 1 matches TextBox_TM_Phone_1 and its radio
        ' group, and only the number is passed.
        _Public.Send_Text(1)
    End Sub

    Private Sub Button_Text_Msg_2_Click(sender As System.Object, e As System.EventArgs) Handles Button_Text_Msg_2.Click
        _Public.Send_Text(2)
    End Sub

    Private Sub Button_Text_Msg_3_Click(sender As System.Object, e As System.EventArgs) Handles Button_Text_Msg_3.Click
        _Public.Send_Text(3)
    End Sub

    Private Sub Button_Text_Msg_4_Click(sender As System.Object, e As System.EventArgs) Handles Button_Text_Msg_4.Click
        _Public.Send_Text(4)
    End Sub

    Private Sub Button_Text_Msg_5_Click(sender As System.Object, e As System.EventArgs) Handles Button_Text_Msg_5.Click
        _Public.Send_Text(5)
    End Sub

    Private Sub Button_Text_Msg_6_Click(sender As System.Object, e As System.EventArgs) Handles Button_Text_Msg_6.Click
        ' Index 6 is the last one. Its block ends at column 41 of row 2, which is 7*5 for the
        ' block start plus 6 for the flag.
        _Public.Send_Text(6)
    End Sub
End Class
