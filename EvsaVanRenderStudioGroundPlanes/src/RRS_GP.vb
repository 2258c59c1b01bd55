Imports System.IO

''' <summary>
''' Holds the ground-plane material export. The class keeps no fields, so any instance behaves the
''' same and calls do not affect each other.
''' </summary>
Public Class RRS_GP


#Region "Tools Functions"
    ''' <summary>
    ''' Looks up a built-in ground-plane material by family and display name, and writes its bytes
    ''' to pathToCreateFile &amp; name &amp; ".rmtl". Returns False when family is Nothing or when
    ''' the pair matches no entry; no file is created or touched in either case. Returns True once
    ''' the whole resource has been written and the stream closed. File-system errors (missing
    ''' folder, denied access, locked file) are not caught here, so they reach the caller as
    ''' exceptions rather than as False. The name must not be Nothing, because its Replace calls run
    ''' before any check on it.
    ''' </summary>
    Public Function CreateGPMaterialFile(ByVal family As String, ByVal name As String, ByVal pathToCreateFile As String) As Boolean
        ' Only family is checked for Nothing. An empty family is not rejected here, but it gives a
        ' key starting with "GroundPlanes__", and no entry starts that way, so it ends in Case
        ' Else and returns False.
        If family Is Nothing Then Return False

        ' keyName holds only the lookup form of the name, and the file name is built from name
        ' instead. For example, name "Cork Coarse" gives keyName "Cork_Coarse", but the file
        ' written is still "Cork Coarse.rmtl". An empty name gives an empty keyName, so with
        ' family "Wood" the key becomes "GroundPlanes_Wood_". No Case has that text, so the call
        ' returns False without creating a file.
        Dim keyName As String

        ' Strings are immutable, so the replacements below build a new value and leave name
        ' unchanged. The file name at the end relies on that, because it uses the original name,
        ' not the key form.
        keyName = name
        ' Each of the five replacements maps one character to one underscore. The order of these
        ' lines does not matter, because no replacement produces a character that a later one
        ' would change. Runs of replaced characters become runs of underscores. For example,
        ' "Aquamarine - Smooth" (space, hyphen, space) becomes "Aquamarine___Smooth", and "Glossy
        ' (2)" (space, open paren, close paren) becomes "Glossy__2_". The number of underscores
        ' between two words in a key is therefore exactly the number of replaced characters
        ' between them in the name.
        keyName = keyName.Replace(" ", "_")
        ' A comma becomes one underscore, and the space that usually follows it becomes another.
        ' So "Pink, Hot, Glossy" gives "Pink__Hot__Glossy", which does not equal the key
        ' "Pink_Hot_Glossy". Where a key has a single underscore, the name must have exactly one
        ' replaced character at that spot, as in "Pink Hot Glossy".
        keyName = keyName.Replace(",", "_")
        ' Hyphens are treated exactly like spaces. In the Wood family, "Wood-Board-1", "Wood Board
        ' 1" and "Wood Board-1" all give "Wood_Board_1" and reach the same key,
        ' "GroundPlanes_Wood_Wood_Board_1". What counts is how many separator characters sit
        ' between two words, not which ones they are.
        keyName = keyName.Replace("-", "_")
        ' The open and close parentheses are replaced in separate steps, so a key ending in an
        ' underscore needs both of them in the name. "Steel Light Glossy (2)" gives
        ' "Steel_Light_Glossy__2_" and matches. "Steel Light Glossy (2" gives
        ' "Steel_Light_Glossy__2", which has no final underscore and falls to Case Else.
        keyName = keyName.Replace("(", "_")
        ' Any other character (period, apostrophe, ampersand, slash, colon and so on) passes
        ' through unchanged. Every key below contains only letters, digits and underscores, so a
        ' name with such a character can never match and the call returns False.
        keyName = keyName.Replace(")", "_")


        ' The family is treated differently from the name: its spaces are removed rather than
        ' turned into underscores, and no other character is touched. For example, family "Solid
        ' Color" with name "Wheat Matte" gives "GroundPlanes_SolidColor_Wheat_Matte". A family
        ' spelled "Solid-Color" would keep its hyphen and match nothing.
        Dim fullName As String = "GroundPlanes_" & family.Replace(" ", "") & "_" & keyName
        ' objectResource is typed Object so that every branch can store its resource property in
        ' one variable. The conversion to a byte array then happens once, after the Select. It
        ' stays Nothing only on the Case Else path, and that path returns before the variable is
        ' read.
        Dim objectResource As Object = Nothing
        ' shaderfileByte receives the resource contents after the lookup and is the only data
        ' written to disk. Its length sets the output size, so a resource of 4096 bytes produces
        ' an .rmtl file of exactly 4096 bytes, and nothing is added before or after it.
        Dim shaderfileByte() As Byte = Nothing
        ' outStream is assigned only after a key has matched and the bytes are known not to be
        ' Nothing. Each of the three early returns (family Nothing, Case Else, bytes Nothing)
        ' therefore leaves it unassigned, and no file handle is opened on those paths.
        Dim outStream As FileStream


        ' The key must equal a Case text exactly. Under Option Compare Binary, the default, the
        ' comparison is also case-sensitive, so "oak" does not reach "GroundPlanes_Wood_Oak". In
        ' each branch the Case text is the resource property name, so a new material needs both a
        ' resource entry and a Case line with the same text.
        Select Case fullName
            ' Family "Arquitecture" is used as spelled here. A caller passing a different spelling
            ' of this family matches none of these entries.
            Case "GroundPlanes_Arquitecture_Concrete_01"
                ' Concrete keys use two-digit numbers with a leading zero. The name "Concrete 01"
                ' gives "Concrete_01" and matches here. "Concrete 1" gives "Concrete_1", which no
                ' Case has, so the call returns False.
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Arquitecture_Concrete_01
            ' Select Case compares fullName with each Case string from the top and runs only the
            ' first branch that is equal. Every branch does nothing but assign objectResource, so
            ' exactly one resource is chosen for any key that matches.
            Case "GroundPlanes_Arquitecture_Concrete_02"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Arquitecture_Concrete_02
            Case "GroundPlanes_Arquitecture_Concrete_03"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Arquitecture_Concrete_03
            Case "GroundPlanes_Arquitecture_Concrete_04"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Arquitecture_Concrete_04
            Case "GroundPlanes_Arquitecture_Concrete_05"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Arquitecture_Concrete_05
            Case "GroundPlanes_Arquitecture_Concrete_06"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Arquitecture_Concrete_06
            ' The Concrete numbers run from 01 to 07 with no gaps in this table. A name such as
            ' "Concrete 08" builds a key that appears nowhere and reaches Case Else.
            Case "GroundPlanes_Arquitecture_Concrete_07"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Arquitecture_Concrete_07
            ' "Glass Brick", "Glass-Brick" and "Glass,Brick" all sanitize to "Glass_Brick", so
            ' several display names can reach the same entry.
            Case "GroundPlanes_Arquitecture_Glass_Brick"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Arquitecture_Glass_Brick
            ' Grass is a single word, so the sanitizer leaves it untouched. Family "Arquitecture"
            ' and name "Grass" give "GroundPlanes_Arquitecture_Grass" directly, and the output
            ' file is "Grass.rmtl".
            Case "GroundPlanes_Arquitecture_Grass"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Arquitecture_Grass
            ' Here the color comes after the material. The name "Black Gravel" gives
            ' "Black_Gravel" and misses this key, because the comparison checks word order as well
            ' as separators.
            Case "GroundPlanes_Arquitecture_Gravel_Black"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Arquitecture_Gravel_Black
            ' A three-word name needs one separator between each pair of words. "Old Diamond
            ' Plate" gives "Old_Diamond_Plate" and matches. A double space, as in "Old  Diamond
            ' Plate", gives "Old__Diamond_Plate" and misses.
            Case "GroundPlanes_Arquitecture_Old_Diamond_Plate"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Arquitecture_Old_Diamond_Plate
            Case "GroundPlanes_Arquitecture_Steel_Galvanized"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Arquitecture_Steel_Galvanized
            ' Stone has only the 01 entry, and Tile has 01 and 02. Names such as "Stone 02" or
            ' "Tile 03" therefore build keys that no Case holds, and the call returns False.
            Case "GroundPlanes_Arquitecture_Stone_01"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Arquitecture_Stone_01
            Case "GroundPlanes_Arquitecture_Tile_01"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Arquitecture_Tile_01
            Case "GroundPlanes_Arquitecture_Tile_02"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Arquitecture_Tile_02
            ' The Fabrics family has a single entry in this table.
            Case "GroundPlanes_Fabrics_Sack"
                ' Family "Fabrics" with name "Sack" gives "GroundPlanes_Fabrics_Sack". A family of
                ' "Fabric" would give "GroundPlanes_Fabric_Sack" and miss, because the family part
                ' is compared inside the same whole-string comparison as the name.
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Fabrics_Sack
            ' In the Marble family the name itself starts with "Marble", which gives the repeated
            ' word in the key. For example, family "Marble" and name "Marble 01" give
            ' "GroundPlanes_Marble_Marble_01".
            Case "GroundPlanes_Marble_Marble_01"
                ' Family "Marble" with name "01" gives "GroundPlanes_Marble_01", which is not a
                ' key. To reach this branch the name must repeat the word Marble, as in "Marble
                ' 01".
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Marble_Marble_01
            Case "GroundPlanes_Marble_Marble_02"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Marble_Marble_02
            ' Marble Chess has a word, not a number, after the repeated "Marble". "Marble Chess"
            ' gives "GroundPlanes_Marble_Marble_Chess", and the file written is "Marble
            ' Chess.rmtl".
            Case "GroundPlanes_Marble_Marble_Chess"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Marble_Marble_Chess
            ' Metals names are single words apart from "Metal Plate" and "Scratched Grey", so most
            ' of these keys have no underscore after the family part.
            Case "GroundPlanes_Metals_Aluminum"
                ' Family "Metals" with name "Aluminum" gives "GroundPlanes_Metals_Aluminum". The
                ' family "Metal" would give "GroundPlanes_Metal_Aluminum" and miss, and so would
                ' the name "Aluminium", since only the exact spelling in the Case text matches.
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Metals_Aluminum
            Case "GroundPlanes_Metals_Brass"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Metals_Brass
            Case "GroundPlanes_Metals_Bronze"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Metals_Bronze
            Case "GroundPlanes_Metals_Copper"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Metals_Copper
            Case "GroundPlanes_Metals_Lead"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Metals_Lead
            ' Like the Marble names, this name repeats the family word. Family "Metals" with name
            ' "Metal Plate" gives "GroundPlanes_Metals_Metal_Plate". The name "Plate" alone gives
            ' "GroundPlanes_Metals_Plate" and returns False.
            Case "GroundPlanes_Metals_Metal_Plate"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Metals_Metal_Plate
            ' The name "Scratched Grey" gives "GroundPlanes_Metals_Scratched_Grey". "Scratched
            ' Gray" reaches nothing here, even though the Plastics keys further down spell that
            ' color "Gray". Each family's own spelling must be followed.
            Case "GroundPlanes_Metals_Scratched_Grey"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Metals_Scratched_Grey
            Case "GroundPlanes_Metals_Silver"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Metals_Silver
            Case "GroundPlanes_Metals_Stainless"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Metals_Stainless
            Case "GroundPlanes_Metals_Steel"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Metals_Steel
            Case "GroundPlanes_Metals_Zinc"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Metals_Zinc
            ' Plastics keys use three underscores between the color and the finish, so the name
            ' must have exactly three replaced characters at that point. "Aquamarine - Smooth"
            ' matches. "Aquamarine Smooth" gives one underscore and returns False. Each color here
            ' comes as a Smooth and Textured pair.
            Case "GroundPlanes_Plastics_Aquamarine___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Aquamarine___Smooth
            Case "GroundPlanes_Plastics_Aquamarine___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Aquamarine___Textured
            ' Black Smooth and Black Textured are separate keys with separate resources, and the
            ' finish word after the three underscores picks which one is written. "Black -
            ' Textured" gives "Black___Textured" and takes the next branch.
            Case "GroundPlanes_Plastics_Black___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Black___Smooth
            Case "GroundPlanes_Plastics_Black___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Black___Textured
            ' The color must come before the finish. "Blue - Smooth" gives "Blue___Smooth" and
            ' matches, but "Smooth - Blue" gives "Smooth___Blue" and falls to Case Else.
            Case "GroundPlanes_Plastics_Blue___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Blue___Smooth
            Case "GroundPlanes_Plastics_Blue___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Blue___Textured
            Case "GroundPlanes_Plastics_Brown___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Brown___Smooth
            Case "GroundPlanes_Plastics_Brown___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Brown___Textured
            ' Multi-word colors keep one underscore between their own words and three before the
            ' finish. For example, "Burnt Umber - Smooth" gives "Burnt_Umber___Smooth".
            Case "GroundPlanes_Plastics_Burnt_Umber___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Burnt_Umber___Smooth
            Case "GroundPlanes_Plastics_Burnt_Umber___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Burnt_Umber___Textured
            ' In Plastics, Cadet is a single word directly before the finish, so "Cadet - Smooth"
            ' gives "Cadet___Smooth". In SolidColor, Cadet is followed by a tier word such as
            ' Dark, Light or Medium.
            Case "GroundPlanes_Plastics_Cadet___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Cadet___Smooth
            Case "GroundPlanes_Plastics_Cadet___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Cadet___Textured
            Case "GroundPlanes_Plastics_Canary___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Canary___Smooth
            Case "GroundPlanes_Plastics_Canary___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Canary___Textured
            Case "GroundPlanes_Plastics_Chartreuse___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Chartreuse___Smooth
            Case "GroundPlanes_Plastics_Chartreuse___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Chartreuse___Textured
            ' Computer Beige is a two-word color, so its key part is "Computer_Beige___Smooth":
            ' one underscore inside the color and three before the finish. The name "Computer
            ' Beige - Smooth" produces exactly that.
            Case "GroundPlanes_Plastics_Computer_Beige___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Computer_Beige___Smooth
            Case "GroundPlanes_Plastics_Computer_Beige___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Computer_Beige___Textured
            Case "GroundPlanes_Plastics_Coral___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Coral___Smooth
            Case "GroundPlanes_Plastics_Coral___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Coral___Textured
            Case "GroundPlanes_Plastics_Cyan___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Cyan___Smooth
            Case "GroundPlanes_Plastics_Cyan___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Cyan___Textured
            Case "GroundPlanes_Plastics_Forest_Green___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Forest_Green___Smooth
            Case "GroundPlanes_Plastics_Forest_Green___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Forest_Green___Textured
            Case "GroundPlanes_Plastics_Gold___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Gold___Smooth
            Case "GroundPlanes_Plastics_Gold___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Gold___Textured
            ' Plastics spells this color "Gray". "Grey - Smooth" gives "Grey___Smooth", which no
            ' Case holds, so the call returns False.
            Case "GroundPlanes_Plastics_Gray___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Gray___Smooth
            Case "GroundPlanes_Plastics_Gray___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Gray___Textured
            Case "GroundPlanes_Plastics_Green___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Green___Smooth
            Case "GroundPlanes_Plastics_Green___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Green___Textured
            ' Here the shade word comes first, "Hot_Pink", while the SolidColor keys use
            ' "Pink_Hot". A name written for one family does not match in the other, even when the
            ' words are the same.
            Case "GroundPlanes_Plastics_Hot_Pink___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Hot_Pink___Smooth
            Case "GroundPlanes_Plastics_Hot_Pink___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Hot_Pink___Textured
            ' Indian Red is spelled out in full in Plastics. The SolidColor keys use only "Indian"
            ' followed by a tier, so "Indian Red - Smooth" works here but its SolidColor form
            ' would not.
            Case "GroundPlanes_Plastics_Indian_Red___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Indian_Red___Smooth
            Case "GroundPlanes_Plastics_Indian_Red___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Indian_Red___Textured
            Case "GroundPlanes_Plastics_Khaki___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Khaki___Smooth
            Case "GroundPlanes_Plastics_Khaki___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Khaki___Textured
            Case "GroundPlanes_Plastics_Lime_Green___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Lime_Green___Smooth
            Case "GroundPlanes_Plastics_Lime_Green___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Lime_Green___Textured
            Case "GroundPlanes_Plastics_Magenta___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Magenta___Smooth
            Case "GroundPlanes_Plastics_Magenta___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Magenta___Textured
            Case "GroundPlanes_Plastics_Maroon___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Maroon___Smooth
            Case "GroundPlanes_Plastics_Maroon___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Maroon___Textured
            Case "GroundPlanes_Plastics_Navy___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Navy___Smooth
            Case "GroundPlanes_Plastics_Navy___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Navy___Textured
            Case "GroundPlanes_Plastics_Olive___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Olive___Smooth
            Case "GroundPlanes_Plastics_Olive___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Olive___Textured
            Case "GroundPlanes_Plastics_Orange___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Orange___Smooth
            Case "GroundPlanes_Plastics_Orange___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Orange___Textured
            Case "GroundPlanes_Plastics_Orchid___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Orchid___Smooth
            Case "GroundPlanes_Plastics_Orchid___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Orchid___Textured
            ' Pale Orange puts "Pale" first in Plastics ("Pale_Orange___Smooth"). SolidColor
            ' places it after the color, as "Orange_Pale_Glossy".
            Case "GroundPlanes_Plastics_Pale_Orange___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Pale_Orange___Smooth
            Case "GroundPlanes_Plastics_Pale_Orange___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Pale_Orange___Textured
            Case "GroundPlanes_Plastics_Pink___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Pink___Smooth
            Case "GroundPlanes_Plastics_Pink___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Pink___Textured
            Case "GroundPlanes_Plastics_Plum___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Plum___Smooth
            Case "GroundPlanes_Plastics_Plum___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Plum___Textured
            ' Raw Umber has the color word last here. SolidColor uses "Umber_Raw", so "Raw Umber -
            ' Smooth" matches this branch, but the same word order finds nothing under family
            ' "SolidColor".
            Case "GroundPlanes_Plastics_Raw_Umber___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Raw_Umber___Smooth
            Case "GroundPlanes_Plastics_Raw_Umber___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Raw_Umber___Textured
            ' "Red Violet - Smooth" gives "Red_Violet___Smooth". The one underscore between Red
            ' and Violet comes from the single space in the name. The three underscores before
            ' Smooth come from the space, hyphen and space.
            Case "GroundPlanes_Plastics_Red_Violet___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Red_Violet___Smooth
            Case "GroundPlanes_Plastics_Red_Violet___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Red_Violet___Textured
            ' This color is spelled "Redish" in these keys and "Reddish" in the SolidColor keys
            ' further down. A caller's name must use whichever spelling its family's keys use.
            Case "GroundPlanes_Plastics_Redish_Brown___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Redish_Brown___Smooth
            Case "GroundPlanes_Plastics_Redish_Brown___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Redish_Brown___Textured
            Case "GroundPlanes_Plastics_Sand___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Sand___Smooth
            Case "GroundPlanes_Plastics_Sand___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Sand___Textured
            ' Sea Green keeps both words in Plastics. In SolidColor only "Sea" appears, followed
            ' by a tier word, as in "Sea_Dark_Glossy".
            Case "GroundPlanes_Plastics_Sea_Green___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Sea_Green___Smooth
            Case "GroundPlanes_Plastics_Sea_Green___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Sea_Green___Textured
            Case "GroundPlanes_Plastics_Sienna___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Sienna___Smooth
            Case "GroundPlanes_Plastics_Sienna___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Sienna___Textured
            Case "GroundPlanes_Plastics_Sky_Blue___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Sky_Blue___Smooth
            Case "GroundPlanes_Plastics_Sky_Blue___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Sky_Blue___Textured
            Case "GroundPlanes_Plastics_Slate___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Slate___Smooth
            Case "GroundPlanes_Plastics_Slate___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Slate___Textured
            Case "GroundPlanes_Plastics_Spring_Green___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Spring_Green___Smooth
            Case "GroundPlanes_Plastics_Spring_Green___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Spring_Green___Textured
            Case "GroundPlanes_Plastics_Steel_Blue___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Steel_Blue___Smooth
            Case "GroundPlanes_Plastics_Steel_Blue___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Steel_Blue___Textured
            Case "GroundPlanes_Plastics_Tan___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Tan___Smooth
            Case "GroundPlanes_Plastics_Tan___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Tan___Textured
            Case "GroundPlanes_Plastics_Turquoise___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Turquoise___Smooth
            Case "GroundPlanes_Plastics_Turquoise___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Turquoise___Textured
            ' Violet and Violet Blue are different keys. "Violet - Smooth" gives "Violet___Smooth"
            ' and stops here. "Violet Blue - Smooth" gives "Violet_Blue___Smooth", which is not
            ' equal to this text, so it goes on to its own branch below.
            Case "GroundPlanes_Plastics_Violet___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Violet___Smooth
            Case "GroundPlanes_Plastics_Violet___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Violet___Textured
            ' Select Case checks for equality, not for a prefix. Reaching this key therefore
            ' depends only on the name containing "Violet Blue" plus three replaced characters
            ' before the finish, whatever shorter Violet keys sit above it.
            Case "GroundPlanes_Plastics_Violet_Blue___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Violet_Blue___Smooth
            Case "GroundPlanes_Plastics_Violet_Blue___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Violet_Blue___Textured
            Case "GroundPlanes_Plastics_Wheat___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Wheat___Smooth
            Case "GroundPlanes_Plastics_Wheat___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Wheat___Textured
            Case "GroundPlanes_Plastics_White___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_White___Smooth
            Case "GroundPlanes_Plastics_White___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_White___Textured
            ' "Yellow - Smooth" gives "Yellow___Smooth" and matches only here. The longer "Yellow
            ' Green" names have their own keys below, so the order of these entries does not
            ' affect which one is chosen.
            Case "GroundPlanes_Plastics_Yellow___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Yellow___Smooth
            Case "GroundPlanes_Plastics_Yellow___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Yellow___Textured
            ' "Yellow Green - Smooth" gives "Yellow_Green___Smooth". Because the comparison is
            ' exact, the earlier "Yellow___Smooth" key cannot capture this name.
            Case "GroundPlanes_Plastics_Yellow_Green___Smooth"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Yellow_Green___Smooth
            Case "GroundPlanes_Plastics_Yellow_Green___Textured"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Plastics_Yellow_Green___Textured
            ' SolidColor keys mostly come as Glossy, Matte and Reflective triples in Dark, Light
            ' and Medium tiers. The underscore counts differ from color to color, as do a few
            ' finish spellings, and the caller's name must reproduce them exactly. Antique has no
            ' tier, so its keys have one underscore before the finish.
            Case "GroundPlanes_SolidColor_Antique_Glossy"
                ' Since spaces are removed from the family, "SolidColor" and "Solid Color" both
                ' build the same prefix. Under that prefix, "Antique Glossy" gives
                ' "Antique_Glossy" and matches. "Antique - Glossy" gives "Antique___Glossy", which
                ' is the Plastics pattern and misses here.
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Antique_Glossy
            Case "GroundPlanes_SolidColor_Antique_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Antique_Matte
            Case "GroundPlanes_SolidColor_Antique_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Antique_Reflective
            ' Here there are two underscores between the tier and the finish. "Aquamarine Dark -
            ' Glossy" would give three, so the name needs exactly two replaced characters there,
            ' for example "Aquamarine Dark (Glossy" or "Aquamarine Dark, Glossy".
            Case "GroundPlanes_SolidColor_Aquamarine_Dark__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Aquamarine_Dark__Glossy
            Case "GroundPlanes_SolidColor_Aquamarine_Dark__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Aquamarine_Dark__Matte
            Case "GroundPlanes_SolidColor_Aquamarine_Dark__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Aquamarine_Dark__Reflective
            ' The Dark, Light and Medium tiers of Aquamarine share the two-underscore pattern.
            ' Changing only the tier word in a working name therefore reaches the sibling entry:
            ' "Aquamarine Light, Glossy" gives "Aquamarine_Light__Glossy".
            Case "GroundPlanes_SolidColor_Aquamarine_Light__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Aquamarine_Light__Glossy
            Case "GroundPlanes_SolidColor_Aquamarine_Light__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Aquamarine_Light__Matte
            Case "GroundPlanes_SolidColor_Aquamarine_Light__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Aquamarine_Light__Reflective
            Case "GroundPlanes_SolidColor_Aquamarine_Medium__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Aquamarine_Medium__Glossy
            Case "GroundPlanes_SolidColor_Aquamarine_Medium__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Aquamarine_Medium__Matte
            Case "GroundPlanes_SolidColor_Aquamarine_Medium__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Aquamarine_Medium__Reflective
            ' Azure has no tier word, so these keys go straight from the color to the finish, with
            ' two underscores between them.
            Case "GroundPlanes_SolidColor_Azure__Glossy"
                ' A comma followed by a space is one way to get the two underscores these Azure
                ' keys need. "Azure, Glossy" gives "Azure__Glossy" and matches. "Azure Glossy"
                ' gives "Azure_Glossy" and does not.
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Azure__Glossy
            Case "GroundPlanes_SolidColor_Azure__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Azure__Matte
            Case "GroundPlanes_SolidColor_Azure__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Azure__Reflective
            ' Brown follows the Aquamarine pattern. "Brown Dark, Matte" gives "Brown_Dark__Matte"
            ' and reaches the Matte entry two branches below this one.
            Case "GroundPlanes_SolidColor_Brown_Dark__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Brown_Dark__Glossy
            Case "GroundPlanes_SolidColor_Brown_Dark__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Brown_Dark__Matte
            Case "GroundPlanes_SolidColor_Brown_Dark__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Brown_Dark__Reflective
            Case "GroundPlanes_SolidColor_Brown_Light__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Brown_Light__Glossy
            Case "GroundPlanes_SolidColor_Brown_Light__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Brown_Light__Matte
            Case "GroundPlanes_SolidColor_Brown_Light__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Brown_Light__Reflective
            Case "GroundPlanes_SolidColor_Brown_Medium__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Brown_Medium__Glossy
            Case "GroundPlanes_SolidColor_Brown_Medium__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Brown_Medium__Matte
            Case "GroundPlanes_SolidColor_Brown_Medium__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Brown_Medium__Reflective
            ' Cadet Dark keys need two replaced characters before the finish. "Cadet Dark, Glossy"
            ' matches. "Cadet Dark Glossy", with single spaces, gives "Cadet_Dark_Glossy" and
            ' returns False.
            Case "GroundPlanes_SolidColor_Cadet_Dark__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Cadet_Dark__Glossy
            Case "GroundPlanes_SolidColor_Cadet_Dark__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Cadet_Dark__Matte
            Case "GroundPlanes_SolidColor_Cadet_Dark__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Cadet_Dark__Reflective
            Case "GroundPlanes_SolidColor_Cadet_Light__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Cadet_Light__Glossy
            Case "GroundPlanes_SolidColor_Cadet_Light__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Cadet_Light__Matte
            ' Unlike the other Cadet Light entries, this key has one underscore before Reflective,
            ' so the matching name has a single replaced character at that point.
            Case "GroundPlanes_SolidColor_Cadet_Light_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Cadet_Light_Reflective
            Case "GroundPlanes_SolidColor_Cadet_Medium__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Cadet_Medium__Glossy
            Case "GroundPlanes_SolidColor_Cadet_Medium__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Cadet_Medium__Matte
            Case "GroundPlanes_SolidColor_Cadet_Medium__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Cadet_Medium__Reflective
            ' Canary has no tier word and needs two underscores before the finish. "Canary,
            ' Glossy" gives "Canary__Glossy" and matches, while "Canary - Glossy" gives three
            ' underscores and misses.
            Case "GroundPlanes_SolidColor_Canary__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Canary__Glossy
            Case "GroundPlanes_SolidColor_Canary__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Canary__Matte
            Case "GroundPlanes_SolidColor_Canary__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Canary__Reflective
            ' All nine Chartreuse keys use two underscores before the finish, so "Chartreuse
            ' Medium, Reflective" gives "Chartreuse_Medium__Reflective" and matches its branch.
            Case "GroundPlanes_SolidColor_Chartreuse_Dark__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Chartreuse_Dark__Glossy
            Case "GroundPlanes_SolidColor_Chartreuse_Dark__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Chartreuse_Dark__Matte
            Case "GroundPlanes_SolidColor_Chartreuse_Dark__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Chartreuse_Dark__Reflective
            Case "GroundPlanes_SolidColor_Chartreuse_Light__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Chartreuse_Light__Glossy
            Case "GroundPlanes_SolidColor_Chartreuse_Light__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Chartreuse_Light__Matte
            Case "GroundPlanes_SolidColor_Chartreuse_Light__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Chartreuse_Light__Reflective
            Case "GroundPlanes_SolidColor_Chartreuse_Medium__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Chartreuse_Medium__Glossy
            Case "GroundPlanes_SolidColor_Chartreuse_Medium__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Chartreuse_Medium__Matte
            Case "GroundPlanes_SolidColor_Chartreuse_Medium__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Chartreuse_Medium__Reflective
            ' Chocolate Dark and Medium use two underscores before every finish. "Chocolate Dark,
            ' Glossy" gives "Chocolate_Dark__Glossy" and stops here.
            Case "GroundPlanes_SolidColor_Chocolate_Dark__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Chocolate_Dark__Glossy
            Case "GroundPlanes_SolidColor_Chocolate_Dark__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Chocolate_Dark__Matte
            Case "GroundPlanes_SolidColor_Chocolate_Dark__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Chocolate_Dark__Reflective
            Case "GroundPlanes_SolidColor_Chocolate_Light__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Chocolate_Light__Glossy
            Case "GroundPlanes_SolidColor_Chocolate_Light__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Chocolate_Light__Matte
            ' Chocolate Light Reflective also uses one underscore before the finish, while its
            ' Glossy and Matte siblings use two.
            Case "GroundPlanes_SolidColor_Chocolate_Light_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Chocolate_Light_Reflective
            Case "GroundPlanes_SolidColor_Chocolate_Medium__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Chocolate_Medium__Glossy
            Case "GroundPlanes_SolidColor_Chocolate_Medium__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Chocolate_Medium__Matte
            Case "GroundPlanes_SolidColor_Chocolate_Medium__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Chocolate_Medium__Reflective
            ' For Computer Beige the double underscore sits between the color and the tier
            ' ("Beige__Dark"), not before the finish. The Medium entries further down use a single
            ' underscore there.
            Case "GroundPlanes_SolidColor_Computer_Beige__Dark_Glossy"
                ' Here the two replaced characters come right after the color. "Computer Beige,
                ' Dark Glossy" gives "Computer_Beige__Dark_Glossy". "Computer Beige Dark, Glossy"
                ' would move the double underscore to the wrong place and miss.
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Computer_Beige__Dark_Glossy
            Case "GroundPlanes_SolidColor_Computer_Beige__Dark_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Computer_Beige__Dark_Matte
            Case "GroundPlanes_SolidColor_Computer_Beige__Dark_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Computer_Beige__Dark_Reflective
            Case "GroundPlanes_SolidColor_Computer_Beige__Light_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Computer_Beige__Light_Glossy
            Case "GroundPlanes_SolidColor_Computer_Beige__Light_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Computer_Beige__Light_Matte
            Case "GroundPlanes_SolidColor_Computer_Beige__Light_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Computer_Beige__Light_Reflective
            ' These Medium keys have one underscore after "Beige", unlike the Dark and Light keys
            ' above, which have two.
            Case "GroundPlanes_SolidColor_Computer_Beige_Medium_Glossy"
                ' For Medium, single spaces throughout are enough. "Computer Beige Medium Glossy"
                ' gives "Computer_Beige_Medium_Glossy" and matches. Adding a comma after Beige
                ' breaks the match.
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Computer_Beige_Medium_Glossy
            Case "GroundPlanes_SolidColor_Computer_Beige_Medium_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Computer_Beige_Medium_Matte
            Case "GroundPlanes_SolidColor_Computer_Beige_Medium_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Computer_Beige_Medium_Reflective
            ' Cool has no tier word and uses two underscores before each finish.
            Case "GroundPlanes_SolidColor_Cool__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Cool__Glossy
            Case "GroundPlanes_SolidColor_Cool__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Cool__Matte
            Case "GroundPlanes_SolidColor_Cool__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Cool__Reflective
            ' Copper has only a Glossy entry; Matte or Reflective requests for it return False.
            Case "GroundPlanes_SolidColor_Copper_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Copper_Glossy
            ' Coral keys use single underscores throughout. The Light tier spells its last finish
            ' "Reflectivity", so a name ending in "Reflective" finds no Coral Light entry.
            Case "GroundPlanes_SolidColor_Coral_Dark_Glossy"
                ' For Coral, plain single spaces work everywhere. "Coral Dark Glossy" gives
                ' "Coral_Dark_Glossy". A comma and space anywhere in the name adds an underscore
                ' and misses.
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Coral_Dark_Glossy
            Case "GroundPlanes_SolidColor_Coral_Dark_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Coral_Dark_Matte
            Case "GroundPlanes_SolidColor_Coral_Dark_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Coral_Dark_Reflective
            Case "GroundPlanes_SolidColor_Coral_Light_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Coral_Light_Glossy
            Case "GroundPlanes_SolidColor_Coral_Light_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Coral_Light_Matte
            Case "GroundPlanes_SolidColor_Coral_Light_Reflectivity"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Coral_Light_Reflectivity
            Case "GroundPlanes_SolidColor_Coral_Medium_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Coral_Medium_Glossy
            Case "GroundPlanes_SolidColor_Coral_Medium_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Coral_Medium_Matte
            Case "GroundPlanes_SolidColor_Coral_Medium_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Coral_Medium_Reflective
            ' In SolidColor, this green is keyed as "Forest" alone. "Forest Dark, Glossy" gives
            ' "Forest_Dark__Glossy" and matches, but a name containing "Forest Green" builds
            ' "Forest_Green_..." and finds no SolidColor key.
            Case "GroundPlanes_SolidColor_Forest_Dark__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Forest_Dark__Glossy
            Case "GroundPlanes_SolidColor_Forest_Dark__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Forest_Dark__Matte
            Case "GroundPlanes_SolidColor_Forest_Dark__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Forest_Dark__Reflective
            Case "GroundPlanes_SolidColor_Forest_Light__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Forest_Light__Glossy
            Case "GroundPlanes_SolidColor_Forest_Light__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Forest_Light__Matte
            ' Forest Light Reflective has one underscore before the finish, while its siblings
            ' have two.
            Case "GroundPlanes_SolidColor_Forest_Light_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Forest_Light_Reflective
            Case "GroundPlanes_SolidColor_Forest_Medium__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Forest_Medium__Glossy
            Case "GroundPlanes_SolidColor_Forest_Medium__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Forest_Medium__Matte
            Case "GroundPlanes_SolidColor_Forest_Medium__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Forest_Medium__Reflective
            ' Gold Dark and Light have all three finishes. Gold Medium has only Glossy and
            ' Reflective, so a Gold Medium Matte request returns False.
            Case "GroundPlanes_SolidColor_Gold_Dark__Glossy"
                ' Gold Dark needs two replaced characters before the finish. "Gold Dark, Glossy"
                ' gives "Gold_Dark__Glossy" and matches this branch.
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Gold_Dark__Glossy
            Case "GroundPlanes_SolidColor_Gold_Dark__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Gold_Dark__Matte
            Case "GroundPlanes_SolidColor_Gold_Dark__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Gold_Dark__Reflective
            Case "GroundPlanes_SolidColor_Gold_Light__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Gold_Light__Glossy
            Case "GroundPlanes_SolidColor_Gold_Light__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Gold_Light__Matte
            ' This Gold Light key has one underscore before Reflective, while the Glossy and Matte
            ' keys beside it have two.
            Case "GroundPlanes_SolidColor_Gold_Light_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Gold_Light_Reflective
            Case "GroundPlanes_SolidColor_Gold_Medium__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Gold_Medium__Glossy
            Case "GroundPlanes_SolidColor_Gold_Medium__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Gold_Medium__Reflective
            ' In this key the word order is color, finish, then "Metal". A name with "Metal"
            ' before the finish does not reach it.
            Case "GroundPlanes_SolidColor_Grey_Glossy_Metal"
                ' "Grey Glossy Metal", with single spaces, gives "Grey_Glossy_Metal" and matches.
                ' This is the only SolidColor key in the table that ends in "Metal".
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Grey_Glossy_Metal
            ' Indian keys use "Indian" followed directly by a tier. "Indian Dark, Glossy" gives
            ' "Indian_Dark__Glossy" and matches. "Indian Red Dark, Glossy" gives
            ' "Indian_Red_Dark__Glossy" and does not.
            Case "GroundPlanes_SolidColor_Indian_Dark__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Indian_Dark__Glossy
            Case "GroundPlanes_SolidColor_Indian_Dark__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Indian_Dark__Matte
            Case "GroundPlanes_SolidColor_Indian_Dark__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Indian_Dark__Reflective
            Case "GroundPlanes_SolidColor_Indian_Light__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Indian_Light__Glossy
            Case "GroundPlanes_SolidColor_Indian_Light__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Indian_Light__Matte
            Case "GroundPlanes_SolidColor_Indian_Light__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Indian_Light__Reflective
            Case "GroundPlanes_SolidColor_Indian_Medium__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Indian_Medium__Glossy
            Case "GroundPlanes_SolidColor_Indian_Medium__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Indian_Medium__Matte
            Case "GroundPlanes_SolidColor_Indian_Medium__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Indian_Medium__Reflective
            ' Ivory has no tier and uses two underscores before each finish.
            Case "GroundPlanes_SolidColor_Ivory__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Ivory__Glossy
            Case "GroundPlanes_SolidColor_Ivory__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Ivory__Matte
            Case "GroundPlanes_SolidColor_Ivory__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Ivory__Reflective
            ' Khaki keys use single underscores in every position.
            Case "GroundPlanes_SolidColor_Khaki_Dark_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Khaki_Dark_Glossy
            Case "GroundPlanes_SolidColor_Khaki_Dark_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Khaki_Dark_Matte
            Case "GroundPlanes_SolidColor_Khaki_Dark_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Khaki_Dark_Reflective
            Case "GroundPlanes_SolidColor_Khaki_Light_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Khaki_Light_Glossy
            Case "GroundPlanes_SolidColor_Khaki_Light_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Khaki_Light_Matte
            Case "GroundPlanes_SolidColor_Khaki_Light_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Khaki_Light_Reflective
            Case "GroundPlanes_SolidColor_Khaki_Medium_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Khaki_Medium_Glossy
            Case "GroundPlanes_SolidColor_Khaki_Medium_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Khaki_Medium_Matte
            Case "GroundPlanes_SolidColor_Khaki_Medium_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Khaki_Medium_Reflective
            ' Lime Dark and Light put the double underscore between color and tier. Lime Medium
            ' further down uses a single one.
            Case "GroundPlanes_SolidColor_Lime__Dark_Glossy"
                ' "Lime, Dark Glossy" gives "Lime__Dark_Glossy" and matches here. With single
                ' spaces, "Lime Dark Glossy" gives "Lime_Dark_Glossy", which no Case holds.
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Lime__Dark_Glossy
            Case "GroundPlanes_SolidColor_Lime__Dark_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Lime__Dark_Matte
            Case "GroundPlanes_SolidColor_Lime__Dark_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Lime__Dark_Reflective
            Case "GroundPlanes_SolidColor_Lime__Light_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Lime__Light_Glossy
            Case "GroundPlanes_SolidColor_Lime__Light_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Lime__Light_Matte
            Case "GroundPlanes_SolidColor_Lime__Light_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Lime__Light_Reflective
            ' These Lime Medium keys have a single underscore after "Lime", unlike the Dark and
            ' Light keys above.
            Case "GroundPlanes_SolidColor_Lime_Medium_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Lime_Medium_Glossy
            Case "GroundPlanes_SolidColor_Lime_Medium_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Lime_Medium_Matte
            Case "GroundPlanes_SolidColor_Lime_Medium_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Lime_Medium_Reflective
            ' Linen Glossy and Matte use two underscores; Linen Reflective uses one.
            Case "GroundPlanes_SolidColor_Linen__Glossy"
                ' "Linen, Glossy" gives "Linen__Glossy" and matches. For the Reflective entry the
                ' name must use one separator, as "Linen Reflective", so a single naming pattern
                ' cannot reach all three Linen entries.
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Linen__Glossy
            Case "GroundPlanes_SolidColor_Linen__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Linen__Matte
            Case "GroundPlanes_SolidColor_Linen_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Linen_Reflective
            ' Every Magenta key, including Light Reflective, uses two underscores before the
            ' finish. "Magenta Light, Reflective" matches here, although the same pattern does not
            ' work for several other colors.
            Case "GroundPlanes_SolidColor_Magenta_Dark__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Magenta_Dark__Glossy
            Case "GroundPlanes_SolidColor_Magenta_Dark__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Magenta_Dark__Matte
            Case "GroundPlanes_SolidColor_Magenta_Dark__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Magenta_Dark__Reflective
            Case "GroundPlanes_SolidColor_Magenta_Light__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Magenta_Light__Glossy
            Case "GroundPlanes_SolidColor_Magenta_Light__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Magenta_Light__Matte
            Case "GroundPlanes_SolidColor_Magenta_Light__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Magenta_Light__Reflective
            Case "GroundPlanes_SolidColor_Magenta_Medium__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Magenta_Medium__Glossy
            Case "GroundPlanes_SolidColor_Magenta_Medium__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Magenta_Medium__Matte
            Case "GroundPlanes_SolidColor_Magenta_Medium__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Magenta_Medium__Reflective
            ' Maroon Dark and Medium need two replaced characters before each finish. "Maroon
            ' Dark, Glossy" gives "Maroon_Dark__Glossy" and matches.
            Case "GroundPlanes_SolidColor_Maroon_Dark__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Maroon_Dark__Glossy
            Case "GroundPlanes_SolidColor_Maroon_Dark__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Maroon_Dark__Matte
            Case "GroundPlanes_SolidColor_Maroon_Dark__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Maroon_Dark__Reflective
            Case "GroundPlanes_SolidColor_Maroon_Light__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Maroon_Light__Glossy
            Case "GroundPlanes_SolidColor_Maroon_Light__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Maroon_Light__Matte
            ' Maroon Light Reflective uses one underscore before the finish, while the other
            ' Maroon keys use two.
            Case "GroundPlanes_SolidColor_Maroon_Light_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Maroon_Light_Reflective
            Case "GroundPlanes_SolidColor_Maroon_Medium__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Maroon_Medium__Glossy
            Case "GroundPlanes_SolidColor_Maroon_Medium__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Maroon_Medium__Matte
            Case "GroundPlanes_SolidColor_Maroon_Medium__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Maroon_Medium__Reflective
            ' Navy Matte has two underscores before the finish; Navy Glossy and Reflective have
            ' one.
            Case "GroundPlanes_SolidColor_Navy__Matte"
                ' "Navy, Matte" gives "Navy__Matte" and matches. "Navy Matte" gives "Navy_Matte",
                ' which is not a key, while "Navy Glossy" with a single space does match its own
                ' branch below.
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Navy__Matte
            Case "GroundPlanes_SolidColor_Navy_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Navy_Glossy
            Case "GroundPlanes_SolidColor_Navy_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Navy_Reflective
            ' Orange has Dark, Light, Medium and Pale tiers, all with single underscores. The
            ' Light tier spells its last finish "Reflectivity".
            Case "GroundPlanes_SolidColor_Orange_Dark_Glossy"
                ' Orange keys take plain single spaces: "Orange Dark Glossy" gives
                ' "Orange_Dark_Glossy". A name using the two-underscore pattern of other colors
                ' misses here.
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orange_Dark_Glossy
            Case "GroundPlanes_SolidColor_Orange_Dark_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orange_Dark_Matte
            Case "GroundPlanes_SolidColor_Orange_Dark_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orange_Dark_Reflective
            Case "GroundPlanes_SolidColor_Orange_Light_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orange_Light_Glossy
            Case "GroundPlanes_SolidColor_Orange_Light_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orange_Light_Matte
            Case "GroundPlanes_SolidColor_Orange_Light_Reflectivity"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orange_Light_Reflectivity
            Case "GroundPlanes_SolidColor_Orange_Medium_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orange_Medium_Glossy
            Case "GroundPlanes_SolidColor_Orange_Medium_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orange_Medium_Matte
            Case "GroundPlanes_SolidColor_Orange_Medium_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orange_Medium_Reflective
            ' Pale works as a fourth tier word for Orange. "Orange Pale Matte" gives
            ' "Orange_Pale_Matte" and reaches the Matte entry just below.
            Case "GroundPlanes_SolidColor_Orange_Pale_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orange_Pale_Glossy
            Case "GroundPlanes_SolidColor_Orange_Pale_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orange_Pale_Matte
            Case "GroundPlanes_SolidColor_Orange_Pale_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orange_Pale_Reflective
            ' Orange Red Dark and Light put two underscores between "Red" and the tier. Orange Red
            ' Medium uses one.
            Case "GroundPlanes_SolidColor_Orange_Red__Dark_Glossy"
                ' "Orange Red, Dark Glossy" gives "Orange_Red__Dark_Glossy" and matches. With
                ' single spaces, "Orange Red Dark Glossy" gives "Orange_Red_Dark_Glossy", which
                ' matches neither this entry nor any plain Orange entry.
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orange_Red__Dark_Glossy
            Case "GroundPlanes_SolidColor_Orange_Red__Dark_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orange_Red__Dark_Matte
            Case "GroundPlanes_SolidColor_Orange_Red__Dark_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orange_Red__Dark_Reflective
            Case "GroundPlanes_SolidColor_Orange_Red__Light_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orange_Red__Light_Glossy
            Case "GroundPlanes_SolidColor_Orange_Red__Light_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orange_Red__Light_Matte
            Case "GroundPlanes_SolidColor_Orange_Red__Light_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orange_Red__Light_Reflective
            Case "GroundPlanes_SolidColor_Orange_Red_Medium_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orange_Red_Medium_Glossy
            Case "GroundPlanes_SolidColor_Orange_Red_Medium_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orange_Red_Medium_Matte
            Case "GroundPlanes_SolidColor_Orange_Red_Medium_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orange_Red_Medium_Reflective
            ' Orchid uses two underscores before the finish, except Light Reflective, which uses
            ' one.
            Case "GroundPlanes_SolidColor_Orchid_Dark__Glossy"
                ' "Orchid Dark, Glossy" gives "Orchid_Dark__Glossy" and matches. Only Orchid Light
                ' Reflective takes a single separator before its finish.
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orchid_Dark__Glossy
            Case "GroundPlanes_SolidColor_Orchid_Dark__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orchid_Dark__Matte
            Case "GroundPlanes_SolidColor_Orchid_Dark__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orchid_Dark__Reflective
            Case "GroundPlanes_SolidColor_Orchid_Light__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orchid_Light__Glossy
            Case "GroundPlanes_SolidColor_Orchid_Light__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orchid_Light__Matte
            Case "GroundPlanes_SolidColor_Orchid_Light_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orchid_Light_Reflective
            Case "GroundPlanes_SolidColor_Orchid_Medium__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orchid_Medium__Glossy
            Case "GroundPlanes_SolidColor_Orchid_Medium__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orchid_Medium__Matte
            Case "GroundPlanes_SolidColor_Orchid_Medium__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Orchid_Medium__Reflective
            ' Pink adds a Hot tier next to Dark, Light and Medium, all with single underscores.
            Case "GroundPlanes_SolidColor_Pink_Dark_Glossy"
                ' "Pink Dark Glossy", with single spaces, gives "Pink_Dark_Glossy" and matches.
                ' The Hot tier follows the same pattern, as "Pink Hot Glossy".
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pink_Dark_Glossy
            Case "GroundPlanes_SolidColor_Pink_Dark_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pink_Dark_Matte
            Case "GroundPlanes_SolidColor_Pink_Dark_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pink_Dark_Reflective
            Case "GroundPlanes_SolidColor_Pink_Hot_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pink_Hot_Glossy
            Case "GroundPlanes_SolidColor_Pink_Hot_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pink_Hot_Matte
            Case "GroundPlanes_SolidColor_Pink_Hot_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pink_Hot_Reflective
            Case "GroundPlanes_SolidColor_Pink_Light_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pink_Light_Glossy
            Case "GroundPlanes_SolidColor_Pink_Light_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pink_Light_Matte
            Case "GroundPlanes_SolidColor_Pink_Light_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pink_Light_Reflective
            Case "GroundPlanes_SolidColor_Pink_Medium_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pink_Medium_Glossy
            Case "GroundPlanes_SolidColor_Pink_Medium_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pink_Medium_Matte
            Case "GroundPlanes_SolidColor_Pink_Medium_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pink_Medium_Reflective
            ' Plum Dark and Light put two underscores between the color and the tier. Plum Medium
            ' uses one.
            Case "GroundPlanes_SolidColor_Plum__Dark_Glossy"
                ' "Plum, Dark Glossy" gives "Plum__Dark_Glossy" and matches. For Medium, "Plum
                ' Medium Glossy" with single spaces is needed instead.
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Plum__Dark_Glossy
            Case "GroundPlanes_SolidColor_Plum__Dark_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Plum__Dark_Matte
            Case "GroundPlanes_SolidColor_Plum__Dark_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Plum__Dark_Reflective
            Case "GroundPlanes_SolidColor_Plum__Light_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Plum__Light_Glossy
            Case "GroundPlanes_SolidColor_Plum__Light_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Plum__Light_Matte
            Case "GroundPlanes_SolidColor_Plum__Light_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Plum__Light_Reflective
            Case "GroundPlanes_SolidColor_Plum_Medium_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Plum_Medium_Glossy
            Case "GroundPlanes_SolidColor_Plum_Medium_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Plum_Medium_Matte
            Case "GroundPlanes_SolidColor_Plum_Medium_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Plum_Medium_Reflective
            ' Pure has keys with both one and two underscores after "Pure", and some with no tier
            ' at all. Keys that differ only in underscore count, such as "Pure__Dark_Glossy" and
            ' "Pure_Dark_Glossy", are separate entries with separate resources.
            Case "GroundPlanes_SolidColor_Pure__Dark_Glossy"
                ' Separator counts alone decide which Pure resource is written. "Pure, Dark
                ' Glossy" gives "Pure__Dark_Glossy" and reaches this branch. "Pure Dark Glossy"
                ' gives "Pure_Dark_Glossy" and reaches a different branch below, with different
                ' bytes.
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pure__Dark_Glossy
            Case "GroundPlanes_SolidColor_Pure__Dark_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pure__Dark_Matte
            Case "GroundPlanes_SolidColor_Pure__Dark_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pure__Dark_Reflective
            ' These tierless Pure keys ("Pure__Glossy", "Pure__Matte", "Pure__Reflective") need
            ' exactly two replaced characters between "Pure" and the finish.
            Case "GroundPlanes_SolidColor_Pure__Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pure__Glossy
            Case "GroundPlanes_SolidColor_Pure__Light_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pure__Light_Glossy
            Case "GroundPlanes_SolidColor_Pure__Light_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pure__Light_Matte
            Case "GroundPlanes_SolidColor_Pure__Light_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pure__Light_Reflective
            Case "GroundPlanes_SolidColor_Pure__Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pure__Matte
            Case "GroundPlanes_SolidColor_Pure__Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pure__Reflective
            ' Single-underscore Pure keys start here. They are separate from the double-underscore
            ' Pure keys above, and each maps to its own resource.
            Case "GroundPlanes_SolidColor_Pure_Dark_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pure_Dark_Glossy
            Case "GroundPlanes_SolidColor_Pure_Dark_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pure_Dark_Matte
            Case "GroundPlanes_SolidColor_Pure_Dark_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pure_Dark_Reflective
            ' "Pure Light Glossy" reaches this single-underscore entry, and "Pure, Light Glossy"
            ' reaches the double-underscore one above. Both return True, but the file contents
            ' come from different resources, while the file name depends only on the text of the
            ' name.
            Case "GroundPlanes_SolidColor_Pure_Light_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pure_Light_Glossy
            Case "GroundPlanes_SolidColor_Pure_Light_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pure_Light_Matte
            Case "GroundPlanes_SolidColor_Pure_Light_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pure_Light_Reflective
            Case "GroundPlanes_SolidColor_Pure_Medium_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pure_Medium_Glossy
            Case "GroundPlanes_SolidColor_Pure_Medium_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pure_Medium_Matte
            Case "GroundPlanes_SolidColor_Pure_Medium_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Pure_Medium_Reflective
            ' Red keys use single underscores.
            Case "GroundPlanes_SolidColor_Red_Dark_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Red_Dark_Glossy
            Case "GroundPlanes_SolidColor_Red_Dark_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Red_Dark_Glossy
            ' "Red Dark Matte" gives "Red_Dark_Matte" and matches. For Red, single spaces reach
            ' every tier and finish, plus the extra Reflectivity entry under Light.
            Case "GroundPlanes_SolidColor_Red_Dark_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Red_Dark_Matte
            Case "GroundPlanes_SolidColor_Red_Dark_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Red_Dark_Reflective
            Case "GroundPlanes_SolidColor_Red_Light_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Red_Light_Glossy
            Case "GroundPlanes_SolidColor_Red_Light_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Red_Light_Matte
            ' Red Light has both a Reflective and a Reflectivity key. They are separate entries,
            ' and each maps to its own resource.
            Case "GroundPlanes_SolidColor_Red_Light_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Red_Light_Reflective
            Case "GroundPlanes_SolidColor_Red_Light_Reflectivity"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Red_Light_Reflectivity
            Case "GroundPlanes_SolidColor_Red_Medium_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Red_Medium_Glossy
            Case "GroundPlanes_SolidColor_Red_Medium_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Red_Medium_Matte
            Case "GroundPlanes_SolidColor_Red_Medium_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Red_Medium_Reflective
            ' Reddish is spelled with two d's here, unlike the "Redish" Plastics keys above.
            Case "GroundPlanes_SolidColor_Reddish_Dark_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Reddish_Dark_Glossy
            Case "GroundPlanes_SolidColor_Reddish_Dark_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Reddish_Dark_Matte
            Case "GroundPlanes_SolidColor_Reddish_Dark_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Reddish_Dark_Reflective
            ' "Reddish Light Glossy" gives "Reddish_Light_Glossy". The Plastics-style spelling
            ' "Redish Light Glossy" builds "Redish_Light_Glossy", which no SolidColor Case holds.
            Case "GroundPlanes_SolidColor_Reddish_Light_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Reddish_Light_Glossy
            Case "GroundPlanes_SolidColor_Reddish_Light_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Reddish_Light_Matte
            Case "GroundPlanes_SolidColor_Reddish_Light_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Reddish_Light_Reflective
            Case "GroundPlanes_SolidColor_Reddish_Medium_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Reddish_Medium_Glossy
            Case "GroundPlanes_SolidColor_Reddish_Medium_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Reddish_Medium_Matte
            Case "GroundPlanes_SolidColor_Reddish_Medium_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Reddish_Medium_Reflective
            ' This color is spelled "Salomon", and the caller's name must use that spelling to
            ' match.
            Case "GroundPlanes_SolidColor_Salomon_Dark_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Salomon_Dark_Glossy
            Case "GroundPlanes_SolidColor_Salomon_Dark_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Salomon_Dark_Matte
            Case "GroundPlanes_SolidColor_Salomon_Dark_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Salomon_Dark_Reflective
            Case "GroundPlanes_SolidColor_Salomon_Light_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Salomon_Light_Glossy
            Case "GroundPlanes_SolidColor_Salomon_Light_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Salomon_Light_Matte
            Case "GroundPlanes_SolidColor_Salomon_Light_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Salomon_Light_Reflective
            Case "GroundPlanes_SolidColor_Salomon_Medium_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Salomon_Medium_Glossy
            Case "GroundPlanes_SolidColor_Salomon_Medium_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Salomon_Medium_Matte
            Case "GroundPlanes_SolidColor_Salomon_Medium_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Salomon_Medium_Reflective
            ' SolidColor uses "Sandy" where Plastics uses "Sand". "Sandy Dark Glossy" matches
            ' here, and "Sand Dark Glossy" returns False.
            Case "GroundPlanes_SolidColor_Sandy_Dark_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sandy_Dark_Glossy
            Case "GroundPlanes_SolidColor_Sandy_Dark_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sandy_Dark_Matte
            Case "GroundPlanes_SolidColor_Sandy_Dark_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sandy_Dark_Reflective
            Case "GroundPlanes_SolidColor_Sandy_Light_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sandy_Light_Glossy
            Case "GroundPlanes_SolidColor_Sandy_Light_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sandy_Light_Matte
            Case "GroundPlanes_SolidColor_Sandy_Light_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sandy_Light_Reflective
            Case "GroundPlanes_SolidColor_Sandy_Medium_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sandy_Medium_Glossy
            Case "GroundPlanes_SolidColor_Sandy_Medium_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sandy_Medium_Matte
            Case "GroundPlanes_SolidColor_Sandy_Medium_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sandy_Medium_Reflective
            ' "Sea Dark Glossy" gives "Sea_Dark_Glossy". The SolidColor keys use one underscore in
            ' every position for Sea, so any extra separator in the name misses.
            Case "GroundPlanes_SolidColor_Sea_Dark_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sea_Dark_Glossy
            Case "GroundPlanes_SolidColor_Sea_Dark_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sea_Dark_Matte
            Case "GroundPlanes_SolidColor_Sea_Dark_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sea_Dark_Reflective
            Case "GroundPlanes_SolidColor_Sea_Light_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sea_Light_Glossy
            Case "GroundPlanes_SolidColor_Sea_Light_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sea_Light_Matte
            Case "GroundPlanes_SolidColor_Sea_Light_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sea_Light_Reflective
            Case "GroundPlanes_SolidColor_Sea_Medium_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sea_Medium_Glossy
            Case "GroundPlanes_SolidColor_Sea_Medium_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sea_Medium_Matte
            Case "GroundPlanes_SolidColor_Sea_Medium_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sea_Medium_Reflective
            ' Sienna takes single spaces: "Sienna Medium Reflective" gives
            ' "Sienna_Medium_Reflective" and matches its branch below.
            Case "GroundPlanes_SolidColor_Sienna_Dark_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sienna_Dark_Glossy
            Case "GroundPlanes_SolidColor_Sienna_Dark_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sienna_Dark_Matte
            Case "GroundPlanes_SolidColor_Sienna_Dark_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sienna_Dark_Reflective
            Case "GroundPlanes_SolidColor_Sienna_Light_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sienna_Light_Glossy
            Case "GroundPlanes_SolidColor_Sienna_Light_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sienna_Light_Matte
            Case "GroundPlanes_SolidColor_Sienna_Light_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sienna_Light_Reflective
            Case "GroundPlanes_SolidColor_Sienna_Medium_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sienna_Medium_Glossy
            Case "GroundPlanes_SolidColor_Sienna_Medium_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sienna_Medium_Matte
            Case "GroundPlanes_SolidColor_Sienna_Medium_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sienna_Medium_Reflective
            ' Silver has only a Glossy entry in this family.
            Case "GroundPlanes_SolidColor_Silver_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Silver_Glossy
            ' The Sky Light tier spells its last finish "Reflectivity". Sky Dark and Medium use
            ' "Reflective".
            Case "GroundPlanes_SolidColor_Sky_Dark_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sky_Dark_Glossy
            Case "GroundPlanes_SolidColor_Sky_Dark_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sky_Dark_Matte
            Case "GroundPlanes_SolidColor_Sky_Dark_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sky_Dark_Reflective
            ' "Sky Light Glossy" matches here, and "Sky Light Matte" matches the next entry. For
            ' the last Sky Light finish, only "Sky Light Reflectivity" matches.
            Case "GroundPlanes_SolidColor_Sky_Light_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sky_Light_Glossy
            Case "GroundPlanes_SolidColor_Sky_Light_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sky_Light_Matte
            Case "GroundPlanes_SolidColor_Sky_Light_Reflectivity"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sky_Light_Reflectivity
            Case "GroundPlanes_SolidColor_Sky_Medium_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sky_Medium_Glossy
            Case "GroundPlanes_SolidColor_Sky_Medium_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sky_Medium_Matte
            Case "GroundPlanes_SolidColor_Sky_Medium_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Sky_Medium_Reflective
            ' All nine Slate keys use single underscores and the "Reflective" spelling. "Slate
            ' Light Reflective" gives "Slate_Light_Reflective" and matches.
            Case "GroundPlanes_SolidColor_Slate_Dark_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Slate_Dark_Glossy
            Case "GroundPlanes_SolidColor_Slate_Dark_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Slate_Dark_Matte
            Case "GroundPlanes_SolidColor_Slate_Dark_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Slate_Dark_Reflective
            Case "GroundPlanes_SolidColor_Slate_Light_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Slate_Light_Glossy
            Case "GroundPlanes_SolidColor_Slate_Light_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Slate_Light_Matte
            Case "GroundPlanes_SolidColor_Slate_Light_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Slate_Light_Reflective
            Case "GroundPlanes_SolidColor_Slate_Medium_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Slate_Medium_Glossy
            Case "GroundPlanes_SolidColor_Slate_Medium_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Slate_Medium_Matte
            Case "GroundPlanes_SolidColor_Slate_Medium_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Slate_Medium_Reflective
            ' SolidColor keys this color as "Spring" alone, while Plastics uses "Spring_Green".
            ' "Spring Dark Glossy" matches here, but "Spring Green Dark Glossy" does not.
            Case "GroundPlanes_SolidColor_Spring_Dark_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Spring_Dark_Glossy
            Case "GroundPlanes_SolidColor_Spring_Dark_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Spring_Dark_Matte
            Case "GroundPlanes_SolidColor_Spring_Dark_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Spring_Dark_Reflective
            Case "GroundPlanes_SolidColor_Spring_Light_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Spring_Light_Glossy
            Case "GroundPlanes_SolidColor_Spring_Light_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Spring_Light_Matte
            Case "GroundPlanes_SolidColor_Spring_Light_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Spring_Light_Reflective
            Case "GroundPlanes_SolidColor_Spring_Medium_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Spring_Medium_Glossy
            Case "GroundPlanes_SolidColor_Spring_Medium_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Spring_Medium_Matte
            Case "GroundPlanes_SolidColor_Spring_Medium_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Spring_Medium_Reflective
            ' Steel Light has no Reflective key. In its place it has a second Glossy entry whose
            ' key ends "Glossy__2_", which a name like "Steel Light Glossy (2)" produces.
            Case "GroundPlanes_SolidColor_Steel_Dark_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Steel_Dark_Glossy
            Case "GroundPlanes_SolidColor_Steel_Dark_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Steel_Dark_Matte
            Case "GroundPlanes_SolidColor_Steel_Dark_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Steel_Dark_Reflective
            Case "GroundPlanes_SolidColor_Steel_Light_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Steel_Light_Glossy
            ' Space, "(" and ")" each become one underscore, so "Glossy (2)" turns into
            ' "Glossy__2_". The file written will still be named "Steel Light Glossy (2).rmtl",
            ' because the file name uses the unsanitized name.
            Case "GroundPlanes_SolidColor_Steel_Light_Glossy__2_"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Steel_Light_Glossy__2_
            ' Steel Light has Glossy, the "(2)" Glossy variant and Matte. "Steel Light Matte"
            ' gives "Steel_Light_Matte" and matches, while "Steel Light Reflective" reaches Case
            ' Else.
            Case "GroundPlanes_SolidColor_Steel_Light_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Steel_Light_Matte
            ' Steel Medium has all three finishes with single underscores. "Steel Medium Glossy"
            ' gives "Steel_Medium_Glossy" and matches.
            Case "GroundPlanes_SolidColor_Steel_Medium_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Steel_Medium_Glossy
            Case "GroundPlanes_SolidColor_Steel_Medium_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Steel_Medium_Matte
            Case "GroundPlanes_SolidColor_Steel_Medium_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Steel_Medium_Reflective
            ' "Tan Dark Glossy" gives "Tan_Dark_Glossy". The tier must come between the color and
            ' the finish, so "Tan Glossy Dark" misses.
            Case "GroundPlanes_SolidColor_Tan_Dark_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Tan_Dark_Glossy
            Case "GroundPlanes_SolidColor_Tan_Dark_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Tan_Dark_Matte
            Case "GroundPlanes_SolidColor_Tan_Dark_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Tan_Dark_Reflective
            Case "GroundPlanes_SolidColor_Tan_Light_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Tan_Light_Glossy
            Case "GroundPlanes_SolidColor_Tan_Light_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Tan_Light_Matte
            Case "GroundPlanes_SolidColor_Tan_Light_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Tan_Light_Reflective
            Case "GroundPlanes_SolidColor_Tan_Medium_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Tan_Medium_Glossy
            Case "GroundPlanes_SolidColor_Tan_Medium_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Tan_Medium_Matte
            Case "GroundPlanes_SolidColor_Tan_Medium_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Tan_Medium_Reflective
            ' Turquoise takes single spaces across all three tiers. "Turquoise Light Matte" gives
            ' "Turquoise_Light_Matte" and matches.
            Case "GroundPlanes_SolidColor_Turquoise_Dark_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Turquoise_Dark_Glossy
            Case "GroundPlanes_SolidColor_Turquoise_Dark_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Turquoise_Dark_Matte
            Case "GroundPlanes_SolidColor_Turquoise_Dark_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Turquoise_Dark_Reflective
            Case "GroundPlanes_SolidColor_Turquoise_Light_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Turquoise_Light_Glossy
            Case "GroundPlanes_SolidColor_Turquoise_Light_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Turquoise_Light_Matte
            Case "GroundPlanes_SolidColor_Turquoise_Light_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Turquoise_Light_Reflective
            Case "GroundPlanes_SolidColor_Turquoise_Medium_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Turquoise_Medium_Glossy
            Case "GroundPlanes_SolidColor_Turquoise_Medium_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Turquoise_Medium_Matte
            Case "GroundPlanes_SolidColor_Turquoise_Medium_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Turquoise_Medium_Reflective
            ' Umber keys put the shade word after the color ("Umber_Burnt", "Umber_Raw"), unlike
            ' the Plastics keys, which use "Burnt_Umber" and "Raw_Umber".
            Case "GroundPlanes_SolidColor_Umber_Burnt_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Umber_Burnt_Glossy
            Case "GroundPlanes_SolidColor_Umber_Burnt_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Umber_Burnt_Matte
            Case "GroundPlanes_SolidColor_Umber_Burnt_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Umber_Burnt_Reflective
            Case "GroundPlanes_SolidColor_Umber_Raw_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Umber_Raw_Glossy
            Case "GroundPlanes_SolidColor_Umber_Raw_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Umber_Raw_Matte
            Case "GroundPlanes_SolidColor_Umber_Raw_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Umber_Raw_Reflective
            ' "Violet Dark Glossy" gives "Violet_Dark_Glossy" and matches. SolidColor has no
            ' Violet Blue keys, so a name starting "Violet Blue" with this family returns False.
            Case "GroundPlanes_SolidColor_Violet_Dark_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Violet_Dark_Glossy
            Case "GroundPlanes_SolidColor_Violet_Dark_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Violet_Dark_Matte
            Case "GroundPlanes_SolidColor_Violet_Dark_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Violet_Dark_Reflective
            Case "GroundPlanes_SolidColor_Violet_Light_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Violet_Light_Glossy
            Case "GroundPlanes_SolidColor_Violet_Light_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Violet_Light_Matte
            Case "GroundPlanes_SolidColor_Violet_Light_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Violet_Light_Reflective
            Case "GroundPlanes_SolidColor_Violet_Medium_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Violet_Medium_Glossy
            Case "GroundPlanes_SolidColor_Violet_Medium_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Violet_Medium_Matte
            Case "GroundPlanes_SolidColor_Violet_Medium_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Violet_Medium_Reflective
            ' Wheat has no tier, and its keys use single underscores.
            Case "GroundPlanes_SolidColor_Wheat_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Wheat_Glossy
            Case "GroundPlanes_SolidColor_Wheat_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Wheat_Matte
            Case "GroundPlanes_SolidColor_Wheat_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Wheat_Reflective
            ' Yellow has no tier, and its last finish is spelled "Reflectivity". Yellow Green has
            ' only a Dark tier.
            Case "GroundPlanes_SolidColor_Yellow_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Yellow_Glossy
            ' "Yellow Green Dark Glossy" gives "Yellow_Green_Dark_Glossy" and matches here.
            ' "Yellow Glossy" matches the shorter key just above, because each comparison is for
            ' the whole string.
            Case "GroundPlanes_SolidColor_Yellow_Green_Dark_Glossy"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Yellow_Green_Dark_Glossy
            Case "GroundPlanes_SolidColor_Yellow_Green_Dark_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Yellow_Green_Dark_Matte
            Case "GroundPlanes_SolidColor_Yellow_Green_Dark_Reflective"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Yellow_Green_Dark_Reflective
            Case "GroundPlanes_SolidColor_Yellow_Matte"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Yellow_Matte
            Case "GroundPlanes_SolidColor_Yellow_Reflectivity"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_SolidColor_Yellow_Reflectivity
            ' Wood names are mostly single words and pass through the sanitizer unchanged. For
            ' example, "Oak" gives "GroundPlanes_Wood_Oak".
            Case "GroundPlanes_Wood_Afromosia"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Wood_Afromosia
            ' Family text is stripped of spaces only, so "Wood " with a trailing space still gives
            ' "GroundPlanes_Wood_". A leading space in the name is different: " Oak" gives "_Oak",
            ' which makes "GroundPlanes_Wood__Oak", and that misses.
            Case "GroundPlanes_Wood_Agba"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Wood_Agba
            Case "GroundPlanes_Wood_Ako"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Wood_Ako
            Case "GroundPlanes_Wood_Ayous"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Wood_Ayous
            Case "GroundPlanes_Wood_Bosse"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Wood_Bosse
            ' "Cork Coarse" gives "Cork_Coarse" and matches. "Cork-Coarse" also matches, because a
            ' hyphen maps to the same single underscore.
            Case "GroundPlanes_Wood_Cork_Coarse"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Wood_Cork_Coarse
            Case "GroundPlanes_Wood_Cork_Fine"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Wood_Cork_Fine
            Case "GroundPlanes_Wood_Erable"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Wood_Erable
            Case "GroundPlanes_Wood_Iroko"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Wood_Iroko
            Case "GroundPlanes_Wood_Maple"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Wood_Maple
            Case "GroundPlanes_Wood_Oak"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Wood_Oak
            Case "GroundPlanes_Wood_Pine"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Wood_Pine
            Case "GroundPlanes_Wood_Teak"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Wood_Teak
            ' This Wood key has three underscores before "BraidedRope", and "BraidedRope" has no
            ' separator inside it. A name like "Textile - BraidedRope" produces this key, while
            ' "Braided Rope" would add another underscore and not match.
            Case "GroundPlanes_Wood_Textile___BraidedRope"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Wood_Textile___BraidedRope
            Case "GroundPlanes_Wood_Walnut"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Wood_Walnut
            ' Wood Board numbers have no leading zero, unlike the Concrete numbers. "Wood Board 1"
            ' matches, while "Wood Board 01" gives "Wood_Board_01" and returns False.
            Case "GroundPlanes_Wood_Wood_Board_1"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Wood_Wood_Board_1
            Case "GroundPlanes_Wood_Wood_Board_2"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Wood_Wood_Board_2
            Case "GroundPlanes_Wood_Wood_Board_3"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Wood_Wood_Board_3
            Case "GroundPlanes_Wood_Wood_Board_4"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Wood_Wood_Board_4
            Case "GroundPlanes_Wood_Wood_Board_5"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Wood_Wood_Board_5
            ' With family "Wood", "Wood Chips" gives "GroundPlanes_Wood_Wood_Chips". The name
            ' "Chips" alone gives "GroundPlanes_Wood_Chips" and misses.
            Case "GroundPlanes_Wood_Wood_Chips"
                objectResource = My.Resources.ResourceGroundPlane.GroundPlanes_Wood_Wood_Chips
            ' Unknown keys leave here, before the FileStream is opened. Because the lookup comes
            ' first, a name that matches nothing never creates or truncates a file in the target
            ' folder.
            Case Else
                ' Both a Nothing family and an unmatched key give False, so the return value
                ' cannot tell the caller which of the two happened.
                Return False
        End Select

        ' This narrows Object to Byte() implicitly. A resource of any other type would throw
        ' InvalidCastException here rather than return False.
        shaderfileByte = objectResource
        ' This covers a resource property that returns Nothing. In that case no file is created
        ' and the result is False. A zero-length array does not stop here, so it produces an empty
        ' .rmtl file and True.
        If shaderfileByte Is Nothing Then Return False

        ' pathToCreateFile is concatenated as is, so it must end with a directory separator. For
        ' example, "mats\" and "Oak" give "mats\Oak.rmtl", but "mats" and "Oak" give
        ' "matsOak.rmtl" in the parent folder. Only names that matched a key get this far, so the
        ' name part contains only letters, digits, underscores, spaces, commas, hyphens and
        ' parentheses. FileMode.Create replaces an existing file of the same name without asking.
        ' Two display names that sanitize to the same key write the same bytes under different
        ' file names.
        outStream = New FileStream(pathToCreateFile & name & ".rmtl", FileMode.Create)
        ' The whole array is written in one call, from offset 0 for its full length.
        Try
            ' Write is given the array, a start offset of 0 and a count equal to Length, so a
            ' 2048-byte resource is written as bytes 0 through 2047. If Write throws, the Finally
            ' block still closes the stream and the exception reaches the caller, and the file
            ' already created by the constructor stays in place.
            outStream.Write(shaderfileByte, 0, shaderfileByte.Length)
        Finally
            ' The stream is closed before returning, so the file is complete and its handle released
            ' by the time the caller sees True.
            outStream.Close()
        End Try

        ' The file is already closed at this point. Dropping these references and forcing a
        ' collection has no effect on what was written.
        shaderfileByte = Nothing
        objectResource = Nothing
        outStream = Nothing
        ' GC.Collect runs a collection across all generations on the calling thread before the
        ' method returns True.
        GC.Collect()

        ' True means a matching resource was found, written in full, and the stream closed.
        Return True
    End Function


#End Region


End Class
