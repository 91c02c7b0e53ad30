Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("LOL_Cats__.Resources", GetType(Resources).Assembly)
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
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property lolcat__1_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__1_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__10_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__10_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__11_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__11_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__12_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__12_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__13_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__13_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__14_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__14_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__15_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__15_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__16_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__16_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__17_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__17_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__18_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__18_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__19_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__19_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__2_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__2_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__20_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__20_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__21_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__21_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__22_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__22_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__23_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__23_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__24_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__24_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__25_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__25_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__26_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__26_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__27_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__27_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__28_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__28_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__29_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__29_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__3_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__3_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__30_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__30_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__31_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__31_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__32_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__32_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__33_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__33_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__34_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__34_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__35_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__35_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__36_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__36_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__37_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__37_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__38_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__38_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__39_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__39_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__4_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__4_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__40_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__40_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__41_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__41_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__42_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__42_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__43_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__43_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__44_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__44_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__45_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__45_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__46_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__46_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__47_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__47_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__48_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__48_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__49_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__49_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__5_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__5_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__50_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__50_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__51_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__51_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__52_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__52_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__53_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__53_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__6_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__6_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__7_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__7_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__8_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__8_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lolcat__9_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lolcat__9_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property splash() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("splash", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
