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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("_1._1._100._21.Resources", GetType(Resources).Assembly)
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
        Friend ReadOnly Property bob1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bob1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bob11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bob11", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Borg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Borg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Borg1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Borg1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property brg1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brg1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Exdinomini1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Exdinomini1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fip2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fip2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Flutch() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Flutch", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ge1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ge1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property go2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("go2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gob1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gob1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kup() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kup", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logo1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logo1solo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo1solo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logoo1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logoo1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mouse41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mouse41", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mox21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mox21", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mox3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mox3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rob1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rob1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rob2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rob2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rod2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rod2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rod21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rod21", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Roger() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Roger", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property schab1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("schab1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Spacebam() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Spacebam", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tru1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tru1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property uf1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uf1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property voghit33() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("voghit33", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ww1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ww1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ww11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ww11", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
