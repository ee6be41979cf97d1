' Code-behind of ~/admin/passwords/bulkpasswordresets.aspx: the page's controls and its jobs.
Imports System.Data
Imports System.Web.Configuration
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Mono.Data.Sqlite
Imports Telerik.Web.UI

''' <summary>
''' Lets a user of the page search the passwords tied to one user and site, queue resets of some or
''' all of them into ResetTaskQueue, and review or remove queued entries in RadGrid2. Every database
''' call opens its own SQLite connection through Query or Execute.
''' </summary>
Public Class admin_passwords_bulkpasswordresets
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected Head1 As HtmlHead
    Protected litHead As Literal
    Protected RadCodeBlock1 As RadCodeBlock
    Protected form1 As HtmlForm
    Protected RadScriptManager1 As RadScriptManager
    Protected RadAjaxManager1 As RadAjaxManager
    Protected MainPanel As RadAjaxPanel
    Protected Image1 As Image
    Protected Image2 As Image
    Protected Image3 As Image
    Protected UserAccounts As RadAutoCompleteBox
    Protected Sites As RadComboBox
    Protected WithEvents SearchButton As LinkButton
    Protected UserOptions As RadioButtonList
    Protected SearchLoadingImage As Image
    Protected SearchLoadingImage2 As Image
    Protected RadDatePicker1 As RadDateTimePicker
    Protected WithEvents NowButton As LinkButton
    Protected SelectedRecordCount As Label
    Protected TotalRecordsLabel As Label
    Protected WithEvents AddSelectedRecordsButton As LinkButton
    Protected WithEvents AddAllRecordsButton As LinkButton
    Protected PasswordsPanel As RadAjaxPanel
    Protected WithEvents RadGrid1 As RadGrid
    Protected WithEvents RadGrid2 As RadGrid
    Protected GridActions As HtmlGenericControl
    Protected Div1 As HtmlGenericControl
    Protected WithEvents GridActionsComboBox1 As RadComboBox
    Protected WithEvents GridActionsComboBox2 As RadComboBox
    Protected WithEvents RefreshQueuedResetsButton As LinkButton
    Protected WithEvents DeleteQueuedRecordsButton As LinkButton
    ''' <summary>
    ''' Holds the comma-separated password IDs to queue. Empty pieces from doubled or trailing
    ''' commas are dropped wherever the text is split.
    ''' </summary>
    Protected SelectedIDs As TextBox

    ' The fields both grids bind, from a password and what it refers to.
    Private Const PasswordFields As String = "SELECT p.PasswordID, p.Title, l.PasswordList, p.Description, p.UserName, l.TreePath, t.AccountType, t.ImageFileName, p.HostID, l.SiteID, s.SiteLocation, p.ADDomainID, p.LastUpdated, " &
        "COALESCE(d.ADDomainName, h.HostName, '') AS DomainOrHost, CASE WHEN p.ADDomainID IS NULL THEN 'False' ELSE 'True' END AS ADAccount, " &
        "CASE p.ResetEnabled WHEN 1 THEN '~/images/black-reset-enabled-16.png' ELSE '~/images/black-reset-disabled-16.png' END AS ResetImage, " &
        "CASE p.ResetEnabled WHEN 1 THEN 'Password resets are enabled' ELSE 'Password resets are disabled' END AS ResetTooltip, " &
        "CASE p.HeartbeatEnabled WHEN 1 THEN '~/images/black-heartbeat-enabled-16.png' ELSE '~/images/black-heartbeat-disabled-16.png' END AS HeartbeatImage, " &
        "CASE p.HeartbeatEnabled WHEN 1 THEN 'Heartbeat is enabled' ELSE 'Heartbeat is disabled' END AS HeartbeatTooltip, " &
        "CASE p.ResetEnabled WHEN 1 THEN 'Enabled' ELSE 'Disabled' END AS ResetStatus, CASE p.HeartbeatEnabled WHEN 1 THEN 'Enabled' ELSE 'Disabled' END AS HeartbeatStatus, " &
        "(SELECT COUNT(*) FROM PasswordResetDependencies r WHERE r.PasswordID = p.PasswordID) AS Dependencies "
    ''' <summary>
    ''' Lists and sites are inner joins, so a password whose list or site row is missing never
    ''' shows. Account type, host and domain are left joins, and their columns come back NULL when
    ''' there is no match. Both constants end in a space so that the next clause can be appended
    ''' directly.
    ''' </summary>
    Private Const PasswordTables As String = "FROM Passwords p JOIN PasswordLists l ON l.PasswordListID = p.PasswordListID JOIN Sites s ON s.SiteID = l.SiteID " &
        "LEFT JOIN AccountTypes t ON t.AccountTypeID = p.AccountTypeID LEFT JOIN Hosts h ON h.HostID = p.HostID LEFT JOIN ADDomains d ON d.ADDomainID = p.ADDomainID "

    ''' <summary>
    ''' Runs on every request, postbacks included, before the click handlers. UserAccounts gets its
    ''' rows and Sites its items again each time, and "All Sites" carries the value "0", which
    ''' SearchResults reads as no site filter.
    ''' </summary>
    Private Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        UserAccounts.DataSource = Query("SELECT UserID, DisplayName FROM Users ORDER BY DisplayName")
        Sites.Items.Add(New RadComboBoxItem("All Sites", "0"))
        For Each site As DataRow In Query("SELECT SiteID, SiteLocation FROM Sites ORDER BY SiteLocation").Rows
            Sites.Items.Add(New RadComboBoxItem(site("SiteLocation"), site("SiteID")))
        Next
        ' Only the first load sets the picker; on a postback it keeps the date the form posted.
        If Not IsPostBack Then RadDatePicker1.SelectedDate = Now
        ' Counts the non-empty pieces, so "12,7," shows "Selected Records: 2" and an empty box
        ' shows 0.
        SelectedRecordCount.Text = "Selected Records: " & SelectedIDs.Text.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries).Length
    End Sub

    ''' <summary>
    ''' The criteria are kept in ViewState so that later rebinds on other postbacks (paging,
    ''' sorting, Add All) rerun this search rather than reading whatever the controls hold then.
    ''' </summary>
    Private Sub SearchButton_Click(sender As Object, e As EventArgs) Handles SearchButton.Click
        ' Only exactly one entry gives a user. None or several leave UserID Nothing, which
        ' CreateCommand sends as NULL, and since UserID = NULL is never true in SQL, the search
        ' then finds no rows.
        ViewState("UserID") = If(UserAccounts.Entries.Count = 1, UserAccounts.Entries(0).Value, Nothing)
        ViewState("SiteID") = Sites.SelectedValue
        ViewState("Recommended") = UserOptions.SelectedValue
        RadGrid1.Rebind()
    End Sub

    ' The passwords of the kept search: those the user has activity for (recommended), else those in the lists
    ' the user has permission for; within the chosen site, or all sites for "0".
    Private Function SearchResults() As DataTable
        ' Before any search the ViewState keys are empty. Recommended is then not "True", and a
        ' NULL @UserID and @SiteID make both the IN list and the site test fail, so the first load
        ' shows an empty grid.
        Dim passwords = If(ViewState("Recommended") = "True", "SELECT PasswordID FROM Auditing WHERE UserID = @UserID",
            "SELECT PasswordID FROM Passwords WHERE PasswordListID IN (SELECT PasswordListID FROM PasswordListPermissions WHERE UserID = @UserID)")
        Return Query(PasswordFields & PasswordTables & "WHERE p.PasswordID IN (" & passwords & ") AND (@SiteID = '0' OR l.SiteID = @SiteID) ORDER BY p.Title",
            "@UserID", ViewState("UserID"), "@SiteID", ViewState("SiteID"))
    End Function

    ''' <summary>
    ''' Called whenever RadGrid1 needs rows, and the query reruns each time. The total counts every
    ''' search result, before the grid's column filters or paging are applied.
    ''' </summary>
    Private Sub RadGrid1_NeedDataSource(sender As Object, e As GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        Dim results = SearchResults()
        RadGrid1.DataSource = results
        TotalRecordsLabel.Text = "Total Records: " & results.Rows.Count
    End Sub

    Private Sub RadGrid2_NeedDataSource(sender As Object, e As GridNeedDataSourceEventArgs) Handles RadGrid2.NeedDataSource
        ' Lists the whole queue, oldest first, whatever the search. A password queued twice shows
        ' as two rows, told apart by ResetTaskQueueID.
        RadGrid2.DataSource = Query(PasswordFields & ", q.ResetTaskQueueID, q.QueuedAt " & PasswordTables & "JOIN ResetTaskQueue q ON q.PasswordID = p.PasswordID ORDER BY q.QueuedAt")
    End Sub

    Private Sub NowButton_Click(sender As Object, e As EventArgs) Handles NowButton.Click
        RadDatePicker1.SelectedDate = Now
    End Sub

    Private Sub AddSelectedRecordsButton_Click(sender As Object, e As EventArgs) Handles AddSelectedRecordsButton.Click
        ' Each ID in the box is queued as it stands, so a repeated ID is queued once per
        ' occurrence. The box and its count are cleared only after all inserts succeed.
        QueueResets(SelectedIDs.Text.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries))
        SelectedIDs.Text = ""
        SelectedRecordCount.Text = "Selected Records: 0"
    End Sub

    Private Sub AddAllRecordsButton_Click(sender As Object, e As EventArgs) Handles AddAllRecordsButton.Click
        ' Reruns the kept search, so every result is queued, including rows hidden by a column
        ' filter or on other pages of RadGrid1.
        QueueResets(From row As DataRow In SearchResults().Rows Select row("PasswordID"))
    End Sub

    ' Queues a reset of each password at the picker's date and time, or now when it has none.
    Private Sub QueueResets(passwordIDs As IEnumerable)
        Dim queuedAt = If(RadDatePicker1.SelectedDate, Now)
        ' One insert per ID, each on its own connection and with no transaction, so if one insert
        ' fails, the ones before it stay queued.
        For Each passwordID In passwordIDs
            Execute("INSERT INTO ResetTaskQueue (PasswordID, QueuedAt) VALUES (@PasswordID, @QueuedAt)", "@PasswordID", passwordID, "@QueuedAt", queuedAt)
        Next
        ' Rebinding here makes RadGrid2 show the new entries in this same response.
        RadGrid2.Rebind()
    End Sub

    ''' <summary>
    ''' Any item of a row's menu removes that row's queue entry, since e is not read. The menu's
    ''' NamingContainer is the GridDataItem, and ResetTaskQueueID must be among RadGrid2's
    ''' DataKeyNames for GetDataKeyValue to find it.
    ''' </summary>
    Protected Sub RadMenu1_ItemClick(sender As Object, e As RadMenuEventArgs)
        Dim row = CType(CType(sender, RadMenu).NamingContainer, GridDataItem)
        Execute("DELETE FROM ResetTaskQueue WHERE ResetTaskQueueID = @ResetTaskQueueID", "@ResetTaskQueueID", row.GetDataKeyValue("ResetTaskQueueID"))
        RadGrid2.Rebind()
    End Sub

    Private Sub RefreshQueuedResetsButton_Click(sender As Object, e As EventArgs) Handles RefreshQueuedResetsButton.Click
        RadGrid2.Rebind()
    End Sub

    Private Sub DeleteQueuedRecordsButton_Click(sender As Object, e As EventArgs) Handles DeleteQueuedRecordsButton.Click
        ' Empties the whole queue, whatever RadGrid2 shows or filters.
        Execute("DELETE FROM ResetTaskQueue")
        RadGrid2.Rebind()
    End Sub

    ' Grid Layout Actions: a page size for the list's grid, 0 for all rows on one page; the list then names itself again.
    Private Sub GridActions_SelectedIndexChanged(sender As Object, e As EventArgs) Handles GridActionsComboBox1.SelectedIndexChanged, GridActionsComboBox2.SelectedIndexChanged
        Dim combo = CType(sender, RadComboBox)
        Dim grid = If(combo Is GridActionsComboBox1, RadGrid1, RadGrid2)
        Dim size = CInt(combo.SelectedValue)
        ' A size of 0 turns paging off and leaves PageSize as it was, ready for when paging is
        ' turned on again.
        grid.AllowPaging = size > 0
        If size > 0 Then grid.PageSize = size
        grid.Rebind()
        ' Going back to the first item lets the same size be picked next time and still count as a
        ' change.
        combo.SelectedIndex = 0
    End Sub

    ' The database, created from App_Data/schema.sql (schema and sample data) on first use.
    Private Function OpenConnection() As SqliteConnection
        Dim connection As New SqliteConnection(WebConfigurationManager.ConnectionStrings("Passwords").ConnectionString)
        connection.Open()
        ' Each call checks for the Users table. Only when it is missing is the whole schema script
        ' run, so the database is built by the first call that finds none.
        Using command As New SqliteCommand("SELECT COUNT(*) FROM sqlite_master WHERE name = 'Users'", connection)
            If CLng(command.ExecuteScalar()) = 0 Then
                command.CommandText = IO.File.ReadAllText(Server.MapPath("~/App_Data/schema.sql"))
                command.ExecuteNonQuery()
            End If
        End Using
        ' Returned open; the caller owns it and closes it, as Query and Execute do through Using.
        Return connection
    End Function

    Private Function CreateCommand(connection As SqliteConnection, sql As String, parameters As Object()) As SqliteCommand
        Dim command As New SqliteCommand(sql, connection)
        For i = 0 To parameters.Length - 1 Step 2
            command.Parameters.AddWithValue(parameters(i), If(parameters(i + 1), DBNull.Value))
        Next
        Return command
    End Function

    ''' <summary>
    ''' Each query gets a fresh connection and fills a new DataTable that outlives it. An empty
    ''' result is a table with its columns and no rows.
    ''' </summary>
    Private Function Query(sql As String, ParamArray parameters As Object()) As DataTable
        Dim table As New DataTable
        Using connection = OpenConnection(), adapter As New SqliteDataAdapter(CreateCommand(connection, sql, parameters))
            adapter.Fill(table)
        End Using
        Return table
    End Function

    ''' <summary>
    ''' Runs a statement for its effect only; the affected row count is dropped.
    ''' </summary>
    Private Sub Execute(sql As String, ParamArray parameters As Object())
        Using connection = OpenConnection(), command = CreateCommand(connection, sql, parameters)
            command.ExecuteNonQuery()
        End Using
    End Sub
End Class
