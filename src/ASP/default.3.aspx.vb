' Builds part of the system settings page's control tree in code: a Telerik RadPageView holding
' syslog and proxy inputs, followed by the controls and HTML fragments of the self destruct
' message settings section. Each builder creates one control, stores named server controls in the
' page member of the same name, applies the page's stylesheet skin, sets fixed properties and
' returns the result. Container builders call child builders and append the results in order with
' AddParsedSubObject, so the call order is the render order. The literal HTML fragments open and
' close tags across several builders, so they and the server controls between them must stay in
' sequence for the markup to nest. Yes/No radio lists get their items from separate Sub builders
' that fill the list's Items collection, and each builder that returns a control passes it to
' __PageInspector_SetTraceData before returning; the ListItem builders do not.
Imports System.Web.UI.WebControls
Imports System.Web.UI

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''ProxyServerPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlProxyServerPage() As Global.Telerik.Web.UI.RadPageView

        ' Builds the tab view and fills it with 25 children. Odd positions are literal markup and
        ' even positions are server controls: text boxes, image buttons, a label, a radio list and
        ' an image.
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        ' The page member is set before any child is attached, so it refers to the same instance
        ' the tree receives and the page's other code can reach the view by name.
        Me.ProxyServerPage = __ctrl

        ' The skin is applied before any other property is assigned. Values set explicitly
        ' afterwards (CssClass, Width, Text and so on in later builders) therefore take precedence
        ' over whatever the stylesheet theme supplies.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ProxyServerPage"
        ' Children go through IParserAccessor, the entry point the page parser itself uses. Each
        ' AddParsedSubObject call places the next child after those already added.
        Dim __ctrl__children As Global.System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        ' This leading markup must stay directly before the syslog server box, because the HTML
        ' around the inputs is split across the literals and only nests correctly in this order.
        __ctrl1 = Me.__BuildControl__control1159
        __ctrl__children.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.TextBox
        ' The first server control of the view; its own properties come from its builder, and this
        ' method only fixes its position.
        __ctrl2 = Me.__BuildControlSyslogServer
        __ctrl__children.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control1160
        __ctrl__children.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.TextBox
        __ctrl4 = Me.__BuildControlSyslogServerPort
        __ctrl__children.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control1161
        __ctrl__children.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.WebControls.TextBox
        __ctrl6 = Me.__BuildControlSyslogDateFormat
        __ctrl__children.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control1162
        __ctrl__children.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.System.Web.UI.WebControls.ImageButton
        ' An image button sits between the date format box and the example label, so it renders
        ' between them in the same tab.
        __ctrl8 = Me.__BuildControlSyslogFormatButton
        __ctrl__children.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As Global.System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control1163
        __ctrl__children.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As Global.System.Web.UI.WebControls.Label
        __ctrl10 = Me.__BuildControlSysLogDateExample
        __ctrl__children.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As Global.System.Web.UI.LiteralControl
        __ctrl11 = Me.__BuildControl__control1164
        __ctrl__children.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As Global.System.Web.UI.WebControls.RadioButtonList
        ' A radio list for the syslog transport choice is placed after the date example label and
        ' before the image.
        __ctrl12 = Me.__BuildControlSyslogUDP
        __ctrl__children.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As Global.System.Web.UI.LiteralControl
        __ctrl13 = Me.__BuildControl__control1168
        __ctrl__children.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As Global.System.Web.UI.WebControls.Image
        __ctrl14 = Me.__BuildControlImage17
        __ctrl__children.AddParsedSubObject(__ctrl14)

        Dim __ctrl15 As Global.System.Web.UI.LiteralControl
        __ctrl15 = Me.__BuildControl__control1169
        __ctrl__children.AddParsedSubObject(__ctrl15)

        Dim __ctrl16 As Global.System.Web.UI.WebControls.TextBox
        ' From here on the same view holds the proxy inputs, so despite its ID the page view
        ' carries both syslog and proxy settings.
        __ctrl16 = Me.__BuildControlProxyServer
        __ctrl__children.AddParsedSubObject(__ctrl16)

        Dim __ctrl17 As Global.System.Web.UI.LiteralControl
        __ctrl17 = Me.__BuildControl__control1170
        __ctrl__children.AddParsedSubObject(__ctrl17)

        Dim __ctrl18 As Global.System.Web.UI.WebControls.TextBox
        __ctrl18 = Me.__BuildControlProxyUserName
        __ctrl__children.AddParsedSubObject(__ctrl18)

        Dim __ctrl19 As Global.System.Web.UI.LiteralControl
        __ctrl19 = Me.__BuildControl__control1171
        __ctrl__children.AddParsedSubObject(__ctrl19)

        Dim __ctrl20 As Global.System.Web.UI.WebControls.TextBox
        __ctrl20 = Me.__BuildControlProxyPassword
        __ctrl__children.AddParsedSubObject(__ctrl20)

        Dim __ctrl21 As Global.System.Web.UI.LiteralControl
        __ctrl21 = Me.__BuildControl__control1172
        __ctrl__children.AddParsedSubObject(__ctrl21)

        Dim __ctrl22 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl22 = Me.__BuildControlVisibilityButton
        __ctrl__children.AddParsedSubObject(__ctrl22)

        Dim __ctrl23 As Global.System.Web.UI.LiteralControl
        __ctrl23 = Me.__BuildControl__control1173
        __ctrl__children.AddParsedSubObject(__ctrl23)

        Dim __ctrl24 As Global.System.Web.UI.WebControls.TextBox
        ' The last server control in the view; the closing literal after it ends the tab's markup.
        __ctrl24 = Me.__BuildControlXForwardedAddresses
        __ctrl__children.AddParsedSubObject(__ctrl24)

        Dim __ctrl25 As Global.System.Web.UI.LiteralControl
        __ctrl25 = Me.__BuildControl__control1174
        __ctrl__children.AddParsedSubObject(__ctrl25)


        ' Tracing is reported only after all 25 children are attached. The final False matches
        ' every server-control builder in this document, while the literal builders pass True.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 234058, 9332, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Markup that ends the proxy tab and starts the self destruct tab. The HTML comments inside
    ''' are sent to the browser as-is, and the trailing whitespace runs straight into the next
    ''' fragment.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1175() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Proxy Server Tab -->" & vbCrLf & "                " & vbCrLf & "                <!-- Beginning of Self Destruct Messages Tab -->" & vbCrLf & "                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 243390, 152, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Opens a padded div and the installation fieldset, then writes the explanatory text. The
    ''' fieldset opened here is closed by the markup in __BuildControl__control1180, so anything
    ''' rendered between these two fragments sits inside it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1176() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        <br />" & vbCrLf & "                        Please specify settings below as appropriate for the Self Destruct Message Site." & vbCrLf & "                        <br /><br />" & vbCrLf & "                         <fieldset style=""height: 100%;"">" & vbCrLf & "                        <legend class=""title"">Self Destruct Site Installation Instructions</legend>" & vbCrLf & " " & vbCrLf & "                            By default, you do not need to install the Self Destruct Message site, as it is accessible as part of an ""embedded"" URL within your main Passwordstate web site i.e. with /selfdestruct appended to the end of your URL." & vbCrLf & "                            <br /><br />" & vbCrLf & "                            If you would however like to install this site separately, in your DMZ as an example, you can use the buttons below for this - all data from the Passwordstate web site is pushed to the Self Destruct site, and the Self Destruct site does not need access back to Passwordstate." & vbCrLf & "                            <br /><br />" & vbCrLf & "                             <img src=""/images/red-info-16.png"" />Note: If you are also using the High Availbility module of Passwordstate, then it is important you install the Self Destruct Message site separately, otherwise users may be presented with a screen which says the ""message could not be found.""" & vbCrLf & "                             <br /><br />" & vbCrLf & "                             ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 243604, 1407, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Caption for SelfDestructManualButton. It is added as a child literal, not through Text, and
    ''' a LinkButton with child controls renders those children as its content.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1177() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("Self Destruct Install Guide")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 245168, 27, True})
        Return __ctrl

    End Function

    '''<summary>
    '''SelfDestructManualButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSelfDestructManualButton() As Global.System.Web.UI.WebControls.LinkButton

        ' Link to the install guide. It runs a browser script and then posts back, and it skips
        ' validation.
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        ' Stored in the page member before its child text is attached, so the member and the tree
        ' share one instance.
        Me.SelfDestructManualButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SelfDestructManualButton"
        ' stLink2 is set after the skin was applied, so it overrides any CssClass the skin gives.
        __ctrl.CssClass = "stLink2"
        ' With validation off, the click posts back even when any validators on the page report
        ' invalid input in other settings fields.
        __ctrl.CausesValidation = False
        ' The script runs in the browser first. Because it is a plain call and not written as
        ' 'return ...', its result cannot cancel the postback that the link performs afterwards.
        __ctrl.OnClientClick = "DownloadSelfDestructInstructions();"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control1177
        ' The child interface is taken only after the properties are set. The order does not
        ' matter here, since the child literal carries only text.
        Dim __ctrl__children As Global.System.Web.UI.IParserAccessor = __ctrl
        __ctrl__children.AddParsedSubObject(__ctrl1)


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 245011, 201, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' A single-space literal that keeps whatever is rendered on either side of it from touching.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1178() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 245212, 1, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Caption for DownloadSelfDestructButton, built the same way as the install guide caption.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1179() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("Download Self Destruct Installer")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 245369, 32, True})
        Return __ctrl

    End Function

    '''<summary>
    '''DownloadSelfDestructButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDownloadSelfDestructButton() As Global.System.Web.UI.WebControls.LinkButton

        ' Same construction as SelfDestructManualButton, differing only in ID, client script and
        ' caption. If one link's style or validation behaviour changes, the other is built in
        ' parallel and can be changed in step.
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.DownloadSelfDestructButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DownloadSelfDestructButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.CausesValidation = False
        ' Calls the installer download script in the browser before the postback, following the
        ' same no-return pattern as the install guide link.
        __ctrl.OnClientClick = "DownloadSelfDestructInstaller();"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control1179
        Dim __ctrl__children As Global.System.Web.UI.IParserAccessor = __ctrl
        __ctrl__children.AddParsedSubObject(__ctrl1)


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 245213, 205, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Closes the installation fieldset opened by __BuildControl__control1176, then opens the
    ''' settings fieldset. It ends with the heading for the passphrase enforcement question that the
    ''' next radio list answers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1180() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" " & vbCrLf & "                             <br /><br />                       " & vbCrLf & "                        </fieldset>" & vbCrLf & vbCrLf & "                        <br />                                              " & vbCrLf & vbCrLf & "                        <fieldset style=""height: 100%;"">                      " & vbCrLf & "                        <legend class=""title"">Self Destruct Settings</legend>" & vbCrLf & "                            Please specify the URL for your Self Destruct Message site, and the encryption key to be used so messages can be read.                    " & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <strong>Enforce the use of Passphrase protection for every Self Destruct Message sent:</strong><br />" & vbCrLf & "                             ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 245418, 719, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Yes item. Value holds the text "True", which Boolean.Parse and CBool accept, while Text is
    ''' only what the user sees.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1182() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        ' ListItem is not a Control, so this builder sets no ID, applies no skin and makes no
        ' trace call.
        Return __ctrl

    End Function

    ''' <summary>
    ''' No item with Value "False". It is added second, so it renders to the right of Yes in the
    ''' horizontal list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1183() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Fills the passed collection instead of returning one, because RadioButtonList.Items has no
    ''' setter and can only be added to. Yes is added before No, so index 0 is Yes and index 1 is
    ''' No.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control1181(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control1182
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control1183
        __ctrl.Add(__ctrl2)

    End Sub

    '''<summary>
    '''SelfDestructForcePassphrase control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSelfDestructForcePassphrase() As Global.System.Web.UI.WebControls.RadioButtonList

        ' Radio list for enforcing passphrase protection. No item is marked Selected here, so the
        ' list starts with nothing chosen.
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.SelfDestructForcePassphrase = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SelfDestructForcePassphrase"
        ' Horizontal repeat lays Yes and No side by side in one row instead of one per row.
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' The list's own Items collection is passed in and filled in place, giving Yes at index 0
        ' and No at index 1.
        Me.__BuildControl__control1181(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 246137, 308, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Heading for the second radio list, on whether users may see passphrase values while
    ''' composing. The bold text and break end right before the list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1184() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    " & vbCrLf & "                    <br />" & vbCrLf & "                            <strong>Allow users to see the value of Passphrases when composing Self Destruct Messages:</strong><br />" & vbCrLf & "                             ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 246445, 216, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Same Yes/"True" pairing as the first list. Separate builders create separate instances, so a
    ''' selection in one list leaves the other list's items untouched.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1186() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl

    End Function

    ''' <summary>
    ''' No item, Value "False", added after Yes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1187() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Same fill order as __BuildControl__control1181, so both lists share the layout Yes = 0 and
    ''' No = 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control1185(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control1186
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control1187
        __ctrl.Add(__ctrl2)

    End Sub

    '''<summary>
    '''SelfDestructSeePhassphrase control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSelfDestructSeePhassphrase() As Global.System.Web.UI.WebControls.RadioButtonList

        ' Built exactly like SelfDestructForcePassphrase apart from ID and item builders. The
        ' member and ID use the spelling SelfDestructSeePhassphrase, so any lookup by ID must use
        ' that same spelling.
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.SelfDestructSeePhassphrase = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SelfDestructSeePhassphrase"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1185(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 246661, 307, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Heading for the permissions link that follows; the link renders inside the settings
    ''' fieldset, which is still open.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1188() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & vbCrLf & "                        <strong>Specify which users are allowed to use the 'Send Self Destruct Message' Actions menu item for Password records:</strong>" & vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 246968, 266, True})
        Return __ctrl

    End Function

    '''<summary>
    '''SendSelfDestructMessagesButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSendSelfDestructMessagesButton() As Global.System.Web.UI.WebControls.LinkButton

        ' Unlike the other link buttons here, this one takes its caption from Text and has no
        ' child literal or client script, so a click goes straight to a postback.
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.SendSelfDestructMessagesButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SendSelfDestructMessagesButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Send Self Destruct Message Permissions"
        ' Validation is off here as well, so a click reaches the server even if other fields would
        ' fail validation.
        __ctrl.CausesValidation = False

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 247234, 174, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Draws a divider, then opens a table, its first row and first cell. The table closes only in
    ''' __BuildControl__control1197, and the fragments in between open and close rows and cells, so
    ''' none of these literals is well-formed on its own.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1189() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                            <div class=""line"" style=""width: 100%;""></div>" & vbCrLf & "                            <br />" & vbCrLf & "                              <table>" & vbCrLf & "                                  <tr>" & vbCrLf & "                                    <td style=""height: 25px; width: 140px; vertical-align: top;"">")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 247408, 331, True})
        Return __ctrl

    End Function

    '''<summary>
    '''Label6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel6() As Global.System.Web.UI.WebControls.Label

        ' Label for the default passphrase row. The trailing space in its text keeps it apart from
        ' what follows in the cell.
        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label6 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label6"
        __ctrl.Text = "Default Passphrase: "

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 247739, 78, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Closes the label cell and opens the input cell of the same row. The same markup is repeated
    ''' in __BuildControl__control1192.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1190() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""height: 25px; vertical-align: top;"">")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 247817, 128, True})
        Return __ctrl

    End Function

    '''<summary>
    '''SelfDestructDefaultPassphrase control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSelfDestructDefaultPassphrase() As Global.System.Web.UI.WebControls.TextBox

        ' Input for the default passphrase. Unlike SelfDestructURL it sets no MaxLength, so the
        ' browser does not limit its length.
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.SelfDestructDefaultPassphrase = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SelfDestructDefaultPassphrase"
        ' A Unit with UnitType.Pixel renders as a 460px width, the same width given to the URL and
        ' key boxes.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(460.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 247945, 89, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Explains when the default passphrase is used, then closes the row and opens the URL row's
    ''' label cell. That cell is 120px wide, against 140px in the first row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1191() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("<br />" & vbCrLf & "                                        If Passphrase protection is mandatory, and no Passphrase is associated with the contact you are sending a message to, then this Passphrase will be used to protect the message.<br /><br />" & vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                              <tr>" & vbCrLf & "                                    <td style=""height: 25px; width: 120px; vertical-align: top;"">")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 248034, 452, True})
        Return __ctrl

    End Function

    '''<summary>
    '''Label7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel7() As Global.System.Web.UI.WebControls.Label

        ' Label for the separate site URL row, skinned and traced like Label6.
        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label7 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label7"
        __ctrl.Text = "Separate Site URL: "

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 248486, 77, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Same cell-switching markup as __BuildControl__control1190, moving from the URL label cell to
    ''' its input cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1192() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""height: 25px; vertical-align: top;"">")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 248563, 128, True})
        Return __ctrl

    End Function

    '''<summary>
    '''SelfDestructURL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSelfDestructURL() As Global.System.Web.UI.WebControls.TextBox

        ' Input for the separate site's address.
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.SelfDestructURL = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SelfDestructURL"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(460.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' MaxLength renders as the input's maxlength attribute, so browsers stop input at 100
        ' characters. For a single-line box the server does not check the posted length.
        __ctrl.MaxLength = 100

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 248691, 91, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Help text saying the URL is needed only when the site is installed separately, then the
    ''' start of the key row, whose cells are 35px tall instead of 25px.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1193() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("<br />" & vbCrLf & "                                        You only need to specify a URL here if you have installed the Self Destruct Message web site separate from your main Passwordstate install.<br /><br />" & vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""height: 35px; width: 120px; vertical-align: top;"">")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 248782, 418, True})
        Return __ctrl

    End Function

    '''<summary>
    '''Label8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel8() As Global.System.Web.UI.WebControls.Label

        ' Label for the encryption key row.
        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label8 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label8"
        __ctrl.Text = "Encryption Key: "

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 249200, 74, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Puts a marker with the requiredField class after the key label and opens the key input cell.
    ''' The marker is plain markup and enforces nothing by itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1194() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""height: 35px; vertical-align: top;"">")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 249274, 164, True})
        Return __ctrl

    End Function

    '''<summary>
    '''SelfDestructEncryptionKey control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSelfDestructEncryptionKey() As Global.System.Web.UI.WebControls.TextBox

        ' Text box for the encryption key, 460px wide like the others but with no MaxLength.
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.SelfDestructEncryptionKey = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SelfDestructEncryptionKey"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(460.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 249438, 85, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Single-space literal, built like __BuildControl__control1178.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1195() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 249523, 1, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Caption for GenerateNewSelfDestructKeyButton.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1196() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("Generate New Key")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 249637, 16, True})
        Return __ctrl

    End Function

    '''<summary>
    '''GenerateNewSelfDestructKeyButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenerateNewSelfDestructKeyButton() As Global.System.Web.UI.WebControls.LinkButton

        ' Link that requests a new key. It has no OnClientClick, so the browser posts back at once
        ' without running a script, and validation is off so page validators cannot block the
        ' request.
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.GenerateNewSelfDestructKeyButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenerateNewSelfDestructKeyButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.CausesValidation = False
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control1196
        Dim __ctrl__children As Global.System.Web.UI.IParserAccessor = __ctrl
        ' The caption literal becomes the link's only child, so it is what the browser shows as
        ' the link text.
        __ctrl__children.AddParsedSubObject(__ctrl1)


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 249524, 146, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Ends the key row with a warning about the separate site's configuration, then closes the
    ''' table and the settings fieldset. It writes the whole logo fieldset and opens the color
    ''' scheme fieldset, which stays open past the end of this fragment.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1197() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' The folder paths and file names in this text are fixed strings shown to the user;
        ' nothing in this class reads or checks them.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    <br />" & vbCrLf & "                                    <strong>Warning:</strong> Changing this key will also require you to change the 'Web.config' file in the Self Destruct Message site's folder.<br />" & vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & vbCrLf & "                             </fieldset>" & vbCrLf & vbCrLf & "                        <br />" & vbCrLf & "                        " & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                        <legend class=""title"">Self Destruct Site Logo</legend>" & vbCrLf & " " & vbCrLf & "                            If you would like to use your own Logo for the Self Destruct Message site, you can manually copy across a new file to one of the paths below - the file needs to be called logo.png and the recommended dimensions are 360W x 75H." & vbCrLf & "                            <br /><br />" & vbCrLf & "                            <strong>Embedded Site:</strong> If you are using the embedded Self Destruct Site within your Passwordstate folder, you can copy the file to 'c:\inetpub\passwordstate\selfdestruct\content\assets\images' <br />" & vbCrLf & "                            <strong>Separate Site:</strong> If you have installed the Self Destruct Message site separately, you can copy the file to 'c:\inetpub\passwordstateselfdestruct\content\assets\images' <br /><br />" & vbCrLf & "                                                    " & vbCrLf & "                        </fieldset>" & vbCrLf & vbCrLf & "                        <br />" & vbCrLf & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                        <legend class=""title"">Color Scheme, Background Image & Custom CSS</legend>" & vbCrLf & "                              Please select the color scheme and background image you would like to show on the Self Destruct Message Site.                    " & vbCrLf & "                            <br /><br />" & vbCrLf & "                            If you would like to customize certain CSS for the Self Destruct site, you can by creating a file called <strong>custom.css</strong> and placing it in the <strong>/content/assets/css/global</strong> folder within your Self Destruct folder. " & vbCrLf & "                            You may also need to include the '!important' rule on your css styling, so they take precedence over existing styling in the Self Destruct Site. " & vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & "                             ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 249670, 2363, True})
        Return __ctrl

    End Function

End Class
End Namespace
