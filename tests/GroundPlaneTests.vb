Imports System.IO
Imports System.Text
Imports Xunit

Public Class GroundPlaneTests
    ''' <summary>
    ''' Each test instance gets a fresh, empty temp directory, ending in a separator so file paths
    ''' can be joined by concatenation.
    ''' </summary>
    Private ReadOnly folder As String = Directory.CreateTempSubdirectory().FullName & Path.DirectorySeparatorChar
    Private ReadOnly groundPlanes As New EvsaVanRenderStudioGroundPlanes.RRS_GP()

    <Fact>
    Public Sub WritesTwoGroundPlanes()
        Assert.True(groundPlanes.CreateGPMaterialFile("Wood", "Oak", folder))
        Assert.True(groundPlanes.CreateGPMaterialFile("Solid Color", "Steel Light Glossy (2)", folder))

        Assert.Equal(Encoding.ASCII.GetBytes("GroundPlanes_Wood_Oak"), File.ReadAllBytes(folder & "Oak.rmtl"))
        ' The family drops its space entirely (Solid Color becomes SolidColor), while in the name
        ' each space and parenthesis becomes an underscore, so (2) ends up as __2_.
        Assert.Equal(Encoding.ASCII.GetBytes("GroundPlanes_SolidColor_Steel_Light_Glossy__2_"), File.ReadAllBytes(folder & "Steel Light Glossy (2).rmtl"))
        Assert.Equal(2, Directory.GetFiles(folder).Length)
    End Sub

    <Fact>
    Public Sub NothingFamilyAndNameOfOtherCaseReturnFalseAndWriteNoFile()
        Assert.False(groundPlanes.CreateGPMaterialFile(Nothing, "Oak", folder))
        ' Name lookup is case-sensitive, so a lowercase oak is rejected even under a valid family.
        Assert.False(groundPlanes.CreateGPMaterialFile("Wood", "oak", folder))

        Assert.Empty(Directory.GetFiles(folder))
    End Sub
End Class
