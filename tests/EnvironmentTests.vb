Imports System.IO
Imports System.Text
Imports Xunit

Public Class EnvironmentTests
    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets its own empty temp directory;
    ''' the trailing separator lets paths be built by plain concatenation.
    ''' </summary>
    Private ReadOnly folder As String = Directory.CreateTempSubdirectory().FullName & Path.DirectorySeparatorChar
    Private ReadOnly environments As New EvsaVanRenderStudioEnvironment.RRS_ENV()

    <Fact>
    Public Sub WritesTwoEnvironments()
        Assert.True(environments.CreateEnvFile("Meeting Room", folder))
        Assert.True(environments.CreateEnvFile("Sankeien Garden", folder))

        ' The expected bytes are Environment_ followed by the name with each space turned into an
        ' underscore, while the file is named after the raw name plus .renv.
        Assert.Equal(Encoding.ASCII.GetBytes("Environment_Meeting_Room"), File.ReadAllBytes(folder & "Meeting Room.renv"))
        Assert.Equal(Encoding.ASCII.GetBytes("Environment_Sankeien_Garden"), File.ReadAllBytes(folder & "Sankeien Garden.renv"))
        Assert.Equal(2, Directory.GetFiles(folder).Length)
    End Sub

    <Fact>
    Public Sub UnknownNameReturnsFalseAndWritesNoFile()
        Assert.False(environments.CreateEnvFile("Beach", folder))

        Assert.Empty(Directory.GetFiles(folder))
    End Sub
End Class
