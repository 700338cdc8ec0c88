Namespace PDF_to_Word_Converter
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAccountDetails
    Inherits System.Windows.Forms.Form

    Private WithEvents lblUser As System.Windows.Forms.Label
    Private WithEvents lblHardwareKey As System.Windows.Forms.Label
    Private WithEvents btnOK As System.Windows.Forms.Button

    Private Sub InitializeComponent()
        Me.lblUser = New System.Windows.Forms.Label()
        Me.lblHardwareKey = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblUser
        '
        Me.lblUser.Location = New System.Drawing.Point(12, 9)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(336, 20)
        Me.lblUser.TabIndex = 0
        '
        'lblHardwareKey
        '
        Me.lblHardwareKey.Location = New System.Drawing.Point(12, 34)
        Me.lblHardwareKey.Name = "lblHardwareKey"
        Me.lblHardwareKey.Size = New System.Drawing.Size(336, 20)
        Me.lblHardwareKey.TabIndex = 1
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(273, 62)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        '
        'FrmAccountDetails
        '
        Me.AcceptButton = Me.btnOK
        Me.ClientSize = New System.Drawing.Size(360, 97)
        Me.Controls.Add(Me.lblUser)
        Me.Controls.Add(Me.lblHardwareKey)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FrmAccountDetails"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Account Details"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
