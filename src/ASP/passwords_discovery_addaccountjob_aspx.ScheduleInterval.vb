Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class passwords_discovery_addaccountjob_aspx
    Inherits Global.passwords_discovery_addaccountjob

    ''' <summary>
    ''' Builds part of a page's server control tree: the DiscoveryMinute combo box, a run of HTML
    ''' fragments that open a frequency fieldset, the Interval radio list (Daily, Weekly, Monthly),
    ''' a hidden DailyDiv message, and a WeeklyDiv holding a day-of-week radio list, plus single
    ''' list items numbered 1 to 28. Each control builder first stores its new control in the
    ''' matching page field, then sets properties, fills items through a helper, and hands a
    ''' five-slot array to __PageInspector_SetTraceData before returning. Items and child controls
    ''' are appended in call order, and that order is the order they render in. The HTML literals
    ''' carry tag fragments that only balance across several literals, so their sequence must be
    ''' kept.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control144(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        ' Sixty items are appended one after another, each from its own builder (145 through 204).
        ' The combo box lists them in exactly this order, so inserting, removing or reordering a
        ' call shifts the index of every later item.
        Dim item145 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control145()
        __ctrl.Add(item145)
        Dim item146 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control146()
        __ctrl.Add(item146)
        Dim item147 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control147()
        __ctrl.Add(item147)
        Dim item148 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control148()
        __ctrl.Add(item148)
        Dim item149 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control149()
        __ctrl.Add(item149)
        Dim item150 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control150()
        __ctrl.Add(item150)
        Dim item151 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control151()
        __ctrl.Add(item151)
        Dim item152 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control152()
        __ctrl.Add(item152)
        Dim item153 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control153()
        __ctrl.Add(item153)
        Dim item154 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control154()
        __ctrl.Add(item154)
        Dim item155 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control155()
        __ctrl.Add(item155)
        Dim item156 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control156()
        __ctrl.Add(item156)
        Dim item157 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control157()
        __ctrl.Add(item157)
        Dim item158 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control158()
        __ctrl.Add(item158)
        Dim item159 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control159()
        __ctrl.Add(item159)
        Dim item160 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control160()
        __ctrl.Add(item160)
        Dim item161 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control161()
        __ctrl.Add(item161)
        Dim item162 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control162()
        __ctrl.Add(item162)
        Dim item163 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control163()
        __ctrl.Add(item163)
        Dim item164 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control164()
        __ctrl.Add(item164)
        Dim item165 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control165()
        __ctrl.Add(item165)
        Dim item166 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control166()
        __ctrl.Add(item166)
        Dim item167 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control167()
        __ctrl.Add(item167)
        Dim item168 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control168()
        __ctrl.Add(item168)
        Dim item169 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control169()
        __ctrl.Add(item169)
        Dim item170 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control170()
        __ctrl.Add(item170)
        Dim item171 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control171()
        __ctrl.Add(item171)
        Dim item172 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control172()
        __ctrl.Add(item172)
        Dim item173 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control173()
        __ctrl.Add(item173)
        Dim item174 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control174()
        __ctrl.Add(item174)
        Dim item175 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control175()
        __ctrl.Add(item175)
        Dim item176 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control176()
        __ctrl.Add(item176)
        Dim item177 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control177()
        __ctrl.Add(item177)
        Dim item178 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control178()
        __ctrl.Add(item178)
        Dim item179 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control179()
        __ctrl.Add(item179)
        Dim item180 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control180()
        __ctrl.Add(item180)
        Dim item181 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control181()
        __ctrl.Add(item181)
        Dim item182 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control182()
        __ctrl.Add(item182)
        Dim item183 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control183()
        __ctrl.Add(item183)
        Dim item184 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control184()
        __ctrl.Add(item184)
        Dim item185 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control185()
        __ctrl.Add(item185)
        Dim item186 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control186()
        __ctrl.Add(item186)
        Dim item187 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control187()
        __ctrl.Add(item187)
        Dim item188 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control188()
        __ctrl.Add(item188)
        Dim item189 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control189()
        __ctrl.Add(item189)
        Dim item190 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control190()
        __ctrl.Add(item190)
        Dim item191 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control191()
        __ctrl.Add(item191)
        Dim item192 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control192()
        __ctrl.Add(item192)
        Dim item193 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control193()
        __ctrl.Add(item193)
        Dim item194 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control194()
        __ctrl.Add(item194)
        Dim item195 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control195()
        __ctrl.Add(item195)
        Dim item196 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control196()
        __ctrl.Add(item196)
        Dim item197 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control197()
        __ctrl.Add(item197)
        Dim item198 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control198()
        __ctrl.Add(item198)
        Dim item199 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control199()
        __ctrl.Add(item199)
        Dim item200 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control200()
        __ctrl.Add(item200)
        Dim item201 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control201()
        __ctrl.Add(item201)
        Dim item202 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control202()
        __ctrl.Add(item202)
        Dim item203 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control203()
        __ctrl.Add(item203)
        Dim item204 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control204()
        __ctrl.Add(item204)
    End Sub

    ''' <summary>
    ''' Creates the DiscoveryMinute combo box and fills its item collection through
    ''' __BuildControl__control144. It returns the configured instance for the caller to place in
    ''' the tree.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDiscoveryMinute() As Global.Telerik.Web.UI.RadComboBox
        Dim comboBox As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        ' The field is assigned before any property is set, so the page field and the returned
        ' control are the same object from the start.
        DiscoveryMinute = comboBox
        ' The stylesheet skin is applied before the explicit properties below. Any value set
        ' afterwards (skin name, sizes, CSS class) overrides what the skin supplied.
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "DiscoveryMinute"
        comboBox.Skin = "Metro"
        comboBox.Width = New Unit(50.0R, UnitType.Pixel)
        ' The drop-down is 280px wide while the closed box is 50px, so the open list extends 230px
        ' beyond the box's width.
        comboBox.DropDownWidth = New Unit(280.0R, UnitType.Pixel)
        comboBox.Height = New Unit(170.0R, UnitType.Pixel)
        comboBox.DropDownCssClass = "multipleRowsColumns"
        ' Items go straight into comboBox.Items, so the combo box owns them once this call
        ' returns.
        Me.__BuildControl__control144(comboBox.Items)
        ' In VB, Dim traceData(4) declares an upper bound of 4, which gives five slots (0 through
        ' 4). Slot 0 holds the control itself, and slot 4 is False here as for every non-literal
        ' control in this file.
        Dim traceData(4) As Object
        traceData(0) = comboBox
        traceData(1) = Nothing
        traceData(2) = 36029
        traceData(3) = 5974
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return comboBox
    End Function

    ''' <summary>
    ''' Returns a literal holding raw HTML. It ends the minute label, then opens the frequency
    ''' fieldset, its legend, a table, a row and the first cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control205() As LiteralControl
        ' The fieldset, table, row and cell opened here are not closed in this string. Control210
        ' closes the first cell, so moving or dropping either literal leaves the rendered HTML
        ' unbalanced.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                    &nbsp;Minute" & vbCrLf & "                                    <br />" & vbCrLf & "                                    <br />" & vbCrLf & "                                    <fieldset style=""width: 920px; height: 140px;"">" & vbCrLf & "                                        <legend>Discovery Job Frequency</legend>" & vbCrLf & "                                        <br />" & vbCrLf & "                                        <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                            <tr>" & vbCrLf & "                                                <td style=""vertical-align: top;"">" & vbCrLf & "                                                    ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 42003
        traceData(3) = 632
        ' Literal controls pass True in slot 4, while the combo box, radio lists and divs pass
        ' False.
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' The Daily option's posted value is the single letter "D", not its display text. Code reading
    ''' Interval.SelectedValue sees "D", "W" or "M".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control207() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "D"
        listItem.Text = "Daily"
        Return listItem
    End Function

    ''' <summary>
    ''' Weekly is the preselected option, so a first render shows Weekly chosen. This matches
    ''' WeeklyDiv being left visible while DailyDiv is hidden.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control208() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "W"
        listItem.Selected = True
        listItem.Text = "Weekly"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control209() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "M"
        listItem.Text = "Monthly"
        Return listItem
    End Function

    ''' <summary>
    ''' Adds Daily, Weekly and Monthly in that order. The radio buttons therefore stack top to
    ''' bottom as D, W, M under the vertical layout set in __BuildControlInterval.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control206(ByVal __ctrl As ListItemCollection)
        Dim dailyItem As ListItem = Me.__BuildControl__control207()
        __ctrl.Add(dailyItem)
        Dim weeklyItem As ListItem = Me.__BuildControl__control208()
        __ctrl.Add(weeklyItem)
        Dim monthlyItem As ListItem = Me.__BuildControl__control209()
        __ctrl.Add(monthlyItem)
    End Sub

    ''' <summary>
    ''' Creates the Interval radio list, assigns it to the page field, and fills it with the three
    ''' frequency options.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlInterval() As RadioButtonList
        Dim radioList As RadioButtonList = New RadioButtonList()
        Interval = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "Interval"
        ' AutoPostBack makes the browser submit the form as soon as a different frequency is
        ' picked, so the server can react on that round trip rather than waiting for a button.
        radioList.AutoPostBack = True
        radioList.RepeatDirection = RepeatDirection.Vertical
        radioList.Width = New Unit(80.0R, UnitType.Pixel)
        ' Items are added after the list's own properties are set. Their Selected flags, with
        ' Weekly preselected, decide the initial checked button.
        Me.__BuildControl__control206(radioList.Items)
        Dim traceData(4) As Object
        traceData(0) = radioList
        traceData(1) = Nothing
        traceData(2) = 42635
        traceData(3) = 511
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return radioList
    End Function

    ''' <summary>
    ''' Returns the HTML between the frequency list and the detail panels.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control210() As LiteralControl
        ' This closes the first table cell, adds a 30px-wide middle cell whose inner div draws a
        ' 1px grey left border 80px tall offset 14px from the cell edge, and opens the third cell.
        ' The third cell stays open for the content that follows.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""vertical-align: top; width: 30px;"">" & vbCrLf & "                                                    <div style=""margin-left: 14px; border-left: solid #aaaaaa; border-width: 1px; height: 80px;"">&nbsp;</div>" & vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""vertical-align: top;"">" & vbCrLf & "                                                    ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 43146
        traceData(3) = 502
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Supplies the only content of DailyDiv, a plain-text note.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control211() As LiteralControl
        ' Being a child of DailyDiv, this text renders only when that div is visible.
        Dim literal As LiteralControl = New LiteralControl("No additional settings for a Daily Schedule")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 43698
        traceData(3) = 43
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Creates DailyDiv, stores it in the page field, and places the Daily note inside it through
    ''' the parser interface.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDailyDiv() As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        DailyDiv = div
        div.ID = "DailyDiv"
        ' With Visible set to False on the server, the div and its note are not emitted to the
        ' browser at all, not merely hidden by CSS. Showing it requires setting DailyDiv.Visible
        ' to True on the server.
        div.Visible = False
        Dim literal As LiteralControl = Me.__BuildControl__control211()
        Dim parser As IParserAccessor = div
        ' AddParsedSubObject on an HtmlGenericControl appends the literal to the div's Controls,
        ' making the note the div's first and only child.
        parser.AddParsedSubObject(literal)
        Dim traceData(4) As Object
        traceData(0) = div
        traceData(1) = Nothing
        traceData(2) = 43648
        traceData(3) = 99
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return div
    End Function

    ''' <summary>
    ''' Emits only a line break and indentation. Browsers collapse this whitespace, so it affects
    ''' the page source layout, not what is displayed.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control212() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                    ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 43747
        traceData(3) = 54
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Returns the intro text that WeeklyDiv places above the day-of-week list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control213() As LiteralControl
        ' The trailing <br /> puts the radio list that follows onto its own line beneath this
        ' sentence.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                        Select the day of the week you would like the Discovery Job to be executed.<br />" & vbCrLf & "                                                        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 43836
        traceData(3) = 197
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Sunday carries value "1" and is preselected. The week runs Sunday = "1" through Saturday =
    ''' "7", unlike System.DayOfWeek, where Sunday is 0, so converting between the two needs an
    ''' offset of one.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control215() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "1"
        listItem.Selected = True
        listItem.Text = "Sunday"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control216() As ListItem
        ' Monday posts "2". Each following day's value is one more than the previous day's.
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "2"
        listItem.Text = "Monday"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control217() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "3"
        listItem.Text = "Tuesday"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control218() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "4"
        listItem.Text = "Wednesday"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control219() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "5"
        listItem.Text = "Thursday"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control220() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "6"
        listItem.Text = "Friday"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control221() As ListItem
        ' Saturday is the last day, with value "7". No day posts "0".
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "7"
        listItem.Text = "Saturday"
        Return listItem
    End Function

    ''' <summary>
    ''' Appends the seven days Sunday through Saturday in order. With the horizontal layout in
    ''' __BuildControlDayOfWeek they render left to right as a single week row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control214(ByVal __ctrl As ListItemCollection)
        Dim sundayItem As ListItem = Me.__BuildControl__control215()
        __ctrl.Add(sundayItem)
        Dim mondayItem As ListItem = Me.__BuildControl__control216()
        __ctrl.Add(mondayItem)
        Dim tuesdayItem As ListItem = Me.__BuildControl__control217()
        __ctrl.Add(tuesdayItem)
        Dim wednesdayItem As ListItem = Me.__BuildControl__control218()
        __ctrl.Add(wednesdayItem)
        Dim thursdayItem As ListItem = Me.__BuildControl__control219()
        __ctrl.Add(thursdayItem)
        Dim fridayItem As ListItem = Me.__BuildControl__control220()
        __ctrl.Add(fridayItem)
        Dim saturdayItem As ListItem = Me.__BuildControl__control221()
        __ctrl.Add(saturdayItem)
    End Sub

    ''' <summary>
    ''' Creates the DayOfWeek radio list, assigns it to the page field, and fills it with seven day
    ''' items.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDayOfWeek() As RadioButtonList
        Dim radioList As RadioButtonList = New RadioButtonList()
        ' Inside this class the unqualified name DayOfWeek resolves to this field rather than to
        ' the System.DayOfWeek enumeration, so code here that needs the enumeration must qualify
        ' it with System.
        DayOfWeek = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "DayOfWeek"
        radioList.RepeatDirection = RepeatDirection.Horizontal
        ' CellSpacing of 10 sets 10px between the table cells that hold the radio buttons in the
        ' horizontal layout.
        radioList.CellSpacing = 10
        Me.__BuildControl__control214(radioList.Items)
        Dim traceData(4) As Object
        traceData(0) = radioList
        traceData(1) = Nothing
        traceData(2) = 44033
        traceData(3) = 950
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return radioList
    End Function

    ''' <summary>
    ''' Emits a line break and indentation after the day-of-week list inside WeeklyDiv. This is
    ''' whitespace only, so it changes no visible output.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control222() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                    ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 44983
        traceData(3) = 54
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Creates WeeklyDiv and fills it with the intro text, the DayOfWeek list and a trailing
    ''' whitespace literal. No Visible setting is made, so the div renders by default, which matches
    ''' Weekly being preselected.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlWeeklyDiv() As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        WeeklyDiv = div
        div.ID = "WeeklyDiv"
        Dim introLiteral As LiteralControl = Me.__BuildControl__control213()
        Dim dayList As RadioButtonList
        Dim closingLiteral As LiteralControl
        ' The parser interface is the same div object, so each AddParsedSubObject call below
        ' appends to the div's children. The three calls fix the order as intro text, radio list,
        ' then whitespace.
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(introLiteral)
        ' Building the day list here also assigns the DayOfWeek page field, so that field is set
        ' only once WeeklyDiv is being built.
        dayList = Me.__BuildControlDayOfWeek()
        parser.AddParsedSubObject(dayList)
        closingLiteral = Me.__BuildControl__control222()
        parser.AddParsedSubObject(closingLiteral)
        Dim traceData(4) As Object
        traceData(0) = div
        traceData(1) = Nothing
        traceData(2) = 43801
        traceData(3) = 1242
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return div
    End Function

    ''' <summary>
    ''' Emits only a line break and indentation, leaving the visible output unchanged.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control223() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                    ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 45043
        traceData(3) = 54
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Returns the intro text for choosing a day of the month, worded like the weekly prompt.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control224() As LiteralControl
        ' The trailing <br /> places whatever control follows on a new line under the sentence.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                        Select the day of the month you would like the Discovery Job to be executed.<br />" & vbCrLf & "                                                        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 45149
        traceData(3) = 198
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Day "1" is the preselected day of the month, so an untouched form posts "1".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control226() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "1"
        listItem.Selected = True
        listItem.Text = "1"
        Return listItem
    End Function

    ''' <summary>
    ''' For these day-of-month items the value and the text are the same digits. Both SelectedValue
    ''' and SelectedItem.Text therefore give the same string, for example "2" here.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control227() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "2"
        listItem.Text = "2"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control228() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "3"
        listItem.Text = "3"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control229() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "4"
        listItem.Text = "4"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control230() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "5"
        listItem.Text = "5"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control231() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "6"
        listItem.Text = "6"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control232() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "7"
        listItem.Text = "7"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control233() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "8"
        listItem.Text = "8"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control234() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "9"
        listItem.Text = "9"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control235() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "10"
        listItem.Text = "10"
        Return listItem
    End Function

    ''' <summary>
    ''' Values are strings, so comparing them as text orders "11" before "2". Convert to an integer
    ''' before any numeric comparison.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control236() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "11"
        listItem.Text = "11"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control237() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "12"
        listItem.Text = "12"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control238() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "13"
        listItem.Text = "13"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control239() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "14"
        listItem.Text = "14"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control240() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "15"
        listItem.Text = "15"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control241() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "16"
        listItem.Text = "16"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control242() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "17"
        listItem.Text = "17"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control243() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "18"
        listItem.Text = "18"
        Return listItem
    End Function

    ''' <summary>
    ''' Each of these builders returns a fresh ListItem that has no parent until a collection adds
    ''' it. Calling a builder twice yields two separate items with the same value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control244() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "19"
        listItem.Text = "19"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control245() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "20"
        listItem.Text = "20"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control246() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "21"
        listItem.Text = "21"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control247() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "22"
        listItem.Text = "22"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control248() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "23"
        listItem.Text = "23"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control249() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "24"
        listItem.Text = "24"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control250() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "25"
        listItem.Text = "25"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control251() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "26"
        listItem.Text = "26"
        Return listItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control252() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "27"
        listItem.Text = "27"
        Return listItem
    End Function

    ''' <summary>
    ''' Value "28" is the highest day-of-month item here. Every calendar month has a 28th day, so
    ''' any of these values names an existing date in every month.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control253() As ListItem
        Dim listItem As ListItem = New ListItem()
        listItem.Value = "28"
        listItem.Text = "28"
        Return listItem
    End Function

End Class
End Namespace
