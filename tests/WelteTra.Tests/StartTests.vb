''' <summary>
''' The start job: the main form is built as the program builds it (its default instance) and its
''' Load runs with the settings of the working folder.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainFormLoadsOnItsMainTab()
        UI.Run(Sub()
                   Dim f = Global.WelteTra.My.Forms.WelteTra
                   f.Show()
                   Application.DoEvents()
                   Assert.True(f.Visible)
                   Assert.Same(f.Tab_Main, f.TabControl1.SelectedTab)
                   f.Close()
               End Sub)
    End Sub
End Class
