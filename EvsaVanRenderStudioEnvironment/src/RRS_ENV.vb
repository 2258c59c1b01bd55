' Copies one of the environment resources embedded in the program out to a ".renv" file on disk.
' CreateEnvFile turns a display name into a resource key and picks the matching byte resource. It
' then writes those bytes to a file named after the original display name. It returns True only
' when a file was written.
Imports System.IO

Public Class RRS_ENV
    Public Function CreateEnvFile(ByVal name As String, ByVal pathToCreateFile As String) As Boolean

        Dim outStream As FileStream
        Dim enviroBinary As Byte()
        Dim keyName As String = name
        ' Spaces, commas, hyphens and parentheses each become underscores, so "Meeting Room" gives
        ' the key "Environment_Meeting_Room".
        keyName = keyName.Replace(" ", "_")
        keyName = keyName.Replace(",", "_")
        keyName = keyName.Replace("-", "_")
        keyName = keyName.Replace("(", "_")
        keyName = keyName.Replace(")", "_")
        Dim resource As Object
        Dim ResName As String = "Environment_" & keyName

        ' A name that matches no case returns False here, before any file is opened or created.
        Select Case ResName
            Case "Environment_Default"
                resource = My.Resources.ResourceENV.Environment_Default
            Case "Environment_Meeting_Room"
                resource = My.Resources.ResourceENV.Environment_Meeting_Room
            Case "Environment_Pool"
                resource = My.Resources.ResourceENV.Environment_Pool
            Case "Environment_Sankeien_Garden"
                resource = My.Resources.ResourceENV.Environment_Sankeien_Garden
            Case "Environment_Sankeien_Pagoda"
                resource = My.Resources.ResourceENV.Environment_Sankeien_Pagoda
            Case "Environment_Seoul"
                resource = My.Resources.ResourceENV.Environment_Seoul
            Case "Environment_StudioA"
                resource = My.Resources.ResourceENV.Environment_StudioA
            Case "Environment_StudioB"
                resource = My.Resources.ResourceENV.Environment_StudioB
            Case "Environment_StudioC"
                resource = My.Resources.ResourceENV.Environment_StudioC
            Case "Environment_StudioD"
                resource = My.Resources.ResourceENV.Environment_StudioD
            Case "Environment_StudioE"
                resource = My.Resources.ResourceENV.Environment_StudioE
            Case "Environment_StudioF"
                resource = My.Resources.ResourceENV.Environment_StudioF
            Case "Environment_StudioG"
                resource = My.Resources.ResourceENV.Environment_StudioG
            Case "Environment_StudioH"
                resource = My.Resources.ResourceENV.Environment_StudioH
            Case "Environment_Sunrise"
                resource = My.Resources.ResourceENV.Environment_Sunrise
            Case Else
                Return False
        End Select

        ' The resource is treated as a raw byte array, and its bytes are the whole file content.
        enviroBinary = CType(resource, Byte())

        If Not enviroBinary Is Nothing Then
            ' The file name uses the unmodified name, not keyName, joined directly to the folder,
            ' so the folder needs a trailing separator: "C:\envs\" plus "Meeting Room" gives
            ' "C:\envs\Meeting Room.renv". FileMode.Create replaces any existing file.
            outStream = New FileStream(pathToCreateFile & name & ".renv", FileMode.Create)
            Try
                outStream.Write(enviroBinary, 0, enviroBinary.Length)
            Finally
                ' Closing in Finally releases the file even if Write throws, and the exception
                ' then reaches the caller instead of a False result.
                outStream.Close()
            End Try
            resource = Nothing
            enviroBinary = Nothing
            outStream = Nothing
            GC.Collect()
            Return True
        Else
            Return False
        End If

    End Function

End Class
