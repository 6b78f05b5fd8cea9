''' <summary>
''' Checks printing by reading back the PDFs a PDF printer leaves in the home PDF folder. Each test
''' notes the files already present, prints, then TextOfNewPdf waits for a new file and returns its
''' text. PrintHandler is also driven directly, with a dataset, title, table index and line
''' threshold.
''' </summary>
Public Class PrintTests

    <Fact>
    Public Sub PrintButtonPrintsTheListings()
        TestData.Reset("Teapot", "Lamp")
        Dim before As String() = TestData.PdfsPrinted()
        Ui.WithMain(Sub(form) form.ToolStripButton10.PerformClick())

        Dim text As String = TestData.TextOfNewPdf(before)
        Assert.Contains("myListings", text)
        Assert.Contains("Title: Teapot", text)
        Assert.Contains("Title: Lamp", text)
    End Sub

    <Fact>
    Public Sub ReportRunsOverPagesUpToTheLineThreshold()
        Dim data As New inventoryDataset
        For i As Integer = 1 To 60
            Dim row As inventoryDataset.ListingsRow = data.Listings.NewListingsRow()
            row.Title = "Listing " & i
            data.Listings.AddListingsRow(row)
        Next
        Dim before As String() = TestData.PdfsPrinted()

        ' With LineThreshold 50, the 60 rows must stop after Listing 50: they spread over more
        ' than two pages, each starting with the title, and Listing 51 onward never prints.
        Dim handler As New PrintHandler With {.LineThreshold = 50, .DataSetToPrint = data, .ReportTitle = "myListings", .TableIndex = 0}
        handler.Print()

        ' pdftotext separates pages with form feeds, character 12; blank pieces, such as the one
        ' after the last feed, are ignored.
        Dim pages As String() = TestData.TextOfNewPdf(before).Split(ChrW(12))
        Assert.True(pages.Length > 2)
        Assert.All(pages.Where(Function(page) page.Trim <> ""), Sub(page) Assert.StartsWith("myListings", page))
        Assert.Contains("Title: Listing 50" & vbLf, pages.Last(Function(page) page.Trim <> ""))
        Assert.DoesNotContain("Listing 51", String.Join("", pages))
    End Sub

    <Fact>
    Public Sub PageSetupTurnsTheLaterPreviewAndPrintToLandscape()
        TestData.Reset("Teapot")
        Dim before As String() = TestData.PdfsPrinted()
        Ui.WithMain(Sub(form)
                        Ui.OnNextDialog(Sub(setup)
                                            DirectCast(Ui.Find(setup, "L&andscape"), RadioButton).Checked = True
                                            DirectCast(Ui.Find(setup, "OK"), Button).PerformClick()
                                        End Sub)
                        ' Landscape is picked in the page setup dialog, and the preview and the
                        ' print that follow must both use it.
                        form.ToolStripMenuItem2.PerformClick()

                        Dim previewed As PrintPreviewDialog = Nothing
                        Ui.OnNextDialog(Sub(preview)
                                            previewed = DirectCast(preview, PrintPreviewDialog)
                                            preview.Close()
                                        End Sub)
                        form.ToolStripMenuItem1.PerformClick()
                        Assert.True(previewed.Document.DefaultPageSettings.Landscape)

                        form.PrintListingsToolStripMenuItem.PerformClick()
                    End Sub)

        ' Waits for the new PDF to appear before pdfinfo reads it.
        TestData.TextOfNewPdf(before)
        Dim pdfinfo As Process = Process.Start(New ProcessStartInfo("pdfinfo", """" & TestData.PdfsPrinted().Except(before).First() & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' pdfinfo's Page size line gives width then height in points, so landscape means the first
        ' number is larger.
        Dim size As String() = pdfinfo.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.None).First(Function(line) line.StartsWith("Page size:")).Split(" "c).Where(Function(word) IsNumeric(word)).ToArray()
        Assert.True(CDbl(size(0)) > CDbl(size(1)))
    End Sub

End Class
