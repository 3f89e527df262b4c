''' <summary>The Feature Access page, used through the started site.</summary>
Public Class FeatureAccessTests

    ''' <summary>
    ''' Each call opens a fresh client, so values seen through it come from the stored settings
    ''' rather than an earlier view state.
    ''' </summary>
    Private Shared Function Page(Optional tab As Integer = 0) As PageClient
        Return New PageClient().Open("default.aspx?tab=" & tab)
    End Function

    <Fact>
    Public Sub PageOpensWithNineTabsAndATabClickShowsItsView()
        Dim client = New PageClient().Open("default.aspx")
        ' Tab links are found by their encoded __doPostBack hrefs; the second group is the tab
        ' text, in rendering order.
        Dim tabs = Regex.Matches(client.Html, "__doPostBack\(&#39;RadTabStrip1&#39;,&#39;(\d)&#39;\)"">([^<]*)<").Cast(Of Match)().Select(Function(m) m.Groups(2).Value)
        Assert.Equal({"API Key", "Folder Options", "Hosts", "Menu Access", "Miscellaneous", "Password List Options", "Password Reset", "Remote Sessions", "Restricted Features"}, tabs)
        Assert.Equal("APIKeyPage", client.ShownView)
        client.PostBack("RadTabStrip1", "__EVENTARGUMENT", "5")
        Assert.Equal("PasswordListOptionsPage", client.ShownView)
        Assert.Contains("WizardButton", client.Html)
        ' Only the selected view is rendered, so Menu Access buttons are absent while tab 5 is
        ' shown.
        Assert.DoesNotContain("LinkButton1""", client.Html)
        client.PostBack("RadTabStrip1", "__EVENTARGUMENT", "8")
        Assert.Equal("RadPageView1", client.ShownView)
    End Sub

    <Fact>
    Public Sub YesNoChoicesAreKeptForNewVisits()
        For Each choice In {"True", "False"}
            ' The event target is the first radio item's unique ID, and the list's name carries
            ' the chosen value. True is posted first and then False, so both values must be stored
            ' and read back.
            Page(3).PostBack("DisableMenusWithNoAccess$0", "DisableMenusWithNoAccess", choice)
            Page(5).PostBack("AllowDisableWizard$0", "AllowDisableWizard", choice)
            Assert.Equal(choice, Page(3).Checked("DisableMenusWithNoAccess"))
            Assert.Equal(choice, Page(5).Checked("AllowDisableWizard"))
        Next
    End Sub

    Private Shared Function SetUsers(tab As Integer, button As String, users As String) As PageClient
        Dim editor = Page(tab).PostBack(button)
        ' HttpClient follows the redirect, so Url is the editor's address, which must carry the
        ' feature and the tab.
        Assert.Contains("permissions.aspx?feature=" & button & "&tab=" & tab, editor.Url)
        ' An empty target plus the SaveButton name and value is how a submit button click is
        ' posted.
        Return editor.PostBack("", "Users", users, "SaveButton", "Save")
    End Function

    <Fact>
    Public Sub SetPermissionsKeepsTheUsersOfEachFeature()
        Dim editor = SetUsers(3, "LinkButton5", "alice" & vbCrLf & "bob")
        Assert.Contains("Menu 5", editor.Html)
        Assert.Contains("href=""default.aspx?tab=3""", editor.Html)
        SetUsers(5, "WizardButton", "carol")
        Assert.Equal("alice" & vbCrLf & "bob", New PageClient().Open("permissions.aspx?feature=LinkButton5&tab=3").Value("Users"))
        Assert.Equal("carol", New PageClient().Open("permissions.aspx?feature=WizardButton&tab=5").Value("Users"))
        Assert.Equal("", New PageClient().Open("permissions.aspx?feature=DragNDropButton&tab=5").Value("Users"))
        For Each kept In {"App_Data/FeatureAccess.xml", "bin/App.dll"}
            ' Root plus ../../ is the site root; the settings file and the compiled site must not
            ' be served there.
            Assert.Equal(HttpStatusCode.NotFound, New HttpClient().GetAsync(PageClient.Root & "../../" & kept).Result.StatusCode)
        Next
    End Sub

    <Fact>
    Public Sub PermissionsOfOneFeatureLeaveOthersAloneAndAnEmptyListSavesNoUser()
        SetUsers(3, "LinkButton1", "dave")
        ' Surrounding spaces and blank lines are expected to be dropped, leaving "erin".
        SetUsers(3, "LinkButton10", " erin " & vbCrLf & vbCrLf)
        SetUsers(4, "LinkButton21", "frank")
        ' Saving only blank lines must leave LinkButton1 with no users, while the other features
        ' keep theirs.
        Assert.Equal("", SetUsers(3, "LinkButton1", vbCrLf & "  " & vbCrLf).Value("Users"))
        Assert.Equal("", New PageClient().Open("permissions.aspx?feature=LinkButton1").Value("Users"))
        Assert.Equal("erin", New PageClient().Open("permissions.aspx?feature=LinkButton10").Value("Users"))
        Assert.Equal("frank", New PageClient().Open("permissions.aspx?feature=LinkButton21").Value("Users"))
    End Sub

    <Fact>
    Public Sub RequestCodesAreMadeAndKept()
        ' Both clicks go through one client, so the second postback carries the first code in its
        ' form.
        Dim client = Page(8).PostBack("RequestCodeButton1").PostBack("RequestCodeButton3")
        Dim code1 = client.Value("Code1"), code3 = client.Value("Code3")
        Assert.Matches("^[0-9A-F]{4}(-[0-9A-F]{4}){4}$", code1)
        Assert.NotEqual(code1, code3)
        Dim reloaded = Page(8)
        Assert.Equal(code1, reloaded.Value("Code1"))
        Assert.Equal(code3, reloaded.Value("Code3"))
    End Sub

    <Fact>
    Public Sub RequestCodeDependsOnTheInstallationAndTheFeature()
        ' RequestCode is a pure shared function, so it is called directly without the site.
        Dim code = admin_featureaccess_Default.RequestCode("installation-a", 1)
        Assert.Equal(code, admin_featureaccess_Default.RequestCode("installation-a", 1))
        Assert.NotEqual(code, admin_featureaccess_Default.RequestCode("installation-a", 2))
        Assert.NotEqual(code, admin_featureaccess_Default.RequestCode("installation-b", 1))
    End Sub

    <Fact>
    Public Sub ClearButtonRemovesAllRequestCodes()
        Dim client = Page(8).PostBack("RequestCodeButton2").PostBack("RequestCodeButton5").PostBack("ClearButton")
        Assert.Contains("The Request Codes have been cleared.", client.Alerts)
        ' The codes must be empty both in the Clear response and on a fresh visit, which shows the
        ' settings were removed.
        For Each visit In {client, Page(8)}
            Assert.All({1, 2, 3, 4, 5}, Sub(n) Assert.Equal("", visit.Value("Code" & n)))
        Next
    End Sub

    <Fact>
    Public Sub UnlockWithAnEmptyCodeAsksForOne()
        ' Whitespace alone counts as no code.
        Assert.Equal({"Please enter an Unlock Code."}, Page(8).PostBack("UnlockButton", "UnlockCode", "  ").Alerts)
    End Sub

    <Fact>
    Public Sub UnlockWithAMadeUpCodeIsRefused()
        Dim client = Page(8).PostBack("UnlockButton", "UnlockCode", "ABCD-EFGH-1234")
        Assert.Equal({"The Unlock Code is not valid."}, client.Alerts)
        For Each visit In {client, Page(8)}
            ' A refused code must leave every feature at its stored False, both in the response
            ' and on a fresh visit.
            Assert.All({1, 2, 3, 4, 5}, Sub(n) Assert.Equal("False", visit.Checked("Feature" & n)))
        Next
    End Sub

End Class
