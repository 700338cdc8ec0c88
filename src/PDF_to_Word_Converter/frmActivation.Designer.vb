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
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.txtProductKey = New System.Windows.Forms.TextBox()
        Me.btnRegister = New System.Windows.Forms.Button()
        Me.btnBuyNow = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblMessage
        '
        Me.lblMessage.Location = New System.Drawing.Point(12, 9)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(360, 40)
        Me.lblMessage.TabIndex = 0
        Me.lblMessage.Text = "This copy of PDF to Word Converter is not activated. Enter your product key, or buy one."
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(12, 60)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(65, 13)
        Me.label1.TabIndex = 1
        Me.label1.Text = "Product key"
        '
        'txtProductKey
        '
        Me.txtProductKey.Location = New System.Drawing.Point(90, 57)
        Me.txtProductKey.Name = "txtProductKey"
        Me.txtProductKey.Size = New System.Drawing.Size(282, 20)
        Me.txtProductKey.TabIndex = 2
        '
        'btnRegister
        '
        Me.btnRegister.Location = New System.Drawing.Point(135, 92)
        Me.btnRegister.Name = "btnRegister"
        Me.btnRegister.Size = New System.Drawing.Size(75, 23)
        Me.btnRegister.TabIndex = 3
        Me.btnRegister.Text = "Register"
        '
        'btnBuyNow
        '
        Me.btnBuyNow.Location = New System.Drawing.Point(216, 92)
        Me.btnBuyNow.Name = "btnBuyNow"
        Me.btnBuyNow.Size = New System.Drawing.Size(75, 23)
        Me.btnBuyNow.TabIndex = 4
        Me.btnBuyNow.Text = "Buy Now"
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(297, 92)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "OK"
        '
        'frmActivation
        '
        Me.ClientSize = New System.Drawing.Size(384, 127)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.txtProductKey)
        Me.Controls.Add(Me.btnRegister)
        Me.Controls.Add(Me.btnBuyNow)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmActivation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Activation"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
