Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_discovery_addaccountjob_aspx
    Inherits Global.passwords_discovery_addaccountjob

    '''<summary>
    '''Control __BuildControl__control106.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control106() As Global.System.Web.UI.LiteralControl
        ' Emits raw markup that closes a table cell, row and table opened by earlier literals,
        ' then shows the bold prompt that introduces the Scripts combo box. Because the tags are
        ' split across literals, this literal must stay in its place within Div2's child order or
        ' the rendered HTML nests wrongly.
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(" </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>    " & vbCrLf & "                                            " & vbCrLf & "                                            <br />" & vbCrLf & "                                            <strong>For newly discovered accounts, assign the following Password Reset Script to the account:</strong><br />                                   " & vbCrLf & "                                            ")
        ' Hands the finished literal to __PageInspector_SetTraceData with fixed values before it
        ' is returned; the other builders here follow the same step.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 29851, 456, True})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControlScripts.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlScripts() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ' A new RadComboBox is created on each call, so this builder must run once per page build
        ' or the Scripts field would point at a control that is not in the tree.
        ctrl = New Global.Telerik.Web.UI.RadComboBox()
        ' Storing the instance in the page field before configuring it lets the page's own code
        ' read Scripts, for example its selection, after the tree is built.
        Me.Scripts = ctrl
        ' The theme skin is applied before the explicit settings below, so the Metro skin, widths
        ' and other values set here override anything the stylesheet theme supplies.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Scripts"
        ctrl.Skin = "Metro"
        ctrl.Width = New System.Web.UI.WebControls.Unit(415.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' AutoPostBack makes each change of selection post the page back at once, so server code
        ' can react to the chosen script without waiting for a submit.
        ctrl.AutoPostBack = True
        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' With CausesValidation off, that automatic postback skips page validators, so an
        ' unfinished form elsewhere on the page does not block the selection postback.
        ctrl.CausesValidation = False
        ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(415.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.NoWrap = True
        ' Typing in the box filters items whose text contains the typed characters, and with
        ' AllowCustomText off the user can only end up on an existing item, never free text.
        ctrl.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains
        ctrl.AllowCustomText = False
        ctrl.MarkFirstMatch = False
        ' Item text comes from the Description column when the box is data-bound; no
        ' DataValueField is set here, unlike the PrivilegedAccountCredential box.
        ctrl.DataTextField = "Description"
        ' The style is written as a raw attribute through IAttributeAccessor, so it lands on the
        ' rendered element as given rather than through the Style collection.
        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 30307, 310, False})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control107.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control107() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Only a line break and indentation; it keeps the markup between the Scripts box and the
        ' end of Div2 laid out as in the page source.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 30617, 42, True})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControlDiv2.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDiv2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Div2 is a server-side div, so its ID and style are set in code and it can be reached
        ' through the Div2 field.
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.Div2 = ctrl
        ctrl.ID = "Div2"
        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding: 10px 5px 10px 5px;")
        ' One variable is reused for each child in turn; each child is built and then appended at
        ' once, so the order of the pairs below is the order the children render.
        Dim __ctrl As System.Web.UI.Control

        __ctrl = Me.__BuildControl__control50()
        ' The div is used through IParserAccessor so children are added as parsed sub-objects,
        ' which appends each one to the div's Controls collection in call order.
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        ' The first literal goes in before any named control, since its markup opens the layout
        ' that the following controls sit inside.
        parser.AddParsedSubObject(__ctrl)
        ' Literal and named controls alternate from here on: every named control, such as
        ' PasswordResetEnabled or HeartbeatEnabled, is preceded and followed by a literal holding
        ' the surrounding table markup and labels.
        __ctrl = Me.__BuildControlPasswordResetEnabled()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control51()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlHeartbeatEnabled()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control52()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlPasswordListComboBox()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control53()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlGenRandomPassword()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control57()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlInitialPassword()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control58()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlResetPassword()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control62()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlRequiresCheckOut()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control63()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlChangeOnCheckin()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control64()
        parser.AddParsedSubObject(__ctrl)
        ' The check-in hour and minute controls are added as separate children with a literal
        ' between them, so they render side by side in the order hour then minute.
        __ctrl = Me.__BuildControlCheckInHour()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control90()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlCheckInMin()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control104()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlTitle_Field()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control105()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlDescription()
        parser.AddParsedSubObject(__ctrl)
        ' control106 closes the table that wraps the earlier fields, so it has to come after
        ' Description and before Scripts; moving it would put the Scripts box inside the table.
        __ctrl = Me.__BuildControl__control106()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlScripts()
        parser.AddParsedSubObject(__ctrl)
        ' control107 is the last child, leaving trailing whitespace before the fieldset that
        ' control108 closes in the parent page view.
        __ctrl = Me.__BuildControl__control107()
        parser.AddParsedSubObject(__ctrl)
        ' The trace step runs only after all children are attached, so the div is reported in its
        ' finished state.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19537, 11128, False})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control108.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control108() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the fieldset that holds Div2 and opens a new fixed-size fieldset with its legend
        ' for the credentials section; Div3 is placed right after this literal, so it renders
        ' inside the new fieldset.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    </fieldset>" & vbCrLf & "                                    <br />" & vbCrLf & vbCrLf & "                                    <fieldset style=""width: 940px; height: 100px;"">" & vbCrLf & "                                        <legend>Privileged Account Credentials</legend>" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 30665, 311, True})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control109.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control109() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Instruction text placed as the first child of Div3, directly above the
        ' PrivilegedAccountCredential box.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            Please select which Privileged Account Credentials will be used to execute this Discovery Job, and also to perform any Password Resets for discovered accounts." & vbCrLf & "                                            <br /><br />" & vbCrLf & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 31042, 311, True})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControlPrivilegedAccountCredential.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPrivilegedAccountCredential() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ' Built the same way as Scripts: created, stored in its page field, skinned, then
        ' configured, so explicit values win over the theme.
        ctrl = New Global.Telerik.Web.UI.RadComboBox()
        Me.PrivilegedAccountCredential = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PrivilegedAccountCredential"
        ctrl.Skin = "Metro"
        ctrl.Width = New System.Web.UI.WebControls.Unit(500.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' AutoPostBack is off here, so a change of selection is not sent until some other control
        ' posts the form.
        ctrl.AutoPostBack = False
        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CausesValidation = False
        ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(500.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.NoWrap = True
        ' Contains filtering with AllowCustomText off limits the value to one of the bound items;
        ' typing only narrows the list.
        ctrl.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains
        ctrl.AllowCustomText = False
        ctrl.MarkFirstMatch = False
        ctrl.DataTextField = "Description"
        ' With DataValueField set, each bound item carries the PrivilegedAccountID as its value
        ' and Description as its text, so the selected value is an ID while the user sees the
        ' description.
        ctrl.DataValueField = "PrivilegedAccountID"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 31353, 503, False})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control110.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control110() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 31856, 42, True})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControlDiv3.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDiv3() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Div3 has the same padding style as Div2, so both sections indent alike inside their
        ' fieldsets.
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.Div3 = ctrl
        ctrl.ID = "Div3"
        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding: 10px 5px 10px 5px;")
        Dim __ctrl As System.Web.UI.Control

        ' Three children in fixed order: the instruction literal, the credential combo box, then
        ' trailing whitespace.
        __ctrl = Me.__BuildControl__control109()
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlPrivilegedAccountCredential()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control110()
        parser.AddParsedSubObject(__ctrl)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 30976, 928, False})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control111.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control111() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the credentials fieldset and the outer div of the settings tab; it is the last
        ' child of the page view, so everything opened by earlier literals in this tab must be
        ' closed by this point.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    </fieldset>" & vbCrLf & "                                </div>" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 31904, 119, True})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControlDiscoveryJobSettingsPage.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDiscoveryJobSettingsPage() As Global.Telerik.Web.UI.RadPageView

        ' The page view is created, stored in DiscoveryJobSettingsPage, and skinned before any
        ' children are attached, the same pattern as the other named controls.
        Dim ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        Me.DiscoveryJobSettingsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DiscoveryJobSettingsPage"
        Dim __ctrl As System.Web.UI.Control

        ' Each builder call below creates a fresh child and the following AddParsedSubObject
        ' appends it, so the sequence fixes render order: job name and description, Label11,
        ' Sites, the two check boxes or flags, Div1, Div2, the credentials fieldset and Div3.
        __ctrl = Me.__BuildControl__control27()
        ' Children go through IParserAccessor so the page view receives them as parsed content,
        ' appended one by one in the order shown.
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlJobName()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control28()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlJobDescription()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control29()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlLabel11()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control30()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlSites()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control31()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlSimulationMode()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control32()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlReportAllActivities()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control36()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlDiv1()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control49()
        parser.AddParsedSubObject(__ctrl)
        ' Div2 must follow control49 and precede control108: control108 closes the fieldset that
        ' Div2 sits in, so swapping them would leave Div2 outside its fieldset.
        __ctrl = Me.__BuildControlDiv2()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control108()
        parser.AddParsedSubObject(__ctrl)
        ' Div3 sits between control108, which opens the credentials fieldset, and control111,
        ' which closes it; that pairing keeps the combo box inside the fieldset.
        __ctrl = Me.__BuildControlDiv3()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control111()
        parser.AddParsedSubObject(__ctrl)
        ' The page view is traced only once its whole subtree exists, so this call runs after
        ' every child builder above has returned.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5637, 26408, False})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control112.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control112() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Contains only whitespace and HTML comments marking where the settings tab ends and the
        ' schedule tab begins; the comments are sent to the browser as part of the markup.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- End of Discovery Job Settings Tab -->" & vbCrLf & vbCrLf & "                            <!-- Beginning of Schedule Tab -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 32045, 170, True})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control113.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control113() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Opens a padded div and writes the schedule instructions; the div opened here is left
        ' open for content that follows in later literals.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                <div style=""padding: 15px;"">" & vbCrLf & "                                    Please specify the time you would like the Discovery Job to execute, and the frequency.<br />" & vbCrLf & "                                    <br />" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 32269, 275, True})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control114.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control114() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 32606, 42, True})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControlImage1.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage1() As Global.System.Web.UI.WebControls.Image

        ' The Image control is stored in Image1 and skinned before its URL and alignment are set,
        ' so these values override any skin values.
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.Image1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image1"
        ' The leading ~ is resolved against the application root when the image renders, so the
        ' path works no matter which folder the page is served from.
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ' AbsBottom lines the image's bottom up with the bottom of the text line, so the small
        ' icon sits level with the notice text that follows.
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 32648, 99, False})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control115.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control115() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' The notice ends with the bold Maintenance Window caption and no trailing break, so the
        ' MaintenanceWindow label that follows renders on the same line right after it.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        &nbsp;Please note the configured Maintenance Window hours for this Remote Site Location. It is recommended your schedule any Discovery Jobs after this time." & vbCrLf & "                                        <br /><br />" & vbCrLf & "                                        <strong>Maintenance Window: </strong>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 32747, 331, True})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControlMaintenanceWindow.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlMaintenanceWindow() As Global.System.Web.UI.WebControls.Label

        ' No Text is set here, so the label renders empty unless page code assigns it a value
        ' after the tree is built; the MaintenanceWindow field gives that code access.
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.MaintenanceWindow = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MaintenanceWindow"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33078, 61, False})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control116.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control116() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Line breaks after the label give spacing between the maintenance notice and the schedule
        ' controls below.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        <br /><br /><br />" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33139, 98, True})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControlMaintenanceWindowDiv.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlMaintenanceWindowDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' A div built as a server control, so its Visible flag and its children can be managed
        ' from code through the MaintenanceWindowDiv field.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.MaintenanceWindowDiv = ctrl
        ctrl.ID = "MaintenanceWindowDiv"
        ' Visible is False from the start: the div and all its children, including Image1 and the
        ' MaintenanceWindow label, render nothing until code sets Visible to True. The children
        ' are still created and attached, so their fields are usable while the div is hidden.
        ctrl.Visible = False
        Dim __ctrl As System.Web.UI.Control

        ' Children are appended in render order: spacing, the info icon, the notice text, the
        ' label holding the window value, then trailing breaks.
        __ctrl = Me.__BuildControl__control114()
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlImage1()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control115()
        parser.AddParsedSubObject(__ctrl)
        ' The label is added after control115, so its text appears right after the bold caption.
        __ctrl = Me.__BuildControlMaintenanceWindow()
        parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control116()
        parser.AddParsedSubObject(__ctrl)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 32544, 699, False})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control117.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control117() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' The caption text ends with two non-breaking spaces, so whatever follows it in the markup
        ' renders on the same line with a fixed gap.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    Execute Discovery Job at:&nbsp;&nbsp;" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33243, 113, True})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control119.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control119() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ' Each hour item is a new RadComboBoxItem with Text and Value set to the same two-digit
        ' string.
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ' Items are skinned like the other controls, before their text and value are set.
        ctrl.ApplyStyleSheetSkin(Me)
        ' Zero-padded text keeps the hours in a sorted two-digit form; for item "00" both the
        ' shown text and the submitted value are "00", which parses to hour 0.
        ctrl.Text = "00"
        ctrl.Value = "00"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33607, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control120.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control120() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ' Same pattern as the previous item, for hour one.
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' Text and Value are both "01", so code reading either property gets the same string, and
        ' parsing it as an integer gives 1.
        ctrl.Text = "01"
        ctrl.Value = "01"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33701, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control121.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control121() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ' Hour two item; Text and Value both "02".
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "02"
        ctrl.Value = "02"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33795, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control122.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control122() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ' Hour three item; identical Text and Value of "03".
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "03"
        ctrl.Value = "03"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33889, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control123.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control123() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ' Hour four item; Text and Value both "04".
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "04"
        ctrl.Value = "04"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33983, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control124.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control124() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ' Hour five item; Text and Value both "05".
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "05"
        ctrl.Value = "05"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34077, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control125.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control125() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ' Hour six item; Text and Value both "06".
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "06"
        ctrl.Value = "06"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34171, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control126.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control126() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ' Hour seven item; Text and Value both "07", for example a selection here gives Value
        ' "07", which parses to 7.
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "07"
        ctrl.Value = "07"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34265, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control127.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control127() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ' Hour eight item; Text and Value both "08".
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "08"
        ctrl.Value = "08"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34359, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control128.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control128() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ' Hour nine item, the last single-digit hour; "09" keeps the same two-character width as
        ' "00" through "08".
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' Text and Value stay equal here as for every item above, so a value of "09" parses to 9.
        ctrl.Text = "09"
        ctrl.Value = "09"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34453, 48, False})

        Return ctrl
    End Function

End Class
End Namespace
