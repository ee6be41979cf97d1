Imports System.Net
Imports System.Text.RegularExpressions
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' These tests share the server's queue with QueueTests, which empties and fills it, so the
''' assembly attribute above runs all tests one at a time.
''' </summary>
Public Class PageTests
    <Fact>
    Public Sub OpeningThePageRendersItWholeWithEveryFileItNames()
        Dim page As New PageClient
        For Each part In {"Bulk Password Resets", "User Account:", "Search Results", "Password Reset Queue", ">Search</a>", ">Now</a>",
                          "Selected Records: 0", "Total Records: 0", "Add Selected Records to Queue", "Add All Records to Queue",
                          "Refresh Grid", "Delete All Queued Records", "<div id=""RadGrid1""", "<div id=""RadGrid2"""}
            Assert.Contains(part, page.Html)
        Next
        ' On first load the recommended option is checked and the picker holds today; only its
        ' first 10 characters, the yyyy-MM-dd part, are compared.
        Assert.Equal("True", page.FormFields()("UserOptions"))
        Assert.Equal(DateTime.Now.ToString("yyyy-MM-dd"), page.FormFields()("RadDatePicker1").Substring(0, 10))
        For Each list In {"GridActionsComboBox1", "GridActionsComboBox2"}
            Assert.Contains("Grid Layout Actions...", page.Element(list, "</select>"))
        Next
        For Each name In {"onLoad", "SearchClicked", "confirmSelectedRecords", "confirmAllRecords", "rowCreated", "rowSelected", "rowDeselected",
                          "GridActionsIndexChanging", "onGridMenuClicked", "RefreshGrid", "confirmDeleteAllQueued"}
            ' Each script function must be present with a non-empty body; [^}]+ stops at the first
            ' closing brace, so only the text before it needs to be non-empty.
            Assert.Matches("function " & name & "\([^)]*\) {[^}]+}", page.Html)
        Next
        Assert.Contains("document.getElementById('SelectedRecordCount').innerHTML", page.Html)
        ' Collects each src, href and CSS url() reference; only one of the two groups matches, so
        ' joining them gives the address, and src or href values containing # match neither and
        ' are skipped.
        Dim files = Regex.Matches(page.Html, "(?:src|href)=""([^""#]+)""|url\(([^)]+)\)").Cast(Of Match)().
            Select(Function(m) WebUtility.HtmlDecode(m.Groups(1).Value & m.Groups(2).Value)).Where(Function(f) Not f.StartsWith("javascript:")).Distinct().ToList()
        Assert.True(files.Count >= 12, String.Join(" ", files))
        ' Fetch resolves each address against the page URL and fails on any status but 200.
        For Each file In files
            page.Fetch(file)
        Next
    End Sub
End Class
