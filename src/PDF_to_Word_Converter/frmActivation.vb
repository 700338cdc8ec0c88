' Shows the activation dialog. Register closes it with an OK result. Buy Now opens the vendor
' site, then sends a tracking page view named from the affiliate ID, setting Track's shared host
' and client GUID before calling Track.start.
Imports Activatar
Imports GoogleMeasurementProtocol

Namespace PDF_to_Word_Converter
Public Class frmActivation

    ''' <summary>
    ''' Turned into the tracked page name by summing character codes: "230" gives 50+51+48 = 149, so
    ''' the page is "A149".
    ''' </summary>
    Dim affiliate_id As String = "230"

    Private info As AppInfo

    Private _licenseManager As ProductLicenseManager

    Public Sub New(_info As AppInfo)
        info = _info

        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Private Sub frmActivation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub btnRegister_Click(sender As Object, e As EventArgs) Handles btnRegister.Click
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnBuyNow_Click(sender As Object, e As EventArgs) Handles btnBuyNow.Click

        System.Diagnostics.Process.Start("http://www.softwarevendor.example")

        ' this is how you would inject tracking info on your buy now link to fetch affiliate ID   
        injectAffiliate()

    End Sub

    Public Sub injectAffiliate()

        Dim page As String
        Dim charTotal As Integer = 0

        For Each currentChar As Char In affiliate_id
            charTotal += AscW(currentChar)
        Next
        page = "A" & charTotal
        ' Must be set before start, which builds its request factory from this host.
        Track.host = "https://www.softwarevendor.example"
        Track.clientGuid = My.Settings.clientGuid
        Track.start(page)
    End Sub

    Private Sub frmActivation_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub


End Class
End Namespace
