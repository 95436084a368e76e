Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Public Class ayurveda_ayurvedamaster_master
    Inherits Global.AV_AyurvedaMaster

    Private __Template_head As ITemplate
    Private __Template_ContentPlaceHolder1 As ITemplate
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <DebuggerNonUserCode()> _
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Ayurveda/AyurvedaMaster.master"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
        ContentPlaceHolders.Add("head")
        ContentPlaceHolders.Add("contentplaceholder1")
    End Sub

    <TemplateContainer(GetType(MasterPage))> _
    <TemplateInstanceAttribute(TemplateInstance.Single)> _
    Public Overridable Property Template_head() As ITemplate
        Get
            Return Me.__Template_head
        End Get
        Set(value As ITemplate)
            Me.__Template_head = value
        End Set
    End Property

    <TemplateInstanceAttribute(TemplateInstance.Single)> _
    <TemplateContainer(GetType(MasterPage))> _
    Public Overridable Property Template_ContentPlaceHolder1() As ITemplate
        Get
            Return Me.__Template_ContentPlaceHolder1
        End Get
        Set(value As ITemplate)
            Me.__Template_ContentPlaceHolder1 = value
        End Set
    End Property

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control3() As HtmlTitle
        Dim ctrl As New HtmlTitle()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Jalvoria Ayurveda - Ayurveda Management System"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control4() As HtmlLink
        Dim ctrl As New HtmlLink()
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "shortcut icon")
        ctrl.Href = "../Img/favicon.ico"
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control5() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "../css/EMRStyle.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control6() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "../css/NSStyle.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control7() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "../css/CSSD.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control8() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control9() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "../jqueryui/css/ClockStyle.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control10() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "../jqueryui/css/listbox.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control11() As HtmlLink
        Dim ctrl As New HtmlLink()
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        ctrl.Href = "../jqueryui/css/stickytooltip.css"
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control12() As HtmlLink
        Dim ctrl As New HtmlLink()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        ctrl.Href = "../css/basic.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("media", "screen")
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlhead() As ContentPlaceHolder
        Dim ctrl As New ContentPlaceHolder()
        Me.head = ctrl
        ctrl.ID = "head"
        If Me.ContentTemplates IsNot Nothing Then
            Me.__Template_head = CType(Me.ContentTemplates("head"), ITemplate)
        End If
        If Me.__Template_head IsNot Nothing Then
            Me.InstantiateInContentPlaceHolder(ctrl, Me.__Template_head)
        Else
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        End If
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control2() As HtmlHead
        Dim ctrl As New HtmlHead("head")
        Dim titleCtrl As HtmlTitle = Me.__BuildControl__control3()
        Dim basicLink As HtmlLink
        Dim headHolder As ContentPlaceHolder
        Dim iconLink, emrStyleLink, nsStyleLink, cssdStyleLink, jqueryUiLink, clockStyleLink, listboxLink, tooltipLink As HtmlLink
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(titleCtrl)
        iconLink = Me.__BuildControl__control4()
        parser.AddParsedSubObject(iconLink)
        emrStyleLink = Me.__BuildControl__control5()
        parser.AddParsedSubObject(emrStyleLink)
        nsStyleLink = Me.__BuildControl__control6()
        parser.AddParsedSubObject(nsStyleLink)
        cssdStyleLink = Me.__BuildControl__control7()
        parser.AddParsedSubObject(cssdStyleLink)
        jqueryUiLink = Me.__BuildControl__control8()
        parser.AddParsedSubObject(jqueryUiLink)
        clockStyleLink = Me.__BuildControl__control9()
        parser.AddParsedSubObject(clockStyleLink)
        listboxLink = Me.__BuildControl__control10()
        parser.AddParsedSubObject(listboxLink)
        tooltipLink = Me.__BuildControl__control11()
        parser.AddParsedSubObject(tooltipLink)
        basicLink = Me.__BuildControl__control12()
        parser.AddParsedSubObject(basicLink)
        headHolder = Me.__BuildControlhead()
        parser.AddParsedSubObject(headHolder)
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control2))
        Return ctrl
    End Function

    Private Sub __Render__control2(__w As HtmlTextWriter, parameterContainer As Control)
        parameterContainer.Controls(0).RenderControl(__w)
        parameterContainer.Controls(1).RenderControl(__w)
        parameterContainer.Controls(2).RenderControl(__w)
        parameterContainer.Controls(3).RenderControl(__w)
        parameterContainer.Controls(4).RenderControl(__w)
        parameterContainer.Controls(5).RenderControl(__w)
        Me.WriteUTF8ResourceString(__w, 0, 266, True)
        parameterContainer.Controls(6).RenderControl(__w)
        __w.Write(vbCrLf & "    <script src=""../jqueryui/js/Clock_Plug_in.min.js"" type=""text/javascript""></script>" & vbCrLf & "    ")
        parameterContainer.Controls(7).RenderControl(__w)
        parameterContainer.Controls(8).RenderControl(__w)
        parameterContainer.Controls(9).RenderControl(__w)
        Me.WriteUTF8ResourceString(__w, 266, 3370, True)
        __w.Write(Me.Session("BillCounterCode"))
        Me.WriteUTF8ResourceString(__w, 3636, 12736, True)
        parameterContainer.Controls(10).RenderControl(__w)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControlScriptManager1() As ScriptManager
        Dim ctrl As New ScriptManager()
        Me.ScriptManager1 = ctrl
        ctrl.ID = "ScriptManager1"
        ctrl.EnablePageMethods = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlalert1() As uicomponents_alerts_ascx
        Dim ctrl As New uicomponents_alerts_ascx()
        Me.alert1 = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "alert1"
        ctrl.CurrentModule = "AV"
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControllblHospital() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("h1")
        Me.lblHospital = ctrl
        ctrl.ID = "lblHospital"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "HospName")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                Hospital Name"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControllblHAddress() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("h2")
        Me.lblHAddress = ctrl
        ctrl.ID = "lblHAddress"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "HospAddress")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                Address"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControllblModuleTitle() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("h1")
        Me.lblModuleTitle = ctrl
        ctrl.ID = "lblModuleTitle"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "ModuleName")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                Module"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlOutletName() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("span")
        Me.OutletName = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "DropDownPanel")
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Click Here To Change OutLet")
        CType(ctrl, IAttributeAccessor).SetAttribute("onclick", "ChangeAyurOutlet();")
        ctrl.ID = "OutletName"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top:3px;margin-left: 40px; font-weight:bold;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlhdnNurseCode() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.hdnNurseCode = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnNurseCode"
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlhidoutCode() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.hidoutCode = ctrl
        ctrl.ID = "hidoutCode"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlhidBillCounterCode() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.hidBillCounterCode = ctrl
        ctrl.ID = "hidBillCounterCode"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlmenuContainer() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("section")
        Me.menuContainer = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "ac-container")
        ctrl.ID = "menuContainer"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 0px;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab & vbTab & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlToolBar1() As uicomponents_toolbar_ascx
        Dim ctrl As New uicomponents_toolbar_ascx()
        Me.ToolBar1 = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "ToolBar1"
        ctrl.Autohide = True
        ctrl.ShowCaption = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlContentPlaceHolder1() As ContentPlaceHolder
        Dim ctrl As New ContentPlaceHolder()
        Me.ContentPlaceHolder1 = ctrl
        ctrl.ID = "ContentPlaceHolder1"
        If Me.ContentTemplates IsNot Nothing Then
            Me.__Template_ContentPlaceHolder1 = CType(Me.ContentTemplates("ContentPlaceHolder1"), ITemplate)
        End If
        If Me.__Template_ContentPlaceHolder1 IsNot Nothing Then
            Me.InstantiateInContentPlaceHolder(ctrl, Me.__Template_ContentPlaceHolder1)
        Else
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        End If
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control14() As ListItem
        Dim item As New ListItem()
        item.Value = "0"
        item.Text = "--Select--"
        Return item
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control13(__ctrl As ListItemCollection)
        Dim item As ListItem = Me.__BuildControl__control14()
        __ctrl.Add(item)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControlDdlOutLet() As DropDownList
        Dim ctrl As New DropDownList()
        Me.DdlOutLet = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DdlOutLet"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:100%;")
        Me.__BuildControl__control13(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlform1() As HtmlForm
        Dim ctrl As New HtmlForm()
        Me.form1 = ctrl
        ctrl.ID = "form1"
        Dim scriptManager As ScriptManager = Me.__BuildControlScriptManager1()
        Dim menu As HtmlGenericControl
        Dim toolBar As uicomponents_toolbar_ascx
        Dim contentHolder As ContentPlaceHolder
        Dim outletList As DropDownList
        Dim alert As uicomponents_alerts_ascx
        Dim hospital, address, moduleTitle, outlet As HtmlGenericControl
        Dim nurseCode, outCode, billCounterCode As HtmlInputHidden
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(scriptManager)
        alert = Me.__BuildControlalert1()
        parser.AddParsedSubObject(alert)
        hospital = Me.__BuildControllblHospital()
        parser.AddParsedSubObject(hospital)
        address = Me.__BuildControllblHAddress()
        parser.AddParsedSubObject(address)
        moduleTitle = Me.__BuildControllblModuleTitle()
        parser.AddParsedSubObject(moduleTitle)
        outlet = Me.__BuildControlOutletName()
        parser.AddParsedSubObject(outlet)
        nurseCode = Me.__BuildControlhdnNurseCode()
        parser.AddParsedSubObject(nurseCode)
        outCode = Me.__BuildControlhidoutCode()
        parser.AddParsedSubObject(outCode)
        billCounterCode = Me.__BuildControlhidBillCounterCode()
        parser.AddParsedSubObject(billCounterCode)
        menu = Me.__BuildControlmenuContainer()
        parser.AddParsedSubObject(menu)
        toolBar = Me.__BuildControlToolBar1()
        parser.AddParsedSubObject(toolBar)
        contentHolder = Me.__BuildControlContentPlaceHolder1()
        parser.AddParsedSubObject(contentHolder)
        outletList = Me.__BuildControlDdlOutLet()
        parser.AddParsedSubObject(outletList)
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Renderform1))
        Return ctrl
    End Function

    Private Sub __Renderform1(__w As HtmlTextWriter, parameterContainer As Control)
        __w.Write(vbCrLf & "    ")
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write(vbCrLf & "    ")
        parameterContainer.Controls(1).RenderControl(__w)
        __w.Write(vbCrLf & "    <div id=""divErrorMessage"" style=""display: none;"">" & vbCrLf & "    </div>" & vbCrLf & "    <div id=""DivTopHeader"" class=""TopHeader"">" & vbCrLf & "        <div id=""DivProductLogo"">" & vbCrLf & "            <img src=""../Img/")
        __w.Write(AssemblyInfo.GetProductLogo())
        __w.Write(""" style=""height: 57px; padding: 3px 8px;"" border=""0""" & vbCrLf & "                alt="""" />" & vbCrLf & "        </div>" & vbCrLf & "        <div id=""DivHospitalInfo"">" & vbCrLf & "            ")
        parameterContainer.Controls(2).RenderControl(__w)
        __w.Write(vbCrLf & "            ")
        parameterContainer.Controls(3).RenderControl(__w)
        __w.Write(vbCrLf & "            ")
        parameterContainer.Controls(4).RenderControl(__w)
        Me.WriteUTF8ResourceString(__w, 16372, 1614, True)
        parameterContainer.Controls(5).RenderControl(__w)
        Me.WriteUTF8ResourceString(__w, 17986, 466, True)
        __w.Write(StrConv(CStr(IIf(Me.Session("UserRealName").ToString().Trim().Length > 0, Me.Session("UserRealName"), Me.Session("UserName"))), VbStrConv.ProperCase))
        Me.WriteUTF8ResourceString(__w, 18452, 327, True)
        __w.Write(StrConv(CStr(IIf(Me.Session("UserRealName").ToString().Trim().Length > 0, Me.Session("UserRealName"), Me.Session("UserName"))), VbStrConv.ProperCase))
        __w.Write("</span><br />" & vbCrLf & "                    <span class=""TextNormal"">" & vbCrLf & "                        ")
        __w.Write(StrConv(CStr(Me.Session("Designation")), VbStrConv.ProperCase))
        Me.WriteUTF8ResourceString(__w, 18779, 446, True)
        parameterContainer.Controls(6).RenderControl(__w)
        __w.Write(vbCrLf & "        </div>" & vbCrLf & "    </div>" & vbCrLf & "    ")
        parameterContainer.Controls(7).RenderControl(__w)
        __w.Write(vbCrLf & "    ")
        parameterContainer.Controls(8).RenderControl(__w)
        __w.Write(vbCrLf & "    <div id=""divLeftMenu"" data-out=""0"" style=""width: 20%; float: left;display:none;"">" & vbCrLf & "        ")
        parameterContainer.Controls(9).RenderControl(__w)
        __w.Write(vbCrLf & "    </div>" & vbCrLf & "    <div>" & vbCrLf & "        ")
        parameterContainer.Controls(10).RenderControl(__w)
        __w.Write(vbCrLf & "        ")
        parameterContainer.Controls(11).RenderControl(__w)
        __w.Write(vbCrLf & "    </div>" & vbCrLf & "    <div id=""FooterDiv"" class='")
        __w.Write(AssemblyInfo.GetLicenseType())
        __w.Write("'>" & vbCrLf & "        <p style=""margin:8px;"">        " & vbCrLf & "            ")
        __w.Write(AssemblyInfo.GetApplicationFooterNote())
        Me.WriteUTF8ResourceString(__w, 19225, 621, True)
        parameterContainer.Controls(12).RenderControl(__w)
        __w.Write(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    </div>" & vbCrLf & "    ")
    End Sub

    <DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(__ctrl As ayurveda_ayurvedamaster_master)
        Dim headCtrl As HtmlHead
        Dim formCtrl As HtmlForm
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        headCtrl = Me.__BuildControl__control2()
        parser.AddParsedSubObject(headCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        formCtrl = Me.__BuildControlform1()
        parser.AddParsedSubObject(formCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
    End Sub

    <DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
