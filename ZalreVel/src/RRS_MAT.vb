''' <summary>
''' Copies one of a fixed set of embedded material resources into a file chosen by the caller.
''' CreateMaterialFile normalises the material name by turning spaces, commas, hyphens and
''' parentheses into underscores. It strips spaces from the family and joins both into a
''' "Material_&lt;family&gt;_&lt;name&gt;" key. A single Select Case maps each known key to its
''' project resource, so the case labels and the resource names must be kept in step. The matched
''' bytes are written unchanged to "&lt;path&gt;&lt;name&gt;.rmtl", using the caller's original name
''' rather than the key, and the Boolean result reports whether a file was written.
''' </summary>
Public Class RRS_MAT
    ''' <summary>
    ''' Returns False when family is Nothing, when the built key matches no case label, or when the
    ''' resource converts to Nothing. It returns True only after the bytes have been written and the
    ''' stream closed. Errors from opening or writing the file are not caught here, so they reach
    ''' the caller as exceptions rather than as a False result. name must not be Nothing, because
    ''' its Replace call runs before anything checks it. For example, family "Metal", name "Silver
    ''' Polish" and path "out\" select Material_Metal_Silver_Polish and write "out\Silver
    ''' Polish.rmtl".
    ''' </summary>
    Public Function CreateMaterialFile(ByVal family As String, ByVal name As String, ByVal pathToCreateFile As String) As Boolean
        ' Only family is tested here; a missing family would otherwise fail on the Replace call
        ' used to build the key.
        If family Is Nothing Then Return False
        ' Filled from the chosen resource after the Select Case; it is the exact content that ends
        ' up on disk.
        Dim materialBytes As Byte()
        ' Holds the normalised name, which is used only to build the lookup key and never for the
        ' output file name.
        Dim keyName As String
        ' Each of these five replacements maps one character to an underscore, and none produces a
        ' character that a later step looks for, so their order does not change the result. For
        ' example, "Almandite (Red-Violet)" becomes "Almandite_(Red-Violet)" here. The hyphen step
        ' then gives "Almandite_(Red_Violet)", the opening parenthesis step
        ' "Almandite__Red_Violet)", and the closing one "Almandite__Red_Violet_".
        keyName = name.Replace(" ", "_")
        ' Because commas are mapped too, "Spinel,(Black)" gives the same key "Spinel__Black_" as
        ' "Spinel (Black)". Both write the same bytes, but to files named after their differing
        ' original names.
        keyName = keyName.Replace(",", "_")
        ' Hyphens become underscores; together with the spaces around them, a name like "Glass -
        ' Blue" turns into "Glass___Blue", which is why the glass, pearl and plastic keys carry
        ' three underscores in a row.
        keyName = keyName.Replace("-", "_")
        ' After a preceding space this produces the double underscore that sits before a colour
        ' qualifier in the gem keys.
        keyName = keyName.Replace("(", "_")
        ' After this step only characters outside the five handled ones remain unchanged. Every
        ' case label below consists solely of letters, digits and underscores, so a name
        ' containing any other character, such as a period or an apostrophe, can never match and
        ' ends in Case Else.
        keyName = keyName.Replace(")", "_")

        ' Declared as Object so every branch can assign its resource to one variable, which is
        ' converted to a byte array once after the selection.
        Dim temp As Object
        ' Full key compared against the case labels below; it is not used after the Select Case.
        Dim templateName As String
        ' Only spaces are removed from family, while the name part has already been normalised.
        ' For example, family "Gems" and name "Topaz (Blue)" give "Material_Gems_Topaz__Blue_".
        ' Family spaces are dropped rather than turned into underscores, so a family containing a
        ' space never produces an extra underscore in the key.
        templateName = "Material_" & family.Replace(" ", "") & "_" & keyName
        ' Every matching branch overwrites this, and Case Else returns before it is read, so after
        ' the Select Case it only holds a value taken from a resource.
        temp = Nothing
        ' Each label must equal the generated key exactly. Under Visual Basic's default binary
        ' string comparison the match is also case-sensitive, so "diamond" as the name will not
        ' find Material_Gems_Diamond. Adding a material needs both a resource with a matching name
        ' and a new Case line here, because a resource without a case is unreachable.
        Select Case templateName
            ' Gem keys come from names like "Ruby" or "Chrysoberyl (Green)", where a parenthesised
            ' colour adds two underscores before it and one after, as in Chrysoberyl__Green_. A
            ' plain name and its coloured variants, such as Chrysoberyl and
            ' Chrysoberyl__Brownish_, are separate entries with separate resources.
            Case "Material_Gems_Almandite__Red_Violet_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Almandite__Red_Violet_
            Case "Material_Gems_Amethyst"
                temp = My.Resources.ResourcesMAT.Material_Gems_Amethyst
            Case "Material_Gems_Andradite__Black_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Andradite__Black_
            Case "Material_Gems_Andradite__Brown_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Andradite__Brown_
            Case "Material_Gems_Andradite__Yellow_Brown_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Andradite__Yellow_Brown_
            Case "Material_Gems_Aquamarine"
                temp = My.Resources.ResourcesMAT.Material_Gems_Aquamarine
            Case "Material_Gems_Aventurine"
                temp = My.Resources.ResourcesMAT.Material_Gems_Aventurine
            Case "Material_Gems_Blue_Aventurine"
                temp = My.Resources.ResourcesMAT.Material_Gems_Blue_Aventurine
            Case "Material_Gems_Chalcedony"
                temp = My.Resources.ResourcesMAT.Material_Gems_Chalcedony
            Case "Material_Gems_Chrysoberyl"
                temp = My.Resources.ResourcesMAT.Material_Gems_Chrysoberyl
            Case "Material_Gems_Chrysoberyl__Brownish_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Chrysoberyl__Brownish_
            Case "Material_Gems_Chrysoberyl__Green_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Chrysoberyl__Green_
            Case "Material_Gems_Chrysoberyl__Red_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Chrysoberyl__Red_
            Case "Material_Gems_Chrysoberyl__Yellow_Green_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Chrysoberyl__Yellow_Green_
            Case "Material_Gems_Chrysoprase"
                temp = My.Resources.ResourcesMAT.Material_Gems_Chrysoprase
            Case "Material_Gems_Citrine__Gold_Brown_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Citrine__Gold_Brown_
            Case "Material_Gems_Citrine__Yellow_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Citrine__Yellow_
            Case "Material_Gems_Diamond"
                temp = My.Resources.ResourcesMAT.Material_Gems_Diamond
            Case "Material_Gems_Emerald"
                temp = My.Resources.ResourcesMAT.Material_Gems_Emerald
            Case "Material_Gems_Emerald__Yellow_Green_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Emerald__Yellow_Green_
            Case "Material_Gems_Grossularite__Brown_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Grossularite__Brown_
            Case "Material_Gems_Grossularite__Green_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Grossularite__Green_
            Case "Material_Gems_Grossularite__Yellow_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Grossularite__Yellow_
            Case "Material_Gems_Hiddenite__Emerald_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Hiddenite__Emerald_
            Case "Material_Gems_Hiddenite__Green_Yellow_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Hiddenite__Green_Yellow_
            Case "Material_Gems_Hiddenite__Yellow_Green_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Hiddenite__Yellow_Green_
            Case "Material_Gems_Kunzite__Light_Violet_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Kunzite__Light_Violet_
            Case "Material_Gems_Kunzite__Pink_Violet_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Kunzite__Pink_Violet_
            Case "Material_Gems_Prasiolite"
                temp = My.Resources.ResourcesMAT.Material_Gems_Prasiolite
            Case "Material_Gems_Precious_Beryl"
                temp = My.Resources.ResourcesMAT.Material_Gems_Precious_Beryl
            ' This key ends in two underscores, so only a name with one more handled character
            ' after the closing parenthesis matches. For example, "Precious Beryl (Pink) " with a
            ' trailing space normalises to "Precious_Beryl__Pink__", while "Precious Beryl (Pink)"
            ' gives a single trailing underscore and falls to Case Else.
            Case "Material_Gems_Precious_Beryl__Pink__"
                temp = My.Resources.ResourcesMAT.Material_Gems_Precious_Beryl__Pink__
            Case "Material_Gems_Precious_Beryl__Yellow_Green_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Precious_Beryl__Yellow_Green_
            Case "Material_Gems_Pyrope__Orange_Red_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Pyrope__Orange_Red_
            Case "Material_Gems_Pyrope__Red_Brown_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Pyrope__Red_Brown_
            Case "Material_Gems_Pyrope__Yellow_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Pyrope__Yellow_
            Case "Material_Gems_Quartz"
                temp = My.Resources.ResourcesMAT.Material_Gems_Quartz
            Case "Material_Gems_Rose_Quartz"
                temp = My.Resources.ResourcesMAT.Material_Gems_Rose_Quartz
            Case "Material_Gems_Ruby"
                temp = My.Resources.ResourcesMAT.Material_Gems_Ruby
            Case "Material_Gems_Sapphire"
                temp = My.Resources.ResourcesMAT.Material_Gems_Sapphire
            Case "Material_Gems_Smoky_Quartz__Gray_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Smoky_Quartz__Gray_
            ' Unlike the gray variant above, this key has no parenthesised part. It is reached by
            ' "Smoky Quartz Brown", while "Smoky Quartz (Brown)" would produce
            ' "Smoky_Quartz__Brown_" and fall through to Case Else.
            Case "Material_Gems_Smoky_Quartz_Brown"
                temp = My.Resources.ResourcesMAT.Material_Gems_Smoky_Quartz_Brown
            Case "Material_Gems_Spessartite__Orange_Red_Brown_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Spessartite__Orange_Red_Brown_
            Case "Material_Gems_Spinel"
                temp = My.Resources.ResourcesMAT.Material_Gems_Spinel
            Case "Material_Gems_Spinel__Black_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Spinel__Black_
            Case "Material_Gems_Spinel__Blue_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Spinel__Blue_
            Case "Material_Gems_Spinel__Brown_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Spinel__Brown_
            Case "Material_Gems_Spinel__Green_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Spinel__Green_
            Case "Material_Gems_Spinel__Orange_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Spinel__Orange_
            Case "Material_Gems_Spinel__Purple_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Spinel__Purple_
            Case "Material_Gems_Spinel__Violet_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Spinel__Violet_
            Case "Material_Gems_Spinel__Yellow_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Spinel__Yellow_
            Case "Material_Gems_Topaz__Blue_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Topaz__Blue_
            Case "Material_Gems_Topaz__Light_Green_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Topaz__Light_Green_
            Case "Material_Gems_Topaz__Orange_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Topaz__Orange_
            Case "Material_Gems_Topaz__Pink_Red_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Topaz__Pink_Red_
            Case "Material_Gems_Topaz__Red_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Topaz__Red_
            Case "Material_Gems_Topaz__Red_Brown_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Topaz__Red_Brown_
            Case "Material_Gems_Topaz__Violet_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Topaz__Violet_
            Case "Material_Gems_Topaz__Yellow_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Topaz__Yellow_
            Case "Material_Gems_Turmaline__Black_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Turmaline__Black_
            Case "Material_Gems_Turmaline__Blue_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Turmaline__Blue_
            Case "Material_Gems_Turmaline__Green_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Turmaline__Green_
            Case "Material_Gems_Turmaline__Pink_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Turmaline__Pink_
            Case "Material_Gems_Uvarovite"
                temp = My.Resources.ResourcesMAT.Material_Gems_Uvarovite
            Case "Material_Gems_Zircon"
                temp = My.Resources.ResourcesMAT.Material_Gems_Zircon
            Case "Material_Gems_Zircon__Blue_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Zircon__Blue_
            Case "Material_Gems_Zircon__Brown_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Zircon__Brown_
            Case "Material_Gems_Zircon__Green_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Zircon__Green_
            Case "Material_Gems_Zircon__Orange_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Zircon__Orange_
            Case "Material_Gems_Zircon__Red_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Zircon__Red_
            Case "Material_Gems_Zircon__Violet_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Zircon__Violet_
            Case "Material_Gems_Zircon__Yellow_"
                temp = My.Resources.ResourcesMAT.Material_Gems_Zircon__Yellow_

            ' Glass keys repeat "Glass" at the start of the name part, so the caller passes family
            ' "Glass" with a name such as "Glass - Dark Blue", which normalises to
            ' "Glass___Dark_Blue".
            Case "Material_Glass_Glass___Aquamarina"
                temp = My.Resources.ResourcesMAT.Material_Glass_Glass___Aquamarina
            Case "Material_Glass_Glass___Blue"
                temp = My.Resources.ResourcesMAT.Material_Glass_Glass___Blue
            Case "Material_Glass_Glass___Brown"
                temp = My.Resources.ResourcesMAT.Material_Glass_Glass___Brown
            Case "Material_Glass_Glass___Chartreuse"
                temp = My.Resources.ResourcesMAT.Material_Glass_Glass___Chartreuse
            Case "Material_Glass_Glass___Cyan"
                temp = My.Resources.ResourcesMAT.Material_Glass_Glass___Cyan
            Case "Material_Glass_Glass___Dark_Blue"
                temp = My.Resources.ResourcesMAT.Material_Glass_Glass___Dark_Blue
            Case "Material_Glass_Glass___Dark_Green"
                temp = My.Resources.ResourcesMAT.Material_Glass_Glass___Dark_Green
            Case "Material_Glass_Glass___Gold"
                temp = My.Resources.ResourcesMAT.Material_Glass_Glass___Gold
            Case "Material_Glass_Glass___Green"
                temp = My.Resources.ResourcesMAT.Material_Glass_Glass___Green
            Case "Material_Glass_Glass___Lavender"
                temp = My.Resources.ResourcesMAT.Material_Glass_Glass___Lavender
            Case "Material_Glass_Glass___Magenta"
                temp = My.Resources.ResourcesMAT.Material_Glass_Glass___Magenta
            Case "Material_Glass_Glass___Orange"
                temp = My.Resources.ResourcesMAT.Material_Glass_Glass___Orange
            Case "Material_Glass_Glass___Pink"
                temp = My.Resources.ResourcesMAT.Material_Glass_Glass___Pink
            Case "Material_Glass_Glass___Purple"
                temp = My.Resources.ResourcesMAT.Material_Glass_Glass___Purple
            Case "Material_Glass_Glass___Red"
                temp = My.Resources.ResourcesMAT.Material_Glass_Glass___Red
            Case "Material_Glass_Glass___Sea_Green"
                temp = My.Resources.ResourcesMAT.Material_Glass_Glass___Sea_Green
            Case "Material_Glass_Glass___Transparent"
                temp = My.Resources.ResourcesMAT.Material_Glass_Glass___Transparent
            Case "Material_Glass_Glass___Turquoise"
                temp = My.Resources.ResourcesMAT.Material_Glass_Glass___Turquoise
            Case "Material_Glass_Glass___Violet"
                temp = My.Resources.ResourcesMAT.Material_Glass_Glass___Violet
            Case "Material_Glass_Glass___Yellow"
                temp = My.Resources.ResourcesMAT.Material_Glass_Glass___Yellow

            ' Metal keys hold no punctuation and are built from plain words and digits, so "Gold
            ' 18k Red Sand Blast" maps to "Gold_18k_Red_Sand_Blast" with single underscores
            ' throughout. The digits and the lower-case "k" pass through unchanged and must be
            ' given exactly.
            Case "Material_Metal_Gold_14k_Pink_Hammered"
                temp = My.Resources.ResourcesMAT.Material_Metal_Gold_14k_Pink_Hammered
            Case "Material_Metal_Gold_14k_Pink_Polish"
                temp = My.Resources.ResourcesMAT.Material_Metal_Gold_14k_Pink_Polish
            Case "Material_Metal_Gold_14k_Pink_Sand_Blast"
                temp = My.Resources.ResourcesMAT.Material_Metal_Gold_14k_Pink_Sand_Blast
            Case "Material_Metal_Gold_14k_Red_Hammered"
                temp = My.Resources.ResourcesMAT.Material_Metal_Gold_14k_Red_Hammered
            Case "Material_Metal_Gold_14k_Red_Polish"
                temp = My.Resources.ResourcesMAT.Material_Metal_Gold_14k_Red_Polish
            Case "Material_Metal_Gold_14k_Red_Sand_Blast"
                temp = My.Resources.ResourcesMAT.Material_Metal_Gold_14k_Red_Sand_Blast
            Case "Material_Metal_Gold_14k_Yellow_Hammered"
                temp = My.Resources.ResourcesMAT.Material_Metal_Gold_14k_Yellow_Hammered
            Case "Material_Metal_Gold_14k_Yellow_Polish"
                temp = My.Resources.ResourcesMAT.Material_Metal_Gold_14k_Yellow_Polish
            Case "Material_Metal_Gold_14k_Yellow_Sand_Blast"
                temp = My.Resources.ResourcesMAT.Material_Metal_Gold_14k_Yellow_Sand_Blast
            Case "Material_Metal_Gold_18k_Pink_Hammered"
                temp = My.Resources.ResourcesMAT.Material_Metal_Gold_18k_Pink_Hammered
            Case "Material_Metal_Gold_18k_Pink_Polish"
                temp = My.Resources.ResourcesMAT.Material_Metal_Gold_18k_Pink_Polish
            Case "Material_Metal_Gold_18k_Pink_Sand_Blast"
                temp = My.Resources.ResourcesMAT.Material_Metal_Gold_18k_Pink_Sand_Blast
            Case "Material_Metal_Gold_18k_Red_Hammered"
                temp = My.Resources.ResourcesMAT.Material_Metal_Gold_18k_Red_Hammered
            Case "Material_Metal_Gold_18k_Red_Polish"
                temp = My.Resources.ResourcesMAT.Material_Metal_Gold_18k_Red_Polish
            Case "Material_Metal_Gold_18k_Red_Sand_Blast"
                temp = My.Resources.ResourcesMAT.Material_Metal_Gold_18k_Red_Sand_Blast
            Case "Material_Metal_Gold_18k_Yellow_Hammered"
                temp = My.Resources.ResourcesMAT.Material_Metal_Gold_18k_Yellow_Hammered
            Case "Material_Metal_Gold_18k_Yellow_Polish"
                temp = My.Resources.ResourcesMAT.Material_Metal_Gold_18k_Yellow_Polish
            Case "Material_Metal_Gold_18k_Yellow_Sand_Blast"
                temp = My.Resources.ResourcesMAT.Material_Metal_Gold_18k_Yellow_Sand_Blast
            ' 24k appears only with Yellow, so a name such as "Gold 24k Pink Polish" builds a key
            ' that is not listed and returns False.
            Case "Material_Metal_Gold_24k_Yellow_Hammered"
                temp = My.Resources.ResourcesMAT.Material_Metal_Gold_24k_Yellow_Hammered
            Case "Material_Metal_Gold_24k_Yellow_Polish"
                temp = My.Resources.ResourcesMAT.Material_Metal_Gold_24k_Yellow_Polish
            Case "Material_Metal_Gold_24k_Yellow_Sand_Blast"
                temp = My.Resources.ResourcesMAT.Material_Metal_Gold_24k_Yellow_Sand_Blast
            Case "Material_Metal_Gold_Green_Hammered"
                temp = My.Resources.ResourcesMAT.Material_Metal_Gold_Green_Hammered
            Case "Material_Metal_Gold_Green_Polish"
                temp = My.Resources.ResourcesMAT.Material_Metal_Gold_Green_Polish
            Case "Material_Metal_Gold_Green_Sand_Blast"
                temp = My.Resources.ResourcesMAT.Material_Metal_Gold_Green_Sand_Blast
            Case "Material_Metal_Platinium_Black_Hammered"
                temp = My.Resources.ResourcesMAT.Material_Metal_Platinium_Black_Hammered
            Case "Material_Metal_Platinium_Black_Polish"
                temp = My.Resources.ResourcesMAT.Material_Metal_Platinium_Black_Polish
            Case "Material_Metal_Platinium_Black_Sand_Blast"
                temp = My.Resources.ResourcesMAT.Material_Metal_Platinium_Black_Sand_Blast
            Case "Material_Metal_Silver_Hammered"
                temp = My.Resources.ResourcesMAT.Material_Metal_Silver_Hammered
            Case "Material_Metal_Silver_Polish"
                temp = My.Resources.ResourcesMAT.Material_Metal_Silver_Polish
            Case "Material_Metal_Silver_Sand_Blast"
                temp = My.Resources.ResourcesMAT.Material_Metal_Silver_Sand_Blast
            Case "Material_Metal_White_Gold_Hammered"
                temp = My.Resources.ResourcesMAT.Material_Metal_White_Gold_Hammered
            Case "Material_Metal_White_Gold_Polish"
                temp = My.Resources.ResourcesMAT.Material_Metal_White_Gold_Polish
            Case "Material_Metal_White_Gold_Sand_Blast"
                temp = My.Resources.ResourcesMAT.Material_Metal_White_Gold_Sand_Blast

            ' The pearl family mixes single-word names such as "Malachite" with hyphenated ones
            ' such as "Pearl - South Seas Golden", which gives "Pearl___South_Seas_Golden".
            Case "Material_Pearl_Malachite"
                temp = My.Resources.ResourcesMAT.Material_Pearl_Malachite
            Case "Material_Pearl_Opal___White"
                temp = My.Resources.ResourcesMAT.Material_Pearl_Opal___White
            Case "Material_Pearl_Pearl___Akoya"
                temp = My.Resources.ResourcesMAT.Material_Pearl_Pearl___Akoya
            Case "Material_Pearl_Pearl___South_Seas_Black"
                temp = My.Resources.ResourcesMAT.Material_Pearl_Pearl___South_Seas_Black
            Case "Material_Pearl_Pearl___South_Seas_Black_Purple"
                temp = My.Resources.ResourcesMAT.Material_Pearl_Pearl___South_Seas_Black_Purple
            Case "Material_Pearl_Pearl___South_Seas_Golden"
                temp = My.Resources.ResourcesMAT.Material_Pearl_Pearl___South_Seas_Golden
            Case "Material_Pearl_Pearl___South_Seas_White"
                temp = My.Resources.ResourcesMAT.Material_Pearl_Pearl___South_Seas_White
            Case "Material_Pearl_Turquoise"
                temp = My.Resources.ResourcesMAT.Material_Pearl_Turquoise

            ' Each plastic colour appears twice, with a "Smooth" and a "Textured" suffix after " -
            ' ". So "Burnt Umber - Textured" selects Material_Plastic_Burnt_Umber___Textured, and
            ' a name without a suffix matches neither entry.
            Case "Material_Plastic_Aquamarine___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Aquamarine___Smooth
            Case "Material_Plastic_Aquamarine___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Aquamarine___Textured
            Case "Material_Plastic_Black___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Black___Smooth
            Case "Material_Plastic_Black___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Black___Textured
            Case "Material_Plastic_Blue___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Blue___Smooth
            Case "Material_Plastic_Blue___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Blue___Textured
            Case "Material_Plastic_Brown___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Brown___Smooth
            Case "Material_Plastic_Brown___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Brown___Textured
            Case "Material_Plastic_Burnt_Umber___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Burnt_Umber___Smooth
            Case "Material_Plastic_Burnt_Umber___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Burnt_Umber___Textured
            Case "Material_Plastic_Cadet___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Cadet___Smooth
            Case "Material_Plastic_Cadet___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Cadet___Textured
            Case "Material_Plastic_Canary___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Canary___Smooth
            Case "Material_Plastic_Canary___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Canary___Textured
            Case "Material_Plastic_Chartreuse___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Chartreuse___Smooth
            Case "Material_Plastic_Chartreuse___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Chartreuse___Textured
            Case "Material_Plastic_Computer_Beige___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Computer_Beige___Smooth
            Case "Material_Plastic_Computer_Beige___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Computer_Beige___Textured
            Case "Material_Plastic_Coral___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Coral___Smooth
            Case "Material_Plastic_Coral___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Coral___Textured
            Case "Material_Plastic_Cyan___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Cyan___Smooth
            Case "Material_Plastic_Cyan___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Cyan___Textured
            Case "Material_Plastic_Forest_Green___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Forest_Green___Smooth
            Case "Material_Plastic_Forest_Green___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Forest_Green___Textured
            Case "Material_Plastic_Gold___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Gold___Smooth
            Case "Material_Plastic_Gold___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Gold___Textured
            Case "Material_Plastic_Gray___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Gray___Smooth
            Case "Material_Plastic_Gray___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Gray___Textured
            Case "Material_Plastic_Green___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Green___Smooth
            Case "Material_Plastic_Green___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Green___Textured
            Case "Material_Plastic_Hot_Pink___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Hot_Pink___Smooth
            Case "Material_Plastic_Hot_Pink___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Hot_Pink___Textured
            Case "Material_Plastic_Indian_Red___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Indian_Red___Smooth
            Case "Material_Plastic_Indian_Red___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Indian_Red___Textured
            Case "Material_Plastic_Khaki___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Khaki___Smooth
            Case "Material_Plastic_Khaki___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Khaki___Textured
            Case "Material_Plastic_Lime_Green___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Lime_Green___Smooth
            Case "Material_Plastic_Lime_Green___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Lime_Green___Textured
            Case "Material_Plastic_Magenta___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Magenta___Smooth
            Case "Material_Plastic_Magenta___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Magenta___Textured
            Case "Material_Plastic_Maroon___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Maroon___Smooth
            Case "Material_Plastic_Maroon___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Maroon___Textured
            Case "Material_Plastic_Navy___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Navy___Smooth
            Case "Material_Plastic_Navy___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Navy___Textured
            Case "Material_Plastic_Olive___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Olive___Smooth
            Case "Material_Plastic_Olive___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Olive___Textured
            Case "Material_Plastic_Orange___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Orange___Smooth
            Case "Material_Plastic_Orange___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Orange___Textured
            Case "Material_Plastic_Orchid___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Orchid___Smooth
            Case "Material_Plastic_Orchid___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Orchid___Textured
            Case "Material_Plastic_Pale_Orange___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Pale_Orange___Smooth
            Case "Material_Plastic_Pale_Orange___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Pale_Orange___Textured
            Case "Material_Plastic_Pink___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Pink___Smooth
            Case "Material_Plastic_Pink___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Pink___Textured
            Case "Material_Plastic_Plum___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Plum___Smooth
            Case "Material_Plastic_Plum___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Plum___Textured
            Case "Material_Plastic_Raw_Umber___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Raw_Umber___Smooth
            Case "Material_Plastic_Raw_Umber___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Raw_Umber___Textured
            Case "Material_Plastic_Red_Violet___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Red_Violet___Smooth
            Case "Material_Plastic_Red_Violet___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Red_Violet___Textured
            Case "Material_Plastic_Redish_Brown___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Redish_Brown___Smooth
            Case "Material_Plastic_Redish_Brown___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Redish_Brown___Textured
            Case "Material_Plastic_Sand___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Sand___Smooth
            Case "Material_Plastic_Sand___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Sand___Textured
            Case "Material_Plastic_Sea_Green___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Sea_Green___Smooth
            Case "Material_Plastic_Sea_Green___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Sea_Green___Textured
            Case "Material_Plastic_Sienna___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Sienna___Smooth
            Case "Material_Plastic_Sienna___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Sienna___Textured
            Case "Material_Plastic_Sky_Blue___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Sky_Blue___Smooth
            Case "Material_Plastic_Sky_Blue___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Sky_Blue___Textured
            Case "Material_Plastic_Slate___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Slate___Smooth
            Case "Material_Plastic_Slate___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Slate___Textured
            Case "Material_Plastic_Spring_Green___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Spring_Green___Smooth
            Case "Material_Plastic_Spring_Green___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Spring_Green___Textured
            Case "Material_Plastic_Steel_Blue___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Steel_Blue___Smooth
            Case "Material_Plastic_Steel_Blue___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Steel_Blue___Textured
            Case "Material_Plastic_Tan___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Tan___Smooth
            Case "Material_Plastic_Tan___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Tan___Textured
            Case "Material_Plastic_Turquoise___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Turquoise___Smooth
            Case "Material_Plastic_Turquoise___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Turquoise___Textured
            Case "Material_Plastic_Violet___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Violet___Smooth
            Case "Material_Plastic_Violet___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Violet___Textured
            Case "Material_Plastic_Violet_Blue___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Violet_Blue___Smooth
            Case "Material_Plastic_Violet_Blue___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Violet_Blue___Textured
            Case "Material_Plastic_Wheat___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Wheat___Smooth
            Case "Material_Plastic_Wheat___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Wheat___Textured
            Case "Material_Plastic_White___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_White___Smooth
            Case "Material_Plastic_White___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_White___Textured
            Case "Material_Plastic_Yellow___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Yellow___Smooth
            Case "Material_Plastic_Yellow___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Yellow___Textured
            Case "Material_Plastic_Yellow_Green___Smooth"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Yellow_Green___Smooth
            Case "Material_Plastic_Yellow_Green___Textured"
                temp = My.Resources.ResourcesMAT.Material_Plastic_Yellow_Green___Textured

            ' Wood names use only spaces, so "Wood Board 3" becomes "Wood_Board_3" and "Cork Fine"
            ' becomes "Cork_Fine". Each numbered board is a distinct resource.
            Case "Material_Wood_Afromosia"
                temp = My.Resources.ResourcesMAT.Material_Wood_Afromosia
            Case "Material_Wood_Agba"
                temp = My.Resources.ResourcesMAT.Material_Wood_Agba
            Case "Material_Wood_Ako"
                temp = My.Resources.ResourcesMAT.Material_Wood_Ako
            Case "Material_Wood_Ayous"
                temp = My.Resources.ResourcesMAT.Material_Wood_Ayous
            Case "Material_Wood_Bosse"
                temp = My.Resources.ResourcesMAT.Material_Wood_Bosse
            Case "Material_Wood_Cork_Coarse"
                temp = My.Resources.ResourcesMAT.Material_Wood_Cork_Coarse
            Case "Material_Wood_Cork_Fine"
                temp = My.Resources.ResourcesMAT.Material_Wood_Cork_Fine
            Case "Material_Wood_Erable"
                temp = My.Resources.ResourcesMAT.Material_Wood_Erable
            Case "Material_Wood_Iroko"
                temp = My.Resources.ResourcesMAT.Material_Wood_Iroko
            Case "Material_Wood_Maple"
                temp = My.Resources.ResourcesMAT.Material_Wood_Maple
            Case "Material_Wood_Oak"
                temp = My.Resources.ResourcesMAT.Material_Wood_Oak
            Case "Material_Wood_Pine"
                temp = My.Resources.ResourcesMAT.Material_Wood_Pine
            Case "Material_Wood_Teak"
                temp = My.Resources.ResourcesMAT.Material_Wood_Teak
            Case "Material_Wood_Walnut"
                temp = My.Resources.ResourcesMAT.Material_Wood_Walnut
            Case "Material_Wood_Wood_Board_1"
                temp = My.Resources.ResourcesMAT.Material_Wood_Wood_Board_1
            Case "Material_Wood_Wood_Board_2"
                temp = My.Resources.ResourcesMAT.Material_Wood_Wood_Board_2
            Case "Material_Wood_Wood_Board_3"
                temp = My.Resources.ResourcesMAT.Material_Wood_Wood_Board_3
            Case "Material_Wood_Wood_Board_4"
                temp = My.Resources.ResourcesMAT.Material_Wood_Wood_Board_4
            Case "Material_Wood_Wood_Board_5"
                temp = My.Resources.ResourcesMAT.Material_Wood_Wood_Board_5
            Case "Material_Wood_Wood_Chips"
                temp = My.Resources.ResourcesMAT.Material_Wood_Wood_Chips
            ' Any key not listed ends here, including a correct name paired with the wrong family.
            ' False is returned before any file is opened, so nothing is created on disk.
            Case Else
                Return False
        End Select
        ' Converts the Object back to a byte array. This relies on each referenced resource
        ' holding binary data; a resource of another type would make the conversion throw rather
        ' than return False.
        materialBytes = CType(temp, Byte())
        ' If the selected resource yields Nothing, no file is created and the caller gets False.
        If materialBytes Is Nothing Then Return False
        ' The path is joined by plain concatenation with no separator added, so pathToCreateFile
        ' must already end with one. "out\" and "Teak" give "out\Teak.rmtl", while "out" would
        ' give a file named "outTeak.rmtl". The file is named after the original name, spaces and
        ' parentheses included, not the normalised key. FileMode.Create replaces an existing file
        ' of that name or creates a new one. A missing folder or a character the file system
        ' rejects makes this constructor throw before anything is written.
        Dim filestream As New System.IO.FileStream(pathToCreateFile & name & ".rmtl", System.IO.FileMode.Create)
        ' The Try begins only after the stream has opened, so the Finally never runs against a
        ' stream that failed to open.
        Try
            ' Writes the whole resource in one call, from offset 0 for its full length, so the
            ' file is a byte-for-byte copy of the embedded material.
            filestream.Write(materialBytes, 0, materialBytes.Length)
        Finally
            ' Runs whether or not Write succeeds, releasing the file handle. After the close, a
            ' write error still propagates to the caller instead of producing False.
            filestream.Close()
        End Try
        ' Clears the local references to the byte array, the resource object and the closed
        ' stream, so this method keeps none of them reachable when the collection below runs.
        materialBytes = Nothing
        temp = Nothing
        filestream = Nothing
        ' Forces a full garbage collection before returning so the memory held by the resource
        ' copy can be reclaimed; the calling thread waits while it runs.
        GC.Collect()
        ' Reached only after the write completed and the file was closed.
        Return True
    End Function
End Class
