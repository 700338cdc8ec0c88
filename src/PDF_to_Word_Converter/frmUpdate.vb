Namespace PDF_to_Word_Converter
Public Class frmUpdate

    ''' <summary>
    ''' Downloads the newest version number, a plain text such as 1.2.0.0, from the updateUrl
    ''' setting and says how this copy's version compares with it, or why the check failed.
    ''' </summary>
    Private Sub frmUpdate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim latest As Version
            Using client As New MyWebClient()
                latest = New Version(client.DownloadString(My.Settings.updateUrl).Trim())
            End Using
            If latest > My.Application.Info.Version Then
                lblMessage.Text = "Version " & latest.ToString() & " is available."
            Else
                lblMessage.Text = "This is the latest version (" & My.Application.Info.Version.ToString() & ")."
            End If
        Catch ex As Exception
            lblMessage.Text = "The update check failed: " & ex.Message
        End Try
    End Sub

End Class
End Namespace
