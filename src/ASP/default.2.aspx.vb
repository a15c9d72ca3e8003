' Builds part of the control tree for a system settings administration page. Each private builder
' creates one control, stores server controls in the matching page field, sets fixed sizes, length
' limits and default selections, and returns the control to a parent builder that appends it.
' Container builders, such as the password options tab and the HP_Length panel, call their child
' builders in a fixed sequence and add each result through IParserAccessor.AddParsedSubObject, so
' call order is render order. Literal HTML fragments are interleaved with the inputs so that tags
' opened in one fragment are closed in a later one. Choice lists are filled by small subs that add
' item-building results into the list's Items collection, and every builder that returns a
' control, apart from the list-item builders, passes it to __PageInspector_SetTraceData before
' returning.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default


#Region " Private Function __BuildControlHideIn2 "

    ''' <summary>
    ''' DebuggerNonUserCode lets a debugger using Just My Code step over this builder. It returns
    ''' the second "hide in" text box of the HP_Length panel, which HP_Length appends right after
    ''' LengthValue2 and the literal that follows it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHideIn2() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox

        ' The page field is assigned before any property is set, so server code that reads HideIn2
        ' works with this exact instance and sees the values set below.
        Me.HideIn2 = __ctrl
        ' The theme skin is applied first, so the explicit MaxLength, Width and Height assigned
        ' afterwards replace any skin values for those same properties.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HideIn2"

        ' MaxLength becomes a browser-side maxlength attribute only, so a posted value can still
        ' be longer than 100 characters.
        __ctrl.MaxLength = 100

        ' A 50 px width and a 17 px height match the HideIn3 and LengthValue3 boxes built here,
        ' which keeps the boxes in the panel the same size.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(50.0, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Height = New System.Web.UI.WebControls.Unit(17.0, System.Web.UI.WebControls.UnitType.Pixel)

        ' The finished control is registered with __PageInspector_SetTraceData before it is
        ' returned. Across this class, the last array entry is False for server controls and True
        ' for literal fragments.
        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 228793, 98, False})
        Return __ctrl

    End Function

#End Region

#Region " Private Function __BuildControl__control1138 "

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1138() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' This fragment closes a div and a table cell, then opens a top-aligned cell whose padded
        ' label reads ">=", and LengthValue3 is appended right after it. The doubled quotes are
        ' Visual Basic escapes that emit single double-quote characters in the HTML.
        __ctrl = New System.Web.UI.LiteralControl("
                                        </div>
                                    </td>
                                    <td valign=""top"">
                                        <div style=""padding-left: 10px; padding-right: 15px; padding-top: 3px; float: left;"">>=</div>
                                        ")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 228891, 323, True})
        Return __ctrl

    End Function

#End Region

#Region " Private Function __BuildControlLengthValue3 "

    ''' <summary>
    ''' This builds the third length input of HP_Length, with the same 100-character cap and 50 by
    ''' 17 px size as the HideIn boxes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLengthValue3() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox

        ' Setting the field first gives page code a direct reference to this box before it is
        ' added to the panel.
        Me.LengthValue3 = __ctrl
        ' The skin is applied before the explicit values below, so those values take precedence
        ' over the skin.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LengthValue3"

        __ctrl.MaxLength = 100

        __ctrl.Width = New System.Web.UI.WebControls.Unit(50.0, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Height = New System.Web.UI.WebControls.Unit(17.0, System.Web.UI.WebControls.UnitType.Pixel)

        ' The box is registered with the trace hook before the parent panel appends it.
        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 229214, 103, False})
        Return __ctrl

    End Function

#End Region

#Region " Private Function __BuildControl__control1139 "

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1139() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' After a line break, this fragment opens a padded div whose visible text is "Hide in ",
        ' and HideIn3 is rendered right after that text.
        __ctrl = New System.Web.UI.LiteralControl("
                                        <br />
                                        <div style=""padding-top: 3px;"">
                                            Hide in ")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 229317, 175, True})
        Return __ctrl

    End Function

#End Region

#Region " Private Function __BuildControlHideIn3 "

    ''' <summary>
    ''' This builds the third "hide in" box, the last input HP_Length receives before its closing
    ''' fragment.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHideIn3() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox

        ' The field assignment precedes configuration, the same pattern as the other text boxes in
        ' this class.
        Me.HideIn3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HideIn3"

        ' The input is capped at 100 characters in the browser, and wider values are clipped by
        ' the 50 px box only visually.
        __ctrl.MaxLength = 100

        __ctrl.Width = New System.Web.UI.WebControls.Unit(50.0, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Height = New System.Web.UI.WebControls.Unit(17.0, System.Web.UI.WebControls.UnitType.Pixel)

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 229492, 98, False})
        Return __ctrl

    End Function

