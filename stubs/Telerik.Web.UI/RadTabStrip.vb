' Stand-in for the Telerik RadTabStrip, RadMultiPage and RadPageView, written from the page's calls;
' not the vendor's controls. Every page view stays in the form; the browser hides all but the selected one.
Namespace Telerik.Web.UI

    Public Enum TabStripOrientation
        HorizontalTop
    End Enum

    Public Class RadTab
        Inherits Control

        Public Property Text As String
    End Class

    Public Class RadTabCollection
        Inherits Collection(Of RadTab)
    End Class

    Public Class RadTabStrip
        Inherits RadDataBoundControl
        Implements IPostBackDataHandler

        Private Const SelectScript As String =
            "function RadTabStrip_Select(strip, index, views) {" &
            " document.getElementById(strip + '_index').value = index;" &
            " var tabs = document.getElementById(strip).getElementsByTagName('a');" &
            " for (var i = 0; i < tabs.length; i++) tabs[i].style.fontWeight = i == index ? 'bold' : 'normal';" &
            " for (var i = 0; i < views.length; i++) document.getElementById(views[i]).style.display = i == index ? '' : 'none';" &
            " return false; }"

        Public ReadOnly Property Tabs As New RadTabCollection
        Public Property SelectedIndex As Integer
        Public Property MultiPageID As String
        Public Property Orientation As TabStripOrientation
        Public Property CausesValidation As Boolean

        Private ReadOnly Property MultiPage As RadMultiPage
            Get
                Return TryCast(NamingContainer.FindControl(MultiPageID), RadMultiPage)
            End Get
        End Property

        ''' <summary>The tab shown last in the browser comes back, and its page view with it.</summary>
        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            SelectedIndex = CInt(postCollection(postDataKey))
            If MultiPage IsNot Nothing Then MultiPage.SelectedIndex = SelectedIndex
            ' Returning False means no server event follows a tab change, whereas Telerik's
            ' RadTabStrip can raise TabClick.
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Page.ClientScript.RegisterClientScriptBlock(GetType(RadTabStrip), "select", SelectScript, True)
        End Sub

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        ''' <summary>
        ''' Tabs switch views only in the browser and never post back, and Orientation and
        ''' CausesValidation are ignored here.
        ''' </summary>
        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "hidden")
            writer.AddAttribute(HtmlTextWriterAttribute.Id, ClientID & "_index")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, SelectedIndex.ToString())
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
            Dim views = If(MultiPage Is Nothing, "", String.Join(",", MultiPage.PageViews.Select(Function(v) "'" & v.ClientID & "'")))
            For index = 0 To Tabs.Count - 1
                writer.AddAttribute(HtmlTextWriterAttribute.Href, "#")
                writer.AddAttribute(HtmlTextWriterAttribute.Onclick, String.Format("return RadTabStrip_Select('{0}', {1}, [{2}]);", ClientID, index, views))
                writer.AddStyleAttribute(HtmlTextWriterStyle.FontWeight, If(index = SelectedIndex, "bold", "normal"))
                writer.AddStyleAttribute(HtmlTextWriterStyle.MarginRight, "20px")
                writer.RenderBeginTag(HtmlTextWriterTag.A)
                writer.WriteEncodedText(Tabs(index).Text)
                writer.RenderEndTag()
            Next
        End Sub
    End Class

    Public Class RadMultiPage
        Inherits WebControl

        Public Property SelectedIndex As Integer

        Public ReadOnly Property PageViews As IEnumerable(Of RadPageView)
            Get
                Return Controls.OfType(Of RadPageView)()
            End Get
        End Property

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property
    End Class

    Public Class RadPageView
        Inherits WebControl

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            Dim multiPage = CType(Parent, RadMultiPage)
            If multiPage.PageViews.ToList().IndexOf(Me) <> multiPage.SelectedIndex Then Style(HtmlTextWriterStyle.Display) = "none"
            MyBase.AddAttributesToRender(writer)
        End Sub
    End Class

End Namespace
