Namespace ASP
Partial Public Class admin_featureaccess_default_aspx
    Inherits Global.admin_featureaccess_Default

    '''<summary>
    '''__BuildControl__control211 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control211(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As System.Web.UI.WebControls.ListItem

        listItem = Me.__BuildControl__control212()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control213()

        __ctrl.Add(listItem)
    End Sub

    '''<summary>
    '''__BuildControlFeature4 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFeature4() As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As System.Web.UI.WebControls.RadioButtonList

        __ctrl = New System.Web.UI.WebControls.RadioButtonList

        Me.Feature4 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Feature4"
        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.Enabled = False

        Me.__BuildControl__control211(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57376, 341, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control214 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control214() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                     </td>" & _
                    ChrW(13) & ChrW(10) & "                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & _
                    ChrW(13) & ChrW(10) & "                                     <td style=""vertical-align: middle;"">" & _
                    ChrW(13) & ChrW(10) & "                                          ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57717, 261, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlRequestCodeButton4 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequestCodeButton4() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton

        Me.RequestCodeButton4 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RequestCodeButton4"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Generate Request Code"
        __ctrl.CausesValidation = False

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57978, 145, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control215 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control215() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                     </td>" & _
                    ChrW(13) & ChrW(10) & "                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & _
                    ChrW(13) & ChrW(10) & "                                     <td style=""vertical-align: middle;"">" & _
                    ChrW(13) & ChrW(10) & "                                         ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58123, 260, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlCode4 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCode4() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox

        Me.Code4 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Code4"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = CType(300,Integer)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58383, 83, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control216 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control216() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                     </td>" & _
                    ChrW(13) & ChrW(10) & "                                 </tr>" & _
                    ChrW(13) & ChrW(10) & "                             </table>" & _
                    ChrW(13) & ChrW(10) & "                             " & _
                    ChrW(13) & ChrW(10) & "                             <br /><br />" & _
                    ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "                             <strong>Allow the use of Multiple Open Tabs in your browser when using Passwordstate (Excludes Permalinks):</strong><br />" & _
                    ChrW(13) & ChrW(10) & "                             <table style=""padding: 0px; border: 0px;"">" & _
                    ChrW(13) & ChrW(10) & "                                 <tr>" & _
                    ChrW(13) & ChrW(10) & "                                     <td style=""vertical-align: middle;"">" & _
                    ChrW(13) & ChrW(10) & "                                         ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58466, 582, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control218 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control218() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"
        __ctrl.Text = "Yes"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control219 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control219() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"
        __ctrl.Text = "No"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control217 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control217(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As System.Web.UI.WebControls.ListItem

        listItem = Me.__BuildControl__control218()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control219()

        __ctrl.Add(listItem)
    End Sub

    '''<summary>
    '''__BuildControlFeature5 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFeature5() As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As System.Web.UI.WebControls.RadioButtonList

        __ctrl = New System.Web.UI.WebControls.RadioButtonList

        Me.Feature5 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Feature5"
        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.Enabled = False

        Me.__BuildControl__control217(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59048, 341, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control220 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control220() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                     </td>" & _
                    ChrW(13) & ChrW(10) & "                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & _
                    ChrW(13) & ChrW(10) & "                                     <td style=""vertical-align: middle;"">" & _
                    ChrW(13) & ChrW(10) & "                                          ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59389, 261, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlRequestCodeButton5 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequestCodeButton5() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton

        Me.RequestCodeButton5 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RequestCodeButton5"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Generate Request Code"
        __ctrl.CausesValidation = False

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59650, 145, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control221 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control221() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                     </td>" & _
                    ChrW(13) & ChrW(10) & "                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & _
                    ChrW(13) & ChrW(10) & "                                     <td style=""vertical-align: middle;"">" & _
                    ChrW(13) & ChrW(10) & "                                         ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59795, 260, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlCode5 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCode5() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox

        Me.Code5 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Code5"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = CType(300,Integer)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60055, 83, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control222 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control222() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                     </td>" & _
                    ChrW(13) & ChrW(10) & "                                 </tr>" & _
                    ChrW(13) & ChrW(10) & "                             </table>" & _
                    ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "                             <br /><br />" & _
                    ChrW(13) & ChrW(10) & "                            If needed, you can clear any Request Codes above by clicking the following button:&nbsp;&nbsp;" & _
                    ChrW(13) & ChrW(10) & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60138, 322, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlClearButton builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlClearButton() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton

        Me.ClearButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "ClearButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Clear Request Codes"
        __ctrl.CausesValidation = False

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60460, 136, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control223 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control223() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                            <br /><br />" & _
                    ChrW(13) & ChrW(10) & "                        </fieldset>" & _
                    ChrW(13) & ChrW(10) & "        " & _
                    ChrW(13) & ChrW(10) & "                         <fieldset style=""height: 100%;"">" & _
                    ChrW(13) & ChrW(10) & "                            <legend class=""title"">Unlock Feature</legend>" & _
                    ChrW(13) & ChrW(10) & "                                Once CybeNex provides you with the appropriate Unlock Code, enter it below and click the Unlock button.<br /><br />" & _
                    ChrW(13) & ChrW(10) & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60596, 412, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlUnlockCode builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUnlockCode() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox

        Me.UnlockCode = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "UnlockCode"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(700, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = CType(700,Integer)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61008, 88, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control224 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control224() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(" ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61096, 1, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlUnlockButton builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUnlockButton() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton

        Me.UnlockButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "UnlockButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Unlock"
        __ctrl.CausesValidation = False

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61097, 124, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control225 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control225() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                             <br /><br />" & _
                    ChrW(13) & ChrW(10) & "                             </fieldset>                         " & _
                    ChrW(13) & ChrW(10) & "                        <br />" & _
                    ChrW(13) & ChrW(10) & "                    </div>" & _
                    ChrW(13) & ChrW(10) & "                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61221, 188, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlRadPageView1 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadPageView1() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.RadPageView1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RadPageView1"

        Dim parser As System.Web.UI.IParserAccessor

        parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __control1 As System.Web.UI.LiteralControl

        __control1 = Me.__BuildControl__control190()

        parser.AddParsedSubObject(__control1)

        Dim __control2 As System.Web.UI.WebControls.Label

        __control2 = Me.__BuildControlFIPSAlert()

        parser.AddParsedSubObject(__control2)

        Dim __control3 As System.Web.UI.LiteralControl

        __control3 = Me.__BuildControl__control192()

        parser.AddParsedSubObject(__control3)

        Dim __control4 As System.Web.UI.WebControls.RadioButtonList

        __control4 = Me.__BuildControlFeature1()

        parser.AddParsedSubObject(__control4)

        Dim __control5 As System.Web.UI.LiteralControl

        __control5 = Me.__BuildControl__control196()

        parser.AddParsedSubObject(__control5)

        Dim __control6 As System.Web.UI.WebControls.LinkButton

        __control6 = Me.__BuildControlRequestCodeButton1()

        parser.AddParsedSubObject(__control6)

        Dim __control7 As System.Web.UI.LiteralControl

        __control7 = Me.__BuildControl__control197()

        parser.AddParsedSubObject(__control7)

        Dim __control8 As System.Web.UI.WebControls.TextBox

        __control8 = Me.__BuildControlCode1()

        parser.AddParsedSubObject(__control8)

        Dim __control9 As System.Web.UI.LiteralControl

        __control9 = Me.__BuildControl__control198()

        parser.AddParsedSubObject(__control9)

        Dim __control10 As System.Web.UI.WebControls.RadioButtonList

        __control10 = Me.__BuildControlFeature2()

        parser.AddParsedSubObject(__control10)

        Dim __control11 As System.Web.UI.LiteralControl

        __control11 = Me.__BuildControl__control202()

        parser.AddParsedSubObject(__control11)

        Dim __control12 As System.Web.UI.WebControls.LinkButton

        __control12 = Me.__BuildControlRequestCodeButton2()

        parser.AddParsedSubObject(__control12)

        Dim __control13 As System.Web.UI.LiteralControl

        __control13 = Me.__BuildControl__control203()

        parser.AddParsedSubObject(__control13)

        Dim __control14 As System.Web.UI.WebControls.TextBox

        __control14 = Me.__BuildControlCode2()

        parser.AddParsedSubObject(__control14)

        Dim __control15 As System.Web.UI.LiteralControl

        __control15 = Me.__BuildControl__control204()

        parser.AddParsedSubObject(__control15)

        Dim __control16 As System.Web.UI.WebControls.RadioButtonList

        __control16 = Me.__BuildControlFeature3()

        parser.AddParsedSubObject(__control16)

        Dim __control17 As System.Web.UI.LiteralControl

        __control17 = Me.__BuildControl__control208()

        parser.AddParsedSubObject(__control17)

        Dim __control18 As System.Web.UI.WebControls.LinkButton

        __control18 = Me.__BuildControlRequestCodeButton3()

        parser.AddParsedSubObject(__control18)

        Dim __control19 As System.Web.UI.LiteralControl

        __control19 = Me.__BuildControl__control209()

        parser.AddParsedSubObject(__control19)

        Dim __control20 As System.Web.UI.WebControls.TextBox

        __control20 = Me.__BuildControlCode3()

        parser.AddParsedSubObject(__control20)

        Dim __control21 As System.Web.UI.LiteralControl

        __control21 = Me.__BuildControl__control210()

        parser.AddParsedSubObject(__control21)

        Dim __control22 As System.Web.UI.WebControls.RadioButtonList

        __control22 = Me.__BuildControlFeature4()

        parser.AddParsedSubObject(__control22)

        Dim __control23 As System.Web.UI.LiteralControl

        __control23 = Me.__BuildControl__control214()

        parser.AddParsedSubObject(__control23)

        Dim __control24 As System.Web.UI.WebControls.LinkButton

        __control24 = Me.__BuildControlRequestCodeButton4()

        parser.AddParsedSubObject(__control24)

        Dim __control25 As System.Web.UI.LiteralControl

        __control25 = Me.__BuildControl__control215()

        parser.AddParsedSubObject(__control25)

        Dim __control26 As System.Web.UI.WebControls.TextBox

        __control26 = Me.__BuildControlCode4()

        parser.AddParsedSubObject(__control26)

        Dim __control27 As System.Web.UI.LiteralControl

        __control27 = Me.__BuildControl__control216()

        parser.AddParsedSubObject(__control27)

        Dim __control28 As System.Web.UI.WebControls.RadioButtonList

        __control28 = Me.__BuildControlFeature5()

        parser.AddParsedSubObject(__control28)

        Dim __control29 As System.Web.UI.LiteralControl

        __control29 = Me.__BuildControl__control220()

        parser.AddParsedSubObject(__control29)

        Dim __control30 As System.Web.UI.WebControls.LinkButton

        __control30 = Me.__BuildControlRequestCodeButton5()

        parser.AddParsedSubObject(__control30)

        Dim __control31 As System.Web.UI.LiteralControl

        __control31 = Me.__BuildControl__control221()

        parser.AddParsedSubObject(__control31)

        Dim __control32 As System.Web.UI.WebControls.TextBox

        __control32 = Me.__BuildControlCode5()

        parser.AddParsedSubObject(__control32)

        Dim __control33 As System.Web.UI.LiteralControl

        __control33 = Me.__BuildControl__control222()

        parser.AddParsedSubObject(__control33)

        Dim __control34 As System.Web.UI.WebControls.LinkButton

        __control34 = Me.__BuildControlClearButton()

        parser.AddParsedSubObject(__control34)

        Dim __control35 As System.Web.UI.LiteralControl

        __control35 = Me.__BuildControl__control223()

        parser.AddParsedSubObject(__control35)

        Dim __control36 As System.Web.UI.WebControls.TextBox

        __control36 = Me.__BuildControlUnlockCode()

        parser.AddParsedSubObject(__control36)

        Dim __control37 As System.Web.UI.LiteralControl

        __control37 = Me.__BuildControl__control224()

        parser.AddParsedSubObject(__control37)

        Dim __control38 As System.Web.UI.WebControls.LinkButton

        __control38 = Me.__BuildControlUnlockButton()

        parser.AddParsedSubObject(__control38)

        Dim __control39 As System.Web.UI.LiteralControl

        __control39 = Me.__BuildControl__control225()

        parser.AddParsedSubObject(__control39)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50859, 10572, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control226 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control226() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                <!-- End of Restricted Features Tab -->               " & _
                    ChrW(13) & ChrW(10) & "            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61431, 86, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlRadMultiPage1 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Global.Telerik.Web.UI.RadMultiPage

        Dim __ctrl As Global.Telerik.Web.UI.RadMultiPage

        __ctrl = New Global.Telerik.Web.UI.RadMultiPage

        Me.RadMultiPage1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RadMultiPage1"

        __ctrl.SelectedIndex = CType(0,Integer)
        __ctrl.Width = New System.Web.UI.WebControls.Unit(1113, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssClass = "multiPage"

        Dim parser As System.Web.UI.IParserAccessor

        parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __control1 As System.Web.UI.LiteralControl

        __control1 = Me.__BuildControl__control24()

        parser.AddParsedSubObject(__control1)

        Dim __control2 As Global.Telerik.Web.UI.RadPageView

        __control2 = Me.__BuildControlAPIKeyPage()

        parser.AddParsedSubObject(__control2)

        Dim __control3 As System.Web.UI.LiteralControl

        __control3 = Me.__BuildControl__control31()

        parser.AddParsedSubObject(__control3)

        Dim __control4 As Global.Telerik.Web.UI.RadPageView

        __control4 = Me.__BuildControlFolderOptionsPage()

        parser.AddParsedSubObject(__control4)

        Dim __control5 As System.Web.UI.LiteralControl

        __control5 = Me.__BuildControl__control34()

        parser.AddParsedSubObject(__control5)

        Dim __control6 As Global.Telerik.Web.UI.RadPageView

        __control6 = Me.__BuildControlHostsPage()

        parser.AddParsedSubObject(__control6)

        Dim __control7 As System.Web.UI.LiteralControl

        __control7 = Me.__BuildControl__control40()

        parser.AddParsedSubObject(__control7)

        Dim __control8 As Global.Telerik.Web.UI.RadPageView

        __control8 = Me.__BuildControlMenuAccessPage()

        parser.AddParsedSubObject(__control8)

        Dim __control9 As System.Web.UI.LiteralControl

        __control9 = Me.__BuildControl__control147()

        parser.AddParsedSubObject(__control9)

        Dim __control10 As Global.Telerik.Web.UI.RadPageView

        __control10 = Me.__BuildControlMiscellaneousPage()

        parser.AddParsedSubObject(__control10)

        Dim __control11 As System.Web.UI.LiteralControl

        __control11 = Me.__BuildControl__control150()

        parser.AddParsedSubObject(__control11)

        Dim __control12 As Global.Telerik.Web.UI.RadPageView

        __control12 = Me.__BuildControlPasswordListOptionsPage()

        parser.AddParsedSubObject(__control12)

        Dim __control13 As System.Web.UI.LiteralControl

        __control13 = Me.__BuildControl__control165()

        parser.AddParsedSubObject(__control13)

        Dim __control14 As Global.Telerik.Web.UI.RadPageView

        __control14 = Me.__BuildControlPasswordResetPage()

        parser.AddParsedSubObject(__control14)

        Dim __control15 As System.Web.UI.LiteralControl

        __control15 = Me.__BuildControl__control168()

        parser.AddParsedSubObject(__control15)

        Dim __control16 As Global.Telerik.Web.UI.RadPageView

        __control16 = Me.__BuildControlRemoteSessionsPage()

        parser.AddParsedSubObject(__control16)

        Dim __control17 As System.Web.UI.LiteralControl

        __control17 = Me.__BuildControl__control189()

        parser.AddParsedSubObject(__control17)

        Dim __control18 As Global.Telerik.Web.UI.RadPageView

        __control18 = Me.__BuildControlRadPageView1()

        parser.AddParsedSubObject(__control18)

        Dim __control19 As System.Web.UI.LiteralControl

        __control19 = Me.__BuildControl__control226()

        parser.AddParsedSubObject(__control19)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3909, 57631, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control227 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control227() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "       " & _
                    ChrW(13) & ChrW(10) & "       </div>" & _
                    ChrW(13) & ChrW(10) & "            </div>" & _
                    ChrW(13) & ChrW(10) & "       ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61540, 53, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlMainPanel builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel

        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel

        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel

        Me.MainPanel = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "MainPanel"

        __ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.CssClass = "mainPanel"

        Dim parser As System.Web.UI.IParserAccessor

        parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __control1 As System.Web.UI.LiteralControl

        __control1 = Me.__BuildControl__control11()

        parser.AddParsedSubObject(__control1)

        Dim __control2 As System.Web.UI.WebControls.Image

        __control2 = Me.__BuildControlImage2()

        parser.AddParsedSubObject(__control2)

        Dim __control3 As System.Web.UI.LiteralControl

        __control3 = Me.__BuildControl__control12()

        parser.AddParsedSubObject(__control3)

        Dim __control4 As Global.Telerik.Web.UI.RadTabStrip

        __control4 = Me.__BuildControlRadTabStrip1()

        parser.AddParsedSubObject(__control4)

        Dim __control5 As System.Web.UI.LiteralControl

        __control5 = Me.__BuildControl__control23()

        parser.AddParsedSubObject(__control5)

        Dim __control6 As Global.Telerik.Web.UI.RadMultiPage

        __control6 = Me.__BuildControlRadMultiPage1()

        parser.AddParsedSubObject(__control6)

        Dim __control7 As System.Web.UI.LiteralControl

        __control7 = Me.__BuildControl__control227()

        parser.AddParsedSubObject(__control7)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1990, 59626, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control228 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control228() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "      " & _
                    ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "       </div>" & _
                    ChrW(13) & ChrW(10) & "    ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61616, 31, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlform1 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlForm

        __ctrl = New System.Web.UI.HtmlControls.HtmlForm

        Me.form1 = __ctrl

        __ctrl.ID = "form1"

        Dim parser As System.Web.UI.IParserAccessor

        parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __control1 As System.Web.UI.LiteralControl

        __control1 = Me.__BuildControl__control8()

        parser.AddParsedSubObject(__control1)

        Dim __control2 As Global.Telerik.Web.UI.RadScriptManager

        __control2 = Me.__BuildControlRadScriptManager1()

        parser.AddParsedSubObject(__control2)

        Dim __control3 As System.Web.UI.LiteralControl

        __control3 = Me.__BuildControl__control9()

        parser.AddParsedSubObject(__control3)

        Dim __control4 As Global.Telerik.Web.UI.RadAjaxManager

        __control4 = Me.__BuildControlRadAjaxManager1()

        parser.AddParsedSubObject(__control4)

        Dim __control5 As System.Web.UI.LiteralControl

        __control5 = Me.__BuildControl__control10()

        parser.AddParsedSubObject(__control5)

        Dim __control6 As Global.Telerik.Web.UI.RadAjaxPanel

        __control6 = Me.__BuildControlMainPanel()

        parser.AddParsedSubObject(__control6)

        Dim __control7 As System.Web.UI.LiteralControl

        __control7 = Me.__BuildControl__control228()

        parser.AddParsedSubObject(__control7)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1587, 60067, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "       <div>" & _
                    ChrW(13) & ChrW(10) & "       ")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager

        Dim __ctrl As Global.Telerik.Web.UI.RadScriptManager

        __ctrl = New Global.Telerik.Web.UI.RadScriptManager

        Me.RadScriptManager1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RadScriptManager1"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "       ")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager

        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxManager

        __ctrl = New Global.Telerik.Web.UI.RadAjaxManager

        Me.RadAjaxManager1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RadAjaxManager1"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "       ")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "            <div>" & _
                    ChrW(13) & ChrW(10) & "       <div>" & _
                    ChrW(13) & ChrW(10) & "       ")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image

        Me.Image2 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Image2"
        __ctrl.ImageUrl = "~/images/blank.gif"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "       ")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control13(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)

        __ctrl.Add(Me.__BuildControl__control14())

        __ctrl.Add(Me.__BuildControl__control15())

        __ctrl.Add(Me.__BuildControl__control16())

        __ctrl.Add(Me.__BuildControl__control17())

        __ctrl.Add(Me.__BuildControl__control18())

        __ctrl.Add(Me.__BuildControl__control19())

        __ctrl.Add(Me.__BuildControl__control20())

        __ctrl.Add(Me.__BuildControl__control21())

        __ctrl.Add(Me.__BuildControl__control22())
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As Global.Telerik.Web.UI.RadTab

        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab

        __ctrl.Text = "API Key"
        __ctrl.PageViewID = "APIKeyPage"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As Global.Telerik.Web.UI.RadTab

        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab

        __ctrl.Text = "Folder Options"
        __ctrl.PageViewID = "FolderOptionsPage"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As Global.Telerik.Web.UI.RadTab

        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab

        __ctrl.Text = "Hosts"
        __ctrl.PageViewID = "HostsPage"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As Global.Telerik.Web.UI.RadTab

        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab

        __ctrl.Text = "Menu Access"
        __ctrl.PageViewID = "MenuAccessPage"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As Global.Telerik.Web.UI.RadTab

        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab

        __ctrl.Text = "Miscellaneous"
        __ctrl.PageViewID = "MiscellaneousPage"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As Global.Telerik.Web.UI.RadTab

        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab

        __ctrl.Text = "Password List Options"
        __ctrl.PageViewID = "PasswordListOptionsPage"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As Global.Telerik.Web.UI.RadTab

        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab

        __ctrl.Text = "Password Reset"
        __ctrl.PageViewID = "PasswordResetPage"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As Global.Telerik.Web.UI.RadTab

        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab

        __ctrl.Text = "Remote Sessions"
        __ctrl.PageViewID = "RemoteSessionsPage"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As Global.Telerik.Web.UI.RadTab

        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab

        __ctrl.Text = "Restricted Features"
        __ctrl.PageViewID = "RadPageView1"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As Global.Telerik.Web.UI.RadTabStrip

        Dim __ctrl As Global.Telerik.Web.UI.RadTabStrip

        __ctrl = New Global.Telerik.Web.UI.RadTabStrip

        Me.RadTabStrip1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RadTabStrip1"
        __ctrl.MultiPageID = "RadMultiPage1"
        __ctrl.SelectedIndex = CType(0,Integer)

        Me.__BuildControl__control13(__ctrl.Tabs)

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "       ")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                <!-- Beginning of API Key Tab -->" & _
                    ChrW(13) & ChrW(10) & "                ")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAPIKeyPage() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.APIKeyPage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "APIKeyPage"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFolderOptionsPage() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.FolderOptionsPage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "FolderOptionsPage"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHostsPage() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.HostsPage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "HostsPage"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordResetPage() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.PasswordResetPage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "PasswordResetPage"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRemoteSessionsPage() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.RemoteSessionsPage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RemoteSessionsPage"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                <!-- End of API Key Tab -->" & _
                    ChrW(13) & ChrW(10) & _
                    ChrW(13) & ChrW(10) & "                <!-- Beginning of Folder Options Tab -->" & _
                    ChrW(13) & ChrW(10) & "                ")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                <!-- End of Folder Options Tab -->" & _
                    ChrW(13) & ChrW(10) & _
                    ChrW(13) & ChrW(10) & "                <!-- Beginning of Hosts Tab -->" & _
                    ChrW(13) & ChrW(10) & "                ")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                <!-- End of Hosts Tab -->" & _
                    ChrW(13) & ChrW(10) & _
                    ChrW(13) & ChrW(10) & "                <!-- Beginning of Menu Access Tab -->" & _
                    ChrW(13) & ChrW(10) & "                ")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control165() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                <!-- End of Password List Options Tab -->" & _
                    ChrW(13) & ChrW(10) & _
                    ChrW(13) & ChrW(10) & "                <!-- Beginning of Password Reset Tab -->" & _
                    ChrW(13) & ChrW(10) & "                ")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control168() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                <!-- End of Password Reset Tab -->" & _
                    ChrW(13) & ChrW(10) & _
                    ChrW(13) & ChrW(10) & "                <!-- Beginning of Remote Sessions Tab -->" & _
                    ChrW(13) & ChrW(10) & "                ")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control189() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                <!-- End of Remote Sessions Tab -->" & _
                    ChrW(13) & ChrW(10) & _
                    ChrW(13) & ChrW(10) & "                <!-- Beginning of Restricted Features Tab -->" & _
                    ChrW(13) & ChrW(10) & "                ")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control190() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                    <div style=""padding: 10px;"">" & _
                    ChrW(13) & ChrW(10) & "                    <br />" & _
                    ChrW(13) & ChrW(10) & "                        ")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFIPSAlert() As System.Web.UI.WebControls.Label

        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label

        Me.FIPSAlert = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "FIPSAlert"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control192() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                        <fieldset style=""height: 100%;"">" & _
                    ChrW(13) & ChrW(10) & "                            <legend class=""title"">Restricted Features</legend>" & _
                    ChrW(13) & ChrW(10) & "                             <strong>Restricted Feature 1:</strong><br />" & _
                    ChrW(13) & ChrW(10) & "                             <table style=""padding: 0px; border: 0px;"">" & _
                    ChrW(13) & ChrW(10) & "                                 <tr>" & _
                    ChrW(13) & ChrW(10) & "                                     <td style=""vertical-align: middle;"">" & _
                    ChrW(13) & ChrW(10) & "                                         ")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control193(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As System.Web.UI.WebControls.ListItem

        listItem = Me.__BuildControl__control194()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control195()

        __ctrl.Add(listItem)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control194() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"
        __ctrl.Text = "Yes"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control195() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"
        __ctrl.Text = "No"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFeature1() As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As System.Web.UI.WebControls.RadioButtonList

        __ctrl = New System.Web.UI.WebControls.RadioButtonList

        Me.Feature1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Feature1"
        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.Enabled = False

        Me.__BuildControl__control193(__ctrl.Items)

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control196() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                     </td>" & _
                    ChrW(13) & ChrW(10) & "                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & _
                    ChrW(13) & ChrW(10) & "                                     <td style=""vertical-align: middle;"">" & _
                    ChrW(13) & ChrW(10) & "                                          ")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequestCodeButton1() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton

        Me.RequestCodeButton1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RequestCodeButton1"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Generate Request Code"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control197() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                     </td>" & _
                    ChrW(13) & ChrW(10) & "                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & _
                    ChrW(13) & ChrW(10) & "                                     <td style=""vertical-align: middle;"">" & _
                    ChrW(13) & ChrW(10) & "                                         ")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCode1() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox

        Me.Code1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Code1"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = CType(300,Integer)

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control198() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                     </td>" & _
                    ChrW(13) & ChrW(10) & "                                 </tr>" & _
                    ChrW(13) & ChrW(10) & "                             </table>" & _
                    ChrW(13) & ChrW(10) & "                             " & _
                    ChrW(13) & ChrW(10) & "                             <br /><br />" & _
                    ChrW(13) & ChrW(10) & "                             <strong>Restricted Feature 2:</strong><br />" & _
                    ChrW(13) & ChrW(10) & "                             <table style=""padding: 0px; border: 0px;"">" & _
                    ChrW(13) & ChrW(10) & "                                 <tr>" & _
                    ChrW(13) & ChrW(10) & "                                     <td style=""vertical-align: middle;"">" & _
                    ChrW(13) & ChrW(10) & "                                         ")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control199(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As System.Web.UI.WebControls.ListItem

        listItem = Me.__BuildControl__control200()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control201()

        __ctrl.Add(listItem)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control200() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"
        __ctrl.Text = "Yes"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control201() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"
        __ctrl.Text = "No"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFeature2() As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As System.Web.UI.WebControls.RadioButtonList

        __ctrl = New System.Web.UI.WebControls.RadioButtonList

        Me.Feature2 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Feature2"
        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.Enabled = False

        Me.__BuildControl__control199(__ctrl.Items)

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control202() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                     </td>" & _
                    ChrW(13) & ChrW(10) & "                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & _
                    ChrW(13) & ChrW(10) & "                                     <td style=""vertical-align: middle;"">" & _
                    ChrW(13) & ChrW(10) & "                                          ")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequestCodeButton2() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton

        Me.RequestCodeButton2 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RequestCodeButton2"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Generate Request Code"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control203() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                     </td>" & _
                    ChrW(13) & ChrW(10) & "                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & _
                    ChrW(13) & ChrW(10) & "                                     <td style=""vertical-align: middle;"">" & _
                    ChrW(13) & ChrW(10) & "                                         ")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCode2() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox

        Me.Code2 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Code2"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = CType(300,Integer)

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control204() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                     </td>" & _
                    ChrW(13) & ChrW(10) & "                                 </tr>" & _
                    ChrW(13) & ChrW(10) & "                             </table>" & _
                    ChrW(13) & ChrW(10) & "                             " & _
                    ChrW(13) & ChrW(10) & "                             <br /><br />" & _
                    ChrW(13) & ChrW(10) & "                             <strong>Restricted Feature 3:</strong><br />" & _
                    ChrW(13) & ChrW(10) & "                             <table style=""padding: 0px; border: 0px;"">" & _
                    ChrW(13) & ChrW(10) & "                                 <tr>" & _
                    ChrW(13) & ChrW(10) & "                                     <td style=""vertical-align: middle;"">" & _
                    ChrW(13) & ChrW(10) & "                                         ")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control205(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As System.Web.UI.WebControls.ListItem

        listItem = Me.__BuildControl__control206()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control207()

        __ctrl.Add(listItem)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control206() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"
        __ctrl.Text = "Yes"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control207() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"
        __ctrl.Text = "No"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFeature3() As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As System.Web.UI.WebControls.RadioButtonList

        __ctrl = New System.Web.UI.WebControls.RadioButtonList

        Me.Feature3 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Feature3"
        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.Enabled = False

        Me.__BuildControl__control205(__ctrl.Items)

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control208() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                     </td>" & _
                    ChrW(13) & ChrW(10) & "                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & _
                    ChrW(13) & ChrW(10) & "                                     <td style=""vertical-align: middle;"">" & _
                    ChrW(13) & ChrW(10) & "                                          ")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequestCodeButton3() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton

        Me.RequestCodeButton3 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RequestCodeButton3"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Generate Request Code"
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control209() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                     </td>" & _
                    ChrW(13) & ChrW(10) & "                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & _
                    ChrW(13) & ChrW(10) & "                                     <td style=""vertical-align: middle;"">" & _
                    ChrW(13) & ChrW(10) & "                                         ")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCode3() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox

        Me.Code3 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Code3"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = CType(300,Integer)

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control210() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                     </td>" & _
                    ChrW(13) & ChrW(10) & "                                 </tr>" & _
                    ChrW(13) & ChrW(10) & "                             </table>" & _
                    ChrW(13) & ChrW(10) & "                             " & _
                    ChrW(13) & ChrW(10) & "                             <br /><br />" & _
                    ChrW(13) & ChrW(10) & "                             <strong>Restricted Feature 4:</strong><br />" & _
                    ChrW(13) & ChrW(10) & "                             <table style=""padding: 0px; border: 0px;"">" & _
                    ChrW(13) & ChrW(10) & "                                 <tr>" & _
                    ChrW(13) & ChrW(10) & "                                     <td style=""vertical-align: middle;"">" & _
                    ChrW(13) & ChrW(10) & "                                         ")

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control212() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"
        __ctrl.Text = "Yes"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control213() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"
        __ctrl.Text = "No"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As admin_featureaccess_default_aspx)

        Dim parser As System.Web.UI.IParserAccessor

        parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<!DOCTYPE html>" & ChrW(13) & ChrW(10) & "<html>" & ChrW(13) & ChrW(10) & "<head><title>Feature Access</title></head>" & ChrW(13) & ChrW(10) & "<body>" & ChrW(13) & ChrW(10) & "    "))

        Dim __control1 As System.Web.UI.HtmlControls.HtmlForm

        __control1 = Me.__BuildControlform1()

        parser.AddParsedSubObject(__control1)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "</body>" & ChrW(13) & ChrW(10) & "</html>" & ChrW(13) & ChrW(10)))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()

        MyBase.FrameworkInitialize()

        Me.__BuildControlTree(Me)
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()

        MyBase.New()

        Me.AppRelativeVirtualPath = "~/admin/featureaccess/default.aspx"
    End Sub

    '''<summary>
    '''Hands a control's source position to Page Inspector when it is loaded; it never is here.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __PageInspector_SetTraceData(ByVal traceData As Object())
    End Sub

End Class
End Namespace
