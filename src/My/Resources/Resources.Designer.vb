Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Public Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("WindowsApp1.Resources", GetType(Resources).Assembly)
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
        Public Property Culture() As Global.System.Globalization.CultureInfo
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
        Public ReadOnly Property _2017_03_25_15_26_59_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("2017-03-25 15_26_59-", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Akku4a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Akku4a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property AkkuMavic2transp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AkkuMavic2transp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Alldiagramm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Alldiagramm", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property BlackColor() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BlackColor", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property BlauGruenColorPunkt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BlauGruenColorPunkt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property BlauPoint() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BlauPoint", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property BleuColorPunkt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BleuColorPunkt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Datei_oeffnen3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Datei oeffnen3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property DB_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DB_klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property DIA_BalkenTrans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DIA_BalkenTrans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property DIA_EnergieTrans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DIA_EnergieTrans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Dia_Gimbal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dia_Gimbal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Dia_More() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dia_More", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Dia_More1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dia_More1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Dia_Sicht() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dia_Sicht", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property DIA_SpeedTrans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DIA_SpeedTrans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property DIA_SteuerungTrans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DIA_SteuerungTrans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property DIA_StreckeTrans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DIA_StreckeTrans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property DIAG_Energie() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DIAG_Energie", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property DIAG_Motor() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DIAG_Motor", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property DIAG_Speed() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DIAG_Speed", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property DIAG_Steuern() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DIAG_Steuern", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property DIAG_Strecke() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DIAG_Strecke", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Diagramm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Diagramm", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ErrI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ErrI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property FlugDiagramm1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FlugDiagramm1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property FlugSymbol_Neu_klein_bleu1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FlugSymbol_Neu_klein_bleu1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property FlugSymbol_Neu_klein_bleu2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FlugSymbol_Neu_klein_bleu2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property FlugSymbol_Neu_klein_bleu21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FlugSymbol_Neu_klein_bleu21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property FlugSymbol_Neu_klein21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FlugSymbol_Neu_klein21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property FlugSymbol_Neu_klein22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FlugSymbol_Neu_klein22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property FlugSymbol_Trans4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FlugSymbol_Trans4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property GelbGruenColorPunkt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GelbGruenColorPunkt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property HimmelblauColorPunkt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HimmelblauColorPunkt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Inspire4_hELL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Inspire4_hELL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Kamera_t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kamera_t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property KopterTrans2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KopterTrans2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property LilaColorPunkt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LilaColorPunkt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property LilaColorPunkt1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LilaColorPunkt1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property LilaPoint() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LilaPoint", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property LilaPoint1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LilaPoint1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property LogAnalyzerHell() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LogAnalyzerHell", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property LogAnalyzerHell2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LogAnalyzerHell2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property LogAnalyzerHell3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LogAnalyzerHell3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MagnetfeldColor() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MagnetfeldColor", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property matice_100_trans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("matice 100_trans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Matrice600_2_trans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Matrice600_2_trans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Matrice600_trans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Matrice600_trans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Mavic() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mavic", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Mavic_1_trans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mavic_1_trans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Mavic_1_trans1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mavic_1_trans1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Mavic_6_blass() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mavic_6_blass", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Mavic_6_blass1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mavic_6_blass1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Mavic_Air_2_trans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mavic Air_2_trans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Mavic_Air_trans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mavic Air_trans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Mavic_oben() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mavic oben", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Mavic_Oben_Trans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mavic Oben Trans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Mavic2Zoom_3_trans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mavic2Zoom_3_trans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Mavic2Zoom_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mavic2Zoom_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MavicTrans3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MavicTrans3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MavicTransOhneBildwinkel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MavicTransOhneBildwinkel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MavicTransOhneBildwinkel1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MavicTransOhneBildwinkel1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property New_Loop() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("New_Loop", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property New_Pause() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("New_Pause", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property New_Play() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("New_Play", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property New_Play1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("New_Play1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property New_Play2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("New_Play2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property New_PlaySchnell() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("New_PlaySchnell", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property New_PlayTurpo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("New_PlayTurpo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property New_SprungEnde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("New_SprungEnde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property New_SprungStart() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("New_SprungStart", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property New_Stop() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("New_Stop", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property NewAufstiegshöhe() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NewAufstiegshöhe", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property NewAufstiegsTaste_trans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NewAufstiegsTaste_trans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property NewFernsteuerung_trans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NewFernsteuerung_trans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property NewHelikopter_trans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NewHelikopter_trans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property NewHomePos() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NewHomePos", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property NewKompass_trans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NewKompass_trans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property NewLandingPos() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NewLandingPos", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property NewLitchi_trans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NewLitchi_trans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property NewLupe_trans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NewLupe_trans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property NewMavic2_trans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NewMavic2_trans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property NewMaxEntf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NewMaxEntf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property NewMaxHöehe() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NewMaxHöehe", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property NewMaxSpeed() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NewMaxSpeed", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property NewStartPos() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NewStartPos", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property NewZahnrad_trans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NewZahnrad_trans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property NoRCSignal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NoRCSignal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property OrangeColorPunkt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OrangeColorPunkt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property OrangePoint() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OrangePoint", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property OrangePoint1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OrangePoint1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Pfeil1blau() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pfeil1blau", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Pfeil2blau() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pfeil2blau", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Pfeil3blau() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pfeil3blau", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Pfeil3rotlinks_transp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pfeil3rotlinks_transp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Pfeil3rotrechts_transp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pfeil3rotrechts_transp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Pfeil4blau() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pfeil4blau", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Pfeile5blau() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pfeile5blau", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Pfeile6blau() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pfeile6blau", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Pfeile7blau() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pfeile7blau", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Pfeile8blau() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pfeile8blau", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Phantom_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Phantom 4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Phantom_4_HELL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Phantom 4_HELL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Phantom_Bild_knips() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Phantom Bild knips", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Phantom_BildoderKamera() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Phantom BildoderKamera", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Phantom2Serie_HELL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Phantom2Serie_HELL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Phantom3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Phantom3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property PhantomMitBild() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PhantomMitBild", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property PhantomMitFilm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PhantomMitFilm", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property PhantomVorwätspfeil() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PhantomVorwätspfeil", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property PinkColorPunkt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PinkColorPunkt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property plast01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plast01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property RCGruen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RCGruen", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property RotColorPunkt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RotColorPunkt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Satellitenrdiagramm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Satellitenrdiagramm", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Spannung_klein_rot() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Spannung klein_rot", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Spark2_HELL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Spark2_HELL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Suche_S() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Suche_S", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Suche_T() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Suche_T", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Temp_2t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Temp_2t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Temperatur2grau() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Temperatur2grau", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Temperaturdiagramm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Temperaturdiagramm", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Tuer_Trans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tuer_Trans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Tuer_Trans_transp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tuer_Trans_transp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property TürkisPoint() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TürkisPoint", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property TürkisPoint1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TürkisPoint1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property WeissPoint() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WeissPoint", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property WeissPoint1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WeissPoint1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Weltkugel_trans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Weltkugel_trans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Werkzeug() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Werkzeug", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property WIN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WIN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ZellspannungColor() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ZellspannungColor", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
