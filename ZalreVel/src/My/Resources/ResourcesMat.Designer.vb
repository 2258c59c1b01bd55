Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class ResourcesMAT
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        Friend Sub New()
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ZalreVel.ResourcesMAT", GetType(ResourcesMAT).Assembly)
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
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Almandite__Red_Violet_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Almandite__Red_Violet_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Amethyst() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Amethyst", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Andradite__Black_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Andradite__Black_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Andradite__Brown_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Andradite__Brown_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Andradite__Yellow_Brown_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Andradite__Yellow_Brown_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Aquamarine() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Aquamarine", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Aventurine() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Aventurine", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Blue_Aventurine() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Blue_Aventurine", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Chalcedony() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Chalcedony", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Chrysoberyl() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Chrysoberyl", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Chrysoberyl__Brownish_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Chrysoberyl__Brownish_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Chrysoberyl__Green_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Chrysoberyl__Green_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Chrysoberyl__Red_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Chrysoberyl__Red_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Chrysoberyl__Yellow_Green_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Chrysoberyl__Yellow_Green_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Chrysoprase() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Chrysoprase", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Citrine__Gold_Brown_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Citrine__Gold_Brown_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Citrine__Yellow_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Citrine__Yellow_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Diamond() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Diamond", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Emerald() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Emerald", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Emerald__Yellow_Green_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Emerald__Yellow_Green_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Grossularite__Brown_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Grossularite__Brown_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Grossularite__Green_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Grossularite__Green_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Grossularite__Yellow_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Grossularite__Yellow_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Hiddenite__Emerald_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Hiddenite__Emerald_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Hiddenite__Green_Yellow_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Hiddenite__Green_Yellow_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Hiddenite__Yellow_Green_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Hiddenite__Yellow_Green_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Kunzite__Light_Violet_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Kunzite__Light_Violet_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Kunzite__Pink_Violet_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Kunzite__Pink_Violet_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Prasiolite() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Prasiolite", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Precious_Beryl() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Precious_Beryl", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Precious_Beryl__Pink__() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Precious_Beryl__Pink__", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Precious_Beryl__Yellow_Green_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Precious_Beryl__Yellow_Green_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Pyrope__Orange_Red_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Pyrope__Orange_Red_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Pyrope__Red_Brown_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Pyrope__Red_Brown_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Pyrope__Yellow_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Pyrope__Yellow_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Quartz() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Quartz", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Rose_Quartz() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Rose_Quartz", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Ruby() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Ruby", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Sapphire() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Sapphire", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Smoky_Quartz__Gray_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Smoky_Quartz__Gray_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Smoky_Quartz_Brown() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Smoky_Quartz_Brown", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Spessartite__Orange_Red_Brown_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Spessartite__Orange_Red_Brown_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Spinel() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Spinel", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Spinel__Black_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Spinel__Black_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Spinel__Blue_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Spinel__Blue_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Spinel__Brown_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Spinel__Brown_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Spinel__Green_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Spinel__Green_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Spinel__Orange_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Spinel__Orange_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Spinel__Purple_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Spinel__Purple_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Spinel__Violet_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Spinel__Violet_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Spinel__Yellow_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Spinel__Yellow_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Topaz__Blue_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Topaz__Blue_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Topaz__Light_Green_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Topaz__Light_Green_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Topaz__Orange_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Topaz__Orange_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Topaz__Pink_Red_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Topaz__Pink_Red_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Topaz__Red_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Topaz__Red_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Topaz__Red_Brown_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Topaz__Red_Brown_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Topaz__Violet_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Topaz__Violet_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Topaz__Yellow_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Topaz__Yellow_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Turmaline__Black_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Turmaline__Black_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Turmaline__Blue_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Turmaline__Blue_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Turmaline__Green_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Turmaline__Green_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Turmaline__Pink_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Turmaline__Pink_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Uvarovite() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Uvarovite", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Zircon() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Zircon", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Zircon__Blue_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Zircon__Blue_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Zircon__Brown_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Zircon__Brown_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Zircon__Green_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Zircon__Green_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Zircon__Orange_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Zircon__Orange_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Zircon__Red_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Zircon__Red_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Zircon__Violet_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Zircon__Violet_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Gems_Zircon__Yellow_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Gems_Zircon__Yellow_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Glass_Glass___Aquamarina() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Glass_Glass___Aquamarina", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Glass_Glass___Blue() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Glass_Glass___Blue", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Glass_Glass___Brown() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Glass_Glass___Brown", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Glass_Glass___Chartreuse() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Glass_Glass___Chartreuse", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Glass_Glass___Cyan() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Glass_Glass___Cyan", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Glass_Glass___Dark_Blue() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Glass_Glass___Dark_Blue", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Glass_Glass___Dark_Green() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Glass_Glass___Dark_Green", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Glass_Glass___Gold() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Glass_Glass___Gold", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Glass_Glass___Green() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Glass_Glass___Green", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Glass_Glass___Lavender() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Glass_Glass___Lavender", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Glass_Glass___Magenta() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Glass_Glass___Magenta", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Glass_Glass___Orange() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Glass_Glass___Orange", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Glass_Glass___Pink() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Glass_Glass___Pink", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Glass_Glass___Purple() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Glass_Glass___Purple", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Glass_Glass___Red() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Glass_Glass___Red", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Glass_Glass___Sea_Green() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Glass_Glass___Sea_Green", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Glass_Glass___Transparent() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Glass_Glass___Transparent", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Glass_Glass___Turquoise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Glass_Glass___Turquoise", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Glass_Glass___Violet() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Glass_Glass___Violet", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Glass_Glass___Yellow() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Glass_Glass___Yellow", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Gold_14k_Pink_Hammered() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Gold_14k_Pink_Hammered", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Gold_14k_Pink_Polish() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Gold_14k_Pink_Polish", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Gold_14k_Pink_Sand_Blast() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Gold_14k_Pink_Sand_Blast", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Gold_14k_Red_Hammered() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Gold_14k_Red_Hammered", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Gold_14k_Red_Polish() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Gold_14k_Red_Polish", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Gold_14k_Red_Sand_Blast() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Gold_14k_Red_Sand_Blast", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Gold_14k_Yellow_Hammered() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Gold_14k_Yellow_Hammered", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Gold_14k_Yellow_Polish() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Gold_14k_Yellow_Polish", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Gold_14k_Yellow_Sand_Blast() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Gold_14k_Yellow_Sand_Blast", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Gold_18k_Pink_Hammered() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Gold_18k_Pink_Hammered", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Gold_18k_Pink_Polish() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Gold_18k_Pink_Polish", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Gold_18k_Pink_Sand_Blast() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Gold_18k_Pink_Sand_Blast", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Gold_18k_Red_Hammered() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Gold_18k_Red_Hammered", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Gold_18k_Red_Polish() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Gold_18k_Red_Polish", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Gold_18k_Red_Sand_Blast() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Gold_18k_Red_Sand_Blast", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Gold_18k_Yellow_Hammered() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Gold_18k_Yellow_Hammered", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Gold_18k_Yellow_Polish() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Gold_18k_Yellow_Polish", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Gold_18k_Yellow_Sand_Blast() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Gold_18k_Yellow_Sand_Blast", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Gold_24k_Yellow_Hammered() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Gold_24k_Yellow_Hammered", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Gold_24k_Yellow_Polish() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Gold_24k_Yellow_Polish", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Gold_24k_Yellow_Sand_Blast() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Gold_24k_Yellow_Sand_Blast", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Gold_Green_Hammered() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Gold_Green_Hammered", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Gold_Green_Polish() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Gold_Green_Polish", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Gold_Green_Sand_Blast() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Gold_Green_Sand_Blast", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Platinium_Black_Hammered() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Platinium_Black_Hammered", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Platinium_Black_Polish() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Platinium_Black_Polish", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Platinium_Black_Sand_Blast() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Platinium_Black_Sand_Blast", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Silver_Hammered() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Silver_Hammered", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Silver_Polish() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Silver_Polish", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_Silver_Sand_Blast() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_Silver_Sand_Blast", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_White_Gold_Hammered() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_White_Gold_Hammered", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_White_Gold_Polish() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_White_Gold_Polish", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Metal_White_Gold_Sand_Blast() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Metal_White_Gold_Sand_Blast", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Pearl_Malachite() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Pearl_Malachite", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Pearl_Opal___White() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Pearl_Opal___White", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Pearl_Pearl___Akoya() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Pearl_Pearl___Akoya", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Pearl_Pearl___South_Seas_Black() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Pearl_Pearl___South_Seas_Black", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Pearl_Pearl___South_Seas_Black_Purple() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Pearl_Pearl___South_Seas_Black_Purple", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Pearl_Pearl___South_Seas_Golden() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Pearl_Pearl___South_Seas_Golden", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Pearl_Pearl___South_Seas_White() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Pearl_Pearl___South_Seas_White", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Pearl_Turquoise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Pearl_Turquoise", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Aquamarine___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Aquamarine___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Aquamarine___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Aquamarine___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Black___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Black___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Black___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Black___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Blue___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Blue___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Blue___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Blue___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Brown___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Brown___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Brown___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Brown___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Burnt_Umber___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Burnt_Umber___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Burnt_Umber___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Burnt_Umber___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Cadet___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Cadet___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Cadet___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Cadet___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Canary___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Canary___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Canary___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Canary___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Chartreuse___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Chartreuse___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Chartreuse___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Chartreuse___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Computer_Beige___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Computer_Beige___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Computer_Beige___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Computer_Beige___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Coral___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Coral___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Coral___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Coral___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Cyan___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Cyan___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Cyan___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Cyan___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Forest_Green___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Forest_Green___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Forest_Green___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Forest_Green___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Gold___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Gold___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Gold___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Gold___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Gray___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Gray___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Gray___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Gray___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Green___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Green___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Green___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Green___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Hot_Pink___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Hot_Pink___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Hot_Pink___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Hot_Pink___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Indian_Red___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Indian_Red___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Indian_Red___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Indian_Red___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Khaki___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Khaki___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Khaki___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Khaki___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Lime_Green___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Lime_Green___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Lime_Green___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Lime_Green___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Magenta___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Magenta___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Magenta___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Magenta___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Maroon___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Maroon___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Maroon___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Maroon___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Navy___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Navy___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Navy___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Navy___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Olive___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Olive___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Olive___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Olive___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Orange___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Orange___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Orange___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Orange___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Orchid___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Orchid___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Orchid___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Orchid___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Pale_Orange___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Pale_Orange___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Pale_Orange___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Pale_Orange___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Pink___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Pink___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Pink___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Pink___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Plum___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Plum___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Plum___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Plum___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Raw_Umber___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Raw_Umber___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Raw_Umber___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Raw_Umber___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Red_Violet___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Red_Violet___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Red_Violet___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Red_Violet___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Redish_Brown___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Redish_Brown___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Redish_Brown___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Redish_Brown___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Sand___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Sand___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Sand___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Sand___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Sea_Green___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Sea_Green___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Sea_Green___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Sea_Green___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Sienna___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Sienna___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Sienna___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Sienna___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Sky_Blue___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Sky_Blue___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Sky_Blue___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Sky_Blue___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Slate___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Slate___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Slate___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Slate___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Spring_Green___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Spring_Green___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Spring_Green___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Spring_Green___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Steel_Blue___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Steel_Blue___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Steel_Blue___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Steel_Blue___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Tan___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Tan___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Tan___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Tan___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Turquoise___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Turquoise___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Turquoise___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Turquoise___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Violet___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Violet___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Violet___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Violet___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Violet_Blue___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Violet_Blue___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Violet_Blue___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Violet_Blue___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Wheat___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Wheat___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Wheat___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Wheat___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_White___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_White___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_White___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_White___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Yellow___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Yellow___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Yellow___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Yellow___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Yellow_Green___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Yellow_Green___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Plastic_Yellow_Green___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Plastic_Yellow_Green___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Wood_Afromosia() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Wood_Afromosia", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Wood_Agba() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Wood_Agba", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Wood_Ako() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Wood_Ako", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Wood_Ayous() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Wood_Ayous", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Wood_Bosse() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Wood_Bosse", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Wood_Cork_Coarse() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Wood_Cork_Coarse", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Wood_Cork_Fine() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Wood_Cork_Fine", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Wood_Erable() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Wood_Erable", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Wood_Iroko() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Wood_Iroko", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Wood_Maple() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Wood_Maple", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Wood_Oak() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Wood_Oak", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Wood_Pine() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Wood_Pine", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Wood_Teak() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Wood_Teak", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Wood_Walnut() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Wood_Walnut", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Wood_Wood_Board_1() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Wood_Wood_Board_1", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Wood_Wood_Board_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Wood_Wood_Board_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Wood_Wood_Board_3() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Wood_Wood_Board_3", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Wood_Wood_Board_4() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Wood_Wood_Board_4", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Wood_Wood_Board_5() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Wood_Wood_Board_5", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property Material_Wood_Wood_Chips() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Material_Wood_Wood_Chips", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
    End Class
End Namespace
