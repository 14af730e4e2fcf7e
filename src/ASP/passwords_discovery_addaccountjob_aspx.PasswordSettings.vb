Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_discovery_addaccountjob_aspx
    Inherits Global.passwords_discovery_addaccountjob

    ''' <summary>
    ''' Builds the AdminGroupName text box, stores it in the page's AdminGroupName field and returns
    ''' it so that a parent builder can place it in the markup tree. Page code and the rendered tree
    ''' therefore share one instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAdminGroupName() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        ' The field is assigned before any property is set. Code that reads AdminGroupName after
        ' the tree is built sees the same box that renders.
        Me.AdminGroupName = __ctrl
        ' The stylesheet theme skin is applied first, so the explicit Width and Text set below
        ' override any skin values. If this call moved below those assignments, the skin could
        ' overwrite them.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AdminGroupName"
        ' 440.0R is a Double literal. With UnitType.Pixel it renders as width:440px.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(440.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' With AutoPostBack off, editing this box does not submit the form. Its text reaches the
        ' server only with a postback raised by another control.
        __ctrl.AutoPostBack = False
        ' The box is prefilled with "Administrators". Per the help text that follows, several
        ' names may be typed comma-separated, such as "Administrators,Other". Text stays one
        ' string, and any splitting is up to the code that reads it.
        __ctrl.Text = "Administrators"
        ' Passes the new control, two integers and a flag to __PageInspector_SetTraceData. In this
        ' file, every builder that creates a control ends this way except the ListItem builders
        ' and the item-filling subs.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 18609, 111, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the literal that follows the group-name box: a help note, then closing td, tr and
    ''' table tags.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control47() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' The closing tags here must stay balanced with the opening table markup emitted before
        ' the text box. Editing one side alone breaks the HTML nesting of the whole section.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        <br />" & vbCrLf & "                                                        (If required, you can comma separate different Security Group Names here - generally only required for Hosts configured for non English languages)" & vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 18720, 478, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the LocalAdminGroupDIV container and fills it with a leading literal, the
    ''' AdminGroupName box and the closing literal, in that order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLocalAdminGroupDIV() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.LocalAdminGroupDIV = __ctrl
        __ctrl.ID = "LocalAdminGroupDIV"
        ' Visible False keeps the div and all its children out of the rendered HTML until code
        ' sets it to True. While hidden, the browser never receives AdminGroupName, so its Text
        ' keeps the default unless code changes it.
        __ctrl.Visible = False
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control46()
        ' AddParsedSubObject appends to the div's child controls in call order, and that order is
        ' the render order. Swapping these calls would move the text box outside its label and
        ' table markup.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.TextBox
        __ctrl2 = Me.__BuildControlAdminGroupName()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control47()
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 17840, 1364, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a whitespace-only literal that pads the HTML after the hidden group div.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control48() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 19204, 44, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds Div1, the host-filter section. It holds nineteen children that alternate between
    ''' markup literals and input controls (two combo boxes, six text boxes and the nested group
    ''' div), and the order of the calls sets their on-page order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDiv1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.Div1 = __ctrl
        __ctrl.ID = "Div1"
        ' IAttributeAccessor writes the raw style attribute, which renders unchanged as
        ' style="padding: 10px 5px 10px 5px;" on the div.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding: 10px 5px 10px 5px;")
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control37()
        ' One parser accessor is reused for every child, so each AddParsedSubObject call below
        ' appends after the previous one.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBox
        __ctrl2 = Me.__BuildControlHostTypes()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control38()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBox
        __ctrl4 = Me.__BuildControlOperatingSystems()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control39()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As Global.System.Web.UI.WebControls.TextBox
        __ctrl6 = Me.__BuildControlIncHostName()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control40()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As Global.System.Web.UI.WebControls.TextBox
        __ctrl8 = Me.__BuildControlIncTagName()
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As Global.System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control41()
        __parser.AddParsedSubObject(__ctrl9)
        Dim __ctrl10 As Global.System.Web.UI.WebControls.TextBox
        __ctrl10 = Me.__BuildControlExcHostName()
        __parser.AddParsedSubObject(__ctrl10)
        Dim __ctrl11 As Global.System.Web.UI.LiteralControl
        __ctrl11 = Me.__BuildControl__control42()
        __parser.AddParsedSubObject(__ctrl11)
        Dim __ctrl12 As Global.System.Web.UI.WebControls.TextBox
        __ctrl12 = Me.__BuildControlExcTagName()
        __parser.AddParsedSubObject(__ctrl12)
        Dim __ctrl13 As Global.System.Web.UI.LiteralControl
        __ctrl13 = Me.__BuildControl__control43()
        __parser.AddParsedSubObject(__ctrl13)
        Dim __ctrl14 As Global.System.Web.UI.WebControls.TextBox
        __ctrl14 = Me.__BuildControlAccountsToDiscover()
        __parser.AddParsedSubObject(__ctrl14)
        Dim __ctrl15 As Global.System.Web.UI.LiteralControl
        __ctrl15 = Me.__BuildControl__control44()
        __parser.AddParsedSubObject(__ctrl15)
        Dim __ctrl16 As Global.System.Web.UI.WebControls.TextBox
        __ctrl16 = Me.__BuildControlAccountsToExclude()
        __parser.AddParsedSubObject(__ctrl16)
        Dim __ctrl17 As Global.System.Web.UI.LiteralControl
        __ctrl17 = Me.__BuildControl__control45()
        __parser.AddParsedSubObject(__ctrl17)
        Dim __ctrl18 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' LocalAdminGroupDIV sits inside Div1 after the account-exclusion box, so it appears in
        ' that position whenever it is made visible.
        __ctrl18 = Me.__BuildControlLocalAdminGroupDIV()
        __parser.AddParsedSubObject(__ctrl18)
        Dim __ctrl19 As Global.System.Web.UI.LiteralControl
        __ctrl19 = Me.__BuildControl__control48()
        __parser.AddParsedSubObject(__ctrl19)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10192, 9062, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a literal that closes the filter fieldset and opens the "Discovery Actions" fieldset.
    ''' That new fieldset stays open until later markup closes it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control49() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    </fieldset>" & vbCrLf & "                                    <br />" & vbCrLf & vbCrLf & "                                    <fieldset style=""width: 940px;"">" & vbCrLf & "                                        <legend>Discovery Actions</legend>" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 19254, 283, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the intro text for the discovery actions. It ends with the "Enabled for Resets "
    ''' label, which is meant to sit immediately before the reset checkbox.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control50() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            Please select appropriate options below when new Accounts are discovered.<br /><br />" & vbCrLf & "                                            " & vbCrLf & "                                            <strong>Set the 'Managed Account' settings for newly discovered accounts:</strong>&nbsp;(these settings can be changed after the record has been created if needed)<br />" & vbCrLf & "                                            Enabled for Resets ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 19603, 457, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the PasswordResetEnabled checkbox and stores it in the page field of the same name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPasswordResetEnabled() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.PasswordResetEnabled = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordResetEnabled"
        ' AutoPostBack True makes toggling this box submit the form at once so the server can
        ' react. HeartbeatEnabled does not do this.
        __ctrl.AutoPostBack = True
        ' Starts checked, so new discovered accounts default to being enabled for resets unless
        ' the user clears it.
        __ctrl.Checked = True
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20060, 91, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a literal with four non-breaking spaces and the "Enabled for Heartbeat " label, which
    ''' places the heartbeat checkbox on the same line as the reset one.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control51() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;&nbsp;&nbsp;&nbsp;Enabled for Heartbeat ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20151, 46, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the HeartbeatEnabled checkbox, which also starts checked.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlHeartbeatEnabled() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.HeartbeatEnabled = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HeartbeatEnabled"
        ' With AutoPostBack off, its state is sent only with the next postback triggered
        ' elsewhere.
        __ctrl.AutoPostBack = False
        __ctrl.Checked = True
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20197, 89, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the literal that explains the Password List choice and leaves room for the combo box
    ''' built next.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control52() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            <br /><br /><br />" & vbCrLf & vbCrLf & "                                            <strong>Add the newly discovered Accounts to the following Password List:</strong>&nbsp;(New records will inherit the 'Default Schedule Options' from this Password List)" & vbCrLf & "                                            <br />" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20286, 379, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds PasswordListComboBox, the Telerik combo box from which the user picks the target
    ''' Password List.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPasswordListComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox()
        Me.PasswordListComboBox = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordListComboBox"
        ' The Telerik skin name is set after ApplyStyleSheetSkin, so this value wins over any
        ' theme skin.
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(335.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' AutoPostBack True together with CausesValidation False means that choosing a list posts
        ' back at once without running the page validators. Other incomplete fields therefore do
        ' not block the selection.
        __ctrl.AutoPostBack = True
        ' MaxHeight caps the open dropdown at 300px. Longer lists scroll inside it.
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CausesValidation = False
        ' The dropdown opens at 593px, wider than the 335px box, so long list names can be read.
        ' NoWrap keeps each name on one line.
        __ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(593.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.NoWrap = True
        ' The Contains filter narrows the items while the user types. Typing "srv" keeps every
        ' item whose text includes "srv" anywhere, not only at the start.
        __ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        ' With AllowCustomText False the user cannot submit text that matches no item. A selection
        ' always comes from the bound list.
        __ctrl.AllowCustomText = False
        __ctrl.MarkFirstMatch = False
        ' On data binding, each row's PasswordList column becomes the visible text and
        ' PasswordListID becomes the item value. For example, a row {PasswordList="Servers",
        ' PasswordListID=7} shows "Servers" and yields SelectedValue "7".
        __ctrl.DataTextField = "PasswordList"
        __ctrl.DataValueField = "PasswordListID"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20665, 517, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the literal that opens the small table holding the random-password choice and its
    ''' label cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control53() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                           <br /><br />" & vbCrLf & vbCrLf & "                                            <table style=""padding: 0px; border: 0px;"">" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td><strong>Set the password value in Passwordstate to be a randomly generated one</strong></td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21182, 467, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "Yes" item with the string value "True". Because it is Selected, it is the
    ''' initial choice.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control55() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        ' This Selected flag is the only default for GenRandomPassword. Removing it would leave
        ' the list with no selection on first load.
        __ctrl.Selected = True
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "No" item with the string value "False". It is not preselected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control56() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the given item collection in order, Yes then No, so Yes is at index 0.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control54(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control55()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control56()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the GenRandomPassword radio list and stores it in the page field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlGenRandomPassword() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.GenRandomPassword = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenRandomPassword"
        ' Horizontal layout renders Yes and No side by side in one row.
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' The items are added through the list's own Items collection after construction, so the
        ' Selected flag set on Yes carries into the list.
        Me.__BuildControl__control54(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21649, 398, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a literal that closes the random-password cell, adds the "or set it to the following
    ''' value" cell and closes the table before the password box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control57() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td><strong>or set it to the following value:</strong></td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                            " & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 22047, 373, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the InitialPassword text box, which takes a fixed password value as the alternative
    ''' to a generated one.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlInitialPassword() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.InitialPassword = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "InitialPassword"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(330.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' MaxLength renders as the HTML maxlength attribute, so the browser stops input after 500
        ' characters.
        __ctrl.MaxLength = 500
        __ctrl.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 22420, 114, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the label literal for the immediate-reset question.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control58() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            <br /><br />" & vbCrLf & "                                            " & vbCrLf & "                                            <strong>Upon discovery, perform an immediate Password Reset for the account, based on the value of the password setting above::</strong>" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 22534, 332, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "Yes"/"True" item for ResetPassword. Unlike the random-password list, this Yes is
    ''' not preselected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control60() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "No"/"False" item, preselected, so by default no immediate reset happens on
    ''' discovery.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control61() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Selected = True
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds Yes and then No to the given collection. As with the other list, Yes is at index 0 and
    ''' the default sits on No.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control59(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control60()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control61()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the ResetPassword radio list, laid out horizontally. Its default is the opposite of
    ''' GenRandomPassword's.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlResetPassword() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.ResetPassword = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ResetPassword"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control59(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 22866, 358, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the literal that introduces the security settings and ends with the "Password
    ''' Requires Check Out" label for the checkbox built next.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control62() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                            <br />" & vbCrLf & vbCrLf & "                                            <strong>Set the following password 'Security' settings when newly discovered account are added to Passwordstate:</strong><br />" & vbCrLf & "                                            Password Requires Check Out")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 23224, 302, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds RequiresCheckOut. Checked is never set, so it starts unchecked.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRequiresCheckOut() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.RequiresCheckOut = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiresCheckOut"
        ' No AutoPostBack, so its state is read only on a later postback.
        __ctrl.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 23526, 74, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the spacing and "Change Password On Check In" label text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control63() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & vbCrLf & "                                            Change Password On Check In")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 23600, 121, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds ChangeOnCheckin, which also starts unchecked and does not post back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlChangeOnCheckin() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.ChangeOnCheckin = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ChangeOnCheckin"
        __ctrl.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 23721, 73, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the spacing and "Check In Automatically" label literal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control64() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;&nbsp;&nbsp;&nbsp&nbsp;&nbsp&nbsp;&nbsp;" & vbCrLf & "                                            Check In Automatically&nbsp;" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 23794, 166, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a Telerik combo item whose text and value are both the zero-padded string "00".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control66() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ' The skin is applied to the item itself before its text and value are set.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "00"
        __ctrl.Value = "00"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 24237, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control67() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "01"
        __ctrl.Value = "01"
        ' Selected True makes "01" the initial choice once the item sits in its combo box. Moving
        ' this flag changes the default shown on first load.
        __ctrl.Selected = True
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 24339, 64, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds item "02". Text and value match, so the value read back is the same two-digit string
    ''' the user sees.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control68() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "02"
        __ctrl.Value = "02"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 24457, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds item "03", a zero-padded two-digit string. Code that needs a number has to parse it,
    ''' so "03" becomes 3.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control69() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "03"
        __ctrl.Value = "03"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 24559, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds item "04", with matching text and value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control70() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "04"
        __ctrl.Value = "04"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 24661, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds item "05", with matching text and value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control71() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "05"
        __ctrl.Value = "05"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 24763, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds item "06", with matching text and value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control72() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "06"
        __ctrl.Value = "06"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 24865, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds item "07", with matching text and value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control73() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "07"
        __ctrl.Value = "07"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 24967, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds item "08". It is the last item built in this sequence.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control74() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "08"
        __ctrl.Value = "08"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 25069, 48, False})
        Return __ctrl
    End Function
End Class
End Namespace
