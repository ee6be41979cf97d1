Imports Xunit

Public Class GridLayoutTests
    <Fact>
    Public Sub APageSizeForTheResultsGridShowsThatManyRowsAndTheListNamesItselfAgain()
        Dim page As New PageClient
        page.Search("Bob Leaver", "0", False)
        Assert.Equal(10, page.PasswordIDs("RadGrid1").Count)
        ' Bob Leaver at all sites has 12 records, which show 10 per page by default; page size 20
        ' puts all 12 on one page.
        page.PostBack("GridActionsComboBox1", "GridActionsComboBox1", "20")
        Assert.Equal(12, page.PasswordIDs("RadGrid1").Count)
        ' Once the choice is applied, the list posts an empty value again.
        Assert.Equal("", page.FormFields()("GridActionsComboBox1"))
        page.PostBack("GridActionsComboBox1", "GridActionsComboBox1", "10")
        Assert.Equal(10, page.PasswordIDs("RadGrid1").Count)
    End Sub

    <Fact>
    Public Sub AllForTheQueueGridShowsEveryQueuedRowOnOnePage()
        Dim page As New PageClient
        page.PostBack("DeleteQueuedRecordsButton")
        page.Search("Bob Leaver", "0", False)
        page.PostBack("AddAllRecordsButton")
        Assert.Equal(10, page.PasswordIDs("RadGrid2").Count)
        ' Value "0" shows all 12 queued rows on one page, while the results grid keeps its 10 rows
        ' per page.
        page.PostBack("GridActionsComboBox2", "GridActionsComboBox2", "0")
        Assert.Equal(12, page.PasswordIDs("RadGrid2").Count)
        Assert.Equal("", page.FormFields()("GridActionsComboBox2"))
        Assert.Equal(10, page.PasswordIDs("RadGrid1").Count)
    End Sub
End Class
