Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("SelriRel.Resources", GetType(Resources).Assembly)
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
        
        Friend ReadOnly Property _101() As String
            Get
                Return ResourceManager.GetString("_101", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _102() As String
            Get
                Return ResourceManager.GetString("_102", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _103() As String
            Get
                Return ResourceManager.GetString("_103", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _104() As String
            Get
                Return ResourceManager.GetString("_104", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _105() As String
            Get
                Return ResourceManager.GetString("_105", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _106() As String
            Get
                Return ResourceManager.GetString("_106", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _107() As String
            Get
                Return ResourceManager.GetString("_107", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _108() As String
            Get
                Return ResourceManager.GetString("_108", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _109() As String
            Get
                Return ResourceManager.GetString("_109", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _110() As String
            Get
                Return ResourceManager.GetString("_110", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _111() As String
            Get
                Return ResourceManager.GetString("_111", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _112() As String
            Get
                Return ResourceManager.GetString("_112", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _113() As String
            Get
                Return ResourceManager.GetString("_113", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _114() As String
            Get
                Return ResourceManager.GetString("_114", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _115() As String
            Get
                Return ResourceManager.GetString("_115", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
