Imports Xunit

' Sorting by a header link and filtering by a column's box, in both grids. Bob Leaver may use all twelve passwords.
Public Class SortFilterTests
    ''' <summary>
    ''' Twelve rows at ten per page span two pages, so each order is read by joining page one and
    ''' page two.
    ''' </summary>
    <Fact>
    Public Sub SortingTheResultsByTitleOrdersEveryPageAndAgainReversesIt()
        Dim page As New PageClient
        page.Search("Bob Leaver", "0", False)
        page.PostBack("RadGrid1", "__EVENTARGUMENT", "Sort$Title")
        Dim ascending = page.PasswordIDs("RadGrid1")
        page.PostBack("RadGrid1", "__EVENTARGUMENT", "Next")
        ascending.AddRange(page.PasswordIDs("RadGrid1"))
        Assert.Equal({4, 7, 6, 5, 9, 3, 1, 2, 10, 11, 8, 12}, ascending)
        ' Sorting the same column again reverses the order, and the grid stays on page two, so
        ' that page is read first and page one is prepended after Prev.
        page.PostBack("RadGrid1", "__EVENTARGUMENT", "Sort$Title")
        Dim descending = page.PasswordIDs("RadGrid1")
        page.PostBack("RadGrid1", "__EVENTARGUMENT", "Prev")
        descending.InsertRange(0, page.PasswordIDs("RadGrid1"))
        Assert.Equal(ascending.AsEnumerable().Reverse(), descending)
        ' After a fresh search, the first row is 12, which is also the first row of the descending
        ' title order.
        page.Search("Bob Leaver", "0", False)
        Assert.Equal(12, page.PasswordIDs("RadGrid1").First())
    End Sub

    <Fact>
    Public Sub SortingTheResultsByAccountTypePutsThePasswordWithNoneFirstThenLast()
        Dim page As New PageClient
        page.Search("Bob Leaver", "0", False)
        page.PostBack("RadGrid1", "__EVENTARGUMENT", "Sort$AccountType")
        ' Only ten IDs appear because page one holds ten rows; 12, with no account type, leads.
        Assert.Equal({12, 4, 7, 9, 1, 5, 3, 11, 6, 8}, page.PasswordIDs("RadGrid1"))
        ' The second sort reverses, so 12 moves to the end of page two.
        page.PostBack("RadGrid1", "__EVENTARGUMENT", "Sort$AccountType")
        page.PostBack("RadGrid1", "__EVENTARGUMENT", "Next")
        Assert.Equal(12, page.PasswordIDs("RadGrid1").Last())
    End Sub

    <Fact>
    Public Sub SortingTheResultsByResetStatusPutsTheDisabledBeforeTheEnabled()
        Dim page As New PageClient
        page.Search("Bob Leaver", "0", False)
        page.PostBack("RadGrid1", "__EVENTARGUMENT", "Sort$ResetStatus")
        Dim rows = page.Rows("RadGrid1")
        ' The first six rows are disabled and the remaining rows on the page are enabled.
        Assert.All(rows.Take(6), Sub(row) Assert.Contains("black-reset-disabled-16.png", row))
        Assert.All(rows.Skip(6), Sub(row) Assert.Contains("black-reset-enabled-16.png", row))
    End Sub

    <Fact>
    Public Sub FilteringTheResultsByPartOfATitleKeepsTheMatchingRowsOfEveryPageUntilCleared()
        Dim page As New PageClient
        page.Search("Bob Leaver", "0", False)
        page.PostBack("RadGrid1", "__EVENTARGUMENT", "Next")
        ' The filter is set while on page two, yet the matches come from both pages.
        page.PostBack("RadGrid1", "__EVENTARGUMENT", "Filter", "RadGrid1$Filter$Title", "P")
        Assert.Equal({4, 8, 12}, page.PasswordIDs("RadGrid1"))
        ' A postback from another control keeps both the filter and its box text.
        page.PostBack("NowButton")
        Assert.Equal({4, 8, 12}, page.PasswordIDs("RadGrid1"))
        Assert.Equal("P", page.FormFields()("RadGrid1$Filter$Title"))
        ' An empty value clears the filter, giving back a full first page of ten.
        page.PostBack("RadGrid1", "__EVENTARGUMENT", "Filter", "RadGrid1$Filter$Title", "")
        Assert.Equal(10, page.PasswordIDs("RadGrid1").Count)
    End Sub
End Class
