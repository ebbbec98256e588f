Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("AnimationSwitch.Resources", GetType(Resources).Assembly)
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
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property AmyAnimationAddresses() As String
            Get
                Return ResourceManager.GetString("AmyAnimationAddresses", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property AmyAnimationList() As String
            Get
                Return ResourceManager.GetString("AmyAnimationList", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property BigAnimationAddresses() As String
            Get
                Return ResourceManager.GetString("BigAnimationAddresses", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property BigAnimationList() As String
            Get
                Return ResourceManager.GetString("BigAnimationList", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GammaAnimationAddresses() As String
            Get
                Return ResourceManager.GetString("GammaAnimationAddresses", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GammaAnimationList() As String
            Get
                Return ResourceManager.GetString("GammaAnimationList", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property KnuxAnimationAddresses() As String
            Get
                Return ResourceManager.GetString("KnuxAnimationAddresses", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property KnuxAnimationList() As String
            Get
                Return ResourceManager.GetString("KnuxAnimationList", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SonicAnimationAddresses() As String
            Get
                Return ResourceManager.GetString("SonicAnimationAddresses", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SonicAnimationList() As String
            Get
                Return ResourceManager.GetString("SonicAnimationList", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TailsAnimationAddresses() As String
            Get
                Return ResourceManager.GetString("TailsAnimationAddresses", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TailsAnimationList() As String
            Get
                Return ResourceManager.GetString("TailsAnimationList", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
