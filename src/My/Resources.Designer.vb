Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Error_871.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Background_error_437() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Background_error_437"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Minecraft_Error437_08_02_300x158() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Minecraft_Error437_08_02_300x158"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
