<%@ Page Title="" Language="vb" AutoEventWireup="false" CodeFile="bulkupdateresets.aspx.vb" Inherits="passwords_shared_bulkupdateresets" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link rel="stylesheet" href="~/App_Themes/stylesheet-8000.css" type="text/css" />
<link rel="stylesheet" href="~/App_Themes/Menu.Metro.css" type="text/css" />
<script type="text/javascript" src="/App_JScript/jquery-1.12.4.min.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library-8537.min.js"></script>
    <title></title>
<asp:Literal runat="server" ID="litHead" />
<telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
        <style type="text/css">
            #ctl00_MainContent_RadTabStrip1 li a.rtsLink:after, #ctl00_MainContent_RadTabStrip1 li a.rtsLink:before {
                background-image: url('<%= Telerik.Web.SkinRegistrar.GetWebResourceUrl(Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png") %>');
            }
        </style>
</telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
        <telerik:RadScriptManager ID="RadScriptManager1" runat="server" AsyncPostBackTimeout="3600"></telerik:RadScriptManager>
        <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" AsyncPostBackTimeout="3600">
            <AjaxSettings>
                <telerik:AjaxSetting AjaxControlID="SearchButton">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="MainPanel" UpdatePanelRenderMode="Inline" />
                    </UpdatedControls>
                </telerik:AjaxSetting>
                <telerik:AjaxSetting AjaxControlID="ClearButton">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="MainPanel" UpdatePanelRenderMode="Inline" />
                    </UpdatedControls>
                </telerik:AjaxSetting>
            </AjaxSettings>
        </telerik:RadAjaxManager>

        <div id="outerPageContainer" class="outerPageContainer">
                <div id="innerPageContainer" class="innerPageContainer" style="overflow: visible;">
                    <div id="paddingContainer" class="paddingContainer">
                        <div class="title">
                            <asp:Image runat="server" ID="Image2" ImageUrl="~/images/black-bulk-update-16.png" ImageAlign="Baseline" />&nbsp;Bulk Update Password Reset Options
                        </div>
                        <div class="line" style="width: 350px;"></div>

                        To change Password Reset Options for one or more password records, please search/filter for the passwords to be changed, and then select options on each of the tabs as appropriate.<br />
                        <br />
                        
                        <telerik:RadTabStrip ID="RadTabStrip1" runat="server" Orientation="HorizontalTop" Width="1197" SelectedIndex="0" MultiPageID="RadMultiPage1" Skin="Metro" CausesValidation="false">
                            <Tabs>
                                <telerik:RadTab Text="Search/Filter for Passwords"></telerik:RadTab>
                                <telerik:RadTab Text="Fields To Update"></telerik:RadTab>
                                <telerik:RadTab Text="Reset Options"></telerik:RadTab>
                                <telerik:RadTab Text="Heartbeat Options"></telerik:RadTab>
                            </Tabs>
                        </telerik:RadTabStrip>
                        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->
                        <telerik:RadMultiPage ID="RadMultiPage1" runat="server" SelectedIndex="0">

                            <!-- Beginning of Search/Filter for Passwords Tab -->

                            <telerik:RadPageView ID="RadPageView1" runat="server">
                                <div style="padding: 10px;">
                                      Search/Filter for password records you wish to change Password Reset Settings for.<br /><br />
                                    <fieldset >
                                    <legend>Search Criteria</legend>
                                    <div style="padding-top: 15px; padding-left: 5px;">

                                    <table>
                                    <tr>
                                        <td valign="top">
                                            <div style="padding-bottom: 3px;font-weight: bold;">Password Record Search </div>
                                            <asp:TextBox runat="server" ID="SearchFields" Width="180px" MaxLength="50"></asp:TextBox>
                                        </td>
                                        
                                        <td valign="top" style="width: 10px;"></td>

                                        <td valign="top" style="width: 10px;">
                                                <div style="padding-bottom: 3px;font-weight: bold;">Account Type</div>
                                                <div style="float: left;">
                                                    <asp:Image runat="server" ID="NodeImage2" ImageAlign="AbsMiddle" Visible="false" />
                                                </div>
                                        </td>

                                        <td valign="top"></td>

                                    </tr>
                                    </table>

                                    </div>
                                        </fieldset>
                                </div>

                            </telerik:RadPageView>

                        </telerik:RadMultiPage>
                    </div>
                </div>
        </div>
    </form>
</body>
</html>
