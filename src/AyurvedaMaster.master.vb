''' <summary>
''' Frames every Ayurveda page with a header whose hospital name and address come from appSettings,
''' and whose outlet list is filled from App_Data/AyurvedaOutlets.xml on the first request only, so
''' view state carries the items across postbacks. The chosen outlet lives in the session. The
''' list's change handler stores it, and Page_PreRender, which runs after that handler, copies it
''' into the header label and hidden field, so a postback's response already shows the new choice.
''' </summary>
Public Class AV_AyurvedaMaster
    Inherits MasterPage

    Protected head As ContentPlaceHolder
    Protected ScriptManager1 As ScriptManager
    Protected alert1 As ASP.uicomponents_alerts_ascx
    Protected lblHospital As HtmlGenericControl
    Protected lblHAddress As HtmlGenericControl
    Protected lblModuleTitle As HtmlGenericControl
    Protected OutletName As HtmlGenericControl
    Protected hdnNurseCode As HtmlInputHidden
    Protected hidoutCode As HtmlInputHidden
    Protected hidBillCounterCode As HtmlInputHidden
    Protected menuContainer As HtmlGenericControl
    Protected ToolBar1 As ASP.uicomponents_toolbar_ascx
    Protected ContentPlaceHolder1 As ContentPlaceHolder
    Protected WithEvents DdlOutLet As DropDownList
    Protected form1 As HtmlForm

    Protected Sub Page_Load(sender As Object, e As EventArgs)
        lblHospital.InnerText = ConfigurationManager.AppSettings("HospitalName")
        lblHAddress.InnerText = ConfigurationManager.AppSettings("HospitalAddress")
        lblModuleTitle.InnerText = "Ayurveda"
        hidBillCounterCode.Value = Session("BillCounterCode")
        If Not IsPostBack Then
            DdlOutLet.AutoPostBack = True
            For Each outlet In XElement.Load(Server.MapPath("~/App_Data/AyurvedaOutlets.xml")).Elements()
                DdlOutLet.Items.Add(New ListItem(outlet.@Name, outlet.@Code))
            Next
        End If
    End Sub

    Protected Sub DdlOutLet_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DdlOutLet.SelectedIndexChanged
        ' The "0" entry is skipped, so choosing it keeps the previous outlet in the session and
        ' the header.
        If DdlOutLet.SelectedValue <> "0" Then
            Session("OutletCode") = DdlOutLet.SelectedValue
            Session("OutletName") = DdlOutLet.SelectedItem.Text
        End If
    End Sub

    Protected Sub Page_PreRender(sender As Object, e As EventArgs)
        OutletName.InnerText = If(Session("OutletName"), "--Select--")
        hidoutCode.Value = Session("OutletCode")
    End Sub
End Class
