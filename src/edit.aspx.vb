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
End Class
