Imports System.Net

''' <summary>
''' Reads the newest version's number from the update server for frmAppUpdate, and names the
''' address its download comes from. A failure to reach the server is passed to the caller.
''' </summary>
Module Web_update

    Public Downuri As String

    Sub Main()
        Using webClient As New WebClient
            frmAppUpdate.strWebVersion = webClient.DownloadString(My.Resources.URIVersionFilePath & My.Resources.URIVersionFileName).Trim
        End Using
        Downuri = My.Resources.URIDownloadFilePath & My.Resources.URIDownloadFileName
    End Sub

End Module
