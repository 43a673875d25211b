Namespace Passwordstate

    Public Class Common

        ' Sends a request with no signed-in user to the session timeout page, and ends the response.
        ' The page's path goes along, so that sign-in can bring the user back.
        Public Shared Sub QuerySessionStatus(ByVal PageURL As String)

            If String.IsNullOrEmpty(System.Web.HttpContext.Current.Session("UserID")) Then
                System.Web.HttpContext.Current.Response.Redirect("/error/sessiontimeout.aspx?ReturnURL=" & Web.HttpUtility.UrlEncode(PageURL), True)
            End If

        End Sub

        ' The <style> element for a page's head, from the styling settings in web.config.
        Public Shared Function ReturnCSSStyling() As String

            Return "<style type=""text/css"">body, td, input { font-family: " & ConfigurationManager.AppSettings("FontFamily") & "; font-size: " & ConfigurationManager.AppSettings("FontSize") & "; }</style>"

        End Function

    End Class

End Namespace