#End Region

#Region " Private Function __BuildControl__control1140 "

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1140() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' This fragment closes a div, cell, row and table, so it must stay the last child of
        ' HP_Length. Moving it earlier would leave the inputs after it outside the table markup.
        __ctrl = New System.Web.UI.LiteralControl("
                                        </div>
                                    </td>
                                </tr>
                            </table>
                        ")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 229590, 194, True})
        Return __ctrl

    End Function

#End Region

#Region " Private Function __BuildControlHP_Length "

    ''' <summary>
    ''' This builds a div panel holding three pairs of length and "hide in" inputs separated by
    ''' literal markup. It returns the panel with all thirteen children already attached.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHP_Length() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        ' The HtmlGenericControl is stored in HP_Length so page code can toggle or inspect the
        ' panel after the tree is built.
        Me.HP_Length = __ctrl

        __ctrl.ID = "HP_Length"

        ' The inline style starts the panel with display: none, so it is hidden on the first
        ' render. The inputs inside are still part of the form and still post their values.
        __ctrl.Attributes("style") = "padding-top: 5px; padding-left: 7px; display: none;"

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control1134()

        Dim __parser As System.Web.UI.IParserAccessor

        ' Casting to IParserAccessor lets children be added the way parsed markup would add them.
        ' For this control, that means appending to its Controls collection in call order.
        __parser = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)

        ' The children alternate between literal and text box: LengthValue1, HideIn1,
        ' LengthValue2, HideIn2, LengthValue3 and HideIn3, each preceded by a fragment.
        ' __control1140 closes the panel, for thirteen children in all.
        Dim __ctrl2 As System.Web.UI.WebControls.TextBox
        __ctrl2 = Me.__BuildControlLengthValue1()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control1135()
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.WebControls.TextBox
        __ctrl4 = Me.__BuildControlHideIn1()
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control1136()
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As System.Web.UI.WebControls.TextBox
        __ctrl6 = Me.__BuildControlLengthValue2()
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control1137()
        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As System.Web.UI.WebControls.TextBox
        __ctrl8 = Me.__BuildControlHideIn2()
        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control1138()
        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As System.Web.UI.WebControls.TextBox
        __ctrl10 = Me.__BuildControlLengthValue3()
        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As System.Web.UI.LiteralControl
        __ctrl11 = Me.__BuildControl__control1139()
        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As System.Web.UI.WebControls.TextBox
        __ctrl12 = Me.__BuildControlHideIn3()
        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As System.Web.UI.LiteralControl
        __ctrl13 = Me.__BuildControl__control1140()
        __parser.AddParsedSubObject(__ctrl13)

        ' The panel is registered only after all its children are attached, so the traced object
        ' already holds the complete subtree.
        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 226980, 2810, False})
        Return __ctrl

    End Function

#End Region

#Region " Private Function __BuildControl__control1141 "

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1141() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' This closing div fragment is the last child of the password options tab and closes
        ' markup opened earlier in that tab.
        __ctrl = New System.Web.UI.LiteralControl("
                    </div>

                 ")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 229790, 49, True})
        Return __ctrl

    End Function

#End Region

#Region " Private Function __BuildControlPasswordOptionsPage "

    ''' <summary>
    ''' This builds the password options tab as a RadPageView and fills it with 45 children in a
    ''' fixed order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordOptionsPage() As Telerik.Web.UI.RadPageView

        Dim __ctrl As Telerik.Web.UI.RadPageView

        __ctrl = New Telerik.Web.UI.RadPageView

        ' The tab is stored in PasswordOptionsPage before its children are built, so nested
        ' builders run while the field already points at this view.
        Me.PasswordOptionsPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordOptionsPage"

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control1057()

        Dim __parser As System.Web.UI.IParserAccessor
        ' Children are added through IParserAccessor in the order below. Inserting a setting
        ' therefore means adding both a label literal and its control at the matching position.
        __parser = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)

        ' The image and the literal after it come before the first setting control. From here on,
        ' each setting control follows its own literal label.
        Dim __ctrl2 As System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControlImage7()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control1058()
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.WebControls.RadioButtonList
        __ctrl4 = Me.__BuildControlSyncLinkedPasswordDeleteStatus()
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control1062()
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As System.Web.UI.WebControls.CheckBoxList
        __ctrl6 = Me.__BuildControlEnableCompareScreen()
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control1067()
        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As System.Web.UI.WebControls.RadioButtonList
        __ctrl8 = Me.__BuildControlCompareScreenPasswordVisibility()
        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control1072()
        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As System.Web.UI.WebControls.RadioButtonList
        __ctrl10 = Me.__BuildControlShowEmailPermalinks()
        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As System.Web.UI.LiteralControl
        __ctrl11 = Me.__BuildControl__control1076()
        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As System.Web.UI.WebControls.RadioButtonList
        __ctrl12 = Me.__BuildControlPreventPersonalGenerator()
        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As System.Web.UI.LiteralControl
        __ctrl13 = Me.__BuildControl__control1080()
        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As System.Web.UI.WebControls.RadioButtonList
        __ctrl14 = Me.__BuildControlExpireNowViewAccess()
        __parser.AddParsedSubObject(__ctrl14)

        Dim __ctrl15 As System.Web.UI.LiteralControl
        __ctrl15 = Me.__BuildControl__control1084()
        __parser.AddParsedSubObject(__ctrl15)

        Dim __ctrl16 As System.Web.UI.WebControls.RadioButtonList
        __ctrl16 = Me.__BuildControlCheckManagedSettings()
        __parser.AddParsedSubObject(__ctrl16)

        Dim __ctrl17 As System.Web.UI.LiteralControl
        __ctrl17 = Me.__BuildControl__control1088()
        __parser.AddParsedSubObject(__ctrl17)

        ' DefaultPasswordGenerator, DefaultPasswordGeneratorToolbar and
        ' BadPasswordStrengthIndicator are RadComboBox controls. All the other inputs in this tab
        ' are standard web controls.
        Dim __ctrl18 As Telerik.Web.UI.RadComboBox
        __ctrl18 = Me.__BuildControlDefaultPasswordGenerator()
        __parser.AddParsedSubObject(__ctrl18)

        Dim __ctrl19 As System.Web.UI.LiteralControl
        __ctrl19 = Me.__BuildControl__control1089()
        __parser.AddParsedSubObject(__ctrl19)

        Dim __ctrl20 As System.Web.UI.WebControls.RadioButtonList
        __ctrl20 = Me.__BuildControlPreventGeneratorChange()
        __parser.AddParsedSubObject(__ctrl20)

        Dim __ctrl21 As System.Web.UI.LiteralControl
        __ctrl21 = Me.__BuildControl__control1093()
        __parser.AddParsedSubObject(__ctrl21)

        Dim __ctrl22 As Telerik.Web.UI.RadComboBox
        __ctrl22 = Me.__BuildControlDefaultPasswordGeneratorToolbar()
        __parser.AddParsedSubObject(__ctrl22)

        Dim __ctrl23 As System.Web.UI.LiteralControl
        __ctrl23 = Me.__BuildControl__control1094()
        __parser.AddParsedSubObject(__ctrl23)

        Dim __ctrl24 As Telerik.Web.UI.RadComboBox
        __ctrl24 = Me.__BuildControlBadPasswordStrengthIndicator()
        __parser.AddParsedSubObject(__ctrl24)

        Dim __ctrl25 As System.Web.UI.LiteralControl
        __ctrl25 = Me.__BuildControl__control1102()
        __parser.AddParsedSubObject(__ctrl25)

        ' AutoClearClipboard and PasswordMaskingLength are plain text boxes placed one after the
        ' other, separated only by __control1103.
        Dim __ctrl26 As System.Web.UI.WebControls.TextBox
        __ctrl26 = Me.__BuildControlAutoClearClipboard()
        __parser.AddParsedSubObject(__ctrl26)

        Dim __ctrl27 As System.Web.UI.LiteralControl
        __ctrl27 = Me.__BuildControl__control1103()
        __parser.AddParsedSubObject(__ctrl27)

        Dim __ctrl28 As System.Web.UI.WebControls.TextBox
        __ctrl28 = Me.__BuildControlPasswordMaskingLength()
        __parser.AddParsedSubObject(__ctrl28)

        Dim __ctrl29 As System.Web.UI.LiteralControl
        __ctrl29 = Me.__BuildControl__control1104()
        __parser.AddParsedSubObject(__ctrl29)

        Dim __ctrl30 As System.Web.UI.WebControls.CheckBoxList
        __ctrl30 = Me.__BuildControlHideFieldsRequestAccess()
        __parser.AddParsedSubObject(__ctrl30)

        Dim __ctrl31 As System.Web.UI.LiteralControl
        __ctrl31 = Me.__BuildControl__control1109()
        __parser.AddParsedSubObject(__ctrl31)

        Dim __ctrl32 As System.Web.UI.WebControls.Image
        __ctrl32 = Me.__BuildControlImage5()
        __parser.AddParsedSubObject(__ctrl32)

        Dim __ctrl33 As System.Web.UI.LiteralControl
        __ctrl33 = Me.__BuildControl__control1110()
        __parser.AddParsedSubObject(__ctrl33)

        Dim __ctrl34 As System.Web.UI.WebControls.RadioButtonList
        __ctrl34 = Me.__BuildControlGuestCanCreatePasswords()
        __parser.AddParsedSubObject(__ctrl34)

        Dim __ctrl35 As System.Web.UI.LiteralControl
        __ctrl35 = Me.__BuildControl__control1114()
        __parser.AddParsedSubObject(__ctrl35)

        Dim __ctrl36 As System.Web.UI.WebControls.RadioButtonList
        __ctrl36 = Me.__BuildControlViewCanCreatePasswords()
        __parser.AddParsedSubObject(__ctrl36)

        Dim __ctrl37 As System.Web.UI.LiteralControl
        __ctrl37 = Me.__BuildControl__control1118()
        __parser.AddParsedSubObject(__ctrl37)

        Dim __ctrl38 As System.Web.UI.WebControls.RadioButtonList
        __ctrl38 = Me.__BuildControlHidePasswordsRadioButton()
        __parser.AddParsedSubObject(__ctrl38)

        Dim __ctrl39 As System.Web.UI.LiteralControl
        __ctrl39 = Me.__BuildControl__control1123()
        __parser.AddParsedSubObject(__ctrl39)

        ' The three hidden-capable panels, HP_SetTime, HP_Complexity and HP_Length, come near the
        ' end, each preceded by a literal. __control1141 then closes the markup after the final
        ' panel.
        Dim __ctrl40 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl40 = Me.__BuildControlHP_SetTime()
        __parser.AddParsedSubObject(__ctrl40)

        Dim __ctrl41 As System.Web.UI.LiteralControl
        __ctrl41 = Me.__BuildControl__control1126()
        __parser.AddParsedSubObject(__ctrl41)

        Dim __ctrl42 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl42 = Me.__BuildControlHP_Complexity()
        __parser.AddParsedSubObject(__ctrl42)

        Dim __ctrl43 As System.Web.UI.LiteralControl
        __ctrl43 = Me.__BuildControl__control1133()
        __parser.AddParsedSubObject(__ctrl43)

        Dim __ctrl44 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl44 = Me.__BuildControlHP_Length()
        __parser.AddParsedSubObject(__ctrl44)

        Dim __ctrl45 As System.Web.UI.LiteralControl
        __ctrl45 = Me.__BuildControl__control1141()
        __parser.AddParsedSubObject(__ctrl45)

        ' The tab is registered after all 45 children are attached.
        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 214034, 15827, False})
        Return __ctrl

    End Function

