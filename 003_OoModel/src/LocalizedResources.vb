' Lazily builds one ResourceManager over the "My.Resources.Resources" resources embedded in this
' module's own assembly, and caches it in a module-level field. A separate culture field is
' exposed through a read/write property that only stores and returns it, so a lookup honors it
' only when that value is passed to the manager.
Option Strict On
Option Explicit On

Imports System

'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
Friend Module LocalizedResources
    
    ''' <summary>
    ''' Stays Nothing until ResourceManager is first read; every later read returns this same
    ''' instance.
    ''' </summary>
    Private resourceMan As Global.System.Resources.ResourceManager
    
    ''' <summary>
    ''' Nothing by default; a ResourceManager lookup given Nothing uses the thread's
    ''' CurrentUICulture.
    ''' </summary>
    Private resourceCulture As Global.System.Globalization.CultureInfo
    
    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                ' Building into a local first means the field is only ever set to a fully
                ' constructed manager.
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("My.Resources.Resources", GetType(LocalizedResources).Assembly)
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
            ' Any value, including Nothing, is stored as given.
            resourceCulture = value
        End Set
    End Property
End Module
