' Stand-in for the Telerik RadComboBox, written from the page's calls; not the vendor's control.
' It renders a plain <select>, or one labelled checkbox per item when CheckBoxes is set.
Namespace Telerik.Web.UI

    ''' <summary>
    ''' Telerik's RadComboBoxSort also has Descending; this stub offers only None and Ascending.
    ''' </summary>
    Public Enum RadComboBoxSort
        None
        Ascending
    End Enum

    ''' <summary>
    ''' Telerik's RadComboBoxFilter also has None and StartsWith; this stub has only Contains.
    ''' </summary>
    Public Enum RadComboBoxFilter
        Contains
    End Enum

    Public Class RadComboBoxItem
        Inherits Control

        Public Property Text As String = ""
        Public Property Value As String = ""
        Public Property ToolTip As String = ""
        Public Property ImageUrl As String = ""
        Public Property Selected As Boolean
        Public Property Checked As Boolean
        Public ReadOnly Property Attributes As New AttributeCollection(New StateBag())
    End Class

    Public Class RadComboBoxItemCollection
        Inherits Collection(Of RadComboBoxItem)
    End Class

    Public Class RadComboBoxSelectedIndexChangedEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Sub RadComboBoxSelectedIndexChangedEventHandler(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs)

    Public Class RadComboBox
        Inherits RadDataBoundControl
        Implements IPostBackDataHandler

        Public Event SelectedIndexChanged As RadComboBoxSelectedIndexChangedEventHandler

        Public ReadOnly Property Items As New RadComboBoxItemCollection
        Public Property AutoPostBack As Boolean
        Public Property CausesValidation As Boolean
        Public Property CheckBoxes As Boolean
        Public Property Sort As RadComboBoxSort
        ''' <summary>
        ''' Nothing in this stub reads Filter, AllowCustomText, MarkFirstMatch, NoWrap, MaxHeight,
        ''' DropDownWidth, DropDownCssClass or EmptyMessage. They are only stored, whereas Telerik's
        ''' control uses them to filter as the user types, accept typed text, size the dropdown and
        ''' show the empty message.
        ''' </summary>
        Public Property Filter As RadComboBoxFilter
        Public Property AllowCustomText As Boolean
        Public Property MarkFirstMatch As Boolean
        Public Property NoWrap As Boolean
        Public Property MaxHeight As Unit
        Public Property DropDownWidth As Unit
        Public Property DropDownCssClass As String
        ''' <summary>
        ''' DataTextField and DataValueField are only stored here. No code in this stub builds items
        ''' from a data source with them, as Telerik's data binding does.
        ''' </summary>
        Public Property DataTextField As String
        Public Property DataValueField As String
        Public Property EmptyMessage As String

        ''' <summary>The first item marked selected, else the first item, as a browser's select shows it.</summary>
        Public ReadOnly Property SelectedItem As RadComboBoxItem
            Get
                Return If(Items.FirstOrDefault(Function(i) i.Selected), Items.FirstOrDefault())
            End Get
        End Property

        Public Property SelectedValue As String
            Get
                Return If(SelectedItem Is Nothing, "", SelectedItem.Value)
            End Get
            Set(value As String)
                Dim match = Items.FirstOrDefault(Function(i) i.Value = value)
                For Each item In Items
                    item.Selected = item Is match
                Next
            End Set
        End Property

        Public ReadOnly Property CheckedItems As IList(Of RadComboBoxItem)
            Get
                Return Items.Where(Function(i) i.Checked).ToList()
            End Get
        End Property

        Public Function FindItemByText(text As String) As RadComboBoxItem
            Return Items.FirstOrDefault(Function(i) i.Text = text)
        End Function

        Public Sub SortItems()
            If Sort = RadComboBoxSort.None Then Return
            Dim sorted = Items.OrderBy(Function(i) i.Text, StringComparer.CurrentCulture).ToList()
            Items.Clear()
            sorted.ForEach(AddressOf Items.Add)
        End Sub

        Protected Overrides Function SaveViewState() As Object
            Dim saved As New ArrayList
            For Each item In Items
                Dim attributes As New ArrayList
                For Each key As String In item.Attributes.Keys
                    attributes.Add(New Pair(key, item.Attributes(key)))
                Next
                saved.Add(New Object() {item.Text, item.Value, item.ToolTip, item.ImageUrl, item.Selected, item.Checked, attributes})
            Next
            Return New Pair(MyBase.SaveViewState(), saved)
        End Function

        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim state = CType(savedState, Pair)
            MyBase.LoadViewState(state.First)
            Items.Clear()
            For Each fields As Object() In CType(state.Second, ArrayList)
                Dim item As New RadComboBoxItem With {.Text = fields(0), .Value = fields(1), .ToolTip = fields(2),
                    .ImageUrl = fields(3), .Selected = fields(4), .Checked = fields(5)}
                For Each attribute As Pair In CType(fields(6), ArrayList)
                    item.Attributes.Add(attribute.First, attribute.Second)
                Next
                Items.Add(item)
            Next
        End Sub

        ''' <summary>Takes the posted selection or checks; True when they changed.</summary>
        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted = If(postCollection.GetValues(postDataKey), New String() {})
            If CheckBoxes Then
                Dim changed = False
                For Each item In Items
                    changed = changed Or item.Checked <> posted.Contains(item.Value)
                    item.Checked = posted.Contains(item.Value)
                Next
                Return changed
            End If
            Dim before = SelectedItem
            If posted.Length > 0 Then SelectedValue = posted(0)
            Return SelectedItem IsNot before
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
            RaiseEvent SelectedIndexChanged(Me, New RadComboBoxSelectedIndexChangedEventArgs())
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            ' Unchecking every box posts nothing, so the page is asked to load this control's data on every postback.
            Page.RegisterRequiresPostBack(Me)
        End Sub

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return If(CheckBoxes, HtmlTextWriterTag.Div, HtmlTextWriterTag.Select)
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            If Not CheckBoxes Then
                writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
                If AutoPostBack Then writer.AddAttribute(HtmlTextWriterAttribute.Onchange, PostBackScript())
            End If
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            For Each item In Items
                writer.AddAttribute(HtmlTextWriterAttribute.Title, item.ToolTip)
                If CheckBoxes Then
                    writer.RenderBeginTag(HtmlTextWriterTag.Label)
                    writer.AddAttribute(HtmlTextWriterAttribute.Type, "checkbox")
                    writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
                    writer.AddAttribute(HtmlTextWriterAttribute.Value, item.Value)
                    If item.Checked Then writer.AddAttribute(HtmlTextWriterAttribute.Checked, "checked")
                    If AutoPostBack Then writer.AddAttribute(HtmlTextWriterAttribute.Onclick, PostBackScript())
                    writer.RenderBeginTag(HtmlTextWriterTag.Input)
                    writer.RenderEndTag()
                    writer.WriteEncodedText(item.Text)
                    writer.RenderEndTag()
                    writer.WriteBreak()
                Else
                    writer.AddAttribute(HtmlTextWriterAttribute.Value, item.Value)
                    If item Is SelectedItem Then writer.AddAttribute(HtmlTextWriterAttribute.Selected, "selected")
                    writer.RenderBeginTag(HtmlTextWriterTag.Option)
                    writer.WriteEncodedText(item.Text)
                    writer.RenderEndTag()
                End If
            Next
        End Sub

        Private Function PostBackScript() As String
            Return Page.ClientScript.GetPostBackEventReference(Me, "")
        End Function

    End Class

End Namespace
