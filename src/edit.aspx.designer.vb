Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Public Class admin_sitelocations_edit_aspx
    Inherits Global.admin_sitelocations_edit

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/admin/sitelocations/edit.aspx"
        If Not admin_sitelocations_edit_aspx.__initialized Then
            admin_sitelocations_edit_aspx.__stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/admin/sitelocations/edit.aspx"
            dependencies(1) = "~/admin/sitelocations/edit.aspx.vb"
            admin_sitelocations_edit_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            admin_sitelocations_edit_aspx.__initialized = True
        End If
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "~/App_Themes/stylesheet-8000.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlTitle
        Return New HtmlTitle()
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As Literal
        Dim ctrl As New Literal()
        Me.litHead = ctrl
        ctrl.ID = "litHead"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim ctrl As New HtmlHead("head")
        Me.Head1 = ctrl
        ctrl.ID = "Head1"
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(Me.__BuildControl__control2())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-8136.min.js""></script>" & vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControl__control3())
        parser.AddParsedSubObject(Me.__BuildControllitHead())
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager
        Dim ctrl As New Global.Telerik.Web.UI.RadScriptManager()
        Me.RadScriptManager1 = ctrl
        ctrl.ID = "RadScriptManager1"
        ctrl.AsyncPostBackTimeout = 3600
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "InTransitKey"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        __ctrl.Add(Me.__BuildControl__control7())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "GenerateNewKeyButton"
        Me.__BuildControl__control6(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As Global.Telerik.Web.UI.AjaxSettingsCollection)
        __ctrl.Add(Me.__BuildControl__control5())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager
        Dim ctrl As New Global.Telerik.Web.UI.RadAjaxManager()
        Me.RadAjaxManager1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxManager1"
        CType(ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        Me.__BuildControl__control4(ctrl.AjaxSettings)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Image
        Dim ctrl As New Image()
        Me.Image2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image2"
        ctrl.ImageUrl = "~/images/black-building-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Remote Site Location"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Allowed IP Ranges"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control8(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim tab As Global.Telerik.Web.UI.RadTab
        tab = Me.__BuildControl__control9()
        __ctrl.Add(tab)
        tab = Me.__BuildControl__control10()
        __ctrl.Add(tab)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As Global.Telerik.Web.UI.RadTabStrip
        Dim ctrl As New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStrip1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadTabStrip1"
        ctrl.Orientation = Global.Telerik.Web.UI.TabStripOrientation.HorizontalTop
        ctrl.Width = New Unit(1015, UnitType.Pixel)
        ctrl.SelectedIndex = 0
        ctrl.MultiPageID = "RadMultiPage1"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        Me.__BuildControl__control8(ctrl.Tabs)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel3() As Label
        Dim ctrl As New Label()
        Me.Label3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label3"
        ctrl.Text = "Site ID : "
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSiteID() As Label
        Dim ctrl As New Label()
        Me.SiteID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SiteID"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As Label
        Dim ctrl As New Label()
        Me.Label1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label1"
        ctrl.Text = "Site Location Name : "
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSiteLocation() As TextBox
        Dim ctrl As New TextBox()
        Me.SiteLocation = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SiteLocation"
        ctrl.Width = New Unit(460, UnitType.Pixel)
        ctrl.MaxLength = 100
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel2() As Label
        Dim ctrl As New Label()
        Me.Label2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label2"
        ctrl.Text = "In-Transit Encryption Key : "
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlInTransitKey() As TextBox
        Dim ctrl As New TextBox()
        Me.InTransitKey = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "InTransitKey"
        ctrl.Width = New Unit(460, UnitType.Pixel)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenerateNewKeyButton() As LinkButton
        Dim ctrl As New LinkButton()
        Me.GenerateNewKeyButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenerateNewKeyButton"
        ctrl.CssClass = "stLink2"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl("Generate New Key"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel5() As Label
        Dim ctrl As New Label()
        Me.Label5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label5"
        ctrl.Text = "Agent Poll Frequency : "
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "05"
        item.Value = "5"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10"
        item.Value = "10"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "15"
        item.Value = "15"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "30"
        item.Value = "30"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "60"
        item.Value = "60"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "120"
        item.Value = "120"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "240"
        item.Value = "240"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "480"
        item.Value = "480"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control11(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem
        item = Me.__BuildControl__control12()
        __ctrl.Add(item)
        item = Me.__BuildControl__control13()
        __ctrl.Add(item)
        item = Me.__BuildControl__control14()
        __ctrl.Add(item)
        item = Me.__BuildControl__control15()
        __ctrl.Add(item)
        item = Me.__BuildControl__control16()
        __ctrl.Add(item)
        item = Me.__BuildControl__control17()
        __ctrl.Add(item)
        item = Me.__BuildControl__control18()
        __ctrl.Add(item)
        item = Me.__BuildControl__control19()
        __ctrl.Add(item)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlPollFrequency() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        Me.PollFrequency = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PollFrequency"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(45, UnitType.Pixel)
        ctrl.DropDownWidth = New Unit(280, UnitType.Pixel)
        ctrl.DropDownCssClass = "multipleRowsColumns"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: -4px;")
        Me.__BuildControl__control11(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel4() As Label
        Dim ctrl As New Label()
        Me.Label4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label4"
        ctrl.Text = "Maintenance Window : "
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "00"
        item.Value = "00"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "01"
        item.Value = "01"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "02"
        item.Value = "02"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "03"
        item.Value = "03"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "04"
        item.Value = "04"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "05"
        item.Value = "05"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "06"
        item.Value = "06"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "07"
        item.Value = "07"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "08"
        item.Value = "08"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "09"
        item.Value = "09"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10"
        item.Value = "10"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "11"
        item.Value = "11"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "12"
        item.Value = "12"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "13"
        item.Value = "13"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "14"
        item.Value = "14"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "15"
        item.Value = "15"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "16"
        item.Value = "16"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "17"
        item.Value = "17"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "18"
        item.Value = "18"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "19"
        item.Value = "19"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "20"
        item.Value = "20"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "21"
        item.Value = "21"
        item.Selected = True
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "22"
        item.Value = "22"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "23"
        item.Value = "23"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control20(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem
        item = Me.__BuildControl__control21()
        __ctrl.Add(item)
        item = Me.__BuildControl__control22()
        __ctrl.Add(item)
        item = Me.__BuildControl__control23()
        __ctrl.Add(item)
        item = Me.__BuildControl__control24()
        __ctrl.Add(item)
        item = Me.__BuildControl__control25()
        __ctrl.Add(item)
        item = Me.__BuildControl__control26()
        __ctrl.Add(item)
        item = Me.__BuildControl__control27()
        __ctrl.Add(item)
        item = Me.__BuildControl__control28()
        __ctrl.Add(item)
        item = Me.__BuildControl__control29()
        __ctrl.Add(item)
        item = Me.__BuildControl__control30()
        __ctrl.Add(item)
        item = Me.__BuildControl__control31()
        __ctrl.Add(item)
        item = Me.__BuildControl__control32()
        __ctrl.Add(item)
        item = Me.__BuildControl__control33()
        __ctrl.Add(item)
        item = Me.__BuildControl__control34()
        __ctrl.Add(item)
        item = Me.__BuildControl__control35()
        __ctrl.Add(item)
        item = Me.__BuildControl__control36()
        __ctrl.Add(item)
        item = Me.__BuildControl__control37()
        __ctrl.Add(item)
        item = Me.__BuildControl__control38()
        __ctrl.Add(item)
        item = Me.__BuildControl__control39()
        __ctrl.Add(item)
        item = Me.__BuildControl__control40()
        __ctrl.Add(item)
        item = Me.__BuildControl__control41()
        __ctrl.Add(item)
        item = Me.__BuildControl__control42()
        __ctrl.Add(item)
        item = Me.__BuildControl__control43()
        __ctrl.Add(item)
        item = Me.__BuildControl__control44()
        __ctrl.Add(item)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlMaintenanceStart() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        Me.MaintenanceStart = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MaintenanceStart"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(45, UnitType.Pixel)
        ctrl.DropDownWidth = New Unit(280, UnitType.Pixel)
        ctrl.DropDownCssClass = "multipleRowsColumns"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: -4px;")
        Me.__BuildControl__control20(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "00"
        item.Value = "00"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "01"
        item.Value = "01"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "02"
        item.Value = "02"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "03"
        item.Value = "03"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "04"
        item.Value = "04"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "05"
        item.Value = "05"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "06"
        item.Value = "06"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "07"
        item.Value = "07"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "08"
        item.Value = "08"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "09"
        item.Value = "09"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10"
        item.Value = "10"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "11"
        item.Value = "11"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "12"
        item.Value = "12"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "13"
        item.Value = "13"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "14"
        item.Value = "14"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "15"
        item.Value = "15"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "16"
        item.Value = "16"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "17"
        item.Value = "17"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control64() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "18"
        item.Value = "18"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "19"
        item.Value = "19"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control66() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "20"
        item.Value = "20"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control67() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "21"
        item.Value = "21"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control68() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "22"
        item.Value = "22"
        item.Selected = True
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control69() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "23"
        item.Value = "23"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control45(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem
        item = Me.__BuildControl__control46()
        __ctrl.Add(item)
        item = Me.__BuildControl__control47()
        __ctrl.Add(item)
        item = Me.__BuildControl__control48()
        __ctrl.Add(item)
        item = Me.__BuildControl__control49()
        __ctrl.Add(item)
        item = Me.__BuildControl__control50()
        __ctrl.Add(item)
        item = Me.__BuildControl__control51()
        __ctrl.Add(item)
        item = Me.__BuildControl__control52()
        __ctrl.Add(item)
        item = Me.__BuildControl__control53()
        __ctrl.Add(item)
        item = Me.__BuildControl__control54()
        __ctrl.Add(item)
        item = Me.__BuildControl__control55()
        __ctrl.Add(item)
        item = Me.__BuildControl__control56()
        __ctrl.Add(item)
        item = Me.__BuildControl__control57()
        __ctrl.Add(item)
        item = Me.__BuildControl__control58()
        __ctrl.Add(item)
        item = Me.__BuildControl__control59()
        __ctrl.Add(item)
        item = Me.__BuildControl__control60()
        __ctrl.Add(item)
        item = Me.__BuildControl__control61()
        __ctrl.Add(item)
        item = Me.__BuildControl__control62()
        __ctrl.Add(item)
        item = Me.__BuildControl__control63()
        __ctrl.Add(item)
        item = Me.__BuildControl__control64()
        __ctrl.Add(item)
        item = Me.__BuildControl__control65()
        __ctrl.Add(item)
        item = Me.__BuildControl__control66()
        __ctrl.Add(item)
        item = Me.__BuildControl__control67()
        __ctrl.Add(item)
        item = Me.__BuildControl__control68()
        __ctrl.Add(item)
        item = Me.__BuildControl__control69()
        __ctrl.Add(item)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlMaintenanceFinish() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        Me.MaintenanceFinish = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MaintenanceFinish"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(45, UnitType.Pixel)
        ctrl.DropDownWidth = New Unit(280, UnitType.Pixel)
        ctrl.DropDownCssClass = "multipleRowsColumns"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: -4px;")
        Me.__BuildControl__control45(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDetailsPage() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
        Me.DetailsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DetailsPage"
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 292, True))
        parser.AddParsedSubObject(Me.__BuildControlLabel3())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""height: 25px; vertical-align: top;"">"))
        parser.AddParsedSubObject(Me.__BuildControlSiteID())
        parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""height: 25px; width: 170px; vertical-align: top;"">"))
        parser.AddParsedSubObject(Me.__BuildControlLabel1())
        parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""height: 25px; vertical-align: top;"">"))
        parser.AddParsedSubObject(Me.__BuildControlSiteLocation())
        parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""height: 35px; width: 170px; vertical-align: top;"">"))
        parser.AddParsedSubObject(Me.__BuildControlLabel2())
        parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""height: 35px; vertical-align: top;"">"))
        parser.AddParsedSubObject(Me.__BuildControlInTransitKey())
        parser.AddParsedSubObject(New LiteralControl(" "))
        parser.AddParsedSubObject(Me.__BuildControlGenerateNewKeyButton())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(292, 376, True))
        parser.AddParsedSubObject(Me.__BuildControlLabel5())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""height: 30px; vertical-align: top;"">" & vbCrLf & "                             "))
        parser.AddParsedSubObject(Me.__BuildControlPollFrequency())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                &nbsp;Minutes" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                     <tr>" & vbCrLf & "                        <td style=""height: 35px; width: 170px; vertical-align: top;"">"))
        parser.AddParsedSubObject(Me.__BuildControlLabel4())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""height: 35px; vertical-align: top;"">" & vbCrLf & "                             "))
        parser.AddParsedSubObject(Me.__BuildControlMaintenanceStart())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                &nbsp;Start Hour&nbsp;" & vbCrLf & "                                            "))
        parser.AddParsedSubObject(Me.__BuildControlMaintenanceFinish())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(668, 317, True))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAllowedIPRanges() As TextBox
        Dim ctrl As New TextBox()
        Me.AllowedIPRanges = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AllowedIPRanges"
        ctrl.Width = New Unit(950, UnitType.Pixel)
        ctrl.TextMode = TextBoxMode.MultiLine
        ctrl.Rows = 7
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadPageView1() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
        Me.RadPageView1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadPageView1"
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(985, 1520, True))
        parser.AddParsedSubObject(Me.__BuildControlAllowedIPRanges())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    </fieldset>" & vbCrLf & "            </div>" & vbCrLf & "        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Global.Telerik.Web.UI.RadMultiPage
        Dim ctrl As New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPage1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMultiPage1"
        ctrl.SelectedIndex = 0
        ctrl.Width = New Unit(1015, UnitType.Pixel)
        ctrl.CssClass = "multiPage"
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        <!-- Beginning of Remote Site Location Tab -->" & vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlDetailsPage())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <!-- End of Remote Site Location Tab -->" & vbCrLf & vbCrLf & "          <!-- Beginning of Allowed IP Ranges Tab -->" & vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlRadPageView1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <!-- End of Allowed IP Ranges Tab -->" & vbCrLf & "      "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As LinkButton
        Dim ctrl As New LinkButton()
        Me.SaveButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SaveButton"
        ctrl.CssClass = "stLink2"
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl("Save"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCancelButton() As LinkButton
        Dim ctrl As New LinkButton()
        Me.CancelButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CancelButton"
        ctrl.CssClass = "stLink2"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl("Cancel"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator1() As RequiredFieldValidator
        Dim ctrl As New RequiredFieldValidator()
        Me.RequiredFieldValidator1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator1"
        ctrl.ControlToValidate = "SiteLocation"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Site Location Name is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator2() As RequiredFieldValidator
        Dim ctrl As New RequiredFieldValidator()
        Me.RequiredFieldValidator2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator2"
        ctrl.ControlToValidate = "InTransitKey"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "In Transit Encryption Key is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlValidationSummary1() As ValidationSummary
        Dim ctrl As New ValidationSummary()
        Me.ValidationSummary1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ValidationSummary1"
        ctrl.Height = New Unit(67, UnitType.Pixel)
        ctrl.ShowMessageBox = True
        ctrl.ShowSummary = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim ctrl As New HtmlForm()
        Me.form1 = ctrl
        ctrl.ID = "form1"
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControlRadScriptManager1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControlRadAjaxManager1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <br />" & vbCrLf & "    <div id=""pageContainer"" class=""pageContainer"" style=""height: 100%"">" & vbCrLf & "         <div class=""title"">"))
        parser.AddParsedSubObject(Me.__BuildControlImage2())
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Edit New Remote Site Location</div> " & vbCrLf & "    <div class=""line"" style=""width: 280px;""></div>  " & vbCrLf & vbCrLf & "    Please make changes to the Remote Site Location below as appropriate, and then click on the Save button.<br /><br />" & vbCrLf & vbCrLf & "     "))
        parser.AddParsedSubObject(Me.__BuildControlRadTabStrip1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControlRadMultiPage1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "         <table style=""width: 1018px; padding-top: 8px;"">" & vbCrLf & "              <tr>" & vbCrLf & "                  <td align=""right"">" & vbCrLf & "                    "))
        parser.AddParsedSubObject(Me.__BuildControlSaveButton())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        parser.AddParsedSubObject(Me.__BuildControlCancelButton())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td></tr>" & vbCrLf & "        </table>" & vbCrLf & "               " & vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator2())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlValidationSummary1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As admin_sitelocations_edit_aspx)
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        Me.InitializeCulture()
        Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        parser.AddParsedSubObject(Me.__BuildControlHead1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControlform1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(admin_sitelocations_edit_aspx.__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(admin_sitelocations_edit_aspx.__fileDependencies)
        Me.Request.ValidateInput()
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 753125629
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
