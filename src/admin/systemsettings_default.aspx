<%@ Page Title="" Language="VB" AutoEventWireup="false" MasterPageFile="~/popup.master" CodeFile="systemsettings_default.aspx.vb" Inherits="admin_systemsettings_default" culture="auto" meta:resourcekey="PageResource1" uiculture="auto" EnableEventValidation="false" %>

<%@ Register src="../controls/SystemMenu.ascx" tagname="SystemMenu" tagprefix="uc1" %>
<%@ Register src="../controls/ScriptManagerPopup.ascx" tagname="ScriptManagerPopup" tagprefix="uc2" %>
<%@ Register assembly="Telerik.Web.UI" namespace="Telerik.Web.UI" tagprefix="telerik" %>

<%@ Register src="../controls/HelpTextLabel.ascx" tagname="HelpTextLabel" tagprefix="uc3" %>

<%@ Register Src="~/controls/SuggestedSettingsWindow.ascx" TagName="SuggestedSettingsWindow" TagPrefix="uc7" %>

<asp:Content ID="Content1" ContentPlaceHolderID="StylesPlaceHolder" runat="Server">
</asp:Content>

<asp:Content ID="Content2" ContentPlaceHolderID="ScriptsPlaceHolder" runat="Server">
</asp:Content>

<asp:Content ID="Content3" ContentPlaceHolderID="MainContentPlaceHolder" runat="Server">

        <uc7:SuggestedSettingsWindow ID="SuggestedSettingsWindow" runat="server" />
    
    <telerik:RadScriptBlock ID="RadScriptBlock1" runat="server">
    <script type="text/javascript">
        function toggleOTPFields(s, a) {
            if (s.get_checkedRadioValueOrNull() == "True" || a._selectedIndex == 1 || a._selectedIndex == 2)
                $find("ctl00_MainContent_NumberOfHistoryRecords").requireValidation();
            else 
                $find("ctl00_MainContent_NumberOfHistoryRecords").clearValidators();

            $("#<%= NumberOfHistoryRecordsTR.ClientID %>").toggle(s.get_checkedRadioValueOrNull() == "True" || a._selectedIndex == 1 || a._selectedIndex == 2)
            $("#<%= NumberOfHistoryRecordsLine.ClientID %>").toggle(s.get_checkedRadioValueOrNull() == "True" || a._selectedIndex == 1 || a._selectedIndex == 2)
        }


        function toggleAllowAccessToPasswordsFields(s, a) {
            if (s.get_checkedRadioValueOrNull() == "2" || a._selectedIndex == 2)
                $("#<%= AllowAccessToPasswordsField1TR.ClientID %>").show();
            else 
                $("#<%= AllowAccessToPasswordsField1TR.ClientID %>").hide();

            if (s.get_checkedRadioValueOrNull() == "1" || a._selectedIndex == 1)
                $("#<%= AllowAccessToPasswordsField2TR.ClientID %>").show();
            else 
                $("#<%= AllowAccessToPasswordsField2TR.ClientID %>").hide();

            if (s.get_checkedRadioValueOrNull() == "1" || s.get_checkedRadioValueOrNull() == "2" || a._selectedIndex == 1 || a._selectedIndex == 2)
                $("#<%= AllowAccessToPasswordsLine.ClientID %>").show();
            else
                $("#<%= AllowAccessToPasswordsLine.ClientID %>").hide();
        }


        function refreshGrid(radWindow) {
            var masterTable = $find("<%= AuditSettingsGrid.ClientID %>").get_masterTableView().rebind();
            if (radWindow) radWindow.close();

            if ($("#<%=ForcePasswordsGrid_tempValue.ClientID %>").val() == 'True') {
                $find('<%= AuditSettingsGrid.ClientID %>').get_masterTableView().getColumn("ForcePasswordChangeCheckedOut").set_visible(true);
                $find('<%= AuditSettingsGrid.ClientID %>').get_masterTableView().getColumn("ForcePasswordChangeCheckedIn").set_visible(true);
            }
            else {
                $find('<%= AuditSettingsGrid.ClientID %>').get_masterTableView().getColumn("ForcePasswordChangeCheckedOut").set_visible(false);
                $find('<%= AuditSettingsGrid.ClientID %>').get_masterTableView().getColumn("ForcePasswordChangeCheckedIn").set_visible(false);
            }

        }


        $("#padding-content").css("padding-left", "8px").css("padding-right", "8px").css("padding-top", "5px");

        function pageLoad() {
            // set these images to not render if they're not visible
            $("#<%= TreeViewDataImage.ClientID %>").hide();
            $("#<%= MasterDetailViewImage.ClientID %>").hide();
            $("#<%= BasicViewImage.ClientID %>").hide();

            $("#<%= APIKey2.ClientID %>").PasswordBoxAdv();
            $("#<%= APIKey3.ClientID %>").PasswordBoxAdv();
        }
    </script>
    </telerik:RadScriptBlock>

    <asp:HiddenField ID="ForcePasswordsGrid_tempValue" runat="server" />
    
