''' <summary>
''' Config / Utilities: the screens and jobs that only this screen reaches, and the console's
''' address, kept in the settings file and used at the next Connect.
''' </summary>
Public Class Config

    Private Sub Config_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox_IP.Text = Gs_CFG_Target_IP
        TextBox_Port.Text = Gs_CFG_Target_Port
    End Sub

    Private Sub Button_Calibrations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Calibrations.Click
        Dim Calibrations As New Calibrations
        Calibrations.StartPosition = FormStartPosition.CenterScreen
        Calibrations.ShowDialog()
    End Sub

    Private Sub Button_Console_Audit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Console_Audit.Click
        Dim Audit As New Audit
        Audit.StartPosition = FormStartPosition.CenterScreen
        Audit.ShowDialog()
    End Sub

    Private Sub Button_Gamma_Del_H_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Gamma_Del_H.Click
        Dim Cal_Del_H_abs_n_Gamma As New Cal_Del_H_abs_n_Gamma
        Cal_Del_H_abs_n_Gamma.StartPosition = FormStartPosition.CenterScreen
        Cal_Del_H_abs_n_Gamma.ShowDialog()
    End Sub

    Private Sub Button_Upload_Firmware_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Upload_Firmware.Click
        ' The main form runs the upload (file dialog and progress) on its next task pass.
        Gb_Uploading_Launch = True
        Me.Close()
    End Sub

    Private Sub Button_Set_Clock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Set_Clock.Click
        Set_RTC()
    End Sub

    Private Sub Button_Save_Comm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save_Comm.Click
        Gs_CFG_Target_IP = Trim(TextBox_IP.Text)
        Gs_CFG_Target_Port = Trim(TextBox_Port.Text)
        Take_Care_of_Config_file()
        Comm_Config("Config")
    End Sub

    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click
        ' Close, not Dispose: a modal dialog that disposes itself leaves its owner disabled under Mono.
        Me.Close()
    End Sub
End Class
