Partial Public Class admin_sitelocations_edit
    Inherits Page

    Protected WithEvents litHead As Literal
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents RadScriptManager1 As RadScriptManager
    Protected WithEvents RadAjaxManager1 As RadAjaxManager
    Protected WithEvents Image2 As Image
    Protected WithEvents RadTabStrip1 As RadTabStrip
    Protected WithEvents Label1 As Label
    Protected WithEvents Label2 As Label
    Protected WithEvents Label3 As Label
    Protected WithEvents Label4 As Label
    Protected WithEvents Label5 As Label
    Protected WithEvents SiteID As Label
    Protected WithEvents SiteLocation As TextBox
    Protected WithEvents InTransitKey As TextBox
    Protected WithEvents GenerateNewKeyButton As LinkButton
    Protected WithEvents PollFrequency As RadComboBox
    Protected WithEvents MaintenanceStart As RadComboBox
    Protected WithEvents MaintenanceFinish As RadComboBox
    Protected WithEvents DetailsPage As RadPageView
    Protected WithEvents AllowedIPRanges As TextBox
    Protected WithEvents RadPageView1 As RadPageView
    Protected WithEvents RadMultiPage1 As RadMultiPage
    Protected WithEvents SaveButton As LinkButton
    Protected WithEvents CancelButton As LinkButton
    Protected WithEvents RequiredFieldValidator1 As RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator2 As RequiredFieldValidator
    Protected WithEvents ValidationSummary1 As ValidationSummary
    Protected WithEvents form1 As HtmlForm

    ''' <summary>
    ''' Parsed from the "id" query value on every request. It stays 0 when the value is missing or
    ''' not a number, because Integer.TryParse sets 0 on failure.
    ''' </summary>
    Private SiteLocationID As Integer

    ''' <summary>
    ''' Opens a new connection on each call from the "SiteLocations" connection string, and callers
    ''' dispose it through Using.
    ''' </summary>
    Private Function Connect() As NpgsqlConnection
        Dim connection As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("SiteLocations").ConnectionString)
        connection.Open()
        Return connection
    End Function

    Private Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Parsed before the postback check because SaveButton_Click also runs on a postback and
        ' needs the id for its WHERE clause.
        Integer.TryParse(Request.QueryString("id"), SiteLocationID)
        ' On a postback the controls already hold the posted values, and reloading here would
        ' overwrite the user's unsaved edits, such as a renamed site after Generate New Key.
        If IsPostBack Then Return
        Using connection As NpgsqlConnection = Connect(),
              command As New NpgsqlCommand("SELECT site_location, in_transit_key, poll_frequency, maintenance_start, maintenance_finish, allowed_ip_ranges FROM site_locations WHERE id = @id", connection)
            command.Parameters.AddWithValue("id", SiteLocationID)
            Using reader As NpgsqlDataReader = command.ExecuteReader()
                ' An id with no row, including an unparseable id read as 0, gets a 404.
                ' Response.End stops the request, so the reads below never run on an empty reader.
                If Not reader.Read() Then
                    Response.StatusCode = 404
                    Response.End()
                End If
                SiteID.Text = SiteLocationID.ToString()
                SiteLocation.Text = reader.GetString(0)
                InTransitKey.Text = reader.GetString(1)
                PollFrequency.SelectedValue = reader.GetInt32(2).ToString()
                ' Hours are stored as integers and formatted with two digits, so 1 becomes "01" to
                ' match the combo item values.
                MaintenanceStart.SelectedValue = reader.GetInt32(3).ToString("00")
                MaintenanceFinish.SelectedValue = reader.GetInt32(4).ToString("00")
                AllowedIPRanges.Text = reader.GetString(5)
            End Using
        End Using
    End Sub

    Private Sub GenerateNewKeyButton_Click(sender As Object, e As EventArgs) Handles GenerateNewKeyButton.Click
        ' VB gives the upper bound, so this array holds 32 random bytes, which Base64 turns into
        ' 44 characters. The key only fills the text box and is stored only when Save is clicked.
        Dim key(31) As Byte
        Using generator As New RNGCryptoServiceProvider()
            generator.GetBytes(key)
        End Using
        InTransitKey.Text = Convert.ToBase64String(key)
    End Sub

    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        ' The page validators must pass; for example, an empty site location name leaves the row
        ' unchanged.
        If Not IsValid Then Return
        Using connection As NpgsqlConnection = Connect(),
              command As New NpgsqlCommand("UPDATE site_locations SET site_location = @name, in_transit_key = @key, poll_frequency = @poll, maintenance_start = @start, maintenance_finish = @finish, allowed_ip_ranges = @ranges WHERE id = @id", connection)
            command.Parameters.AddWithValue("name", SiteLocation.Text)
            command.Parameters.AddWithValue("key", InTransitKey.Text)
            ' CInt turns a posted hour such as "05" into 5 for the integer columns, and Page_Load
            ' formats it back as "05".
            command.Parameters.AddWithValue("poll", CInt(PollFrequency.SelectedValue))
            command.Parameters.AddWithValue("start", CInt(MaintenanceStart.SelectedValue))
            command.Parameters.AddWithValue("finish", CInt(MaintenanceFinish.SelectedValue))
            command.Parameters.AddWithValue("ranges", AllowedIPRanges.Text)
            command.Parameters.AddWithValue("id", SiteLocationID)
            command.ExecuteNonQuery()
        End Using
        ' Redirecting to the same URL makes a fresh GET, so Page_Load rereads the row and shows
        ' exactly what was stored.
        Response.Redirect(Request.RawUrl)
    End Sub

    Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        ' Writes nothing: the fresh GET reloads the stored values and drops any unsaved edits.
        Response.Redirect(Request.RawUrl)
    End Sub
End Class
