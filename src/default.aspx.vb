''' <summary>Code-behind of admin/featureaccess/default.aspx: which users may use which features.</summary>
Partial Public Class admin_featureaccess_Default
    Inherits Page

    Protected WithEvents form1 As HtmlControls.HtmlForm
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents RadTabStrip1 As Telerik.Web.UI.RadTabStrip
    Protected WithEvents RadMultiPage1 As Telerik.Web.UI.RadMultiPage
    Protected WithEvents APIKeyPage, FolderOptionsPage, HostsPage, MenuAccessPage, MiscellaneousPage, PasswordListOptionsPage,
        PasswordResetPage, RemoteSessionsPage, RadPageView1 As Telerik.Web.UI.RadPageView
    Protected WithEvents Image1, Image2, Image3, Image4, Image5, Image6, Image7, Image9, Image10, Image11, Image12, Image13, Image14,
        Image15, Image16, Image17, Image18, Image19, Image20, Image21, Image23, Image24, Image25, Image26, Image27, Image28, Image29,
        Image30, Image31, Image32, Image33, Image35, Image36, Image37, Image38, Image39 As Image
    Protected WithEvents LinkButton1, LinkButton2, LinkButton3, LinkButton4, LinkButton5, LinkButton6, LinkButton7, LinkButton8,
        LinkButton9, LinkButton10, LinkButton11, LinkButton12, LinkButton13, LinkButton14, LinkButton15, LinkButton16, LinkButton17,
        LinkButton18, LinkButton19, LinkButton20, LinkButton21, LinkButton22, LinkButton23, LinkButton26, LinkButton27, LinkButton28,
        LinkButton29, LinkButton30, LinkButton31, LinkButton32, LinkButton33, LinkButton34, LinkButton35, LinkButton36,
        CreateSharedPasswordListsInPasswordsHomeButton, CreatePrivatePasswordListsInPasswordsHomeButton, DragNDropButton, WizardButton,
        RequestCodeButton1, RequestCodeButton2, RequestCodeButton3, RequestCodeButton4, RequestCodeButton5, ClearButton, UnlockButton As LinkButton
    Protected WithEvents DisableMenusWithNoAccess, AllowDisableWizard, Feature1, Feature2, Feature3, Feature4, Feature5 As RadioButtonList
    Protected WithEvents Code1, Code2, Code3, Code4, Code5, UnlockCode As TextBox
    Protected WithEvents FIPSAlert As Label

    Private ReadOnly Property Features As RadioButtonList()
        Get
            Return {Feature1, Feature2, Feature3, Feature4, Feature5}
        End Get
    End Property

    Private ReadOnly Property Codes As TextBox()
        Get
            Return {Code1, Code2, Code3, Code4, Code5}
        End Get
    End Property

    ''' <summary>
    ''' Settings are read only on the first GET. On postbacks the controls keep their view state and
    ''' posted values, so a click handler's changes are not overwritten.
    ''' </summary>
    Protected Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        If IsPostBack Then Return
        Dim tab As Integer
        ' A query such as ?tab=5 selects the same index in both the strip and the multi-page, so
        ' permissions.aspx can send the user back to the tab they came from. A missing or
        ' non-numeric value leaves both at 0.
        If Integer.TryParse(Request.QueryString("tab"), tab) Then
            RadTabStrip1.SelectedIndex = tab
            RadMultiPage1.SelectedIndex = tab
        End If
        ' The control's ID is the setting key, the same key YesNo_SelectedIndexChanged writes, so
        ' renaming the control loses the stored choice. The stored text must be one of the list's
        ' values or setting SelectedValue throws.
        DisableMenusWithNoAccess.SelectedValue = FeatureAccessSettings.GetValue(DisableMenusWithNoAccess.ID, "False")
        AllowDisableWizard.SelectedValue = FeatureAccessSettings.GetValue(AllowDisableWizard.ID, "False")
        For n = 1 To 5
            ' Feature n reads the setting FeatureN, defaulting to False. Only UnlockButton_Click
            ' writes it, and ClearButton_Click leaves it alone.
            Features(n - 1).SelectedValue = FeatureAccessSettings.GetValue("Feature" & n, "False")
            Codes(n - 1).Text = FeatureAccessSettings.GetValue("RequestCode" & n, "")
        Next
    End Sub

    Protected Sub YesNo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DisableMenusWithNoAccess.SelectedIndexChanged, AllowDisableWizard.SelectedIndexChanged
        Dim list = DirectCast(sender, RadioButtonList)
        ' The choice is saved as soon as it changes, keyed by the sender's ID, so one handler
        ' serves both lists.
        FeatureAccessSettings.SetValue(list.ID, list.SelectedValue)
    End Sub

    Protected Sub SetPermissions_Click(sender As Object, e As EventArgs) Handles LinkButton1.Click, LinkButton2.Click, LinkButton3.Click,
            LinkButton4.Click, LinkButton5.Click, LinkButton6.Click, LinkButton7.Click, LinkButton8.Click, LinkButton9.Click, LinkButton10.Click,
            LinkButton11.Click, LinkButton12.Click, LinkButton13.Click, LinkButton14.Click, LinkButton15.Click, LinkButton16.Click,
            LinkButton17.Click, LinkButton18.Click, LinkButton19.Click, LinkButton20.Click, LinkButton21.Click, LinkButton22.Click,
            LinkButton23.Click, LinkButton26.Click, LinkButton27.Click, LinkButton28.Click, LinkButton29.Click, LinkButton30.Click,
            LinkButton31.Click, LinkButton32.Click, LinkButton33.Click, LinkButton34.Click, LinkButton35.Click, LinkButton36.Click,
            CreateSharedPasswordListsInPasswordsHomeButton.Click, CreatePrivatePasswordListsInPasswordsHomeButton.Click,
            DragNDropButton.Click, WizardButton.Click
        ' The clicked button's ID names the feature; for example LinkButton5 on tab 3 goes to
        ' permissions.aspx?feature=LinkButton5&tab=3. The tab is passed so the editor's back link
        ' reopens the same view.
        Response.Redirect("permissions.aspx?feature=" & DirectCast(sender, Control).ID & "&tab=" & RadMultiPage1.SelectedIndex)
    End Sub

    ''' <summary>The request code of a feature: made from this installation's identifier and the feature's number.</summary>
    Public Shared Function RequestCode(installationId As String, feature As Integer) As String
        ' The code is the first 10 bytes of the SHA-256 hash of the UTF-8 text
        ' installationId:feature, written as five groups of four upper-case hex digits joined by
        ' dashes, in the shape XXXX-XXXX-XXXX-XXXX-XXXX. The same two inputs always give the same
        ' code.
        Using sha = Security.Cryptography.SHA256.Create()
            Dim hash = sha.ComputeHash(Text.Encoding.UTF8.GetBytes(installationId & ":" & feature))
            ' BitConverter.ToString puts a dash between the two bytes of each group. Replace
            ' removes it, so only the joining dashes remain.
            Return String.Join("-", Enumerable.Range(0, 5).Select(Function(i) BitConverter.ToString(hash, i * 2, 2).Replace("-", "")))
        End Using
    End Function

    Protected Sub RequestCode_Click(sender As Object, e As EventArgs) Handles RequestCodeButton1.Click, RequestCodeButton2.Click,
            RequestCodeButton3.Click, RequestCodeButton4.Click, RequestCodeButton5.Click
        ' The number is the suffix of the sender's ID, for example RequestCodeButton3 gives 3. It
        ' must lie from 1 to 5 to index Codes.
        Dim n = CInt(DirectCast(sender, Control).ID.Substring("RequestCodeButton".Length))
        ' InstallationId creates and stores the identifier on first use, so later codes come from
        ' the same identifier. The code is stored so Page_Load shows it on later visits.
        Dim code = RequestCode(FeatureAccessSettings.InstallationId(), n)
        FeatureAccessSettings.SetValue("RequestCode" & n, code)
        Codes(n - 1).Text = code
    End Sub

    Protected Sub ClearButton_Click(sender As Object, e As EventArgs) Handles ClearButton.Click
        For n = 1 To 5
            ' Nothing removes the setting, so Page_Load falls back to the empty default. Each call
            ' loads and saves the file on its own.
            FeatureAccessSettings.SetValue("RequestCode" & n, Nothing)
            Codes(n - 1).Text = ""
        Next
        ShowMessage("The Request Codes have been cleared.")
    End Sub

    Protected Sub UnlockButton_Click(sender As Object, e As EventArgs) Handles UnlockButton.Click
        If UnlockCode.Text.Trim() = "" Then
            ShowMessage("Please enter an Unlock Code.")
            Return
        End If
        Dim feature = New LicenceVerifier().UnlockedFeature(UnlockCode.Text.Trim(), FeatureAccessSettings.InstallationId())
        ' Any result outside 1 to 5 counts as a refusal. The check also keeps Features(feature -
        ' 1) inside the array.
        If feature < 1 OrElse feature > 5 Then
            ShowMessage("The Unlock Code is not valid.")
            Return
        End If
        FeatureAccessSettings.SetValue("Feature" & feature, "True")
        Features(feature - 1).SelectedValue = "True"
        ShowMessage("The feature has been unlocked.")
    End Sub

    Private Sub ShowMessage(message As String)
        ' With True, JavaScriptStringEncode escapes the message and wraps it in double quotes,
        ' giving alert("..."); RadAjaxManager1 writes it inside a script tag when it renders.
        RadAjaxManager1.ResponseScripts.Add("alert(" & HttpUtility.JavaScriptStringEncode(message, True) & ");")
    End Sub

End Class
