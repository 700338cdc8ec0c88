Imports System.IO

Public Class OutputFolderTests

    <Fact>
    Sub OutputFolderControlsShowUncoveredAndBrowseTakesTheChosenFolder()
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)

        Using main = ShowMainWindow()
            For Each name In {"btnBrowse", "txtOutFolder", "rbCustom", "rbSourceFolder"}
                ' CoveredBy finds any visible control in front of this one whose bounds meet it.
                ' Any hit means the user could not reach the control.
                Assert.Null(CoveredBy(main.Controls.Find(name, True).Single()))
            Next

            ' Answer the folder dialog as a user would: open the tree down to the folder, pick it,
            ' press OK.
            WhenOpen(Of Form)(Sub(dialog)
                                  Dim tree = AllControls(dialog).OfType(Of TreeView)().Single()
                                  Dim node = tree.Nodes(0)
                                  ' Each node's Tag holds its path. The loop walks down the tree,
                                  ' expanding each level so that its children exist, until it
                                  ' reaches the node for the temporary folder.
                                  While CStr(node.Tag) <> folder
                                      node.Expand()
                                      ' A child is taken if it is the computer node, or if its
                                      ' path with a slash added is a prefix of the folder's path.
                                      ' The slash stops a folder named ab from matching a.
                                      node = node.Nodes.Cast(Of TreeNode)().First(Function(n) CStr(n.Tag) = "MyComputer://" OrElse (folder & "/").StartsWith(CStr(n.Tag).TrimEnd("/"c) & "/"))
                                  End While
                                  tree.SelectedNode = node
                                  AllControls(dialog).OfType(Of Button)().Single(Function(b) b.Text = "OK").PerformClick()
                              End Sub, main)
            Find(Of Button)(main, "btnBrowse").PerformClick()

            ' The chosen path must reach the output box unchanged.
            Assert.Equal(folder, Find(Of TextBox)(main, "txtOutFolder").Text)
        End Using
    End Sub

End Class
