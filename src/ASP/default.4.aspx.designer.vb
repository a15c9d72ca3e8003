Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control111() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "14"
        __ctrl.Value = "14"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38490, 48, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control112() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "15"
        __ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38596, 48, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control113() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "16"
        __ctrl.Value = "16"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38702, 48, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control114() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "17"
        __ctrl.Value = "17"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38808, 48, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control115() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "18"
        __ctrl.Value = "18"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38914, 48, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control116() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "19"
        __ctrl.Value = "19"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 39020, 48, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control117() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "20"
        __ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 39126, 48, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control118() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "21"
        __ctrl.Value = "21"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 39232, 48, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control119() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "22"
        __ctrl.Value = "22"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 39338, 48, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control120() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "23"
        __ctrl.Value = "23"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 39444, 48, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control96(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control97
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control98
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control99
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control100
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control101
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control102
        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control103
        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control104
        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control105
        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control106
        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control107
        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control108
        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control109
        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control110
        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control111
        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control112
        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control113
        __ctrl.Add(__ctrl17)

        Dim __ctrl18 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control114
        __ctrl.Add(__ctrl18)

        Dim __ctrl19 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control115
        __ctrl.Add(__ctrl19)

        Dim __ctrl20 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control116
        __ctrl.Add(__ctrl20)

        Dim __ctrl21 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control117
        __ctrl.Add(__ctrl21)

        Dim __ctrl22 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control118
        __ctrl.Add(__ctrl22)

        Dim __ctrl23 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control119
        __ctrl.Add(__ctrl23)

        Dim __ctrl24 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control120
        __ctrl.Add(__ctrl24)


    End Sub

    '''<summary>
    '''Control __BuildControlAD_HourRadComboBox.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAD_HourRadComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim control As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.AD_HourRadComboBox = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "AD_HourRadComboBox"
        __ctrl.Skin = "Metro"
        __ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(280, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownCssClass = "multipleRowsColumns"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(45, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control96(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36740, 2886, False)

        control = __ctrl
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control121() As Global.System.Web.UI.LiteralControl

        Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                &nbsp;Hour" & vbCrLf & "                                            ")

        Me.__PageInspector_SetTraceData(control, Nothing, 39626, 106, True)

        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control123() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "00"
        __ctrl.Value = "00"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 39992, 48, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control124() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "05"
        __ctrl.Value = "05"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 40094, 48, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control125() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "10"
        __ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 40196, 48, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control126() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "15"
        __ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 40298, 48, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control127() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "20"
        __ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 40400, 48, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control128() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "25"
        __ctrl.Value = "25"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 40502, 48, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control129() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "30"
        __ctrl.Value = "30"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 40604, 48, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control130() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "35"
        __ctrl.Value = "35"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 40706, 48, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control131() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "40"
        __ctrl.Value = "40"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 40808, 48, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control132() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "45"
        __ctrl.Value = "45"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 40910, 48, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control133() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "50"
        __ctrl.Value = "50"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 41012, 48, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control134() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "55"
        __ctrl.Value = "55"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 41114, 48, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control122(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control123
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control124
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control125
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control126
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control127
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control128
        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control129
        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control130
        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control131
        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control132
        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control133
        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control134
        __ctrl.Add(__ctrl12)


    End Sub


    '''<summary>
    '''Control __BuildControlAD_MinuteRadComboBox.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAD_MinuteRadComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim control As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.AD_MinuteRadComboBox = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "AD_MinuteRadComboBox"
        __ctrl.Skin = "Metro"
        __ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(280, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownCssClass = "multipleRowsColumns"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(45, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control122(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 39732, 1556, False)

        control = __ctrl
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control135() As Global.System.Web.UI.LiteralControl

        Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                    &nbsp;Minute" & vbCrLf &
            "                                                </td>" & vbCrLf &
            "                                            </tr>" & vbCrLf &
            "                                            <tr>" & vbCrLf &
            "                                                <td style=""vertical-align: top;"">Or on a schedule every:</td>" & vbCrLf &
            "                                                <td style=""vertical-align: top;"">&nbsp;</td>" & vbCrLf &
            "                                                <td style=""vertical-align: top;"">" & vbCrLf &
            "                                                    ")

        Me.__PageInspector_SetTraceData(control, Nothing, 41288, 564, True)

        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control137() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Once a day only"
        __ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 42098, 60, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control138() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "5 Minutes"
        __ctrl.Value = "5"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 42220, 54, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control139() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "10 Minutes"
        __ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 42336, 56, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control140() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "15 Minutes"
        __ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 42454, 56, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control141() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "20 Minutes"
        __ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 42572, 56, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control142() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "25 Minutes"
        __ctrl.Value = "25"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 42690, 56, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control143() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "30 Minutes"
        __ctrl.Value = "30"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 42808, 56, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control144() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "35 Minutes"
        __ctrl.Value = "35"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 42926, 56, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control145() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "40 Minutes"
        __ctrl.Value = "40"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 43044, 56, False)
        Dim control As Global.Telerik.Web.UI.RadComboBoxItem = __ctrl

        Return control

    End Function

End Class
End Namespace
