Namespace Passwordstate

    Public Class SecurityAdmin

        ' True only when the signed-in user holds the named security administrator role.
        Public Shared Function QueryIfSecurityAdminRole(ByVal RoleName As String) As Boolean

            Dim SQL As String = "SELECT COUNT(*) FROM SecurityAdminRoles WHERE UserID = @UserID AND RoleName = @RoleName"

            Using conn As New SqliteConnection(ConfigurationManager.ConnectionStrings("PasswordResetPortal").ConnectionString), cmd As New SqliteCommand(SQL, conn)
                cmd.Parameters.AddWithValue("@UserID", System.Web.HttpContext.Current.Session("UserID"))
                cmd.Parameters.AddWithValue("@RoleName", RoleName)
                conn.Open()
                ' The count is read as a Long, and any value above zero gives True, so duplicate
                ' role rows change nothing; both columns must match, so a user with only another
                ' role gets False.
                Return CLng(cmd.ExecuteScalar()) > 0
            End Using

        End Function

    End Class

End Namespace
