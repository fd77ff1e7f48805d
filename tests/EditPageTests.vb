Public Class EditPageTests
    Private Shared ReadOnly Site As String = If(Environment.GetEnvironmentVariable("SITE_URL"), "http://127.0.0.1:8080") & "/admin/sitelocations/edit.aspx"
    Private Shared ReadOnly Client As New HttpClient()

    <Fact>
    Public Sub OpenShowsTheWholeForm()
        Dim html As String = Client.GetStringAsync(Site).Result
        For Each text As String In {"Site ID : ", "Site Location Name : ", "In-Transit Encryption Key : ", "Agent Poll Frequency : ",
                                    "Maintenance Window : ", "Remote Site Location</a>", "Allowed IP Ranges</a>",
                                    "name=""SiteLocation""", "name=""InTransitKey""", "Generate New Key</a>", "name=""PollFrequency""",
                                    "name=""MaintenanceStart""", "name=""MaintenanceFinish""", "name=""AllowedIPRanges""", "Save</a>", "Cancel</a>"}
            Assert.Contains(text, html)
        Next
        Dim resource As String = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "edit.aspx.txt"))
        For Each chunk As Integer() In {({0, 292}), ({292, 376}), ({668, 317}), ({985, 1520})}
            Assert.Contains(resource.Substring(chunk(0), chunk(1)), html)
        Next
    End Sub
End Class
