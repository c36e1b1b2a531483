Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Tastendruck.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property OK() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("OK"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Taste() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Taste")
            End Get
        End Property

        Friend ReadOnly Property Klick() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Klick")
            End Get
        End Property
    End Module
End Namespace
