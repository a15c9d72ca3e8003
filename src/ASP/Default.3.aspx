<%@ Page Language="vb" AutoEventWireup="false" CodeFile="Default.aspx.vb" MasterPageFile="~/MasterPages/Admin.master" ValidateRequest="false"
    Inherits="admin_systemsettings_default" 
Title="Administration: Global Screen 34 Settings" culture="en-GB" meta:resourcekey="PageResource1" Trace="true" TraceMode="SortByTime" %>
<%@ Register TagPrefix="tg" Namespace="TelerikClasses" %>

<asp:Content ID="content1" runat="server" ContentPlaceHolderID="content">

                        <br /><br />

                        <strong>Select which Code Page to use when Importing or Exporting data:</strong>&nbsp;
                        <br />
                        <telerik:RadComboBox ID="CodePage" runat="server" ToolTip="Select which Code Page to use when Importing or Exporting data, or Leave Blank to use the Web Server's Default Code Page"
                            Height="420" Width="375" DropDownWidth="470">
                            <Items>
                                <telerik:RadComboBoxItem runat="server" Text="Use Web Server Default Code Page" Value="0" />
                                
                                <telerik:radcomboboxitem Text="Arabic (864)" Value="IBM864" runat="server" ToolTip="CodePage = IBM864" />
                                <telerik:radcomboboxitem Text="Arabic (ASMO 708)" Value="ASMO-708" runat="server" ToolTip="CodePage = ASMO-708" />
                                <telerik:radcomboboxitem Text="Arabic (DOS)" Value="DOS-720" runat="server" ToolTip="CodePage = DOS-720" />
                                <telerik:radcomboboxitem Text="Arabic (ISO)" Value="iso-8859-6" runat="server" ToolTip="CodePage = iso-8859-6" />
                                <telerik:radcomboboxitem Text="Arabic (Mac)" Value="x-mac-arabic" runat="server" ToolTip="CodePage = x-mac-arabic" />
                                <telerik:radcomboboxitem Text="Arabic (Windows)" Value="windows-1256" runat="server" ToolTip="CodePage = windows-1256" />
    
                                <telerik:radcomboboxitem Text="Baltic (DOS)" Value="ibm775" runat="server" ToolTip="CodePage = ibm775" />
                                <telerik:radcomboboxitem Text="Baltic (ISO)" Value="iso-8859-4" runat="server" ToolTip="CodePage = iso-8859-4" />
                                <telerik:radcomboboxitem Text="Baltic (Windows)" Value="windows-1257" runat="server" ToolTip="CodePage = windows-1257" />
    
                                <telerik:radcomboboxitem Text="Central European (DOS)" Value="ibm852" runat="server" ToolTip="CodePage = ibm852" />
                                <telerik:radcomboboxitem Text="Central European (ISO)" Value="iso-8859-2" runat="server" ToolTip="CodePage = iso-8859-2" />
                                <telerik:radcomboboxitem Text="Central European (Mac)" Value="x-mac-ce" runat="server" ToolTip="CodePage = x-mac-ce" />
                                <telerik:radcomboboxitem Text="Central European (Windows)" Value="windows-1250" runat="server" ToolTip="CodePage = windows-1250" />
    
                                <telerik:radcomboboxitem Text="Chinese Simplified (EUC)" Value="EUC-CN" runat="server" ToolTip="CodePage = EUC-CN" />
                                <telerik:radcomboboxitem Text="Chinese Simplified (GB18030)" Value="GB18030" runat="server" ToolTip="CodePage = GB18030" />
                                <telerik:radcomboboxitem Text="Chinese Simplified (GB2312)" Value="gb2312" runat="server" ToolTip="CodePage = gb2312" />
                                <telerik:radcomboboxitem Text="Chinese Simplified (GB2312-80)" Value="x-cp20936" runat="server" ToolTip="CodePage = x-cp20936" />
                                <telerik:radcomboboxitem Text="Chinese Simplified (HZ)" Value="hz-gb-2312" runat="server" ToolTip="CodePage = hz-gb-2312" />
                                <telerik:radcomboboxitem Text="Chinese Simplified (ISO-2022)" Value="x-cp50227" runat="server" ToolTip="CodePage = x-cp50227" />
                                <telerik:radcomboboxitem Text="Chinese Simplified (Mac)" Value="x-mac-chinesesimp" runat="server" ToolTip="CodePage = x-mac-chinesesimp" />
    
                                <telerik:radcomboboxitem Text="Chinese Traditional (Big5)" Value="big5" runat="server" ToolTip="CodePage = big5" />
                                <telerik:radcomboboxitem Text="Chinese Traditional (CNS)" Value="x-Chinese-CNS" runat="server" ToolTip="CodePage = x-Chinese-CNS" />
                                <telerik:radcomboboxitem Text="Chinese Traditional (Eten)" Value="x-Chinese-Eten" runat="server" ToolTip="CodePage = x-Chinese-Eten" />
                                <telerik:radcomboboxitem Text="Chinese Traditional (Mac)" Value="x-mac-chinesetrad" runat="server" ToolTip="CodePage = x-mac-chinesetrad" />
    
                                <telerik:radcomboboxitem Text="Croatian (Mac)" Value="x-mac-croatian" runat="server" ToolTip="CodePage = x-mac-croatian" />
    
                                <telerik:radcomboboxitem Text="Cyrillic (DOS)" Value="cp866" runat="server" ToolTip="CodePage = cp866" />
                                <telerik:radcomboboxitem Text="Cyrillic (ISO)" Value="iso-8859-5" runat="server" ToolTip="CodePage = iso-8859-5" />
                                <telerik:radcomboboxitem Text="Cyrillic (KOI8-R)" Value="koi8-r" runat="server" ToolTip="CodePage = koi8-r" />
                                <telerik:radcomboboxitem Text="Cyrillic (KOI8-U)" Value="koi8-u" runat="server" ToolTip="CodePage = koi8-u" />
                                <telerik:radcomboboxitem Text="Cyrillic (Mac)" Value="x-mac-cyrillic" runat="server" ToolTip="CodePage = x-mac-cyrillic" />
                                <telerik:radcomboboxitem Text="Cyrillic (Windows)" Value="windows-1251" runat="server" ToolTip="CodePage = windows-1251" />
    
                                <telerik:radcomboboxitem Text="Estonian (ISO)" Value="iso-8859-13" runat="server" ToolTip="CodePage = iso-8859-13" />
    
                                <telerik:radcomboboxitem Text="Europa" Value="x-Europa" runat="server" ToolTip="CodePage = x-Europa" />
    
                                <telerik:radcomboboxitem Text="French Canadian (DOS)" Value="IBM863" runat="server" ToolTip="CodePage = IBM863" />
                                <telerik:radcomboboxitem Text="German (IA5)" Value="x-IA5-German" runat="server" ToolTip="CodePage = x-IA5-German" />
                                <telerik:radcomboboxitem Text="Greek (DOS)" Value="ibm737" runat="server" ToolTip="CodePage = ibm737" />
                            </Items>
                        </telerik:RadComboBox>
                    
</asp:Content>
