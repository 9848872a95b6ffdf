' Gives typed access to this assembly's "Resources2" resources through one module-level
' ResourceManager, created on the first read of ResourceManager and reused afterward. Culture only
' stores and returns a caller-chosen CultureInfo; nothing shown here passes it to the manager.
Option Strict On
Option Explicit On

'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
Friend Module Resources2

    ''' <summary>
    ''' Stays Nothing until ResourceManager is first read.
    ''' </summary>
    Private resourceMan As Global.System.Resources.ResourceManager

    ''' <summary>
    ''' Nothing unless a caller sets Culture.
    ''' </summary>
    Private resourceCulture As Global.System.Globalization.CultureInfo

    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
        Get
            ' Only a read that finds no cached manager builds one; later reads return the same
            ' instance.
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                ' The manager is built in a local first, so the field receives only a fully
                ' constructed instance.
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Resources2", GetType(Resources2).Assembly)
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
            ' Any value is accepted, including Nothing, which clears the stored culture.
            resourceCulture = value
        End Set
    End Property
End Module
