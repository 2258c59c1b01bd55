Imports System.IO
Imports System.Text
Imports Xunit

Public Class MaterialTests
    ''' <summary>
    ''' Each test instance gets a fresh, empty temp directory, and the trailing separator allows
    ''' plain path concatenation.
    ''' </summary>
    Private ReadOnly folder As String = Directory.CreateTempSubdirectory().FullName & Path.DirectorySeparatorChar
    Private ReadOnly materials As New ZalreVel.RRS_MAT()

    <Fact>
    Public Sub WritesMaterialsOfTwoFamilies()
        Assert.True(materials.CreateMaterialFile("Gems", "Almandite (Red-Violet)", folder))
        Assert.True(materials.CreateMaterialFile("Metal", "Gold 18k Red Sand Blast", folder))

        ' Spaces, parentheses and the hyphen each map to one underscore, so Almandite (Red-Violet)
        ' gives Almandite__Red_Violet_, and the file keeps the raw name plus .rmtl.
        Assert.Equal(Encoding.ASCII.GetBytes("Material_Gems_Almandite__Red_Violet_"), File.ReadAllBytes(folder & "Almandite (Red-Violet).rmtl"))
        Assert.Equal(Encoding.ASCII.GetBytes("Material_Metal_Gold_18k_Red_Sand_Blast"), File.ReadAllBytes(folder & "Gold 18k Red Sand Blast.rmtl"))
        Assert.Equal(2, Directory.GetFiles(folder).Length)
    End Sub

    <Fact>
    Public Sub NothingFamilyAndUnknownNameReturnFalseAndWriteNoFile()
        Assert.False(materials.CreateMaterialFile(Nothing, "Ruby", folder))
        ' A known family paired with an unlisted name also fails, and no file is written.
        Assert.False(materials.CreateMaterialFile("Gems", "Opal", folder))

        Assert.Empty(Directory.GetFiles(folder))
    End Sub
End Class
