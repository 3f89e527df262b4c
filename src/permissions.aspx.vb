''' <summary>The permissions editor of admin/featureaccess: the users allowed to use one feature, one user name a line.</summary>
Public Class admin_featureaccess_Permissions
    Inherits Page

    Protected Heading As New Literal
    Protected Users As New TextBox With {.ID = "Users", .TextMode = TextBoxMode.MultiLine, .Rows = 10, .Columns = 40}
    Protected WithEvents SaveButton As New Button With {.ID = "SaveButton", .Text = "Save"}
    Protected Status As New Label With {.ID = "Status"}
    Protected BackLink As New HyperLink With {.ID = "BackLink", .Text = "Back to Feature Access"}

    ''' <summary>The display name of a feature, by the ID of its Set Permissions button.</summary>
    Public Shared Function FeatureName(feature As String) As String
        ' These IDs get fixed names. LinkButton21 must be matched here, before the general
        ' LinkButton rule below.
        Select Case feature
            Case "LinkButton21" : Return "Manage Global Contacts"
            Case "CreateSharedPasswordListsInPasswordsHomeButton" : Return "Create Shared Password Lists in Passwords Home"
            Case "CreatePrivatePasswordListsInPasswordsHomeButton" : Return "Create Private Password Lists in Passwords Home"
            Case "DragNDropButton" : Return "Drag-N-Drop Password Lists in the Navigation Tree"
            Case "WizardButton" : Return "Use the Add Password List Wizard"
        End Select
        ' Any other LinkButton ID becomes "Menu" plus its suffix, for example LinkButton5 gives
        ' "Menu 5".
        If feature IsNot Nothing AndAlso feature.StartsWith("LinkButton") Then Return "Menu " & feature.Substring("LinkButton".Length)
        ' A missing or unknown feature ends the request with 404. Page_Load calls this on every
        ' request, so saving under an unknown feature is blocked too.
        Throw New HttpException(404, "Unknown feature.")
    End Function

    Private ReadOnly Property Feature As String
        Get
            Return Request.QueryString("feature")
        End Get
    End Property

    ''' <summary>
    ''' Returning False turns off name-based event wiring, so Page_Load runs once, through its
    ''' Handles clause, rather than twice.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' The page builds its whole markup and control tree here, before view state and posted data
    ''' are applied. The fixed IDs make the posted fields Users and SaveButton reach these controls.
    ''' </summary>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Dim form As New HtmlControls.HtmlForm With {.ID = "form1"}
        Controls.Add(New LiteralControl("<!DOCTYPE html>" & vbCrLf & "<html>" & vbCrLf & "<head><title>Set Permissions</title></head>" & vbCrLf & "<body>"))
        Controls.Add(form)
        Controls.Add(New LiteralControl("</body>" & vbCrLf & "</html>" & vbCrLf))
        For Each control As Control In New Control() {Heading, Users, New LiteralControl("<br />"), SaveButton, New LiteralControl(" "), Status, New LiteralControl("<br /><br />"), BackLink}
            form.Controls.Add(control)
        Next
    End Sub

    Protected Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        Heading.Text = "<h2>Set Permissions: " & HttpUtility.HtmlEncode(FeatureName(Feature)) & "</h2>" & vbCrLf & "<p>Users allowed to use this feature, one user name a line:</p>" & vbCrLf
        Dim tab As Integer
        ' A missing or bad tab leaves it at 0, so the back link still points at default.aspx.
        Integer.TryParse(Request.QueryString("tab"), tab)
        BackLink.NavigateUrl = "default.aspx?tab=" & tab
        ' The list is filled only on the first GET, so on a postback the posted text reaches
        ' SaveButton_Click intact.
        If Not IsPostBack Then Users.Text = String.Join(vbCrLf, FeatureAccessSettings.GetUsers(Feature))
    End Sub

    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        FeatureAccessSettings.SetUsers(Feature, Users.Text)
        ' Reloading shows the stored, normalised list: " erin " followed by blank lines comes back
        ' as just "erin". Input that is only blank lines stores an empty value, which loads as an
        ' empty list.
        Users.Text = String.Join(vbCrLf, FeatureAccessSettings.GetUsers(Feature))
        Status.Text = "Saved."
    End Sub

End Class
