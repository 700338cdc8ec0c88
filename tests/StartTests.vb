Imports System.ComponentModel

Public Class StartTests

    <Fact>
    Sub MainWindowShowsNotActivatedOnRedAndLoadsAndRunsTheActivationCheck()
        Dim checkDone As Boolean = False
        ' The handler is added before the window is shown, so a run that completes during Show is
        ' not missed.
        Using main = ShowMainWindow(Sub(f) AddHandler CType(Member(f, "worker"), BackgroundWorker).RunWorkerCompleted, Sub() checkDone = True)
            Dim until = Now.AddSeconds(10)
            ' Pumps messages for up to ten seconds, because RunWorkerCompleted is raised through
            ' the window's message loop.
            While Not checkDone AndAlso Now < until
                Application.DoEvents()
            End While

            Assert.Equal("NOT ACTIVATED", Find(Of Label)(main, "lblStatus").Text)
            Assert.Null(CoveredBy(Find(Of Label)(main, "lblStatus")))
            Assert.Equal(Color.Red, Find(Of Panel)(main, "statusColor").BackColor)
            Assert.EndsWith("(Unactivated)", main.Text)
            ' LoadLicense answers NotActivated for every key. The window must turn that into trial
            ' mode, the red status and the "(Unactivated)" title suffix.
            Assert.True(CBool(Member(main, "isFreeTrial")), "trial mode")
            Assert.True(CBool(Member(main, "apploaded")), "loaded")
            ' The licence stand-in answers a licence object, so the check offers no dialog.
            Assert.True(checkDone, "activation check run")
            Assert.Empty(Application.OpenForms.OfType(Of frmActivation)())
        End Using
    End Sub

End Class
