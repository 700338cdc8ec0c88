Imports System.IO
Imports Activatar

Public Class ActivationTests

    <Fact>
    Sub BuyNowTrackingSendsTheAffiliatePageView()
        ' Send writes each hit as one line on standard output, so capturing Console.Out is how
        ' this test sees the page view.
        Dim output As New StringWriter()
        Dim standardOutput = Console.Out
        Console.SetOut(output)
        Try
            Using activation As New frmActivation(New AppInfo())
                activation.injectAffiliate()
            End Using
        Finally
            ' Restored in Finally so that a throwing call cannot leave later tests writing into
            ' this writer.
            Console.SetOut(standardOutput)
        End Try
        Assert.Contains("host=https://www.softwarevendor.example", output.ToString())
        Assert.Contains("dp=A149", output.ToString())
    End Sub

    <Fact>
    Sub RegisterClosesTheActivationDialogWithOk()
        Using activation As New frmActivation(New AppInfo())
            ' The timer fires inside the modal loop that ShowDialog starts, so the click has to be
            ' queued before ShowDialog, or the test would block.
            WhenOpen(Of frmActivation)(Sub(f) Find(Of Button)(f, "btnRegister").PerformClick())
            Assert.Equal(DialogResult.OK, activation.ShowDialog())
        End Using
    End Sub

    <Fact>
    Sub AccountDetailsShowTheUserAndTheHardwareKey()
        Dim info As New AppInfo()
        Using details As New FrmAccountDetails()
            details.Show()
            Assert.Contains(Environment.UserName, Find(Of Label)(details, "lblUser").Text)
            ' The label joins HWID and HardDrive in that order, so the test expects them in that
            ' order.
            Assert.Contains(info.HWID & info.HardDrive, Find(Of Label)(details, "lblHardwareKey").Text)
        End Using
    End Sub

End Class
