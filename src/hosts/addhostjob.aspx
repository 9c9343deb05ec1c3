<%@ Page Language="VB" AutoEventWireup="false" CodeFile="addhostjob.aspx.vb" Async="true" Inherits="hosts_addhostjob" EnableEventValidation="true" ValidateRequest="false" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.0 Transitional//EN" "http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link rel="stylesheet" type="text/css" href="~/App_Themes/stylesheet-8000.css" />
    <link rel="stylesheet" type="text/css" href="~/App_Themes/Menu.Metro.css" />
<script type="text/javascript" src="/App_JScript/jquery-3.4.1.min.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library-8806.min.js"></script>
    <title></title>
    <asp:Literal ID="litHead" runat="server" />
    <telerik:RadCodeBlock runat="server">
        <style type="text/css">
          button.k-button {min-width: 25px;padding: 0 1px 0;}
        </style>

        <link type="text/css" rel="stylesheet" href="<%= Telerik.Web.SkinRegistrar.GetWebResourceUrl(Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png") %>" />
    </telerik:RadCodeBlock>
    <style type="text/css">
        td input[type="radio"], label {
            cursor: pointer;
        }
    </style>

    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
     <script type="text/javascript">
                       
            function TogglePopup() {
                $find("<%= Raddatepicker1.ClientID %>").hide();
            }

            function SetFindViaCheckboxes() {
                var arrayChk = $('input[name^="FindViaCheckBox"]');//gets all those checkboxes with the given names
                var count = 0;

                jQuery.each(arrayChk, function () {
                    if (this.checked == true) 
                        count++;
                });

                if (count == 0) {
                    $('[id$="SearchMethodErrorLabel"]').show();
                }
                else {
                    $('[id$="SearchMethodErrorLabel"]').hide()
                }
            }

            function SetTasksCheckboxes() {
                var arrayChk = $('input[name^="cbTask"]');//gets all those checkboxes with the given names
                var count = 0;

                jQuery.each(arrayChk, function () {
                    if (this.checked == true) 
                        count++;
                });

                if (count == 0) {
                    $('[id$="TasksErrorLabel"]').show();
                }
                else {
                    $('[id$="TasksErrorLabel"]').hide()
                }
            }

            function ADDomainComboBoxChanged() {
                ADDomainNameChanged = true;
            }

            function OpenADDomainOUTreeViewWindow() {
                var myDropDownList = document.getElementById('<%=ADDomainComboBox.ClientID %>');
                var selectedValue = myDropDownList.options[myDropDownList.selectedIndex].value;

                var windowManager = GetRadWindowManager();
                windowManager.open("/popup_addomaintree.aspx?type=Host&datasource=" + selectedValue, null, "width=600,height=600,resizable=0,scrollbars=yes,location=no,toolbar=no,menubar=no,status=no,directories=no");
                return false;
            }

            function OUTreeViewCallbackFunction(arg) {
                var treeNodes = arg.TreeNodes
                var checkedNodes = [];
                for (const node of treeNodes) {
                    checkedNodes.push(`{"id":"${ node.value }","path":"${node.text}:OU"}`)
                }
                var arrText = checkedNodes.join(',');
                $('[id$="SelectedADOUs"]').val(arrText);
            }
        </script>
    </telerik:RadCodeBlock>
</head>
<body>
    <form ID="Form1" runat="server">
        <telerik:RadScriptManager ID="RadScriptManager1" runat="server" AsyncPostBackTimeout="3600" EnableScriptCombine="False"></telerik:RadScriptManager> 
        <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" AsyncPostBackTimeout="3600">
            <AjaxSettings>
                <telerik:AjaxSetting AjaxControlID="SearchButton">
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
                            <asp:Image ID="Image2" runat="server" ImageUrl="~/images/black-reporting-16.png" ImageAlign="Baseline" />&nbsp;Add Hosts Discovery Job
                        </div>
                        <div class="line" style="width: 280px;"></div>

                        To add a new Discovery job to find Hosts on your network, please select the appropriate options on each of the tabs below and click on the 'Save' button.<br />
                        <br />
                       
                        <telerik:RadTabStrip ID="RadTabStrip1" SelectedIndex="0" MultiPageID="RadMultiPage1" Skin="Metro" runat="server" Width="997" Orientation="HorizontalTop" CausesValidation="False">
                            <Tabs>
                                <telerik:RadTab Text="Discovery Job Settings"></telerik:RadTab>
                                <telerik:RadTab Text="Active Directory OUs"></telerik:RadTab>
                                <telerik:RadTab Text="Schedule"></telerik:RadTab>
                            </Tabs>
                        </telerik:RadTabStrip>
                        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->
                        <telerik:RadMultipage ID="RadMultiPage1" SelectedIndex="0" BackColor="White" BorderStyle="Solid" BorderColor="#C1C1C1" BorderWidth="1px" runat="server" CssClass="radmultipage">

                            <!-- Beginning of Discovery Job Settings Tab -->

                            <telerik:RadPageView ID="RadPageView1" runat="server">
                                <div style="padding: 15px;">
                                    <table cellpadding="0" cellspacing="0" border="0">
                                        <tr>
                                            <td style="width: 200px; height: 30px;">
                                                <strong>Discovery Job Name</strong> <span class="requiredField">*</span>
                                            </td>
                                            <td style="width: 15px;">:</td>
                                            <td>
                                                <asp:TextBox ID="JobName" runat="server" Width="330px" MaxLength="100" AutoPostBack="False" />
                                            </td>
                                        </tr>
                                    </table>
                                </div>
                            </telerik:RadPageView>
                        </telerik:RadMultipage>
                    </div>
                </div>
        </div>
    </form>
</body>
</html>
