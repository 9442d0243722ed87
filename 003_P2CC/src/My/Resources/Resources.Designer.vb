Imports System

Namespace My.Resources
    
    '''<summary>
    '''  Une classe de ressource fortement typée destinée, entre autres, à la consultation des chaînes localisées.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "15.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Retourne l'instance ResourceManager mise en cache utilisée par cette classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("P2CC.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Remplace la propriété CurrentUICulture du thread actuel pour toutes
        '''  les recherches de ressources à l'aide de cette classe de ressource fortement typée.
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
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _1_1_bg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1-1-bg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property back() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("back", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brick1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brick1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property concrete1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("concrete1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dirt1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dirt1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property garden1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("garden1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property info() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("info", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property item_cap_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("item_cap_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Byte[].
        '''</summary>
        Friend ReadOnly Property Leipziger_Messe() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Leipziger_Messe", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property metal1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("metal1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property P2CC_BG_blurred2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("P2CC_BG_blurred2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property P2CC_P2_logo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("P2CC_P2_logo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_16x17r_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_16x17r_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_4x4a_4_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_4x4a_4_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_4x4b_4_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_4x4b_4_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_4x4c_4_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_4x4c_4_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_4x4d_4_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_4x4d_4_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_4x4e_4_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_4x4e_4_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_4x4f_4_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_4x4f_4_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_4x4g_4_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_4x4g_4_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_4x4g_water_4_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_4x4g_water_4_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_dan4x4h_2_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_dan4x4h_2_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_dan4x4i_3_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_dan4x4i_3_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_DKumo16x10t_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_DKumo16x10t_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_hitode3x3m_5_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_hitode3x3m_5_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_manh_2_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_manh_2_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_manh_boss_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_manh_boss_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_manh7x7p_9_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_manh7x7p_9_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_manh7x7p_boss_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_manh7x7p_boss_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_manh7x7q_8_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_manh7x7q_8_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_north4x4j_1_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_north4x4j_1_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_north4x4k_1_bomb_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_north4x4k_1_bomb_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_north4x4k_1_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_north4x4k_1_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_north4x4l_1_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_north4x4l_1_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_Oashi8x9_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_Oashi8x9_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_Oashi8x9_s_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_Oashi8x9_s_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_pype10x18s_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_pype10x18s_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_pype3x4n_2_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_pype3x4n_2_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_pype4x4o_3_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_pype4x4o_3_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_spiral_1_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_spiral_1_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_vs_hitode3x3m_5_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_vs_hitode3x3m_5_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property room_vs_spiral_1_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("room_vs_spiral_1_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property snow1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("snow1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property testbg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("testbg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property testbg1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("testbg1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property testbg2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("testbg2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property texture_bti() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("texture_bti", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tile1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tile1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property toy1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("toy1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property way2_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("way2_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property way2x2_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("way2x2_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property way3_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("way3_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wayl_conc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wayl_conc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
