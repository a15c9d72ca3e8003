' Builds part of a settings form out of ASP.NET server controls: HTML headings held in
' LiteralControls, help icons as Image controls, and two-choice RadioButtonLists plus one
' CheckBoxList. Each list builder creates the control and stores it in the page field of the same
' name. It then applies the stylesheet skin, sets ID, layout and sometimes AutoPostBack, and
' passes the Items collection to a helper sub. That helper adds two ListItems, each made by its
' own small function. Every list, literal and image is passed to __PageInspector_SetTraceData
' before it is returned, while the ListItems are not. The lists differ in their item texts, in
' which item, if any, starts selected, and in whether a change posts back at once.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.UI.HtmlControls
Imports System.Web.Script.Serialization

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Second choice for HideInbuiltTemplates: value "False" with caption "No". Selected is not set
    ''' here, so this item starts unchecked.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control968() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds items in a fixed order, __BuildControl__control967 at index 0 and the "No" item at
    ''' index 1. Code that reads SelectedIndex depends on this order, and with horizontal layout the
    ''' buttons render left to right in the same order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control966(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control967()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control968()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Assigning the new list to HideInbuiltTemplates before configuring it means the page field
    ''' and the returned control are the same instance. Anything set on the field later also shows
    ''' in the rendered control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHideInbuiltTemplates() As RadioButtonList
        Dim list As New RadioButtonList()
        HideInbuiltTemplates = list
        ' ApplyStyleSheetSkin(Me) applies the page's StyleSheetTheme skin for this control type.
        ' The properties assigned after it override whatever the skin set for the same properties.
        list.ApplyStyleSheetSkin(Me)
        list.ID = "HideInbuiltTemplates"
        list.RepeatDirection = RepeatDirection.Horizontal
        ' With AutoPostBack on, clicking a radio button submits the form immediately, so
        ' SelectedIndexChanged reaches the server without a separate submit.
        list.AutoPostBack = True
        __BuildControl__control966(list.Items)
        ' The first array element is the control itself. The literal builders pass True as the
        ' last element, and the list and image builders pass False.
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 198843, 309, False})
        Return list
    End Function

    ''' <summary>
    ''' The leading CRLFs and spaces only shape the HTML source, because browsers collapse that
    ''' whitespace. The two &lt;br /&gt; tags make the visible gap above the bold heading.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control969() As LiteralControl
        ' LiteralControl writes its text out as given, without HTML encoding. The <br />, <strong>
        ' and &nbsp; in this string therefore reach the browser as markup, so any text put here
        ' must already be valid HTML.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When copying settings from a Template to a Password List, also copy the following field values:</strong>&nbsp;(not applicable to Add Password List Wizard)" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 199152, 256, True})
        Return literal
    End Function

    ''' <summary>
    ''' Both CheckBoxList items use Value "True", so the value alone does not say which field was
    ''' chosen. Only Text and position separate them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control971() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Password List Name"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control972() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Description"
        Return item
    End Function

    ''' <summary>
    ''' "Password List Name" goes in at index 0 and "Description" at index 1. Since both values are
    ''' equal, the index is the stable way to tell them apart.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control970(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control971()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control972()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Unlike the radio lists, a CheckBoxList lets both items be ticked at once. SelectedValue
    ''' returns only the first ticked item's value, which is "True" whichever box is ticked, so each
    ''' item's Selected flag has to be read instead. For example, ticking only "Description" still
    ''' gives SelectedValue "True".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyTemplateFields() As CheckBoxList
        Dim list As New CheckBoxList()
        CopyTemplateFields = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "CopyTemplateFields"
        list.RepeatDirection = RepeatDirection.Horizontal
        ' Each tick or untick posts the page back, so the server sees every single change rather
        ' than the final combination only.
        list.AutoPostBack = True
        __BuildControl__control970(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 199408, 324, False})
        Return list
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control973() As LiteralControl
        ' This heading ends with &nbsp; and no <br />, so nothing in this literal forces a line
        ' break before the markup that follows it.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>On screens which shows Password List Templates:</strong>&nbsp;" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 199732, 164, True})
        Return literal
    End Function

    ''' <summary>
    ''' "True" pairs with showing every Template regardless of permissions. The "False" item below
    ''' pairs with showing only Templates the user can access.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control975() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Show All Templates regardless of the user's permissions"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control976() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "Show only Templates the user has access to"
        Return item
    End Function

    ''' <summary>
    ''' Neither item from this helper sets Selected, so on first render no radio button in
    ''' ShowAllTemplates is checked.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control974(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control975()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control976()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' With no preselected item, SelectedIndex stays -1 until the user picks one or page code
    ''' assigns a value. Code that reads SelectedValue should allow for that state.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlShowAllTemplates() As RadioButtonList
        Dim list As New RadioButtonList()
        ShowAllTemplates = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ShowAllTemplates"
        list.RepeatDirection = RepeatDirection.Horizontal
        list.AutoPostBack = True
        __BuildControl__control974(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 199896, 397, False})
        Return list
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control977() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When copying settings from a Template to a Password List, allow a different image for the Password List to be selected:</strong>&nbsp;(not applicable to Add Password List Wizard)" & vbCrLf & "                         ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 200293, 281, True})
        Return literal
    End Function

    ''' <summary>
    ''' Setting Selected makes "Yes" the initial choice: the button renders checked, and
    ''' SelectedValue reads "True" before the user changes anything.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control979() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control980() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control978(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control979()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control980()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' This list sets no AutoPostBack, unlike the three lists above. A new choice reaches the
    ''' server only with the next postback caused by some other control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAllowImageChangeLinkingTemplate() As RadioButtonList
        Dim list As New RadioButtonList()
        AllowImageChangeLinkingTemplate = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "AllowImageChangeLinkingTemplate"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control978(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 200574, 316, False})
        Return list
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control981() As LiteralControl
        ' The text in parentheses is shown to the user as-is. The markup here only displays the
        ' rule and applies none of it.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                           " & vbCrLf & "                         <strong>When creating new Shared Password Lists, if there is a User Account Policy or a User Preference setting which copies settings/permissions from a Template, allow the user to override these settings:</strong>&nbsp;(will be ignored if the Linked to Template option is selected)" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 200890, 436, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control983() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' "No" is preselected here, so OverrideNewSharedPasswordListSettings starts with SelectedValue
    ''' "False".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control984() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control982(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control983()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control984()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Built the same way as AllowImageChangeLinkingTemplate, with horizontal layout and no
    ''' AutoPostBack. The default is "No" rather than "Yes", because the selection lives on the
    ''' second item.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlOverrideNewSharedPasswordListSettings() As RadioButtonList
        Dim list As New RadioButtonList()
        OverrideNewSharedPasswordListSettings = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "OverrideNewSharedPasswordListSettings"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control982(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 201326, 322, False})
        Return list
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control985() As LiteralControl
        ' Unlike the shared-list heading above, this one has no parenthetical note. It ends with a
        ' <br /> after </strong>, plus source indentation.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When creating new Private Password Lists, if there is a User Account Policy setting which copies settings from a Template, allow the user to override these settings:</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 201648, 308, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control987() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' Default "No" for OverrideNewPrivatePasswordListSettings, so its initial SelectedValue is
    ''' "False".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control988() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control986(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control987()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control988()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Same pattern as OverrideNewSharedPasswordListSettings: the field is assigned first, then
    ''' skin, ID and layout, then the items. No AutoPostBack is set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlOverrideNewPrivatePasswordListSettings() As RadioButtonList
        Dim list As New RadioButtonList()
        OverrideNewPrivatePasswordListSettings = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "OverrideNewPrivatePasswordListSettings"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control986(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 201956, 323, False})
        Return list
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control989() As LiteralControl
        ' The <br /> sits right after </strong> on the same source line, so the line break follows
        ' the heading with no extra space before it.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When creating a new Password List, and copying settings from a Template, automatically select the option to link the Password List to the Template:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 202279, 264, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control991() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control992() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Neither "Yes" nor "No" is preselected by this helper, so AutoSelectLinkTemplate renders with
    ''' no radio button checked.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control990(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control991()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control992()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' With no default item, SelectedIndex is -1 on a fresh page. Any value shown to the user has
    ''' to be set by page code after this list is built.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAutoSelectLinkTemplate() As RadioButtonList
        Dim list As New RadioButtonList()
        AutoSelectLinkTemplate = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "AutoSelectLinkTemplate"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control990(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 202543, 291, False})
        Return list
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control993() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When creating a new Password List, and the settings are being Linked to a Template, allow users to uncheck the option for linking it to the Template:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 202834, 266, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control995() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control996() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Like the AutoSelectLinkTemplate helper, this adds "Yes" at index 0 and "No" at index 1 with
    ''' nothing preselected.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control994(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control995()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control996()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' AllowUnlinkingTemplate is built exactly like AutoSelectLinkTemplate: no AutoPostBack and no
    ''' initial selection. Its starting state therefore comes only from page code or posted data.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAllowUnlinkingTemplate() As RadioButtonList
        Dim list As New RadioButtonList()
        AllowUnlinkingTemplate = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "AllowUnlinkingTemplate"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control994(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 203100, 291, False})
        Return list
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control997() As LiteralControl
        ' The closing &nbsp; keeps a space between the bold heading and the help icon that follows
        ' in the markup.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow users to copy/move/link passwords to Password Lists which they have View access to:</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 203391, 180, True})
        Return literal
    End Function

    ''' <summary>
    ''' ToolTip renders as the img element's title attribute, so the explanation appears on hover
    ''' and needs no script. The "~/" in ImageUrl is resolved against the application root when the
    ''' page renders, so the icon path does not depend on this page's folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage8() As Image
        Dim img As New Image()
        Image8 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image8"
        img.ImageUrl = "~/images/comment.png"
        img.ImageAlign = ImageAlign.AbsMiddle
        img.ToolTip = "If you select No for this option, the users can only copy/move/link to Password Lists they have Modify or Admin rights to"
        Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 203571, 227, False})
        Return img
    End Function

    ''' <summary>
    ''' Apart from source whitespace, this literal holds only a single &lt;br /&gt;. That &lt;br
    ''' /&gt; is its only visible output.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control998() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 203798, 58, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1000() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' "No" is the preselected default for CopyMoveForViewAccess, so a fresh page gives
    ''' SelectedValue "False".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1001() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control999(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control1000()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control1001()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Horizontal, no AutoPostBack, default "No". The tooltip on Image8 describes what choosing
    ''' "No" means for users.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyMoveForViewAccess() As RadioButtonList
        Dim list As New RadioButtonList()
        CopyMoveForViewAccess = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "CopyMoveForViewAccess"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control999(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 203856, 306, False})
        Return list
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1002() As LiteralControl
        ' The heading says this option supersedes the previous one. Nothing in this builder links
        ' the two lists, so any such precedence has to come from the code that reads their values.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br /> " & vbCrLf & vbCrLf & "                        <strong>When copying/moving/linking passwords between Password Lists, allow users to view all Password Lists, not just the ones they have access to (this will supersede the previous option above):</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 204162, 332, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1004() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' Default "No" for CopyMoveViewAllLists, so on a fresh page SelectedValue is "False".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1005() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1003(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control1004()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control1005()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Built like CopyMoveForViewAccess. Each list keeps its own field and ID, so the two values
    ''' are posted and read independently.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyMoveViewAllLists() As RadioButtonList
        Dim list As New RadioButtonList()
        CopyMoveViewAllLists = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "CopyMoveViewAllLists"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control1003(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 204494, 305, False})
        Return list
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1006() As LiteralControl
        ' Like the copy/move heading that precedes Image8, this ends in &nbsp; so that a space
        ' separates it from the help icon.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When searching for users in order to grant them access to Password Lists, only show users who are in the same Security Groups as the person granting the access:</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 204799, 251, True})
        Return literal
    End Function

    ''' <summary>
    ''' Same icon file and alignment as Image8, with a different tooltip. AbsMiddle aligns the
    ''' icon's middle with the middle of the surrounding text line.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage4() As Image
        Dim img As New Image()
        Image4 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image4"
        img.ImageUrl = "~/images/comment.png"
        img.ImageAlign = ImageAlign.AbsMiddle
        img.ToolTip = "This only applies to the main interface that regular users have access to, and does not affect Security Administrators whilst working in the 'Administration' area"
        Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 205050, 268, False})
        Return img
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1007() As LiteralControl
        ' This is the same markup as __BuildControl__control998: a single visible <br /> plus
        ' indentation.
        Dim literal As New LiteralControl(vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 205318, 58, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1009() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' Like the other "No" defaults, Selected = True here makes "False" the initial value of
    ''' whichever list receives this item.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1010() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds "Yes" at index 0 and the preselected "No" at index 1, the same shape as the other
    ''' two-item helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1008(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control1009()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control1010()
        __ctrl.Add(secondItem)
    End Sub

End Class
End Namespace
