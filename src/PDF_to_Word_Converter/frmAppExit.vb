Namespace PDF_to_Word_Converter
Public Class frmAppExit

    ''' <summary>
    ''' Asks the user whether to exit; Yes answers OK and No answers Cancel. The dialog takes the
    ''' region it is given, if any, as its own shape.
    ''' </summary>
    Public Sub New(user As String, region As Region)
        InitializeComponent()
        lblMessage.Text = "Do you want to exit the PDF to Word Converter, " & user & "?"
        If region IsNot Nothing Then Me.Region = region
    End Sub

End Class
End Namespace
