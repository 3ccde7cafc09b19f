                                        </td>
                                    </tr>
                                </table>
                                 
                            </div>
                        </fieldset>
                        
                        </div>
                </telerik:RadPageView>
                <!-- End of Proxy Server Tab -->
                
                <!-- Beginning of Self Destruct Messages Tab -->
                    <div style="padding: 10px;">
                        <br />
                        Please specify settings below as appropriate for the Self Destruct Message Site.
                        <br /><br />
                         <fieldset style="height: 100%;">
                        <legend class="title">Self Destruct Site Installation Instructions</legend>
 
                            By default, you do not need to install the Self Destruct Message site, as it is accessible as part of an "embedded" URL within your main Passwordstate web site i.e. with /selfdestruct appended to the end of your URL.
                            <br /><br />
                            If you would however like to install this site separately, in your DMZ as an example, you can use the buttons below for this - all data from the Passwordstate web site is pushed to the Self Destruct site, and the Self Destruct site does not need access back to Passwordstate.
                            <br /><br />
                             <img src="/images/red-info-16.png" />Note: If you are also using the High Availbility module of Passwordstate, then it is important you install the Self Destruct Message site separately, otherwise users may be presented with a screen which says the "message could not be found."
                             <br /><br />
                             <asp:LinkButton ID="SelfDestructManualButton" runat="server" CssClass="stLink2"  CausesValidation="false" OnClientClick="DownloadSelfDestructInstructions();">Self Destruct Install Guide</asp:LinkButton> <asp:LinkButton ID="DownloadSelfDestructButton" runat="server" CssClass="stLink2" CausesValidation="false" OnClientClick="DownloadSelfDestructInstaller();">Download Self Destruct Installer</asp:LinkButton> 
                             <br /><br />                       
                        </fieldset>

                        <br />                                              

                        <fieldset style="height: 100%;">                      
                        <legend class="title">Self Destruct Settings</legend>
                            Please specify the URL for your Self Destruct Message site, and the encryption key to be used so messages can be read.                    
                            <br /><br />

                            <strong>Enforce the use of Passphrase protection for every Self Destruct Message sent:</strong><br />
                             <asp:RadioButtonList ID="SelfDestructForcePassphrase" runat="server" RepeatDirection="Horizontal" >
                                    <asp:ListItem Text="Yes" Value="True" />
                                    <asp:ListItem Text="No" Value="False" />
                            </asp:RadioButtonList>
                    
                    <br />
                            <strong>Allow users to see the value of Passphrases when composing Self Destruct Messages:</strong><br />
                             <asp:RadioButtonList ID="SelfDestructSeePhassphrase" runat="server" RepeatDirection="Horizontal" >
                                    <asp:ListItem Text="Yes" Value="True" />
                                    <asp:ListItem Text="No" Value="False" />
                            </asp:RadioButtonList>

                             <br />
                            <strong>Allow users to send Self Destruct Messages via the API:</strong><br />
                             <asp:RadioButtonList ID="AllowSelfDestructViaAPI" runat="server" RepeatDirection="Horizontal" >
                                    <asp:ListItem Text="Yes" Value="True" />
                                    <asp:ListItem Text="No" Value="False" />
                            </asp:RadioButtonList>

                            <br />

                        <strong>Specify which users are allowed to use the 'Send Self Destruct Message' Actions menu item for Password records:</strong>
                            <br /><br />
                            <asp:LinkButton ID="SendSelfDestructMessagesButton" runat="server" CssClass="stLink2" Text="Send Self Destruct Message Permissions" CausesValidation="false" />

                        <br /><br />

                            <div class="line" style="width: 100%;"></div>
                            <br />
                              <table>
                                  <tr>
                                    <td style="height: 25px; width: 140px; vertical-align: top;"><asp:Label ID="Label6" runat="server" Text="Default Passphrase: " />
                                    </td>
                                    <td style="height: 25px; vertical-align: top;"><asp:TextBox runat="server" ID="SelfDestructDefaultPassphrase" Width="460px" /><br />
                                        If Passphrase protection is mandatory, and no Passphrase is associated with the contact you are sending a message to, then this Passphrase will be used to protect the message.<br /><br />
                                    </td>
                                </tr>
                              <tr>
                                    <td style="height: 25px; width: 120px; vertical-align: top;"><asp:Label ID="Label7" runat="server" Text="Separate Site URL: " />
                                    </td>
                                    <td style="height: 25px; vertical-align: top;"><asp:TextBox runat="server" ID="SelfDestructURL" Width="460px" MaxLength="100" /><br />
                                        You only need to specify a URL here if you have installed the Self Destruct Message web site separate from your main Passwordstate install.<br /><br />
                                    </td>
                                </tr>
                                <tr>
                                    <td style="height: 35px; width: 120px; vertical-align: top;"><asp:Label ID="Label8" runat="server" Text="Encryption Key: " /><span class="requiredField">*</span>
                                    </td>
                                    <td style="height: 35px; vertical-align: top;"><asp:TextBox runat="server" ID="SelfDestructEncryptionKey" Width="460px" /> <asp:LinkButton ID="btnSubmit1" runat="server" CssClass="buttonlink" OnClientClick="return GenerateEncryptionKey();">Generate New Key</asp:LinkButton>
