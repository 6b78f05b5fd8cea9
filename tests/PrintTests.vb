Public Class PrintTests

    <Fact>
    Public Sub PrintSendsTheTitleAndListingsToThePrinter()
        Dim data As New inventoryDataset
        For Each title As String In {"Teapot", "Lamp"}
            Dim row As inventoryDataset.ListingsRow = data.Listings.NewListingsRow()
            row.Title = title
            data.Listings.AddListingsRow(row)
        Next
        Dim before As String() = TestData.PdfsPrinted()

        Dim handler As New PrintHandler With {.LineThreshold = 500, .DataSetToPrint = data, .ReportTitle = "myListings", .TableIndex = 0}
        handler.Print()

        Dim text As String = TestData.TextOfNewPdf(before)
        Assert.Contains("myListings", text)
        Assert.Contains("Title: Teapot", text)
        Assert.Contains("Title: Lamp", text)
    End Sub

End Class
