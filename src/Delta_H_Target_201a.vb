<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Delta_H_Target_201a
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Field initializers, including the validation array and the equations object, run before this
    ''' body. They therefore exist while every control field is still Nothing, and anything that
    ''' touches a control must come after InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base Form is disposed even if disposing the component list
        ' throws. Without it the window handle and base resources would be left for the finalizer.
        Try
            ' When disposing is False the call comes from the finalizer, where other managed
            ' objects may already be gone. In that case only the base class releases its own
            ' resources.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region " Declarations "
    ''' <summary>
    ''' These running values start at 0.0. Double division by zero gives Infinity or NaN rather than
    ''' an exception, so a value left at zero can flow silently into later results.
    ''' </summary>
    Dim d_Qs_Eng As Double
    Dim d_Velocity_Native As Double
    Dim d_Ps_ENGLISH As Double
    Dim d_Ps_METRICS As Double      '*10/30/2013 REMOVE.
    Dim d_Md_Dry As Double

    ' Defines the Background Color for those fields where user input is required.
    Dim c_Color_Input As Color = System.Drawing.SystemColors.Info
    ''' <summary>
    ''' Yellow marks a field that must be filled. It is kept distinct from the pale system Info
    ''' color used for ordinary input so the two states can be told apart.
    ''' </summary>
    Dim c_Color_Required As Color = System.Drawing.Color.Yellow

    Dim i_VALIDATE_MAX As Integer = 9
    ''' <summary>
    ''' The bound is an upper index, not a count, so this array holds ten slots, 0 to 9. It is sized
    ''' once when the field initializers run, so changing i_VALIDATE_MAX afterwards does not resize
    ''' it. Every slot stays Nothing until code assigns a TextBox, so a loop over it must skip empty
    ''' entries or it will throw.
    ''' </summary>
    Dim Validate_TextBox(i_VALIDATE_MAX) As TextBox
    ' INSTANTIATE an instance of NEW User Defined object "Del_H_Target_201a_Equations".
    ' (See File "Del_H_Target_201a_Equations.vb")
    Dim Del_H_Target_201a_Equations As New Del_H_Target_201a_Equations

#End Region

End Class
