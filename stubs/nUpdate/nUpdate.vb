' Stand-in for the nUpdate library, which is not served here. It only checks for an update: it
' downloads the update configuration from the manager's URI (a JSON list of entries, each with a
' "Version", see updates.json beside this file), compares the newest version listed with the running
' program's version and tells the user the answer in German. It installs nothing.
Imports System.Globalization
Imports System.Net
Imports System.Reflection
Imports System.Windows.Forms
Imports Newtonsoft.Json.Linq
Imports nUpdate.Updating

Namespace Updating

    Public Class UpdateManager

        Private ReadOnly configurationUri As Uri

        Public Sub New(updateConfigurationFileUri As Uri, publicKey As String, languageCulture As CultureInfo)
            configurationUri = updateConfigurationFileUri
        End Sub

        ''' <summary>The newest version listed when it is newer than the running program's, else Nothing.</summary>
        Friend Function SearchForUpdates() As Version
            Dim configuration As String
            Using client As New WebClient With {.Encoding = Text.Encoding.UTF8}
                configuration = client.DownloadString(configurationUri)
            End Using
            Dim newest = JArray.Parse(configuration).Select(Function(entry) Version.Parse(CStr(entry("Version")))).Max()
            Return If(newest > Assembly.GetEntryAssembly().GetName().Version, newest, Nothing)
        End Function

    End Class

End Namespace

Public Class UpdaterUI

    Private ReadOnly manager As UpdateManager
    Private ReadOnly context As SynchronizationContext

    Public Sub New(updateManager As UpdateManager, context As SynchronizationContext)
        manager = updateManager
        Me.context = context
    End Sub

    ''' <summary>Checks in the background and shows the answer on the given context.</summary>
    Public Sub ShowUserInterface()
        Task.Run(Sub()
                     Dim message As String
                     Try
                         Dim newer = manager.SearchForUpdates()
                         message = If(newer Is Nothing, "Es ist keine neuere Version verfügbar.",
                                      "Eine neue Version ist verfügbar: " & newer.ToString())
                     Catch ex As WebException When ex.Status <> WebExceptionStatus.ProtocolError
                         message = "Die Suche nach Updates ist fehlgeschlagen: Der Update-Server ist nicht erreichbar." &
                                   vbCrLf & ex.Message
                     Catch ex As Exception
                         message = "Die Suche nach Updates ist fehlgeschlagen: Die Update-Konfiguration konnte nicht gelesen werden." &
                                   vbCrLf & ex.Message
                     End Try
                     If context Is Nothing Then
                         Show(message)
                     Else
                         context.Post(AddressOf Show, message)
                     End If
                 End Sub)
    End Sub

    Private Sub Show(message As Object)
        MessageBox.Show(CStr(message), "Update", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

End Class
