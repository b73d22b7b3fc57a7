' Records a sample point when one of the numbered T_Button buttons is clicked: the row's point box
' takes Label_Current_Del_P's text, its temperature box takes Gd_TC_Stack, and the next row is
' revealed.
Imports System.Math
Imports System.Byte
Imports System.Object
Imports System.Console
Imports System.IO.File
Imports System.IO.StreamReader
Imports System.IO.StreamWriter
Imports System.Convert
Imports System.ServiceModel
Partial Public Class Method_2
    Inherits System.Windows.Forms.Form


    Sub T_Button_Click_Handler(sender As Object, e As System.EventArgs)

        Dim In_Iteration_1 As Integer

        ' Val reads the button's name after its first six characters, so a name like "Button12"
        ' yields row 12.
        In_Iteration_1 = Val(Microsoft.VisualBasic.Right(sender.name, Len(sender.name) - Len("Button")))

        TextBox_POINT(In_Iteration_1).Text = Label_Current_Del_P.Text
        ' 6666 marks a missing reading, shown as "-?-".
        If Gd_TC_Stack = 6666 Then
            TextBox_TEMP(In_Iteration_1).Text = "-?-"


        Else
            If Gb_English_Unit = True Then
                TextBox_TEMP(In_Iteration_1).Text = Format4One(Conv_C2F(Gd_TC_Stack))
            Else
                TextBox_TEMP(In_Iteration_1).Text = Format4One(Gd_TC_Stack)
            End If
        End If

        ' Reveals the following row only while below iMaxium_Sample_Pts.
        If In_Iteration_1 < iMaxium_Sample_Pts Then
            T_Label_TP(In_Iteration_1 + 1).Visible = True
            T_Label_TP(In_Iteration_1 + 1).Text = In_Iteration_1 + 1
            T_Button(In_Iteration_1 + 1).Visible = True
            TextBox_POINT(In_Iteration_1 + 1).Visible = True
            TextBox_TEMP(In_Iteration_1 + 1).Visible = True

            If In_Iteration_1 > 9 Then
                ' Past row 9, scrolls 26 per extra row, e.g. row 12 gives 78.
                TableLayoutPanel1.VerticalScroll.Value = (In_Iteration_1 - 9) * 26
            End If
        End If

        ' Becomes usable once any point is recorded.
        Label_SQR_Avg_Del_P.Enabled = True

    End Sub
End Class
