Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "18.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("gute_13.Resources", GetType(Resources).Assembly)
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
            Set
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property BACK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BACK", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property EMPTY1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EMPTY1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Herz_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Herz_10", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Herz_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Herz_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Herz_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Herz_3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Herz_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Herz_4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Herz_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Herz_5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Herz_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Herz_6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Herz_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Herz_7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Herz_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Herz_8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Herz_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Herz_9", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Herz_ass() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Herz_ass", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Herz_bub() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Herz_bub", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Herz_dame() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Herz_dame", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Herz_king() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Herz_king", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Karo_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Karo_10", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Karo_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Karo_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Karo_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Karo_3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Karo_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Karo_4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Karo_41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Karo_41", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Karo_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Karo_5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Karo_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Karo_6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Karo_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Karo_7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Karo_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Karo_8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Karo_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Karo_9", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Karo_ass() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Karo_ass", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Karo_bub() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Karo_bub", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Karo_dame() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Karo_dame", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Karo_king() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Karo_king", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Kreuz_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kreuz_10", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Kreuz_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kreuz_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Kreuz_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kreuz_3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Kreuz_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kreuz_4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Kreuz_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kreuz_5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Kreuz_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kreuz_6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Kreuz_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kreuz_7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Kreuz_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kreuz_8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Kreuz_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kreuz_9", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Kreuz_ass() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kreuz_ass", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Kreuz_bub() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kreuz_bub", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Kreuz_dame() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kreuz_dame", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Kreuz_King() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kreuz_King", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lach_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lach_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pik_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pik_10", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pik_101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pik_101", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pik_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pik_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pik_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pik_3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pik_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pik_4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pik_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pik_5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pik_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pik_6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pik_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pik_7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pik_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pik_8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pik_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pik_9", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pik_ass() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pik_ass", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pik_bub() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pik_bub", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pik_dame() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pik_dame", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pik_king() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pik_king", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sky_oval_transparent() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sky_oval_transparent", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
