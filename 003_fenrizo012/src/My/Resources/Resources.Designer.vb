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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("fenrizo._0._1._2.Resources", GetType(Resources).Assembly)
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
        Friend ReadOnly Property bast11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bast11", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bob11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bob11", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property borg1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("borg1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property chip() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chip", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property exo11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exo11", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property flutch1111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flutch1111", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kup11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kup11", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mouse111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mouse111", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mox22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mox22", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pt1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pt1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pt2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pt2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ra1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ra1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rippiallsnip() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rippiallsnip", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rpad() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rpad", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Rpass() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rpass", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property spob11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spob11", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property te11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("te11", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property WELRETRO3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WELRETRO3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
