Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_discovery_addaccountjob_aspx
    Inherits Global.passwords_discovery_addaccountjob

    ''' <summary>
    ''' Builds the "29" day item. Its value equals its text, and like the other ListItem builders
    ''' here it skips skinning and trace registration.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control254() As ListItem
        Dim item As New ListItem()
        item.Value = "29"
        item.Text = "29"
        Return item
    End Function

    ''' <summary>
    ''' Builds the "30" day item, which is a valid choice even though not every month has that day.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control255() As ListItem
        Dim item As New ListItem()
        item.Value = "30"
        item.Text = "30"
        Return item
    End Function

    ''' <summary>
    ''' Builds the "31" day item.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control256() As ListItem
        Dim item As New ListItem()
        item.Value = "31"
        item.Text = "31"
        Return item
    End Function

    ''' <summary>
    ''' Builds the "Last" item. Its value is "0", which none of the numbered items built here use,
    ''' so a reader of SelectedValue can tell "last day of the month" apart from any numbered day.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control257() As ListItem
        Dim item As New ListItem()
        item.Value = "0"
        item.Text = "Last"
        Return item
    End Function

    ''' <summary>
    ''' Fills the DayOfMonth collection with 32 items: thirty-one from the numbered item builders,
    ''' in call order, followed by Last. The order of the Add calls is the display order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control225(ByVal __ctrl As ListItemCollection)
        Dim dayItem1 As ListItem = Me.__BuildControl__control226()
        __ctrl.Add(dayItem1)
        Dim dayItem2 As ListItem = Me.__BuildControl__control227()
        __ctrl.Add(dayItem2)
        Dim dayItem3 As ListItem = Me.__BuildControl__control228()
        __ctrl.Add(dayItem3)
        Dim dayItem4 As ListItem = Me.__BuildControl__control229()
        __ctrl.Add(dayItem4)
        Dim dayItem5 As ListItem = Me.__BuildControl__control230()
        __ctrl.Add(dayItem5)
        Dim dayItem6 As ListItem = Me.__BuildControl__control231()
        __ctrl.Add(dayItem6)
        Dim dayItem7 As ListItem = Me.__BuildControl__control232()
        __ctrl.Add(dayItem7)
        Dim dayItem8 As ListItem = Me.__BuildControl__control233()
        __ctrl.Add(dayItem8)
        Dim dayItem9 As ListItem = Me.__BuildControl__control234()
        __ctrl.Add(dayItem9)
        Dim dayItem10 As ListItem = Me.__BuildControl__control235()
        __ctrl.Add(dayItem10)
        Dim dayItem11 As ListItem = Me.__BuildControl__control236()
        __ctrl.Add(dayItem11)
        Dim dayItem12 As ListItem = Me.__BuildControl__control237()
        __ctrl.Add(dayItem12)
        Dim dayItem13 As ListItem = Me.__BuildControl__control238()
        __ctrl.Add(dayItem13)
        Dim dayItem14 As ListItem = Me.__BuildControl__control239()
        __ctrl.Add(dayItem14)
        Dim dayItem15 As ListItem = Me.__BuildControl__control240()
        __ctrl.Add(dayItem15)
        Dim dayItem16 As ListItem = Me.__BuildControl__control241()
        __ctrl.Add(dayItem16)
        Dim dayItem17 As ListItem = Me.__BuildControl__control242()
        __ctrl.Add(dayItem17)
        Dim dayItem18 As ListItem = Me.__BuildControl__control243()
        __ctrl.Add(dayItem18)
        Dim dayItem19 As ListItem = Me.__BuildControl__control244()
        __ctrl.Add(dayItem19)
        Dim dayItem20 As ListItem = Me.__BuildControl__control245()
        __ctrl.Add(dayItem20)
        Dim dayItem21 As ListItem = Me.__BuildControl__control246()
        __ctrl.Add(dayItem21)
        Dim dayItem22 As ListItem = Me.__BuildControl__control247()
        __ctrl.Add(dayItem22)
        Dim dayItem23 As ListItem = Me.__BuildControl__control248()
        __ctrl.Add(dayItem23)
        Dim dayItem24 As ListItem = Me.__BuildControl__control249()
        __ctrl.Add(dayItem24)
        Dim dayItem25 As ListItem = Me.__BuildControl__control250()
        __ctrl.Add(dayItem25)
        Dim dayItem26 As ListItem = Me.__BuildControl__control251()
        __ctrl.Add(dayItem26)
        Dim dayItem27 As ListItem = Me.__BuildControl__control252()
        __ctrl.Add(dayItem27)
        Dim dayItem28 As ListItem = Me.__BuildControl__control253()
        __ctrl.Add(dayItem28)
        Dim dayItem29 As ListItem = Me.__BuildControl__control254()
        __ctrl.Add(dayItem29)
        Dim dayItem30 As ListItem = Me.__BuildControl__control255()
        __ctrl.Add(dayItem30)
        Dim dayItem31 As ListItem = Me.__BuildControl__control256()
        __ctrl.Add(dayItem31)
        ' Last is appended after the 31st item, so it is always the final option.
        Dim lastDayItem As ListItem = Me.__BuildControl__control257()
        __ctrl.Add(lastDayItem)
    End Sub

    ''' <summary>
    ''' Builds the DayOfMonth radio list, stores it in the page field and fills its items.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDayOfMonth() As RadioButtonList
        Dim list As New RadioButtonList()
        Me.DayOfMonth = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "DayOfMonth"
        list.RepeatDirection = RepeatDirection.Horizontal
        ' RepeatColumns 16 with Horizontal direction lays the items out left to right, sixteen per
        ' row. The 32 items therefore fill exactly two rows: the first sixteen added, then the
        ' remaining sixteen ending with Last. Adding or removing an item changes the grid shape.
        list.RepeatColumns = 16
        ' CellSpacing puts 6px between the cells of the rendered table.
        list.CellSpacing = 6
        ' Items are added after the layout properties are set. No item built in this file is
        ' marked Selected.
        Me.__BuildControl__control225(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 45347, 3523, False})
        Return list
    End Function

    ''' <summary>
    ''' Builds the whitespace literal that trails the day list inside MonthlyDiv.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control258() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 48870, 54, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds MonthlyDiv, holding a header literal, the DayOfMonth list and trailing whitespace, in
    ''' that order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMonthlyDiv() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        Me.MonthlyDiv = div
        div.ID = "MonthlyDiv"
        ' Hidden by default. Neither the div nor the day list renders, and no day value is posted,
        ' until code makes it visible.
        div.Visible = False
        Dim header As LiteralControl = Me.__BuildControl__control224()
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(header)
        Dim dayList As RadioButtonList = Me.__BuildControlDayOfMonth()
        parser.AddParsedSubObject(dayList)
        Dim footer As LiteralControl = Me.__BuildControl__control258()
        parser.AddParsedSubObject(footer)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 45097, 3833, False})
        Return div
    End Function

    ''' <summary>
    ''' Builds the literal that closes the schedule table, its fieldset and the outer div. These
    ''' closing tags must match markup opened earlier in SchedulePage.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control259() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                            </tr>" & vbCrLf & vbCrLf & "                                        </table>" & vbCrLf & "                                        <br />" & vbCrLf & "                                    </fieldset>" & vbCrLf & vbCrLf & "                                </div>" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 48930, 327, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds SchedulePage, a Telerik page view. Its children are appended in this order: intro,
    ''' maintenance-window div, hour and minute combos, interval list, then the daily, weekly and
    ''' monthly divs with their literals, and finally the closing markup.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSchedulePage() As Global.Telerik.Web.UI.RadPageView
        Dim page As New Global.Telerik.Web.UI.RadPageView()
        ' The page field is set before children are added, so code reaching SchedulePage sees the
        ' populated view once building finishes.
        Me.SchedulePage = page
        page.ApplyStyleSheetSkin(Me)
        page.ID = "SchedulePage"
        Dim intro As LiteralControl = Me.__BuildControl__control113()
        ' All children go through one parser accessor, so their call order here is exactly their
        ' render order inside the page view.
        Dim parser As IParserAccessor = page
        parser.AddParsedSubObject(intro)
        Dim maintenanceWindow As HtmlGenericControl = Me.__BuildControlMaintenanceWindowDiv()
        parser.AddParsedSubObject(maintenanceWindow)
        Dim beforeHour As LiteralControl = Me.__BuildControl__control117()
        parser.AddParsedSubObject(beforeHour)
        Dim hourCombo As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlDiscoveryHour()
        parser.AddParsedSubObject(hourCombo)
        Dim beforeMinute As LiteralControl = Me.__BuildControl__control143()
        parser.AddParsedSubObject(beforeMinute)
        Dim minuteCombo As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlDiscoveryMinute()
        parser.AddParsedSubObject(minuteCombo)
        Dim beforeInterval As LiteralControl = Me.__BuildControl__control205()
        parser.AddParsedSubObject(beforeInterval)
        Dim intervalList As RadioButtonList = Me.__BuildControlInterval()
        parser.AddParsedSubObject(intervalList)
        Dim beforeDaily As LiteralControl = Me.__BuildControl__control210()
        parser.AddParsedSubObject(beforeDaily)
        Dim daily As HtmlGenericControl = Me.__BuildControlDailyDiv()
        parser.AddParsedSubObject(daily)
        Dim beforeWeekly As LiteralControl = Me.__BuildControl__control212()
        parser.AddParsedSubObject(beforeWeekly)
        Dim weekly As HtmlGenericControl = Me.__BuildControlWeeklyDiv()
        parser.AddParsedSubObject(weekly)
        Dim beforeMonthly As LiteralControl = Me.__BuildControl__control223()
        parser.AddParsedSubObject(beforeMonthly)
        Dim monthly As HtmlGenericControl = Me.__BuildControlMonthlyDiv()
        ' MonthlyDiv is appended last among the frequency sections, after DailyDiv and WeeklyDiv.
        parser.AddParsedSubObject(monthly)
        Dim closing As LiteralControl = Me.__BuildControl__control259()
        parser.AddParsedSubObject(closing)
        Me.__PageInspector_SetTraceData(New Object() {page, Nothing, 32215, 17064, False})
        Return page
    End Function

    ''' <summary>
    ''' Builds a literal containing HTML comments that mark the end of the schedule tab. They are
    ''' sent to the browser as-is.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control260() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- End of Schedule Tab -->" & vbCrLf & vbCrLf & "                             <!-- Beginning of Hosts to be Queried Tab -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 49279, 168, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the intro markup for the query tab: an opening padded div and the instruction text
    ''' that precedes the Query Hosts link.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control261() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                               <div style=""padding-left: 12px; padding-right: 7px; padding-top: 10px;"""">" & vbCrLf & "                                    To see a list of Host records this Discovery Job will execute against, please click this button &nbsp;" & vbCrLf & "                                   ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 49551, 283, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds QueryButton, a link-style button labelled "Query Hosts".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlQueryButton() As LinkButton
        Dim button As New LinkButton()
        Me.QueryButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "QueryButton"
        button.CssClass = "stLink2"
        button.Text = "Query Hosts"
        ' CausesValidation False lets this link post back even when validators elsewhere on the
        ' page would fail.
        button.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 49834, 128, False})
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control262() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;" & vbCrLf & "                                   ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 49962, 43, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds ClearButton, labelled "Clear Results". It shares the stLink2 style and the
    ''' no-validation behaviour with QueryButton.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlClearButton() As LinkButton
        Dim button As New LinkButton()
        Me.ClearButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ClearButton"
        button.CssClass = "stLink2"
        button.Text = "Clear Results"
        button.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 50005, 130, False})
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control263() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                   <br /><br />                            " & vbCrLf & "                                       " & vbCrLf & "                                   ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 50135, 155, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds a data-bound literal with one static slot and one bound slot. It renders static 0 and
    ''' then bound 0: a newline and indent, then the row's HostID.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control268() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(1, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                                    ")
        ' The DataBinding handler fills the bound slot each time the containing grid row is bound.
        ' Without it, the slot would render empty.
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control268
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 51017, 73, False})
        Return literal
    End Function

    ''' <summary>
    ''' Reads HostID from the row currently being bound. Eval only works while a data-bound
    ''' container is being bound.
    ''' </summary>
    Public Sub __DataBind__control268(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        ' The value is converted with the current culture. An integer such as 1234 becomes "1234",
        ' since the default integer format adds no group separators. Unlike HostName, it is
        ' written without HTML encoding.
        target.SetDataBoundString(0, Convert.ToString(Me.Eval("HostID"), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Item template for the HostID column. The grid calls this for each row, passing the cell
    ''' container, and the bound literal is appended to it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control267(ByVal __ctrl As Control)
        Dim literal As DataBoundLiteralControl = Me.__BuildControl__control268()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    ''' <summary>
    ''' Receives the HostID column's ItemStyle. The body is empty, so the style keeps its defaults.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control269(ByVal __ctrl As TableItemStyle)
    End Sub

    ''' <summary>
    ''' Builds the HostID template column.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control266() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim column As New Global.Telerik.Web.UI.GridTemplateColumn()
        ' The template builder has no extract method (Nothing), so it is one-way: values are
        ' shown, but nothing is read back out of the cells.
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control267), Nothing)
        column.DataField = "HostID"
        column.UniqueName = "HostID"
        column.SortExpression = "HostID"
        column.HeaderText = "HostID"
        ' DataType Integer makes sorting numeric, so 10 comes after 9. As strings, "10" would sort
        ' before "9".
        column.DataType = GetType(Integer)
        ' The column is not rendered. HostID stays reachable for each row through the DataKeyNames
        ' set on the table view.
        column.Visible = False
        Me.__BuildControl__control269(column.ItemStyle)
        Return column
    End Function

    ''' <summary>
    ''' Builds the leading whitespace literal for the host-name template. TemplateControl ties it to
    ''' this page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control272() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                    ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 51566, 54, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the per-row host icon. Each row gets its own instance, and the row's naming container
    ''' keeps the repeated "HostImage" ID unique on the client.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control273() As WebControls.Image
        Dim hostImage As New WebControls.Image()
        hostImage.TemplateControl = Me
        hostImage.ApplyStyleSheetSkin(Me)
        hostImage.ID = "HostImage"
        ' A zero-pixel border suppresses any image border.
        hostImage.BorderWidth = New Unit(0, UnitType.Pixel)
        ' The "~/" prefix resolves against the application root, not the current page's folder.
        ' That resolution goes through the TemplateControl set above.
        hostImage.ImageUrl = "~/images/black-hosts-16.png"
        ' The inline style sets the icon to 14×14 and aligns it vertically with the host name
        ' text.
        CType(hostImage, IAttributeAccessor).SetAttribute("style", "vertical-align: middle; width: 14px; height: 14px;")
        Me.__PageInspector_SetTraceData(New Object() {hostImage, Nothing, 51620, 169, False})
        Return hostImage
    End Function

    ''' <summary>
    ''' Builds a literal with two static slots and one bound slot. It renders static 0, bound 0,
    ''' static 1: indent, encoded host name, indent.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control274() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                                    ")
        literal.SetStaticString(1, vbCrLf & "                                                ")
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control274
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 51789, 99, False})
        Return literal
    End Function

    ''' <summary>
    ''' Fills the host-name slot with the row's HostName, HTML-encoded first. A name such as
    ''' "a&lt;b" is output as "a&amp;lt;b" and shows as text rather than markup.
    ''' </summary>
    Public Sub __DataBind__control274(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        target.SetDataBoundString(0, Convert.ToString(Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("HostName")), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Item template for the HostName column. It appends the leading literal, the icon and the
    ''' bound name literal in that order for every row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control271(ByVal __ctrl As Control)
        Dim leading As LiteralControl = Me.__BuildControl__control272()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(leading)
        Dim hostImage As WebControls.Image = Me.__BuildControl__control273()
        parser.AddParsedSubObject(hostImage)
        Dim hostName As DataBoundLiteralControl = Me.__BuildControl__control274()
        parser.AddParsedSubObject(hostName)
    End Sub

    ''' <summary>
    ''' Builds the visible Host Name template column. It sorts on HostName, and both header and
    ''' cells are left-aligned.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control270() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim column As New Global.Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control271), Nothing)
        column.UniqueName = "HostName"
        column.DataField = "HostName"
        column.SortExpression = "HostName"
        column.HeaderText = "Host Name"
        column.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        ' Wrap False keeps long host names on one line inside the cell.
        column.ItemStyle.Wrap = False
        Return column
    End Function

    ''' <summary>
    ''' Adds the columns in order, hidden HostID first and then HostName. This order is the grid's
    ''' column order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control265(ByVal __ctrl As Global.Telerik.Web.UI.GridColumnCollection)
        Dim hostIdColumn As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control266()
        __ctrl.Add(hostIdColumn)
        Dim hostNameColumn As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control270()
        __ctrl.Add(hostNameColumn)
    End Sub

    ''' <summary>
    ''' Configures the master table view: data keys, filtering and pager mode, then the columns.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control264(ByVal __ctrl As Global.Telerik.Web.UI.GridTableView)
        ' The grid stores HostID and HostName for each row on the server. Code can read them for a
        ' row even though HostID has no visible cell.
        __ctrl.DataKeyNames = New String() {"HostID", "HostName"}
        ' The same two fields are exposed to client-side grid script for each row.
        __ctrl.ClientDataKeyNames = New String() {"HostID", "HostName"}
        __ctrl.AllowFilteringByColumn = False
        ' The advanced pager style applies only when paging is on, and RadGrid1 sets AllowPaging
        ' False.
        __ctrl.PagerStyle.Mode = Global.Telerik.Web.UI.GridPagerMode.Advanced
        Me.__BuildControl__control265(__ctrl.Columns)
    End Sub

    ''' <summary>
    ''' Grouping compares values without regard to case, so "HostA" and "hosta" would fall into one
    ''' group.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control275(ByVal __ctrl As Global.Telerik.Web.UI.GridGroupingSettings)
        __ctrl.CaseSensitive = False
    End Sub

    ''' <summary>
    ''' Turns on scrolling, which keeps the rows inside the grid's fixed height.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control277(ByVal __ctrl As Global.Telerik.Web.UI.GridScrolling)
        __ctrl.AllowScroll = True
    End Sub

    ''' <summary>
    ''' Configures client behaviour: rows highlight on hover and cannot be dragged, then scrolling
    ''' is set up.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control276(ByVal __ctrl As Global.Telerik.Web.UI.GridClientSettings)
        __ctrl.EnableRowHoverStyle = True
        __ctrl.AllowRowsDragDrop = False
        Me.__BuildControl__control277(__ctrl.Scrolling)
    End Sub

    ''' <summary>
    ''' Configures the filter menu's collapse animation: an OutQuint easing lasting 200
    ''' milliseconds.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control279(ByVal __ctrl As Global.Telerik.Web.UI.AnimationSettings)
        __ctrl.Type = Global.Telerik.Web.UI.AnimationType.OutQuint
        __ctrl.Duration = 200
    End Sub

    ''' <summary>
    ''' Sets the Metro skin on the filter menu with theming on, then its collapse animation. The
    ''' columns themselves disable filtering.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control278(ByVal __ctrl As Global.Telerik.Web.UI.GridFilterMenu)
        __ctrl.Skin = "Metro"
        __ctrl.EnableTheming = True
        Me.__BuildControl__control279(__ctrl.CollapseAnimation)
    End Sub

    ''' <summary>
    ''' Builds RadGrid1, the host results grid, and configures its nested settings objects after its
    ''' own properties.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadGrid1() As Global.Telerik.Web.UI.RadGrid
        Dim grid As New Global.Telerik.Web.UI.RadGrid()
        Me.RadGrid1 = grid
        grid.ApplyStyleSheetSkin(Me)
        grid.ID = "RadGrid1"
        ' Paging is off, so all bound rows load at once. The 310px height together with scrolling
        ' keeps a long list inside a fixed box.
        grid.AllowPaging = False
        grid.AllowSorting = True
        grid.Skin = "Metro"
        ' Column auto-generation is off, so only the two declared columns exist, whatever fields
        ' the data source has.
        grid.AutoGenerateColumns = False
        grid.ShowStatusBar = True
        grid.EnableLinqExpressions = False
        grid.Height = New Unit(310, UnitType.Pixel)
        grid.Width = New Unit(950, UnitType.Pixel)
        ' Each nested settings object is passed to its own builder after the grid's top-level
        ' properties are set.
        Me.__BuildControl__control264(grid.MasterTableView)
        Me.__BuildControl__control275(grid.GroupingSettings)
        Me.__BuildControl__control276(grid.ClientSettings)
        Me.__BuildControl__control278(grid.FilterMenu)
        Me.__PageInspector_SetTraceData(New Object() {grid, Nothing, 50290, 2555, False})
        Return grid
    End Function

    ''' <summary>
    ''' Builds the literal that closes the padded div opened in the query tab's intro markup.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control280() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                                   <br />" & vbCrLf & "                               </div>" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 52845, 114, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds QueryResultsTab: intro text, Query link, spacer, Clear link, a gap, the grid and the
    ''' closing markup, appended in that order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlQueryResultsTab() As Global.Telerik.Web.UI.RadPageView
        Dim page As New Global.Telerik.Web.UI.RadPageView()
        Me.QueryResultsTab = page
        page.ApplyStyleSheetSkin(Me)
        page.ID = "QueryResultsTab"
        ' The raw style attribute gives the page view a white background and a z-index of 100.
        CType(page, IAttributeAccessor).SetAttribute("style", "background-color: White; z-index: 100;")
        Dim intro As LiteralControl = Me.__BuildControl__control261()
        Dim parser As IParserAccessor = page
        parser.AddParsedSubObject(intro)
        Dim queryLink As LinkButton = Me.__BuildControlQueryButton()
        parser.AddParsedSubObject(queryLink)
        Dim spacer As LiteralControl = Me.__BuildControl__control262()
        parser.AddParsedSubObject(spacer)
        Dim clearLink As LinkButton = Me.__BuildControlClearButton()
        parser.AddParsedSubObject(clearLink)
        Dim beforeGrid As LiteralControl = Me.__BuildControl__control263()
        parser.AddParsedSubObject(beforeGrid)
        Dim grid As Global.Telerik.Web.UI.RadGrid = Me.__BuildControlRadGrid1()
        parser.AddParsedSubObject(grid)
        Dim closing As LiteralControl = Me.__BuildControl__control280()
        parser.AddParsedSubObject(closing)
        Me.__PageInspector_SetTraceData(New Object() {page, Nothing, 49447, 3534, False})
        Return page
    End Function

    ''' <summary>
    ''' Builds a literal with an HTML comment marking the end of the hosts tab. It is sent to the
    ''' browser unchanged.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control281() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- End of Hosts to be Queried  Tab -->  " & vbCrLf & "                                                       " & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 52981, 157, True})
        Return literal
    End Function
End Class
End Namespace
