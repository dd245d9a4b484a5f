Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("MusiBraille.Resources", GetType(Resources).Assembly)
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
        Friend ReadOnly Property A_agogic_accent() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A_agogic_accent", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property A_fermata() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A_fermata", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property A_fermata_2_notes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A_fermata_2_notes", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property A_fermata_barre_mesure() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A_fermata_barre_mesure", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property A_fermata_carre() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A_fermata_carre", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property A_fermata_tente() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A_fermata_tente", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property A_fleche_droite() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A_fleche_droite", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property A_Fleche_gauche() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A_Fleche_gauche", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property A_fleche_haute() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A_fleche_haute", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property A_mezzo_staccato() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A_mezzo_staccato", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property A_poire() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A_poire", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property A_staccato() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A_staccato", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property A_virgule() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A_virgule", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property Aide() As String
            Get
                Return ResourceManager.GetString("Aide", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property barreDebutReprise() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("barreDebutReprise", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BarreFinMorceau() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BarreFinMorceau", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BarreFinReprise() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BarreFinReprise", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BarreFinSection() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BarreFinSection", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property becarre() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("becarre", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bemol() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bemol", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property blanche() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("blanche", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property C_Clef_Fa() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C_Clef_Fa", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property C_Clef_Fa_3Ligne() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C_Clef_Fa_3Ligne", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property C_Clef_Sol() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C_Clef_Sol", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property C_Clef_Sol_1ligne() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C_Clef_Sol_1ligne", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property C_Clef_Sol_8inf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C_Clef_Sol_8inf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property C_Clef_Sol_8sup() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C_Clef_Sol_8sup", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property C_Clef_Ut() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C_Clef_Ut", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property C_Clef_Ut_1ligne() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C_Clef_Ut_1ligne", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property crescendo_debut() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("crescendo_debut", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property croche() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("croche", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property decrescendo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("decrescendo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property demiPause() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("demiPause", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property demiSoupir() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("demiSoupir", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property diese() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("diese", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property doubleBemol() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("doubleBemol", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property doubleDiese() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("doubleDiese", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property doublePoint() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("doublePoint", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property f() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("f", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ff() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ff", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Ks_1bemol() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ks_1bemol", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Ks_1diese() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ks_1diese", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Ks_2bemols() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ks_2bemols", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Ks_2dieses() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ks_2dieses", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Ks_3bemols() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ks_3bemols", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Ks_3dieses() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ks_3dieses", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Ks_4bemols() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ks_4bemols", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Ks_4dieses() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ks_4dieses", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property L_long_slur_from_part_to_part() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("L_long_slur_from_part_to_part", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property L_overlaping_long_slur() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("L_overlaping_long_slur", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property L_simple_long_slur() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("L_simple_long_slur", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property L_simple_slur() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("L_simple_slur", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property L_slur_from_part_to_part() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("L_slur_from_part_to_part", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property L_slur_from_staff_to_staff() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("L_slur_from_staff_to_staff", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property liaison_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("liaison_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property liaison_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("liaison_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property liaison_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("liaison_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property N_blanche() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N_blanche", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property N_croche() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N_croche", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property N_double_croche() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N_double_croche", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property N_noire() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N_noire", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property N_quadruple_croche() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N_quadruple_croche", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property N_quintuple_croche() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N_quintuple_croche", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property N_ronde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N_ronde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property N_triple_croche() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N_triple_croche", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property noire() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("noire", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property O_Appogiature_courte() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("O_Appogiature_courte", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property O_Appogiature_longue() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("O_Appogiature_longue", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property O_mordant() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("O_mordant", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property O_mordant_inf_bemol() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("O_mordant_inf_bemol", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property O_mordant_inf_diese() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("O_mordant_inf_diese", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property O_mordant_inf_long() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("O_mordant_inf_long", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property O_mordant_inferieur() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("O_mordant_inferieur", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property O_mordant_long() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("O_mordant_long", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property O_mordant_sup_bemol() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("O_mordant_sup_bemol", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property O_mordant_sup_diese() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("O_mordant_sup_diese", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property O_trille() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("O_trille", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property O_trille_bemol() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("O_trille_bemol", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property O_trille_diese() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("O_trille_diese", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property O_turn_dessus_ou_dessous() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("O_turn_dessus_ou_dessous", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property O_turn_deux_notes_alterees() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("O_turn_deux_notes_alterees", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property O_turn_entre_deux_notes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("O_turn_entre_deux_notes", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property O_turn_inverse() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("O_turn_inverse", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property O_turn_inverse_dessus_ou_dessous() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("O_turn_inverse_dessus_ou_dessous", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property O_turn_note_inf_bemol() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("O_turn_note_inf_bemol", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property O_turn_note_inf_dieze() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("O_turn_note_inf_dieze", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property O_turn_note_sup_bemol() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("O_turn_note_sup_bemol", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property O_turn_note_sup_dieze() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("O_turn_note_sup_dieze", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Org_Change_pied() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Org_Change_pied", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Org_Croisement_behind() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Org_Croisement_behind", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Org_croisement_devant() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Org_croisement_devant", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Org_left_heel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Org_left_heel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Org_left_toe() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Org_left_toe", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Org_right_heel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Org_right_heel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Org_right_toe() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Org_right_toe", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Pause() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pause", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Point() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Point", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Q_blanche() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Q_blanche", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Q_croche() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Q_croche", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Q_double_cr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Q_double_cr", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Q_noire() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Q_noire", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Q_ronde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Q_ronde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Q_triple_cr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Q_triple_cr", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RepetitionPartielle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RepetitionPartielle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property repetitionTotale() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("repetitionTotale", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ronde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ronde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rp_coda() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rp_coda", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rp_da_capo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rp_da_capo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rp_Dal_Segno() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rp_Dal_Segno", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rp_debut_reprise() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rp_debut_reprise", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rp_End() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rp_End", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rp_fin_reprise() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rp_fin_reprise", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rp_prima_volta() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rp_prima_volta", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rp_seconda_volta() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rp_seconda_volta", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rp_Segno() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rp_Segno", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property S_128th() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S_128th", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property S_16th() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S_16th", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property S_32th() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S_32th", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property S_64th() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S_64th", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property S_demiPause() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S_demiPause", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property S_demiSoupir() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S_demiSoupir", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property S_Pause() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S_Pause", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property S_Soupir() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S_Soupir", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property soupir() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("soupir", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tremolo_128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tremolo_128", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tremolo_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tremolo_16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tremolo_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tremolo_32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tremolo_64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tremolo_64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tremolo_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tremolo_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property triolet() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("triolet", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TS12_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TS12_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TS2_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TS2_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TS3_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TS3_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TS3_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TS3_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TS4_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TS4_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TS6_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TS6_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TS6_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TS6_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TS9_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TS9_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TSC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TSC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TSCbarre() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TSCbarre", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
