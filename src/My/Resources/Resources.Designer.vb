Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("TebakKata.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property angela_hovering_with_pixie_harp_md_wht() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("angela_hovering_with_pixie_harp_md_wht", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bagel_boy_making_a_toast_md_wht() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bagel_boy_making_a_toast_md_wht", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Blue_Flower() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Blue_Flower", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bunnygirl_happyeaster_md_wht() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bunnygirl_happyeaster_md_wht", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property c012a9341894() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("c012a9341894", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property c012a93431f5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("c012a93431f5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property c012a93431f51() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("c012a93431f51", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property c012a9343a172() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("c012a9343a172", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property c012a93441e6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("c012a93441e6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property c012a93441e61() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("c012a93441e61", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property c012a9344e29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("c012a9344e29", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property c012a9344e291() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("c012a9344e291", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property c012a9345075() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("c012a9345075", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property c012a934630a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("c012a934630a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property c012a93465aa() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("c012a93465aa", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property c012a9346601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("c012a9346601", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property c012a93471cc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("c012a93471cc", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property c012a9347f79() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("c012a9347f79", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Caution() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Caution", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cherry() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Cherry", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cupcakes_cherry_pink() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Cupcakes-cherry-pink", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fotolia_28047368_XS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Fotolia_28047368_XS", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fotolia_28539450_XS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Fotolia_28539450_XS", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property get_ready_for_school_games_jpg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("get-ready-for-school-games.jpg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hp_chrome() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hp-chrome", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property monroe() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("monroe", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tomat() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tomat", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
