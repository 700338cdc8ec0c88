' Sends page-view hits through a shared request factory that start creates from the shared host,
' so start must run before Action.
Imports GoogleMeasurementProtocol
Public NotInheritable Class Track

    Public Shared Property factory As GoogleAnalyticsRequestFactory


    Public Shared Property clientGuid As Guid

    Public Shared Property host As String

    Public Shared Sub Action(page As String)

        ' Reuses the factory from the last start call rather than building one.
        Dim request = New PageViewAnalyticsRequest(factory)
        request.ClientId = My.Settings.clientGuid
        request.DocumentPath = page
        request.Send()


    End Sub

    Public Shared Sub start(page As String)

        Debug.WriteLine("Start : " + page)


        factory = New GoogleAnalyticsRequestFactory(host)

        Dim request = New PageViewAnalyticsRequest(factory)
        request.ClientId = My.Settings.clientGuid
        request.DocumentPath = page
        request.Send()

    End Sub

End Class
