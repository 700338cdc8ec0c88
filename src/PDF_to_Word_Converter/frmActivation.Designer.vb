Namespace PDF_to_Word_Converter
Partial Class frmActivation
    Inherits System.Windows.Forms.Form

    Private WithEvents btnOK As System.Windows.Forms.Button
    Private WithEvents lblMessage As System.Windows.Forms.Label
    Private WithEvents btnRegister As System.Windows.Forms.Button
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents txtProductKey As System.Windows.Forms.TextBox
    Private WithEvents btnBuyNow As System.Windows.Forms.Button

    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
