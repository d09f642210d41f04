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
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("DORVOLIO.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
        
        '<summary>The tray icon while an order is printing.</summary>
        Friend ReadOnly Property Flower___Ice_24651() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("Flower___Ice_24651", resourceCulture), System.Drawing.Icon)
            End Get
        End Property
        
        '<summary>The tray icon on one poll, cloud_sun on the next.</summary>
        Friend ReadOnly Property sun() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("sun", resourceCulture), System.Drawing.Icon)
            End Get
        End Property
        
        Friend ReadOnly Property cloud_sun() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("cloud_sun", resourceCulture), System.Drawing.Icon)
            End Get
        End Property
    End Module
End Namespace
