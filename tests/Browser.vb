' Drives the page over HTTP as a browser does: keeps the session cookie and posts back the form's fields
' with the event target.
Public Class Browser

    Public Const PagePath As String = "/passwords/shared/bulkupdateresets.aspx"
    ''' <summary>
    ''' SITE_URL, when set, replaces the local default; it must hold scheme, host and port with no
    ''' trailing slash, since paths that already start with a slash are appended to it.
    ''' </summary>
    Private Shared ReadOnly BaseUrl As String = If(Environment.GetEnvironmentVariable("SITE_URL"), "http://127.0.0.1:8080")
    ''' <summary>
    ''' Redirects are not followed, so tests can read the 302 status and its Location. The cookie
    ''' container keeps the session cookie from SignIn for every later Open and PostBack, and it
    ''' belongs to this instance alone, so two Browser objects never share a session.
    ''' </summary>
    Private ReadOnly Client As New HttpClient(New HttpClientHandler() With {.CookieContainer = New CookieContainer(), .AllowAutoRedirect = False})

    Public Property Status As HttpStatusCode
    Public Property Location As String
    Public Property Body As String = ""

    Public Sub SignIn(ByVal UserName As String, ByVal PasswordListID As String, Optional ByVal FromAdministration As Boolean = False)
        ' A GET whose response sets the session cookie; the flag joins the query only when true,
        ' and the values go in as given, so they must not hold characters that need URL encoding.
        Open("/signin.ashx?UserName=" & UserName & "&PasswordListID=" & PasswordListID & If(FromAdministration, "&FromAdministration=True", ""))
    End Sub

    Public Sub Open(ByVal Path As String)
        ' Blocking on Result means the request has finished, and Status, Location and Body are
        ' updated, before the call returns.
        Receive(Client.GetAsync(BaseUrl & Path).Result)
    End Sub

    ' Posts the form back as the browser would after the user changed the given fields (Nothing unchecks or
    ' clears one) and clicked the event target.
    Public Sub PostBack(ByVal Target As String, Optional ByVal Argument As String = "", Optional ByVal Changes As Dictionary(Of String, String) = Nothing)
        ' The fields are read from the Body of the last response, so a postback needs a prior Open
        ' or PostBack that returned the form; hidden state fields travel along because they are
        ' inputs too.
        Dim Fields As Dictionary(Of String, String) = FormFields()
        If Changes IsNot Nothing Then
            For Each change As KeyValuePair(Of String, String) In Changes
                ' Removing a field is how an unchecked box is posted, since a browser leaves
                ' unchecked boxes out; any other value replaces or adds the field.
                If change.Value Is Nothing Then Fields.Remove(change.Key) Else Fields(change.Key) = change.Value
            Next
        End If
        ' These are set after the changes, so a Changes entry cannot override the event target or
        ' argument.
        Fields("__EVENTTARGET") = Target
        Fields("__EVENTARGUMENT") = Argument
        Dim Encoded As String = String.Join("&", Fields.Select(Function(f) WebUtility.UrlEncode(f.Key) & "=" & WebUtility.UrlEncode(f.Value)))
        Receive(Client.PostAsync(BaseUrl & PagePath, New StringContent(Encoded, Encoding.UTF8, "application/x-www-form-urlencoded")).Result)
    End Sub

    Private Sub Receive(ByVal Response As HttpResponseMessage)
        Status = Response.StatusCode
        ' Nothing when the response carries no Location header, as on a 200.
        Location = Response.Headers.Location?.OriginalString
        Body = Response.Content.ReadAsStringAsync().Result
    End Sub

    ' What a browser posts: each enabled input's value, checked boxes, and each enabled select's chosen option.
    Private Function FormFields() As Dictionary(Of String, String)
        Dim Fields As New Dictionary(Of String, String)
        For Each m As Match In Regex.Matches(Body, "<input\b[^>]*>")
            Dim Name As String = AttributeOf(m.Value, "name")
            ' Inputs without a name and any with a disabled attribute are skipped, as a browser
            ' posts neither.
            If Name Is Nothing OrElse m.Value.Contains("disabled=") Then Continue For
            If AttributeOf(m.Value, "type") <> "checkbox" Then
                Fields(Name) = If(AttributeOf(m.Value, "value"), "")
            ElseIf m.Value.Contains("checked=") Then
                ' A checked box with no value attribute posts "on", the browser default; unchecked
                ' boxes add nothing.
                Fields(Name) = If(AttributeOf(m.Value, "value"), "on")
            End If
        Next
        For Each m As Match In Regex.Matches(Body, "<select\b[^>]*>")
            ' The name comes from the select tag, but the value is looked up again by its id, so
            ' each select needs both attributes.
            If Not m.Value.Contains("disabled=") Then Fields(AttributeOf(m.Value, "name")) = SelectedValue(AttributeOf(m.Value, "id"))
        Next
        Return Fields
    End Function

    Private Shared Function AttributeOf(ByVal Tag As String, ByVal Name As String) As String
        ' Only double-quoted attributes preceded by whitespace match, so looking up "name" does
        ' not hit "data-name"; the value is HTML-decoded, turning "&amp;" into "&".
        Dim m As Match = Regex.Match(Tag, "\s" & Name & "=""([^""]*)""")
        Return If(m.Success, WebUtility.HtmlDecode(m.Groups(1).Value), Nothing)
    End Function

    ' The opening tag of the element with this id.
    Public Function Tag(ByVal ID As String) As String
        ' The id goes into the pattern as is; when no element has it the result is an empty
        ' string, so IsDisabled and IsChecked give False and ValueOf gives "" for a missing
        ' element.
        Return Regex.Match(Body, "<\w+\b[^>]*\sid=""" & ID & """[^>]*>").Value
    End Function

    Public Function IsDisabled(ByVal ID As String) As Boolean
        Return Tag(ID).Contains("disabled=")
    End Function

    Public Function IsChecked(ByVal ID As String) As Boolean
        Return Tag(ID).Contains("checked=")
    End Function

    Public Function ValueOf(ByVal ID As String) As String
        Return If(AttributeOf(Tag(ID), "value"), "")
    End Function

    ' The options of a select, as value and text.
    Public Function Options(ByVal ID As String) As List(Of KeyValuePair(Of String, String))
        Dim SelectHtml As String = Regex.Match(Body, "<select\b[^>]*\sid=""" & ID & """[^>]*>(.*?)</select>", RegexOptions.Singleline).Groups(1).Value
        ' Each pair holds the option's value attribute as Key (Nothing when it has none) and its
        ' trimmed, decoded text as Value.
        Return Regex.Matches(SelectHtml, "<option\b([^>]*)>(.*?)</option>", RegexOptions.Singleline).Cast(Of Match)().
            Select(Function(o) New KeyValuePair(Of String, String)(AttributeOf(o.Groups(1).Value, "value"), WebUtility.HtmlDecode(o.Groups(2).Value.Trim()))).ToList()
    End Function

    Public Function OptionTexts(ByVal ID As String) As List(Of String)
        ' Value of each pair is the option's text, not its value attribute.
        Return Options(ID).Select(Function(o) o.Value).ToList()
    End Function

    ' The chosen option's value: the one marked selected, else the first, as a browser shows it.
    Public Function SelectedValue(ByVal ID As String) As String
        Dim SelectHtml As String = Regex.Match(Body, "<select\b[^>]*\sid=""" & ID & """[^>]*>(.*?)</select>", RegexOptions.Singleline).Groups(1).Value
        ' Only the exact form selected="selected", the form ASP.NET renders, counts.
        Dim Chosen As Match = Regex.Match(SelectHtml, "<option\b[^>]*\sselected=""selected""[^>]*>")
        If Not Chosen.Success Then Chosen = Regex.Match(SelectHtml, "<option\b[^>]*>")
        ' For a select with no options the match is empty and the result is Nothing.
        Return AttributeOf(Chosen.Value, "value")
    End Function

    ' The text of each cell of each row in the grid's body.
    Public Function GridRows() As List(Of String())
        ' Only the first tbody in the page is read, and only rows opened by a bare tr tag are
        ' counted.
        Dim GridBody As String = Regex.Match(Body, "<tbody>(.*?)</tbody>", RegexOptions.Singleline).Groups(1).Value
        Return Regex.Matches(GridBody, "<tr>(.*?)</tr>", RegexOptions.Singleline).Cast(Of Match)().
            Select(Function(r) Regex.Matches(r.Groups(1).Value, "<td[^>]*>(.*?)</td>", RegexOptions.Singleline).Cast(Of Match)().
                Select(Function(c) WebUtility.HtmlDecode(Regex.Replace(c.Groups(1).Value, "<[^>]+>", "")).Trim()).ToArray()).ToList()
    End Function

    Public Function GridTitles() As List(Of String)
        ' The title is taken as the first cell of each row.
        Return GridRows().Select(Function(r) r(0)).ToList()
    End Function

End Class
