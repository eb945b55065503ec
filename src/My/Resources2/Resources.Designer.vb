Option Strict On
Option Explicit On

Namespace My.Resources2

    ''' <summary>
    ''' Typed access to the status bar and user list images in Resources.resx beside this file (manifest TALLENIA.Resources2.resources).
    ''' Each call returns a new Bitmap.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private ReadOnly resourceMan As New Global.System.Resources.ResourceManager("TALLENIA.Resources2", GetType(Resources).Assembly)

        Friend ReadOnly Property usb_disconnected_16() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("usb_disconnected_16"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usb_on_16() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("usb_on_16"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property worker_16() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("worker_16"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
