Namespace My.Resources
    
    '''<summary>
    '''  Eine stark typisierte Ressourcenklasse zum Suchen von lokalisierten Zeichenfolgen usw.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Public Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Gibt die zwischengespeicherte ResourceManager-Instanz zurück, die von dieser Klasse verwendet wird.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("wycena_łuku.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Überschreibt die CurrentUICulture-Eigenschaft des aktuellen Threads für alle
        '''  Ressourcenzuordnungen, die diese stark typisierte Ressourcenklasse verwenden.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property aa_20_artdeco() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aa_20_artdeco", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property aa_20_walec() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aa_20_walec", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property art_deco() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("art_deco", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ART_DECO_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ART_DECO_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property artdeco() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artdeco", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property as_20_artdeco() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("as_20_artdeco", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property as_20_walec() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("as_20_walec", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property gładka() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gładka", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property gładka1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gładka1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property klasic1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("klasic1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property końcówka_trójkąt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("końcówka_trójkąt", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property kula() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kula", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property łezka() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("łezka", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property logo_zegar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo_zegar", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property logo_zegar_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo_zegar_4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ozdobna() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ozdobna", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property pod_nakł_clas() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pod_nakł_clas", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property pod_prze_clas() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pod_prze_clas", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property poj_nakł_art() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("poj_nakł_art", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property poj_nakł_clas() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("poj_nakł_clas", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property poj_przel_clas() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("poj_przel_clas", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property półkula() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("półkula", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property półkula_inox() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("półkula_inox", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property półkula_mosiądz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("półkula_mosiądz", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property poziomy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("poziomy", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property poziomy_40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("poziomy_40", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property prostokąt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("prostokąt", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property prosty() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("prosty", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property prosty_gif() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("prosty_gif", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property q1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("q1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property q2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("q2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property q3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("q3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property q4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("q4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property q5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("q5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property q6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("q6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property q7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("q7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property qs1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qs1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property qs2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qs2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property quadro() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("quadro", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property radiator() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("radiator", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property romb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("romb", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property stożek() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stożek", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ta_12_kula() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ta_12_kula", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ta_12_polkula() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ta_12_polkula", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ta_12_radiator() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ta_12_radiator", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ta_12_trapez() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ta_12_trapez", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ta_12_walec() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ta_12_walec", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ta_16_kula() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ta_16_kula", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ta_16_polkula() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ta_16_polkula", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ta_16_radiator() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ta_16_radiator", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ta_16_trapez() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ta_16_trapez", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ta_16_trapez_ozd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ta_16_trapez_ozd", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ta_16_walec() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ta_16_walec", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ta_20_kula() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ta_20_kula", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ta_20_lezka() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ta_20_lezka", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ta_20_polkula() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ta_20_polkula", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ta_20_prostokont() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ta_20_prostokont", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ta_20_radiator() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ta_20_radiator", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ta_20_romb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ta_20_romb", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ta_20_stozek() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ta_20_stozek", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ta_20_trapez() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ta_20_trapez", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ta_20_trapez_oz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ta_20_trapez_oz", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ta_20_trojkat() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ta_20_trojkat", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ta_20_walec() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ta_20_walec", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ta_20_zaslepka() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ta_20_zaslepka", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property techno_ścienny() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("techno_ścienny", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property techno_suf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("techno_suf", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property techno_suf2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("techno_suf2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property techno2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("techno2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property technościenny() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("technościenny", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_12_kula() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_12_kula", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_12_polkula() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_12_polkula", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_12_radiator() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_12_radiator", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_12_trapez() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_12_trapez", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_12_walec() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_12_walec", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_16_kula() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_16_kula", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_16_polkula() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_16_polkula", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_16_radiator() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_16_radiator", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_16_trapez() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_16_trapez", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_16_trapez_ozd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_16_trapez_ozd", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_16_walec() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_16_walec", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_20_kula() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_20_kula", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_20_lezka() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_20_lezka", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_20_polkula() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_20_polkula", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_20_prostokont() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_20_prostokont", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_20_radiator() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_20_radiator", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_20_romb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_20_romb", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_20_stozek() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_20_stozek", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_20_trapez() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_20_trapez", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_20_trapez_oz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_20_trapez_oz", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_20_trojkat() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_20_trojkat", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_20_walec() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_20_walec", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_20_zaslepka() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_20_zaslepka", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_kula() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_kula", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_lezka() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_lezka", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_polkula() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_polkula", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_prostokont() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_prostokont", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_radiator() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_radiator", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_romb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_romb", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_stozek() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_stozek", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_trapez() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_trapez", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_trapez_oz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_trapez_oz", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_trojkat() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_trojkat", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_walec() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_walec", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ti_zaslepka() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ti_zaslepka", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property trapez() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("trapez", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property trapez_gładki() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("trapez_gładki", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property trapez_ozdobny() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("trapez_ozdobny", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ts_12_kula() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ts_12_kula", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ts_12_polkula() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ts_12_polkula", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ts_12_radiator() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ts_12_radiator", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ts_12_trapez() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ts_12_trapez", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ts_12_walec() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ts_12_walec", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ts_16_kula() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ts_16_kula", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ts_16_polkula() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ts_16_polkula", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ts_16_radiator() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ts_16_radiator", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ts_16_trapez() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ts_16_trapez", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ts_16_trapez_ozd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ts_16_trapez_ozd", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ts_16_walec() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ts_16_walec", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ts_20_kula() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ts_20_kula", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ts_20_lezka() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ts_20_lezka", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ts_20_polkula() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ts_20_polkula", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ts_20_prostokont() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ts_20_prostokont", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ts_20_radiator() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ts_20_radiator", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ts_20_romb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ts_20_romb", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ts_20_stozek() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ts_20_stozek", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ts_20_trapez() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ts_20_trapez", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ts_20_trapez_oz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ts_20_trapez_oz", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ts_20_trojkat() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ts_20_trojkat", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ts_20_walec() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ts_20_walec", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ts_20_zaslepka() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ts_20_zaslepka", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property walec() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("walec", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property walec1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("walec1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property wymiarowanie_40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wymiarowanie_40", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property zaślepka() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zaślepka", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
