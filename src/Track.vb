Imports GoogleMeasurementProtocol
Public NotInheritable Class Track

    Public Shared Property factory As GoogleAnalyticsRequestFactory


    Public Shared Property clientGuid As Guid

    Public Shared Property host As String

    ''' <summary>
    ''' Sends on the shared factory that the last start call built from host.
    ''' </summary>
    Public Shared Sub Action(page As String)

        Dim e = New PageViewAnalyticsRequest(factory)
        e.ClientId = My.Settings.clientGuid
        e.DocumentPath = page
        e.Send()


    End Sub

    Public Shared Sub start(page As String)

        Debug.WriteLine("Start : " + page)


        ' Rebuilt from host on every call; set host first.
        factory = New GoogleAnalyticsRequestFactory(host)

        Dim clientId As Guid = My.Settings.clientGuid
        Dim e = New PageViewAnalyticsRequest(factory)
        e.ClientId = clientId
        e.DocumentPath = page
        e.Send()

    End Sub

End Class
