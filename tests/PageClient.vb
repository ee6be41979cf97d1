' A browser session on the page: it GETs the page, then posts its form back as the page's script does,
' sending back every field the form holds (view state, event validation, the controls' values).
Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions
Imports Xunit

Public Class PageClient
    Public Shared ReadOnly Url As String = If(Environment.GetEnvironmentVariable("PAGE_URL"), "http://127.0.0.1:8091/admin/passwords/bulkpasswordresets.aspx")

    Private ReadOnly _client As New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer})

    Public Property Html As String

    Public Sub New()
        Html = Fetch(Url)
    End Sub

    ''' <summary>Returns the body of a GET, failing unless it answers 200.</summary>
    Public Function Fetch(address As String) As String
        Dim response = _client.GetAsync(New Uri(New Uri(Url), address)).Result
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Return response.Content.ReadAsStringAsync().Result
    End Function

    ''' <summary>Posts the form back to target, with pairs of field names and values changed first.</summary>
    Public Sub PostBack(target As String, ParamArray changes As String())
        Dim fields = FormFields()
        fields("__EVENTTARGET") = target
        fields("__EVENTARGUMENT") = ""
        For i = 0 To changes.Length - 1 Step 2
            fields(changes(i)) = changes(i + 1)
        Next
        Dim response = _client.PostAsync(Url, New FormUrlEncodedContent(fields)).Result
        Html = response.Content.ReadAsStringAsync().Result
        Assert.True(response.StatusCode = HttpStatusCode.OK, Html)
    End Sub

    Public Sub Search(user As String, site As String, recommended As Boolean)
        PostBack("SearchButton", "UserAccounts", user, "Sites", site, "UserOptions", If(recommended, "True", "False"))
    End Sub

    ''' <summary>The values the form posts: inputs (radio buttons and checkboxes when checked) and each list's chosen option.</summary>
    Public Function FormFields() As Dictionary(Of String, String)
        Dim fields As New Dictionary(Of String, String)
        For Each input As Match In Regex.Matches(Html, "<input\b[^>]*>")
            Dim name = Attribute(input.Value, "name"), type = Attribute(input.Value, "type")
            If name Is Nothing OrElse ((type = "radio" OrElse type = "checkbox") AndAlso Attribute(input.Value, "checked") Is Nothing) Then Continue For
            fields(name) = If(Attribute(input.Value, "value"), "")
        Next
        For Each list As Match In Regex.Matches(Html, "<select\b[^>]*>.*?</select>", RegexOptions.Singleline)
            fields(Attribute(list.Value, "name")) = SelectedValue(list.Value)
        Next
        Return fields
    End Function

    Public Function SelectedValue(listHtml As String) As String
        Dim options = Regex.Matches(listHtml, "<option\b[^>]*>").Cast(Of Match)()
        Return Attribute(If(options.FirstOrDefault(Function(o) Attribute(o.Value, "selected") IsNot Nothing), options.First()).Value, "value")
    End Function

    ''' <summary>The HTML from the opening tag of the element with this id up to the first endTag after it.</summary>
    Public Function Element(id As String, endTag As String) As String
        Return Regex.Match(Html, "<[a-z]+ id=""" & id & """.*?" & endTag, RegexOptions.Singleline).Value
    End Function

    Public Function Text(id As String) As String
        Return Regex.Match(Html, "<span id=""" & id & """>(.*?)</span>").Groups(1).Value
    End Function

    ''' <summary>Each row of a grid on the page, in order.</summary>
    Public Function Rows(grid As String) As List(Of String)
        Return Regex.Matches(Element(grid, "</table>"), "<tr data-PasswordID=.*?</tr>", RegexOptions.Singleline).Cast(Of Match)().Select(Function(row) row.Value).ToList()
    End Function

    Public Function PasswordIDs(grid As String) As List(Of Integer)
        Return Rows(grid).Select(Function(row) CInt(Attribute(row, "data-PasswordID"))).ToList()
    End Function

    Public Function Row(grid As String, passwordID As Integer) As String
        Return Rows(grid).Single(Function(r) Attribute(r, "data-PasswordID") = passwordID.ToString())
    End Function

    Public Shared Function Attribute(tag As String, name As String) As String
        Dim found = Regex.Match(tag, "^<[^>]*?\s" & name & "=""([^""]*)""")
        Return If(found.Success, WebUtility.HtmlDecode(found.Groups(1).Value), Nothing)
    End Function
End Class
