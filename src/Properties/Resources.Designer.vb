Namespace My.Resources

<Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
Friend Module Resources

    Private resourceMan As Global.System.Resources.ResourceManager

    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                resourceMan = New Global.System.Resources.ResourceManager("GPShelper.Resources", GetType(Resources).Assembly)
            End If
            Return resourceMan
        End Get
    End Property

    Friend ReadOnly Property red() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("red"), System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property black() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("black"), System.Drawing.Bitmap)
        End Get
    End Property
End Module
End Namespace
