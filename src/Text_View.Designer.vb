<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Text_View
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox_View = New System.Windows.Forms.TextBox()
        Me.Button_Close_Profile = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TextBox_View
        '
        Me.TextBox_View.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_View.Location = New System.Drawing.Point(1, 0)
        Me.TextBox_View.Multiline = True
        Me.TextBox_View.Name = "TextBox_View"
        Me.TextBox_View.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_View.Size = New System.Drawing.Size(633, 551)
        Me.TextBox_View.TabIndex = 771
        '
        'Button_Close_Profile
        '
        Me.Button_Close_Profile.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Close_Profile.Location = New System.Drawing.Point(551, 555)
        Me.Button_Close_Profile.Name = "Button_Close_Profile"
        Me.Button_Close_Profile.Size = New System.Drawing.Size(81, 34)
        Me.Button_Close_Profile.TabIndex = 772
        Me.Button_Close_Profile.Text = "Close"
        Me.Button_Close_Profile.UseVisualStyleBackColor = True
        '
        'Text_View
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(634, 592)
        Me.Controls.Add(Me.Button_Close_Profile)
        Me.Controls.Add(Me.TextBox_View)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Text_View"
        Me.Text = "Text_View"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox_View As System.Windows.Forms.TextBox
    Friend WithEvents Button_Close_Profile As System.Windows.Forms.Button
End Class
