Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Xunit

' Each test empties the queue first (Delete All Queued Records) and works from there.
Public Class QueueTests
    ''' <summary>
    ''' Starts a new session and deletes every queued record, asserting the queue grid is empty so
    ''' that later counts start from zero.
    ''' </summary>
    Private Shared Function EmptiedQueue() As PageClient
        Dim page As New PageClient
        page.PostBack("DeleteQueuedRecordsButton")
        Assert.Empty(page.PasswordIDs("RadGrid2"))
        Return page
    End Function

    <Fact>
    Public Sub SelectedIDsComeBackWithTheRowsTheyName()
        Dim page As New PageClient
        page.Search("Bob Leaver", "0", False)
        ' Moves to the next results page while posting the selection "3,8"; the hidden field must
        ' come back unchanged and the count label must read 2.
        page.PostBack("RadGrid1", "__EVENTARGUMENT", "Next", "SelectedIDs", "3,8")
        Assert.Equal("3,8", page.FormFields()("SelectedIDs"))
        Assert.Equal("Selected Records: 2", page.Text("SelectedRecordCount"))
        ' Row 8 is on the second page and its checkbox has no checked attribute, so the selection
        ' is carried by SelectedIDs, not by the checkbox markup.
        Assert.Contains("<input type=""checkbox"" class=""rgSelect"" />", page.Row("RadGrid1", 8))
        Assert.Contains("TelerikStub.gridLoaded('RadGrid1', 'rowCreated', 'rowSelected', 'rowDeselected')", page.Html)
    End Sub

    <Fact>
    Public Sub NowSetsThePickerToTheCurrentTime()
        Dim page As New PageClient
        ' Posts an old picker value, so the asserted time can only come from the Now button.
        page.PostBack("NowButton", "RadDatePicker1", "2020-01-01 00:00")
        Dim shown = DateTime.ParseExact(page.FormFields()("RadDatePicker1"), "yyyy-MM-dd HH:mm", CultureInfo.InvariantCulture)
        ' The shown value drops seconds, so it is never later than DateTime.Now; the two-minute
        ' lower bound allows for a slow round trip.
        Assert.InRange(shown, DateTime.Now.AddMinutes(-2), DateTime.Now)
    End Sub

    <Fact>
    Public Sub AddingSelectedRecordsQueuesThemAtThePickersTimeAndClearsTheSelection()
        Dim page = EmptiedQueue()
        page.Search("Bob Leaver", "0", False)
        ' An empty SelectedIDs queues nothing.
        page.PostBack("AddSelectedRecordsButton", "SelectedIDs", "", "RadDatePicker1", "2027-01-02 03:04")
        Assert.Empty(page.PasswordIDs("RadGrid2"))
        page.PostBack("AddSelectedRecordsButton", "SelectedIDs", "2,9", "RadDatePicker1", "2027-01-02 03:04")
        Assert.Equal({2, 9}, page.PasswordIDs("RadGrid2").OrderBy(Function(id) id))
        ' The picker's "2027-01-02 03:04" appears in the queue row as "01/02/2027 03:04:00".
        Assert.Contains("01/02/2027 03:04:00", page.Row("RadGrid2", 9))
        Assert.Equal("", page.FormFields()("SelectedIDs"))
        Assert.Equal("Selected Records: 0", page.Text("SelectedRecordCount"))
    End Sub

    <Fact>
    Public Sub AddingAllRecordsQueuesEveryPageOfTheSearch()
        Dim page = EmptiedQueue()
        page.Search("Bob Leaver", "0", False)
        ' Even with an empty picker, all 12 records from both results pages are queued: 10 on
        ' queue page 1 and 2 on page 2.
        page.PostBack("AddAllRecordsButton", "RadDatePicker1", "")
        Assert.Equal(10, page.PasswordIDs("RadGrid2").Count)
        ' The end tag is a regex pattern, so the match runs to the first two closing divs in a row
        ' after RadGrid2's opening tag.
        Assert.Contains("Page 1 of 2", page.Element("RadGrid2", "</div>\s*</div>"))
        page.PostBack("RadGrid2", "__EVENTARGUMENT", "Next")
        Assert.Equal(2, page.PasswordIDs("RadGrid2").Count)
    End Sub

    <Fact>
    Public Sub QueuedRowsShowTheirPasswordsFields()
        Dim page = EmptiedQueue()
        page.PostBack("AddSelectedRecordsButton", "SelectedIDs", "1,6", "RadDatePicker1", "2027-03-04 05:06")
        ' Row 1 must show the queued time and password 1's fields, including its domain image,
        ' account, type and site.
        Dim adAccount = page.Row("RadGrid2", 1)
        For Each part In {"03/04/2027 05:06:00", "Domain Admin", "black-active-directory-16.png", "corp.example", "administrator",
                          "LookupImages/ad.png", "Active Directory", "Domain administrator", "\Infrastructure\Servers", "Head Office", ">2<"}
            Assert.Contains(part, adAccount)
        Next
        Dim plainAccount = page.Row("RadGrid2", 6)
        ' Password 6 has no domain or host, so it gets the spacer image instead of
        ' DomainHostImage.
        Assert.DoesNotContain("DomainHostImage", plainAccount)
        Assert.Contains("images/spacer.gif", plainAccount)
        Assert.Contains("Branch Office", plainAccount)
        Assert.Equal({1, 6}, page.PasswordIDs("RadGrid2"))
    End Sub

    <Fact>
    Public Sub TheRowMenuDeletesThatRowFromTheQueue()
        Dim page = EmptiedQueue()
        page.PostBack("AddSelectedRecordsButton", "SelectedIDs", "4,5,7")
        ' Reads the postback target and the colon-separated index path from row 5's menu; quotes
        ' are HTML-encoded as &#39; inside the onclick attribute, and RadMenu.RaisePostBackEvent
        ' walks that path, such as "0:1", one level per number.
        Dim menu = Regex.Match(page.Row("RadGrid2", 5), "__doPostBack\(&#39;([^&]+)&#39;,&#39;([0-9:]+)&#39;\)")
        ' Meanwhile another session queues a reset that comes first: the menu still deletes the row it was shown in.
        Dim other As New PageClient
        ' Password 8 is queued at an earlier time and comes first, which shifts the other rows'
        ' positions.
        other.PostBack("AddSelectedRecordsButton", "SelectedIDs", "8", "RadDatePicker1", "2026-01-01 00:00")
        page.PostBack(menu.Groups(1).Value, "__EVENTARGUMENT", menu.Groups(2).Value)
        ' Row 5 is still the one deleted, leaving 4, 7 and 8.
        Assert.Equal({4, 7, 8}, page.PasswordIDs("RadGrid2").OrderBy(Function(id) id))
    End Sub

    <Fact>
    Public Sub RefreshShowsWhatWasQueuedMeanwhile()
        Dim page = EmptiedQueue()
        Dim other As New PageClient
        ' Queued in another session; the first page only shows it after the refresh postback.
        other.PostBack("AddSelectedRecordsButton", "SelectedIDs", "8")
        page.PostBack("RefreshQueuedResetsButton")
        Assert.Equal({8}, page.PasswordIDs("RadGrid2"))
    End Sub

    <Fact>
    Public Sub TheQueueGridSortsAndFiltersToo()
        Dim page = EmptiedQueue()
        page.PostBack("AddSelectedRecordsButton", "SelectedIDs", "1,6,8")
        page.PostBack("RadGrid2", "__EVENTARGUMENT", "Sort$Title")
        ' After sorting on Title twice, the rows come back as 8, 1, 6, compared without
        ' reordering.
        page.PostBack("RadGrid2", "__EVENTARGUMENT", "Sort$Title")
        Assert.Equal({8, 1, 6}, page.PasswordIDs("RadGrid2"))
        ' The lowercase filter "head" on SiteLocation keeps the Head Office passwords 8 and 1 in
        ' their sorted order and drops 6.
        page.PostBack("RadGrid2", "__EVENTARGUMENT", "Filter", "RadGrid2$Filter$SiteLocation", "head")
        Assert.Equal({8, 1}, page.PasswordIDs("RadGrid2"))
    End Sub

    <Fact>
    Public Sub DeleteAllEmptiesTheQueue()
        Dim page As New PageClient
        ' Queues two records without emptying the queue first, so there is something to delete.
        page.PostBack("AddSelectedRecordsButton", "SelectedIDs", "10,11")
        Assert.NotEmpty(page.PasswordIDs("RadGrid2"))
        page.PostBack("DeleteQueuedRecordsButton")
        Assert.Empty(page.PasswordIDs("RadGrid2"))
        ' An empty queue grid shows the no-records message inside its table.
        Assert.Contains("No records to display.", page.Element("RadGrid2", "</table>"))
    End Sub
End Class
