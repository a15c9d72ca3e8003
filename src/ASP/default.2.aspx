                    <br /><br />

                    <strong>Force the use of an SSL Certificate (HTTPS) - the Web Tier will redirect to HTTPS, and the API will return a 403 Forbidden message if HTTPS is not used - your HTTPS binding in IIS must be on Port 443 for this feature to work:</strong><br />
                    <asp:RadioButtonList id="ForceSSL" runat="server" RepeatDirection="Horizontal">
                        <asp:ListItem Value="True">Yes</asp:ListItem>
                        <asp:ListItem Value="False">No</asp:ListItem>
                    </asp:RadioButtonList>

                    <br />

                    <strong>Show Auditing data in the Recent Activity Grid to users with the following permissions:</strong>&nbsp;
                    <asp:CheckBoxList id="ShowRecentActivityGridTo" runat="server" RepeatDirection="Horizontal">
                        <asp:ListItem Value="True">List Administrator</asp:ListItem>
                        <asp:ListItem Value="True">Modify</asp:ListItem>
                        <asp:ListItem Value="True">View</asp:ListItem>
                        <asp:ListItem Value="True">Guest</asp:ListItem>
                        <asp:ListItem Value="True">Security Administrator</asp:ListItem>
                    </asp:CheckBoxList>

                    <br />

                    <strong>When expanding/collapsing nodes in the Passwords Navigation Tree, show a loading animation icon when the count of nodes in the tree is greater than :</strong>&nbsp;<br />
                    <asp:TextBox ID="NodeAnimationCount" runat="server" MaxLength="100" Width="130px" Text="0"></asp:TextBox>
                                           
                    <br /><br />

                    <strong>When generating a password based on a Password Generator Policy, perform the following number of retries to ensure the password meets the strength of the selected Password Strength Policy:</strong>&nbsp;(the last password generated will be used if the retry count below is reached)<br />
                    <asp:TextBox ID="PasswordGenComplianceRetries" runat="server" MaxLength="100" Width="130px" Text="50"></asp:TextBox>
                                           
                    <br /><br />

                    <strong>Limit the size of scheduled HTML email reports to (large HTML reports can cause performance issues when viewing, and CSV attached reports are recommended instead):</strong><br />
                    <telerik:RadComboBox ID="MaxReportSize" runat="server" Skin="Metro"
                    Width="225px" style="padding-top: 10px;">
                        <Items>
                            <telerik:RadComboBoxItem runat="server" Value="256" Text="256 KB" />
                            <telerik:RadComboBoxItem runat="server" Value="512" Text="512 KB" />
                            <telerik:RadComboBoxItem runat="server" Value="768" Text="768 KB" />
                            <telerik:RadComboBoxItem runat="server" Value="1024" Text="1.0 MB" />
                            <telerik:RadComboBoxItem runat="server" Value="1536" Text="1.5 MB" />
                            <telerik:RadComboBoxItem runat="server" Value="2048" Text="2.0 MB" />
                            <telerik:RadComboBoxItem runat="server" Value="2560" Text="2.5 MB" />
                            <telerik:RadComboBoxItem runat="server" Value="3072" Text="3.0 MB" />
                            <telerik:RadComboBoxItem runat="server" Value="3548" Text="3.5 MB" />
                            <telerik:RadComboBoxItem runat="server" Value="4096" Text="4.0 MB" />
                            <telerik:RadComboBoxItem runat="server" Value="4608" Text="4.5 MB" />
                            <telerik:RadComboBoxItem runat="server" Value="5120" Text="5.0 MB" />
                        </Items>                  
                    </telerik:RadComboBox>

                    <br /><br />                                          

                    <strong>Use regular expressions when matching 'Bad Passwords':</strong>&nbsp;<asp:Image ID="Image1" runat="server" ImageUrl="~/images/comment.png" ImageAlign="AbsMiddle" ToolTip="For example, Password01 would be a bad password as the word 'password' is deemed to be bad" /><br />
                    <asp:RadioButtonList id="UseRegExMatchingBadPasswords" runat="server" RepeatDirection="Horizontal">
                        <asp:ListItem Value="True">Yes</asp:ListItem>
                        <asp:ListItem Value="False">No</asp:ListItem>
                    </asp:RadioButtonList>

                    <br /><br />

                    <strong>In the Passwords Navigation Tree, sort alphabetically by:</strong>&nbsp;<br />
                    <asp:RadioButtonList id="SortNavTree" runat="server" RepeatDirection="Horizontal">
                        <asp:ListItem Value="True">Folders first, then Password Lists</asp:ListItem>
                        <asp:ListItem Value="False">Regardless of Folder/Password List node type</asp:ListItem>
                    </asp:RadioButtonList>

                    <br /><br />
                                                                           
                    <strong>When displaying URL columns in grids, display the URL value as a:</strong><br />
                    <asp:RadioButtonList id="ShowURLIconHyperlinks" runat="server" RepeatDirection="Horizontal">
                        <asp:ListItem Value="True">Icon Hyperlink</asp:ListItem>
                        <asp:ListItem Value="False">Text Hyperlink</asp:ListItem>
                    </asp:RadioButtonList>
