' Edit page for one security group whose ID comes from session state. On first load it checks the
' session, requires the security admin role, and fills the name, description and domain fields
' from the group's record. Saving writes the name and description back under the same session ID
' and returns to the list, while cancel only returns.
Imports Passwordstate

Partial Class admin_passwordresetportal_securitygroups_editadsg
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Runs only on the first request, so postbacks keep the user's edits instead of reloading
        ' them from the record.
        If Not Page.IsPostBack = True Then

            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            litHead.Text = System.Environment.NewLine & Common.ReturnCSSStyling()

            If SecurityAdmin.QueryIfSecurityAdminRole("PR Security Groups") = False Then
                Response.Redirect("/error/nonsecurityadmin.aspx", True)
            End If

            Call PopulateFields()
            SecurityGroupName.Focus()

            ' On a passive node the save button is disabled and its client script removed.
            If Session("PassiveNode") = True Then
                SaveButton.Enabled = False
                SaveButton.OnClientClick = Nothing
                SaveButton.CssClass = "stLink2_Disabled"
            End If

        End If

    End Sub


    Sub PopulateFields()

        Dim dt As New DataTable

        ' The query takes an array of IDs, so the session's single group ID is wrapped in a
        ' one-element array.
        Dim sgID() As String = {Session("SecurityGroupID")}
        dt = PasswordResetPortal.SecurityGroup.QuerySecurityGroups(sgID)

        If dt.Rows.Count = 0 Then
            ' Records the page and method name in session before redirecting to the not-found
            ' page.
            System.Web.HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod().Name
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            For Each dr As DataRow In dt.Rows
                SecurityGroupName.Text = Web.HttpUtility.HtmlEncode(dr("SecurityGroupName").ToString)
                Description.Text = dr("Description").ToString
                ADDomain.Text = Web.HttpUtility.HtmlEncode(dr("ADDomainNetBIOS"))
            Next
        End If

        dt.Dispose()

    End Sub

    Protected Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        Response.Redirect("default.aspx")
    End Sub

    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        ' The name is HTML-decoded because PopulateFields encoded it for display, so an unedited
        ' name is stored unchanged.
        PasswordResetPortal.SecurityGroup.UpdateSecurityGroup(CInt(Session("SecurityGroupID")), Web.HttpUtility.HtmlDecode(SecurityGroupName.Text), Description.Text, True)
        Response.Redirect("default.aspx")
    End Sub

End Class
