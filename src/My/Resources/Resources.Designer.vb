Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Psaltica.Resources", GetType(Resources).Assembly)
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
        Friend ReadOnly Property amin() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("amin", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property apli() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("apli", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bemol() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bemol", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property carte_teoria_psalticii() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("carte-teoria-psalticii", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property clasma_mare() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("clasma-mare", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property diezul() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("diezul", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property digorgonul() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("digorgonul", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dipli() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dipli", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Doamne() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Doamne", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property elaf_epis() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("elaf-epis", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property elaf_epis1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("elaf-epis1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property elafron() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("elafron", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property elafron_clasma() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("elafron-clasma", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property elafron_petas() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("elafron-petas", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property epi_ken_oli() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("epi-ken-oli", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property epi_oligon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("epi-oligon", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property epi_petasti() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("epi-petasti", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property epistro_clasma() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("epistro-clasma", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property epistrof() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("epistrof", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exem() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exem", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exemp_diez() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exemp-diez", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exempl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exempl", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exempl1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exempl1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exempl2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exempl2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exempl21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exempl21", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exempl22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exempl22", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exemplu() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exemplu", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exemplu_clasma() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exemplu-clasma", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exemplu_trigorgon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exemplu-trigorgon", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exemplu2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exemplu2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gramatica_psaltica() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gramatica-psaltica", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gramatica_psaltica1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gramatica-psaltica1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hamili() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hamili", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ip_oli() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ip-oli", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property iporoi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iporoi", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ipsi_penta() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ipsi-penta", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ipsili() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ipsili", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property iso_olig() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iso-olig", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property iso_peta() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iso-peta", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ison() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ison", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ison_clasma() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ison-clasma", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property kei_oli() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kei-oli", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property kent_olig() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kent-olig", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property kent_olig1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kent-olig1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property kent_petast() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kent-petast", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property kenti_oli() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kenti-oli", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property kentima() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kentima", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property kentime() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kentime", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property kentime1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kentime1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mantuieste() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mantuieste", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mantuieste1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mantuieste1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property oli_ken__ela() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("oli-ken--ela", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property oli_ken_iso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("oli-ken-iso", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property olig_ken() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("olig-ken", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property olig_kentima() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("olig-kentima", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property olig_kentima1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("olig-kentima1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property oligon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("oligon", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property oligon_clasma() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("oligon-clasma", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property oligon_clasma1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("oligon-clasma1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property oligon_clasma2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("oligon-clasma2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property oligon_clasma3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("oligon-clasma3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property oligon_penta() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("oligon-penta", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property oligon_penta1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("oligon-penta1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property oligon1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("oligon1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pentasi_oligon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pentasi-oligon", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pentasi_oligon1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pentasi-oligon1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pentasi_oligon2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pentasi-oligon2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property petas_oligon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("petas-oligon", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property petasti() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("petasti", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property petasti_oligon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("petasti-oligon", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property petasti_oligon1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("petasti-oligon1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property scara() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("scara", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Si_duhului() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Si-duhului", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property trigorgonul() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("trigorgonul", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tripli() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tripli", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
