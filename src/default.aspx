                        <br /><br />

                         <strong>When users create a Password List and copy permissions from another Password List or Template, also add permissions for the user creating the Password List:</strong>
                        <br />
                        <asp:RadioButtonList ID="AddCreatorToTemplatePermissions" runat="server" RepeatDirection="Horizontal">
                            <asp:ListItem Value="True" Selected="True" Text="Yes"></asp:ListItem>
                            <asp:ListItem Value="False" Text="No"></asp:ListItem>
                        </asp:RadioButtonList>
                        
                        <br /><br />

                        <strong>Hide the Inbuilt Password List Templates from all users:</strong>&nbsp;
                        <asp:RadioButtonList ID="HideInbuiltTemplates" runat="server" RepeatDirection="Horizontal" AutoPostBack="true">
                            <asp:ListItem Value="True" Text="Yes"></asp:ListItem>
                            <asp:ListItem Value="False" Text="No"></asp:ListItem>
                        </asp:RadioButtonList>

                        <br /><br />

                        <strong>When copying settings from a Template to a Password List, also copy the following field values:</strong>&nbsp;(not applicable to Add Password List Wizard)
                        <asp:CheckBoxList ID="CopyTemplateFields" runat="server" RepeatDirection="Horizontal" AutoPostBack="true">
                            <asp:ListItem Value="True" Text="Password List Name"></asp:ListItem>
                            <asp:ListItem Value="True" Text="Description"></asp:ListItem>
                        </asp:CheckBoxList>

                        <br /><br />

                        <strong>On screens which shows Password List Templates:</strong>&nbsp;
                        <asp:RadioButtonList ID="ShowAllTemplates" runat="server" RepeatDirection="Horizontal" AutoPostBack="true">
                            <asp:ListItem Value="True" Text="Show All Templates regardless of the user's permissions"></asp:ListItem>
                            <asp:ListItem Value="False" Text="Show only Templates the user has access to"></asp:ListItem>
                        </asp:RadioButtonList>

                        <br /><br />

                        <strong>When copying settings from a Template to a Password List, allow a different image for the Password List to be selected:</strong>&nbsp;(not applicable to Add Password List Wizard)
                         <asp:RadioButtonList ID="AllowImageChangeLinkingTemplate" runat="server" RepeatDirection="Horizontal">
                            <asp:ListItem Value="True" Selected="True" Text="Yes"></asp:ListItem>
                            <asp:ListItem Value="False" Text="No"></asp:ListItem>
                        </asp:RadioButtonList>

                        <br /><br />
                           
                         <strong>When creating new Shared Password Lists, if there is a User Account Policy or a User Preference setting which copies settings/permissions from a Template, allow the user to override these settings:</strong>&nbsp;(will be ignored if the Linked to Template option is selected)
                        <br />
                        <asp:RadioButtonList ID="OverrideNewSharedPasswordListSettings" runat="server" RepeatDirection="Horizontal">
                            <asp:ListItem Value="True" Text="Yes"></asp:ListItem>
                            <asp:ListItem Value="False" Selected="True" Text="No"></asp:ListItem>
                        </asp:RadioButtonList>

                        <br /><br />

                        <strong>When creating new Private Password Lists, if there is a User Account Policy setting which copies settings from a Template, allow the user to override these settings:</strong>
                        <br />
                        <asp:RadioButtonList ID="OverrideNewPrivatePasswordListSettings" runat="server" RepeatDirection="Horizontal">
                            <asp:ListItem Value="True" Text="Yes"></asp:ListItem>
                            <asp:ListItem Value="False" Selected="True" Text="No"></asp:ListItem>
                        </asp:RadioButtonList>

                        <br /><br />

                        <strong>When creating a new Password List, and copying settings from a Template, automatically select the option to link the Password List to the Template:</strong><br />
                        <asp:RadioButtonList ID="AutoSelectLinkTemplate" runat="server" RepeatDirection="Horizontal">
                            <asp:ListItem Value="True" Text="Yes"></asp:ListItem>
                            <asp:ListItem Value="False" Text="No"></asp:ListItem>
                        </asp:RadioButtonList>

                        <br /><br />

                        <strong>When creating a new Password List, and the settings are being Linked to a Template, allow users to uncheck the option for linking it to the Template:</strong><br />
                        <asp:RadioButtonList ID="AllowUnlinkingTemplate" runat="server" RepeatDirection="Horizontal">
                            <asp:ListItem Value="True" Text="Yes"></asp:ListItem>
                            <asp:ListItem Value="False" Text="No"></asp:ListItem>
                        </asp:RadioButtonList>

                        <br /><br />

                        <strong>Allow users to copy/move/link passwords to Password Lists which they have View access to:</strong>&nbsp;<asp:Image ID="Image8" runat="server" ImageUrl="~/images/comment.png" ImageAlign="AbsMiddle" ToolTip="If you select No for this option, the users can only copy/move/link to Password Lists they have Modify or Admin rights to" />
                        <br />
                        <asp:RadioButtonList ID="CopyMoveForViewAccess" runat="server" RepeatDirection="Horizontal">
                            <asp:ListItem Value="True" Text="Yes"></asp:ListItem>
                            <asp:ListItem Value="False" Selected="True" Text="No"></asp:ListItem>
                        </asp:RadioButtonList>

                        <br /><br /> 

                        <strong>When copying/moving/linking passwords between Password Lists, allow users to view all Password Lists, not just the ones they have access to (this will supersede the previous option above):</strong>
                        <br />
                        <asp:RadioButtonList ID="AllowAllFolderViewForCopyMove" runat="server" RepeatDirection="Horizontal">
                            <asp:ListItem Value="True" Text="Yes"></asp:ListItem>
                            <asp:ListItem Value="False" Selected="True" Text="No"></asp:ListItem>
                        </asp:RadioButtonList>
                        
                        <br /><br />
