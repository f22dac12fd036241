Option Strict On
Option Explicit On


Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '<summary>
        '  Returns the cached ResourceManager instance used by this class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("KondansatorTipleri.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '<summary>
        '  Overrides the current thread's CurrentUICulture property for all
        '  resource lookups using this strongly typed resource class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property _0dot047j() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("0dot047j", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _0dot27uf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("0dot27uf", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _104() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("104", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _104yazi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("104yazi", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _152() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("152", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _152yazi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("152yazi", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _22k() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("22k", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _303() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("303", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _303yazi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("303yazi", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _470() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("470", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _470yazi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("470yazi", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _47m() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("47m", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _47n100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("47n100", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _5063vac() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("5063vac", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _560nk() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("560nk", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _5n6250() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("5n6250", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _5p6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("5p6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _8n2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("8n2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property dot33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dot33", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property p22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("p22", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seriparalel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seriparalel", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property tip1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tip1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property u22400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u22400", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
