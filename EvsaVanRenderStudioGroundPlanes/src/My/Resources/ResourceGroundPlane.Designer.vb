Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class ResourceGroundPlane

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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("EvsaVanRenderStudioGroundPlanes.ResourceGroundPlane", GetType(ResourceGroundPlane).Assembly)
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

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Arquitecture_Concrete_01() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Arquitecture_Concrete_01", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Arquitecture_Concrete_02() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Arquitecture_Concrete_02", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Arquitecture_Concrete_03() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Arquitecture_Concrete_03", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Arquitecture_Concrete_04() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Arquitecture_Concrete_04", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Arquitecture_Concrete_05() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Arquitecture_Concrete_05", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Arquitecture_Concrete_06() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Arquitecture_Concrete_06", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Arquitecture_Concrete_07() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Arquitecture_Concrete_07", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Arquitecture_Glass_Brick() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Arquitecture_Glass_Brick", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Arquitecture_Grass() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Arquitecture_Grass", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Arquitecture_Gravel_Black() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Arquitecture_Gravel_Black", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Arquitecture_Old_Diamond_Plate() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Arquitecture_Old_Diamond_Plate", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Arquitecture_Steel_Galvanized() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Arquitecture_Steel_Galvanized", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Arquitecture_Stone_01() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Arquitecture_Stone_01", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Arquitecture_Tile_01() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Arquitecture_Tile_01", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Arquitecture_Tile_02() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Arquitecture_Tile_02", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Fabrics_Sack() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Fabrics_Sack", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Marble_Marble_01() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Marble_Marble_01", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Marble_Marble_02() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Marble_Marble_02", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Marble_Marble_Chess() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Marble_Marble_Chess", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Metals_Aluminum() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Metals_Aluminum", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Metals_Brass() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Metals_Brass", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Metals_Bronze() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Metals_Bronze", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Metals_Copper() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Metals_Copper", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Metals_Lead() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Metals_Lead", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Metals_Metal_Plate() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Metals_Metal_Plate", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Metals_Scratched_Grey() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Metals_Scratched_Grey", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Metals_Silver() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Metals_Silver", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Metals_Stainless() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Metals_Stainless", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Metals_Steel() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Metals_Steel", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Metals_Zinc() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Metals_Zinc", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Aquamarine___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Aquamarine___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Aquamarine___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Aquamarine___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Black___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Black___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Black___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Black___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Blue___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Blue___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Blue___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Blue___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Brown___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Brown___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Brown___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Brown___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Burnt_Umber___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Burnt_Umber___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Burnt_Umber___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Burnt_Umber___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Cadet___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Cadet___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Cadet___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Cadet___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Canary___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Canary___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Canary___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Canary___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Chartreuse___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Chartreuse___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Chartreuse___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Chartreuse___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Computer_Beige___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Computer_Beige___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Computer_Beige___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Computer_Beige___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Coral___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Coral___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Coral___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Coral___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Cyan___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Cyan___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Cyan___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Cyan___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Forest_Green___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Forest_Green___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Forest_Green___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Forest_Green___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Gold___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Gold___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Gold___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Gold___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Gray___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Gray___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Gray___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Gray___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Green___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Green___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Green___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Green___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Hot_Pink___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Hot_Pink___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Hot_Pink___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Hot_Pink___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Indian_Red___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Indian_Red___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Indian_Red___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Indian_Red___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Khaki___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Khaki___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Khaki___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Khaki___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Lime_Green___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Lime_Green___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Lime_Green___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Lime_Green___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Magenta___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Magenta___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Magenta___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Magenta___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Maroon___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Maroon___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Maroon___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Maroon___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Navy___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Navy___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Navy___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Navy___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Olive___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Olive___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Olive___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Olive___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Orange___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Orange___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Orange___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Orange___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Orchid___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Orchid___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Orchid___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Orchid___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Pale_Orange___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Pale_Orange___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Pale_Orange___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Pale_Orange___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Pink___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Pink___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Pink___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Pink___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Plum___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Plum___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Plum___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Plum___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Raw_Umber___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Raw_Umber___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Raw_Umber___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Raw_Umber___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Red_Violet___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Red_Violet___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Red_Violet___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Red_Violet___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Redish_Brown___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Redish_Brown___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Redish_Brown___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Redish_Brown___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Sand___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Sand___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Sand___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Sand___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Sea_Green___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Sea_Green___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Sea_Green___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Sea_Green___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Sienna___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Sienna___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Sienna___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Sienna___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Sky_Blue___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Sky_Blue___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Sky_Blue___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Sky_Blue___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Slate___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Slate___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Slate___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Slate___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Spring_Green___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Spring_Green___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Spring_Green___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Spring_Green___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Steel_Blue___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Steel_Blue___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Steel_Blue___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Steel_Blue___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Tan___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Tan___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Tan___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Tan___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Turquoise___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Turquoise___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Turquoise___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Turquoise___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Violet___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Violet___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Violet___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Violet___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Violet_Blue___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Violet_Blue___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Violet_Blue___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Violet_Blue___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Wheat___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Wheat___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Wheat___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Wheat___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_White___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_White___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_White___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_White___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Yellow___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Yellow___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Yellow___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Yellow___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Yellow_Green___Smooth() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Yellow_Green___Smooth", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Plastics_Yellow_Green___Textured() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Plastics_Yellow_Green___Textured", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Antique_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Antique_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Antique_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Antique_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Antique_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Antique_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Aquamarine_Dark__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Aquamarine_Dark__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Aquamarine_Dark__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Aquamarine_Dark__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Aquamarine_Dark__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Aquamarine_Dark__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Aquamarine_Light__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Aquamarine_Light__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Aquamarine_Light__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Aquamarine_Light__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Aquamarine_Light__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Aquamarine_Light__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Aquamarine_Medium__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Aquamarine_Medium__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Aquamarine_Medium__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Aquamarine_Medium__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Aquamarine_Medium__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Aquamarine_Medium__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Azure__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Azure__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Azure__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Azure__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Azure__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Azure__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Brown_Dark__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Brown_Dark__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Brown_Dark__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Brown_Dark__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Brown_Dark__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Brown_Dark__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Brown_Light__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Brown_Light__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Brown_Light__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Brown_Light__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Brown_Light__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Brown_Light__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Brown_Medium__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Brown_Medium__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Brown_Medium__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Brown_Medium__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Brown_Medium__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Brown_Medium__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Cadet_Dark__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Cadet_Dark__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Cadet_Dark__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Cadet_Dark__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Cadet_Dark__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Cadet_Dark__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Cadet_Light__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Cadet_Light__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Cadet_Light__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Cadet_Light__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Cadet_Light_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Cadet_Light_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Cadet_Medium__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Cadet_Medium__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Cadet_Medium__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Cadet_Medium__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Cadet_Medium__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Cadet_Medium__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Canary__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Canary__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Canary__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Canary__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Canary__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Canary__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Chartreuse_Dark__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Chartreuse_Dark__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Chartreuse_Dark__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Chartreuse_Dark__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Chartreuse_Dark__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Chartreuse_Dark__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Chartreuse_Light__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Chartreuse_Light__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Chartreuse_Light__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Chartreuse_Light__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Chartreuse_Light__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Chartreuse_Light__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Chartreuse_Medium__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Chartreuse_Medium__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Chartreuse_Medium__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Chartreuse_Medium__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Chartreuse_Medium__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Chartreuse_Medium__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Chocolate_Dark__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Chocolate_Dark__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Chocolate_Dark__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Chocolate_Dark__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Chocolate_Dark__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Chocolate_Dark__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Chocolate_Light__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Chocolate_Light__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Chocolate_Light__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Chocolate_Light__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Chocolate_Light_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Chocolate_Light_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Chocolate_Medium__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Chocolate_Medium__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Chocolate_Medium__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Chocolate_Medium__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Chocolate_Medium__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Chocolate_Medium__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Computer_Beige__Dark_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Computer_Beige__Dark_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Computer_Beige__Dark_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Computer_Beige__Dark_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Computer_Beige__Dark_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Computer_Beige__Dark_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Computer_Beige__Light_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Computer_Beige__Light_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Computer_Beige__Light_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Computer_Beige__Light_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Computer_Beige__Light_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Computer_Beige__Light_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Computer_Beige_Medium_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Computer_Beige_Medium_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Computer_Beige_Medium_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Computer_Beige_Medium_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Computer_Beige_Medium_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Computer_Beige_Medium_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Cool__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Cool__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Cool__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Cool__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Cool__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Cool__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Copper_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Copper_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Coral_Dark_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Coral_Dark_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Coral_Dark_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Coral_Dark_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Coral_Dark_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Coral_Dark_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Coral_Light_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Coral_Light_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Coral_Light_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Coral_Light_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Coral_Light_Reflectivity() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Coral_Light_Reflectivity", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Coral_Medium_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Coral_Medium_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Coral_Medium_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Coral_Medium_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Coral_Medium_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Coral_Medium_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Forest_Dark__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Forest_Dark__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Forest_Dark__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Forest_Dark__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Forest_Dark__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Forest_Dark__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Forest_Light__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Forest_Light__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Forest_Light__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Forest_Light__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Forest_Light_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Forest_Light_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Forest_Medium__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Forest_Medium__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Forest_Medium__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Forest_Medium__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Forest_Medium__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Forest_Medium__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Gold_Dark__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Gold_Dark__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Gold_Dark__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Gold_Dark__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Gold_Dark__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Gold_Dark__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Gold_Light__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Gold_Light__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Gold_Light__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Gold_Light__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Gold_Light_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Gold_Light_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Gold_Medium__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Gold_Medium__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Gold_Medium__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Gold_Medium__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Grey_Glossy_Metal() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Grey_Glossy_Metal", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Indian_Dark__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Indian_Dark__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Indian_Dark__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Indian_Dark__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Indian_Dark__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Indian_Dark__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Indian_Light__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Indian_Light__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Indian_Light__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Indian_Light__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Indian_Light__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Indian_Light__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Indian_Medium__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Indian_Medium__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Indian_Medium__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Indian_Medium__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Indian_Medium__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Indian_Medium__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Ivory__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Ivory__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Ivory__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Ivory__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Ivory__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Ivory__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Khaki_Dark_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Khaki_Dark_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Khaki_Dark_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Khaki_Dark_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Khaki_Dark_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Khaki_Dark_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Khaki_Light_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Khaki_Light_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Khaki_Light_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Khaki_Light_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Khaki_Light_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Khaki_Light_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Khaki_Medium_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Khaki_Medium_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Khaki_Medium_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Khaki_Medium_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Khaki_Medium_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Khaki_Medium_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Lime__Dark_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Lime__Dark_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Lime__Dark_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Lime__Dark_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Lime__Dark_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Lime__Dark_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Lime__Light_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Lime__Light_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Lime__Light_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Lime__Light_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Lime__Light_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Lime__Light_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Lime_Medium_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Lime_Medium_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Lime_Medium_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Lime_Medium_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Lime_Medium_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Lime_Medium_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Linen__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Linen__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Linen__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Linen__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Linen_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Linen_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Magenta_Dark__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Magenta_Dark__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Magenta_Dark__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Magenta_Dark__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Magenta_Dark__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Magenta_Dark__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Magenta_Light__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Magenta_Light__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Magenta_Light__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Magenta_Light__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Magenta_Light__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Magenta_Light__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Magenta_Medium__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Magenta_Medium__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Magenta_Medium__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Magenta_Medium__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Magenta_Medium__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Magenta_Medium__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Maroon_Dark__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Maroon_Dark__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Maroon_Dark__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Maroon_Dark__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Maroon_Dark__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Maroon_Dark__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Maroon_Light__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Maroon_Light__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Maroon_Light__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Maroon_Light__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Maroon_Light_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Maroon_Light_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Maroon_Medium__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Maroon_Medium__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Maroon_Medium__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Maroon_Medium__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Maroon_Medium__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Maroon_Medium__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Navy__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Navy__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Navy_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Navy_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Navy_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Navy_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orange_Dark_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orange_Dark_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orange_Dark_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orange_Dark_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orange_Dark_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orange_Dark_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orange_Light_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orange_Light_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orange_Light_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orange_Light_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orange_Light_Reflectivity() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orange_Light_Reflectivity", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orange_Medium_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orange_Medium_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orange_Medium_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orange_Medium_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orange_Medium_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orange_Medium_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orange_Pale_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orange_Pale_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orange_Pale_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orange_Pale_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orange_Pale_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orange_Pale_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orange_Red__Dark_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orange_Red__Dark_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orange_Red__Dark_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orange_Red__Dark_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orange_Red__Dark_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orange_Red__Dark_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orange_Red__Light_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orange_Red__Light_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orange_Red__Light_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orange_Red__Light_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orange_Red__Light_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orange_Red__Light_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orange_Red_Medium_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orange_Red_Medium_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orange_Red_Medium_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orange_Red_Medium_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orange_Red_Medium_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orange_Red_Medium_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orchid_Dark__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orchid_Dark__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orchid_Dark__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orchid_Dark__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orchid_Dark__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orchid_Dark__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orchid_Light__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orchid_Light__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orchid_Light__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orchid_Light__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orchid_Light_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orchid_Light_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orchid_Medium__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orchid_Medium__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orchid_Medium__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orchid_Medium__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Orchid_Medium__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Orchid_Medium__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pink_Dark_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pink_Dark_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pink_Dark_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pink_Dark_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pink_Dark_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pink_Dark_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pink_Hot_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pink_Hot_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pink_Hot_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pink_Hot_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pink_Hot_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pink_Hot_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pink_Light_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pink_Light_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pink_Light_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pink_Light_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pink_Light_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pink_Light_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pink_Medium_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pink_Medium_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pink_Medium_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pink_Medium_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pink_Medium_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pink_Medium_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Plum__Dark_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Plum__Dark_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Plum__Dark_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Plum__Dark_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Plum__Dark_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Plum__Dark_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Plum__Light_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Plum__Light_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Plum__Light_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Plum__Light_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Plum__Light_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Plum__Light_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Plum_Medium_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Plum_Medium_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Plum_Medium_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Plum_Medium_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Plum_Medium_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Plum_Medium_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pure__Dark_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pure__Dark_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pure__Dark_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pure__Dark_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pure__Dark_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pure__Dark_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pure__Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pure__Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pure__Light_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pure__Light_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pure__Light_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pure__Light_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pure__Light_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pure__Light_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pure__Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pure__Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pure__Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pure__Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pure_Dark_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pure_Dark_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pure_Dark_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pure_Dark_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pure_Dark_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pure_Dark_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pure_Light_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pure_Light_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pure_Light_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pure_Light_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pure_Light_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pure_Light_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pure_Medium_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pure_Medium_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pure_Medium_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pure_Medium_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Pure_Medium_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Pure_Medium_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Red_Dark_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Red_Dark_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Red_Dark_Glossy1() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Red_Dark_Glossy1", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Red_Dark_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Red_Dark_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Red_Dark_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Red_Dark_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Red_Light_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Red_Light_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Red_Light_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Red_Light_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Red_Light_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Red_Light_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Red_Light_Reflectivity() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Red_Light_Reflectivity", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Red_Medium_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Red_Medium_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Red_Medium_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Red_Medium_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Red_Medium_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Red_Medium_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Reddish_Dark_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Reddish_Dark_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Reddish_Dark_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Reddish_Dark_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Reddish_Dark_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Reddish_Dark_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Reddish_Light_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Reddish_Light_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Reddish_Light_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Reddish_Light_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Reddish_Light_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Reddish_Light_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Reddish_Medium_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Reddish_Medium_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Reddish_Medium_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Reddish_Medium_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Reddish_Medium_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Reddish_Medium_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Salomon_Dark_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Salomon_Dark_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Salomon_Dark_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Salomon_Dark_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Salomon_Dark_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Salomon_Dark_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Salomon_Light_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Salomon_Light_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Salomon_Light_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Salomon_Light_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Salomon_Light_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Salomon_Light_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Salomon_Medium_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Salomon_Medium_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Salomon_Medium_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Salomon_Medium_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Salomon_Medium_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Salomon_Medium_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sandy_Dark_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sandy_Dark_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sandy_Dark_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sandy_Dark_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sandy_Dark_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sandy_Dark_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sandy_Light_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sandy_Light_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sandy_Light_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sandy_Light_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sandy_Light_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sandy_Light_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sandy_Medium_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sandy_Medium_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sandy_Medium_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sandy_Medium_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sandy_Medium_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sandy_Medium_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sea_Dark_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sea_Dark_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sea_Dark_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sea_Dark_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sea_Dark_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sea_Dark_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sea_Light_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sea_Light_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sea_Light_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sea_Light_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sea_Light_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sea_Light_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sea_Medium_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sea_Medium_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sea_Medium_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sea_Medium_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sea_Medium_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sea_Medium_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sienna_Dark_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sienna_Dark_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sienna_Dark_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sienna_Dark_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sienna_Dark_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sienna_Dark_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sienna_Light_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sienna_Light_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sienna_Light_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sienna_Light_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sienna_Light_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sienna_Light_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sienna_Medium_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sienna_Medium_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sienna_Medium_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sienna_Medium_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sienna_Medium_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sienna_Medium_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Silver_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Silver_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sky_Dark_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sky_Dark_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sky_Dark_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sky_Dark_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sky_Dark_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sky_Dark_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sky_Light_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sky_Light_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sky_Light_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sky_Light_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sky_Light_Reflectivity() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sky_Light_Reflectivity", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sky_Medium_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sky_Medium_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sky_Medium_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sky_Medium_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Sky_Medium_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Sky_Medium_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Slate_Dark_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Slate_Dark_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Slate_Dark_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Slate_Dark_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Slate_Dark_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Slate_Dark_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Slate_Light_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Slate_Light_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Slate_Light_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Slate_Light_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Slate_Light_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Slate_Light_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Slate_Medium_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Slate_Medium_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Slate_Medium_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Slate_Medium_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Slate_Medium_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Slate_Medium_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Spring_Dark_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Spring_Dark_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Spring_Dark_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Spring_Dark_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Spring_Dark_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Spring_Dark_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Spring_Light_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Spring_Light_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Spring_Light_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Spring_Light_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Spring_Light_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Spring_Light_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Spring_Medium_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Spring_Medium_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Spring_Medium_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Spring_Medium_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Spring_Medium_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Spring_Medium_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Steel_Dark_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Steel_Dark_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Steel_Dark_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Steel_Dark_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Steel_Dark_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Steel_Dark_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Steel_Light_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Steel_Light_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Steel_Light_Glossy__2_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Steel_Light_Glossy__2_", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Steel_Light_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Steel_Light_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Steel_Medium_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Steel_Medium_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Steel_Medium_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Steel_Medium_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Steel_Medium_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Steel_Medium_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Tan_Dark_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Tan_Dark_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Tan_Dark_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Tan_Dark_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Tan_Dark_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Tan_Dark_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Tan_Light_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Tan_Light_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Tan_Light_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Tan_Light_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Tan_Light_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Tan_Light_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Tan_Medium_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Tan_Medium_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Tan_Medium_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Tan_Medium_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Tan_Medium_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Tan_Medium_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Turquoise_Dark_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Turquoise_Dark_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Turquoise_Dark_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Turquoise_Dark_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Turquoise_Dark_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Turquoise_Dark_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Turquoise_Light_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Turquoise_Light_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Turquoise_Light_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Turquoise_Light_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Turquoise_Light_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Turquoise_Light_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Turquoise_Medium_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Turquoise_Medium_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Turquoise_Medium_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Turquoise_Medium_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Turquoise_Medium_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Turquoise_Medium_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Umber_Burnt_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Umber_Burnt_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Umber_Burnt_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Umber_Burnt_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Umber_Burnt_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Umber_Burnt_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Umber_Raw_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Umber_Raw_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Umber_Raw_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Umber_Raw_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Umber_Raw_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Umber_Raw_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Violet_Dark_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Violet_Dark_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Violet_Dark_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Violet_Dark_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Violet_Dark_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Violet_Dark_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Violet_Light_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Violet_Light_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Violet_Light_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Violet_Light_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Violet_Light_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Violet_Light_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Violet_Medium_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Violet_Medium_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Violet_Medium_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Violet_Medium_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Violet_Medium_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Violet_Medium_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Wheat_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Wheat_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Wheat_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Wheat_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Wheat_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Wheat_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Yellow_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Yellow_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Yellow_Green_Dark_Glossy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Yellow_Green_Dark_Glossy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Yellow_Green_Dark_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Yellow_Green_Dark_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Yellow_Green_Dark_Reflective() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Yellow_Green_Dark_Reflective", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Yellow_Matte() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Yellow_Matte", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_SolidColor_Yellow_Reflectivity() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_SolidColor_Yellow_Reflectivity", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Wood_Afromosia() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Wood_Afromosia", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Wood_Agba() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Wood_Agba", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Wood_Ako() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Wood_Ako", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Wood_Ayous() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Wood_Ayous", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Wood_Bosse() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Wood_Bosse", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Wood_Cork_Coarse() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Wood_Cork_Coarse", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Wood_Cork_Fine() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Wood_Cork_Fine", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Wood_Erable() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Wood_Erable", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Wood_Iroko() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Wood_Iroko", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Wood_Maple() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Wood_Maple", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Wood_Oak() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Wood_Oak", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Wood_Pine() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Wood_Pine", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Wood_Teak() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Wood_Teak", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Wood_Textile___BraidedRope() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Wood_Textile___BraidedRope", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Wood_Walnut() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Wood_Walnut", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Wood_Wood_Board_1() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Wood_Wood_Board_1", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Wood_Wood_Board_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Wood_Wood_Board_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Wood_Wood_Board_3() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Wood_Wood_Board_3", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Wood_Wood_Board_4() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Wood_Wood_Board_4", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Wood_Wood_Board_5() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Wood_Wood_Board_5", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property GroundPlanes_Wood_Wood_Chips() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GroundPlanes_Wood_Wood_Chips", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
    End Class
End Namespace
