Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("SETUP.Resources", GetType(Resources).Assembly)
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
        Friend ReadOnly Property F1_2014() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F1_2014", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gif() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gif", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GTA_v() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GTA_v", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property installshield_78032() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("installshield_78032", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property installshield_maly_language() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("installshield_maly_language", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property installshield_professional_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("installshield-professional-3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading70() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading70", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property normal_folder() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("normal_folder", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property okl_coh2_dlc_cover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("okl_coh2_dlc_cover", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PES_2019__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PES_2019__Copy_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Skull___Bones__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Skull___Bones__Copy_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property The_Gardens_Between__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("The Gardens Between (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property The_Golf_Club_2019__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("The Golf Club 2019 (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property The_Last_of_Us__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("The Last of Us (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property The_Last_of_Us_Part_II__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("The Last of Us Part II (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property The_Legend_of_Zelda_Breath_of_the_Wild__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("The Legend of Zelda Breath of the Wild (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property The_Long_Dark__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("The Long Dark (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property The_Missing__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("The Missing (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property The_Red_Strings_Club__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("The Red Strings Club (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property The_Settlers__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("The Settlers (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property The_Sims__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("The Sims (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property the_sims_2__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("the sims 2 (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property The_Sims_3__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("The Sims 3 (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property The_Sims_4__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("The Sims 4 (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property The_Sims_Średniowiecze__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("The Sims Średniowiecze (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property The_Walking_Dead___The_Final_Season_Episode_2__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("The Walking Dead - The Final Season Episode 2 (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property The_Walking_Dead_The_Final_Season_Episode_1__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("The Walking Dead The Final Season Episode 1 (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Thea_2_The_Shattering__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Thea 2 The Shattering (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Thief_Simulator__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Thief Simulator (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property This_War_of_Mine__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("This War of Mine (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Thronebreaker_The_Witcher_Tales__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Thronebreaker The Witcher Tales (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Tom_Clancy_s_Ghost_Recon_Breakpoint__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tom Clancy's Ghost Recon Breakpoint (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Tom_Clancy_s_Ghost_Recon_Wildlands__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tom Clancy's Ghost Recon Wildlands (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Tom_Clancy_s_Rainbow_Six_Siege__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tom Clancy's Rainbow Six Siege (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Tom_Clancy_s_Splinter_Cell_Blacklist__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tom Clancy's Splinter Cell Blacklist (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Tom_Clancy_s_the_Division_2__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tom Clancy's the Division 2 (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Tomb_Raider__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tomb Raider (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Tony_Hawk_s_American_Wasteland__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tony Hawk's American Wasteland (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Tony_Hawk_s_Pro_Skater_3__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tony Hawk's Pro Skater 3 (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Tony_Hawk_s_Pro_Skater_4__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tony Hawk's Pro Skater 4 (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Total_War_Attila__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Total War Attila (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Total_War_Rome_II__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Total War Rome II (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Total_War_Saga_Thrones_Of_Britannia__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Total War Saga Thrones Of Britannia (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Total_War_SHOGUN_2__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Total War SHOGUN 2 (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Total_War_Three_Kingdoms__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Total War Three Kingdoms (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Total_War_Warhammer__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Total War Warhammer (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Total_War_Warhammer_II__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Total War Warhammer II (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Tropico_6__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tropico 6 (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Twierdza_Krzyżowiec__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Twierdza Krzyżowiec (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Twierdza_Krzyżowiec_HD__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Twierdza Krzyżowiec HD (Copy)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
