Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.Caching
Imports System.Web.Security
Imports System.Web.SessionState
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <DebuggerNonUserCode()>
    Private Function __BuildControlRestrictUserSearchToCommonGroups() As RadioButtonList
        Dim result As RadioButtonList
        Dim builtControl As RadioButtonList = New RadioButtonList()
        RestrictUserSearchToCommonGroups = builtControl
        builtControl.ApplyStyleSheetSkin(Me)
        builtControl.ID = "RestrictUserSearchToCommonGroups"
        builtControl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control1008(builtControl.Items)
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = builtControl
        traceData(1) = Nothing
        traceData(2) = 205376
        traceData(3) = 317
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = builtControl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1011() As LiteralControl
        Dim result As LiteralControl
        Dim builtControl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                                                                      " & vbCrLf & "                        <strong>When a new User Account is added to Passwordstate, automatically create a Private Password List for the user:</strong><br />" & vbCrLf & "                        <table style=""border: 0px; padding: 0px;"">" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""vertical-align: top;"">" & vbCrLf & "                                     ")
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = builtControl
        traceData(1) = Nothing
        traceData(2) = 205693
        traceData(3) = 478
        traceData(4) = True
        currentPage.__PageInspector_SetTraceData(traceData)
        result = builtControl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1013() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1014() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1012(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control1013()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control1014()
        __ctrl.Add(secondItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlAddPrivatePasswordList() As RadioButtonList
        Dim result As RadioButtonList
        Dim builtControl As RadioButtonList = New RadioButtonList()
        AddPrivatePasswordList = builtControl
        builtControl.ApplyStyleSheetSkin(Me)
        builtControl.ID = "AddPrivatePasswordList"
        builtControl.RepeatDirection = RepeatDirection.Horizontal
        DirectCast(builtControl, IAttributeAccessor).SetAttribute("style", "float: left;")
        __BuildControl__control1012(builtControl.Items)
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = builtControl
        traceData(1) = Nothing
        traceData(2) = 206171
        traceData(3) = 364
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = builtControl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1015() As LiteralControl
        Dim result As LiteralControl
        Dim builtControl As LiteralControl = New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""vertical-align: top; width: 15px;"">&nbsp;&nbsp;&nbsp;</td>" & vbCrLf & "                                <td style=""vertical-align: middle;"">" & vbCrLf & "                                    And name the Private Password List:" & vbCrLf & "                                    ")
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = builtControl
        traceData(1) = Nothing
        traceData(2) = 206535
        traceData(3) = 323
        traceData(4) = True
        currentPage.__PageInspector_SetTraceData(traceData)
        result = builtControl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPrivatePasswordListTitle() As TextBox
        Dim result As TextBox
        Dim builtControl As TextBox = New TextBox()
        PrivatePasswordListTitle = builtControl
        builtControl.ApplyStyleSheetSkin(Me)
        builtControl.ID = "PrivatePasswordListTitle"
        builtControl.MaxLength = 50
        Dim sizedBox As TextBox = builtControl
        Dim boxWidth As Unit = New Unit(330.0R, UnitType.Pixel)
        sizedBox.Width = boxWidth
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = builtControl
        traceData(1) = Nothing
        traceData(2) = 206858
        traceData(3) = 101
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = builtControl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1016() As LiteralControl
        Dim result As LiteralControl
        Dim builtControl As LiteralControl = New LiteralControl(" Variables [FirstName] and [Surname] can be used" & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                  " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When a new User Account is added to Passwordstate, automatically create a Shared Password List for the user:</strong><br />" & vbCrLf & "                        <table style=""border: 0px; padding: 0px;"">" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""vertical-align: top;"">" & vbCrLf & "                                     ")
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = builtControl
        traceData(1) = Nothing
        traceData(2) = 206959
        traceData(3) = 581
        traceData(4) = True
        currentPage.__PageInspector_SetTraceData(traceData)
        result = builtControl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1018() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1019() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1017(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control1018()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control1019()
        __ctrl.Add(secondItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlAddSharedPasswordList() As RadioButtonList
        Dim result As RadioButtonList
        Dim builtControl As RadioButtonList = New RadioButtonList()
        AddSharedPasswordList = builtControl
        builtControl.ApplyStyleSheetSkin(Me)
        builtControl.ID = "AddSharedPasswordList"
        builtControl.RepeatDirection = RepeatDirection.Horizontal
        DirectCast(builtControl, IAttributeAccessor).SetAttribute("style", "float: left;")
        __BuildControl__control1017(builtControl.Items)
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = builtControl
        traceData(1) = Nothing
        traceData(2) = 207540
        traceData(3) = 363
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = builtControl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1020() As LiteralControl
        Dim result As LiteralControl
        Dim builtControl As LiteralControl = New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""vertical-align: top; width: 15px;"">&nbsp;&nbsp;&nbsp;</td>" & vbCrLf & "                                <td style=""vertical-align: middle;"">" & vbCrLf & "                                    And name the Shared Password List:" & vbCrLf & "                                    ")
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = builtControl
        traceData(1) = Nothing
        traceData(2) = 207903
        traceData(3) = 322
        traceData(4) = True
        currentPage.__PageInspector_SetTraceData(traceData)
        result = builtControl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSharedPasswordListTitle() As TextBox
        Dim result As TextBox
        Dim builtControl As TextBox = New TextBox()
        SharedPasswordListTitle = builtControl
        builtControl.ApplyStyleSheetSkin(Me)
        builtControl.ID = "SharedPasswordListTitle"
        builtControl.MaxLength = 50
        Dim sizedBox As TextBox = builtControl
        Dim boxWidth As Unit = New Unit(330.0R, UnitType.Pixel)
        sizedBox.Width = boxWidth
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = builtControl
        traceData(1) = Nothing
        traceData(2) = 208225
        traceData(3) = 100
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = builtControl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1021() As LiteralControl
        Dim result As LiteralControl
        Dim builtControl As LiteralControl = New LiteralControl(" Variables [FirstName] and [Surname] can be used" & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                  " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Show the Account Types label next to the Image within each of the Password Grids:</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = builtControl
        traceData(1) = Nothing
        traceData(2) = 208325
        traceData(3) = 398
        traceData(4) = True
        currentPage.__PageInspector_SetTraceData(traceData)
        result = builtControl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1023() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1024() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1022(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control1023()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control1024()
        __ctrl.Add(secondItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlShowAccountTypeLabel() As RadioButtonList
        Dim result As RadioButtonList
        Dim builtControl As RadioButtonList = New RadioButtonList()
        ShowAccountTypeLabel = builtControl
        builtControl.ApplyStyleSheetSkin(Me)
        builtControl.ID = "ShowAccountTypeLabel"
        builtControl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control1022(builtControl.Items)
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = builtControl
        traceData(1) = Nothing
        traceData(2) = 208723
        traceData(3) = 305
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = builtControl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1025() As LiteralControl
        Dim result As LiteralControl
        Dim builtControl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Hide the 'Password Last Updated' column on each of the Password Grids:</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = builtControl
        traceData(1) = Nothing
        traceData(2) = 209028
        traceData(3) = 213
        traceData(4) = True
        currentPage.__PageInspector_SetTraceData(traceData)
        result = builtControl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1027() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1028() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Text = "No"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1026(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control1027()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control1028()
        __ctrl.Add(secondItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlHideLastUpdatedColumn() As RadioButtonList
        Dim result As RadioButtonList
        Dim builtControl As RadioButtonList = New RadioButtonList()
        HideLastUpdatedColumn = builtControl
        builtControl.ApplyStyleSheetSkin(Me)
        builtControl.ID = "HideLastUpdatedColumn"
        builtControl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control1026(builtControl.Items)
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = builtControl
        traceData(1) = Nothing
        traceData(2) = 209241
        traceData(3) = 290
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = builtControl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1029() As LiteralControl
        Dim result As LiteralControl
        Dim builtControl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When a new Shared Password List is created, apply the following permission to the user who created the list:</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = builtControl
        traceData(1) = Nothing
        traceData(2) = 209531
        traceData(3) = 251
        traceData(4) = True
        currentPage.__PageInspector_SetTraceData(traceData)
        result = builtControl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1031() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "A"
        item.Selected = True
        item.Text = "List Administrator"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1032() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "M"
        item.Text = "Modify"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1033() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "V"
        item.Text = "View"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1030(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control1031()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control1032()
        __ctrl.Add(secondItem)
        Dim thirdItem As ListItem = __BuildControl__control1033()
        __ctrl.Add(thirdItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlNewPasswordListPermissions() As RadioButtonList
        Dim result As RadioButtonList
        Dim builtControl As RadioButtonList = New RadioButtonList()
        NewPasswordListPermissions = builtControl
        builtControl.ApplyStyleSheetSkin(Me)
        builtControl.ID = "NewPasswordListPermissions"
        builtControl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control1030(builtControl.Items)
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = builtControl
        traceData(1) = Nothing
        traceData(2) = 209782
        traceData(3) = 396
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = builtControl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1034() As LiteralControl
        Dim result As LiteralControl
        Dim builtControl As LiteralControl = New LiteralControl(vbCrLf & "                                                " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow users to nest Password Lists and Folders beneath other Password Lists:</strong> (generally this is not recommended, as it can cause confusion between Folders and Password Lists, and it will prevent you from using the 'Load On Demand' feature for the Passwords Navigation Tree)" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = builtControl
        traceData(1) = Nothing
        traceData(2) = 210178
        traceData(3) = 464
        traceData(4) = True
        currentPage.__PageInspector_SetTraceData(traceData)
        result = builtControl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1036() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1037() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Text = "No"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1035(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control1036()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control1037()
        __ctrl.Add(secondItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlNestedPasswordLists() As RadioButtonList
        Dim result As RadioButtonList
        Dim builtControl As RadioButtonList = New RadioButtonList()
        NestedPasswordLists = builtControl
        builtControl.ApplyStyleSheetSkin(Me)
        builtControl.ID = "NestedPasswordLists"
        builtControl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control1035(builtControl.Items)
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = builtControl
        traceData(1) = Nothing
        traceData(2) = 210642
        traceData(3) = 288
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = builtControl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1038() As LiteralControl
        Dim result As LiteralControl
        Dim builtControl As LiteralControl = New LiteralControl(vbCrLf & "                        " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                         <strong>Allow permissions to be applied multiple times for a user/security group to the same Password or Password List:</strong><br />" & vbCrLf & "                        ")
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = builtControl
        traceData(1) = Nothing
        traceData(2) = 210930
        traceData(3) = 253
        traceData(4) = True
        currentPage.__PageInspector_SetTraceData(traceData)
        result = builtControl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1040() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1041() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Text = "No"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1039(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control1040()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control1041()
        __ctrl.Add(secondItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlAllowMultiplePermissions() As RadioButtonList
        Dim result As RadioButtonList
        Dim builtControl As RadioButtonList = New RadioButtonList()
        AllowMultiplePermissions = builtControl
        builtControl.ApplyStyleSheetSkin(Me)
        builtControl.ID = "AllowMultiplePermissions"
        builtControl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control1039(builtControl.Items)
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = builtControl
        traceData(1) = Nothing
        traceData(2) = 211183
        traceData(3) = 293
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = builtControl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1042() As LiteralControl
        Dim result As LiteralControl
        Dim builtControl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />    " & vbCrLf & vbCrLf & "                        <strong>Allow users to view Password List and Folder permissions when they are not Administrators of the Password List:</strong><br />" & vbCrLf & "                        ")
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = builtControl
        traceData(1) = Nothing
        traceData(2) = 211476
        traceData(3) = 232
        traceData(4) = True
        currentPage.__PageInspector_SetTraceData(traceData)
        result = builtControl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1044() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1045() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Text = "No"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1043(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control1044()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control1045()
        __ctrl.Add(secondItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlAllowViewPasswordListPermissions() As RadioButtonList
        Dim result As RadioButtonList
        Dim builtControl As RadioButtonList = New RadioButtonList()
        AllowViewPasswordListPermissions = builtControl
        builtControl.ApplyStyleSheetSkin(Me)
        builtControl.ID = "AllowViewPasswordListPermissions"
        builtControl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control1043(builtControl.Items)
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = builtControl
        traceData(1) = Nothing
        traceData(2) = 211708
        traceData(3) = 301
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = builtControl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1046() As LiteralControl
        Dim result As LiteralControl
        Dim builtControl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />                                                " & vbCrLf & vbCrLf & "                        <strong>When new Shared Password Lists are created, grant Security Administrators with the selected role below admin rights to the Password List:</strong>&nbsp;" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = builtControl
        traceData(1) = Nothing
        traceData(2) = 212009
        traceData(3) = 334
        traceData(4) = True
        currentPage.__PageInspector_SetTraceData(traceData)
        result = builtControl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1048() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim comboItem As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        comboItem.ApplyStyleSheetSkin(Me)
        comboItem.Text = "Do Not Provide Admin Access"
        comboItem.ImageUrl = "~/images/black-thumbs-down-16.png"
        comboItem.Value = "0"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = comboItem
        traceData(1) = Nothing
        traceData(2) = 212521
        traceData(3) = 117
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = comboItem
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1049() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim comboItem As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        comboItem.ApplyStyleSheetSkin(Me)
        comboItem.Text = "All Security Administrators"
        comboItem.ImageUrl = "~/images/black-thumbs-up-16.png"
        comboItem.Value = "1"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = comboItem
        traceData(1) = Nothing
        traceData(2) = 212668
        traceData(3) = 115
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = comboItem
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1050() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim comboItem As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        comboItem.ApplyStyleSheetSkin(Me)
        comboItem.Text = "Password Lists"
        comboItem.ImageUrl = "~/images/black-password-lists-16.png"
        comboItem.Value = "PL"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = comboItem
        traceData(1) = Nothing
        traceData(2) = 212813
        traceData(3) = 108
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = comboItem
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1047(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim firstItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control1048()
        __ctrl.Add(firstItem)
        Dim secondItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control1049()
        __ctrl.Add(secondItem)
        Dim thirdItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control1050()
        __ctrl.Add(thirdItem)
    End Sub

End Class
End Namespace
