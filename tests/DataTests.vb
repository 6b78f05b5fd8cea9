Imports braleNex.inventoryDatasetTableAdapters

Public Class DataTests

    <Fact>
    Public Sub AddedListingIsEditedAndDeletedInTheDatabase()
        ' With no titles, Reset leaves Listings empty, so StoredListings shows only this test's
        ' row, as "Title:" with an empty status.
        TestData.Reset()
        Dim data As New inventoryDataset
        Dim adapter As New ListingsTableAdapter
        Dim row As inventoryDataset.ListingsRow = data.Listings.NewListingsRow()
        row.Title = "Teapot"
        data.Listings.AddListingsRow(row)
        adapter.Update(data.Listings)
        Assert.Equal({"Teapot:"}, TestData.StoredListings())

        row.Title = "Blue teapot"
        adapter.Update(data.Listings)
        Assert.Equal({"Blue teapot:"}, TestData.StoredListings())

        ' Delete only marks the row; the following Update sends the deletion to the table.
        row.Delete()
        adapter.Update(data.Listings)
        Assert.Empty(TestData.StoredListings())
    End Sub

End Class