<div style="margin:20px;">

    
    <telerik:RadTabStrip ID="RadTabStrip1" runat="server" SelectedIndex="0" MultiPageID="RadMultiPage1" 
            Skin="Metro" Align="Justify" CausesValidation="False">
<Tabs>
    <telerik:RadTab runat="server" Text="Folder & Password List Options" PageViewID="PasswordListOptionsPage" Selected="True" IsBreak="false">
    </telerik:RadTab>
    <telerik:RadTab runat="server" Text="Password & Password History Options" PageViewID="PasswordOptionsPage" Selected="false">
    </telerik:RadTab>
    <telerik:RadTab runat="server" Text="Email Alerts" PageViewID="EmailAlertsPage" Selected="false">
    </telerik:RadTab>
    <telerik:RadTab runat="server" Text="API (Web Service)" PageViewID="APIPage" Selected="false">
    </telerik:RadTab>
    <telerik:RadTab runat="server" Text="Auditing &amp; Logging" PageViewID="AuditingPage" Selected="false">
    </telerik:RadTab>
    <telerik:RadTab runat="server" Text="Developer Settings &amp; Severity &amp; Priority" PageViewID="SeverityPage" Selected="false">
    </telerik:RadTab>
    <telerik:RadTab runat="server" Text="SQL Error Handling" PageViewID="SQLPage" Selected="false">
    </telerik:RadTab>
    


</Tabs>
</telerik:RadTabStrip>


