Namespace My.Resources
    
    '''<summary>
    '''  Lokalize edilmiş dizeleri ve benzerlerini aramak için kullanılan sınıf.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Bu sınıf tarafından kullanılan önbelleğe alınmış ResourceManager örneğini döndürür.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("BlackBox.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Tüm kaynak aramaları için, geçerli iş parçacığının CurrentUICulture
        '''  özelliğini geçersiz kılar. Var olan tüm kaynak dizeleri için geçerli iş parçacığının
        '''  CurrentUICulture özelliğini geçersiz kılar.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property AMD() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AMD", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property AMD386() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AMD386", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property AMD486() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AMD486", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  icon türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property appicon() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("appicon", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property arayüz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("arayüz", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Athlon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Athlon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Athlon64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Athlon64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Athlon64FX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Athlon64FX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Athlon64K10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Athlon64K10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Athlon64M() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Athlon64M", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Athlon64X2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Athlon64X2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property AthlonIIX2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AthlonIIX2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property AthlonMP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AthlonMP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property AthlonNeo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AthlonNeo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property AthlonXP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AthlonXP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Atom() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Atom", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property bat_wmi() As String
            Get
                Return ResourceManager.GetString("bat_wmi", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property C3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property C7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property C7M() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C7M", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Celeron() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Celeron", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property CeleronD() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CeleronD", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property CeleronM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CeleronM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Core2Celeron() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Core2Celeron", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Core2CeleronDC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Core2CeleronDC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Core2Duo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Core2Duo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Core2EE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Core2EE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Core2Pentium() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Core2Pentium", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Core2Quad() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Core2Quad", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Core2Solo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Core2Solo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Core2Xeon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Core2Xeon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property CoreCeleron() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CoreCeleron", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property CoreCeleronM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CoreCeleronM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property CoreDuo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CoreDuo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property CoreSolo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CoreSolo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Cyrix() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Cyrix", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property db_gfx() As String
            Get
                Return ResourceManager.GetString("db_gfx", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property db_hdd() As String
            Get
                Return ResourceManager.GetString("db_hdd", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property db_mbo() As String
            Get
                Return ResourceManager.GetString("db_mbo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property downa() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("downa", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property downb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("downb", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Duron() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Duron", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Eden() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Eden", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property gadget_background() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gadget_background", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property gadget_drag() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gadget_drag", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gadget_html() As String
            Get
                Return ResourceManager.GetString("gadget_html", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property gadget_icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gadget_icon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property gadget_left() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gadget_left", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property gadget_logo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gadget_logo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property gadget_right() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gadget_right", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gadget_xml() As String
            Get
                Return ResourceManager.GetString("gadget_xml", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property geri() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("geri", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property gfx_ati() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gfx_ati", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property gfx_atihd5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gfx_atihd5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property gfx_geforce() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gfx_geforce", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property gfx_nvidia() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gfx_nvidia", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property gfx_qudrofx() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gfx_qudrofx", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gövde() As String
            Get
                Return ResourceManager.GetString("gövde", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property gövde_cn() As String
            Get
                Return ResourceManager.GetString("gövde_cn", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property gövde_de() As String
            Get
                Return ResourceManager.GetString("gövde_de", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property gövde_en() As String
            Get
                Return ResourceManager.GetString("gövde_en", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property gövde_fr() As String
            Get
                Return ResourceManager.GetString("gövde_fr", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property gövde_it() As String
            Get
                Return ResourceManager.GetString("gövde_it", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property gövde_tr() As String
            Get
                Return ResourceManager.GetString("gövde_tr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property I386() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I386", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property I486() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I486", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property icon_cpu() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_cpu", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property icon_game() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_game", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property icon_grafik() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_grafik", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property icon_hdd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_hdd", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property icon_pc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_pc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property icon_performans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_performans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property icon_program() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_program", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property icon_ram() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_ram", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property icon_sistem() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_sistem", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property icon_video() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_video", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property info() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("info", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Intel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Intel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Itanium() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Itanium", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Itanium2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Itanium2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property K5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("K5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property K5Geode() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("K5Geode", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property K6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("K6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property K6II() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("K6II", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property K6III() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("K6III", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property kapat() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kapat", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property logo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property logo_asus() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo_asus", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property logo_rma() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo_rma", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property logolar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logolar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property mbo_abit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mbo_abit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property mbo_acer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mbo_acer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property mbo_asrock() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mbo_asrock", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property mbo_asus() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mbo_asus", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property mbo_biostar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mbo_biostar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property mbo_dell() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mbo_dell", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property mbo_dfi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mbo_dfi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property mbo_ecs() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mbo_ecs", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property mbo_epox() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mbo_epox", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property mbo_foxconn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mbo_foxconn", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property mbo_fujitsu() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mbo_fujitsu", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property mbo_gigabyte() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mbo_gigabyte", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property mbo_hp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mbo_hp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property mbo_intel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mbo_intel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property mbo_lenovo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mbo_lenovo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property mbo_micro_star() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mbo_micro_star", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property mbo_palit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mbo_palit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property mbo_sapphire() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mbo_sapphire", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property mbo_toshiba() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mbo_toshiba", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property mbo_vaio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mbo_vaio", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property menü() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("menü", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property metin() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("metin", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property midi_cpu() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("midi_cpu", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property midi_ghost() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("midi_ghost", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property mini_cpu() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mini_cpu", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property mini_ghost() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mini_ghost", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property mini_hdd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mini_hdd", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property mini_ram() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mini_ram", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property mini_vga() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mini_vga", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property mini_video() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mini_video", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Nano() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Nano", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property NehalemCorei3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NehalemCorei3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property NehalemCorei5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NehalemCorei5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property NehalemCorei7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NehalemCorei7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property NehalemCorei7EE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NehalemCorei7EE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property note() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("note", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property ocpanel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ocpanel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property ok() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ok", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Opteron() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Opteron", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property OpteronK10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OpteronK10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Pentium() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pentium", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Pentium2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pentium2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Pentium3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pentium3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Pentium3M() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pentium3M", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Pentium4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pentium4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Pentium4EE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pentium4EE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Pentium4HT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pentium4HT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property PentiumD() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PentiumD", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property PentiumM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PentiumM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property PentiumMMX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PentiumMMX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property PentiumPro() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PentiumPro", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property PentiumXE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PentiumXE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property performans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("performans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Phenom() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Phenom", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property PhenomFX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PhenomFX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property PhenomII() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PhenomII", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property PhenomIIX2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PhenomIIX2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property PhenomIIX3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PhenomIIX3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property PhenomIIX4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PhenomIIX4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property proxy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("proxy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property SandyCorei3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SandyCorei3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property SandyCorei5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SandyCorei5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property SandyCorei7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SandyCorei7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property SandyCorei7EE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SandyCorei7EE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property sayaç() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sayaç", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Sempron() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sempron", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property SempronK10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SempronK10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property SempronM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SempronM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property shot() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shot", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property sidebar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sidebar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property tip() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tip", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property top10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("top10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Transmeta() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Transmeta", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Turion64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Turion64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Turion64Ultra() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Turion64Ultra", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Turion64X2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Turion64X2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property upa() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("upa", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property upb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("upb", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property validate() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("validate", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Via() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Via", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property warning() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("warning", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property XeonP2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("XeonP2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property XeonP3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("XeonP3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property XeonP4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("XeonP4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property xml() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("xml", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property yenileme() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yenileme", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap türünde (System.Drawing.Bitmap) yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property yükleme() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yükleme", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
