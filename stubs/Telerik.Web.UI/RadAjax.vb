' Stand-in for the Telerik Ajax manager, Ajax panel, code block, script manager and skin registrar,
' written from the page's calls; not the vendor's controls. Full postbacks serve, so the Ajax
' settings are only kept.
Namespace Telerik.Web.UI

    Public Class AjaxUpdatedControl
        Public Property ControlID As String
        Public Property UpdatePanelRenderMode As UpdatePanelRenderMode
    End Class

    Public Class AjaxUpdatedControlsCollection
        Inherits Collection(Of AjaxUpdatedControl)
    End Class

    Public Class AjaxSetting
        Public Property AjaxControlID As String
        Public ReadOnly Property UpdatedControls As New AjaxUpdatedControlsCollection
    End Class

    Public Class AjaxSettingsCollection
        Inherits Collection(Of AjaxSetting)
    End Class

    Public Class RadAjaxManager
        Inherits WebControl

        Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection

        ''' <summary>Shows the text in a browser alert once the page has loaded.</summary>
        Public Sub Alert(text As String)
            ScriptManager.RegisterStartupScript(Page, GetType(RadAjaxManager), "alert", "alert(" & HttpUtility.JavaScriptStringEncode(text, True) & ");", True)
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
        End Sub
    End Class

    Public Class RadAjaxPanel
        Inherits Panel
    End Class

    Public Class RadCodeBlock
        Inherits Control
    End Class

    Public Class RadScriptManager
        Inherits ScriptManager
    End Class

End Namespace

Namespace Telerik.Web

    Public NotInheritable Class SkinRegistrar
        Public Shared Function GetWebResourceUrl(page As Page, type As Type, resourceName As String) As String
            Return page.ClientScript.GetWebResourceUrl(type, resourceName)
        End Function
    End Class

End Namespace
