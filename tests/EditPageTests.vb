''' <summary>
''' Runs end-to-end checks against the edit page, served over HTTP on localhost, and a local
''' PostgreSQL database; the port comes from PORT and defaults to 8080. Each test inserts its own
''' fresh row with Insert, fetches the page and drives postbacks through PostBack. PostBack rebuilds
''' what a browser would post with Fields, overrides chosen fields and names the clicked button in
''' __EVENTTARGET. Results are checked in the returned HTML and in the stored row, which Stored
''' reads back as one "|"-joined string. All tests share one HttpClient, and both the site and the
''' database must be running first.
''' </summary>
Public Class EditPageTests
    ''' <summary>
    ''' Each test appends a row id to this URL.
    ''' </summary>
    Private Shared ReadOnly Site As String = "http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("PORT"), "8080") & "/admin/sitelocations/edit.aspx?id="
    Private Const Database As String = "Host=localhost;Database=sitelocations;Username=sitelocations;Password=sitelocations"
    Private Shared ReadOnly Client As New HttpClient()

    Private Shared Function Insert() As Integer
        Using connection As New NpgsqlConnection(Database),
              command As New NpgsqlCommand("INSERT INTO site_locations (site_location, in_transit_key, poll_frequency, maintenance_start, maintenance_finish, allowed_ip_ranges) VALUES ('Branch', 'old key', 30, 1, 4, '192.0.2.0/24') RETURNING id", connection)
            connection.Open()
            ' RETURNING id gives each test a new row of known values, so tests never share a row.
            Return CInt(command.ExecuteScalar())
        End Using
    End Function

    ' The stored row, its fields joined by "|".
    Private Shared Function Stored(id As Integer) As String
        Using connection As New NpgsqlConnection(Database),
              command As New NpgsqlCommand("SELECT concat_ws('|', site_location, in_transit_key, poll_frequency, maintenance_start, maintenance_finish, allowed_ip_ranges) FROM site_locations WHERE id = @id", connection)
            connection.Open()
            command.Parameters.AddWithValue("id", id)
            Return CStr(command.ExecuteScalar())
        End Using
    End Function

    ' What a browser posts of the page: its inputs, text area and selected options.
    Private Shared Function Fields(html As String) As Dictionary(Of String, String)
        Dim form As New Dictionary(Of String, String)
        For Each input As Match In Regex.Matches(html, "<input[^>]*>")
            ' Each input is keyed by its name, and its value is HTML-decoded because the page
            ' renders it encoded, so &amp; becomes &. A later input with the same name overwrites
            ' an earlier one.
            form(Regex.Match(input.Value, " name=""([^""]*)""").Groups(1).Value) = WebUtility.HtmlDecode(Regex.Match(input.Value, " value=""([^""]*)""").Groups(1).Value)
        Next
        ' The optional CRLF right after the opening tag is skipped, as a browser drops that
        ' leading newline. The text is taken up to the first "<".
        For Each area As Match In Regex.Matches(html, "<textarea[^>]* name=""([^""]*)""[^>]*>(?:\r\n)?([^<]*)</textarea>")
            form(area.Groups(1).Value) = WebUtility.HtmlDecode(area.Groups(2).Value)
        Next
        For Each list As Match In Regex.Matches(html, "<select[^>]* name=""([^""]*)""[^>]*>.*?</select>", RegexOptions.Singleline)
            ' Relies on each option writing value before selected, which is the order the combo
            ' box's RenderContents uses.
            form(list.Groups(1).Value) = Regex.Match(list.Value, "<option value=""([^""]*)"" selected").Groups(1).Value
        Next
        Return form
    End Function

    Private Shared Function PostBack(id As Integer, html As String, button As String, ParamArray edits As String()) As String
        Dim form As Dictionary(Of String, String) = Fields(html)
        ' Naming the link button's ID here makes the page raise that button's Click, as a click
        ' through __doPostBack would.
        form("__EVENTTARGET") = button
        ' The edits are name/value pairs: ("SiteLocation", "Renamed") sets form("SiteLocation") to
        ' "Renamed".
        For index As Integer = 0 To edits.Length - 1 Step 2
            form(edits(index)) = edits(index + 1)
        Next
        ' HttpClient follows redirects by default, so after Save or Cancel this returns the
        ' reloaded page and checks the status of that final GET.
        Dim response As HttpResponseMessage = Client.PostAsync(Site & id, New FormUrlEncodedContent(form)).Result
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Return response.Content.ReadAsStringAsync().Result
    End Function

    <Fact>
    Public Sub OpenShowsTheWholeFormWithTheStoredRow()
        Dim id As Integer = Insert()
        Dim html As String = Client.GetStringAsync(Site & id).Result
        For Each text As String In {"Site ID : ", "Site Location Name : ", "In-Transit Encryption Key : ", "Agent Poll Frequency : ",
                                    "Maintenance Window : ", "Remote Site Location</a>", "Allowed IP Ranges</a>", "Generate New Key</a>",
                                    "Save</a>", "Cancel</a>", "<span id=""SiteID"">" & id & "</span>"}
            Assert.Contains(text, html)
        Next
        Dim resource As String = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "edit.aspx.txt"))
        ' Each pair is a start offset and a length into edit.aspx.txt, and each slice must appear
        ' verbatim in the page.
        For Each chunk As Integer() In {({0, 292}), ({292, 376}), ({668, 317}), ({985, 1520})}
            Assert.Contains(resource.Substring(chunk(0), chunk(1)), html)
        Next
        Dim form As Dictionary(Of String, String) = Fields(html)
        ' The form shows the padded hours "01" and "04" from Page_Load's formatting of the stored
        ' 1 and 4.
        Assert.Equal("Branch|old key|30|01|04|192.0.2.0/24", String.Join("|", {form("SiteLocation"), form("InTransitKey"), form("PollFrequency"),
                                                                            form("MaintenanceStart"), form("MaintenanceFinish"), form("AllowedIPRanges")}))
    End Sub

    <Fact>
    Public Sub UnknownIdAnswers404()
        ' An id with no row makes Page_Load answer 404.
        Assert.Equal(HttpStatusCode.NotFound, Client.GetAsync(Site & "-1").Result.StatusCode)
    End Sub

    <Fact>
    Public Sub GenerateNewKeyChangesTheKeyKeepsTheEditsAndStoresNothing()
        Dim id As Integer = Insert()
        Dim first As String = PostBack(id, Client.GetStringAsync(Site & id).Result, "GenerateNewKeyButton", "SiteLocation", "Renamed")
        ' Reposts the first response unchanged. "Renamed" survives because Page_Load skips
        ' reloading on a postback, and each click draws a different key.
        Dim second As String = PostBack(id, first, "GenerateNewKeyButton")
        Assert.Equal("Renamed", Fields(second)("SiteLocation"))
        Assert.NotEqual("old key", Fields(first)("InTransitKey"))
        Assert.NotEqual(Fields(first)("InTransitKey"), Fields(second)("InTransitKey"))
        Assert.Equal("Branch|old key|30|1|4|192.0.2.0/24", Stored(id))
    End Sub

    <Fact>
    Public Sub SaveStoresEveryField()
        Dim id As Integer = Insert()
        ' Covers a padded hour ("05", stored as 5) and multi-line ranges joined by CRLF, which
        ' round-trip through the text area.
        Dim html As String = PostBack(id, Client.GetStringAsync(Site & id).Result, "SaveButton", "SiteLocation", "Harbour", "InTransitKey", "new key",
                                      "PollFrequency", "120", "MaintenanceStart", "05", "MaintenanceFinish", "23", "AllowedIPRanges", "198.51.100.0/24" & vbCrLf & "203.0.113.5")
        Assert.Equal("Harbour|new key|120|5|23|198.51.100.0/24" & vbCrLf & "203.0.113.5", Stored(id))
        Assert.Equal("Harbour", Fields(html)("SiteLocation"))
    End Sub

    <Fact>
    Public Sub SaveWithAnEmptyNameStoresNothing()
        Dim id As Integer = Insert()
        ' The valid PollFrequency change is not stored either, so a failed validation writes no
        ' field at all.
        PostBack(id, Client.GetStringAsync(Site & id).Result, "SaveButton", "SiteLocation", "", "PollFrequency", "120")
        Assert.Equal("Branch|old key|30|1|4|192.0.2.0/24", Stored(id))
    End Sub

    <Fact>
    Public Sub CancelShowsTheStoredValues()
        Dim id As Integer = Insert()
        ' After the redirect the page shows the stored "Branch" and "01", not the posted "Edited"
        ' and "09".
        Dim html As String = PostBack(id, Client.GetStringAsync(Site & id).Result, "CancelButton", "SiteLocation", "Edited", "MaintenanceStart", "09")
        Assert.Equal("Branch", Fields(html)("SiteLocation"))
        Assert.Equal("01", Fields(html)("MaintenanceStart"))
        Assert.Equal("Branch|old key|30|1|4|192.0.2.0/24", Stored(id))
    End Sub
End Class
