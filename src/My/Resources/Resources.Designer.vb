Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("WelteTra.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property _6_b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("6_b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property backgr03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("backgr03", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property background_textures_038() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("background_textures_038", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property background_textures_066() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("background_textures_066", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bata() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bata", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CBLeft1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CBLeft1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CBLeft2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CBLeft2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CBLeft3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CBLeft3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CBLeft4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CBLeft4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CBLeft51() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CBLeft51", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CBRight12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CBRight12", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CBRight2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CBRight2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CBRight3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CBRight3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CBRight4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CBRight4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CBRight5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CBRight5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Check_AliceBlue() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Check_AliceBlue", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Check_AntiqueWhite() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Check_AntiqueWhite", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Check_Honeydew() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Check_Honeydew", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Check_LightCyan() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Check_LightCyan", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Check_White() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Check_White", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Checked() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Checked", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Checked_Not() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Checked_Not", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Checked_Not1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Checked_Not1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Checked1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Checked1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Coverup_Bws() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Coverup Bws", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Disturbance_Cal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Disturbance Cal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Disturbance_Cal2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Disturbance Cal2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Dots() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dots", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property EQ1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EQ1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property EQ21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EQ21", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fan1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fan1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fan2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fan2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fan3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fan3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hourglass() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hourglass", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property K_Factor_Cal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("K-Factor_Cal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property K_Factor_EQ_English() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("K-Factor_EQ_English", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property K_Factor_EQ_Metric() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("K-Factor_EQ_Metric", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property M1_Circular_Dia3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("M1 Circular_Dia3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property M1_Circular4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("M1 Circular4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property M1_Circular41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("M1 Circular41", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property M1_Circular42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("M1_Circular42", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property M1_Rectangular() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("M1 Rectangular", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property M1_Rectangular1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("M1_Rectangular1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property M3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("M3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Network_Problem___yellow() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Network Problem - yellow", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Nozzle_Eq() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Nozzle_Eq", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Nozzle_EQ_English() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Nozzle_EQ_English", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Nozzle_EQ_English3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Nozzle_EQ_English3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Nozzle_EQ_Metric() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Nozzle_EQ_Metric", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Nozzle_Size_BG_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Nozzle Size BG 2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pitot2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pitot2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pitot4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pitot4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ps() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ps", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Return_Arrows() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Return Arrows", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Return_Arrows1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Return Arrows1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property speckle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("speckle", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Stack() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Stack", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Stack_Vel_Eqb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Stack_Vel_Eqb", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Stack_Vel_Varc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Stack_Vel_Varc", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Stack_Velocity() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Stack Velocity", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property textur2m() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("textur2m", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Trverse_Pt_Required4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Trverse Pt Required4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Up_Return_Arrow() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Up Return Arrow", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property x_out() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("x-out", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
