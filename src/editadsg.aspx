<%@ Page Language="vb" EnableEventValidation="true" ViewStateEncryptionMode="Always" AutoEventWireup="false" CodeFile="editadsg.aspx.vb" Inherits="admin_passwordresetportal_securitygroups_editadsg" %>
<%@ Register TagPrefix="telerik" Namespace="Telerik.Web.UI" Assembly="Telerik.Web.UI" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<link href="~/App_Themes/stylesheet-8000.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/jquery-1.12.4.min.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library-8537.min.js"></script>
    <title></title><asp:Literal ID="litHead" runat="server" />
</head>
<body>
    <form id="form1" runat="server">
   <telerik:RadScriptManager AsyncPostBackTimeout="3600" ID="RadScriptManager1" runat="server"></telerik:RadScriptManager>
    
    <div id="outerPageContainer" class="outerPageContainer">
    <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
    <div id="innerPageContainer" class="innerPageContainer" style="overflow: hidden;">
        <div id="paddingContainer" class="paddingContainer">
    <div class="title"><asp:Image Runat="server" ImageUrl="~/images/black-security-groups-16.png" ImageAlign="baseline" ID="Image2" />&nbsp;Edit Active Directory Security Group</div> 
    <div class="line" style="width: 320px;"></div>  

    Please update details below and then click on the 'Save' button.
    <br /><br />

    <telerik:RadTabStrip Runat="server" ID="RadTabStrip1" Orientation="HorizontalTop" Width="607px" SelectedIndex="0" MultiPageID="RadMultiPage1" Skin="Metro" CausesValidation="False"><Tabs><telerik:RadTab Runat="server" Text="Security Group Details" /></Tabs></telerik:RadTabStrip>
    <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->
    <telerik:RadMultiPage Runat="server" ID="RadMultiPage1" SelectedIndex="0" Width="605px" CssClass="multiPage">

        <!-- Beginning of Security Group Tab -->
        <telerik:RadPageView ID="SecurityGroupDetailsPage" runat="server">
        <div style="padding: 15px;">
            Please update the Description for this Active Directory Security Group.
            <br /><br />
                <table>
                    <tr>
                        <td style="height: 25px; width: 150px;"><asp:Label Runat="server" ID="Label5" Text="Security Group Name"></asp:Label><span class="requiredField">*</span>
                        </td>
                        <td style="height: 25px;"><asp:Label Runat="server" ID="SecurityGroupName" Text=""></asp:Label>
                        </td>
                    </tr>
                    <tr>
                        <td style="height: 25px; width: 150px;"><asp:Label Runat="server" ID="Label2" Text="Security Group Domain"></asp:Label><span class="requiredField">*</span>
                        </td>
                        <td style="height: 25px;"><asp:Label Runat="server" ID="ADDomain" Text=""></asp:Label>
                        </td>
                    </tr>
                    <tr>
                        <td style="height: 25px; width: 150px;"><asp:Label Runat="server" ID="Label1" Text="Description"></asp:Label>
                        </td>
                        <td style="height: 25px;"><asp:TextBox Runat="server" Width="350px" ID="Description" MaxLength="255"></asp:TextBox>
                        </td>
                    </tr>
                </table>           
        </div>
        </telerik:RadPageView>
        <!-- End of Security Group Tab -->

    </telerik:RadMultiPage>

    <div style="width: 607px; text-align: right; padding-top: 8px;">
        <asp:LinkButton ID="SaveButton" runat="server" CssClass="stLink2">Save</asp:LinkButton>
        <asp:LinkButton ID="CancelButton" runat="server" CssClass="stLink2" CausesValidation="false">Cancel</asp:LinkButton>
    </div>
        <asp:ValidationSummary Runat="server" Height="67px" ID="ValidationSummary1" ShowMessageBox="True" ShowSummary="False" />
        </div>
        </div>
        </telerik:RadAjaxPanel>
        </div>
    </form>
</body>
</html>
