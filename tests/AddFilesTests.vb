Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Public Class AddFilesTests

    ''' <summary>
    ''' Writes a PDF with the given number of pages, one paragraph on each, so the test knows each
    ''' file's page count.
    ''' </summary>
    Private Shared Function MakePdf(folder As String, name As String, pages As Integer) As String
        Dim file = Path.Combine(folder, name)
        Dim document As New Document()
        PdfWriter.GetInstance(document, New FileStream(file, FileMode.Create))
        document.Open()
        For page = 1 To pages
            document.NewPage()
            document.Add(New Paragraph("Page " & page))
        Next
        document.Close()
        Return file
    End Function

    <Fact>
    Sub AddFilesListsEachPdfWithItsPagesAndSizeSkipsANamelessOneCountsThemOnStartAndACancelAddsNothing()
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        ' The third file's name is only the extension, with no name before ".pdf". It comes last,
        ' so the two rows the window keeps line up with files 0 and 1.
        Dim files = {MakePdf(folder, "one.pdf", 1), MakePdf(folder, "three.pdf", 3), MakePdf(folder, ".pdf", 2)}

        Using main = ShowMainWindow()
            ' Answer the file dialog as a user would: type the names and press Open.
            WhenOpen(Of Form)(Sub(dialog)
                                  Dim controls = AllControls(dialog).ToList()
                                  ' The editable combo box is the file-name box. Typing each path
                                  ' in quotes, separated by spaces, selects all three files at
                                  ' once.
                                  controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = String.Join(" ", files.Select(Function(f) """" & f & """"))
                                  controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Open").PerformClick()
                              End Sub, main)
            Find(Of Button)(main, "btnFileAdd").PerformClick()

            ' The dialog hands over all three files, so it is the main window that leaves out the
            ' nameless one.
            Assert.Equal(3, CType(Member(main, "OpenFileDialog1"), OpenFileDialog).FileNames.Length)
            Dim rows = Find(Of DataGridView)(main, "dgvContent").Rows
            Assert.Equal(2, rows.Count)
            For Each expected In {New With {.Row = 0, .Name = "one", .Pages = 1}, New With {.Row = 1, .Name = "three", .Pages = 3}}
                Dim cells = rows(expected.Row).Cells
                ' The expected size in kilobytes, rounded to one decimal place: for example, 2560
                ' bytes gives 2.5, shown as "2.5 KB".
                Dim kilobytes = Math.Round(New FileInfo(files(expected.Row)).Length / 1024D, 1)
                Assert.Equal(expected.Name, cells(1).Value)
                Assert.Equal(expected.Pages, cells(2).Value)
                Assert.Equal(kilobytes & " KB", cells(3).Value)
                Assert.Equal("Waiting...", cells(4).Value)
            Next
            ' The start button's caption counts the listed files, which is two here.
            Assert.Equal("Start(2)", Find(Of Button)(main, "Button3").Text)

            ' Opening the dialog again and pressing Cancel adds nothing.
            WhenOpen(Of Form)(Sub(dialog) AllControls(dialog).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Cancel").PerformClick(), main)
            Find(Of Button)(main, "btnFileAdd").PerformClick()
            ' rows is the grid's live collection, so this reads the count as it stands after the
            ' cancelled dialog.
            Assert.Equal(2, rows.Count)
        End Using
    End Sub

End Class
