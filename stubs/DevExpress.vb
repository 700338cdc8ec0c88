' Stand-in for DevExpress's commercial rich-edit library, which no registry serves. The program
' only creates a DocumentFormat, so it has no members.
Namespace DevExpress.XtraRichEdit

    Public Class DocumentFormat
    End Class

End Namespace
