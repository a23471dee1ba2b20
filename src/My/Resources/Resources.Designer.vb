Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("MelveVel.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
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
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _0904080457() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("0904080457", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _200911300946_562() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("200911300946_562", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _200911300946_563() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("200911300946_563", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _200911300946_564() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("200911300946_564", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _200911300947_565() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("200911300947_565", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _200911300947_566() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("200911300947_566", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _200911300949_569() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("200911300949_569", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _200911301027_570() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("200911301027_570", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _200911301028_571() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("200911301028_571", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _200911301341_572() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("200911301341_572", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _200911301425_573() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("200911301425_573", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _200912011311_574() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("200912011311_574", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _200912081357_579() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("200912081357_579", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _200912081357_581() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("200912081357_581", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property absmiley4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("absmiley4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property absmiley4kleiner1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("absmiley4kleiner1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property absmiley4kleiner2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("absmiley4kleiner2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aida() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aida", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ampelrot() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ampelrot", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bartko03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bartko03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bild009() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bild009", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bild012() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bild012", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bild023() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bild023", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bild028() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bild028", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bild089() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bild089", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bild090() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bild090", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bild091() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bild091", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bild096() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bild096", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BLACKOPEN1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BLACKOPEN1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Chef_zeigt_es_euch1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Chef zeigt es euch1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CNC__Maschine() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CNC- Maschine", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property drei_Affen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("drei Affen", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DSCF1439() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DSCF1439", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DSCF1440() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DSCF1440", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DSCF1442() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DSCF1442", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DSCF1459() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DSCF1459", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DSCF1474() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DSCF1474", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property egf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("egf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EGF_Seite_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EGF_Seite_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Einladung() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Einladung", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Einladung2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Einladung2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property ENRG20() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("ENRG20", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Erdkarte() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Erdkarte", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gatlinggun() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gatlinggun", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GF_GFS_Seite_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GF-GFS_Seite_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Hammer_auf_Nagel1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hammer auf Nagel1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Industriemuseum() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Industriemuseum", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property laden_start() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("laden-start", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property M95_Seite_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("M95_Seite_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Ohr2klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ohr2klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property POINT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("POINT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rechner2klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rechner2klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property S10_Seite_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S10_Seite_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property scheuklappen_mit_Pferd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("scheuklappen mit Pferd", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property schlüsselübergabe() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("schlüsselübergabe", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SFG_ESFG_Seite_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SFG-ESFG_Seite_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property teethwithgum() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("teethwithgum", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TM3_Seite_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TM3_Seite_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property universalline1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("universalline1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property UP001() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("UP001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DalvevikLogo1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DalvevikLogo1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property weltmeist_neu() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("weltmeist neu", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Weltmeister() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Weltmeister", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property weltmeister_komplett() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("weltmeister komplett", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property weltmeister_komplett2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("weltmeister komplett2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Wildschwein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Wildschwein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ZRS_Seite_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ZRS_Seite_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
