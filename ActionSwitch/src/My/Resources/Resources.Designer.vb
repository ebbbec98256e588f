Option Strict On
Option Explicit On


Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ActionSwitch.Resources", GetType(Resources).Assembly)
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
        
        Friend ReadOnly Property AmyActionAddresses() As String
            Get
                Return ResourceManager.GetString("AmyActionAddresses", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property AmyActionList() As String
            Get
                Return ResourceManager.GetString("AmyActionList", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property BigActionAddresses() As String
            Get
                Return ResourceManager.GetString("BigActionAddresses", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property BigActionList() As String
            Get
                Return ResourceManager.GetString("BigActionList", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GammaActionAddresses() As String
            Get
                Return ResourceManager.GetString("GammaActionAddresses", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GammaActionList() As String
            Get
                Return ResourceManager.GetString("GammaActionList", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property KnuxActionAddresses() As String
            Get
                Return ResourceManager.GetString("KnuxActionAddresses", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property KnuxActionList() As String
            Get
                Return ResourceManager.GetString("KnuxActionList", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SonicActionAddresses() As String
            Get
                Return ResourceManager.GetString("SonicActionAddresses", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SonicActionList() As String
            Get
                Return ResourceManager.GetString("SonicActionList", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TailsActionAddresses() As String
            Get
                Return ResourceManager.GetString("TailsActionAddresses", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TailsActionList() As String
            Get
                Return ResourceManager.GetString("TailsActionList", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