#End Region

#Region " Private Function __BuildControl__control1142 "

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1142() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The boundary markers are emitted as HTML comments, so they reach the browser without
        ' rendering anything visible.
        __ctrl = New System.Web.UI.LiteralControl("
                <!-- End of Password Options Tab -->
                
                 <!-- Beginning of Password Reset Options Tab -->
                ")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 229861, 157, True})
        Return __ctrl

    End Function

#End Region

#Region " Private Function __BuildControl__control1143 "

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1143() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' This fragment holds the introductory text and opens an outer padded div, a fieldset with
        ' its legend and an inner padded div. __control1152 later closes the inner div and the
        ' fieldset, and __control1157 closes the second fieldset and the outer div, which keeps
        ' the tags balanced.
        __ctrl = New System.Web.UI.LiteralControl("
                    <div style=""padding: 10px;"">
                    <br />
                    Please specify appropriate settings for resetting passwords in Active Directory, and also who is allowed to check/uncheck the 'Password Reset' option for Password Lists.
                    <br /><br />

                        <fieldset style=""height: 100%;"">
                            <legend class=""title"">Active Directory Accounts</legend>
                             <div style=""padding: 10px;"">
                            Specify various settings below for updating Active Directory passwords, and Password Reset Tasks.
                            <br /><br />
                            <strong>When resetting passwords for Active Directory accounts, validate the passwords match before allowing a password to be changed:</strong>&nbsp;<br />
                            ")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 230077, 892, True})
        Return __ctrl

    End Function

#End Region

#Region " Private Function __BuildControl__control1145 "

    ''' <summary>
    ''' This builds the "Yes" choice. It posts the string "True" and is preselected.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1145() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"

        ' Selected makes "Yes" the initial choice whenever no loaded or posted value replaces it.
        __ctrl.Selected = True

        __ctrl.Text = "Yes"

        Return __ctrl

    End Function

#End Region

#Region " Private Function __BuildControl__control1146 "

    ''' <summary>
    ''' This builds the "No" choice. It posts the string "False" and is not preselected, so "Yes"
    ''' stays the default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1146() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"

        __ctrl.Text = "No"

        Return __ctrl

    End Function

#End Region

#Region " Private Sub __BuildControl__control1144 "

    ''' <summary>
    ''' Items are added "Yes" first, then "No", so "Yes" is at index 0 and appears leftmost in the
    ''' horizontal list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control1144(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl1 As System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control1145()

        ' The collection is the list's own Items object, passed by reference, so these Add calls
        ' fill the target list directly.
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control1146()

        __ctrl.Add(__ctrl2)

    End Sub

#End Region

#Region " Private Function __BuildControlValidateADPasswordsInSync "

    ''' <summary>
    ''' This builds the Yes/No radio list for ValidateADPasswordsInSync, whose default is "Yes".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlValidateADPasswordsInSync() As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As System.Web.UI.WebControls.RadioButtonList

        __ctrl = New System.Web.UI.WebControls.RadioButtonList

        Me.ValidateADPasswordsInSync = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ValidateADPasswordsInSync"

        ' Horizontal layout puts both choices on one line beside the bold prompt above.
        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal

        ' The items are added after the skin and layout are set. Selection reads through
        ' SelectedValue as "True" or "False".
        __BuildControl__control1144(__ctrl.Items)

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 230969, 322, False})
        Return __ctrl

    End Function

#End Region

#Region " Private Function __BuildControl__control1147 "

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1147() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' This fragment holds the bold prompt placed above the AllowADActions list.
        __ctrl = New System.Web.UI.LiteralControl("

                            <br />

                            <strong>Enable the Password List setting of 'Show Active Directory Actions for Passwords which are enabled for Reset':</strong>&nbsp;<br />
                            ")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 231291, 239, True})
        Return __ctrl

    End Function

#End Region

#Region " Private Function __BuildControl__control1149 "

    ''' <summary>
    ''' This builds the "Yes" item for AllowADActions, with value "True" and preselected, like the
    ''' first Yes/No pair.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1149() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"

        __ctrl.Selected = True

        __ctrl.Text = "Yes"

        Return __ctrl

    End Function

#End Region

#Region " Private Function __BuildControl__control1150 "

    ''' <summary>
    ''' This builds the matching "No" item with value "False".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1150() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"

        __ctrl.Text = "No"

        Return __ctrl

    End Function

#End Region

#Region " Private Sub __BuildControl__control1148 "

    ''' <summary>
    ''' This sub fills AllowADActions with "Yes" then "No", in the same order as the
    ''' ValidateADPasswordsInSync helper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control1148(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl1 As System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control1149()

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control1150()

        __ctrl.Add(__ctrl2)

    End Sub

#End Region

#Region " Private Function __BuildControlAllowADActions "

    ''' <summary>
    ''' This builds a horizontal Yes/No radio list that defaults to "Yes". Reading SelectedValue
    ''' gives "True" unless the user picks "No".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAllowADActions() As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As System.Web.UI.WebControls.RadioButtonList

        __ctrl = New System.Web.UI.WebControls.RadioButtonList

        Me.AllowADActions = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AllowADActions"

        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal

        __BuildControl__control1148(__ctrl.Items)

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 231530, 311, False})
        Return __ctrl

    End Function

#End Region

#Region " Private Function __BuildControl__control1151 "

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1151() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' This fragment holds the prompt for the waiting period. The text box after it takes the
        ' number, and the following fragment adds the unit label.
        __ctrl = New System.Web.UI.LiteralControl("

                            <br />
                                 
                                  <strong>After an Active Directory account password is updated, wait for the following time period before starting any associated Password Reset Tasks (Dependencies):</strong>
                                 <br />
                                 ")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 231841, 359, True})
        Return __ctrl

    End Function

#End Region

#Region " Private Function __BuildControlDelayPasswordResetTasks "

    ''' <summary>
    ''' Nothing in this builder limits the box to digits. It only caps input at 100 characters and
    ''' sets the width, so code that reads it receives arbitrary text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDelayPasswordResetTasks() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox

        Me.DelayPasswordResetTasks = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DelayPasswordResetTasks"

        __ctrl.MaxLength = 100

        ' No Height is set here, so unlike the 50 by 17 px boxes, its height comes from the skin
        ' or the browser default.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Pixel)

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 232200, 101, False})
        Return __ctrl

    End Function

#End Region

#Region " Private Function __BuildControl__control1152 "

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1152() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The leading space in " second(s)" separates the unit label from the box, so entering 30
        ' displays as "30 second(s)". The same fragment closes the first fieldset and opens the
        ' miscellaneous settings fieldset.
        __ctrl = New System.Web.UI.LiteralControl(" second(s)
                                 <br />                               
                            </div>
                        </fieldset>

                    <br />

                         <fieldset style=""height: 100%;"">
                            <legend class=""title"">Miscellaneous Settings</legend>
                             <div style=""padding: 10px;"">
                                 <strong>Select which types of Password Lists are allowed to be configured to perform Password Resets:</strong>
                                <br />
                                ")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 232301, 607, True})
        Return __ctrl

    End Function

#End Region

#Region " Private Function __BuildControl__control1154 "

    ''' <summary>
    ''' This builds the "Shared Password Lists" choice with value "True". It is not preselected, so
    ''' it starts unchecked.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1154() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"

        __ctrl.Text = "Shared Password Lists"

        Return __ctrl

    End Function

#End Region

#Region " Private Function __BuildControl__control1155 "

    ''' <summary>
    ''' This builds the "Private Password Lists" choice with value "False". It also starts
    ''' unchecked.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1155() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"

        __ctrl.Text = "Private Password Lists"

        Return __ctrl

    End Function

#End Region

#Region " Private Sub __BuildControl__control1153 "

    ''' <summary>
    ''' The shared item is added first and the private item second, so their indexes are 0 and 1 in
    ''' APREnabled.Items.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control1153(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl1 As System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control1154()

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control1155()

        __ctrl.Add(__ctrl2)

    End Sub

#End Region

#Region " Private Function __BuildControlAPREnabled "

    ''' <summary>
    ''' This builds a horizontal check box list. Either item, both items or neither can be checked,
    ''' because each item stands for one list type rather than a yes/no pair.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAPREnabled() As System.Web.UI.WebControls.CheckBoxList

        Dim __ctrl As System.Web.UI.WebControls.CheckBoxList

        __ctrl = New System.Web.UI.WebControls.CheckBoxList

        Me.APREnabled = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "APREnabled"

        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal

        ' AutoPostBack submits the form on every check or uncheck, so any SelectedIndexChanged
        ' handler runs on each toggle rather than waiting for a save.
        __ctrl.AutoPostBack = True

        ' The items carry the values "True" and "False". Checking only the private item therefore
        ' yields one selected item whose Value is "False".
        __BuildControl__control1153(__ctrl.Items)

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 232908, 355, False})
        Return __ctrl

    End Function

