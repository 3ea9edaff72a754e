' Checks whether a newer build has been published online. It downloads the deployment manifest,
' takes the version from its assemblyIdentity element and compares it with the running assembly's
' version. TipusActualitzacio is the public entry point. It calls PublishedVersion and turns any
' network or parsing failure there into SenseActualitzacions.
Imports System.Reflection
Imports System.Deployment.Application
Imports System.Net
Imports System.Text

Public Class ControlActualitzacions

    ''' <summary>
    ''' Outcome of the check: a higher major or minor number means a stable release, and a higher
    ''' build number alone means a beta.
    ''' </summary>
    Public Enum eTipusActualitzacio
        SenseActualitzacions
        VersioEstable
        VersioBeta
    End Enum

    Private Shared Function PublishedVersion() As Version
        Dim detectorDeArquitectura As String = "AnyCPU"
        Dim stringVersion As String = String.Empty
        Dim millorDeUrl As String = String.Empty
        Try
            ' CurrentDeployment throws when the program was not installed through ClickOnce, so
            ' the catch falls back to a fixed manifest address.
            millorDeUrl = ApplicationDeployment.CurrentDeployment.UpdateLocation.AbsoluteUri
        Catch ex As Exception
            If detectorDeArquitectura = "x86" Then
                millorDeUrl = "http://www.updates.example/lite64/ObratorLite.application"
            Else
                millorDeUrl = "http://www.updates.example/lite/ObratorLite.application"
            End If
        End Try
        Dim request As WebRequest = WebRequest.Create(millorDeUrl)
        Dim xmlDocument As String
        Using response As WebResponse = request.GetResponse
            'Read the deployment manifest online so we can read its version number directly
            Using reader As New IO.StreamReader(response.GetResponseStream, System.Text.Encoding.UTF8)
                xmlDocument = reader.ReadToEnd
            End Using
        End Using
        'Extract the value of the version attribute of the application's <assemblyIdentity
        Dim j As Integer = xmlDocument.IndexOf("<assemblyIdentity name=" & Chr(34) & "ObratorLite.application" & _
                                               Chr(34) & " version=")
        Dim myString As String = "version=" & Chr(34)
        Dim i As Integer = xmlDocument.IndexOf(myString, j) + myString.Length
        Dim k As Integer = xmlDocument.IndexOf(Chr(34), i)
        Dim versionString As String = xmlDocument.Substring(i, k - i)
        ' Exactly four numeric parts are expected. Fewer parts or a non-number throws, which the
        ' caller reports as no update.
        Dim arr() As String = versionString.Split("."c)
        Return New Version(Integer.Parse(arr(0)), Integer.Parse(arr(1)), Integer.Parse(arr(2)), Integer.Parse(arr(3)))
    End Function

    ''' <summary>
    ''' Comprueba si por Web existe una versión más moderna y devuelve el tipo de versión más 
    ''' moderna (estable o beta).
    ''' Y si no hay ninguna por Web devuelve SenseActualitzacions
    ''' </summary>
    Public Shared Function TipusActualitzacio() As eTipusActualitzacio
        Dim VerActual As Version = Nothing
        Try
            VerActual = Assembly.GetExecutingAssembly.GetName.Version
        Catch ex As Exception
            Return eTipusActualitzacio.SenseActualitzacions
        End Try

        Dim verPublicada As Version
        Try
            verPublicada = PublishedVersion()
        Catch ex As Exception
            Return eTipusActualitzacio.SenseActualitzacions
        End Try

        If verPublicada.Major > VerActual.Major Then
            Return eTipusActualitzacio.VersioEstable
        ElseIf verPublicada.Major < VerActual.Major Then
            Return eTipusActualitzacio.SenseActualitzacions
        End If

        If verPublicada.Minor > VerActual.Minor Then
            Return eTipusActualitzacio.VersioEstable
        ElseIf verPublicada.Minor < VerActual.Minor Then
            Return eTipusActualitzacio.SenseActualitzacions
        End If

        If verPublicada.Build > VerActual.Build Then
            Return eTipusActualitzacio.VersioBeta
        End If
        Return eTipusActualitzacio.SenseActualitzacions
    End Function
End Class
