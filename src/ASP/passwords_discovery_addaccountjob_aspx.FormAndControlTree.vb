Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class passwords_discovery_addaccountjob_aspx
    Inherits Global.passwords_discovery_addaccountjob

    ''' <summary>
    ''' Shared by every instance of the page and passed to SetStringResourcePointer, with offset 0,
    ''' in FrameworkInitialize before the control tree is built.
    ''' </summary>
    Private Shared __stringResource As Object

    ''' <summary>
    ''' Shared dependency set for the page type, handed to AddWrappedFileDependencies on each
    ''' request only after the control tree has been built.
    ''' </summary>
    Private Shared __fileDependencies As Object

    ''' <summary>
    ''' Builds the tabbed body of the page: a Telerik RadMultiPage whose children are three
    ''' RadPageView controls (job settings, schedule, query results) with literal markup between
    ''' them. Because SelectedIndex is 0, the first page view added, the settings page, is the one
    ''' selected when the page first renders.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Global.Telerik.Web.UI.RadMultiPage
        Dim multiPage As New Global.Telerik.Web.UI.RadMultiPage()
        ' The new control is stored in the page field before its children are attached, so page
        ' code can reach it through RadMultiPage1 once the tree exists.
        Me.RadMultiPage1 = multiPage
        ' Applying the stylesheet skin first means the explicit properties set below override any
        ' skin values for ID, SelectedIndex, Width and CssClass.
        multiPage.ApplyStyleSheetSkin(Me)
        multiPage.ID = "RadMultiPage1"
        multiPage.SelectedIndex = 0
        ' The fixed width of 995 px sits just inside the 997 px width of the Save/Cancel bar that
        ' follows the multipage in MainPanel.
        multiPage.Width = New Global.System.Web.UI.WebControls.Unit(995.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        multiPage.CssClass = "multiPage"
        Dim literal26 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control26()
        ' Children are attached through IParserAccessor.AddParsedSubObject in markup order. The
        ' order of these calls is the order in which they render, so moving a call moves its
        ' markup and can unbalance the surrounding HTML.
        Dim parser As Global.System.Web.UI.IParserAccessor = multiPage
        parser.AddParsedSubObject(literal26)
        Dim settingsPage As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlDiscoveryJobSettingsPage()
        parser.AddParsedSubObject(settingsPage)
        Dim literal112 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control112()
        parser.AddParsedSubObject(literal112)
        Dim schedulePageView As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlSchedulePage()
        parser.AddParsedSubObject(schedulePageView)
        Dim literal260 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control260()
        parser.AddParsedSubObject(literal260)
        Dim resultsPageView As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlQueryResultsTab()
        parser.AddParsedSubObject(resultsPageView)
        Dim literal281 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control281()
        parser.AddParsedSubObject(literal281)
        ' Trace data is recorded after all children are attached, just before the finished control
        ' is returned, as the other control builders here also do.
        Me.__PageInspector_SetTraceData(New Object() {multiPage, Nothing, 5416, 47745, False})
        Return multiPage
    End Function

    ''' <summary>
    ''' Opens the right-aligned, 997 px wide div that holds the Save and Cancel links. The matching
    ''' closing tag comes from __BuildControl__control286, so the two literals must stay paired.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control282() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <div style=""width: 997px; text-align: right; float: left; padding-top: 10px;"">" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 53161, 134, True})
        Return literal
    End Function

    ''' <summary>
    ''' Text of the Save link. It is the button's only child, so it is the whole clickable content.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control283() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("Save")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 53385, 4, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the Save link button. CausesValidation is True and no validation group is set, so a
    ''' click runs all four required-field validators on the form. For example, with JobName and
    ''' Description both empty, the click is stopped and one message box lists both messages.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim button As New Global.System.Web.UI.WebControls.LinkButton()
        ' Assigned to the page field before the link text is attached, so the page's handlers can
        ' refer to SaveButton.
        Me.SaveButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SaveButton"
        button.CssClass = "stLink2"
        button.CausesValidation = True
        Dim literal As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control283()
        Dim parser As Global.System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 53295, 111, False})
        Return button
    End Function

    ''' <summary>
    ''' Whitespace placed between the Save and Cancel links, which keeps the two apart in the
    ''' rendered output.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control284() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 53406, 30, True})
        Return literal
    End Function

    ''' <summary>
    ''' Text of the Cancel link, attached as its only child.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control285() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("Cancel")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 53529, 6, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the Cancel link. CausesValidation is False, so it posts back even when required
    ''' fields are empty. For example, a blank job name does not block Cancel the way it blocks
    ''' Save.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCancelButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim button As New Global.System.Web.UI.WebControls.LinkButton()
        Me.CancelButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "CancelButton"
        button.CssClass = "stLink2"
        button.CausesValidation = False
        Dim literal As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control285()
        Dim parser As Global.System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 53436, 116, False})
        Return button
    End Function

    ''' <summary>
    ''' Closes the button bar and the enclosing divs opened in earlier literals of MainPanel, then
    ''' adds two line breaks. Any change to the opening markup elsewhere must keep these closing
    ''' tags balanced.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control286() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                        <br /><br />" & vbCrLf & "                    </div>" & vbCrLf & "                </div>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 53552, 136, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the Ajax panel that wraps the visible page. In order, it holds a heading image, the
    ''' job type label, a notification image and label, the tab strip, the multipage, and the
    ''' Save/Cancel bar. Because the links sit inside this RadAjaxPanel, their postbacks go through
    ''' the panel's Ajax handling by default rather than a full page reload.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim panel As New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.MainPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "MainPanel"
        ' Width and height are both 100 percent, so the panel sizes to its container rather than
        ' to the fixed-width multipage inside it.
        panel.Width = New Global.System.Web.UI.WebControls.Unit(100.0, Global.System.Web.UI.WebControls.UnitType.Percentage)
        panel.Height = New Global.System.Web.UI.WebControls.Unit(100.0, Global.System.Web.UI.WebControls.UnitType.Percentage)
        panel.CssClass = "mainPanel"
        Dim literal17 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control17()
        Dim parser As Global.System.Web.UI.IParserAccessor = panel
        ' Each child is attached in rendering order. The literals between controls carry the
        ' surrounding div markup, so their positions relative to the controls matter.
        parser.AddParsedSubObject(literal17)
        Dim image2Control As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage2()
        parser.AddParsedSubObject(image2Control)
        Dim literal18 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control18()
        parser.AddParsedSubObject(literal18)
        Dim jobTypeLabelControl As Global.System.Web.UI.WebControls.Label = Me.__BuildControlJobTypeLabel()
        parser.AddParsedSubObject(jobTypeLabelControl)
        Dim literal19 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control19()
        parser.AddParsedSubObject(literal19)
        Dim notificationImageControl As Global.System.Web.UI.WebControls.Image = Me.__BuildControlNotificationImage()
        parser.AddParsedSubObject(notificationImageControl)
        ' The notification image and label are attached back to back with no literal between them,
        ' so they render adjacent.
        Dim notificationLabel As Global.System.Web.UI.WebControls.Label = Me.__BuildControlNotification()
        parser.AddParsedSubObject(notificationLabel)
        Dim literal20 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control20()
        parser.AddParsedSubObject(literal20)
        Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip = Me.__BuildControlRadTabStrip1()
        parser.AddParsedSubObject(tabStrip)
        Dim literal25 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control25()
        parser.AddParsedSubObject(literal25)
        Dim multiPage As Global.Telerik.Web.UI.RadMultiPage = Me.__BuildControlRadMultiPage1()
        parser.AddParsedSubObject(multiPage)
        Dim literal282 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control282()
        parser.AddParsedSubObject(literal282)
        Dim saveLink As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlSaveButton()
        parser.AddParsedSubObject(saveLink)
        Dim literal284 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control284()
        parser.AddParsedSubObject(literal284)
        Dim cancelLink As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlCancelButton()
        parser.AddParsedSubObject(cancelLink)
        Dim literal286 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control286()
        parser.AddParsedSubObject(literal286)
        Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 3597, 50114, False})
        Return panel
    End Function

    ''' <summary>
    ''' Closes the div around MainPanel. The validators and summary that follow therefore render
    ''' outside the Ajax panel but still inside form1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control287() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("            " & vbCrLf & "        </div>" & vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 53711, 40, True})
        Return literal
    End Function

    ''' <summary>
    ''' Requires a non-empty value in the control with ID JobName. Display None stops the validator
    ''' from rendering its own text, so its ErrorMessage reaches the user only through
    ''' ValidationSummary1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator1() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim validator As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator1 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator1"
        validator.ControlToValidate = "JobName"
        validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        validator.ErrorMessage = "Discovery Job Name is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 53751, 198, False})
        Return validator
    End Function

    ''' <summary>
    ''' Whitespace between adjacent validators; each validator in form1 is separated by a literal
    ''' like this.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control288() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 53949, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Same pattern for JobDescription: an empty or whitespace-only value fails, and only the error
    ''' message text surfaces in the summary's message box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator2() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim validator As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator2 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator2"
        validator.ControlToValidate = "JobDescription"
        validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        validator.ErrorMessage = "Job Description is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 53959, 202, False})
        Return validator
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control289() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 54161, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Requires a value in Title_Field. Like the other validators, it has no validation group, so
    ''' Save triggers it and Cancel does not.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator5() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim validator As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator5 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator5"
        validator.ControlToValidate = "Title_Field"
        validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        validator.ErrorMessage = "Password Title is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 54171, 198, False})
        Return validator
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control290() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 54369, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Requires a value in Description. This is a different control from JobDescription, which
    ''' RequiredFieldValidator2 checks.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator6() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim validator As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator6 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator6"
        validator.ControlToValidate = "Description"
        validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        validator.ErrorMessage = "Password Description is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 54379, 204, False})
        Return validator
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control291() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 54583, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Gathers the ErrorMessage of every failed validator. ShowMessageBox is True and ShowSummary
    ''' is False, so failures appear only in a browser alert when validation runs on the client,
    ''' with no inline summary text. The 67 px height therefore has no visible list to size.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlValidationSummary1() As Global.System.Web.UI.WebControls.ValidationSummary
        Dim summary As New Global.System.Web.UI.WebControls.ValidationSummary()
        Me.ValidationSummary1 = summary
        summary.ApplyStyleSheetSkin(Me)
        summary.ID = "ValidationSummary1"
        summary.Height = New Global.System.Web.UI.WebControls.Unit(67.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        summary.ShowMessageBox = True
        summary.ShowSummary = False
        Me.__PageInspector_SetTraceData(New Object() {summary, Nothing, 54593, 120, False})
        Return summary
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control292() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 54713, 16, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the server form. It adds RadScriptManager1 first, then RadAjaxManager1, then
    ''' MainPanel, and finally the four validators and the summary. The script manager has to come
    ''' before the Telerik Ajax controls in the tree, because they depend on it being present when
    ''' they register their scripts.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As Global.System.Web.UI.HtmlControls.HtmlForm
        Dim htmlForm As New Global.System.Web.UI.HtmlControls.HtmlForm()
        ' The form is stored in the form1 field before its children are attached, matching the
        ' pattern of the other builders.
        Me.form1 = htmlForm
        htmlForm.ID = "form1"
        Dim literal10 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control10()
        Dim parser As Global.System.Web.UI.IParserAccessor = htmlForm
        parser.AddParsedSubObject(literal10)
        Dim scriptManager As Global.Telerik.Web.UI.RadScriptManager = Me.__BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        Dim literal11 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control11()
        parser.AddParsedSubObject(literal11)
        Dim ajaxManager As Global.Telerik.Web.UI.RadAjaxManager = Me.__BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManager)
        Dim literal16 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control16()
        parser.AddParsedSubObject(literal16)
        ' MainPanel is built here, and building it in turn builds the tab strip, the multipage
        ' with its three page views, and both link buttons.
        Dim panel As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlMainPanel()
        parser.AddParsedSubObject(panel)
        Dim literal287 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control287()
        parser.AddParsedSubObject(literal287)
        ' The validators are built after MainPanel. The controls they name in ControlToValidate
        ' are created inside the panel's subtree, which already exists by the time validation
        ' looks them up.
        Dim validator1 As Global.System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator1()
        parser.AddParsedSubObject(validator1)
        Dim literal288 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control288()
        parser.AddParsedSubObject(literal288)
        Dim validator2 As Global.System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator2()
        parser.AddParsedSubObject(validator2)
        Dim literal289 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control289()
        parser.AddParsedSubObject(literal289)
        Dim validator5 As Global.System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator5()
        parser.AddParsedSubObject(validator5)
        Dim literal290 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control290()
        parser.AddParsedSubObject(literal290)
        Dim validator6 As Global.System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator6()
        parser.AddParsedSubObject(validator6)
        Dim literal291 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control291()
        parser.AddParsedSubObject(literal291)
        Dim summary As Global.System.Web.UI.WebControls.ValidationSummary = Me.__BuildControlValidationSummary1()
        parser.AddParsedSubObject(summary)
        Dim literal292 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control292()
        parser.AddParsedSubObject(literal292)
        ' Trace data for the form is recorded only after every descendant has been built and
        ' attached.
        Me.__PageInspector_SetTraceData(New Object() {htmlForm, Nothing, 2886, 51850, False})
        Return htmlForm
    End Function

    ''' <summary>
    ''' Closing body and html tags. This literal is the last child attached to the page, after
    ''' form1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control293() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 54736, 22, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the page's top-level children in order: the leading literal, the head, a literal,
    ''' form1, and the closing literal. The page itself is passed in as __ctrl, and everything is
    ''' attached to it through its IParserAccessor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As passwords_discovery_addaccountjob_aspx)
        ' Always forces view state encryption for this page, whatever individual controls request.
        ' It is set before any child control is created.
        __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
        ' Culture is initialized before any control is built, so controls created below see the
        ' page's culture settings.
        Me.InitializeCulture()
        Dim literal2 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control2()
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal2)
        Dim head As Global.System.Web.UI.HtmlControls.HtmlHead = Me.__BuildControlHead1()
        parser.AddParsedSubObject(head)
        Dim literal9 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control9()
        parser.AddParsedSubObject(literal9)
        Dim htmlForm As Global.System.Web.UI.HtmlControls.HtmlForm = Me.__BuildControlform1()
        parser.AddParsedSubObject(htmlForm)
        Dim literal293 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control293()
        parser.AddParsedSubObject(literal293)
    End Sub

    ''' <summary>
    ''' Sets up the page before its life cycle events run, in a fixed order: base initialization,
    ''' the string resource pointer, the full control tree, the file dependencies, and finally
    ''' request validation.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' The string resource pointer is set before __BuildControlTree, so literal content built
        ' from that resource is available when the tree is created.
        Me.SetStringResourcePointer(passwords_discovery_addaccountjob_aspx.__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(passwords_discovery_addaccountjob_aspx.__fileDependencies)
        ' Turns on request validation for form, query string and cookie values. The check happens
        ' when a collection is first read, so handlers that read input later in the life cycle are
        ' still covered even though this call comes last.
        Me.Request.ValidateInput()
    End Sub

    ''' <summary>
    ''' Returns a fixed constant that does not depend on instance state, so every instance of the
    ''' page reports the same value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -761280343
    End Function

    ''' <summary>
    ''' Delegates to Page.ProcessRequest, which runs the page life cycle and calls
    ''' FrameworkInitialize above before raising the page events.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
