Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControlMainPanel builds the control MainPanel.
    '''</summary>
    '''<remarks>
    '''This method was auto-generated.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As Telerik.Web.UI.RadAjaxPanel

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Telerik.Web.UI.RadAjaxPanel

        Me.MainPanel = __ctrl

        Me.MainPanel.ApplyStyleSheetSkin(Me)

        Me.MainPanel.ID = "MainPanel"

        With __ctrl

            .Width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            .Height = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            .CssClass = "mainPanel"

            Dim __ctrl1 As System.Web.UI.LiteralControl
            __ctrl1 = Me.__BuildControl__control48
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl1)

            Dim __ctrl2 As System.Web.UI.WebControls.Image
            __ctrl2 = Me.__BuildControlImage2
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl2)

            Dim __ctrl3 As System.Web.UI.LiteralControl
            __ctrl3 = Me.__BuildControl__control49
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl3)

            Dim __ctrl4 As Telerik.Web.UI.RadTabStrip
            __ctrl4 = Me.__BuildControlRadTabStrip1
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl4)

            Dim __ctrl5 As System.Web.UI.LiteralControl
            __ctrl5 = Me.__BuildControl__control71
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl5)

            Dim __ctrl6 As Telerik.Web.UI.RadMultiPage
            __ctrl6 = Me.__BuildControlRadMultiPage1
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl6)

            Dim __ctrl7 As System.Web.UI.LiteralControl
            __ctrl7 = Me.__BuildControl__control1236
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl7)

            Dim __ctrl8 As System.Web.UI.WebControls.LinkButton
            __ctrl8 = Me.__BuildControlSaveButton
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl8)

            Dim __ctrl9 As System.Web.UI.LiteralControl
            __ctrl9 = Me.__BuildControl__control1238
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl9)

            Dim __ctrl10 As System.Web.UI.WebControls.LinkButton
            __ctrl10 = Me.__BuildControlSaveCloseButton
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl10)

            Dim __ctrl11 As System.Web.UI.LiteralControl
            __ctrl11 = Me.__BuildControl__control1240
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl11)

            Dim __ctrl12 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl12 = Me.__BuildControlRequiredFieldValidator3
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl12)

            Dim __ctrl13 As System.Web.UI.LiteralControl
            __ctrl13 = Me.__BuildControl__control1241
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl13)

            Dim __ctrl14 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl14 = Me.__BuildControlRequiredFieldValidator1
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl14)

            Dim __ctrl15 As System.Web.UI.LiteralControl
            __ctrl15 = Me.__BuildControl__control1242
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl15)

            Dim __ctrl16 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl16 = Me.__BuildControlRequiredFieldValidator6
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl16)

            Dim __ctrl17 As System.Web.UI.LiteralControl
            __ctrl17 = Me.__BuildControl__control1243
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl17)

            Dim __ctrl18 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl18 = Me.__BuildControlRequiredFieldValidator7
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl18)

            Dim __ctrl19 As System.Web.UI.LiteralControl
            __ctrl19 = Me.__BuildControl__control1244
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl19)

            Dim __ctrl20 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl20 = Me.__BuildControlRequiredFieldValidator8
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl20)

            Dim __ctrl21 As System.Web.UI.LiteralControl
            __ctrl21 = Me.__BuildControl__control1245
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl21)

            Dim __ctrl22 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl22 = Me.__BuildControlRequiredFieldValidator9
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl22)

            Dim __ctrl23 As System.Web.UI.LiteralControl
            __ctrl23 = Me.__BuildControl__control1246
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl23)

            Dim __ctrl24 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl24 = Me.__BuildControlRequiredFieldValidator10
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl24)

            Dim __ctrl25 As System.Web.UI.LiteralControl
            __ctrl25 = Me.__BuildControl__control1247
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl25)

            Dim __ctrl26 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl26 = Me.__BuildControlRequiredFieldValidator11
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl26)

            Dim __ctrl27 As System.Web.UI.LiteralControl
            __ctrl27 = Me.__BuildControl__control1248
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl27)

            Dim __ctrl28 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl28 = Me.__BuildControlRequiredFieldValidator12
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl28)

            Dim __ctrl29 As System.Web.UI.LiteralControl
            __ctrl29 = Me.__BuildControl__control1249
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl29)

            Dim __ctrl30 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl30 = Me.__BuildControlRequiredFieldValidator20
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl30)

            Dim __ctrl31 As System.Web.UI.LiteralControl
            __ctrl31 = Me.__BuildControl__control1250
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl31)

            Dim __ctrl32 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl32 = Me.__BuildControlRequiredFieldValidator13
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl32)

            Dim __ctrl33 As System.Web.UI.LiteralControl
            __ctrl33 = Me.__BuildControl__control1251
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl33)

            Dim __ctrl34 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl34 = Me.__BuildControlRequiredFieldValidator14
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl34)

            Dim __ctrl35 As System.Web.UI.LiteralControl
            __ctrl35 = Me.__BuildControl__control1252
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl35)

            Dim __ctrl36 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl36 = Me.__BuildControlRequiredFieldValidator15
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl36)

            Dim __ctrl37 As System.Web.UI.LiteralControl
            __ctrl37 = Me.__BuildControl__control1253
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl37)

            Dim __ctrl38 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl38 = Me.__BuildControlRequiredFieldValidator16
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl38)

            Dim __ctrl39 As System.Web.UI.LiteralControl
            __ctrl39 = Me.__BuildControl__control1254
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl39)

            Dim __ctrl40 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl40 = Me.__BuildControlRequiredFieldValidator17
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl40)

            Dim __ctrl41 As System.Web.UI.LiteralControl
            __ctrl41 = Me.__BuildControl__control1255
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl41)

            Dim __ctrl42 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl42 = Me.__BuildControlRequiredFieldValidator18
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl42)

            Dim __ctrl43 As System.Web.UI.LiteralControl
            __ctrl43 = Me.__BuildControl__control1256
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl43)

            Dim __ctrl44 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl44 = Me.__BuildControlRequiredFieldValidator19
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl44)

            Dim __ctrl45 As System.Web.UI.LiteralControl
            __ctrl45 = Me.__BuildControl__control1257
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl45)

            Dim __ctrl46 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl46 = Me.__BuildControlRegularExpressionValidator1
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl46)

            Dim __ctrl47 As System.Web.UI.LiteralControl
            __ctrl47 = Me.__BuildControl__control1258
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl47)

            Dim __ctrl48 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl48 = Me.__BuildControlRegularExpressionValidator2
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl48)

            Dim __ctrl49 As System.Web.UI.LiteralControl
            __ctrl49 = Me.__BuildControl__control1259
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl49)

            Dim __ctrl50 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl50 = Me.__BuildControlRegularExpressionValidator3
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl50)

            Dim __ctrl51 As System.Web.UI.LiteralControl
            __ctrl51 = Me.__BuildControl__control1260
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl51)

            Dim __ctrl52 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl52 = Me.__BuildControlRegularExpressionValidator4
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl52)

            Dim __ctrl53 As System.Web.UI.LiteralControl
            __ctrl53 = Me.__BuildControl__control1261
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl53)

            Dim __ctrl54 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl54 = Me.__BuildControlRegularExpressionValidator5
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl54)

            Dim __ctrl55 As System.Web.UI.LiteralControl
            __ctrl55 = Me.__BuildControl__control1262
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl55)

            Dim __ctrl56 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl56 = Me.__BuildControlRegularExpressionValidator6
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl56)

            Dim __ctrl57 As System.Web.UI.LiteralControl
            __ctrl57 = Me.__BuildControl__control1263
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl57)

            Dim __ctrl58 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl58 = Me.__BuildControlRegularExpressionValidator7
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl58)

            Dim __ctrl59 As System.Web.UI.LiteralControl
            __ctrl59 = Me.__BuildControl__control1264
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl59)

            Dim __ctrl60 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl60 = Me.__BuildControlRegularExpressionValidator8
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl60)

            Dim __ctrl61 As System.Web.UI.LiteralControl
            __ctrl61 = Me.__BuildControl__control1265
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl61)

            Dim __ctrl62 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl62 = Me.__BuildControlRegularExpressionValidator9
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl62)

            Dim __ctrl63 As System.Web.UI.LiteralControl
            __ctrl63 = Me.__BuildControl__control1266
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl63)

            Dim __ctrl64 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl64 = Me.__BuildControlRegularExpressionValidator10
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl64)

            Dim __ctrl65 As System.Web.UI.LiteralControl
            __ctrl65 = Me.__BuildControl__control1267
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl65)

            Dim __ctrl66 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl66 = Me.__BuildControlRegularExpressionValidator18
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl66)

            Dim __ctrl67 As System.Web.UI.LiteralControl
            __ctrl67 = Me.__BuildControl__control1268
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl67)

            Dim __ctrl68 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl68 = Me.__BuildControlRegularExpressionValidator11
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl68)

            Dim __ctrl69 As System.Web.UI.LiteralControl
            __ctrl69 = Me.__BuildControl__control1269
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl69)

            Dim __ctrl70 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl70 = Me.__BuildControlRegularExpressionValidator12
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl70)

            Dim __ctrl71 As System.Web.UI.LiteralControl
            __ctrl71 = Me.__BuildControl__control1270
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl71)

            Dim __ctrl72 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl72 = Me.__BuildControlRegularExpressionValidator13
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl72)

            Dim __ctrl73 As System.Web.UI.LiteralControl
            __ctrl73 = Me.__BuildControl__control1271
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl73)

            Dim __ctrl74 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl74 = Me.__BuildControlRegularExpressionValidator14
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl74)

            Dim __ctrl75 As System.Web.UI.LiteralControl
            __ctrl75 = Me.__BuildControl__control1272
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl75)

            Dim __ctrl76 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl76 = Me.__BuildControlRegularExpressionValidator15
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl76)

            Dim __ctrl77 As System.Web.UI.LiteralControl
            __ctrl77 = Me.__BuildControl__control1273
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl77)

            Dim __ctrl78 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl78 = Me.__BuildControlRegularExpressionValidator16
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl78)

            Dim __ctrl79 As System.Web.UI.LiteralControl
            __ctrl79 = Me.__BuildControl__control1274
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl79)

            Dim __ctrl80 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl80 = Me.__BuildControlRegularExpressionValidator17
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl80)

            Dim __ctrl81 As System.Web.UI.LiteralControl
            __ctrl81 = Me.__BuildControl__control1275
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl81)

            Dim __ctrl82 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl82 = Me.__BuildControlRegularExpressionValidator19
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl82)

            Dim __ctrl83 As System.Web.UI.LiteralControl
            __ctrl83 = Me.__BuildControl__control1276
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl83)

            Dim __ctrl84 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl84 = Me.__BuildControlRegularExpressionValidator20
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl84)

            Dim __ctrl85 As System.Web.UI.LiteralControl
            __ctrl85 = Me.__BuildControl__control1277
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl85)

            Dim __ctrl86 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl86 = Me.__BuildControlRegularExpressionValidator21
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl86)

            Dim __ctrl87 As System.Web.UI.LiteralControl
            __ctrl87 = Me.__BuildControl__control1278
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl87)

            Dim __ctrl88 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl88 = Me.__BuildControlRegularExpressionValidator22
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl88)

            Dim __ctrl89 As System.Web.UI.LiteralControl
            __ctrl89 = Me.__BuildControl__control1279
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl89)

            Dim __ctrl90 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl90 = Me.__BuildControlRegularExpressionValidator23
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl90)

            Dim __ctrl91 As System.Web.UI.LiteralControl
            __ctrl91 = Me.__BuildControl__control1280
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl91)

            Dim __ctrl92 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl92 = Me.__BuildControlRegularExpressionValidator24
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl92)

            Dim __ctrl93 As System.Web.UI.LiteralControl
            __ctrl93 = Me.__BuildControl__control1281
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl93)

            Dim __ctrl94 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl94 = Me.__BuildControlRegularExpressionValidator25
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl94)

            Dim __ctrl95 As System.Web.UI.LiteralControl
            __ctrl95 = Me.__BuildControl__control1282
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl95)

            Dim __ctrl96 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl96 = Me.__BuildControlRegularExpressionValidator26
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl96)

            Dim __ctrl97 As System.Web.UI.LiteralControl
            __ctrl97 = Me.__BuildControl__control1283
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl97)

            Dim __ctrl98 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl98 = Me.__BuildControlRegularExpressionValidator27
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl98)

            Dim __ctrl99 As System.Web.UI.LiteralControl
            __ctrl99 = Me.__BuildControl__control1284
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl99)

            Dim __ctrl100 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl100 = Me.__BuildControlRegularExpressionValidator28
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl100)

            Dim __ctrl101 As System.Web.UI.LiteralControl
            __ctrl101 = Me.__BuildControl__control1285
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl101)

            Dim __ctrl102 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl102 = Me.__BuildControlRegularExpressionValidator29
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl102)

            Dim __ctrl103 As System.Web.UI.LiteralControl
            __ctrl103 = Me.__BuildControl__control1286
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl103)

            Dim __ctrl104 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl104 = Me.__BuildControlRegularExpressionValidator30
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl104)

            Dim __ctrl105 As System.Web.UI.LiteralControl
            __ctrl105 = Me.__BuildControl__control1287
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl105)

            Dim __ctrl106 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl106 = Me.__BuildControlRegularExpressionValidator31
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl106)

            Dim __ctrl107 As System.Web.UI.LiteralControl
            __ctrl107 = Me.__BuildControl__control1288
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl107)

            Dim __ctrl108 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl108 = Me.__BuildControlRegularExpressionValidator37
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl108)

            Dim __ctrl109 As System.Web.UI.LiteralControl
            __ctrl109 = Me.__BuildControl__control1289
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl109)

            Dim __ctrl110 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl110 = Me.__BuildControlRegularExpressionValidator38
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl110)

            Dim __ctrl111 As System.Web.UI.LiteralControl
            __ctrl111 = Me.__BuildControl__control1290
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl111)

            Dim __ctrl112 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl112 = Me.__BuildControlRegularExpressionValidator49
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl112)

            Dim __ctrl113 As System.Web.UI.LiteralControl
            __ctrl113 = Me.__BuildControl__control1291
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl113)

            Dim __ctrl114 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl114 = Me.__BuildControlRegularExpressionValidator50
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl114)

            Dim __ctrl115 As System.Web.UI.LiteralControl
            __ctrl115 = Me.__BuildControl__control1292
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl115)

            Dim __ctrl116 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl116 = Me.__BuildControlRegularExpressionValidator51
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl116)

            Dim __ctrl117 As System.Web.UI.LiteralControl
            __ctrl117 = Me.__BuildControl__control1293
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl117)

            Dim __ctrl118 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl118 = Me.__BuildControlRequiredFieldValidator4
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl118)

            Dim __ctrl119 As System.Web.UI.LiteralControl
            __ctrl119 = Me.__BuildControl__control1294
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl119)

            Dim __ctrl120 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl120 = Me.__BuildControlRequiredFieldValidator5
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl120)

            Dim __ctrl121 As System.Web.UI.LiteralControl
            __ctrl121 = Me.__BuildControl__control1295
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl121)

            Dim __ctrl122 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl122 = Me.__BuildControlRequiredFieldValidator21
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl122)

            Dim __ctrl123 As System.Web.UI.LiteralControl
            __ctrl123 = Me.__BuildControl__control1296
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl123)

            Dim __ctrl124 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl124 = Me.__BuildControlRequiredFieldValidator22
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl124)

            Dim __ctrl125 As System.Web.UI.LiteralControl
            __ctrl125 = Me.__BuildControl__control1297
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl125)

            Dim __ctrl126 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl126 = Me.__BuildControlRequiredFieldValidator23
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl126)

            Dim __ctrl127 As System.Web.UI.LiteralControl
            __ctrl127 = Me.__BuildControl__control1298
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl127)

            Dim __ctrl128 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl128 = Me.__BuildControlRequiredFieldValidator24
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl128)

            Dim __ctrl129 As System.Web.UI.LiteralControl
            __ctrl129 = Me.__BuildControl__control1299
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl129)

            Dim __ctrl130 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl130 = Me.__BuildControlRegularExpressionValidator32
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl130)

            Dim __ctrl131 As System.Web.UI.LiteralControl
            __ctrl131 = Me.__BuildControl__control1300
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl131)

            Dim __ctrl132 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl132 = Me.__BuildControlRegularExpressionValidator33
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl132)

            Dim __ctrl133 As System.Web.UI.LiteralControl
            __ctrl133 = Me.__BuildControl__control1301
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl133)

            Dim __ctrl134 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl134 = Me.__BuildControlRegularExpressionValidator34
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl134)

            Dim __ctrl135 As System.Web.UI.LiteralControl
            __ctrl135 = Me.__BuildControl__control1302
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl135)

            Dim __ctrl136 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl136 = Me.__BuildControlRegularExpressionValidator35
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl136)

            Dim __ctrl137 As System.Web.UI.LiteralControl
            __ctrl137 = Me.__BuildControl__control1303
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl137)

            Dim __ctrl138 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl138 = Me.__BuildControlRegularExpressionValidator36
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl138)

            Dim __ctrl139 As System.Web.UI.LiteralControl
            __ctrl139 = Me.__BuildControl__control1304
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl139)

            Dim __ctrl140 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl140 = Me.__BuildControlRegularExpressionValidator39
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl140)

            Dim __ctrl141 As System.Web.UI.LiteralControl
            __ctrl141 = Me.__BuildControl__control1305
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl141)

            Dim __ctrl142 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl142 = Me.__BuildControlRegularExpressionValidator40
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl142)

            Dim __ctrl143 As System.Web.UI.LiteralControl
            __ctrl143 = Me.__BuildControl__control1306
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl143)

            Dim __ctrl144 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl144 = Me.__BuildControlRegularExpressionValidator41
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl144)

            Dim __ctrl145 As System.Web.UI.LiteralControl
            __ctrl145 = Me.__BuildControl__control1307
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl145)

            Dim __ctrl146 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl146 = Me.__BuildControlRegularExpressionValidator42
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl146)

            Dim __ctrl147 As System.Web.UI.LiteralControl
            __ctrl147 = Me.__BuildControl__control1308
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl147)

            Dim __ctrl148 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl148 = Me.__BuildControlRegularExpressionValidator43
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl148)

            Dim __ctrl149 As System.Web.UI.LiteralControl
            __ctrl149 = Me.__BuildControl__control1309
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl149)

            Dim __ctrl150 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl150 = Me.__BuildControlRegularExpressionValidator44
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl150)

            Dim __ctrl151 As System.Web.UI.LiteralControl
            __ctrl151 = Me.__BuildControl__control1310
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl151)

            Dim __ctrl152 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl152 = Me.__BuildControlRegularExpressionValidator45
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl152)

            Dim __ctrl153 As System.Web.UI.LiteralControl
            __ctrl153 = Me.__BuildControl__control1311
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl153)

            Dim __ctrl154 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl154 = Me.__BuildControlRegularExpressionValidator46
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl154)

            Dim __ctrl155 As System.Web.UI.LiteralControl
            __ctrl155 = Me.__BuildControl__control1312
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl155)

            Dim __ctrl156 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl156 = Me.__BuildControlRegularExpressionValidator47
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl156)

            Dim __ctrl157 As System.Web.UI.LiteralControl
            __ctrl157 = Me.__BuildControl__control1313
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl157)

            Dim __ctrl158 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl158 = Me.__BuildControlRegularExpressionValidator48
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl158)

            Dim __ctrl159 As System.Web.UI.LiteralControl
            __ctrl159 = Me.__BuildControl__control1314
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl159)

            Dim __ctrl160 As System.Web.UI.WebControls.RegularExpressionValidator
            __ctrl160 = Me.__BuildControlRegularExpressionValidator52
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl160)

            Dim __ctrl161 As System.Web.UI.LiteralControl
            __ctrl161 = Me.__BuildControl__control1315
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl161)

            Dim __ctrl162 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl162 = Me.__BuildControlRequiredFieldValidator2
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl162)

            Dim __ctrl163 As System.Web.UI.LiteralControl
            __ctrl163 = Me.__BuildControl__control1316
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl163)

            Dim __ctrl164 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl164 = Me.__BuildControlRequiredFieldValidator25
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl164)

            Dim __ctrl165 As System.Web.UI.LiteralControl
            __ctrl165 = Me.__BuildControl__control1317
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl165)

            Dim __ctrl166 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl166 = Me.__BuildControlRequiredFieldValidator26
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl166)

            Dim __ctrl167 As System.Web.UI.LiteralControl
            __ctrl167 = Me.__BuildControl__control1318
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl167)

            Dim __ctrl168 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl168 = Me.__BuildControlRequiredFieldValidator27
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl168)

            Dim __ctrl169 As System.Web.UI.LiteralControl
            __ctrl169 = Me.__BuildControl__control1319
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl169)

            Dim __ctrl170 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl170 = Me.__BuildControlRequiredFieldValidator28
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl170)

            Dim __ctrl171 As System.Web.UI.LiteralControl
            __ctrl171 = Me.__BuildControl__control1320
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl171)

            Dim __ctrl172 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl172 = Me.__BuildControlRequiredFieldValidator29
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl172)

            Dim __ctrl173 As System.Web.UI.LiteralControl
            __ctrl173 = Me.__BuildControl__control1321
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl173)

            Dim __ctrl174 As System.Web.UI.WebControls.RequiredFieldValidator
            __ctrl174 = Me.__BuildControlRequiredFieldValidator30
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl174)

            Dim __ctrl175 As System.Web.UI.LiteralControl
            __ctrl175 = Me.__BuildControl__control1322
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl175)

            Dim __ctrl176 As System.Web.UI.WebControls.ValidationSummary
            __ctrl176 = Me.__BuildControlValidationSummary1
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl176)

            Dim __ctrl177 As System.Web.UI.LiteralControl
            __ctrl177 = Me.__BuildControl__control1323
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl177)

            Dim __ctrl178 As System.Web.UI.WebControls.TextBox
            __ctrl178 = Me.__BuildControlHiddenTitleLogoFileName
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl178)

            Dim __ctrl179 As System.Web.UI.LiteralControl
            __ctrl179 = Me.__BuildControl__control1324
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl179)

            Dim __ctrl180 As System.Web.UI.WebControls.TextBox
            __ctrl180 = Me.__BuildControlTitleLogoChanged
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl180)

            Dim __ctrl181 As System.Web.UI.LiteralControl
            __ctrl181 = Me.__BuildControl__control1325
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl181)

            Dim __ctrl182 As System.Web.UI.WebControls.TextBox
            __ctrl182 = Me.__BuildControlHiddenDialogLogoFileName
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl182)

            Dim __ctrl183 As System.Web.UI.LiteralControl
            __ctrl183 = Me.__BuildControl__control1326
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl183)

            Dim __ctrl184 As System.Web.UI.WebControls.TextBox
            __ctrl184 = Me.__BuildControlDialogLogoChanged
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl184)

            Dim __ctrl185 As System.Web.UI.LiteralControl
            __ctrl185 = Me.__BuildControl__control1327
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl185)

            Dim __ctrl186 As System.Web.UI.WebControls.TextBox
            __ctrl186 = Me.__BuildControlHiddenMobileLogoFileName
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl186)

            Dim __ctrl187 As System.Web.UI.LiteralControl
            __ctrl187 = Me.__BuildControl__control1328
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl187)

            Dim __ctrl188 As System.Web.UI.WebControls.TextBox
            __ctrl188 = Me.__BuildControlMobileLogoChanged
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl188)

            Dim __ctrl189 As System.Web.UI.LiteralControl
            __ctrl189 = Me.__BuildControl__control1329
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl189)

            Dim __ctrl190 As System.Web.UI.WebControls.TextBox
            __ctrl190 = Me.__BuildControlHiddenBackgroundFileName
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl190)

            Dim __ctrl191 As System.Web.UI.LiteralControl
            __ctrl191 = Me.__BuildControl__control1330
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl191)

            Dim __ctrl192 As System.Web.UI.WebControls.TextBox
            __ctrl192 = Me.__BuildControlBackgroundImageChanged
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl192)

            Dim __ctrl193 As System.Web.UI.LiteralControl
            __ctrl193 = Me.__BuildControl__control1331
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl193)

            Dim __ctrl194 As System.Web.UI.WebControls.TextBox
            __ctrl194 = Me.__BuildControlBrandingImageIndex
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl194)

            Dim __ctrl195 As System.Web.UI.LiteralControl
            __ctrl195 = Me.__BuildControl__control1332
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl195)

            Dim __ctrl196 As System.Web.UI.HtmlControls.HtmlTextArea
            __ctrl196 = Me.__BuildControlHiddenUsageTrackingCode
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl196)

            Dim __ctrl197 As System.Web.UI.LiteralControl
            __ctrl197 = Me.__BuildControl__control1333
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl197)

            Dim __ctrl198 As Telerik.Web.UI.RadCodeBlock
            __ctrl198 = Me.__BuildControlRadCodeBlock2
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl198)

            Dim __ctrl199 As System.Web.UI.LiteralControl
            __ctrl199 = Me.__BuildControl__control1335
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl199)

        End With

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 28712, 255789, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control1336 builds the control __control1336.
    '''</summary>
    '''<remarks>
    '''This method was auto-generated.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1336() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl

        With __ctrl
            .Text = "" &Global.Microsoft.VisualBasic.ChrW(13) & _
                    "" &Global.Microsoft.VisualBasic.ChrW(10) & _
                    "" &Global.Microsoft.VisualBasic.ChrW(13) & _
                    "" &Global.Microsoft.VisualBasic.ChrW(10) & _
                    "       " &Global.Microsoft.VisualBasic.ChrW(13) & _
                    "" &Global.Microsoft.VisualBasic.ChrW(10) & _
                    "       </div>" &Global.Microsoft.VisualBasic.ChrW(13) & _
                    "" &Global.Microsoft.VisualBasic.ChrW(10) & _
                    "    "
        End With

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 284501, 34, True)

        Return __ctrl

    End Function


End Class
End Namespace