#End Region

#Region " Private Function __BuildControl__control1156 "

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1156() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' This fragment holds the bold prompt placed above the ODPNETFolder path box.
        __ctrl = New System.Web.UI.LiteralControl("

                                <br />
                                    
                                 <strong>Path to where you have installed the Oracle Data Access Components (ODAC):</strong>
                                 <br />
                                 ")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 233263, 282, True})
        Return __ctrl

    End Function

#End Region

#Region " Private Function __BuildControlODPNETFolder "

    ''' <summary>
    ''' This builds a wide text box for a folder path, stored in ODPNETFolder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlODPNETFolder() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox

        Me.ODPNETFolder = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ODPNETFolder"

        ' A 255-character cap leaves room for long paths and is larger than the 100 used by every
        ' other text box built in this class.
        __ctrl.MaxLength = 255

        ' A 300 px width shows most of a typical path without scrolling inside the box.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(300.0, System.Web.UI.WebControls.UnitType.Pixel)

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 233545, 90, False})
        Return __ctrl

    End Function

#End Region

#Region " Private Function __BuildControl__control1157 "

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1157() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' This fragment closes the inner div and the second fieldset, then the outer padded div
        ' opened by __control1143, which balances the tab's markup.
        __ctrl = New System.Web.UI.LiteralControl("
                                 <br />                               
                            </div>
                        </fieldset>
                          
                            <br />
                    </div>
                ")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 233635, 255, True})
        Return __ctrl

    End Function

#End Region

End Class
End Namespace
