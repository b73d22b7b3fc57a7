<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Config
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button_Calibrations As System.Windows.Forms.Button
    Friend WithEvents Button_Console_Audit As System.Windows.Forms.Button
    Friend WithEvents Button_Gamma_Del_H As System.Windows.Forms.Button
    Friend WithEvents Button_Upload_Firmware As System.Windows.Forms.Button
    Friend WithEvents Button_Set_Clock As System.Windows.Forms.Button
    Friend WithEvents Label_IP As System.Windows.Forms.Label
    Friend WithEvents TextBox_IP As System.Windows.Forms.TextBox
    Friend WithEvents Label_Port As System.Windows.Forms.Label
    Friend WithEvents TextBox_Port As System.Windows.Forms.TextBox
    Friend WithEvents Button_Save_Comm As System.Windows.Forms.Button
    Friend WithEvents Button_Exit As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button_Calibrations = New System.Windows.Forms.Button()
        Me.Button_Console_Audit = New System.Windows.Forms.Button()
        Me.Button_Gamma_Del_H = New System.Windows.Forms.Button()
        Me.Button_Upload_Firmware = New System.Windows.Forms.Button()
        Me.Button_Set_Clock = New System.Windows.Forms.Button()
        Me.Label_IP = New System.Windows.Forms.Label()
        Me.TextBox_IP = New System.Windows.Forms.TextBox()
        Me.Label_Port = New System.Windows.Forms.Label()
        Me.TextBox_Port = New System.Windows.Forms.TextBox()
        Me.Button_Save_Comm = New System.Windows.Forms.Button()
        Me.Button_Exit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button_Calibrations
        '
        Me.Button_Calibrations.Location = New System.Drawing.Point(20, 15)
        Me.Button_Calibrations.Name = "Button_Calibrations"
        Me.Button_Calibrations.Size = New System.Drawing.Size(230, 32)
        Me.Button_Calibrations.TabIndex = 0
        Me.Button_Calibrations.Text = "Calibrations"
        '
        'Button_Console_Audit
        '
        Me.Button_Console_Audit.Location = New System.Drawing.Point(20, 55)
        Me.Button_Console_Audit.Name = "Button_Console_Audit"
        Me.Button_Console_Audit.Size = New System.Drawing.Size(230, 32)
        Me.Button_Console_Audit.TabIndex = 1
        Me.Button_Console_Audit.Text = "Console Audit"
        '
        'Button_Gamma_Del_H
        '
        Me.Button_Gamma_Del_H.Location = New System.Drawing.Point(20, 95)
        Me.Button_Gamma_Del_H.Name = "Button_Gamma_Del_H"
        Me.Button_Gamma_Del_H.Size = New System.Drawing.Size(230, 32)
        Me.Button_Gamma_Del_H.TabIndex = 2
        Me.Button_Gamma_Del_H.Text = "DGM Gamma / Delta H@ Calibration"
        '
        'Button_Upload_Firmware
        '
        Me.Button_Upload_Firmware.Location = New System.Drawing.Point(20, 135)
        Me.Button_Upload_Firmware.Name = "Button_Upload_Firmware"
        Me.Button_Upload_Firmware.Size = New System.Drawing.Size(230, 32)
        Me.Button_Upload_Firmware.TabIndex = 3
        Me.Button_Upload_Firmware.Text = "Upload Firmware"
        '
        'Button_Set_Clock
        '
        Me.Button_Set_Clock.Location = New System.Drawing.Point(20, 175)
        Me.Button_Set_Clock.Name = "Button_Set_Clock"
        Me.Button_Set_Clock.Size = New System.Drawing.Size(230, 32)
        Me.Button_Set_Clock.TabIndex = 4
        Me.Button_Set_Clock.Text = "Set Console Clock from PC"
        '
        'Label_IP
        '
        Me.Label_IP.Location = New System.Drawing.Point(20, 232)
        Me.Label_IP.Name = "Label_IP"
        Me.Label_IP.Size = New System.Drawing.Size(80, 20)
        Me.Label_IP.TabIndex = 5
        Me.Label_IP.Text = "Console IP:"
        '
        'TextBox_IP
        '
        Me.TextBox_IP.Location = New System.Drawing.Point(100, 229)
        Me.TextBox_IP.Name = "TextBox_IP"
        Me.TextBox_IP.Size = New System.Drawing.Size(150, 20)
        Me.TextBox_IP.TabIndex = 6
        '
        'Label_Port
        '
        Me.Label_Port.Location = New System.Drawing.Point(20, 262)
        Me.Label_Port.Name = "Label_Port"
        Me.Label_Port.Size = New System.Drawing.Size(80, 20)
        Me.Label_Port.TabIndex = 7
        Me.Label_Port.Text = "Port:"
        '
        'TextBox_Port
        '
        Me.TextBox_Port.Location = New System.Drawing.Point(100, 259)
        Me.TextBox_Port.Name = "TextBox_Port"
        Me.TextBox_Port.Size = New System.Drawing.Size(60, 20)
        Me.TextBox_Port.TabIndex = 8
        '
        'Button_Save_Comm
        '
        Me.Button_Save_Comm.Location = New System.Drawing.Point(175, 257)
        Me.Button_Save_Comm.Name = "Button_Save_Comm"
        Me.Button_Save_Comm.Size = New System.Drawing.Size(75, 24)
        Me.Button_Save_Comm.TabIndex = 9
        Me.Button_Save_Comm.Text = "Save"
        '
        'Button_Exit
        '
        Me.Button_Exit.Location = New System.Drawing.Point(175, 300)
        Me.Button_Exit.Name = "Button_Exit"
        Me.Button_Exit.Size = New System.Drawing.Size(75, 26)
        Me.Button_Exit.TabIndex = 10
        Me.Button_Exit.Text = "Exit"
        '
        'Config
        '
        Me.ClientSize = New System.Drawing.Size(270, 340)
        Me.Controls.Add(Me.Button_Calibrations)
        Me.Controls.Add(Me.Button_Console_Audit)
        Me.Controls.Add(Me.Button_Gamma_Del_H)
        Me.Controls.Add(Me.Button_Upload_Firmware)
        Me.Controls.Add(Me.Button_Set_Clock)
        Me.Controls.Add(Me.Label_IP)
        Me.Controls.Add(Me.TextBox_IP)
        Me.Controls.Add(Me.Label_Port)
        Me.Controls.Add(Me.TextBox_Port)
        Me.Controls.Add(Me.Button_Save_Comm)
        Me.Controls.Add(Me.Button_Exit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Config"
        Me.Text = "Config / Utilities"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
