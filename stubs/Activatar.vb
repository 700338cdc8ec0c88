' Stand-in for the Activatar licensing library, which no registry serves. It reads the
' machine's identity for real, but it is a licence check's stand-in: it finds no licence, so
' every load answers NotActivated with empty data, whatever key, setting or date.
Imports System.Security.Cryptography
Imports System.Text

Namespace Activatar

    ''' <summary>
    ''' What the program says of itself, and the hardware it runs on.
    ''' </summary>
    Public Class AppInfo
        Public Property version As Integer
        Public Property appname As String

        ''' <summary>
        ''' A key for this machine: a hash of its name, processor count and operating system.
        ''' </summary>
        Public ReadOnly Property HWID As String
            Get
                Dim machine As String = Environment.MachineName & "|" & Environment.ProcessorCount & "|" & Environment.OSVersion.VersionString
                Using sha As SHA1 = SHA1.Create()
                    Return BitConverter.ToString(sha.ComputeHash(Encoding.UTF8.GetBytes(machine)), 0, 8).Replace("-", "")
                End Using
            End Get
        End Property

        ''' <summary>
        ''' The size of the drive the program runs from, in hexadecimal.
        ''' </summary>
        Public ReadOnly Property HardDrive As String
            Get
                Dim drive As New IO.DriveInfo(IO.Path.GetPathRoot(AppDomain.CurrentDomain.BaseDirectory))
                Return drive.TotalSize.ToString("X")
            End Get
        End Property
    End Class

    Public Class ProductLicense
        Public Enum ProductLicenseStatus
            Valid
            Expired
            Hold
            Invalid
            NotActivated
        End Enum

        Public Property LicenseStatus As ProductLicenseStatus
        Public Property LicenseData As String
    End Class

    Public Class ProductLicenseManager
        ''' <summary>
        ''' The key is taken as the library takes it; no licence is kept for any key.
        ''' </summary>
        Public Sub New(key As String)
        End Sub

        ''' <summary>
        ''' Always refuses: no licence is ever found for the key.
        ''' </summary>
        Public Function LoadLicense(licenseKey As String) As ProductLicense
            Return New ProductLicense With {.LicenseStatus = ProductLicense.ProductLicenseStatus.NotActivated, .LicenseData = ""}
        End Function
    End Class

End Namespace
