Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>
    ''' Typed access to the program's images in Resources.resx beside this file (manifest TALLENIA.Resources.resources).
    ''' Each call returns a new Bitmap.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private ReadOnly resourceMan As New Global.System.Resources.ResourceManager("TALLENIA.Resources", GetType(Resources).Assembly)

        Friend ReadOnly Property dinput1() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("dinput1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dinput2() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("dinput2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dinput3() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("dinput3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dinput4() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("dinput4"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dinput5() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("dinput5"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dinput6() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("dinput6"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dinput7() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("dinput7"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dinput8() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("dinput8"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property matrix_inputs() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("matrix_inputs"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property matrix_outputs() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("matrix_outputs"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property signal_matrix() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("signal_matrix"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sms() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("sms"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property symb_alert() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("symb_alert"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property symb_clessidra() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("symb_clessidra"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property symb_credit() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("symb_credit"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property symb_sim() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("symb_sim"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property worker_16() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("worker_16"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
