''' <summary>
''' Checks the exit question both on its own and as the main window's Close button raises it. Each
''' click is queued through WhenOpen before ShowDialog or the Close click, because the answer can
''' only run inside the modal loop that shows the dialog. The region passed is Nothing, so the
''' dialog keeps its own shape.
''' </summary>
Public Class CloseTests

    <Fact>
    Sub ExitQuestionNamesTheUserAndAnswersOkForYesAndCancelForNo()
        For Each answer In {New With {.Button = "btnYes", .Result = DialogResult.OK}, New With {.Button = "btnNo", .Result = DialogResult.Cancel}}
            Using question As New frmAppExit("alice", Nothing)
                Assert.Contains("alice", Find(Of Label)(question, "lblMessage").Text)
                WhenOpen(Of frmAppExit)(Sub(f) Find(Of Button)(f, answer.Button).PerformClick())
                Assert.Equal(answer.Result, question.ShowDialog())
            End Using
        Next
    End Sub

    <Fact>
    Sub CloseAnsweredNoLeavesTheMainWindowOpen()
        Using main = ShowMainWindow()
            Dim asked As Boolean = False
            WhenOpen(Of frmAppExit)(Sub(f)
                                        asked = True
                                        Find(Of Button)(f, "btnNo").PerformClick()
                                    End Sub)
            Find(Of Button)(main, "btnClose").PerformClick()

            Assert.True(asked)
            ' The No button answers Cancel, and after that the main window must be neither
            ' disposed nor hidden.
            Assert.False(main.IsDisposed)
            Assert.True(main.Visible)
        End Using
    End Sub

End Class
