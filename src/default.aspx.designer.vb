Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_featureaccess_default_aspx
    Inherits Global.admin_featureaccess_Default

    '''<summary>
    '''__BuildControlMenuAccessPage 建構 control MenuAccessPage。
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMenuAccessPage() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.MenuAccessPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MenuAccessPage"

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control41

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl2 = Me.__BuildControlDisableMenusWithNoAccess

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control45

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.Image
        __ctrl4 = Me.__BuildControlImage38

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control46

        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.WebControls.Image
        __ctrl6 = Me.__BuildControlImage32

        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control47

        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.System.Web.UI.WebControls.Image
        __ctrl8 = Me.__BuildControlImage5

        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control48

        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl10 = Me.__BuildControlLinkButton1

        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As System.Web.UI.LiteralControl
        __ctrl11 = Me.__BuildControl__control50

        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As Global.System.Web.UI.WebControls.Image
        __ctrl12 = Me.__BuildControlImage6

        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As System.Web.UI.LiteralControl
        __ctrl13 = Me.__BuildControl__control51

        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl14 = Me.__BuildControlLinkButton2

        __parser.AddParsedSubObject(__ctrl14)

        Dim __ctrl15 As System.Web.UI.LiteralControl
        __ctrl15 = Me.__BuildControl__control53

        __parser.AddParsedSubObject(__ctrl15)

        Dim __ctrl16 As Global.System.Web.UI.WebControls.Image
        __ctrl16 = Me.__BuildControlImage7

        __parser.AddParsedSubObject(__ctrl16)

        Dim __ctrl17 As System.Web.UI.LiteralControl
        __ctrl17 = Me.__BuildControl__control54

        __parser.AddParsedSubObject(__ctrl17)

        Dim __ctrl18 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl18 = Me.__BuildControlLinkButton3

        __parser.AddParsedSubObject(__ctrl18)

        Dim __ctrl19 As System.Web.UI.LiteralControl
        __ctrl19 = Me.__BuildControl__control56

        __parser.AddParsedSubObject(__ctrl19)

        Dim __ctrl20 As Global.System.Web.UI.WebControls.Image
        __ctrl20 = Me.__BuildControlImage1

        __parser.AddParsedSubObject(__ctrl20)

        Dim __ctrl21 As System.Web.UI.LiteralControl
        __ctrl21 = Me.__BuildControl__control57

        __parser.AddParsedSubObject(__ctrl21)

        Dim __ctrl22 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl22 = Me.__BuildControlLinkButton4

        __parser.AddParsedSubObject(__ctrl22)

        Dim __ctrl23 As System.Web.UI.LiteralControl
        __ctrl23 = Me.__BuildControl__control59

        __parser.AddParsedSubObject(__ctrl23)

        Dim __ctrl24 As Global.System.Web.UI.WebControls.Image
        __ctrl24 = Me.__BuildControlImage9

        __parser.AddParsedSubObject(__ctrl24)

        Dim __ctrl25 As System.Web.UI.LiteralControl
        __ctrl25 = Me.__BuildControl__control60

        __parser.AddParsedSubObject(__ctrl25)

        Dim __ctrl26 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl26 = Me.__BuildControlLinkButton5

        __parser.AddParsedSubObject(__ctrl26)

        Dim __ctrl27 As System.Web.UI.LiteralControl
        __ctrl27 = Me.__BuildControl__control62

        __parser.AddParsedSubObject(__ctrl27)

        Dim __ctrl28 As Global.System.Web.UI.WebControls.Image
        __ctrl28 = Me.__BuildControlImage10

        __parser.AddParsedSubObject(__ctrl28)

        Dim __ctrl29 As System.Web.UI.LiteralControl
        __ctrl29 = Me.__BuildControl__control63

        __parser.AddParsedSubObject(__ctrl29)

        Dim __ctrl30 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl30 = Me.__BuildControlLinkButton6

        __parser.AddParsedSubObject(__ctrl30)

        Dim __ctrl31 As System.Web.UI.LiteralControl
        __ctrl31 = Me.__BuildControl__control65

        __parser.AddParsedSubObject(__ctrl31)

        Dim __ctrl32 As Global.System.Web.UI.WebControls.Image
        __ctrl32 = Me.__BuildControlImage11

        __parser.AddParsedSubObject(__ctrl32)

        Dim __ctrl33 As System.Web.UI.LiteralControl
        __ctrl33 = Me.__BuildControl__control66

        __parser.AddParsedSubObject(__ctrl33)

        Dim __ctrl34 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl34 = Me.__BuildControlLinkButton7

        __parser.AddParsedSubObject(__ctrl34)

        Dim __ctrl35 As System.Web.UI.LiteralControl
        __ctrl35 = Me.__BuildControl__control68

        __parser.AddParsedSubObject(__ctrl35)

        Dim __ctrl36 As Global.System.Web.UI.WebControls.Image
        __ctrl36 = Me.__BuildControlImage12

        __parser.AddParsedSubObject(__ctrl36)

        Dim __ctrl37 As System.Web.UI.LiteralControl
        __ctrl37 = Me.__BuildControl__control69

        __parser.AddParsedSubObject(__ctrl37)

        Dim __ctrl38 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl38 = Me.__BuildControlLinkButton8

        __parser.AddParsedSubObject(__ctrl38)

        Dim __ctrl39 As System.Web.UI.LiteralControl
        __ctrl39 = Me.__BuildControl__control71

        __parser.AddParsedSubObject(__ctrl39)

        Dim __ctrl40 As Global.System.Web.UI.WebControls.Image
        __ctrl40 = Me.__BuildControlImage13

        __parser.AddParsedSubObject(__ctrl40)

        Dim __ctrl41 As System.Web.UI.LiteralControl
        __ctrl41 = Me.__BuildControl__control72

        __parser.AddParsedSubObject(__ctrl41)

        Dim __ctrl42 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl42 = Me.__BuildControlLinkButton9

        __parser.AddParsedSubObject(__ctrl42)

        Dim __ctrl43 As System.Web.UI.LiteralControl
        __ctrl43 = Me.__BuildControl__control74

        __parser.AddParsedSubObject(__ctrl43)

        Dim __ctrl44 As Global.System.Web.UI.WebControls.Image
        __ctrl44 = Me.__BuildControlImage33

        __parser.AddParsedSubObject(__ctrl44)

        Dim __ctrl45 As System.Web.UI.LiteralControl
        __ctrl45 = Me.__BuildControl__control75

        __parser.AddParsedSubObject(__ctrl45)

        Dim __ctrl46 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl46 = Me.__BuildControlLinkButton26

        __parser.AddParsedSubObject(__ctrl46)

        Dim __ctrl47 As System.Web.UI.LiteralControl
        __ctrl47 = Me.__BuildControl__control77

        __parser.AddParsedSubObject(__ctrl47)

        Dim __ctrl48 As Global.System.Web.UI.WebControls.Image
        __ctrl48 = Me.__BuildControlImage21

        __parser.AddParsedSubObject(__ctrl48)

        Dim __ctrl49 As System.Web.UI.LiteralControl
        __ctrl49 = Me.__BuildControl__control78

        __parser.AddParsedSubObject(__ctrl49)

        Dim __ctrl50 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl50 = Me.__BuildControlLinkButton14

        __parser.AddParsedSubObject(__ctrl50)

        Dim __ctrl51 As System.Web.UI.LiteralControl
        __ctrl51 = Me.__BuildControl__control80

        __parser.AddParsedSubObject(__ctrl51)

        Dim __ctrl52 As Global.System.Web.UI.WebControls.Image
        __ctrl52 = Me.__BuildControlImage3

        __parser.AddParsedSubObject(__ctrl52)

        Dim __ctrl53 As System.Web.UI.LiteralControl
        __ctrl53 = Me.__BuildControl__control81

        __parser.AddParsedSubObject(__ctrl53)

        Dim __ctrl54 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl54 = Me.__BuildControlLinkButton10

        __parser.AddParsedSubObject(__ctrl54)

        Dim __ctrl55 As System.Web.UI.LiteralControl
        __ctrl55 = Me.__BuildControl__control83

        __parser.AddParsedSubObject(__ctrl55)

        Dim __ctrl56 As Global.System.Web.UI.WebControls.Image
        __ctrl56 = Me.__BuildControlImage18

        __parser.AddParsedSubObject(__ctrl56)

        Dim __ctrl57 As System.Web.UI.LiteralControl
        __ctrl57 = Me.__BuildControl__control84

        __parser.AddParsedSubObject(__ctrl57)

        Dim __ctrl58 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl58 = Me.__BuildControlLinkButton22

        __parser.AddParsedSubObject(__ctrl58)

        Dim __ctrl59 As System.Web.UI.LiteralControl
        __ctrl59 = Me.__BuildControl__control86

        __parser.AddParsedSubObject(__ctrl59)

        Dim __ctrl60 As Global.System.Web.UI.WebControls.Image
        __ctrl60 = Me.__BuildControlImage17

        __parser.AddParsedSubObject(__ctrl60)

        Dim __ctrl61 As System.Web.UI.LiteralControl
        __ctrl61 = Me.__BuildControl__control87

        __parser.AddParsedSubObject(__ctrl61)

        Dim __ctrl62 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl62 = Me.__BuildControlLinkButton12

        __parser.AddParsedSubObject(__ctrl62)

        Dim __ctrl63 As System.Web.UI.LiteralControl
        __ctrl63 = Me.__BuildControl__control89

        __parser.AddParsedSubObject(__ctrl63)

        Dim __ctrl64 As Global.System.Web.UI.WebControls.Image
        __ctrl64 = Me.__BuildControlImage35

        __parser.AddParsedSubObject(__ctrl64)

        Dim __ctrl65 As System.Web.UI.LiteralControl
        __ctrl65 = Me.__BuildControl__control90

        __parser.AddParsedSubObject(__ctrl65)

        Dim __ctrl66 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl66 = Me.__BuildControlLinkButton27

        __parser.AddParsedSubObject(__ctrl66)

        Dim __ctrl67 As System.Web.UI.LiteralControl
        __ctrl67 = Me.__BuildControl__control92

        __parser.AddParsedSubObject(__ctrl67)

        Dim __ctrl68 As Global.System.Web.UI.WebControls.Image
        __ctrl68 = Me.__BuildControlImage23

        __parser.AddParsedSubObject(__ctrl68)

        Dim __ctrl69 As System.Web.UI.LiteralControl
        __ctrl69 = Me.__BuildControl__control93

        __parser.AddParsedSubObject(__ctrl69)

        Dim __ctrl70 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl70 = Me.__BuildControlLinkButton16

        __parser.AddParsedSubObject(__ctrl70)

        Dim __ctrl71 As System.Web.UI.LiteralControl
        __ctrl71 = Me.__BuildControl__control95

        __parser.AddParsedSubObject(__ctrl71)

        Dim __ctrl72 As Global.System.Web.UI.WebControls.Image
        __ctrl72 = Me.__BuildControlImage24

        __parser.AddParsedSubObject(__ctrl72)

        Dim __ctrl73 As System.Web.UI.LiteralControl
        __ctrl73 = Me.__BuildControl__control96

        __parser.AddParsedSubObject(__ctrl73)

        Dim __ctrl74 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl74 = Me.__BuildControlLinkButton17

        __parser.AddParsedSubObject(__ctrl74)

        Dim __ctrl75 As System.Web.UI.LiteralControl
        __ctrl75 = Me.__BuildControl__control98

        __parser.AddParsedSubObject(__ctrl75)

        Dim __ctrl76 As Global.System.Web.UI.WebControls.Image
        __ctrl76 = Me.__BuildControlImage25

        __parser.AddParsedSubObject(__ctrl76)

        Dim __ctrl77 As System.Web.UI.LiteralControl
        __ctrl77 = Me.__BuildControl__control99

        __parser.AddParsedSubObject(__ctrl77)

        Dim __ctrl78 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl78 = Me.__BuildControlLinkButton18

        __parser.AddParsedSubObject(__ctrl78)

        Dim __ctrl79 As System.Web.UI.LiteralControl
        __ctrl79 = Me.__BuildControl__control101

        __parser.AddParsedSubObject(__ctrl79)

        Dim __ctrl80 As Global.System.Web.UI.WebControls.Image
        __ctrl80 = Me.__BuildControlImage36

        __parser.AddParsedSubObject(__ctrl80)

        Dim __ctrl81 As System.Web.UI.LiteralControl
        __ctrl81 = Me.__BuildControl__control102

        __parser.AddParsedSubObject(__ctrl81)

        Dim __ctrl82 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl82 = Me.__BuildControlLinkButton28

        __parser.AddParsedSubObject(__ctrl82)

        Dim __ctrl83 As System.Web.UI.LiteralControl
        __ctrl83 = Me.__BuildControl__control104

        __parser.AddParsedSubObject(__ctrl83)

        Dim __ctrl84 As Global.System.Web.UI.WebControls.Image
        __ctrl84 = Me.__BuildControlImage4

        __parser.AddParsedSubObject(__ctrl84)

        Dim __ctrl85 As System.Web.UI.LiteralControl
        __ctrl85 = Me.__BuildControl__control105

        __parser.AddParsedSubObject(__ctrl85)

        Dim __ctrl86 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl86 = Me.__BuildControlLinkButton15

        __parser.AddParsedSubObject(__ctrl86)

        Dim __ctrl87 As System.Web.UI.LiteralControl
        __ctrl87 = Me.__BuildControl__control107

        __parser.AddParsedSubObject(__ctrl87)

        Dim __ctrl88 As Global.System.Web.UI.WebControls.Image
        __ctrl88 = Me.__BuildControlImage26

        __parser.AddParsedSubObject(__ctrl88)

        Dim __ctrl89 As System.Web.UI.LiteralControl
        __ctrl89 = Me.__BuildControl__control108

        __parser.AddParsedSubObject(__ctrl89)

        Dim __ctrl90 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl90 = Me.__BuildControlLinkButton30

        __parser.AddParsedSubObject(__ctrl90)

        Dim __ctrl91 As System.Web.UI.LiteralControl
        __ctrl91 = Me.__BuildControl__control110

        __parser.AddParsedSubObject(__ctrl91)

        Dim __ctrl92 As Global.System.Web.UI.WebControls.Image
        __ctrl92 = Me.__BuildControlImage19

        __parser.AddParsedSubObject(__ctrl92)

        Dim __ctrl93 As System.Web.UI.LiteralControl
        __ctrl93 = Me.__BuildControl__control111

        __parser.AddParsedSubObject(__ctrl93)

        Dim __ctrl94 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl94 = Me.__BuildControlLinkButton23

        __parser.AddParsedSubObject(__ctrl94)

        Dim __ctrl95 As System.Web.UI.LiteralControl
        __ctrl95 = Me.__BuildControl__control113

        __parser.AddParsedSubObject(__ctrl95)

        Dim __ctrl96 As Global.System.Web.UI.WebControls.Image
        __ctrl96 = Me.__BuildControlImage37

        __parser.AddParsedSubObject(__ctrl96)

        Dim __ctrl97 As System.Web.UI.LiteralControl
        __ctrl97 = Me.__BuildControl__control114

        __parser.AddParsedSubObject(__ctrl97)

        Dim __ctrl98 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl98 = Me.__BuildControlLinkButton29

        __parser.AddParsedSubObject(__ctrl98)

        Dim __ctrl99 As System.Web.UI.LiteralControl
        __ctrl99 = Me.__BuildControl__control116

        __parser.AddParsedSubObject(__ctrl99)

        Dim __ctrl100 As Global.System.Web.UI.WebControls.Image
        __ctrl100 = Me.__BuildControlImage39

        __parser.AddParsedSubObject(__ctrl100)

        Dim __ctrl101 As System.Web.UI.LiteralControl
        __ctrl101 = Me.__BuildControl__control117

        __parser.AddParsedSubObject(__ctrl101)

        Dim __ctrl102 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl102 = Me.__BuildControlLinkButton36

        __parser.AddParsedSubObject(__ctrl102)

        Dim __ctrl103 As System.Web.UI.LiteralControl
        __ctrl103 = Me.__BuildControl__control119

        __parser.AddParsedSubObject(__ctrl103)

        Dim __ctrl104 As Global.System.Web.UI.WebControls.Image
        __ctrl104 = Me.__BuildControlImage28

        __parser.AddParsedSubObject(__ctrl104)

        Dim __ctrl105 As System.Web.UI.LiteralControl
        __ctrl105 = Me.__BuildControl__control120

        __parser.AddParsedSubObject(__ctrl105)

        Dim __ctrl106 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl106 = Me.__BuildControlLinkButton32

        __parser.AddParsedSubObject(__ctrl106)

        Dim __ctrl107 As System.Web.UI.LiteralControl
        __ctrl107 = Me.__BuildControl__control122

        __parser.AddParsedSubObject(__ctrl107)

        Dim __ctrl108 As Global.System.Web.UI.WebControls.Image
        __ctrl108 = Me.__BuildControlImage29

        __parser.AddParsedSubObject(__ctrl108)

        Dim __ctrl109 As System.Web.UI.LiteralControl
        __ctrl109 = Me.__BuildControl__control123

        __parser.AddParsedSubObject(__ctrl109)

        Dim __ctrl110 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl110 = Me.__BuildControlLinkButton33

        __parser.AddParsedSubObject(__ctrl110)

        Dim __ctrl111 As System.Web.UI.LiteralControl
        __ctrl111 = Me.__BuildControl__control125

        __parser.AddParsedSubObject(__ctrl111)

        Dim __ctrl112 As Global.System.Web.UI.WebControls.Image
        __ctrl112 = Me.__BuildControlImage30

        __parser.AddParsedSubObject(__ctrl112)

        Dim __ctrl113 As System.Web.UI.LiteralControl
        __ctrl113 = Me.__BuildControl__control126

        __parser.AddParsedSubObject(__ctrl113)

        Dim __ctrl114 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl114 = Me.__BuildControlLinkButton34

        __parser.AddParsedSubObject(__ctrl114)

        Dim __ctrl115 As System.Web.UI.LiteralControl
        __ctrl115 = Me.__BuildControl__control128

        __parser.AddParsedSubObject(__ctrl115)

        Dim __ctrl116 As Global.System.Web.UI.WebControls.Image
        __ctrl116 = Me.__BuildControlImage14

        __parser.AddParsedSubObject(__ctrl116)

        Dim __ctrl117 As System.Web.UI.LiteralControl
        __ctrl117 = Me.__BuildControl__control129

        __parser.AddParsedSubObject(__ctrl117)

        Dim __ctrl118 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl118 = Me.__BuildControlLinkButton13

        __parser.AddParsedSubObject(__ctrl118)

        Dim __ctrl119 As System.Web.UI.LiteralControl
        __ctrl119 = Me.__BuildControl__control131

        __parser.AddParsedSubObject(__ctrl119)

        Dim __ctrl120 As Global.System.Web.UI.WebControls.Image
        __ctrl120 = Me.__BuildControlImage15

        __parser.AddParsedSubObject(__ctrl120)

        Dim __ctrl121 As System.Web.UI.LiteralControl
        __ctrl121 = Me.__BuildControl__control132

        __parser.AddParsedSubObject(__ctrl121)

        Dim __ctrl122 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl122 = Me.__BuildControlLinkButton11

        __parser.AddParsedSubObject(__ctrl122)

        Dim __ctrl123 As System.Web.UI.LiteralControl
        __ctrl123 = Me.__BuildControl__control134

        __parser.AddParsedSubObject(__ctrl123)

        Dim __ctrl124 As Global.System.Web.UI.WebControls.Image
        __ctrl124 = Me.__BuildControlImage16

        __parser.AddParsedSubObject(__ctrl124)

        Dim __ctrl125 As System.Web.UI.LiteralControl
        __ctrl125 = Me.__BuildControl__control135

        __parser.AddParsedSubObject(__ctrl125)

        Dim __ctrl126 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl126 = Me.__BuildControlLinkButton19

        __parser.AddParsedSubObject(__ctrl126)

        Dim __ctrl127 As System.Web.UI.LiteralControl
        __ctrl127 = Me.__BuildControl__control137

        __parser.AddParsedSubObject(__ctrl127)

        Dim __ctrl128 As Global.System.Web.UI.WebControls.Image
        __ctrl128 = Me.__BuildControlImage27

        __parser.AddParsedSubObject(__ctrl128)

        Dim __ctrl129 As System.Web.UI.LiteralControl
        __ctrl129 = Me.__BuildControl__control138

        __parser.AddParsedSubObject(__ctrl129)

        Dim __ctrl130 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl130 = Me.__BuildControlLinkButton31

        __parser.AddParsedSubObject(__ctrl130)

        Dim __ctrl131 As System.Web.UI.LiteralControl
        __ctrl131 = Me.__BuildControl__control140

        __parser.AddParsedSubObject(__ctrl131)

        Dim __ctrl132 As Global.System.Web.UI.WebControls.Image
        __ctrl132 = Me.__BuildControlImage20

        __parser.AddParsedSubObject(__ctrl132)

        Dim __ctrl133 As System.Web.UI.LiteralControl
        __ctrl133 = Me.__BuildControl__control141

        __parser.AddParsedSubObject(__ctrl133)

        Dim __ctrl134 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl134 = Me.__BuildControlLinkButton20

        __parser.AddParsedSubObject(__ctrl134)

        Dim __ctrl135 As System.Web.UI.LiteralControl
        __ctrl135 = Me.__BuildControl__control143

        __parser.AddParsedSubObject(__ctrl135)

        Dim __ctrl136 As Global.System.Web.UI.WebControls.Image
        __ctrl136 = Me.__BuildControlImage31

        __parser.AddParsedSubObject(__ctrl136)

        Dim __ctrl137 As System.Web.UI.LiteralControl
        __ctrl137 = Me.__BuildControl__control144

        __parser.AddParsedSubObject(__ctrl137)

        Dim __ctrl138 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl138 = Me.__BuildControlLinkButton35

        __parser.AddParsedSubObject(__ctrl138)

        Dim __ctrl139 As System.Web.UI.LiteralControl
        __ctrl139 = Me.__BuildControl__control146

        __parser.AddParsedSubObject(__ctrl139)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11392, 25407, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control147 建構 control。
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control147() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- End of Menu Access Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!--" & Global.Microsoft.VisualBasic.ChrW(32) & "Beginning" & Global.Microsoft.VisualBasic.ChrW(32) & "of" & Global.Microsoft.VisualBasic.ChrW(32) & "Miscellaneous" & Global.Microsoft.VisualBasic.ChrW(32) & "Tab" & Global.Microsoft.VisualBasic.ChrW(32) & "-->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 36799, 126, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control148 建構 control。
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control148() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <div style=""padding:" & Global.Microsoft.VisualBasic.ChrW(32) & "10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        Please" & Global.Microsoft.VisualBasic.ChrW(32) & "select" & Global.Microsoft.VisualBasic.ChrW(32) & "which" & Global.Microsoft.VisualBasic.ChrW(32) & "users" & Global.Microsoft.VisualBasic.ChrW(32) & "have" & Global.Microsoft.VisualBasic.ChrW(32) & "access" & Global.Microsoft.VisualBasic.ChrW(32) & "to" & Global.Microsoft.VisualBasic.ChrW(32) & "various" & Global.Microsoft.VisualBasic.ChrW(32) & "Miscellaneous" & Global.Microsoft.VisualBasic.ChrW(32) & "features" & Global.Microsoft.VisualBasic.ChrW(32) & "below." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         <fieldset" & Global.Microsoft.VisualBasic.ChrW(32) & "style=""height:" & Global.Microsoft.VisualBasic.ChrW(32) & "100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <legend" & Global.Microsoft.VisualBasic.ChrW(32) & "class=""title"">Manage" & Global.Microsoft.VisualBasic.ChrW(32) & "Global" & Global.Microsoft.VisualBasic.ChrW(32) & "Contacts</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <strong>Use" & Global.Microsoft.VisualBasic.ChrW(32) & "the" & Global.Microsoft.VisualBasic.ChrW(32) & "'Set" & Global.Microsoft.VisualBasic.ChrW(32) & "Permissions'" & Global.Microsoft.VisualBasic.ChrW(32) & "button" & Global.Microsoft.VisualBasic.ChrW(32) & "below" & Global.Microsoft.VisualBasic.ChrW(32) & "to" & Global.Microsoft.VisualBasic.ChrW(32) & "specify" & Global.Microsoft.VisualBasic.ChrW(32) & "which" & Global.Microsoft.VisualBasic.ChrW(32) & "users" & Global.Microsoft.VisualBasic.ChrW(32) & "are" & Global.Microsoft.VisualBasic.ChrW(32) & "allowed" & Global.Microsoft.VisualBasic.ChrW(32) & "to" & Global.Microsoft.VisualBasic.ChrW(32) & "manage" & Global.Microsoft.VisualBasic.ChrW(32) & "'Global'" & Global.Microsoft.VisualBasic.ChrW(32) & "contacts" & Global.Microsoft.VisualBasic.ChrW(32) & "for" & Global.Microsoft.VisualBasic.ChrW(32) & "the" & Global.Microsoft.VisualBasic.ChrW(32) & "Address" & Global.Microsoft.VisualBasic.ChrW(32) & "Book" & Global.Microsoft.VisualBasic.ChrW(32) & "feature:</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 36984, 645, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLinkButton21 建構 control LinkButton21。
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton21() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton21 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton21"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37629, 133, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control149 建構 control。
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control149() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37762, 129, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlMiscellaneousPage 建構 control MiscellaneousPage。
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMiscellaneousPage() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.MiscellaneousPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MiscellaneousPage"

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control148

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl2 = Me.__BuildControlLinkButton21

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control149

        __parser.AddParsedSubObject(__ctrl3)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 36925, 988, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control150 建構 control。
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control150() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- End of Miscellaneous Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!--" & Global.Microsoft.VisualBasic.ChrW(32) & "Beginning" & Global.Microsoft.VisualBasic.ChrW(32) & "of" & Global.Microsoft.VisualBasic.ChrW(32) & "Password" & Global.Microsoft.VisualBasic.ChrW(32) & "List" & Global.Microsoft.VisualBasic.ChrW(32) & "Options" & Global.Microsoft.VisualBasic.ChrW(32) & "Tab" & Global.Microsoft.VisualBasic.ChrW(32) & "-->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37913, 136, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control151 建構 control。
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control151() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <div style=""padding:" & Global.Microsoft.VisualBasic.ChrW(32) & "10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Please" & Global.Microsoft.VisualBasic.ChrW(32) & "select" & Global.Microsoft.VisualBasic.ChrW(32) & "which" & Global.Microsoft.VisualBasic.ChrW(32) & "users" & Global.Microsoft.VisualBasic.ChrW(32) & "have" & Global.Microsoft.VisualBasic.ChrW(32) & "access" & Global.Microsoft.VisualBasic.ChrW(32) & "to" & Global.Microsoft.VisualBasic.ChrW(32) & "various" & Global.Microsoft.VisualBasic.ChrW(32) & "Password" & Global.Microsoft.VisualBasic.ChrW(32) & "List" & Global.Microsoft.VisualBasic.ChrW(32) & "features" & Global.Microsoft.VisualBasic.ChrW(32) & "below." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <fieldset" & Global.Microsoft.VisualBasic.ChrW(32) & "style=""height:" & Global.Microsoft.VisualBasic.ChrW(32) & "100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <legend" & Global.Microsoft.VisualBasic.ChrW(32) & "class=""title"">Password" & Global.Microsoft.VisualBasic.ChrW(32) & "List" & Global.Microsoft.VisualBasic.ChrW(32) & "Features</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <strong>Use" & Global.Microsoft.VisualBasic.ChrW(32) & "the" & Global.Microsoft.VisualBasic.ChrW(32) & "'Set" & Global.Microsoft.VisualBasic.ChrW(32) & "Permissions'" & Global.Microsoft.VisualBasic.ChrW(32) & "button" & Global.Microsoft.VisualBasic.ChrW(32) & "below" & Global.Microsoft.VisualBasic.ChrW(32) & "to" & Global.Microsoft.VisualBasic.ChrW(32) & "specify" & Global.Microsoft.VisualBasic.ChrW(32) & "which" & Global.Microsoft.VisualBasic.ChrW(32) & "users" & Global.Microsoft.VisualBasic.ChrW(32) & "are" & Global.Microsoft.VisualBasic.ChrW(32) & "allowed" & Global.Microsoft.VisualBasic.ChrW(32) & "to" & Global.Microsoft.VisualBasic.ChrW(32) & "create" & Global.Microsoft.VisualBasic.ChrW(32) & "Shared" & Global.Microsoft.VisualBasic.ChrW(32) & "Password" & Global.Microsoft.VisualBasic.ChrW(32) & "Lists" & Global.Microsoft.VisualBasic.ChrW(32) & "in" & Global.Microsoft.VisualBasic.ChrW(32) & "the" & Global.Microsoft.VisualBasic.ChrW(32) & "root" & Global.Microsoft.VisualBasic.ChrW(32) & "of" & Global.Microsoft.VisualBasic.ChrW(32) & "Passwords" & Global.Microsoft.VisualBasic.ChrW(32) & "Home:</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38114, 677, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlCreateSharedPasswordListsInPasswordsHomeButton 建構 control CreateSharedPasswordListsInPasswordsHomeButton。
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCreateSharedPasswordListsInPasswordsHomeButton() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.CreateSharedPasswordListsInPasswordsHomeButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CreateSharedPasswordListsInPasswordsHomeButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38791, 167, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control152 建構 control。
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control152() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             <strong>Use" & Global.Microsoft.VisualBasic.ChrW(32) & "the" & Global.Microsoft.VisualBasic.ChrW(32) & "'Set" & Global.Microsoft.VisualBasic.ChrW(32) & "Permissions'" & Global.Microsoft.VisualBasic.ChrW(32) & "button" & Global.Microsoft.VisualBasic.ChrW(32) & "below" & Global.Microsoft.VisualBasic.ChrW(32) & "to" & Global.Microsoft.VisualBasic.ChrW(32) & "specify" & Global.Microsoft.VisualBasic.ChrW(32) & "which" & Global.Microsoft.VisualBasic.ChrW(32) & "users" & Global.Microsoft.VisualBasic.ChrW(32) & "are" & Global.Microsoft.VisualBasic.ChrW(32) & "allowed" & Global.Microsoft.VisualBasic.ChrW(32) & "to" & Global.Microsoft.VisualBasic.ChrW(32) & "create" & Global.Microsoft.VisualBasic.ChrW(32) & "Private" & Global.Microsoft.VisualBasic.ChrW(32) & "Password" & Global.Microsoft.VisualBasic.ChrW(32) & "Lists" & Global.Microsoft.VisualBasic.ChrW(32) & "in" & Global.Microsoft.VisualBasic.ChrW(32) & "the" & Global.Microsoft.VisualBasic.ChrW(32) & "root" & Global.Microsoft.VisualBasic.ChrW(32) & "of" & Global.Microsoft.VisualBasic.ChrW(32) & "Passwords" & Global.Microsoft.VisualBasic.ChrW(32) & "Home:</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38958, 333, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlCreatePrivatePasswordListsInPasswordsHomeButton 建構 control CreatePrivatePasswordListsInPasswordsHomeButton。
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCreatePrivatePasswordListsInPasswordsHomeButton() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.CreatePrivatePasswordListsInPasswordsHomeButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CreatePrivatePasswordListsInPasswordsHomeButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39291, 168, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control153 建構 control。
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control153() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <strong>Specify" & Global.Microsoft.VisualBasic.ChrW(32) & "which" & Global.Microsoft.VisualBasic.ChrW(32) & "users" & Global.Microsoft.VisualBasic.ChrW(32) & "are" & Global.Microsoft.VisualBasic.ChrW(32) & "allowed" & Global.Microsoft.VisualBasic.ChrW(32) & "to" & Global.Microsoft.VisualBasic.ChrW(32) & "Drag-N-Drop" & Global.Microsoft.VisualBasic.ChrW(32) & "Password" & Global.Microsoft.VisualBasic.ChrW(32) & "Lists" & Global.Microsoft.VisualBasic.ChrW(32) & "around" & Global.Microsoft.VisualBasic.ChrW(32) & "in" & Global.Microsoft.VisualBasic.ChrW(32) & "the" & Global.Microsoft.VisualBasic.ChrW(32) & "Navigation" & Global.Microsoft.VisualBasic.ChrW(32) & "Tree:</strong>&nbsp;(this" & Global.Microsoft.VisualBasic.ChrW(32) & "assumes" & Global.Microsoft.VisualBasic.ChrW(32) & "they" & Global.Microsoft.VisualBasic.ChrW(32) & "have" & Global.Microsoft.VisualBasic.ChrW(32) & "the" & Global.Microsoft.VisualBasic.ChrW(32) & "required" & Global.Microsoft.VisualBasic.ChrW(32) & "permissions" & Global.Microsoft.VisualBasic.ChrW(32) & "on" & Global.Microsoft.VisualBasic.ChrW(32) & "the" & Global.Microsoft.VisualBasic.ChrW(32) & "Password" & Global.Microsoft.VisualBasic.ChrW(32) & "List)<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39459, 363, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlDragNDropButton 建構 control DragNDropButton。
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDragNDropButton() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.DragNDropButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DragNDropButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Drag-N-Drop Permissions"
        __ctrl.CausesValidation = False

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39822, 148, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control154 建構 control。
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control154() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <strong>Specify" & Global.Microsoft.VisualBasic.ChrW(32) & "which" & Global.Microsoft.VisualBasic.ChrW(32) & "users" & Global.Microsoft.VisualBasic.ChrW(32) & "are" & Global.Microsoft.VisualBasic.ChrW(32) & "to" & Global.Microsoft.VisualBasic.ChrW(32) & "use" & Global.Microsoft.VisualBasic.ChrW(32) & "the" & Global.Microsoft.VisualBasic.ChrW(32) & "Add" & Global.Microsoft.VisualBasic.ChrW(32) & "Password" & Global.Microsoft.VisualBasic.ChrW(32) & "List" & Global.Microsoft.VisualBasic.ChrW(32) & "Wizard:</strong>&nbsp;(this" & Global.Microsoft.VisualBasic.ChrW(32) & "is" & Global.Microsoft.VisualBasic.ChrW(32) & "not" & Global.Microsoft.VisualBasic.ChrW(32) & "applicable" & Global.Microsoft.VisualBasic.ChrW(32) & "if" & Global.Microsoft.VisualBasic.ChrW(32) & "a" & Global.Microsoft.VisualBasic.ChrW(32) & "User" & Global.Microsoft.VisualBasic.ChrW(32) & "Account" & Global.Microsoft.VisualBasic.ChrW(32) & "Policy" & Global.Microsoft.VisualBasic.ChrW(32) & "is" & Global.Microsoft.VisualBasic.ChrW(32) & "forcing" & Global.Microsoft.VisualBasic.ChrW(32) & "the" & Global.Microsoft.VisualBasic.ChrW(32) & "use" & Global.Microsoft.VisualBasic.ChrW(32) & "of" & Global.Microsoft.VisualBasic.ChrW(32) & "Password" & Global.Microsoft.VisualBasic.ChrW(32) & "List" & Global.Microsoft.VisualBasic.ChrW(32) & "settings)<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39970, 331, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlWizardButton 建構 control WizardButton。
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlWizardButton() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.WizardButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "WizardButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Use Add Password List Wizard"
        __ctrl.CausesValidation = False

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40301, 146, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control155 建構 control。
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control155() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <strong>If" & Global.Microsoft.VisualBasic.ChrW(32) & "users" & Global.Microsoft.VisualBasic.ChrW(32) & "are" & Global.Microsoft.VisualBasic.ChrW(32) & "using" & Global.Microsoft.VisualBasic.ChrW(32) & "the" & Global.Microsoft.VisualBasic.ChrW(32) & "'Add" & Global.Microsoft.VisualBasic.ChrW(32) & "Password" & Global.Microsoft.VisualBasic.ChrW(32) & "List" & Global.Microsoft.VisualBasic.ChrW(32) & "Wizard'," & Global.Microsoft.VisualBasic.ChrW(32) & "do" & Global.Microsoft.VisualBasic.ChrW(32) & "you" & Global.Microsoft.VisualBasic.ChrW(32) & "want" & Global.Microsoft.VisualBasic.ChrW(32) & "to" & Global.Microsoft.VisualBasic.ChrW(32) & "allow" & Global.Microsoft.VisualBasic.ChrW(32) & "them" & Global.Microsoft.VisualBasic.ChrW(32) & "to" & Global.Microsoft.VisualBasic.ChrW(32) & "disable" & Global.Microsoft.VisualBasic.ChrW(32) & "the" & Global.Microsoft.VisualBasic.ChrW(32) & "use" & Global.Microsoft.VisualBasic.ChrW(32) & "of" & Global.Microsoft.VisualBasic.ChrW(32) & "the" & Global.Microsoft.VisualBasic.ChrW(32) & "Wizard:</strong><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40447, 249, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control157 建構 control。
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control157() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control41() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <div" & Global.Microsoft.VisualBasic.ChrW(32) & "style=""padding:" & Global.Microsoft.VisualBasic.ChrW(32) & "10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br" & Global.Microsoft.VisualBasic.ChrW(32) & "/>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <strong>Disable" & Global.Microsoft.VisualBasic.ChrW(32) & "menus" & Global.Microsoft.VisualBasic.ChrW(32) & "with" & Global.Microsoft.VisualBasic.ChrW(32) & "no" & Global.Microsoft.VisualBasic.ChrW(32) & "access:</strong><br" & Global.Microsoft.VisualBasic.ChrW(32) & "/>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        ")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control42(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim __listItem As Global.System.Web.UI.WebControls.ListItem
        __listItem = Me.__BuildControl__control43
        __ctrl.Add(__listItem)
        __listItem = Me.__BuildControl__control44
        __ctrl.Add(__listItem)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control43() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control44() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "False"
        __ctrl.Text = "No"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDisableMenusWithNoAccess() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.DisableMenusWithNoAccess = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DisableMenusWithNoAccess"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.AutoPostBack = True
        Me.__BuildControl__control42(__ctrl.Items)

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control45() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br" & Global.Microsoft.VisualBasic.ChrW(32) & "/><br" & Global.Microsoft.VisualBasic.ChrW(32) & "/>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control46() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage38() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image38 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image38"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage32() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image32 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image32"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control47() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage5() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image5 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image5"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control48() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "1</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton1() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton1"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control50() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage6() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image6 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image6"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control51() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "2</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton2() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton2"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control53() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage7() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image7 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image7"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control54() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "3</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton3() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton3"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control56() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage1() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image1"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control57() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "4</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton4() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton4 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton4"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control59() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage9() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image9 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image9"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control60() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "5</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton5() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton5 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton5"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control62() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage10() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image10 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image10"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control63() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "6</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton6() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton6 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton6"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control65() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage11() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image11 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image11"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control66() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "7</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton7() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton7 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton7"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control68() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage12() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image12 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image12"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control69() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "8</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton8() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton8 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton8"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control71() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage13() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image13 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image13"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control72() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "9</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton9() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton9 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton9"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control74() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage33() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image33 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image33"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control75() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "26</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton26() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton26 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton26"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control77() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage21() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image21 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image21"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control78() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "14</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton14() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton14 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton14"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control80() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage3() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image3"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control81() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "10</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton10() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton10 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton10"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control83() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage18() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image18 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image18"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control84() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "22</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton22() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton22 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton22"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control86() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage17() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image17 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image17"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control87() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "12</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton12() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton12 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton12"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control89() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage35() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image35 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image35"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control90() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "27</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton27() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton27 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton27"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control92() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage23() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image23 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image23"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control93() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "16</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton16() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton16 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton16"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control95() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage24() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image24 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image24"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control96() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "17</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton17() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton17 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton17"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control98() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage25() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image25 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image25"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control99() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "18</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton18() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton18 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton18"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control101() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage36() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image36 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image36"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control102() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "28</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton28() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton28 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton28"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control104() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage4() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image4 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image4"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control105() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "15</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton15() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton15 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton15"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control107() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage26() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image26 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image26"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control108() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "30</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton30() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton30 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton30"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control110() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage19() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image19 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image19"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control111() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "23</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton23() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton23 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton23"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control113() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage37() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image37 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image37"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control114() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "29</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton29() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton29 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton29"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control116() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage39() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image39 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image39"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control117() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "36</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton36() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton36 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton36"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control119() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage28() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image28 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image28"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control120() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "32</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton32() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton32 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton32"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control122() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage29() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image29 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image29"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control123() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "33</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton33() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton33 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton33"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control125() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage30() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image30 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image30"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control126() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "34</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton34() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton34 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton34"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control128() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage14() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image14 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image14"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control129() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "13</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton13() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton13 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton13"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control131() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage15() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image15 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image15"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control132() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "11</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton11() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton11 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton11"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control134() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage16() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image16 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image16"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control135() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "19</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton19() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton19 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton19"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control137() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage27() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image27 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image27"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control138() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "31</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton31() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton31 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton31"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control140() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage20() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image20 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image20"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control141() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "20</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton20() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton20 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton20"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control143() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage31() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image31 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image31"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control144() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td><td>Menu" & Global.Microsoft.VisualBasic.ChrW(32) & "35</td><td>")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLinkButton35() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton35 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton35"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control146() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & "</td></tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control156(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim __listItem As Global.System.Web.UI.WebControls.ListItem
        __listItem = Me.__BuildControl__control157
        __ctrl.Add(__listItem)
        __listItem = Me.__BuildControl__control158
        __ctrl.Add(__listItem)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control158() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "False"
        __ctrl.Text = "No"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAllowDisableWizard() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.AllowDisableWizard = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AllowDisableWizard"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.AutoPostBack = True
        Me.__BuildControl__control156(__ctrl.Items)

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control159() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br" & Global.Microsoft.VisualBasic.ChrW(32) & "/><br" & Global.Microsoft.VisualBasic.ChrW(32) & "/>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordListOptionsPage() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.PasswordListOptionsPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordListOptionsPage"

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control151

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl2 = Me.__BuildControlCreateSharedPasswordListsInPasswordsHomeButton

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control152

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl4 = Me.__BuildControlCreatePrivatePasswordListsInPasswordsHomeButton

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control153

        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl6 = Me.__BuildControlDragNDropButton

        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control154

        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl8 = Me.__BuildControlWizardButton

        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control155

        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl10 = Me.__BuildControlAllowDisableWizard

        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As System.Web.UI.LiteralControl
        __ctrl11 = Me.__BuildControl__control159

        __parser.AddParsedSubObject(__ctrl11)

        Return __ctrl
    End Function

End Class
End Namespace