<telerik:RadMultiPage ID="RadMultiPage1" runat="server" SelectedIndex="0" 
        EnableViewState="false">

    <!-- ######################################################################################################################### -->
    <!-- Start of Password List Options Tab -->
    <telerik:RadPageView ID="PasswordListOptionsPage" runat="server">
                       
            <div style="padding: 10px;">
                
            <asp:RadioButtonList ID="ExportPrivatePasswordLists" runat="server">
            </asp:RadioButtonList>

            <asp:RadioButtonList ID="ExportSharedPasswordLists" runat="server">
            </asp:RadioButtonList>

            <telerik:RadComboBox ID="CodePage" runat="server">
            </telerik:RadComboBox>

            <asp:CheckBoxList ID="CreatePLParentAccess" runat="server">
            </asp:CheckBoxList>

            <asp:CheckBoxList ID="ModifyPermission" runat="server">
            </asp:CheckBoxList>

            <asp:RadioButtonList ID="PLModifyDelete" runat="server">
            </asp:RadioButtonList>

            <asp:RadioButtonList ID="EmptyRecycleAdmin" runat="server">
            </asp:RadioButtonList>

            <asp:RadioButtonList ID="PreventSecAdminPLPermissions" runat="server">
            </asp:RadioButtonList>

            <asp:RadioButtonList ID="AddCreatorToTemplatePermissions" runat="server">
            </asp:RadioButtonList>

            <asp:RadioButtonList ID="HideInbuiltTemplates" runat="server">
            </asp:RadioButtonList>

            <asp:CheckBoxList ID="CopyTemplateFields" runat="server">
            </asp:CheckBoxList>

            <asp:RadioButtonList ID="ShowAllTemplates" runat="server">
            </asp:RadioButtonList>

            <asp:RadioButtonList ID="AllowImageChangeLinkingTemplate" runat="server">
            </asp:RadioButtonList>

            <asp:RadioButtonList ID="OverrideNewSharedPasswordListSettings" runat="server">
            </asp:RadioButtonList>

            <asp:RadioButtonList ID="OverrideNewPrivatePasswordListSettings" runat="server">
            </asp:RadioButtonList>

            <asp:RadioButtonList ID="AutoSelectLinkTemplate" runat="server">
            </asp:RadioButtonList>

            <asp:RadioButtonList ID="AllowUnlinkingTemplate" runat="server">
            </asp:RadioButtonList>

            <asp:Image ID="Image8" runat="server" />

            <asp:RadioButtonList ID="CopyMoveForViewAccess" runat="server">
            </asp:RadioButtonList>

            <asp:RadioButtonList ID="CopyMoveViewAllLists" runat="server">
            </asp:RadioButtonList>

            <asp:Image ID="Image4" runat="server" />

            <asp:RadioButtonList ID="RestrictUserSearchToCommonGroups" runat="server">
            </asp:RadioButtonList>

            <asp:RadioButtonList ID="AddPrivatePasswordList" runat="server">
            </asp:RadioButtonList>

            <asp:TextBox ID="PrivatePasswordListTitle" runat="server"></asp:TextBox>

            <asp:RadioButtonList ID="AddSharedPasswordList" runat="server">
            </asp:RadioButtonList>

            <asp:TextBox ID="SharedPasswordListTitle" runat="server"></asp:TextBox>

            <asp:RadioButtonList ID="ShowAccountTypeLabel" runat="server">
            </asp:RadioButtonList>

            <asp:RadioButtonList ID="HideLastUpdatedColumn" runat="server">
            </asp:RadioButtonList>

            <asp:RadioButtonList ID="NewPasswordListPermissions" runat="server">
            </asp:RadioButtonList>

            <asp:RadioButtonList ID="NestedPasswordLists" runat="server">
            </asp:RadioButtonList>

            <asp:RadioButtonList ID="AllowMultiplePermissions" runat="server">
            </asp:RadioButtonList>

                <br /><br />

                When new <b>Shared</b> Password Lists are created, allow users with the following role to be granted a minimum of View access to the Password List:&nbsp;
                <br />
            <asp:RadioButtonList ID="AllowViewPasswordListPermissions" runat="server" RepeatDirection="Horizontal">
                <asp:ListItem Value="1">All Users</asp:ListItem>
                <asp:ListItem Value="2">Users and Security Administrators</asp:ListItem>
                <asp:ListItem Value="3">Security Administrators only</asp:ListItem>
            </asp:RadioButtonList>

                        <br /><br />                                                

                        <strong>When new Shared Password Lists are created, grant Security Administrators with the selected role below admin rights to the Password List:</strong>&nbsp;
                        <br />
                        <telerik:RadComboBox ID="AutoListAdminAccess" runat="server" Skin="Metro" 
                        Width="225px" Style="padding-top: 10px;">
                        <Items>
                            <telerik:RadComboBoxItem ImageUrl="~/images/black-thumbs-down-16.png" 
                                Text="Do Not Provide Admin Access" Value="0" />
                            <telerik:RadComboBoxItem ImageUrl="~/images/black-thumbs-up-16.png" 
                                Text="All Security Administrators" Value="1" />
                            <telerik:RadComboBoxItem ImageUrl="~/images/black-password-lists-16.png" 
                                Text="Password Lists" Value="PL" />
                        </Items>
                    </telerik:RadComboBox>
                        <br /><br />
                        <strong>When a Password List is deleted, send an email alert to Security Administrators with the following role:</strong>&nbsp;<br />
                         <telerik:RadComboBox ID="DeletedPasswordListAlert" runat="server" Skin="Metro" 
                        Width="225px" Style="padding-top: 10px;">
                        <Items>
                            <telerik:RadComboBoxItem ImageUrl="~/images/black-thumbs-up-16.png" 
                                Text="All Security Administrators" Value="1" />
                            <telerik:RadComboBoxItem ImageUrl="~/images/black-password-lists-16.png" 
                                Text="Password Lists" Value="PL" />
                        </Items>
                    </telerik:RadComboBox>

                        <br /><br />
                    </div>

                </telerik:RadPageView>
                <!-- End of Password List Options Tab -->

                <!-- Beginning of Password Options Tab -->
                <telerik:RadPageView ID="PasswordOptionsPage" runat="server">

                    <div style="padding: 10px;">
                        <br />
                        Please select appropriate options for Password records in Passwordstate.<br /><br /><br />

                        <strong>Synchronize the 'Deleted' status of Linked Password records across all affected Password Lists:</strong>&nbsp;<asp:Image ID="Image7" runat="server" ImageUrl="~/images/comment.png" ImageAlign="AbsMiddle" ToolTip="This includes deleting and restoring password records, but excludes the option to unlink them. Deleting an entire Password List will not delete linked Passwords in other Password Lists as well." /><br />
                        <asp:RadioButtonList ID="SyncLinkedPasswordDeleteStatus" runat="server" RepeatDirection="Horizontal">
                            <asp:ListItem Selected="True" Value="True">Yes</asp:ListItem>
                            <asp:ListItem Value="False">No</asp:ListItem>
                        </asp:RadioButtonList>

                        <br /><br />
      
                        <strong>Enable the ‘View & Compare History of Changes’ menu option for Password records for users who have the following permissions to the Password List:</strong><br />
                        <asp:CheckBoxList ID="EnableCompareScreen" runat="server" RepeatDirection="Horizontal" AutoPostBack="True">
                            <asp:ListItem Value="1">View Access</asp:ListItem>
                            <asp:ListItem Value="5">Modify Access</asp:ListItem>
                            <asp:ListItem Value="10">Administrator Access</asp:ListItem>
                        </asp:CheckBoxList>

                        <br /><br />

                        <strong>On the ‘View & Compare History of Changes’ screen for Password records:</strong><br />
                        <asp:RadioButtonList ID="CompareShowValueType" runat="server">
                            <asp:ListItem Value="1">Show the value of the password fields</asp:ListItem>
                            <asp:ListItem Value="2">Mask the value of the password fields</asp:ListItem>
                            <asp:ListItem Value="3">Hide the password fields altogether</asp:ListItem>
                        </asp:RadioButtonList>
 
            </div>
        </telerik:RadPageView>

        <!-- End of Password Options Tab -->

   
        <!-- ######################################################################################################################### -->
        <!-- Beginning of Email Alerts Tab -->
        <telerik:RadPageView ID="EmailAlertsPage" runat="server">

        </telerik:RadPageView>
        <!-- End of Email Alerts Tab -->

        <!-- ######################################################################################################################### -->
        <!-- Beginning of api (Web Service) Tab -->
        <telerik:RadPageView ID="APIPage" runat="server">
 
        </telerik:RadPageView>
        <!-- End of API (Web Service) Tab -->

   
        <!-- ######################################################################################################################### -->
        <!-- Beginning of Auditing & Logging Tab -->
        <telerik:RadPageView ID="AuditingPage" runat="server">

        </telerik:RadPageView>
        <!-- End of Auditing & Logging Tab -->

        <!-- ######################################################################################################################### -->
        <!-- Beginning of Severity Settings Tab -->
        <telerik:RadPageView ID="SeverityPage" runat="server">
            
        </telerik:RadPageView>
        <!-- End of Severity Settings Tab -->

        <!-- ######################################################################################################################### -->
        <!-- Beginning of SQL Error Handling Tab -->
        <telerik:RadPageView ID="SQLPage" runat="server">

        </telerik:RadPageView>
        <!-- End of SQL Error Handling Tab -->

</telerik:RadMultiPage>




            <div style="margin-top: 20px; margin-left: 955px;">
                <asp:ValidationSummary ID="ValidationSummary" runat="server" />
            </div>

            <div style="padding-top: 40px; text-align: right; padding-left: 250px;">
                <asp:ImageButton CssClass="navigationButton" ID="SaveButton" runat="server" ImageUrl="~/images/blank.gif" OnClientClick="radalert('All Changes Saved', 270, 100, ''); SE = false; return true;" />
            </div>


        
    </div>

</asp:Content>
