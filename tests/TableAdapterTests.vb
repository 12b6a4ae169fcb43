Public Class TableAdapterTests

    <Fact>
    Public Sub UpdateStoresRowsThatFillReadsBack()
        Dim db As New TestDatabase
        Dim ds As New BJDataSet
        Dim adapter As New BJDataSetTableAdapters.tblSiteTableAdapter
        ds.tblSite.AddtblSiteRow(ds.tblSite.NewtblSiteRow())
        ds.tblSite(0).SiteName = "谷津干潟"
        adapter.Update(ds.tblSite)

        Dim again As New BJDataSet
        adapter.Fill(again.tblSite)
        Assert.Equal("谷津干潟", again.tblSite(0).SiteName)
    End Sub

End Class
