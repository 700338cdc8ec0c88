Imports System.Net
Imports System.Text
Imports System.Threading.Tasks
Imports Microsoft.VisualBasic.ApplicationServices

Public Class UpdateTests

    ''' <summary>
    ''' Serves version at the update address, if given, and returns what the update window says.
    ''' </summary>
    Private Shared Function CheckForUpdates(version As String) As String
        ' A free port, so that when version is Nothing no listener sits on the address and the
        ' download is refused.
        Dim port = FreePort()
        SetUpdateUrl("http://127.0.0.1:" & port & "/version.txt")
        Using listener As New HttpListener()
            ' When nothing is served, a task that is already complete lets the Wait below pass at
            ' once.
            Dim serving As Task = Task.CompletedTask
            If version IsNot Nothing Then
                listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
                listener.Start()
                serving = Task.Run(Sub()
                                       ' GetContext blocks until the window's download arrives.
                                       ' The reply is the version text exactly as given, including
                                       ' any trailing line feed.
                                       Dim context = listener.GetContext()
                                       Dim body = Encoding.ASCII.GetBytes(version)
                                       context.Response.OutputStream.Write(body, 0, body.Length)
                                       context.Response.Close()
                                   End Sub)
            End If
            Using update As New frmUpdate()
                ' Show runs Load, which downloads the version and sets lblMessage before Show
                ' returns, so the label holds its final text when it is read.
                update.Show()
                ' Fails the test if the server got no request within five seconds.
                Assert.True(serving.Wait(5000))
                Return Find(Of Label)(update, "lblMessage").Text
            End Using
        End Using
    End Function

    <Fact>
    Sub UpdateWindowSaysWhetherANewerVersionIsServed()
        ' The trailing line feed checks that the window trims the text before it parses the
        ' version.
        Assert.Equal("Version 9.9.9.9 is available.", CheckForUpdates("9.9.9.9" & vbLf))
        ' My.Application.Info is what the window compares with.
        Dim running = New ApplicationBase().Info.Version.ToString()
        ' Serving the running version must not count as newer, because the window reports only a
        ' version that is strictly greater.
        Assert.StartsWith("This is the latest version", CheckForUpdates(running))
    End Sub

    <Fact>
    Sub UpdateWindowSaysTheCheckFailedWhenNothingAnswers()
        ' Nothing listens on the port, so the download throws and the exception's message follows
        ' this prefix.
        Assert.StartsWith("The update check failed:", CheckForUpdates(Nothing))
    End Sub

End Class
