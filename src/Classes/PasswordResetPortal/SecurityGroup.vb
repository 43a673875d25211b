Namespace Passwordstate.PasswordResetPortal

    ''' <summary>
    ''' Each shared method opens its own connection from the "PasswordResetPortal" connection
    ''' string, so no state is kept between calls.
    ''' </summary>
    Public Class SecurityGroup

        ' One row for each group whose ID is in the array; an empty or unknown ID matches nothing.
        Public Shared Function QuerySecurityGroups(ByVal SecurityGroupIDs() As String) As DataTable

            Dim dt As New DataTable
            Dim ParameterNames As New List(Of String)

            ' The adapter wraps cmd, so the parameters and CommandText set below are what Fill
            ' runs, and Fill opens the closed connection itself.
            Using conn As New SqliteConnection(ConfigurationManager.ConnectionStrings("PasswordResetPortal").ConnectionString), cmd As New SqliteCommand("", conn), da As New SqliteDataAdapter(cmd)
                For i As Integer = 0 To SecurityGroupIDs.Length - 1
                    ParameterNames.Add("@SecurityGroupID" & i)
                    ' Each ID gets its own named parameter, so no ID enters the SQL text; IDs
                    ' {"1", "4"} bind @SecurityGroupID0 = "1" and @SecurityGroupID1 = "4".
                    cmd.Parameters.AddWithValue("@SecurityGroupID" & i, SecurityGroupIDs(i))
                Next
                ' For two IDs this reads "IN (@SecurityGroupID0, @SecurityGroupID1)"; a repeated
                ' ID still yields its row once, and with no ORDER BY the row order need not follow
                ' the array.
                cmd.CommandText = "SELECT SecurityGroupID, SecurityGroupName, Description, ADDomainNetBIOS FROM SecurityGroups WHERE SecurityGroupID IN (" & String.Join(", ", ParameterNames) & ")"
                da.Fill(dt)
            End Using

            Return dt

        End Function

        ' Stores the group's new description. The page edits nothing else: the name it passes is
        ' the one it shows, and names the group in the auditing record.
        Public Shared Sub UpdateSecurityGroup(ByVal SecurityGroupID As Integer, ByVal SecurityGroupName As String, ByVal Description As String, ByVal AddAuditRecord As Boolean)

            Using conn As New SqliteConnection(ConfigurationManager.ConnectionStrings("PasswordResetPortal").ConnectionString)
                ' Both statements share this connection but no transaction, so the new description
                ' is already stored if the audit insert then throws.
                conn.Open()

                Using cmd As New SqliteCommand("UPDATE SecurityGroups SET Description = @Description WHERE SecurityGroupID = @SecurityGroupID", conn)
                    cmd.Parameters.AddWithValue("@Description", Description)
                    cmd.Parameters.AddWithValue("@SecurityGroupID", SecurityGroupID)
                    ' An unknown ID updates no rows and raises no error, and the audit row below
                    ' is still written when asked for.
                    cmd.ExecuteNonQuery()
                End Using

                If AddAuditRecord = True Then
                    Using cmd As New SqliteCommand("INSERT INTO Auditing (UserID, Description) VALUES (@UserID, @Description)", conn)
                        ' The user comes from the same session key that QuerySessionStatus checks.
                        cmd.Parameters.AddWithValue("@UserID", System.Web.HttpContext.Current.Session("UserID"))
                        ' The name goes in single quotes exactly as passed; being a bound value,
                        ' quotes inside it cannot alter the statement.
                        cmd.Parameters.AddWithValue("@Description", "Updated the description of the Active Directory Security Group '" & SecurityGroupName & "'.")
                        cmd.ExecuteNonQuery()
                    End Using
                End If
            End Using

        End Sub

    End Class

End Namespace
