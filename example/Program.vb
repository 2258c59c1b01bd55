' Does the host program's part: makes one of the three calls from the command line and prints
' the Boolean that comes back.
Module Program
    Sub Main(args As String())
        Select Case args(0)
            Case "material"
                Console.WriteLine(New ZalreVel.RRS_MAT().CreateMaterialFile(args(1), args(2), args(3)))
            Case "environment"
                Console.WriteLine(New EvsaVanRenderStudioEnvironment.RRS_ENV().CreateEnvFile(args(1), args(2)))
            Case "groundplane"
                Console.WriteLine(New EvsaVanRenderStudioGroundPlanes.RRS_GP().CreateGPMaterialFile(args(1), args(2), args(3)))
        End Select
    End Sub
End Module
