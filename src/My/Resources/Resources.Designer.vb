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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("FourierSimulations.Resources", GetType(Resources).Assembly)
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
        
        Friend ReadOnly Property omegaequals() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("omegaequals", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SawtoothFastFall() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SawtoothFastFall", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SawtoothFastFall1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SawtoothFastFall1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SawtoothFastFall2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SawtoothFastFall2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SawtoothFastRise() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SawtoothFastRise", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SquareCos() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SquareCos", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SquareSin() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SquareSin", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SquareWave() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SquareWave", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SquareWave1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SquareWave1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Trapezoid() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Trapezoid", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Trapezoid1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Trapezoid1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Triangle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Triangle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Trianglewave() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Trianglewave", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Trianglewave1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Trianglewave1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
