Option Strict On
Option Explicit On

Imports System.Reflection
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope>
    Public Class admin_passwordresetportal_securitygroups_editadsg_aspx
        Inherits Global.admin_passwordresetportal_securitygroups_editadsg
        Implements System.Web.SessionState.IRequiresSessionState

        Private Shared __initialized As Boolean
        Private Shared __fileDependencies As Object
        Private Shared __PageInspector_SetTraceDataMethod As MethodInfo = __PageInspector_LoadHelper("SetTraceData")

        <DebuggerNonUserCode>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/admin/passwordresetportal/securitygroups/editadsg.aspx"
            If Not __initialized Then
                Dim dependencies As String() = New String(1) {}
                dependencies(0) = "~/admin/passwordresetportal/securitygroups/editadsg.aspx"
                dependencies(1) = "~/admin/passwordresetportal/securitygroups/editadsg.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode>
        Private Function __BuildControl__control2() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 230, 68, True})
            Return literal
        End Function

        Private Shared Function __PageInspector_LoadHelper(helperName As String) As MethodInfo
            Dim helperType As Type = Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=15.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            If helperType IsNot Nothing Then
                Return helperType.GetMethod(helperName)
            Else
                Return Nothing
            End If
        End Function

        Private Sub __PageInspector_SetTraceData(parameters As Object())
            If __PageInspector_SetTraceDataMethod IsNot Nothing Then
                __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control3() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheet-8000.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 334, 81, False})
            Return link
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control4() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.12.4.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-8537.min.js""></script>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 415, 172, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control5() As HtmlTitle
            Dim title As New HtmlTitle()
            Me.__PageInspector_SetTraceData(New Object() {title, Nothing, 587, 15, False})
            Return title
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControllitHead() As Literal
            Dim headLiteral As New Literal()
            litHead = headLiteral
            headLiteral.ID = "litHead"
            Me.__PageInspector_SetTraceData(New Object() {headLiteral, Nothing, 604, 43, False})
            Return headLiteral
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim link As HtmlLink = Me.__BuildControl__control3()
            Dim scripts As LiteralControl
            Dim title As HtmlTitle
            Dim headLiteral As Literal
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(link)
            scripts = Me.__BuildControl__control4()
            parser.AddParsedSubObject(scripts)
            title = Me.__BuildControl__control5()
            parser.AddParsedSubObject(title)
            headLiteral = Me.__BuildControllitHead()
            parser.AddParsedSubObject(headLiteral)
            Me.__PageInspector_SetTraceData(New Object() {head, Nothing, 298, 358, False})
            Return head
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control6() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 656, 14, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control7() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "   ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 702, 5, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim scriptManager As New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            scriptManager.AsyncPostBackTimeout = 3600
            Me.__PageInspector_SetTraceData(New Object() {scriptManager, Nothing, 707, 119, False})
            Return scriptManager
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control8() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "    " & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 826, 74, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control9() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "    <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: hidden;"">" & vbCrLf & "        <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "    <div class=""title"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 1000, 175, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlImage2() As Image
            Dim titleImage As New Image()
            Image2 = titleImage
            titleImage.ApplyStyleSheetSkin(Me)
            titleImage.ID = "Image2"
            titleImage.ImageUrl = "~/images/black-security-groups-16.png"
            titleImage.ImageAlign = ImageAlign.Baseline
            Me.__PageInspector_SetTraceData(New Object() {titleImage, Nothing, 1175, 111, False})
            Return titleImage
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control10() As LiteralControl
            Dim literal As New LiteralControl("&nbsp;Edit Active Directory Security Group</div> " & vbCrLf & "    <div class=""line"" style=""width: 320px;""></div>  " & vbCrLf & vbCrLf & "    Please update details below and then click on the 'Save' button." & vbCrLf & "    <br /><br />" & vbCrLf & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 1286, 201, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control12() As Telerik.Web.UI.RadTab
            Dim tab As New Telerik.Web.UI.RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Security Group Details"
            Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 1687, 63, False})
            Return tab
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control11(__ctrl As Telerik.Web.UI.RadTabCollection)
            Dim tab As Telerik.Web.UI.RadTab = Me.__BuildControl__control12()
            __ctrl.Add(tab)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
            Dim tabStrip As New Telerik.Web.UI.RadTabStrip()
            RadTabStrip1 = tabStrip
            tabStrip.ApplyStyleSheetSkin(Me)
            tabStrip.ID = "RadTabStrip1"
            tabStrip.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
            tabStrip.Width = New Unit(607.0, UnitType.Pixel)
            tabStrip.SelectedIndex = 0
            tabStrip.MultiPageID = "RadMultiPage1"
            tabStrip.Skin = "Metro"
            tabStrip.CausesValidation = False
            Me.__BuildControl__control11(tabStrip.Tabs)
            Me.__PageInspector_SetTraceData(New Object() {tabStrip, Nothing, 1487, 304, False})
            Return tabStrip
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control13() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "    <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 1791, 108, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control14() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "        <!-- Beginning of Security Group Tab -->" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 2008, 62, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control15() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        <div style=""padding: 15px;"">" & vbCrLf & "            Please update the Description for this Active Directory Security Group." & vbCrLf & "            <br /><br />" & vbCrLf & "                <table>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""height: 25px; width: 150px;"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 2136, 266, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlLabel5() As Label
            Dim nameLabel As New Label()
            Label5 = nameLabel
            nameLabel.ApplyStyleSheetSkin(Me)
            nameLabel.ID = "Label5"
            nameLabel.Text = "Security Group Name"
            Me.__PageInspector_SetTraceData(New Object() {nameLabel, Nothing, 2402, 77, False})
            Return nameLabel
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control16() As LiteralControl
            Dim literal As New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""height: 25px;"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 2479, 119, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlSecurityGroupName() As Label
            Dim groupNameLabel As New Label()
            SecurityGroupName = groupNameLabel
            groupNameLabel.ApplyStyleSheetSkin(Me)
            groupNameLabel.ID = "SecurityGroupName"
            groupNameLabel.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {groupNameLabel, Nothing, 2598, 69, False})
            Return groupNameLabel
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control17() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""height: 25px; width: 150px;"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 2667, 150, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlLabel2() As Label
            Dim domainLabel As New Label()
            Label2 = domainLabel
            domainLabel.ApplyStyleSheetSkin(Me)
            domainLabel.ID = "Label2"
            domainLabel.Text = "Security Group Domain"
            Me.__PageInspector_SetTraceData(New Object() {domainLabel, Nothing, 2817, 79, False})
            Return domainLabel
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control18() As LiteralControl
            Dim literal As New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""height: 25px;"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 2896, 119, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlADDomain() As Label
            Dim domainValueLabel As New Label()
            ADDomain = domainValueLabel
            domainValueLabel.ApplyStyleSheetSkin(Me)
            domainValueLabel.ID = "ADDomain"
            domainValueLabel.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {domainValueLabel, Nothing, 3015, 60, False})
            Return domainValueLabel
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control19() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""height: 25px; width: 150px;"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 3075, 150, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlLabel1() As Label
            Dim descriptionLabel As New Label()
            Label1 = descriptionLabel
            descriptionLabel.ApplyStyleSheetSkin(Me)
            descriptionLabel.ID = "Label1"
            descriptionLabel.Text = "Description"
            Me.__PageInspector_SetTraceData(New Object() {descriptionLabel, Nothing, 3225, 69, False})
            Return descriptionLabel
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control20() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""height: 25px;"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 3294, 83, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlDescription() As TextBox
            Dim descriptionBox As New TextBox()
            Description = descriptionBox
            descriptionBox.ApplyStyleSheetSkin(Me)
            descriptionBox.ID = "Description"
            descriptionBox.Width = New Unit(350.0, UnitType.Pixel)
            descriptionBox.MaxLength = 255
            Me.__PageInspector_SetTraceData(New Object() {descriptionBox, Nothing, 3377, 89, False})
            Return descriptionBox
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control21() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>           " & vbCrLf & "        </div>" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 3466, 121, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlSecurityGroupDetailsPage() As Telerik.Web.UI.RadPageView
            Dim pageView As New Telerik.Web.UI.RadPageView()
            SecurityGroupDetailsPage = pageView
            pageView.ApplyStyleSheetSkin(Me)
            pageView.ID = "SecurityGroupDetailsPage"
            Dim introText As LiteralControl = Me.__BuildControl__control15()
            Dim descriptionLabel As Label
            Dim descriptionCellText As LiteralControl
            Dim descriptionBox As TextBox
            Dim tableEndText As LiteralControl
            Dim nameLabel As Label
            Dim nameCellText As LiteralControl
            Dim groupNameLabel As Label
            Dim domainRowText As LiteralControl
            Dim domainLabel As Label
            Dim domainCellText As LiteralControl
            Dim domainValueLabel As Label
            Dim descriptionRowText As LiteralControl
            Dim parser As IParserAccessor = pageView
            parser.AddParsedSubObject(introText)
            nameLabel = Me.__BuildControlLabel5()
            parser.AddParsedSubObject(nameLabel)
            nameCellText = Me.__BuildControl__control16()
            parser.AddParsedSubObject(nameCellText)
            groupNameLabel = Me.__BuildControlSecurityGroupName()
            parser.AddParsedSubObject(groupNameLabel)
            domainRowText = Me.__BuildControl__control17()
            parser.AddParsedSubObject(domainRowText)
            domainLabel = Me.__BuildControlLabel2()
            parser.AddParsedSubObject(domainLabel)
            domainCellText = Me.__BuildControl__control18()
            parser.AddParsedSubObject(domainCellText)
            domainValueLabel = Me.__BuildControlADDomain()
            parser.AddParsedSubObject(domainValueLabel)
            descriptionRowText = Me.__BuildControl__control19()
            parser.AddParsedSubObject(descriptionRowText)
            descriptionLabel = Me.__BuildControlLabel1()
            parser.AddParsedSubObject(descriptionLabel)
            descriptionCellText = Me.__BuildControl__control20()
            parser.AddParsedSubObject(descriptionCellText)
            descriptionBox = Me.__BuildControlDescription()
            parser.AddParsedSubObject(descriptionBox)
            tableEndText = Me.__BuildControl__control21()
            parser.AddParsedSubObject(tableEndText)
            Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 2070, 1539, False})
            Return pageView
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control22() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        <!-- End of Security Group Tab -->" & vbCrLf & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 3609, 52, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
            Dim multiPage As New Telerik.Web.UI.RadMultiPage()
            RadMultiPage1 = multiPage
            multiPage.ApplyStyleSheetSkin(Me)
            multiPage.ID = "RadMultiPage1"
            multiPage.SelectedIndex = 0
            Dim startText As LiteralControl
            Dim pageView As Telerik.Web.UI.RadPageView
            Dim endText As LiteralControl
            Dim parser As IParserAccessor
            multiPage.Width = New Unit(605.0, UnitType.Pixel)
            multiPage.CssClass = "multiPage"
            startText = Me.__BuildControl__control14()
            parser = multiPage
            parser.AddParsedSubObject(startText)
            pageView = Me.__BuildControlSecurityGroupDetailsPage()
            parser.AddParsedSubObject(pageView)
            endText = Me.__BuildControl__control22()
            parser.AddParsedSubObject(endText)
            Me.__PageInspector_SetTraceData(New Object() {multiPage, Nothing, 1899, 1785, False})
            Return multiPage
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control23() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "    <div style=""width: 607px; text-align: right; padding-top: 8px;"">" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 3684, 82, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control24() As LiteralControl
            Dim literal As New LiteralControl("Save")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 3832, 4, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlSaveButton() As LinkButton
            Dim saveLink As New LinkButton()
            SaveButton = saveLink
            saveLink.ApplyStyleSheetSkin(Me)
            saveLink.ID = "SaveButton"
            saveLink.CssClass = "stLink2"
            Dim caption As LiteralControl = Me.__BuildControl__control24()
            Dim parser As IParserAccessor = saveLink
            parser.AddParsedSubObject(caption)
            Me.__PageInspector_SetTraceData(New Object() {saveLink, Nothing, 3766, 87, False})
            Return saveLink
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control25() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 3853, 10, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control26() As LiteralControl
            Dim literal As New LiteralControl("Cancel")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 3956, 6, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlCancelButton() As LinkButton
            Dim cancelLink As New LinkButton()
            CancelButton = cancelLink
            cancelLink.ApplyStyleSheetSkin(Me)
            cancelLink.ID = "CancelButton"
            cancelLink.CssClass = "stLink2"
            cancelLink.CausesValidation = False
            Dim caption As LiteralControl = Me.__BuildControl__control26()
            Dim parser As IParserAccessor = cancelLink
            parser.AddParsedSubObject(caption)
            Me.__PageInspector_SetTraceData(New Object() {cancelLink, Nothing, 3863, 116, False})
            Return cancelLink
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control27() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 3979, 22, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlValidationSummary1() As ValidationSummary
            Dim summary As New ValidationSummary()
            ValidationSummary1 = summary
            summary.ApplyStyleSheetSkin(Me)
            summary.ID = "ValidationSummary1"
            summary.Height = New Unit(67.0, UnitType.Pixel)
            summary.ShowMessageBox = True
            summary.ShowSummary = False
            Me.__PageInspector_SetTraceData(New Object() {summary, Nothing, 4001, 120, False})
            Return summary
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control28() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        </div>" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 4121, 42, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim panel As New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            Dim containerText As LiteralControl
            Dim cancelLink As LinkButton
            Dim buttonsEndText As LiteralControl
            Dim summary As ValidationSummary
            Dim panelEndText As LiteralControl
            Dim titleImage As Image
            Dim titleText As LiteralControl
            Dim tabStrip As Telerik.Web.UI.RadTabStrip
            Dim tabStripText As LiteralControl
            Dim multiPage As Telerik.Web.UI.RadMultiPage
            Dim buttonsText As LiteralControl
            Dim saveLink As LinkButton
            Dim betweenButtonsText As LiteralControl
            Dim parser As IParserAccessor
            panel.Width = New Unit(100.0, UnitType.Percentage)
            panel.Height = New Unit(100.0, UnitType.Percentage)
            panel.CssClass = "mainPanel"
            containerText = Me.__BuildControl__control9()
            parser = panel
            parser.AddParsedSubObject(containerText)
            titleImage = Me.__BuildControlImage2()
            parser.AddParsedSubObject(titleImage)
            titleText = Me.__BuildControl__control10()
            parser.AddParsedSubObject(titleText)
            tabStrip = Me.__BuildControlRadTabStrip1()
            parser.AddParsedSubObject(tabStrip)
            tabStripText = Me.__BuildControl__control13()
            parser.AddParsedSubObject(tabStripText)
            multiPage = Me.__BuildControlRadMultiPage1()
            parser.AddParsedSubObject(multiPage)
            buttonsText = Me.__BuildControl__control23()
            parser.AddParsedSubObject(buttonsText)
            saveLink = Me.__BuildControlSaveButton()
            parser.AddParsedSubObject(saveLink)
            betweenButtonsText = Me.__BuildControl__control25()
            parser.AddParsedSubObject(betweenButtonsText)
            cancelLink = Me.__BuildControlCancelButton()
            parser.AddParsedSubObject(cancelLink)
            buttonsEndText = Me.__BuildControl__control27()
            parser.AddParsedSubObject(buttonsEndText)
            summary = Me.__BuildControlValidationSummary1()
            parser.AddParsedSubObject(summary)
            panelEndText = Me.__BuildControl__control28()
            parser.AddParsedSubObject(panelEndText)
            Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 900, 3286, False})
            Return panel
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control29() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 4186, 22, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim startText As LiteralControl = Me.__BuildControl__control7()
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim containerText As LiteralControl
            Dim panel As Telerik.Web.UI.RadAjaxPanel
            Dim endText As LiteralControl
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(startText)
            scriptManager = Me.__BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            containerText = Me.__BuildControl__control8()
            parser.AddParsedSubObject(containerText)
            panel = Me.__BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            endText = Me.__BuildControl__control29()
            parser.AddParsedSubObject(endText)
            Me.__PageInspector_SetTraceData(New Object() {form, Nothing, 670, 3545, False})
            Return form
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control30() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 4215, 18, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControlTree(__ctrl As admin_passwordresetportal_securitygroups_editadsg_aspx)
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            Me.InitializeCulture()
            Dim startText As LiteralControl = Me.__BuildControl__control2()
            Dim head As HtmlHead
            Dim bodyText As LiteralControl
            Dim form As HtmlForm
            Dim endText As LiteralControl
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(startText)
            head = Me.__BuildControlHead1()
            parser.AddParsedSubObject(head)
            bodyText = Me.__BuildControl__control6()
            parser.AddParsedSubObject(bodyText)
            form = Me.__BuildControlform1()
            parser.AddParsedSubObject(form)
            endText = Me.__BuildControl__control30()
            parser.AddParsedSubObject(endText)
        End Sub

        <DebuggerNonUserCode>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 524387745
        End Function

        <DebuggerNonUserCode>
        Public Overrides Sub ProcessRequest(context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
