''' <summary>
''' Holds a host name, document path and title as plain settable properties.
''' </summary>
Public Class Page
    Public Property hostname As String
    Public Property docpath As String
    Public Property doctitle As String
End Class
