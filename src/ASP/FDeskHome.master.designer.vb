Option Strict On
Option Explicit On


Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class frontdesk_fdeskhome_master
        Inherits Global.FrontDesk_FDeskHome

        Private __Template_head As System.Web.UI.ITemplate
        Private __Template_ContentPlaceHolder1 As System.Web.UI.ITemplate
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/FrontDesk/FDeskHome.master"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
            ContentPlaceHolders.Add("head")
            ContentPlaceHolders.Add("contentplaceholder1")
        End Sub

        '''<summary>
        '''Template_head property.
        '''</summary>
        <System.Web.UI.TemplateInstanceAttribute(System.Web.UI.TemplateInstance.Single)>
        <System.Web.UI.TemplateContainer(GetType(System.Web.UI.MasterPage))>
        Public Overridable Property Template_head() As System.Web.UI.ITemplate
            Get
                Return __Template_head
            End Get
            Set(ByVal value As System.Web.UI.ITemplate)
                __Template_head = value
            End Set
        End Property

        '''<summary>
        '''Template_ContentPlaceHolder1 property.
        '''</summary>
        <System.Web.UI.TemplateInstanceAttribute(System.Web.UI.TemplateInstance.Single)>
        <System.Web.UI.TemplateContainer(GetType(System.Web.UI.MasterPage))>
        Public Overridable Property Template_ContentPlaceHolder1() As System.Web.UI.ITemplate
            Get
                Return __Template_ContentPlaceHolder1
            End Get
            Set(ByVal value As System.Web.UI.ITemplate)
                __Template_ContentPlaceHolder1 = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As System.Web.UI.HtmlControls.HtmlMeta
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlMeta()
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("http-equiv", "Content-Type")
            ctrl.Content = "text/html; charset=utf-8"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlTitle
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlTitle()
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Ellíder Front Desk - Easy to Use HIS Enquiry and Patient Care requirements." & vbCrLf & "    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlLink
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlLink()
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "shortcut icon")
            ctrl.Href = "../Img/favicon.ico"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlLink
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlLink()
            ctrl.Href = "../css/EMRStyle.css"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As System.Web.UI.HtmlControls.HtmlLink
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlLink()
            ctrl.Href = "../css/FDStyle.css"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As System.Web.UI.HtmlControls.HtmlLink
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlLink()
            ctrl.Href = "../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As System.Web.UI.HtmlControls.HtmlLink
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlLink()
            ctrl.Href = "../jqueryui/css/ClockStyle.css"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhead() As System.Web.UI.WebControls.ContentPlaceHolder
            Dim ctrl As New System.Web.UI.WebControls.ContentPlaceHolder()
            head = ctrl
            ctrl.ID = "head"
            If ContentTemplates IsNot Nothing Then
                __Template_head = CType(ContentTemplates("head"), System.Web.UI.ITemplate)
            End If
            If __Template_head IsNot Nothing Then
                InstantiateInContentPlaceHolder(ctrl, __Template_head)
            Else
                Dim parser As System.Web.UI.IParserAccessor = ctrl
                parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            End If
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlHead("head")
            Head1 = ctrl
            ctrl.ID = "Head1"
            Dim meta As System.Web.UI.HtmlControls.HtmlMeta = __BuildControl__control2()
            Dim title As System.Web.UI.HtmlControls.HtmlTitle
            Dim iconLink, emrStyleLink, fdStyleLink, jqueryUiLink, clockStyleLink As System.Web.UI.HtmlControls.HtmlLink
            Dim headPlaceHolder As System.Web.UI.WebControls.ContentPlaceHolder
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(meta)
            title = __BuildControl__control3()
            parser.AddParsedSubObject(title)
            iconLink = __BuildControl__control4()
            parser.AddParsedSubObject(iconLink)
            emrStyleLink = __BuildControl__control5()
            parser.AddParsedSubObject(emrStyleLink)
            fdStyleLink = __BuildControl__control6()
            parser.AddParsedSubObject(fdStyleLink)
            jqueryUiLink = __BuildControl__control7()
            parser.AddParsedSubObject(jqueryUiLink)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 437, True))
            clockStyleLink = __BuildControl__control8()
            parser.AddParsedSubObject(clockStyleLink)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(437, 18493, True))
            headPlaceHolder = __BuildControlhead()
            parser.AddParsedSubObject(headPlaceHolder)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlScriptManager1() As System.Web.UI.ScriptManager
            Dim ctrl As New System.Web.UI.ScriptManager()
            ScriptManager1 = ctrl
            ctrl.ID = "ScriptManager1"
            ctrl.EnablePageMethods = True
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlalert1() As uicomponents_alerts_ascx
            Dim ctrl As New uicomponents_alerts_ascx()
            alert1 = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "alert1"
            ctrl.CurrentModule = "FD"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllblHospital() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("h1")
            lblHospital = ctrl
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "HospName")
            ctrl.ID = "lblHospital"
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllblHospitalAddress() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("h2")
            lblHospitalAddress = ctrl
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "HospAddress")
            ctrl.ID = "lblHospitalAddress"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-left: 10px;" & vbCrLf & "                margin-top: -16px;")
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlmenuContainer() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("section")
            menuContainer = ctrl
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "ac-container")
            ctrl.ID = "menuContainer"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 0px;")
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbTab & vbTab & "        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdnUserCode() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden()
            hdnUserCode = ctrl
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnUserCode"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlToolBar1() As uicomponents_toolbar_ascx
            Dim ctrl As New uicomponents_toolbar_ascx()
            ToolBar1 = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "ToolBar1"
            ctrl.Autohide = True
            ctrl.ShowCaption = True
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlContentPlaceHolder1() As System.Web.UI.WebControls.ContentPlaceHolder
            Dim ctrl As New System.Web.UI.WebControls.ContentPlaceHolder()
            ContentPlaceHolder1 = ctrl
            ctrl.ID = "ContentPlaceHolder1"
            If ContentTemplates IsNot Nothing Then
                __Template_ContentPlaceHolder1 = CType(ContentTemplates("ContentPlaceHolder1"), System.Web.UI.ITemplate)
            End If
            If __Template_ContentPlaceHolder1 IsNot Nothing Then
                InstantiateInContentPlaceHolder(ctrl, __Template_ContentPlaceHolder1)
            Else
                Dim parser As System.Web.UI.IParserAccessor = ctrl
                parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            End If
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As System.Web.UI.WebControls.ListItem
            Dim item As New System.Web.UI.WebControls.ListItem()
            item.Value = "0"
            item.Text = "--Select--"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control9(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
            Dim item As System.Web.UI.WebControls.ListItem = __BuildControl__control10()
            __ctrl.Add(item)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDdlOutLet() As System.Web.UI.WebControls.DropDownList
            Dim ctrl As New System.Web.UI.WebControls.DropDownList()
            DdlOutLet = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DdlOutLet"
            __BuildControl__control9(ctrl.Items)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlForm()
            form1 = ctrl
            ctrl.ID = "form1"
            Dim scriptManager As System.Web.UI.ScriptManager = __BuildControlScriptManager1()
            Dim alerts As uicomponents_alerts_ascx
            Dim hospital, hospitalAddress, menu As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim userCode As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim toolBar As uicomponents_toolbar_ascx
            Dim contentHolder As System.Web.UI.WebControls.ContentPlaceHolder
            Dim outlets As System.Web.UI.WebControls.DropDownList
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(scriptManager)
            alerts = __BuildControlalert1()
            parser.AddParsedSubObject(alerts)
            hospital = __BuildControllblHospital()
            parser.AddParsedSubObject(hospital)
            hospitalAddress = __BuildControllblHospitalAddress()
            parser.AddParsedSubObject(hospitalAddress)
            menu = __BuildControlmenuContainer()
            parser.AddParsedSubObject(menu)
            userCode = __BuildControlhdnUserCode()
            parser.AddParsedSubObject(userCode)
            toolBar = __BuildControlToolBar1()
            parser.AddParsedSubObject(toolBar)
            contentHolder = __BuildControlContentPlaceHolder1()
            parser.AddParsedSubObject(contentHolder)
            outlets = __BuildControlDdlOutLet()
            parser.AddParsedSubObject(outlets)
            ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __Renderform1))
            Return ctrl
        End Function

        Private Sub __Renderform1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            __w.Write(vbCrLf & "    ")
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write(vbCrLf & "    ")
            parameterContainer.Controls(1).RenderControl(__w)
            Me.WriteUTF8ResourceString(__w, 18930, 267, True)
            __w.Write(Global.AssemblyInfo.GetProductLogo())
            __w.Write(""" border=""0"" style=""height: 57px; padding: 3px 8px;""" & vbCrLf & "                alt="""" />" & vbCrLf & "        </div>" & vbCrLf & "        <div id=""DivHospitalInfo"">" & vbCrLf & "            ")
            parameterContainer.Controls(2).RenderControl(__w)
            __w.Write(vbCrLf & "            ")
            parameterContainer.Controls(3).RenderControl(__w)
            Me.WriteUTF8ResourceString(__w, 19197, 338, True)
            __w.Write(System.DateTime.Today.ToString("dd dddd, MMM yyyy", System.Globalization.CultureInfo.InvariantCulture))
            __w.Write("  </span>        " & vbCrLf & "           <span id='spnServerTime' class='ServerTime'>")
            __w.Write(System.DateTime.Now.ToString("hh:mm tt", System.Globalization.CultureInfo.InvariantCulture))
            Me.WriteUTF8ResourceString(__w, 19535, 319, True)
            parameterContainer.Controls(4).RenderControl(__w)
            Me.WriteUTF8ResourceString(__w, 19854, 429, True)
            __w.Write(StrConv(CStr(IIf(Me.Session("UserRealName").ToString().Trim().Length > 0, Me.Session("UserRealName"), Me.Session("UserName"))), VbStrConv.ProperCase))
            Me.WriteUTF8ResourceString(__w, 20283, 316, True)
            __w.Write(StrConv(CStr(IIf(Me.Session("UserRealName").ToString().Trim().Length > 0, Me.Session("UserRealName"), Me.Session("UserName"))), VbStrConv.ProperCase))
            __w.Write("</span><br />" & vbCrLf & "                    <span class=""TextNormal"">" & vbCrLf & "                        ")
            __w.Write(StrConv(CStr(Me.Session("Designation")), VbStrConv.ProperCase))
            Me.WriteUTF8ResourceString(__w, 20599, 423, True)
            parameterContainer.Controls(5).RenderControl(__w)
            __w.Write(vbCrLf & "        </div>" & vbCrLf & "    </div>" & vbCrLf & "    <input id=""hidoutCode"" type=""hidden"" />" & vbCrLf & "    <div>" & vbCrLf & "    ")
            parameterContainer.Controls(6).RenderControl(__w)
            __w.Write(vbCrLf & "        ")
            parameterContainer.Controls(7).RenderControl(__w)
            __w.Write(vbCrLf & "    </div>" & vbCrLf & "    " & vbCrLf & "    <div id=""FooterDiv"" class='")
            __w.Write(Global.AssemblyInfo.GetLicenseType())
            __w.Write("'>" & vbCrLf & "        <p>" & vbCrLf & "            ")
            __w.Write(Global.AssemblyInfo.GetApplicationFooterNote())
            Me.WriteUTF8ResourceString(__w, 21022, 683, True)
            parameterContainer.Controls(8).RenderControl(__w)
            __w.Write(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    </div>" & vbCrLf & vbCrLf & "    ")
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As frontdesk_fdeskhome_master)
            Dim headControl As System.Web.UI.HtmlControls.HtmlHead
            Dim formControl As System.Web.UI.HtmlControls.HtmlForm
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            headControl = __BuildControlHead1()
            parser.AddParsedSubObject(headControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<body style=""overflow:hidden;"">" & vbCrLf & "    "))
            formControl = __BuildControlform1()
            parser.AddParsedSubObject(formControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
