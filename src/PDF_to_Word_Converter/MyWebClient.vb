Namespace PDF_to_Word_Converter
''' <summary>
''' A WebClient whose requests each time out after five seconds; WebClient itself exposes no timeout
''' property.
''' </summary>
Class MyWebClient

    Inherits Net.WebClient

    Protected Overrides Function GetWebRequest(ByVal uri As System.Uri) As Net.WebRequest

        Dim request As Net.WebRequest

        ' The base call builds the request first, so only the timeout differs from normal
        ' WebClient behavior.
        request = MyBase.GetWebRequest(uri)

        ' 5000 ms = 5 s, replacing WebRequest's 100-second default.
        request.Timeout = 5000

        Return request

    End Function

End Class
End Namespace
