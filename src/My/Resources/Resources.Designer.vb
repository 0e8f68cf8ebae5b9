Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("PPWizard_5_2.Resources", GetType(Resources).Assembly)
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
        
        Friend ReadOnly Property _170_SARKA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_170_SARKA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _45_SARKA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_45_SARKA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property A45_SARKA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A45_SARKA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property AK_ANTRACITE_SJAJ_VA_110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AK_ANTRACITE_SJAJ_VA_110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property AK_BIJELI_SJAJ_VA_101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AK_BIJELI_SJAJ_VA_101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property AK_CAPUCCINO_SJAJ_VA_109() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AK_CAPUCCINO_SJAJ_VA_109", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property AK_CREAM_SJAJ_VA_103() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AK_CREAM_SJAJ_VA_103", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property AK_CRNI_SJAJ_VA_102() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AK_CRNI_SJAJ_VA_102", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property AK_DAMSON_SJAJ_VA_106() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AK_DAMSON_SJAJ_VA_106", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property AK_MAROON_SJAJ_VA_105() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AK_MAROON_SJAJ_VA_105", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property AK_RED_SJAJ_VA_104() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AK_RED_SJAJ_VA_104", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property AL_PROFIL_ZA_RP_PRIJELAZNI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AL_PROFIL_ZA_RP_PRIJELAZNI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property AL_PROFIL_ZA_RP_PRODUŽNI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AL_PROFIL_ZA_RP_PRODUŽNI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property AL_PROFIL_ZA_RP_ZAVRŠNI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AL_PROFIL_ZA_RP_ZAVRŠNI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ALU__VEZNIK_1150x18x18_MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ALU__VEZNIK_1150x18x18_MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ALU__VRATA_PO_SPECIFIKACIJI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ALU__VRATA_PO_SPECIFIKACIJI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ANTARO_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ANTARO_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ANTARO_D() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ANTARO_D", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ANTARO_M() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ANTARO_M", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property AVENTOS_HF_KOMPLET() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AVENTOS_HF_KOMPLET", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property AVENTOS_HF_SL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AVENTOS_HF_SL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property AVENTOS_HK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AVENTOS_HK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property AVENTOS_HK_SL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AVENTOS_HK_SL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property AVENTOS_HKS_SL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AVENTOS_HKS_SL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property AVENTOS_HL_SL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AVENTOS_HL_SL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property AVENTOS_POCETNA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AVENTOS_POCETNA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property BLUM_ANTARO_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BLUM_ANTARO_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property BLUM_ANTARO_D() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BLUM_ANTARO_D", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property BLUM_ANTARO_M() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BLUM_ANTARO_M", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property BLUM_PODLOSKA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BLUM_PODLOSKA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property BLUM_PODLOSKA_SLJEPA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BLUM_PODLOSKA_SLJEPA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property btnAVENTOS_SLIKA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("btnAVENTOS_SLIKA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property btnEMUCA_SLIKA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("btnEMUCA_SLIKA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property btnVODILICE_SLIKA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("btnVODILICE_SLIKA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property BUSENJE_NASLOVNA3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BUSENJE_NASLOVNA3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property BUSENJE3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BUSENJE3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CIJELA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CIJELA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property DRVENA_TIPLA_8_35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DRVENA_TIPLA_8_35", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property DRŽAC_POLICE_MET_5_MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DRŽAC_POLICE_MET_5_MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property EKSCENTAR_KUCIŠTE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EKSCENTAR_KUCIŠTE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property EMUCA_POCETNA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EMUCA_POCETNA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FDS_A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FDS_A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FDS_A_OKOV() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FDS_A_OKOV", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FDS_A_TO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FDS_A_TO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FDS_A_TO_OKOV() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FDS_A_TO_OKOV", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FDS_B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FDS_B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FDS_B_OKOV() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FDS_B_OKOV", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FDS_B_TO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FDS_B_TO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FDS_B_TO_OKOV() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FDS_B_TO_OKOV", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FDS_D() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FDS_D", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FDS_D_OKOV() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FDS_D_OKOV", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FDS_D_TO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FDS_D_TO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FDS_D_TO_OKOV() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FDS_D_TO_OKOV", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FDS_TANDEM_A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FDS_TANDEM_A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FDS_TANDEM_B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FDS_TANDEM_B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FDS_TANDEM_D() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FDS_TANDEM_D", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property GOLA_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GOLA_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property GOLA_DVOSTRUKA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GOLA_DVOSTRUKA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property GOLA_GORNJI_ELEMENTI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GOLA_GORNJI_ELEMENTI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property GOLA_JEDNOSTRUKA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GOLA_JEDNOSTRUKA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property GOLA_L() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GOLA_L", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property GOLA_MEDJUPROFIL_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GOLA_MEDJUPROFIL_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property GOLA_PRICVRSNA_PLOCA___VIJAK___PAR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GOLA_PRICVRSNA_PLOCA___VIJAK___PAR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property GOLA_PROFIL_GORNJI_L() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GOLA_PROFIL_GORNJI_L", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property GOLA_VERTIKALNI_PROFIL___DVOSTRUKI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GOLA_VERTIKALNI_PROFIL___DVOSTRUKI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property GOLA_VERTIKALNI_PROFIL___JEDNOSTRUKI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GOLA_VERTIKALNI_PROFIL___JEDNOSTRUKI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property GOLA_ZA_GORNJE_ELEMENTE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GOLA_ZA_GORNJE_ELEMENTE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HKS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HKS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property BRIRERA_HODNIK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BRIRERA_HODNIK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_ACAI_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_ACAI_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_ACAI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_ACAI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_ADOBE_GRAY_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_ADOBE_GRAY_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_ADOBE_GRAY_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_ADOBE_GRAY_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_AHAT_SIVI_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_AHAT_SIVI_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_AHAT_SIVI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_AHAT_SIVI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_AMAZONA_SVIJETLA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_AMAZONA_SVIJETLA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_ARISTO_18MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_ARISTO_18MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_ARISTO_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_ARISTO_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_ATLANTIC_STONE_GRAFIT_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_ATLANTIC_STONE_GRAFIT_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_ATLANTIC_STONE_GRAPHIT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_ATLANTIC_STONE_GRAPHIT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BASALT_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BASALT_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BASALT_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BASALT_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BETON_ART_BIJELI_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BETON_ART_BIJELI_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BETON_ART_BIJELI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BETON_ART_BIJELI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BETON_ART_OPAL__GRAY_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BETON_ART_OPAL__GRAY_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BETON_ART_OPAL_GRAY_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BETON_ART_OPAL_GRAY_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BETON_ART_PEARL_GRAY_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BETON_ART_PEARL_GRAY_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BETON_ART_PEARL_GRAY_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BETON_ART_PEARL_GRAY_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BIJELI_DIJAMANT_18MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BIJELI_DIJAMANT_18MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BIJELI_DIJAMANT_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BIJELI_DIJAMANT_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BIJELI_GOD_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BIJELI_GOD_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BIJELI_GOD_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BIJELI_GOD_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BLACK_BLUE_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BLACK_BLUE_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BLACK_BLUE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BLACK_BLUE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BLACK_GREEN_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BLACK_GREEN_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BLACK_GREEN_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BLACK_GREEN_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BLACK_SKY_DARK_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BLACK_SKY_DARK_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BLACK_SKY_DARK_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BLACK_SKY_DARK_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BLUE_AVIO_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BLUE_AVIO_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BLUE_AVIO_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BLUE_AVIO_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BRIJEST_SANGALLO_SHELL_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BRIJEST_SANGALLO_SHELL_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BRIJEST_SANGALLO_SHELL_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BRIJEST_SANGALLO_SHELL_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BUKVA_CORE_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BUKVA_CORE_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BUKVA_CORE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BUKVA_CORE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BUKVA_PARENA_18MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BUKVA_PARENA_18MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BUKVA_PARENA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BUKVA_PARENA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BUKVA_STADBERG_KREMASTI_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BUKVA_STADBERG_KREMASTI_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_BUKVA_STADBERG_KREMASTI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_BUKVA_STADBERG_KREMASTI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_CERAMIC_RED_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_CERAMIC_RED_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_CERAMIC_RED_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_CERAMIC_RED_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_CHAMPAGNE_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_CHAMPAGNE_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_CHAMPAGNE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_CHAMPAGNE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_CORTENSTEEL_19_MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_CORTENSTEEL_19_MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_CORTENSTEEL_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_CORTENSTEEL_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_CRNI_GOD_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_CRNI_GOD_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_CRNI_GOD_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_CRNI_GOD_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_CRNI_NK_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_CRNI_NK_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_CROSS_BRASS_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_CROSS_BRASS_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_CROSS_BRASS_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_CROSS_BRASS_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_CROSS_STEEL_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_CROSS_STEEL_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_CROSS_STEEL_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_CROSS_STEEL_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HEMLOCK_LAVA_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HEMLOCK_LAVA_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HEMLOCK_LAVA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HEMLOCK_LAVA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HEMLOCK_WETLAND_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HEMLOCK_WETLAND_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HEMLOCK_WETLAND_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HEMLOCK_WETLAND_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HISTORIC_CORNWALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HISTORIC_CORNWALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HISTORIC_CORNWALL_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HISTORIC_CORNWALL_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_ALPSKI_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_ALPSKI_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_AMAZONA_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_AMAZONA_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_AMAZONA_SV__19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_AMAZONA_SV__19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_AMAZONA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_AMAZONA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_ANTIQUE_EXPRESSIVE_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_ANTIQUE_EXPRESSIVE_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_ANTIQUE_EXPRESSIVE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_ANTIQUE_EXPRESSIVE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_CHALET_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_CHALET_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_CHALET_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_CHALET_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_CRNIKA_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_CRNIKA_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_CRNIKA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_CRNIKA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_DIVLJI_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_DIVLJI_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_DIVLJI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_DIVLJI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_ELEGANT_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_ELEGANT_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_ELEGANT_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_ELEGANT_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_ENDGRAIN_CLASSIC_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_ENDGRAIN_CLASSIC_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_ENDGRAIN_CLASSIC_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_ENDGRAIN_CLASSIC_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_ENDGRAIN_COGNAC_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_ENDGRAIN_COGNAC_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_ENDGRAIN_COGNAC_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_ENDGRAIN_COGNAC_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_ENDGRAIN_DELIGHT_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_ENDGRAIN_DELIGHT_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_ENDGRAIN_DELIGHT_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_ENDGRAIN_DELIGHT_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_ENDGRAIN_ELEGANCE_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_ENDGRAIN_ELEGANCE_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_ENDGRAIN_ELEGANCE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_ENDGRAIN_ELEGANCE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_ENDGRAIN_PURE_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_ENDGRAIN_PURE_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_ENDGRAIN_PURE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_ENDGRAIN_PURE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_ENDGRAIN_RAW() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_ENDGRAIN_RAW", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_ENDGRAIN_RAW_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_ENDGRAIN_RAW_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_EVOKE_DELIGHT_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_EVOKE_DELIGHT_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_EVOKE_DELIGHT_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_EVOKE_DELIGHT_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_EVOKE_FOSSIL_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_EVOKE_FOSSIL_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_EVOKE_FOSSIL_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_EVOKE_FOSSIL_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_EVOKE_SUNSET() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_EVOKE_SUNSET", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_EVOKE_SUNSET_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_EVOKE_SUNSET_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_EVOKE_TREND_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_EVOKE_TREND_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_EVOKE_TREND_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_EVOKE_TREND_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_MOCVARNI_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_MOCVARNI_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_MOCVARNI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_MOCVARNI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_NATUR_ANTIQUE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_NATUR_ANTIQUE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_NATUR_ANTIQUE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_NATUR_ANTIQUE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_NATUR_CLASSIC_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_NATUR_CLASSIC_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_NATUR_CLASSIC_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_NATUR_CLASSIC_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_NATUR_GRUBI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_NATUR_GRUBI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_NATUR_GRUBI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_NATUR_GRUBI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_NATUR_SVIJETLI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_NATUR_SVIJETLI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_NATUR_SVIJETLI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_NATUR_SVIJETLI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_ONTARIO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_ONTARIO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_ONTARIO_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_ONTARIO_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_PAINTED_EARTH_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_PAINTED_EARTH_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_PAINTED_EARTH_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_PAINTED_EARTH_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_PRIRODNI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_PRIRODNI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_PRIRODNI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_PRIRODNI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_ROOSEVELT_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_ROOSEVELT_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_ROOSEVELT_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_ROOSEVELT_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_SALZBURG_FRESH_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_SALZBURG_FRESH_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_SALZBURG_MODERN_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_SALZBURG_MODERN_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_SANREMO_BRONCA_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_SANREMO_BRONCA_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_SANREMO_BRONCA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_SANREMO_BRONCA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_SANREMO_CLASSIC_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_SANREMO_CLASSIC_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_SANREMO_CLASSIC_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_SANREMO_CLASSIC_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_SANREMO_CRISTAL_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_SANREMO_CRISTAL_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_SANREMO_KRISTAL_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_SANREMO_KRISTAL_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_SANREMO_NATUR_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_SANREMO_NATUR_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_SANREMO_NATUR_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_SANREMO_NATUR_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_SANREMO_PJESCANI_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_SANREMO_PJESCANI_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_SANREMO_PJESCANI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_SANREMO_PJESCANI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_SANREMO_TERRA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_SANREMO_TERRA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_SANREMO_TERRA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_SANREMO_TERRA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_SANREMO_TOBACCO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_SANREMO_TOBACCO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_SANREMO_TOBACCO_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_SANREMO_TOBACCO_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_SNJEZNI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_SNJEZNI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_SONOMA_18MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_SONOMA_18MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_HRAST_SONOMA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_HRAST_SONOMA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_IVORY_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_IVORY_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_IVORY_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_IVORY_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_JASEN_COIMBRA_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_JASEN_COIMBRA_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_JASEN_COIMBRA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_JASEN_COIMBRA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_JAVOR_MURNAU_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_JAVOR_MURNAU_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_JAVOR_MURNAU_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_JAVOR_MURNAU_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_JELA_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_JELA_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_JELA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_JELA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_LAVARE_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_LAVARE_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_LAVARE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_LAVARE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_LEVI_18MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_LEVI_18MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_LEVI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_LEVI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_MAHAGONIJ_SAPELI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_MAHAGONIJ_SAPELI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_MAHAGONIJ_SAPELI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_MAHAGONIJ_SAPELI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_METALIC_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_METALIC_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_METALIC_GT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_METALIC_GT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_METALIC_GT_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_METALIC_GT_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_METALIC_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_METALIC_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_MONTE_BOR_18MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_MONTE_BOR_18MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_MONTE_BOR_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_MONTE_BOR_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_MOSS_GREEN_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_MOSS_GREEN_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_MOSS_GREEN_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_MOSS_GREEN_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_OKSID_TAMNO_SMEDJI_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_OKSID_TAMNO_SMEDJI_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_OKSID_TAMNO_SMEDJI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_OKSID_TAMNO_SMEDJI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_OKSID_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_OKSID_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_ORAH_SICILIJA_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_ORAH_SICILIJA_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_ORAH_SICILIJA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_ORAH_SICILIJA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_PATINA_BRONZE_18MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_PATINA_BRONZE_18MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_PATINA_BRONZE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_PATINA_BRONZE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_PETROL_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_PETROL_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_PETROL_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_PETROL_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_PIETRA_GRAY_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_PIETRA_GRAY_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_PIETRA_GREY_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_PIETRA_GREY_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_PRADO_AGATE_GRAY_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_PRADO_AGATE_GRAY_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_PRADO_AGATE_GREY_18MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_PRADO_AGATE_GREY_18MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_PRADO_ALU_GRAY_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_PRADO_ALU_GRAY_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_PRADO_ALU_GREY_18MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_PRADO_ALU_GREY_18MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_RUSTI_IRON_OCEAN_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_RUSTI_IRON_OCEAN_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_RUSTY_IRON_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_RUSTY_IRON_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_RUSTY_IRON_OCEAN_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_RUSTY_IRON_OCEAN_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_RUSTY_IRON_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_RUSTY_IRON_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_SALOON_18MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_SALOON_18MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_SALOON_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_SALOON_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_SALZBURG_FRESH_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_SALZBURG_FRESH_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_SALZBURG_MODERN_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_SALZBURG_MODERN_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_SIVA_SVIJETLA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_SIVA_SVIJETLA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_SIVI_SVIJETLI_18MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_SIVI_SVIJETLI_18MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_SIVI_TAMNI_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_SIVI_TAMNI_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_SIVI_TAMNI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_SIVI_TAMNI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_SLONOVA_KOST_18MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_SLONOVA_KOST_18MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_SLOVOVA_KOST_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_SLOVOVA_KOST_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_STORM_GRAY_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_STORM_GRAY_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_STORM_GREY_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_STORM_GREY_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_SUNSET_ORANGE_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_SUNSET_ORANGE_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_SUNSET_ORANGE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_SUNSET_ORANGE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_TAUPE_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_TAUPE_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_TAUPE_GOD() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_TAUPE_GOD", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_TAUPE_GOD_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_TAUPE_GOD_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_TAUPE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_TAUPE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_TEKSTIL_ATLAS_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_TEKSTIL_ATLAS_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_TEKSTIL_ATLAS_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_TEKSTIL_ATLAS_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_TEKSTIL_GRAFIT_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_TEKSTIL_GRAFIT_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_TEKSTIL_GRAFIT_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_TEKSTIL_GRAFIT_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_TERRE_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_TERRE_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_TERRE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_TERRE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_TIKOVINA_MAKALO_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_TIKOVINA_MAKALO_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_TIKOVINA_MAKALO_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_TIKOVINA_MAKALO_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_TITAN_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_TITAN_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_TITAN_ANTRACIT_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_TITAN_ANTRACIT_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_TITAN_ANTRACIT_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_TITAN_ANTRACIT_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_TITAN_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_TITAN_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_TRESNJA_ACCO_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_TRESNJA_ACCO_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_TRESNJA_ACCO_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_TRESNJA_ACCO_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_VERDE_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_VERDE_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_VERDE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_VERDE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_WENGE_GONDOU_19MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_WENGE_GONDOU_19MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IV_WENGE_GONDOU_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IV_WENGE_GONDOU_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property KREVET21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KREVET21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property KRIVA_SARKA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KRIVA_SARKA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LAGER() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LAGER", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LAJSNA_ZA_RADNU_PLOCU_ALUMAT_TROKUT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LAJSNA_ZA_RADNU_PLOCU_ALUMAT_TROKUT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LAJSNA_ZA_RADNU_PLOCU_PRAVOKUTNA_AL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LAJSNA_ZA_RADNU_PLOCU_PRAVOKUTNA_AL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LOGO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LOGO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LOGO2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LOGO2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property MB_118_300_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MB_118_300_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property MB_150_300_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MB_150_300_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property MB_54_500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MB_54_500", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property MB_54_500_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MB_54_500_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property MB_86_300_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MB_86_300_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property MET_SPOJNICA_170_BLUM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MET_SPOJNICA_170_BLUM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property MET_SPOJNICA_45_BLUM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MET_SPOJNICA_45_BLUM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property MET_SPOJNICA_KRIVA_BLUM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MET_SPOJNICA_KRIVA_BLUM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property MET_SPOJNICA_POLUKRIVA_BLUM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MET_SPOJNICA_POLUKRIVA_BLUM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property MET_SPOJNICA_RAVNA_BLUM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MET_SPOJNICA_RAVNA_BLUM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property MET_SPOJNICA_SLJEPA_BLUM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MET_SPOJNICA_SLJEPA_BLUM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property MET_SPOJNICA_SLJEPA_BLUMOTION() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MET_SPOJNICA_SLJEPA_BLUMOTION", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property MET_SPOJNICA_ZGLOBNA_BLUM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MET_SPOJNICA_ZGLOBNA_BLUM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property METABOX_118() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("METABOX_118", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property METABOX_150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("METABOX_150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property METABOX_54() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("METABOX_54", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property METABOX_86() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("METABOX_86", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property METABOX_FDS_118x300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("METABOX_FDS_118x300", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property METABOX_FDS_54x500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("METABOX_FDS_54x500", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property METALNA_KOŠARA_150_S_USPORIVACEM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("METALNA_KOŠARA_150_S_USPORIVACEM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property METALNA_KOŠARA_300MM_1910_2110_USPO_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("METALNA_KOŠARA_300MM_1910_2110_USPO_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property MULTICORNER_100MM_AL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MULTICORNER_100MM_AL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property NOSAC_DONJ_ELEM__KOMPLET() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NOSAC_DONJ_ELEM__KOMPLET", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property NOSAC_GOR_ELEM____KUTNIK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NOSAC_GOR_ELEM____KUTNIK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property NOSAC_GOR_ELEM____POKLOPAC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NOSAC_GOR_ELEM____POKLOPAC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property NOSAC_GOR_ELEMENATA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NOSAC_GOR_ELEMENATA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property OBICNA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OBICNA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property OKOV_ZA_SPOJ_RADNIH_PLOCA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OKOV_ZA_SPOJ_RADNIH_PLOCA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property OKOV2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OKOV2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property OVJESNA_ŠINA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OVJESNA_ŠINA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PARALELNA_SARKA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PARALELNA_SARKA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PODLOŠKA_BLUM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PODLOŠKA_BLUM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PODLOŠKA_BLUM_EUROVIJAK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PODLOŠKA_BLUM_EUROVIJAK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PODLOŠKA_SLJEPA_ZGLOBNA_BLUM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PODLOŠKA_SLJEPA_ZGLOBNA_BLUM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property POLA_ILI_CIJELA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("POLA_ILI_CIJELA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property POLUKRIVA_SARKA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("POLUKRIVA_SARKA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PRIHVAT_ZA_PVC_NOGU() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PRIHVAT_ZA_PVC_NOGU", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PUSH_OPEN_TITUS_OKOV_ZA_VRATA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PUSH_OPEN_TITUS_OKOV_ZA_VRATA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PVC_BIJELI_MAT_VSM_01_18MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PVC_BIJELI_MAT_VSM_01_18MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PVC_CRNI_SJAJ_VHG_02_18MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PVC_CRNI_SJAJ_VHG_02_18MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PVC_GALAXY_ANTRACIT_VHG_12_18MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PVC_GALAXY_ANTRACIT_VHG_12_18MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PVC_GALAXY_ANTRACIT_VHG12_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PVC_GALAXY_ANTRACIT_VHG12_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PVC_GALAXY_BIJELA_VHG_10_18MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PVC_GALAXY_BIJELA_VHG_10_18MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PVC_GALAXY_KREM_VHG_11_18MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PVC_GALAXY_KREM_VHG_11_18MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PVC_GALAXY_KREM_VHG11_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PVC_GALAXY_KREM_VHG11_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PVC_KAPA_ZA_EKSCENTAR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PVC_KAPA_ZA_EKSCENTAR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PVC_KASMIR_SJAJ__VHG_06_18MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PVC_KASMIR_SJAJ__VHG_06_18MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PVC_KASMIR_SJAJ__VHG6_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PVC_KASMIR_SJAJ__VHG6_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PVC_NOGA_100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PVC_NOGA_100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PVC_STONE_GREY_VSM_05_18MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PVC_STONE_GREY_VSM_05_18MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PVC_STONE_GREY_VSM5_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PVC_STONE_GREY_VSM5_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PVC_STORM_GREY_VSM_04_18MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PVC_STORM_GREY_VSM_04_18MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PVC_STORM_GREY_VSM4_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PVC_STORM_GREY_VSM4_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PVC_TIPLA_10_MM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PVC_TIPLA_10_MM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__ALPSKI_HRAST() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__ALPSKI_HRAST", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__ANTRACIT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__ANTRACIT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__ARABESCATO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__ARABESCATO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__ARCTIS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__ARCTIS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__ARDESIA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__ARDESIA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__ATLANTIC_STONE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__ATLANTIC_STONE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__ATLANTIC_STONE_STEEL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__ATLANTIC_STONE_STEEL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__BETON_ART() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__BETON_ART", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__BETON_ART_OPAL_GREY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__BETON_ART_OPAL_GREY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__BETON_ART_PEARL_GREY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__BETON_ART_PEARL_GREY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__BIJELA_MAT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__BIJELA_MAT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__BLACK_SKY_DARK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__BLACK_SKY_DARK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__BLACK_SKY_LIGHT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__BLACK_SKY_LIGHT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__BOR_ARIZONA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__BOR_ARIZONA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__BOR_LARAMIE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__BOR_LARAMIE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__CASABLANCA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__CASABLANCA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__CHEPE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__CHEPE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__CONCRETE_ANTHRACITE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__CONCRETE_ANTHRACITE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__CORTENSTEEL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__CORTENSTEEL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__HEMLOCK_LAVA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__HEMLOCK_LAVA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__HRAST_ANTIQUE_EXPRESSIVE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__HRAST_ANTIQUE_EXPRESSIVE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__HRAST_CHALET() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__HRAST_CHALET", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__HRAST_ENDGRAIN_CLASSIC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__HRAST_ENDGRAIN_CLASSIC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__HRAST_ENDGRAIN_COGNAC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__HRAST_ENDGRAIN_COGNAC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__HRAST_ENDGRAIN_RAW() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__HRAST_ENDGRAIN_RAW", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__HRAST_EVOKE_CLASSIC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__HRAST_EVOKE_CLASSIC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__HRAST_EVOKE_SUNSET() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__HRAST_EVOKE_SUNSET", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__HRAST_NATUR_SVIJETLI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__HRAST_NATUR_SVIJETLI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__HRAST_ROOSEVELT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__HRAST_ROOSEVELT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__HRAST_SANREMO_PJESCANI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__HRAST_SANREMO_PJESCANI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__HRAST_SONOMA_SVIJETLI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__HRAST_SONOMA_SVIJETLI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__LACANO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__LACANO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__MOCCA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__MOCCA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__NERO_ASSOLUTO_SCOTTISH() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__NERO_ASSOLUTO_SCOTTISH", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__OKSID() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__OKSID", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__OKSID_TAMNO_SMEDJI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__OKSID_TAMNO_SMEDJI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__OLDSTONE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__OLDSTONE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__ORAH_ALMOND_EXPRESSIVE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__ORAH_ALMOND_EXPRESSIVE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__ORAH_BUTCHERBLOCK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__ORAH_BUTCHERBLOCK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__PIETRA_GREY_MAT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__PIETRA_GREY_MAT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__PRIRODNI_KAMEN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__PRIRODNI_KAMEN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__RAVENA_SIVA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__RAVENA_SIVA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__RUSTY_IRON() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__RUSTY_IRON", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__RUSTY_IRON_OCEAN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__RUSTY_IRON_OCEAN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__SAHARA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__SAHARA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__STEEL_GREY_COFFEE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__STEEL_GREY_COFFEE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__STEEL_GREY_OCEAN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__STEEL_GREY_OCEAN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__TABACCO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__TABACCO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__TIBUR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__TIBUR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__TITAN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__TITAN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R__P__WENGE_GONDOU() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R__P__WENGE_GONDOU", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P__HRAST_MOCVARNI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P__HRAST_MOCVARNI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_ALPSLI_HRAST() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_ALPSLI_HRAST", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_ANTRACIT_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_ANTRACIT_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_ARABESCATO_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_ARABESCATO_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_ARCTIS_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_ARCTIS_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_ARDESIA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_ARDESIA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_ATLANTIC_STONE_STEEL_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_ATLANTIC_STONE_STEEL_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_ATLANTIC_STONE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_ATLANTIC_STONE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_BETON_ART_OPAL_GRAY_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_BETON_ART_OPAL_GRAY_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_BETON_ART_PEARL_GRAY_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_BETON_ART_PEARL_GRAY_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_BETON_ART_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_BETON_ART_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_BLACK_SKY_DARK_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_BLACK_SKY_DARK_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_BLACK_SKY_LIGHT_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_BLACK_SKY_LIGHT_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_BOR_ARIZONA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_BOR_ARIZONA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_BOR_LARAMIE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_BOR_LARAMIE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_CASBLANCA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_CASBLANCA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_CHEPE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_CHEPE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_CONCRETE_ANTHRACITE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_CONCRETE_ANTHRACITE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_CORTENSTEEL_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_CORTENSTEEL_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_EVOKE_CLASSIC_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_EVOKE_CLASSIC_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_HEMLOCK_LAVA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_HEMLOCK_LAVA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_HRAST_ANTIQUE_EXPRESSIVE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_HRAST_ANTIQUE_EXPRESSIVE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_HRAST_CHALET_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_HRAST_CHALET_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_HRAST_ENDGRAIN_CLASSIC_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_HRAST_ENDGRAIN_CLASSIC_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_HRAST_ENDGRAIN_COGNAC_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_HRAST_ENDGRAIN_COGNAC_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_HRAST_ENDGRAIN_RAW_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_HRAST_ENDGRAIN_RAW_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_HRAST_EVOKE_SUNSET_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_HRAST_EVOKE_SUNSET_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_HRAST_MOCVARNI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_HRAST_MOCVARNI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_HRAST_NATUR_SVIJETLI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_HRAST_NATUR_SVIJETLI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_HRAST_ROOSEVELT_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_HRAST_ROOSEVELT_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_HRAST_SANREMO_PJESCANI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_HRAST_SANREMO_PJESCANI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_HRAST_SONOMA_SVIJETLI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_HRAST_SONOMA_SVIJETLI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_LACANO_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_LACANO_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_MOCCA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_MOCCA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_NERO_ASSOLUTO_SCOTTISH_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_NERO_ASSOLUTO_SCOTTISH_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_OKSID() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_OKSID", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_OKSIT_TAMNO_SMEDJI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_OKSIT_TAMNO_SMEDJI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_OLDSTONE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_OLDSTONE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_ORAH_ALMOND_EXPRESSIVE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_ORAH_ALMOND_EXPRESSIVE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_ORAH_BUTCHERBLOCK_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_ORAH_BUTCHERBLOCK_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_PIETRA_GRAY_MAT_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_PIETRA_GRAY_MAT_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_PRIRODNI_KAMEN_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_PRIRODNI_KAMEN_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_RAVENA_SIVA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_RAVENA_SIVA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_RUSTY_IRON_OCEAN_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_RUSTY_IRON_OCEAN_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_RUSTY_IRON_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_RUSTY_IRON_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_SAHARA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_SAHARA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_STEEL_GREY_COFFEE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_STEEL_GREY_COFFEE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_STEEL_GREY_OCEAN_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_STEEL_GREY_OCEAN_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_TABACCO_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_TABACCO_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_TIBUR_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_TIBUR_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_TITAN_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_TITAN_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property R_P_WENGE_GONDOU_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R_P_WENGE_GONDOU_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property RAVNA_SARKA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RAVNA_SARKA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property RP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property RP_LAGER() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RP_LAGER", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property RP_NARUDZBA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RP_NARUDZBA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property RUCKICA_C_401_40_2750_MCRE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RUCKICA_C_401_40_2750_MCRE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property RUCKICA_J_345_182_750_MCRE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RUCKICA_J_345_182_750_MCRE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SMARTSLIDE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SMARTSLIDE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SMARTSLIDE_OKOV() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SMARTSLIDE_OKOV", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SOKLA_4000x100_MM_MAT_AL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SOKLA_4000x100_MM_MAT_AL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property TANDEMBOX_BLUM_ANTARO_C_400MM___KOMPLET() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TANDEMBOX_BLUM_ANTARO_C_400MM___KOMPLET", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property TANDEMBOX_BLUM_ANTARO_M_400MM___KOMPLET() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TANDEMBOX_BLUM_ANTARO_M_400MM___KOMPLET", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property TIP_ON_NOSAC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TIP_ON_NOSAC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property TIP_ON_ULOŽAK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TIP_ON_ULOŽAK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property TRECINE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TRECINE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property USPORIVAC_BLUM_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("USPORIVAC_BLUM_0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property USPORIVAC_BLUM_170() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("USPORIVAC_BLUM_170", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property USPORIVAC_BLUM_18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("USPORIVAC_BLUM_18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property USPORIVAC_BLUM_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("USPORIVAC_BLUM_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property VA_101_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VA_101_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property VA_102_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VA_102_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property VA_103_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VA_103_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property VA_104_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VA_104_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property VA_105_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VA_105_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property VA_106_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VA_106_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property VA_109_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VA_109_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property VA_110_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VA_110_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property VIJAK_3_5x17_SPAX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VIJAK_3_5x17_SPAX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property VIJAK_KONFIRMAT_6_3x50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VIJAK_KONFIRMAT_6_3x50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property VIJAK_SPOJNI_PUŠKICA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VIJAK_SPOJNI_PUŠKICA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property VIJAK_ZA_EKSCENTAR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VIJAK_ZA_EKSCENTAR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property VIJAK_ZA_EKSCENTAR_DUPLI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VIJAK_ZA_EKSCENTAR_DUPLI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property VODILICA_FDS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VODILICA_FDS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property VODILICA_LADICA_250() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VODILICA_LADICA_250", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property VODILICA_SMART_SLIDE_250() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VODILICA_SMART_SLIDE_250", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property VODILICE_POCETNA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VODILICE_POCETNA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ZAVRŠETAK_ZA_ALU__VEZNIK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ZAVRŠETAK_ZA_ALU__VEZNIK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ZAVRŠETAK_ZA_PRAV__LAJSNU_SIVI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ZAVRŠETAK_ZA_PRAV__LAJSNU_SIVI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ZAVRŠETAK_ZA_TROKUT_LAJSNU_SIVI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ZAVRŠETAK_ZA_TROKUT_LAJSNU_SIVI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
