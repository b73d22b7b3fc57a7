''' <summary>
''' Pitot leak test, opened from Method 2: the procedure of Leak_Test_Back on the Delta-P (pitot)
''' reading, saved as a PITOT_TEST section.
''' </summary>
Public Class Pitot_Leak_Test
    Inherits Leak_Test_Back

    Public Sub New()
        MyBase.New()
        sBlock_Type = "PITOT_TEST"
        sMarker = "PITOT_TEST"
        sTest_Name = "Pitot Leak Test"
        sSection_Type = Gs_DATA_HEADER_PITOT_TEST
        Label_Current_Traverse_Pt.Text = sTest_Name
        Label_Passed.Text = sTest_Name & " PASSED"
        Label_Delta_H_.Text = "Delta-P"
        Label_Notes.Text = "Connect the pitot tube lines to the console."
        Label1.Text = Label1.Text.Replace("Delta_H", "pitot tube")
    End Sub

    Protected Overrides Function Reading() As Double
        Return Gd_Delta_P
    End Function

    ' The pitot lines go straight to the Delta-P transducer, so there are no valves to set.
    Protected Overrides Sub Set_Valves()
    End Sub
End Class
