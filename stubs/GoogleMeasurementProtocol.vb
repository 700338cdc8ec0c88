' Stand-in for the GoogleMeasurementProtocol analytics library, which no registry serves. It
' sends nothing over the network: Send writes the hit as one line on standard output.
Namespace GoogleMeasurementProtocol

    Public Class GoogleAnalyticsRequestFactory
        Public ReadOnly Property Host As String

        Public Sub New(host As String)
            Me.Host = host
        End Sub
    End Class

    Public Class PageViewAnalyticsRequest
        Private ReadOnly factory As GoogleAnalyticsRequestFactory

        Public Property ClientId As Guid
        Public Property DocumentPath As String

        Public Sub New(factory As GoogleAnalyticsRequestFactory)
            Me.factory = factory
        End Sub

        ''' <summary>
        ''' Writes the page view; a request built on no factory has no host and throws.
        ''' </summary>
        Public Sub Send()
            Console.WriteLine("pageview host=" & factory.Host & " cid=" & ClientId.ToString() & " dp=" & DocumentPath)
        End Sub
    End Class

End Namespace
