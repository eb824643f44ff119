Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '<summary>
        '  Returns the cached ResourceManager instance used by this class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '<summary>
        '  Overrides the current thread's CurrentUICulture property for all
        '  resource lookups using this strongly typed resource class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property b1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b23", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b27", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b28() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b28", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b29", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b30", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b31", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b33", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b34() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b34", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b35", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b36", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b37() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b37", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b38() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b38", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b39() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b39", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b41", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b42", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b43() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b43", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b44", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b46() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b46", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b47() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b47", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b49() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b49", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b51() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b51", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b52() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b52", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b53() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b53", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b54() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b54", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b55() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b55", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b56() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b56", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property b9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fv() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fv", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fvbd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fvbd", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fvhd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fvhd", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fvhg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fvhg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m23", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m27", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m28() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m28", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m29", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m30", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m31", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m33", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m34() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m34", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m35", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m36", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m37() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m37", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m38() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m38", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m39() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m39", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m41", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m42", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m43() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m43", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m44", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m46() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m46", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property m9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property pg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
