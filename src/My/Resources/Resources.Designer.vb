Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("WindowsApplication2.Resources", GetType(Resources).Assembly)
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

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property carbon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("carbon", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DevComponents_DotNetBar() As String
            Get
                Return ResourceManager.GetString("DevComponents_DotNetBar", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property DevComponents_DotNetBar_Keyboard() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevComponents_DotNetBar_Keyboard", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to PK
        '''</summary>
        Friend ReadOnly Property DevComponents_DotNetBar_Keyboard1() As String
            Get
                Return ResourceManager.GetString("DevComponents_DotNetBar_Keyboard1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property DevComponents_DotNetBar_Layout() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevComponents_DotNetBar_Layout", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property DevComponents_DotNetBar_Layout_Design() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevComponents_DotNetBar_Layout_Design", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property DevComponents_DotNetBar_Schedule() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevComponents_DotNetBar_Schedule", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to PK
        '''</summary>
        Friend ReadOnly Property DevComponents_DotNetBar_Schedule1() As String
            Get
                Return ResourceManager.GetString("DevComponents_DotNetBar_Schedule1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property DevComponents_DotNetBar_SuperGrid() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevComponents_DotNetBar_SuperGrid", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to PK
        '''</summary>
        Friend ReadOnly Property DevComponents_DotNetBar_SuperGrid1() As String
            Get
                Return ResourceManager.GetString("DevComponents_DotNetBar_SuperGrid1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property DevComponents_DotNetBar2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevComponents_DotNetBar2", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to PK
        '''</summary>
        Friend ReadOnly Property DevComponents_DotNetBar21() As String
            Get
                Return ResourceManager.GetString("DevComponents_DotNetBar21", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property DevComponents_SuperGrid_Design() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevComponents_SuperGrid_Design", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property DevComponents_TreeGX() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevComponents_TreeGX", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icon).
        '''</summary>
        Friend ReadOnly Property NEWIIP() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("NEWIIP", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icon).
        '''</summary>
        Friend ReadOnly Property NEWIIP32_32() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("NEWIIP32_32", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icon).
        '''</summary>
        Friend ReadOnly Property NEWIIP40_40() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("NEWIIP40_40", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icon).
        '''</summary>
        Friend ReadOnly Property NEWIIP80_80() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("NEWIIP80_80", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Screwdriver_Pointer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Screwdriver_Pointer", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icon).
        '''</summary>
        Friend ReadOnly Property Screwdriver_Pointer1() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("Screwdriver_Pointer1", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property steelimage() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("steelimage", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wallpaper_cf2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wallpaper_cf2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
