Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("WinRFCalc.Resources", GetType(Resources).Assembly)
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
        Friend ReadOnly Property _3dB_Coupler() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("3dB_Coupler", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _3dB_Coupler_300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("3dB_Coupler_300", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Antenna_Parms75() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Antenna_Parms75", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ATCradar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ATCradar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ATCradar75() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ATCradar75", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BCI_cal75() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BCI-cal75", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box_Resonator_dwg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box_Resonator_dwg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box_Resonator50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box_Resonator50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box_Resonator75() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box_Resonator75", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CascadedNF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CascadedNF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CascadedNF5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CascadedNF5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CascadedNF51() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CascadedNF51", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CascadedNF7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CascadedNF7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CI_data() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CI_data", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CI_data_lbls() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CI_data_lbls", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CI_graph() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CI_graph", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CircularWG2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CircularWG2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CircularWG21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CircularWG21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CirculaWG_CO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CirculaWG_CO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CirculaWG_CO2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CirculaWG_CO2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CoaxLayout50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CoaxLayout50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Coil() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Coil", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ColToren() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ColToren", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ColToren_50pct() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ColToren_50pct", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ComplexNbrs50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ComplexNbrs50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Cyl_Resonator_dwg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Cyl_Resonator_dwg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Cyl_Resonator50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Cyl_Resonator50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Cyl_Resonator75() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Cyl_Resonator75", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FieldRegions() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FieldRegions", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Filters_A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Filters_A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Flat_Resonator_dwg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Flat_Resonator_dwg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Flat_Resonator50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Flat_Resonator50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Flat_Resonator75() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Flat_Resonator75", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Formula_Cyl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Formula_Cyl", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Formula_PCB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Formula_PCB", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Formula_RectCav() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Formula_RectCav", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Formula_Skindepth() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Formula_Skindepth", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property IM3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IM3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Interdigital() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Interdigital", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LW08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LW08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LW08_50pct() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LW08_50pct", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MatchAtt50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MatchAtt50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Matching() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Matching", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Matching75() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Matching75", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Modulator50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modulator50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Modulator60() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modulator60", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Modulator601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modulator601", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Modulator602() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modulator602", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Modulator75() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modulator75", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Modulator751() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modulator751", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property miviro_pasfoto() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("miviro_pasfoto", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Parseval() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Parseval", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PCB_Meander() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PCB_Meander", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDF_icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDF_icon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDF_icon25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDF_icon25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PIM_aircraft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PIM_aircraft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PIMprof() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PIMprof", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RCS2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RCS2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RectWG2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RectWG2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RectWG2_CO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RectWG2_CO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RectWG21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RectWG21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ResAtt_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ResAtt_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RFimm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RFimm", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RFimm_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RFimm_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Schematic_Shielding2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Schematic_Shielding2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SeaSparrow() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SeaSparrow", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SeaSparrow_50pct() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SeaSparrow_50pct", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SFDR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SFDR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TargetSimSchematic() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TargetSimSchematic", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TargetSimSchematic_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TargetSimSchematic_Small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TEM_cell() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TEM-cell", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TEM_V2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TEM_V2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TL_imp_A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TL_imp_A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TL_imp_A1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TL_imp_A1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TL_imp_B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TL_imp_B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TL_imp_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TL_imp_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Toroid() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Toroid", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property VIR_cosphi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VIR-cosphi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property VIR_cosphi_50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VIR-cosphi_50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
