Option Strict On
Option Explicit On

Namespace My.Resources

    'The art is lost: Resources.resx holds blank 16x16 placeholder images under these names.
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("QuabeTec.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Close() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Close"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Logo_VELTETEC() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Logo"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VELTETEC_POWERED_BY_JCwhite() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PoweredBy"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VELTETEC_powered_by_logo_embos() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PoweredByEmboss"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
