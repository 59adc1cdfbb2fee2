' Assembles two tab views of the feature access admin page, one for menu access and one for
' password list options, as Telerik RadPageView controls holding literal HTML chunks interleaved
' with server controls. Each builder for a named control creates it, stores it in a page field,
' applies the page's stylesheet skin, sets its ID and display properties, and returns it to its
' caller. The two view builders call the smaller builders in a fixed sequence and append each
' result through IParserAccessor.AddParsedSubObject, so the order of calls is the render order. In
' the options view, the literal chunks only form balanced HTML when they are added in that order.
' The Yes/No radio list gets its two items from a helper that fills its Items collection after its
' properties are set.
Namespace ASP
Partial Public Class admin_featureaccess_default_aspx
    Inherits Global.admin_featureaccess_Default

    '''<summary>
    '''__BuildControlMenuAccessPage builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMenuAccessPage() As Global.Telerik.Web.UI.RadPageView
        ' Holds the view from creation to return. Every child below is appended to this one
        ' instance, so it must exist before the first AddParsedSubObject call.
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        ' The view is published through the MenuAccessPage field before any child is added, so
        ' page code using that field reaches the same instance that ends up populated. Calling
        ' this builder again would replace the field with a new, separate view.
        Me.MenuAccessPage = __ctrl

        ' The page's stylesheet skin is applied before ID and any other property, so values set
        ' afterwards in a builder take precedence over values coming from the skin.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The ID is the string FindControl matches and the base of the client-side ID. Renaming it
        ' breaks any lookup that uses this exact string.
        __ctrl.ID = "MenuAccessPage"

        ' For this view, AddParsedSubObject appends to the child controls. Each call below
        ' therefore places its control after all earlier ones, and moving a call moves the control
        ' on the rendered tab.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl

        ' The view opens with a literal chunk of markup followed by the DisableMenusWithNoAccess
        ' radio list. The image and link button rows come only after that.
        __ctrl1 = Me.__BuildControl__control40

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.RadioButtonList

        ' The radio list comes from its own builder. Only the returned control is used here, and
        ' it is added like every other child, with no extra setup at this level.
        __ctrl2 = Me.__BuildControlDisableMenusWithNoAccess

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl

        __ctrl3 = Me.__BuildControl__control44

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.Image

        ' Image38 and Image32, each followed by a literal, sit between the radio list and the
        ' first link button. They are not part of the four-step groups that begin at Image5, so
        ' treat them separately when editing the layout.
        __ctrl4 = Me.__BuildControlImage38

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl

        __ctrl5 = Me.__BuildControl__control45

        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.WebControls.Image

        __ctrl6 = Me.__BuildControlImage32

        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.LiteralControl

        __ctrl7 = Me.__BuildControl__control46

        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.System.Web.UI.WebControls.Image

        ' From here to the end, children come in groups of four: an image, a literal, a link
        ' button and a literal. Thirty-two such groups follow, each pairing one image with one
        ' link button.
        __ctrl8 = Me.__BuildControlImage5

        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As System.Web.UI.LiteralControl

        __ctrl9 = Me.__BuildControl__control47

        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As Global.System.Web.UI.WebControls.LinkButton

        ' LinkButton1 is the first of the 32 link buttons. A new row should be added as a whole
        ' group of four calls at the wanted position, so that its image and surrounding text stay
        ' next to its button.
        __ctrl10 = Me.__BuildControlLinkButton1

        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As System.Web.UI.LiteralControl

        __ctrl11 = Me.__BuildControl__control49

        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As Global.System.Web.UI.WebControls.Image

        __ctrl12 = Me.__BuildControlImage6

        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As System.Web.UI.LiteralControl

        __ctrl13 = Me.__BuildControl__control50

        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl14 = Me.__BuildControlLinkButton2

        __parser.AddParsedSubObject(__ctrl14)

        Dim __ctrl15 As System.Web.UI.LiteralControl

        __ctrl15 = Me.__BuildControl__control52

        __parser.AddParsedSubObject(__ctrl15)

        Dim __ctrl16 As Global.System.Web.UI.WebControls.Image

        __ctrl16 = Me.__BuildControlImage7

        __parser.AddParsedSubObject(__ctrl16)

        Dim __ctrl17 As System.Web.UI.LiteralControl

        __ctrl17 = Me.__BuildControl__control53

        __parser.AddParsedSubObject(__ctrl17)

        Dim __ctrl18 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl18 = Me.__BuildControlLinkButton3

        __parser.AddParsedSubObject(__ctrl18)

        Dim __ctrl19 As System.Web.UI.LiteralControl

        __ctrl19 = Me.__BuildControl__control55

        __parser.AddParsedSubObject(__ctrl19)

        Dim __ctrl20 As Global.System.Web.UI.WebControls.Image

        __ctrl20 = Me.__BuildControlImage1

        __parser.AddParsedSubObject(__ctrl20)

        Dim __ctrl21 As System.Web.UI.LiteralControl

        __ctrl21 = Me.__BuildControl__control56

        __parser.AddParsedSubObject(__ctrl21)

        Dim __ctrl22 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl22 = Me.__BuildControlLinkButton4

        __parser.AddParsedSubObject(__ctrl22)

        Dim __ctrl23 As System.Web.UI.LiteralControl

        __ctrl23 = Me.__BuildControl__control58

        __parser.AddParsedSubObject(__ctrl23)

        Dim __ctrl24 As Global.System.Web.UI.WebControls.Image

        __ctrl24 = Me.__BuildControlImage9

        __parser.AddParsedSubObject(__ctrl24)

        Dim __ctrl25 As System.Web.UI.LiteralControl

        __ctrl25 = Me.__BuildControl__control59

        __parser.AddParsedSubObject(__ctrl25)

        Dim __ctrl26 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl26 = Me.__BuildControlLinkButton5

        __parser.AddParsedSubObject(__ctrl26)

        Dim __ctrl27 As System.Web.UI.LiteralControl

        __ctrl27 = Me.__BuildControl__control61

        __parser.AddParsedSubObject(__ctrl27)

        Dim __ctrl28 As Global.System.Web.UI.WebControls.Image

        __ctrl28 = Me.__BuildControlImage10

        __parser.AddParsedSubObject(__ctrl28)

        Dim __ctrl29 As System.Web.UI.LiteralControl

        __ctrl29 = Me.__BuildControl__control62

        __parser.AddParsedSubObject(__ctrl29)

        Dim __ctrl30 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl30 = Me.__BuildControlLinkButton6

        __parser.AddParsedSubObject(__ctrl30)

        Dim __ctrl31 As System.Web.UI.LiteralControl

        __ctrl31 = Me.__BuildControl__control64

        __parser.AddParsedSubObject(__ctrl31)

        Dim __ctrl32 As Global.System.Web.UI.WebControls.Image

        __ctrl32 = Me.__BuildControlImage11

        __parser.AddParsedSubObject(__ctrl32)

        Dim __ctrl33 As System.Web.UI.LiteralControl

        __ctrl33 = Me.__BuildControl__control65

        __parser.AddParsedSubObject(__ctrl33)

        Dim __ctrl34 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl34 = Me.__BuildControlLinkButton7

        __parser.AddParsedSubObject(__ctrl34)

        Dim __ctrl35 As System.Web.UI.LiteralControl

        __ctrl35 = Me.__BuildControl__control67

        __parser.AddParsedSubObject(__ctrl35)

        Dim __ctrl36 As Global.System.Web.UI.WebControls.Image

        __ctrl36 = Me.__BuildControlImage12

        __parser.AddParsedSubObject(__ctrl36)

        Dim __ctrl37 As System.Web.UI.LiteralControl

        __ctrl37 = Me.__BuildControl__control68

        __parser.AddParsedSubObject(__ctrl37)

        Dim __ctrl38 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl38 = Me.__BuildControlLinkButton8

        __parser.AddParsedSubObject(__ctrl38)

        Dim __ctrl39 As System.Web.UI.LiteralControl

        __ctrl39 = Me.__BuildControl__control70

        __parser.AddParsedSubObject(__ctrl39)

        Dim __ctrl40 As Global.System.Web.UI.WebControls.Image

        __ctrl40 = Me.__BuildControlImage13

        __parser.AddParsedSubObject(__ctrl40)

        Dim __ctrl41 As System.Web.UI.LiteralControl

        __ctrl41 = Me.__BuildControl__control71

        __parser.AddParsedSubObject(__ctrl41)

        Dim __ctrl42 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl42 = Me.__BuildControlLinkButton9

        __parser.AddParsedSubObject(__ctrl42)

        Dim __ctrl43 As System.Web.UI.LiteralControl

        __ctrl43 = Me.__BuildControl__control73

        __parser.AddParsedSubObject(__ctrl43)

        Dim __ctrl44 As Global.System.Web.UI.WebControls.Image

        __ctrl44 = Me.__BuildControlImage33

        __parser.AddParsedSubObject(__ctrl44)

        Dim __ctrl45 As System.Web.UI.LiteralControl

        __ctrl45 = Me.__BuildControl__control74

        __parser.AddParsedSubObject(__ctrl45)

        Dim __ctrl46 As Global.System.Web.UI.WebControls.LinkButton

        ' The numeric suffixes do not follow placement. LinkButton26 sits after LinkButton9 and
        ' before LinkButton14, and Image33 precedes it. Position is set only by where the builder
        ' call appears in this sequence.
        __ctrl46 = Me.__BuildControlLinkButton26

        __parser.AddParsedSubObject(__ctrl46)

        Dim __ctrl47 As System.Web.UI.LiteralControl

        __ctrl47 = Me.__BuildControl__control76

        __parser.AddParsedSubObject(__ctrl47)

        Dim __ctrl48 As Global.System.Web.UI.WebControls.Image

        __ctrl48 = Me.__BuildControlImage21

        __parser.AddParsedSubObject(__ctrl48)

        Dim __ctrl49 As System.Web.UI.LiteralControl

        __ctrl49 = Me.__BuildControl__control77

        __parser.AddParsedSubObject(__ctrl49)

        Dim __ctrl50 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl50 = Me.__BuildControlLinkButton14

        __parser.AddParsedSubObject(__ctrl50)

        Dim __ctrl51 As System.Web.UI.LiteralControl

        __ctrl51 = Me.__BuildControl__control79

        __parser.AddParsedSubObject(__ctrl51)

        Dim __ctrl52 As Global.System.Web.UI.WebControls.Image

        __ctrl52 = Me.__BuildControlImage3

        __parser.AddParsedSubObject(__ctrl52)

        Dim __ctrl53 As System.Web.UI.LiteralControl

        __ctrl53 = Me.__BuildControl__control80

        __parser.AddParsedSubObject(__ctrl53)

        Dim __ctrl54 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl54 = Me.__BuildControlLinkButton10

        __parser.AddParsedSubObject(__ctrl54)

        Dim __ctrl55 As System.Web.UI.LiteralControl

        __ctrl55 = Me.__BuildControl__control82

        __parser.AddParsedSubObject(__ctrl55)

        Dim __ctrl56 As Global.System.Web.UI.WebControls.Image

        __ctrl56 = Me.__BuildControlImage18

        __parser.AddParsedSubObject(__ctrl56)

        Dim __ctrl57 As System.Web.UI.LiteralControl

        __ctrl57 = Me.__BuildControl__control83

        __parser.AddParsedSubObject(__ctrl57)

        Dim __ctrl58 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl58 = Me.__BuildControlLinkButton22

        __parser.AddParsedSubObject(__ctrl58)

        Dim __ctrl59 As System.Web.UI.LiteralControl

        __ctrl59 = Me.__BuildControl__control85

        __parser.AddParsedSubObject(__ctrl59)

        Dim __ctrl60 As Global.System.Web.UI.WebControls.Image

        __ctrl60 = Me.__BuildControlImage17

        __parser.AddParsedSubObject(__ctrl60)

        Dim __ctrl61 As System.Web.UI.LiteralControl

        __ctrl61 = Me.__BuildControl__control86

        __parser.AddParsedSubObject(__ctrl61)

        Dim __ctrl62 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl62 = Me.__BuildControlLinkButton12

        __parser.AddParsedSubObject(__ctrl62)

        Dim __ctrl63 As System.Web.UI.LiteralControl

        __ctrl63 = Me.__BuildControl__control88

        __parser.AddParsedSubObject(__ctrl63)

        Dim __ctrl64 As Global.System.Web.UI.WebControls.Image

        __ctrl64 = Me.__BuildControlImage35

        __parser.AddParsedSubObject(__ctrl64)

        Dim __ctrl65 As System.Web.UI.LiteralControl

        __ctrl65 = Me.__BuildControl__control89

        __parser.AddParsedSubObject(__ctrl65)

        Dim __ctrl66 As Global.System.Web.UI.WebControls.LinkButton

        ' LinkButton27 follows LinkButton12 and precedes LinkButton16, another case where a
        ' neighbouring row cannot be found by counting suffixes.
        __ctrl66 = Me.__BuildControlLinkButton27

        __parser.AddParsedSubObject(__ctrl66)

        Dim __ctrl67 As System.Web.UI.LiteralControl

        __ctrl67 = Me.__BuildControl__control91

        __parser.AddParsedSubObject(__ctrl67)

        Dim __ctrl68 As Global.System.Web.UI.WebControls.Image

        __ctrl68 = Me.__BuildControlImage23

        __parser.AddParsedSubObject(__ctrl68)

        Dim __ctrl69 As System.Web.UI.LiteralControl

        __ctrl69 = Me.__BuildControl__control92

        __parser.AddParsedSubObject(__ctrl69)

        Dim __ctrl70 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl70 = Me.__BuildControlLinkButton16

        __parser.AddParsedSubObject(__ctrl70)

        Dim __ctrl71 As System.Web.UI.LiteralControl

        __ctrl71 = Me.__BuildControl__control94

        __parser.AddParsedSubObject(__ctrl71)

        Dim __ctrl72 As Global.System.Web.UI.WebControls.Image

        __ctrl72 = Me.__BuildControlImage24

        __parser.AddParsedSubObject(__ctrl72)

        Dim __ctrl73 As System.Web.UI.LiteralControl

        __ctrl73 = Me.__BuildControl__control95

        __parser.AddParsedSubObject(__ctrl73)

        Dim __ctrl74 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl74 = Me.__BuildControlLinkButton17

        __parser.AddParsedSubObject(__ctrl74)

        Dim __ctrl75 As System.Web.UI.LiteralControl

        __ctrl75 = Me.__BuildControl__control97

        __parser.AddParsedSubObject(__ctrl75)

        Dim __ctrl76 As Global.System.Web.UI.WebControls.Image

        __ctrl76 = Me.__BuildControlImage25

        __parser.AddParsedSubObject(__ctrl76)

        Dim __ctrl77 As System.Web.UI.LiteralControl

        __ctrl77 = Me.__BuildControl__control98

        __parser.AddParsedSubObject(__ctrl77)

        Dim __ctrl78 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl78 = Me.__BuildControlLinkButton18

        __parser.AddParsedSubObject(__ctrl78)

        Dim __ctrl79 As System.Web.UI.LiteralControl

        __ctrl79 = Me.__BuildControl__control100

        __parser.AddParsedSubObject(__ctrl79)

        Dim __ctrl80 As Global.System.Web.UI.WebControls.Image

        __ctrl80 = Me.__BuildControlImage36

        __parser.AddParsedSubObject(__ctrl80)

        Dim __ctrl81 As System.Web.UI.LiteralControl

        __ctrl81 = Me.__BuildControl__control101

        __parser.AddParsedSubObject(__ctrl81)

        Dim __ctrl82 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl82 = Me.__BuildControlLinkButton28

        __parser.AddParsedSubObject(__ctrl82)

        Dim __ctrl83 As System.Web.UI.LiteralControl

        __ctrl83 = Me.__BuildControl__control103

        __parser.AddParsedSubObject(__ctrl83)

        Dim __ctrl84 As Global.System.Web.UI.WebControls.Image

        __ctrl84 = Me.__BuildControlImage26

        __parser.AddParsedSubObject(__ctrl84)

        Dim __ctrl85 As System.Web.UI.LiteralControl

        __ctrl85 = Me.__BuildControl__control104

        __parser.AddParsedSubObject(__ctrl85)

        Dim __ctrl86 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl86 = Me.__BuildControlLinkButton30

        __parser.AddParsedSubObject(__ctrl86)

        Dim __ctrl87 As System.Web.UI.LiteralControl

        __ctrl87 = Me.__BuildControl__control106

        __parser.AddParsedSubObject(__ctrl87)

        Dim __ctrl88 As Global.System.Web.UI.WebControls.Image

        __ctrl88 = Me.__BuildControlImage19

        __parser.AddParsedSubObject(__ctrl88)

        Dim __ctrl89 As System.Web.UI.LiteralControl

        __ctrl89 = Me.__BuildControl__control107

        __parser.AddParsedSubObject(__ctrl89)

        Dim __ctrl90 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl90 = Me.__BuildControlLinkButton23

        __parser.AddParsedSubObject(__ctrl90)

        Dim __ctrl91 As System.Web.UI.LiteralControl

        __ctrl91 = Me.__BuildControl__control109

        __parser.AddParsedSubObject(__ctrl91)

        Dim __ctrl92 As Global.System.Web.UI.WebControls.Image

        __ctrl92 = Me.__BuildControlImage37

        __parser.AddParsedSubObject(__ctrl92)

        Dim __ctrl93 As System.Web.UI.LiteralControl

        __ctrl93 = Me.__BuildControl__control110

        __parser.AddParsedSubObject(__ctrl93)

        Dim __ctrl94 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl94 = Me.__BuildControlLinkButton29

        __parser.AddParsedSubObject(__ctrl94)

        Dim __ctrl95 As System.Web.UI.LiteralControl

        __ctrl95 = Me.__BuildControl__control112

        __parser.AddParsedSubObject(__ctrl95)

        Dim __ctrl96 As Global.System.Web.UI.WebControls.Image

        __ctrl96 = Me.__BuildControlImage39

        __parser.AddParsedSubObject(__ctrl96)

        Dim __ctrl97 As System.Web.UI.LiteralControl

        __ctrl97 = Me.__BuildControl__control113

        __parser.AddParsedSubObject(__ctrl97)

        Dim __ctrl98 As Global.System.Web.UI.WebControls.LinkButton

        ' LinkButton36 has the highest suffix of all the link buttons, yet it appears before
        ' LinkButton32, 33 and 34 and well before LinkButton35, which is the last one.
        __ctrl98 = Me.__BuildControlLinkButton36

        __parser.AddParsedSubObject(__ctrl98)

        Dim __ctrl99 As System.Web.UI.LiteralControl

        __ctrl99 = Me.__BuildControl__control115

        __parser.AddParsedSubObject(__ctrl99)

        Dim __ctrl100 As Global.System.Web.UI.WebControls.Image

        __ctrl100 = Me.__BuildControlImage28

        __parser.AddParsedSubObject(__ctrl100)

        Dim __ctrl101 As System.Web.UI.LiteralControl

        __ctrl101 = Me.__BuildControl__control116

        __parser.AddParsedSubObject(__ctrl101)

        Dim __ctrl102 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl102 = Me.__BuildControlLinkButton32

        __parser.AddParsedSubObject(__ctrl102)

        Dim __ctrl103 As System.Web.UI.LiteralControl

        __ctrl103 = Me.__BuildControl__control118

        __parser.AddParsedSubObject(__ctrl103)

        Dim __ctrl104 As Global.System.Web.UI.WebControls.Image

        __ctrl104 = Me.__BuildControlImage29

        __parser.AddParsedSubObject(__ctrl104)

        Dim __ctrl105 As System.Web.UI.LiteralControl

        __ctrl105 = Me.__BuildControl__control119

        __parser.AddParsedSubObject(__ctrl105)

        Dim __ctrl106 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl106 = Me.__BuildControlLinkButton33

        __parser.AddParsedSubObject(__ctrl106)

        Dim __ctrl107 As System.Web.UI.LiteralControl

        __ctrl107 = Me.__BuildControl__control121

        __parser.AddParsedSubObject(__ctrl107)

        Dim __ctrl108 As Global.System.Web.UI.WebControls.Image

        __ctrl108 = Me.__BuildControlImage30

        __parser.AddParsedSubObject(__ctrl108)

        Dim __ctrl109 As System.Web.UI.LiteralControl

        __ctrl109 = Me.__BuildControl__control122

        __parser.AddParsedSubObject(__ctrl109)

        Dim __ctrl110 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl110 = Me.__BuildControlLinkButton34

        __parser.AddParsedSubObject(__ctrl110)

        Dim __ctrl111 As System.Web.UI.LiteralControl

        __ctrl111 = Me.__BuildControl__control124

        __parser.AddParsedSubObject(__ctrl111)

        Dim __ctrl112 As Global.System.Web.UI.WebControls.Image

        __ctrl112 = Me.__BuildControlImage14

        __parser.AddParsedSubObject(__ctrl112)

        Dim __ctrl113 As System.Web.UI.LiteralControl

        __ctrl113 = Me.__BuildControl__control125

        __parser.AddParsedSubObject(__ctrl113)

        Dim __ctrl114 As Global.System.Web.UI.WebControls.LinkButton

        ' LinkButton13 and LinkButton11, in the next group, come late in the sequence despite
        ' their low suffixes, after the groups holding LinkButton32 to 34.
        __ctrl114 = Me.__BuildControlLinkButton13

        __parser.AddParsedSubObject(__ctrl114)

        Dim __ctrl115 As System.Web.UI.LiteralControl

        __ctrl115 = Me.__BuildControl__control127

        __parser.AddParsedSubObject(__ctrl115)

        Dim __ctrl116 As Global.System.Web.UI.WebControls.Image

        __ctrl116 = Me.__BuildControlImage15

        __parser.AddParsedSubObject(__ctrl116)

        Dim __ctrl117 As System.Web.UI.LiteralControl

        __ctrl117 = Me.__BuildControl__control128

        __parser.AddParsedSubObject(__ctrl117)

        Dim __ctrl118 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl118 = Me.__BuildControlLinkButton11

        __parser.AddParsedSubObject(__ctrl118)

        Dim __ctrl119 As System.Web.UI.LiteralControl

        __ctrl119 = Me.__BuildControl__control130

        __parser.AddParsedSubObject(__ctrl119)

        Dim __ctrl120 As Global.System.Web.UI.WebControls.Image

        __ctrl120 = Me.__BuildControlImage16

        __parser.AddParsedSubObject(__ctrl120)

        Dim __ctrl121 As System.Web.UI.LiteralControl

        __ctrl121 = Me.__BuildControl__control131

        __parser.AddParsedSubObject(__ctrl121)

        Dim __ctrl122 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl122 = Me.__BuildControlLinkButton19

        __parser.AddParsedSubObject(__ctrl122)

        Dim __ctrl123 As System.Web.UI.LiteralControl

        __ctrl123 = Me.__BuildControl__control133

        __parser.AddParsedSubObject(__ctrl123)

        Dim __ctrl124 As Global.System.Web.UI.WebControls.Image

        __ctrl124 = Me.__BuildControlImage27

        __parser.AddParsedSubObject(__ctrl124)

        Dim __ctrl125 As System.Web.UI.LiteralControl

        __ctrl125 = Me.__BuildControl__control134

        __parser.AddParsedSubObject(__ctrl125)

        Dim __ctrl126 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl126 = Me.__BuildControlLinkButton31

        __parser.AddParsedSubObject(__ctrl126)

        Dim __ctrl127 As System.Web.UI.LiteralControl

        __ctrl127 = Me.__BuildControl__control136

        __parser.AddParsedSubObject(__ctrl127)

        Dim __ctrl128 As Global.System.Web.UI.WebControls.Image

        __ctrl128 = Me.__BuildControlImage20

        __parser.AddParsedSubObject(__ctrl128)

        Dim __ctrl129 As System.Web.UI.LiteralControl

        __ctrl129 = Me.__BuildControl__control137

        __parser.AddParsedSubObject(__ctrl129)

        Dim __ctrl130 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl130 = Me.__BuildControlLinkButton20

        __parser.AddParsedSubObject(__ctrl130)

        Dim __ctrl131 As System.Web.UI.LiteralControl

        __ctrl131 = Me.__BuildControl__control139

        __parser.AddParsedSubObject(__ctrl131)

        Dim __ctrl132 As Global.System.Web.UI.WebControls.Image

        __ctrl132 = Me.__BuildControlImage31

        __parser.AddParsedSubObject(__ctrl132)

        Dim __ctrl133 As System.Web.UI.LiteralControl

        __ctrl133 = Me.__BuildControl__control140

        __parser.AddParsedSubObject(__ctrl133)

        Dim __ctrl134 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl134 = Me.__BuildControlLinkButton35

        __parser.AddParsedSubObject(__ctrl134)

        Dim __ctrl135 As System.Web.UI.LiteralControl

        __ctrl135 = Me.__BuildControl__control142

        ' The last of the 135 children is a literal, so the view ends with markup and not with a
        ' control. 68 literals, 34 images, 32 link buttons and the radio list make up that total.
        __parser.AddParsedSubObject(__ctrl135)

        ' This runs only after every child is attached. The literal builders in this document pass
        ' True as the last argument, while the builders of link buttons, radio lists and views
        ' pass False.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 11313, 24791, False)
        ' Returns the fully populated view. Nothing here attaches it to a parent, so the caller
        ' decides where it is placed.
        __BuildControlMenuAccessPage = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control143 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control143() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Holds only line breaks, spaces and two HTML comments marking the end of the menu access
        ' tab and the start of the password list options tab. The browser receives it but renders
        ' nothing visible.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
        "                <!-- End of Menu Access Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Password List Options Tab -->" & vbCrLf &
        "                ")

        ' Like every literal builder here, this passes True as the last argument.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36104, 134, True)
        __BuildControl__control143 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control144 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control144() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Opens a padded div and a fieldset with a legend, and both are left open after this
        ' chunk. control152 closes them, so both literals must go to the same parent, with this
        ' one first. Doubled quote marks are VB string escapes and reach the output as one double
        ' quote character each.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
        "                    <div style=""padding: 10px;"">" & vbCrLf &
        "                        <br />" & vbCrLf &
        "                         Please select which users have access to various Password List features below." & vbCrLf &
        "                        <br /><br />" & vbCrLf &
        "                        " & vbCrLf &
        "                        <fieldset style=""height: 100%;"">" & vbCrLf & vbCrLf &
        "                            <legend class=""title"">Password List Features</legend>" & vbCrLf &
        "                        " & vbCrLf &
        "                            <strong>Use the 'Set Permissions' button below to specify which users are allowed to create Shared Password Lists in the root of Passwords Home:</strong>" & vbCrLf &
        "                            <br /><br />" & vbCrLf &
        "                            ")

        ' The literal is returned without an ID or skin, since only markup text is set on it.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36303, 677, True)
        __BuildControl__control144 = __ctrl
    End Function

    '''<summary>
    '''__BuildControlCreateSharedPasswordListsInPasswordsHomeButton builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCreateSharedPasswordListsInPasswordsHomeButton() As Global.System.Web.UI.WebControls.LinkButton
        ' Builds the first of the four link buttons in the options view. All four are built the
        ' same way and differ only in field, ID and Text.
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        ' The button is stored in the page field before its properties are set. Once building
        ' finishes, page code reading CreateSharedPasswordListsInPasswordsHomeButton sees the
        ' fully configured button.
        Me.CreateSharedPasswordListsInPasswordsHomeButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CreateSharedPasswordListsInPasswordsHomeButton"
        ' The CSS class is written to the rendered anchor's class attribute. All four link buttons
        ' in this view use the same class.
        __ctrl.CssClass = "stLink2"
        ' This caption is identical to CreatePrivatePasswordListsInPasswordsHomeButton's. On the
        ' server, the two can only be told apart by ID, by field or by the event source, never by
        ' Text.
        __ctrl.Text = "Set Permissions"
        ' A click posts back without running the page's validators, so invalid input elsewhere on
        ' the page cannot stop the postback.
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36980, 167, False)
        __BuildControlCreateSharedPasswordListsInPasswordsHomeButton = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control145 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control145() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Three line breaks separate the shared list button from the heading of the private list
        ' setting. That heading introduces the button built next.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
        "                        " & vbCrLf &
        "                            <br /><br /><br />" & vbCrLf & vbCrLf &
        "                             <strong>Use the 'Set Permissions' button below to specify which users are allowed to create Private Password Lists in the root of Passwords Home:</strong>" & vbCrLf &
        "                            <br /><br />" & vbCrLf &
        "                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37147, 333, True)
        __BuildControl__control145 = __ctrl
    End Function

    '''<summary>
    '''__BuildControlCreatePrivatePasswordListsInPasswordsHomeButton builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCreatePrivatePasswordListsInPasswordsHomeButton() As Global.System.Web.UI.WebControls.LinkButton
        ' Same construction as the shared list button, with the private list field and ID.
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        ' Storing the button in the page field makes it reachable from page code, the same way as
        ' the other three buttons.
        Me.CreatePrivatePasswordListsInPasswordsHomeButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CreatePrivatePasswordListsInPasswordsHomeButton"
        __ctrl.CssClass = "stLink2"
        ' Same caption as the shared list button. Only the heading in control145 tells the user
        ' which setting this one governs.
        __ctrl.Text = "Set Permissions"
        ' Skips validation on click, the same as the other link buttons in this view.
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37480, 168, False)
        __BuildControlCreatePrivatePasswordListsInPasswordsHomeButton = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control146 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control146() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Heading for the drag-and-drop setting. The nbsp entity keeps the bold heading and the
        ' note in parentheses on one line where they meet.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
        "                        " & vbCrLf &
        "                            <br /><br /><br />" & vbCrLf & vbCrLf &
        "                            <strong>Specify which users are allowed to Drag-N-Drop Password Lists around in the Navigation Tree:</strong>&nbsp;(this assumes they have the required permissions on the Password List)<br />" & vbCrLf &
        "                            <br />" & vbCrLf &
        "                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37648, 363, True)
        __BuildControl__control146 = __ctrl
    End Function

    '''<summary>
    '''__BuildControlDragNDropButton builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDragNDropButton() As Global.System.Web.UI.WebControls.LinkButton
        ' Builds the drag-and-drop button, the third link button in the options view.
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        ' Stored in the DragNDropButton field so page code can reach it after the view is built.
        Me.DragNDropButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DragNDropButton"
        __ctrl.CssClass = "stLink2"
        ' Unlike the two Set Permissions buttons, this caption names its setting, so the button is
        ' identifiable by Text as well as by ID.
        __ctrl.Text = "Set Drag-N-Drop Permissions"
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38011, 148, False)
        __BuildControlDragNDropButton = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control147 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control147() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Heading for the wizard setting. Its note in parentheses is plain text and does not
        ' change what the button below does.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
        "                            <br /><br /><br />" & vbCrLf & vbCrLf &
        "                            <strong>Specify which users are to use the Add Password List Wizard:</strong>&nbsp;(this is not applicable if a User Account Policy is forcing the use of Password List settings)<br />" & vbCrLf &
        "                            <br />" & vbCrLf &
        "                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38159, 331, True)
        __BuildControl__control147 = __ctrl
    End Function

    '''<summary>
    '''__BuildControlWizardButton builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlWizardButton() As Global.System.Web.UI.WebControls.LinkButton
        ' Builds the wizard button, the last of the four link buttons in the options view.
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        ' Stored in the WizardButton field, the same as the other link buttons.
        Me.WizardButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "WizardButton"
        __ctrl.CssClass = "stLink2"
        ' The caption names the wizard setting, so it is distinct from the Set Permissions
        ' captions.
        __ctrl.Text = "Use Add Password List Wizard"
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38490, 146, False)
        __BuildControlWizardButton = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control148 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control148() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Ends with a single br and no blank line, unlike the earlier headings, so the radio list
        ' added next renders directly under the question.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
        "                            <br /><br /><br />" & vbCrLf & vbCrLf &
        "                            <strong>If users are using the 'Add Password List Wizard', do you want to allow them to disable the use of the Wizard:</strong><br />" & vbCrLf &
        "                                ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38636, 249, True)
        __BuildControl__control148 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control150 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control150() As Global.System.Web.UI.WebControls.ListItem
        ' The item's Selected flag is never set, so it starts unselected.
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        ' The stored value is the string True and the displayed text is Yes. Code reading
        ' SelectedValue gets the string True, which Boolean.Parse would turn into a Boolean.
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        ' ListItem is not a control, so this builder sets no ID, applies no skin and records no
        ' trace data.
        __BuildControl__control150 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control151 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control151() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        ' Choosing No gives SelectedValue the string False. With only these two items, a selected
        ' value can only be True or False.
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        __BuildControl__control151 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control149 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control149(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        ' Adds Yes before No, so Yes is index 0 and No is index 1. Calling this again on the same
        ' collection would append a second pair, because Add does not skip duplicates.
        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = Me.__BuildControl__control150

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control151

        __ctrl.Add(listItem)
    End Sub

    '''<summary>
    '''__BuildControlAllowDisableAddPLWizard builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAllowDisableAddPLWizard() As Global.System.Web.UI.WebControls.RadioButtonList
        ' The only control in this document whose child items come from a separate helper.
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        ' Stored in the AllowDisableAddPLWizard field before the items are added, so page code
        ' reading the field sees the same list that receives them.
        Me.AllowDisableAddPLWizard = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AllowDisableAddPLWizard"
        ' Horizontal layout renders Yes and No side by side on one line instead of stacked.
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Together with AutoPostBack, this means changing the selection posts back without running
        ' the page's validators.
        __ctrl.CausesValidation = False
        ' Each change of selection submits the form immediately. Neither item sets Selected, so
        ' SelectedIndex stays at -1 until code or the user picks an answer.
        __ctrl.AutoPostBack = True

        ' The items are added after the properties are set. The helper writes straight into this
        ' list's Items collection and returns nothing.
        Me.__BuildControl__control149(__ctrl.Items)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38885, 361, False)
        __BuildControlAllowDisableAddPLWizard = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control152 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control152() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Closes the fieldset and div opened in control144. Any child added after this literal
        ' would render outside both.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
        "                                 " & vbCrLf &
        "                                <br />" & vbCrLf &
        "                        </fieldset>                      " & vbCrLf &
        "                    </div>" & vbCrLf & vbCrLf &
        "                ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 39246, 182, True)
        __BuildControl__control152 = __ctrl
    End Function

    '''<summary>
    '''__BuildControlPasswordListOptionsPage builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordListOptionsPage() As Global.Telerik.Web.UI.RadPageView
        ' Built the same way as the menu access view, but with eleven children: six literal chunks
        ' alternating with five controls, namely four link buttons and one radio list. It starts
        ' and ends with a literal.
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        ' Publishes the view through the PasswordListOptionsPage field before any child is added.
        ' Calling this builder again would point the field at a new view.
        Me.PasswordListOptionsPage = __ctrl

        ' Skin first, then ID, so the ID set here is not affected by the skin.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordListOptionsPage"

        ' Children appended through this accessor render in call order. That order keeps the div
        ' and fieldset from control144 open until control152 closes them.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl

        ' control144 must be the first child because it opens the div and fieldset that enclose
        ' every later child.
        __ctrl1 = Me.__BuildControl__control144

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.LinkButton

        ' Each link button directly follows the literal holding its heading. Moving one without
        ' its heading would put it under the wrong question.
        __ctrl2 = Me.__BuildControlCreateSharedPasswordListsInPasswordsHomeButton

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl

        __ctrl3 = Me.__BuildControl__control145

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.LinkButton

        ' The second Set Permissions button. Its heading is control145, added just before it.
        __ctrl4 = Me.__BuildControlCreatePrivatePasswordListsInPasswordsHomeButton

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl

        __ctrl5 = Me.__BuildControl__control146

        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.WebControls.LinkButton

        ' The drag-and-drop button follows its heading in control146.
        __ctrl6 = Me.__BuildControlDragNDropButton

        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.LiteralControl

        __ctrl7 = Me.__BuildControl__control147

        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.System.Web.UI.WebControls.LinkButton

        ' The wizard button follows its heading in control147.
        __ctrl8 = Me.__BuildControlWizardButton

        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As System.Web.UI.LiteralControl

        ' This question heading ends with a single br, so the radio list added next sits directly
        ' beneath it.
        __ctrl9 = Me.__BuildControl__control148

        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As Global.System.Web.UI.WebControls.RadioButtonList

        ' The radio list answers the question in control148 and is the only control in this view
        ' whose selection posts back by itself.
        __ctrl10 = Me.__BuildControlAllowDisableAddPLWizard

        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As System.Web.UI.LiteralControl

        ' Added last so that it closes the markup opened by control144. A child appended after it
        ' would render outside the fieldset and div.
        __ctrl11 = Me.__BuildControl__control152

        __parser.AddParsedSubObject(__ctrl11)

        ' This runs after all eleven children are attached, with False as the last argument, like
        ' the other view builder.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36238, 3212, False)
        ' Returns the populated options view. Where it is placed is left to the caller.
        __BuildControlPasswordListOptionsPage = __ctrl
    End Function


End Class
End Namespace
