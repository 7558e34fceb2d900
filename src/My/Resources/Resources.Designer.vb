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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("OcaSim.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property _end() As String
            Get
                Return ResourceManager.GetString("_end", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property begin() As String
            Get
                Return ResourceManager.GetString("begin", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property beginDSIN() As String
            Get
                Return ResourceManager.GetString("beginDSIN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property endDSIN() As String
            Get
                Return ResourceManager.GetString("endDSIN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property France() As String
            Get
                Return ResourceManager.GetString("France", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Image1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property installationSolaire() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("installationSolaire", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Logo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Logo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property middleDSIN() As String
            Get
                Return ResourceManager.GetString("middleDSIN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property new_beginDSIN() As String
            Get
                Return ResourceManager.GetString("new_beginDSIN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property new_endDSIN() As String
            Get
                Return ResourceManager.GetString("new_endDSIN", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon.
        '''</summary>
        Friend ReadOnly Property OCaSim_icone() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("OCaSim_icone", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TitreOcaSim() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TitreOcaSim", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TitreOcaSim2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TitreOcaSim2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TitreOcaSim3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TitreOcaSim3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TitreOcaSim3__well_scalled_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TitreOcaSim3__well_scalled_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TitreOcaSimSMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TitreOcaSimSMALL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
