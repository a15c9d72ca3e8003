Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControl__control264 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control264() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "10"
        ctrl.Value = "10"

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67946, 48, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control265 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control265() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "11"
        ctrl.Value = "11"

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68052, 48, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control266 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control266() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "12"
        ctrl.Value = "12"

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68158, 48, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control267 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control267() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "13"
        ctrl.Value = "13"

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68264, 48, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control268 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control268() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "14"
        ctrl.Value = "14"

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68370, 48, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control269 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control269() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "15"
        ctrl.Value = "15"

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68476, 48, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control270 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control270() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "16"
        ctrl.Value = "16"

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68582, 48, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control271 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control271() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "17"
        ctrl.Value = "17"

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68688, 48, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control272 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control272() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "18"
        ctrl.Value = "18"

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68794, 48, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control273 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control273() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "19"
        ctrl.Value = "19"

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68900, 48, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control274 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control274() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "20"
        ctrl.Value = "20"

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69006, 48, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control275 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control275() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "21"
        ctrl.Value = "21"

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69112, 48, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control276 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control276() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "22"
        ctrl.Value = "22"

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69218, 48, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control277 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control277() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "23"
        ctrl.Value = "23"

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69324, 48, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control253 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control253(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __item0 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control254()

        __ctrl.Add(__item0)

        Dim __item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control255()

        __ctrl.Add(__item1)

        Dim __item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control256()

        __ctrl.Add(__item2)

        Dim __item3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control257()

        __ctrl.Add(__item3)

        Dim __item4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control258()

        __ctrl.Add(__item4)

        Dim __item5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control259()

        __ctrl.Add(__item5)

        Dim __item6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control260()

        __ctrl.Add(__item6)

        Dim __item7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control261()

        __ctrl.Add(__item7)

        Dim __item8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control262()

        __ctrl.Add(__item8)

        Dim __item9 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control263()

        __ctrl.Add(__item9)

        Dim __item10 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control264()

        __ctrl.Add(__item10)

        Dim __item11 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control265()

        __ctrl.Add(__item11)

        Dim __item12 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control266()

        __ctrl.Add(__item12)

        Dim __item13 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control267()

        __ctrl.Add(__item13)

        Dim __item14 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control268()

        __ctrl.Add(__item14)

        Dim __item15 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control269()

        __ctrl.Add(__item15)

        Dim __item16 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control270()

        __ctrl.Add(__item16)

        Dim __item17 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control271()

        __ctrl.Add(__item17)

        Dim __item18 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control272()

        __ctrl.Add(__item18)

        Dim __item19 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control273()

        __ctrl.Add(__item19)

        Dim __item20 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control274()

        __ctrl.Add(__item20)

        Dim __item21 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control275()

        __ctrl.Add(__item21)

        Dim __item22 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control276()

        __ctrl.Add(__item22)

        Dim __item23 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control277()

        __ctrl.Add(__item23)

    End Sub

    '''<summary>
    '''__BuildControlArchive_HourRadComboBox builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlArchive_HourRadComboBox() As Global.Telerik.Web.UI.RadComboBox

        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.Archive_HourRadComboBox = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Archive_HourRadComboBox"
        ctrl.Skin = "Metro"
        ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(280, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.DropDownCssClass = "multipleRowsColumns"
        ctrl.Width = New System.Web.UI.WebControls.Unit(45, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control253(ctrl.Items)

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 66615, 2891, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control278 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control278() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                &nbsp;Hour" & vbCrLf & "                                            ")

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69506, 106, True})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control280 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control280() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "00"
        ctrl.Value = "00"

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69877, 48, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control281 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control281() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "05"
        ctrl.Value = "05"

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69979, 48, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control282 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control282() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "10"
        ctrl.Value = "10"

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70081, 48, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control283 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control283() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "15"
        ctrl.Value = "15"

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70183, 48, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control284 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control284() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "20"
        ctrl.Value = "20"

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70285, 48, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control285 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control285() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "25"
        ctrl.Value = "25"

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70387, 48, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control286 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control286() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "30"
        ctrl.Value = "30"

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70489, 48, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control287 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control287() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "35"
        ctrl.Value = "35"

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70591, 48, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control288 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control288() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "40"
        ctrl.Value = "40"

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70693, 48, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control289 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control289() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "45"
        ctrl.Value = "45"

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70795, 48, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control290 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control290() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "50"
        ctrl.Value = "50"

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70897, 48, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control291 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control291() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "55"
        ctrl.Value = "55"

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70999, 48, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control279 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control279(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __item0 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control280()

        __ctrl.Add(__item0)

        Dim __item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control281()

        __ctrl.Add(__item1)

        Dim __item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control282()

        __ctrl.Add(__item2)

        Dim __item3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control283()

        __ctrl.Add(__item3)

        Dim __item4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control284()

        __ctrl.Add(__item4)

        Dim __item5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control285()

        __ctrl.Add(__item5)

        Dim __item6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control286()

        __ctrl.Add(__item6)

        Dim __item7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control287()

        __ctrl.Add(__item7)

        Dim __item8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control288()

        __ctrl.Add(__item8)

        Dim __item9 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control289()

        __ctrl.Add(__item9)

        Dim __item10 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control290()

        __ctrl.Add(__item10)

        Dim __item11 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control291()

        __ctrl.Add(__item11)

    End Sub

    '''<summary>
    '''__BuildControlArchive_MinuteRadComboBox builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlArchive_MinuteRadComboBox() As Global.Telerik.Web.UI.RadComboBox

        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.Archive_MinuteRadComboBox = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Archive_MinuteRadComboBox"
        ctrl.Skin = "Metro"
        ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(280, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.DropDownCssClass = "multipleRowsColumns"
        ctrl.Width = New System.Web.UI.WebControls.Unit(45, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control279(ctrl.Items)

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69612, 1561, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control292 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control292() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                    &nbsp;Minute" & vbCrLf &
            "                                                </td>" & vbCrLf &
            "                                            </tr>" & vbCrLf &
            "                                        </table>" & vbCrLf &
            vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                            </table>" & vbCrLf &
            "                                 </div>" & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "                        " & vbCrLf &
            "                    <br />" & vbCrLf &
            vbCrLf &
            "                    </div>" & vbCrLf &
            "                ")

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 71173, 524, True})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControlRadPageView1 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadPageView1() As Global.Telerik.Web.UI.RadPageView

        Dim ctrl As Global.Telerik.Web.UI.RadPageView

        ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.RadPageView1 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadPageView1"

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl

        __ctrl1 = Me.__BuildControl__control247()

        Dim __parser As System.Web.UI.IParserAccessor

        __parser = ctrl

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.TextBox

        __ctrl2 = Me.__BuildControlAuditArchiveActiveRows()

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl

        __ctrl3 = Me.__BuildControl__control248()

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl4 = Me.__BuildControlAuditArchiveAPI()

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl

        __ctrl5 = Me.__BuildControl__control252()

        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBox

        __ctrl6 = Me.__BuildControlArchive_HourRadComboBox()

        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl

        __ctrl7 = Me.__BuildControl__control278()

        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBox

        __ctrl8 = Me.__BuildControlArchive_MinuteRadComboBox()

        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As Global.System.Web.UI.LiteralControl

        __ctrl9 = Me.__BuildControl__control292()

        __parser.AddParsedSubObject(__ctrl9)

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 64411, 7308, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control293 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control293() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                <!-- End of Auditing Data Tab -->" & vbCrLf &
            vbCrLf &
            "                <!-- Beginning of Authentication Options Tab -->" & vbCrLf &
            "                ")

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 71719, 137, True})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control294 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control294() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                    <div style=""padding: 10px;"">" & vbCrLf &
            "                    <br />" & vbCrLf &
            "                    The default authentication option in Passwordstate is 'Passthrough AD Authentication'. This authentication option automatically passes your domain credentials from the browser to the Passwordstate web site, and does not require any input from the user." & vbCrLf &
            "                    <br /><br />" & vbCrLf &
            "                    " & vbCrLf &
            "                    <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf &
            "                        <tr>" & vbCrLf &
            "                            <td style=""vertical-align: top;"">" & vbCrLf &
            "                                 <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf &
            "                                <legend class=""title"">Web Authentication Options</legend>" & vbCrLf &
            "                                    <div style=""padding: 10px;"">" & vbCrLf &
            vbCrLf &
            "                                        <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf &
            "                                        <tr>" & vbCrLf &
            "                                            <td valign=""top"">" & vbCrLf &
            "                                                Please specify which 'System Wide' Authentication method will apply to users who do not have any options selected as per of their 'Preferences' or via a 'User Account Policies'." & vbCrLf &
            "                                                <br /><br />" & vbCrLf &
            vbCrLf &
            "                                                <strong>Choose Authentication Option:</strong>&nbsp;<br />" & vbCrLf &
            "                                                ")

        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 71916, 1464, True})
        Return ctrl

    End Function

End Class

End Namespace
