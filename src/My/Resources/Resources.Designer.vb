Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '<summary>
        '  Returns the cached ResourceManager instance used by this class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("fennoTor.NET.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '<summary>
        '  Overrides the current thread's CurrentUICulture property for all
        '  resource lookups using this strongly typed resource class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property a_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("a_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property a_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("a_10", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property a_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("a_11", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property a_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("a_12", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property a_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("a_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property a_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("a_3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property a_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("a_4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property a_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("a_5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property a_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("a_6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property a_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("a_7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property a_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("a_8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property a_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("a_9", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property about() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("about", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b_10", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b_11", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b_12", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b_3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b_4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b_5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b_6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b_7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b_8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b_9", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property background() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("background", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property backward() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("backward", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bg001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bg001", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bg002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bg002", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bg003() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bg003", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bg004() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bg004", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bg005() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bg005", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property calendar1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("calendar1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property close() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("close", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property color() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("color", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property copy_plus() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("copy plus", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property telbeza4_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("telbeza4_small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fc", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property foward() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foward", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_10", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_11", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_12", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_13", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_14", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_15", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_17", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_18", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_19", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_20", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_21", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_22", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_23", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_25", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_26", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_27", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_28() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_28", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_29", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_9", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property new_window() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("new window", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property remove() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("remove", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property search() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("search", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property star() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("star", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tools() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tools", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property user_green() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("user_green", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property web_page() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("web page", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Window_06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Window 06", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
