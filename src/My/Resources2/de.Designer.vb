Option Strict On
Option Explicit On


Namespace My.Resources2

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class de

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
            MyBase.New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("TALLENIA.de", GetType(de).Assembly)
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
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend Shared ReadOnly Property aistr1() As String
            Get
                Return ResourceManager.GetString("aistr1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property aistr2() As String
            Get
                Return ResourceManager.GetString("aistr2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property anstr1() As String
            Get
                Return ResourceManager.GetString("anstr1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property anstr2() As String
            Get
                Return ResourceManager.GetString("anstr2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property anstr3() As String
            Get
                Return ResourceManager.GetString("anstr3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property anstr4() As String
            Get
                Return ResourceManager.GetString("anstr4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property crstr1() As String
            Get
                Return ResourceManager.GetString("crstr1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property crstr2() As String
            Get
                Return ResourceManager.GetString("crstr2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property crstr3() As String
            Get
                Return ResourceManager.GetString("crstr3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property crstr4() As String
            Get
                Return ResourceManager.GetString("crstr4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property crstr5() As String
            Get
                Return ResourceManager.GetString("crstr5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property crstr6() As String
            Get
                Return ResourceManager.GetString("crstr6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property distr1() As String
            Get
                Return ResourceManager.GetString("distr1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property distr2() As String
            Get
                Return ResourceManager.GetString("distr2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property distr3() As String
            Get
                Return ResourceManager.GetString("distr3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property distr4() As String
            Get
                Return ResourceManager.GetString("distr4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property distr5() As String
            Get
                Return ResourceManager.GetString("distr5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property dlstr1() As String
            Get
                Return ResourceManager.GetString("dlstr1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property dlstr2() As String
            Get
                Return ResourceManager.GetString("dlstr2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property dlstr3() As String
            Get
                Return ResourceManager.GetString("dlstr3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property dlstr4() As String
            Get
                Return ResourceManager.GetString("dlstr4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property dlstr5() As String
            Get
                Return ResourceManager.GetString("dlstr5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property dlstr6() As String
            Get
                Return ResourceManager.GetString("dlstr6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property dlstr7() As String
            Get
                Return ResourceManager.GetString("dlstr7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mastr1() As String
            Get
                Return ResourceManager.GetString("mastr1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mastr2() As String
            Get
                Return ResourceManager.GetString("mastr2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mastr3() As String
            Get
                Return ResourceManager.GetString("mastr3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mnstr01() As String
            Get
                Return ResourceManager.GetString("mnstr01", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mnstr02() As String
            Get
                Return ResourceManager.GetString("mnstr02", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mnstr03() As String
            Get
                Return ResourceManager.GetString("mnstr03", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mnstr04() As String
            Get
                Return ResourceManager.GetString("mnstr04", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mnstr05() As String
            Get
                Return ResourceManager.GetString("mnstr05", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mnstr06() As String
            Get
                Return ResourceManager.GetString("mnstr06", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mnstr07() As String
            Get
                Return ResourceManager.GetString("mnstr07", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mnstr08() As String
            Get
                Return ResourceManager.GetString("mnstr08", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mnstr09() As String
            Get
                Return ResourceManager.GetString("mnstr09", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mnstr10() As String
            Get
                Return ResourceManager.GetString("mnstr10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mnstr11() As String
            Get
                Return ResourceManager.GetString("mnstr11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mnstr12() As String
            Get
                Return ResourceManager.GetString("mnstr12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mnstr13() As String
            Get
                Return ResourceManager.GetString("mnstr13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property opstr01() As String
            Get
                Return ResourceManager.GetString("opstr01", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property opstr02() As String
            Get
                Return ResourceManager.GetString("opstr02", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property opstr03() As String
            Get
                Return ResourceManager.GetString("opstr03", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property opstr04() As String
            Get
                Return ResourceManager.GetString("opstr04", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property opstr05() As String
            Get
                Return ResourceManager.GetString("opstr05", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property opstr06() As String
            Get
                Return ResourceManager.GetString("opstr06", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property opstr07() As String
            Get
                Return ResourceManager.GetString("opstr07", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property opstr08() As String
            Get
                Return ResourceManager.GetString("opstr08", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property opstr09() As String
            Get
                Return ResourceManager.GetString("opstr09", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property opstr10() As String
            Get
                Return ResourceManager.GetString("opstr10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property opstr11() As String
            Get
                Return ResourceManager.GetString("opstr11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property opstr12() As String
            Get
                Return ResourceManager.GetString("opstr12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property opstr13() As String
            Get
                Return ResourceManager.GetString("opstr13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property opstr14() As String
            Get
                Return ResourceManager.GetString("opstr14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property restr1() As String
            Get
                Return ResourceManager.GetString("restr1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property restr2() As String
            Get
                Return ResourceManager.GetString("restr2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property restr3() As String
            Get
                Return ResourceManager.GetString("restr3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property syn01() As String
            Get
                Return ResourceManager.GetString("syn01", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property syn02() As String
            Get
                Return ResourceManager.GetString("syn02", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property systr1() As String
            Get
                Return ResourceManager.GetString("systr1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property systr2() As String
            Get
                Return ResourceManager.GetString("systr2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property systr3() As String
            Get
                Return ResourceManager.GetString("systr3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property systr4() As String
            Get
                Return ResourceManager.GetString("systr4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property systr5() As String
            Get
                Return ResourceManager.GetString("systr5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property systr6() As String
            Get
                Return ResourceManager.GetString("systr6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property systr7() As String
            Get
                Return ResourceManager.GetString("systr7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property systr8() As String
            Get
                Return ResourceManager.GetString("systr8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property systr9() As String
            Get
                Return ResourceManager.GetString("systr9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property tpstr1() As String
            Get
                Return ResourceManager.GetString("tpstr1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property tpstr2() As String
            Get
                Return ResourceManager.GetString("tpstr2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property tpstr3() As String
            Get
                Return ResourceManager.GetString("tpstr3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property tpstr4() As String
            Get
                Return ResourceManager.GetString("tpstr4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property tpstr5() As String
            Get
                Return ResourceManager.GetString("tpstr5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property tpstr6() As String
            Get
                Return ResourceManager.GetString("tpstr6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property tpstr7() As String
            Get
                Return ResourceManager.GetString("tpstr7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property tpstr8() As String
            Get
                Return ResourceManager.GetString("tpstr8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property tpstr9() As String
            Get
                Return ResourceManager.GetString("tpstr9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property tsstr1() As String
            Get
                Return ResourceManager.GetString("tsstr1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property tsstr2() As String
            Get
                Return ResourceManager.GetString("tsstr2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property tsstr3() As String
            Get
                Return ResourceManager.GetString("tsstr3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property tsstr4() As String
            Get
                Return ResourceManager.GetString("tsstr4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property tsstr5() As String
            Get
                Return ResourceManager.GetString("tsstr5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property tsstr6() As String
            Get
                Return ResourceManager.GetString("tsstr6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property tsstr7() As String
            Get
                Return ResourceManager.GetString("tsstr7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property tsstr8() As String
            Get
                Return ResourceManager.GetString("tsstr8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property tsstr9() As String
            Get
                Return ResourceManager.GetString("tsstr9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property urstr1() As String
            Get
                Return ResourceManager.GetString("urstr1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property urstr2() As String
            Get
                Return ResourceManager.GetString("urstr2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property urstr3() As String
            Get
                Return ResourceManager.GetString("urstr3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property urstr4() As String
            Get
                Return ResourceManager.GetString("urstr4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property urstr5() As String
            Get
                Return ResourceManager.GetString("urstr5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property urstr6() As String
            Get
                Return ResourceManager.GetString("urstr6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property urstr7() As String
            Get
                Return ResourceManager.GetString("urstr7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property urstr8() As String
            Get
                Return ResourceManager.GetString("urstr8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property urstr9() As String
            Get
                Return ResourceManager.GetString("urstr9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property urstrr10() As String
            Get
                Return ResourceManager.GetString("urstrr10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property urstrr11() As String
            Get
                Return ResourceManager.GetString("urstrr11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property var01() As String
            Get
                Return ResourceManager.GetString("var01", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property var02() As String
            Get
                Return ResourceManager.GetString("var02", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property var03() As String
            Get
                Return ResourceManager.GetString("var03", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property var04() As String
            Get
                Return ResourceManager.GetString("var04", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property var05() As String
            Get
                Return ResourceManager.GetString("var05", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property var06() As String
            Get
                Return ResourceManager.GetString("var06", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property var07() As String
            Get
                Return ResourceManager.GetString("var07", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property var08() As String
            Get
                Return ResourceManager.GetString("var08", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property var09() As String
            Get
                Return ResourceManager.GetString("var09", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property var10() As String
            Get
                Return ResourceManager.GetString("var10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property var11() As String
            Get
                Return ResourceManager.GetString("var11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property var12() As String
            Get
                Return ResourceManager.GetString("var12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property var13() As String
            Get
                Return ResourceManager.GetString("var13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property var14() As String
            Get
                Return ResourceManager.GetString("var14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property var15() As String
            Get
                Return ResourceManager.GetString("var15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property var16() As String
            Get
                Return ResourceManager.GetString("var16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property work1() As String
            Get
                Return ResourceManager.GetString("work1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property work2() As String
            Get
                Return ResourceManager.GetString("work2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property work3() As String
            Get
                Return ResourceManager.GetString("work3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property work4() As String
            Get
                Return ResourceManager.GetString("work4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property work5() As String
            Get
                Return ResourceManager.GetString("work5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property work6() As String
            Get
                Return ResourceManager.GetString("work6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property work7() As String
            Get
                Return ResourceManager.GetString("work7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property work8() As String
            Get
                Return ResourceManager.GetString("work8", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
