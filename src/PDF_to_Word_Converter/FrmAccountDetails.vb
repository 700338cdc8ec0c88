Imports Activatar

Namespace PDF_to_Word_Converter
Public Class FrmAccountDetails

    ''' <summary>
    ''' Shows the user this copy runs for and the hardware key its licence is bound to, HWID
    ''' followed by HardDrive as FrmMain joins them.
    ''' </summary>
    Private Sub FrmAccountDetails_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim info As New AppInfo()
        lblUser.Text = "User: " & Environment.UserName
        lblHardwareKey.Text = "Hardware key: " & info.HWID & info.HardDrive
    End Sub

End Class
End Namespace
