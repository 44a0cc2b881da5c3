Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Public Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Simpsons_Hit_and_Run_Character_Generator.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Public ReadOnly Property apu() As String
            Get
                Return ResourceManager.GetString("apu", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property apu_p3d() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("apu_p3d", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Public ReadOnly Property bart() As String
            Get
                Return ResourceManager.GetString("bart", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property bart_p3d() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("bart_p3d", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Public ReadOnly Property homer() As String
            Get
                Return ResourceManager.GetString("homer", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property homer_p3d() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("homer_p3d", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Public ReadOnly Property level() As String
            Get
                Return ResourceManager.GetString("level", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property lisa() As String
            Get
                Return ResourceManager.GetString("lisa", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property lisa_p3d() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("lisa_p3d", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Public ReadOnly Property marge() As String
            Get
                Return ResourceManager.GetString("marge", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property marge_p3d() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("marge_p3d", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Public ReadOnly Property test() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("test", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
