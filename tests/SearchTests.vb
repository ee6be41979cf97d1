Imports System.Text.RegularExpressions
Imports Xunit

' Sample data: Bob Leaver may use lists Servers (passwords 1-4) and Applications (8-12) at Head Office (site 1) and
' Network (5-7) at Branch Office (site 2), and has activity for passwords 1, 2, 5 and 9.
Public Class SearchTests
    <Fact>
    Public Sub TheUserBoxOffersEveryUserAndKeepsOnlyAChosenUser()
        Dim page As New PageClient
        ' The user box offers names through a datalist; the values are read in rendered order.
        Dim offered = Regex.Matches(page.Element("UserAccounts_List", "</datalist>"), "<option value=""([^""]+)""").Cast(Of Match)().Select(Function(m) m.Groups(1).Value)
        Assert.Equal({"Alice Admin", "Bob Leaver", "Carol Contractor", "Dave Newcomer"}, offered)
        page.PostBack("UserAccounts", "UserAccounts", "Bob Leaver")
        Assert.Equal("Bob Leaver", page.FormFields()("UserAccounts"))
        ' A name not among the offered users posts back and the box returns empty.
        page.PostBack("UserAccounts", "UserAccounts", "Nobody Known")
        Assert.Equal("", page.FormFields()("UserAccounts"))
    End Sub

    <Fact>
    Public Sub TheSiteListOffersAllSitesAndEachSiteAndKeepsTheChoice()
        Dim page As New PageClient
        ' Takes each option's text with surrounding whitespace trimmed: All Sites first, then the
        ' sites alphabetically.
        Dim offered = Regex.Matches(page.Element("Sites", "</select>"), "<option [^>]*>\s*([^<]+?)\s*</option>").Cast(Of Match)().Select(Function(m) m.Groups(1).Value)
        Assert.Equal({"All Sites", "Branch Office", "Head Office"}, offered)
        page.PostBack("Sites", "Sites", "2")
        Assert.Equal("2", page.FormFields()("Sites"))
        ' An unrelated postback must keep the chosen site.
        page.PostBack("NowButton")
        Assert.Equal("2", page.FormFields()("Sites"))
    End Sub

    <Fact>
    Public Sub SearchingAllPasswordsListsThoseOfTheUsersListsWithinTheSite()
        Dim page As New PageClient
        ' Site 2 holds only the Network list, so only passwords 5 to 7 appear.
        page.Search("Bob Leaver", "2", False)
        Assert.Equal({5, 6, 7}, page.PasswordIDs("RadGrid1").OrderBy(Function(id) id))
        Assert.Equal("Total Records: 3", page.Text("TotalRecordsLabel"))
        ' Carol Contractor has no passwords at site 1, so the grid is empty.
        page.Search("Carol Contractor", "1", False)
        Assert.Empty(page.PasswordIDs("RadGrid1"))
    End Sub

    <Fact>
    Public Sub SearchingRecommendedListsThePasswordsWithTheUsersActivity()
        Dim page As New PageClient
        ' Recommended mode lists only passwords with activity; restricting it to site 1 below
        ' drops password 5, which is at Branch Office.
        page.Search("Bob Leaver", "0", True)
        Assert.Equal({1, 2, 5, 9}, page.PasswordIDs("RadGrid1").OrderBy(Function(id) id))
        Assert.Equal("Total Records: 4", page.Text("TotalRecordsLabel"))
        page.Search("Bob Leaver", "1", True)
        Assert.Equal({1, 2, 9}, page.PasswordIDs("RadGrid1").OrderBy(Function(id) id))
    End Sub

    <Fact>
    Public Sub SearchingWithNoUserChosenListsNothing()
        Dim page As New PageClient
        page.Search("Bob Leaver", "0", False)
        ' Searching again with an empty user clears the earlier results and resets the total to 0.
        page.Search("", "0", False)
        Assert.Empty(page.PasswordIDs("RadGrid1"))
        Assert.Equal("Total Records: 0", page.Text("TotalRecordsLabel"))
        ' The loading-image script must still be in the page after the empty search.
        Assert.Contains("SearchLoadingImage').show()", page.Html)
    End Sub

    <Fact>
    Public Sub ResultRowsShowDomainOrHostAccountTypeStatusAndDependencies()
        Dim page As New PageClient
        page.Search("Bob Leaver", "0", True)
        ' Password 1 is a domain account, so its row must show the domain image and name, type,
        ' enabled resets and heartbeat, the ">2<" cell and its date.
        Dim adAccount = page.Row("RadGrid1", 1)
        For Each part In {"black-active-directory-16.png", "corp.example", "LookupImages/ad.png", "title=""Active Directory""",
                          "title=""Password resets are enabled""", "black-reset-enabled-16.png",
                          "title=""Heartbeat is enabled""", "black-heartbeat-enabled-16.png", ">2<", "10/01/2026 09:00:00"}
            Assert.Contains(part, adAccount)
        Next
        ' Password 5 is a host account with resets and heartbeat disabled.
        Dim hostAccount = page.Row("RadGrid1", 5)
        For Each part In {"black-hosts-16.png", "rtr-core01", "LookupImages/linux.png", "title=""Password resets are disabled""", "black-reset-disabled-16.png", "title=""Heartbeat is disabled""", ">0<"}
            Assert.Contains(part, hostAccount)
        Next
        Assert.Contains("<input type=""checkbox"" class=""rgSelect"" />", hostAccount)
        ' Carol Contractor's recommended search at all sites includes password 6, which has
        ' neither domain nor host.
        page.Search("Carol Contractor", "0", True)
        Dim plainAccount = page.Row("RadGrid1", 6)
        Assert.DoesNotContain("DomainHostImage", plainAccount)
        Assert.Contains("images/spacer.gif", plainAccount)
    End Sub

    <Fact>
    Public Sub PagingShowsTheRestOfTheSameSearch()
        Dim page As New PageClient
        page.Search("Bob Leaver", "0", False)
        Dim first = page.PasswordIDs("RadGrid1")
        Assert.Equal(10, first.Count)
        Assert.Contains("Page 1 of 2", page.Html)
        ' The Next postback clears the user box, so the second page must come from the search
        ' already run; an empty user would list nothing, as the test above shows.
        page.PostBack("RadGrid1", "__EVENTARGUMENT", "Next", "UserAccounts", "")
        Dim second = page.PasswordIDs("RadGrid1")
        ' Together the two pages hold exactly passwords 1 to 12, with no repeats: 10 on the first
        ' page and 2 on the second.
        Assert.Equal(Enumerable.Range(1, 12), first.Concat(second).OrderBy(Function(id) id))
        Assert.Equal("Total Records: 12", page.Text("TotalRecordsLabel"))
    End Sub
End Class
