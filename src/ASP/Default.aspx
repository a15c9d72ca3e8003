<%@ Page Language="VB" EnableEventValidation="false" AutoEventWireup="false" CodeFile="default.aspx.vb" Inherits="admin_systemsettings_default" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
  <link href="~/App_Themes/stylesheet-8000.css" type="text/css" rel="stylesheet"  />
<script type="text/javascript" src="/App_JScript/jquery-1.12.4.min.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library-8692.min.js"></script>
<script src="/App_JScript/ace.js" type="text/javascript" charset="utf-8"></script>
<script src="/App_JScript/mode-powershell.js"></script>
    <title></title>
<asp:Literal ID="litHead" runat="server"></asp:Literal>
    <style type="text/css">
        .tdStyle
        {
        	height: 30px;
        	vertical-align: text-top;
        }

        .style1
        {
            width: 100%;
            vertical-align: top;
        }
        .style2
        {
            width: 190px;
            height: 25px;
            vertical-align: top;
        }
        .style3
        {
            width: 10px;
        }
        .style7
        {
            width: 10px;
            height: 25px;
            vertical-align: top;
        }
        .style10
        {
            width: 405px;
            vertical-align: top;
        }
        .style11
        {
            width: 396px;
            vertical-align: top;
        }
        .style12
        {
            width: 170px;
            height: 25px;
        }
        .style13
        {
            width: 177px;
            height: 25px;
            vertical-align: top;
        }
        .style14
        {
            width: 437px;
            vertical-align: top;
        }
        .style15
        {
            width: 26px;
            vertical-align: top;
        }
        .style17
        {
            width: 170px;
            height: 25px;
            vertical-align: top;
        }

        div.RadUpload .ruFakeInput
        {
            visibility: hidden;
            width: 0;
            padding: 0;
        }

        div.RadUpload .ruFileInput
        {
            width: 1; /* leave without the px, otherwise the upload button doesn't work*/
        }

        .ruBrowse
       {
           background-position: 0 -46px !important;
           width: 120px !important;
       }

       #editor { 
            position: relative;
            top: 0;
            right: 0;
            bottom: 0;
            left: 0;
        }

        #editor {
            border: 1px solid #DDD;
            border-radius: 4px;
            border-bottom-right-radius: 0px;
            margin-top: 5px;
        }

         .wrap {
            width: 880px;
        }
 
        .cfgContent {
            overflow: hidden;
        }
 
        .clearfix {
            content: '';
            clear: both;
            display: block;
        }
 
        .thumbnailMode {
            float: right;
        }
 
        .config {
            margin-left: 40px;
        }
 
        .config,
        .galleries,
        .contentMode {
            float: left;
        }
 
        .contentMode {
            margin-right: 20px;
        }
 
   
        .RadImageGallery .rigControlsSet {
            display: none !important;
        }
        
        div.RadImageGallery .rigActiveImage img {
            padding: 0px !important;   
            height: 100% !important;
            width: 100% !important
        }
    </style>
 <telerik:RadCodeBlock runat="server" ID="RadCodeBlock1">
        <script type="text/javascript">
    window.onload = function (e) {
        var selfDestructBackgroundImage = '<%=Session("SelfDestructBackgroundImage")%>';
            var imageGallery = $find('<%=RadImageGallery1.ClientID%>');
    };

    function mobileAccessChanged(sender, args) {
        if (sender.get_value() == 'True') {
            setRadVal('MobileAccessPermissionsDefault', 'True')
            $("#<%= MobileAccessPermissionsDefault.ClientID%>").find('input').prop('disabled', '');
        }
        else {
            setRadVal('MobileAccessPermissionsDefault', 'False')
            $("#<%= MobileAccessPermissionsDefault.ClientID%>").find('input').prop('disabled', 'disabled');
        }
    }

    function imageSelected(sender, args) {                        
        var src = args.get_fullImage() + "?isdestruct=";
        jQuery('.rigActiveImage img').attr('src', src);
        $('#<%= BrandingImageIndex.ClientID %>').value = args.get_itemIndex();
    }

</script>
</telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
     <telerik:RadScriptManager ID="RadScriptManager1" runat="server" AsyncPostBackTimeout="3600"></telerik:RadScriptManager>
    <telerik:RadAjaxManagerProxy ID="RadAjaxManagerProxy1" runat="server">
        <AjaxSettings>
            <telerik:AjaxSetting AjaxControlID="ToggleDuoSecretKeyButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="ToggleDuoSecretKeyButton" UpdatePanelRenderMode="Inline" />
                    <telerik:AjaxUpdatedControl ControlID="DuoSecretKey" UpdatePanelRenderMode="Inline" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="RadAjaxManager1">
                <UpdatedControls >
                    <telerik:AjaxUpdatedControl ControlID="PasswordstateLogo" />
                    <telerik:AjaxUpdatedControl ControlID="DialogLogo" />
                    <telerik:AjaxUpdatedControl ControlID="MobileLogo" />
                    <telerik:AjaxUpdatedControl ControlID="LoginScreenBackground" />
                    <telerik:AjaxUpdatedControl ControlID="HiddenBackgroundFileName" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="TestButton">
                <UpdatedControls >
                    <telerik:AjaxUpdatedControl ControlID="MainPanel" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="BaseColorPalette">
                <UpdatedControls >
                    <telerik:AjaxUpdatedControl ControlID="BaseColorPalettePanel" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="PreventPersonalGenerator">
                <UpdatedControls >
                    <telerik:AjaxUpdatedControl ControlID="DefaultPasswordGenerator" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="BackgroundColorPalette">
                <UpdatedControls >
                    <telerik:AjaxUpdatedControl ControlID="BackgroundColorPalettePanel" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="SaveButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="SaveButton" 
                        UpdatePanelRenderMode="Inline" />
                    <telerik:AjaxUpdatedControl ControlID="PasswordstateLogo" 
                        UpdatePanelRenderMode="Inline" />
                </UpdatedControls>
            </telerik:AjaxSetting>
        </AjaxSettings>
    </telerik:RadAjaxManagerProxy>
