Imports System.IO
Imports System.Resources
Imports System.Reflection

Public Class RRS_ENV
    ''' <summary>
    ''' Returns True only after the .renv file is written; file errors propagate as exceptions.
    ''' </summary>
    Public Function CreateEnvFile(ByVal name As String, ByVal pathToCreateFile As String) As Boolean

        Dim outStream As FileStream
        Dim rm As ResourceManager
        Dim enviroBinary As [Byte]()
        Dim myString As String = name
        ' Turns the display name into a resource key: spaces, commas, hyphens and parentheses
        ' become underscores, so "Meeting Room" gives "Environment_Meeting_Room". name must not be
        ' Nothing.
        myString = myString.Replace(" ", "_")
        myString = myString.Replace(",", "_")
        myString = myString.Replace("-", "_")
        myString = myString.Replace("(", "_")
        myString = myString.Replace(")", "_")
        Dim String1 As Object
        Dim ResName As String = "Environment_" & myString

        rm = New ResourceManager("My.Resources.ResourceENV", Assembly.GetExecutingAssembly())

        enviroBinary = Nothing
        String1 = Nothing

        Select Case ResName
            Case "Environment_Default"
                String1 = My.Resources.ResourceENV.Environment_Default
            Case "Environment_Meeting_Room"
                String1 = My.Resources.ResourceENV.Environment_Meeting_Room
            Case "Environment_Pool"
                String1 = My.Resources.ResourceENV.Environment_Pool
            Case "Environment_Sankeien_Garden"
                String1 = My.Resources.ResourceENV.Environment_Sankeien_Garden
            Case "Environment_Sankeien_Pagoda"
                String1 = My.Resources.ResourceENV.Environment_Sankeien_Pagoda
            Case "Environment_Seoul"
                String1 = My.Resources.ResourceENV.Environment_Seoul
            Case "Environment_StudioA"
                String1 = My.Resources.ResourceENV.Environment_StudioA
            Case "Environment_StudioB"
                String1 = My.Resources.ResourceENV.Environment_StudioB
            Case "Environment_StudioC"
                String1 = My.Resources.ResourceENV.Environment_StudioC
            Case "Environment_StudioD"
                String1 = My.Resources.ResourceENV.Environment_StudioD
            Case "Environment_StudioE"
                String1 = My.Resources.ResourceENV.Environment_StudioE
            Case "Environment_StudioF"
                String1 = My.Resources.ResourceENV.Environment_StudioF
            Case "Environment_StudioG"
                String1 = My.Resources.ResourceENV.Environment_StudioG
            Case "Environment_StudioH"
                String1 = My.Resources.ResourceENV.Environment_StudioH
            Case "Environment_Sunrise"
                String1 = My.Resources.ResourceENV.Environment_Sunrise
            ' Unknown names return before any file is touched.
            Case Else
                Return False
        End Select

        enviroBinary = CType(String1, Byte())

        ' A missing resource yields Nothing, so nothing is written.
        If Not enviroBinary Is Nothing Then
            ' The file takes the caller's original name, not the normalized key. The folder is
            ' joined by plain concatenation, so pathToCreateFile must end with a separator.
            ' FileMode.Create overwrites an existing file.
            outStream = New FileStream(pathToCreateFile & name & ".renv", FileMode.Create)
            Try
                outStream.Write(enviroBinary, 0, enviroBinary.Length)
            Finally
                outStream.Close()
            End Try
            String1 = Nothing
            enviroBinary = Nothing
            outStream = Nothing
            GC.Collect()
            Return True
        Else
            Return False
        End If

    End Function

End Class
