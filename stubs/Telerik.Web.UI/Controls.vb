' Stand-in for the Telerik.Web.UI control library, which no package registry serves: only the
' controls and members that the page uses, built plainly on System.Web's own controls.
Namespace Telerik.Web.UI

    ' An ASP.NET ScriptManager, so AsyncPostBackTimeout and the page's scripts are real.
    Public Class RadScriptManager
        Inherits ScriptManager
    End Class

    ' A plain panel: its controls post back in full.
    Public Class RadAjaxPanel
        Inherits Panel
    End Class

    Public Enum TabStripOrientation
        HorizontalTop
    End Enum

    Public Class RadTab
        Inherits Control
        Public Property Text As String
    End Class

    Public Class RadTabCollection
        Inherits List(Of RadTab)
    End Class

    ' Renders its tabs as a list, with the selected one marked.
    Public Class RadTabStrip
        Inherits Panel
        Public Property Orientation As TabStripOrientation
        Public Property SelectedIndex As Integer
        Public Property MultiPageID As String
        Public Property Skin As String
        Public Property CausesValidation As Boolean
        Public ReadOnly Property Tabs As New RadTabCollection

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "tabStrip")
            writer.RenderBeginTag(HtmlTextWriterTag.Ul)
            For i As Integer = 0 To Tabs.Count - 1
                writer.AddAttribute(HtmlTextWriterAttribute.Class, If(i = SelectedIndex, "tab selectedTab", "tab"))
                writer.RenderBeginTag(HtmlTextWriterTag.Li)
                writer.WriteEncodedText(Tabs(i).Text)
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
        End Sub
    End Class

    Public Class RadPageView
        Inherits Panel
    End Class

    ' Renders only the page view at SelectedIndex.
    Public Class RadMultiPage
        Inherits Panel
        Public Property SelectedIndex As Integer

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Controls.OfType(Of RadPageView)().ElementAtOrDefault(SelectedIndex)?.RenderControl(writer)
        End Sub
    End Class

End Namespace
