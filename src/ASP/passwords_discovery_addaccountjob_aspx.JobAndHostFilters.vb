Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.Caching
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web
Imports Telerik.Web.UI


Namespace ASP
Partial Public Class passwords_discovery_addaccountjob_aspx
    Inherits Global.passwords_discovery_addaccountjob

    ''' <summary>
    ''' Builds the job-details rows and the host and account filter section of the add-account-job
    ''' form, with one control per method. Each server-control builder creates a control, stores it
    ''' in the page field of the same name so other page code can read its posted value, applies the
    ''' stylesheet skin, sets ID, size and behaviour, and returns it. The literal builders return
    ''' fixed HTML that closes the table cell of the previous control and opens the cell for the
    ''' next one, so the markup is only well formed when the pieces go into the control tree in the
    ''' order they appear here. The radio list is the one nested case: its builder fills its Items
    ''' collection through a helper, which in turn builds the two list items. Every builder except
    ''' the list-item ones also hands its result to __PageInspector_SetTraceData.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlJobName() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        ' The instance is stored in the page field before it is configured, so the field and the
        ' returned control are the same object, and code that reads JobName.Text after a postback
        ' sees what this textbox posted.
        Me.JobName = __ctrl
        ' The stylesheet skin is applied before the explicit properties below, so the ID, Width
        ' and MaxLength set here override any value a TextBox skin supplies.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "JobName"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(555.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' MaxLength 100 is rendered as the browser's maxlength attribute, so it limits typing in
        ' the browser only; the TextBox does not cut a longer posted value to this length.
        __ctrl.MaxLength = 100
        ' With AutoPostBack False, editing the name does not submit the form; the value arrives
        ' with the next postback, whichever control triggers it.
        __ctrl.AutoPostBack = False
        ' The argument array holds the control, Nothing, two fixed integers and a flag that is
        ' False for server controls like this one and True for the literal HTML blocks.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6335, 106, False})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Returns HTML that ends the JobName cell and row and starts the Description row; the asterisk
    ''' span with class requiredField only marks the field visually and enforces nothing by itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' The string ends inside an open td followed by indentation, so JobDescription has to be
        ' the next control added if the cell is to contain it.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                            </td>" & vbCrLf &
            "                                        </tr>" & vbCrLf &
            "                                        <tr>" & vbCrLf &
            "                                            <td style=""width: 200px; height: 30px;"">" & vbCrLf &
            "                                                <strong>Description</strong> <span class=""requiredField"">*</span></td>" & vbCrLf &
            "                                            <td style=""width: 15px;"">:</td>" & vbCrLf &
            "                                            <td>" & vbCrLf &
            "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6441, 527, True})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the description textbox the same way as JobName, with the same 555px width so the two
    ''' boxes line up, but with MaxLength 300 instead of 100.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlJobDescription() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        ' As with JobName, the page field points at this exact instance before any property is
        ' set.
        Me.JobDescription = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "JobDescription"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(555.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 300
        __ctrl.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6968, 113, False})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens the Site Location row and leaves a strong element open, so the label built next
    ''' renders bold until control30 closes the tag; anything inserted between these pieces would
    ''' also render bold.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                            </td>" & vbCrLf &
            "                                        </tr>" & vbCrLf &
            "                                        <tr>" & vbCrLf &
            "                                            <td style=""height: 30px; width: 200px;""><strong>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7081, 238, True})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' The caption 'Site Location' is set on the label itself, so changing it means editing this
    ''' method, not the literals around it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel11() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Label11 = __ctrl
        ' The skin is applied before Text is set, so the caption here wins over any Text value a
        ' Label skin might carry.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label11"
        __ctrl.Text = "Site Location"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7319, 72, False})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the strong tag opened in control29, adds the required asterisk, and opens the
    ''' 30px-high cell that holds the Sites combo box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</strong><span class=""requiredField"">*</span></td>" & vbCrLf &
            "                                            <td style=""width: 15px;"">:</td>" & vbCrLf &
            "                                            <td style=""height: 30px;"">" & vbCrLf &
            "                                                 ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7391, 250, True})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the site picker as a single-select Telerik combo box that is 558px wide, 3px wider
    ''' than the 555px textboxes above, with a drop-down list of the same width.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSites() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.Sites = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Sites"
        ' Skin selects a built-in Telerik appearance by name; it is separate from the ASP.NET
        ' stylesheet skin applied on the line before.
        __ctrl.Skin = "Metro"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(558.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' MaxHeight caps the open list at 300px, so a long site list scrolls instead of growing
        ' down the page.
        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(558.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.NoWrap = True
        ' Choosing a site posts the page back at once, and because CausesValidation is False that
        ' postback skips the page validators, so an empty Name or Description does not block the
        ' site change.
        __ctrl.AutoPostBack = True
        __ctrl.CausesValidation = False
        ' Filter Contains narrows the list to items whose text contains the typed text anywhere;
        ' for example, typing North keeps both North Campus and Datacenter North.
        __ctrl.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains
        ' With AllowCustomText False, typed text can only filter the list and never becomes the
        ' value itself, so the selection is always one of the existing items.
        __ctrl.AllowCustomText = False
        ' MarkFirstMatch False stops the box from completing the typed text to the first matching
        ' item.
        __ctrl.MarkFirstMatch = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7641, 427, False})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Ends the site row and opens the Simulation Mode row; the final open td takes the checkbox
    ''' built next.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                            </td>" & vbCrLf &
            "                                        </tr>" & vbCrLf &
            "                                        <tr>" & vbCrLf &
            "                                            <td style=""width: 200px; height: 22px;"">" & vbCrLf &
            "                                                <strong>Simulation Mode</strong>" & vbCrLf &
            "                                            </td>" & vbCrLf &
            "                                            <td style=""width: 15px;"">:</td>" & vbCrLf &
            "                                            <td>" & vbCrLf &
            "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 8068, 540, True})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the simulation checkbox with no Text of its own; the sentence explaining its effect
    ''' is plain text in the literal that follows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSimulationMode() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.SimulationMode = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SimulationMode"
        ' CausesValidation only matters when the checkbox posts back by itself, and AutoPostBack
        ' stays at its default of False here, so ticking the box triggers no postback.
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 8608, 76, False})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Places the simulation explanation as plain text next to the checkbox, then opens the Report
    ''' row, whose cell holds the radio button list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(" Simulation Mode will email you the results without adding/updating any data in the database" & vbCrLf &
            "                                            </td>" & vbCrLf &
            "                                        </tr>" & vbCrLf &
            "                                        <tr>" & vbCrLf &
            "                                            <td style=""width: 200px; height: 22px;"">" & vbCrLf &
            "                                                <strong>Report on the following:</strong>" & vbCrLf &
            "                                            </td>" & vbCrLf &
            "                                            <td style=""width: 15px;"">:</td>" & vbCrLf &
            "                                            <td>" & vbCrLf &
            "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 8684, 641, True})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' First report option. Its Value is the text False, not a Boolean, and Selected True makes it
    ''' the choice shown when the list first renders.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "False"
        __ctrl.Selected = True
        __ctrl.Text = "Only newly Discovered Accounts"
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Second report option, with the Value text True. It sets no position of its own, so its place
    ''' in the list depends only on the order in which control33 adds it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        ' ReportAllActivities.SelectedValue is therefore the string True or False; for example,
        ' choosing All Discovered Accounts gives True, which Boolean.Parse turns into the Boolean
        ' True.
        __ctrl.Value = "True"
        __ctrl.Text = "All Discovered Accounts - New or Existing"
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Fills the given item collection in place instead of returning a value. Adding control34
    ''' first puts the default False option at index 0 and True at index 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control33(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ' Each item is added as soon as it is built. ListItem is not a Control, so these items get
        ' no skin, no ID and no trace call.
        ctrl = Me.__BuildControl__control34()
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control35()
        __ctrl.Add(ctrl)
    End Sub

    ''' <summary>
    ''' Builds the two-option report radio list. RepeatDirection Horizontal places both options side
    ''' by side on one line instead of stacking them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlReportAllActivities() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.ReportAllActivities = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ReportAllActivities"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Passing __ctrl.Items lets control33 add the options straight into this list's own
        ' collection, so the list is returned already holding both options.
        Me.__BuildControl__control33(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9325, 442, False})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the job-details table and opens a 940px fieldset titled Discovery Search Criteria;
    ''' the filter literals and controls built after it sit inside that fieldset.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                            </td>" & vbCrLf &
            "                                        </tr>" & vbCrLf &
            "                                    </table>" & vbCrLf &
            "                                    " & vbCrLf &
            "                                    <br />" & vbCrLf &
            vbCrLf &
            "                                     <fieldset style=""width: 940px;"">" & vbCrLf &
            "                                        <legend>Discovery Search Criteria</legend>" & vbCrLf &
            "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9767, 425, True})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the instruction sentence and opens a borderless table whose 430px left column starts
    ''' with the Host Types heading and an open cell for the HostTypes combo.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                             Please select filtering options for which Hosts you wish to query for new accounts, as well as any filtering options for the names of accounts.<br /><br />" & vbCrLf &
            vbCrLf &
            "                                             <table style=""border: 0px;"">" & vbCrLf &
            "                                                <tr>" & vbCrLf &
            "                                                    <td style=""vertical-align: top; width: 430px;"">" & vbCrLf &
            "                                                        <strong>Host Types:</strong><br />" & vbCrLf &
            "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10258, 584, True})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds a multi-select host type picker. CheckBoxes True gives every item a checkbox, so the
    ''' user can tick several types instead of choosing one.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHostTypes() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.HostTypes = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HostTypes"
        __ctrl.Skin = "Metro"
        ' The box is 440px wide, 10px wider than its 430px cell, while the drop-down set below is
        ' only 350px, narrower than the box itself.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(440.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' AutoPostBack True with CausesValidation False posts the form on every change without
        ' running validators, the same as the Sites combo.
        __ctrl.AutoPostBack = True
        ' MaxHeight 440px caps how tall the open list grows before it scrolls.
        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(440.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CausesValidation = False
        __ctrl.CheckBoxes = True
        __ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(350.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.NoWrap = True
        ' EmptyMessage is the placeholder shown while no type is checked. It is display text, not
        ' an item, so it never becomes a selected value.
        __ctrl.EmptyMessage = "-- Select Host Type--"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10842, 445, False})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Ends the Host Types cell, adds a 15px spacer cell, and opens the Operating Systems cell that
    ''' takes the next combo.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                    </td>" & vbCrLf &
            "                                                    <td style=""vertical-align: top; width: 15px;"">&nbsp;</td>" & vbCrLf &
            "                                                    <td style=""vertical-align: top;"">" & vbCrLf &
            "                                                        <strong>Operating Systems:</strong><br />" & vbCrLf &
            "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11287, 414, True})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Configured the same as HostTypes apart from the field, the ID and the placeholder, so both
    ''' pickers post back on change, skip validation and allow several checked items.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlOperatingSystems() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.OperatingSystems = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OperatingSystems"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(440.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = True
        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(440.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CausesValidation = False
        __ctrl.CheckBoxes = True
        __ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(350.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.NoWrap = True
        ' Only this placeholder text tells the two checkbox combos apart while nothing is checked.
        __ctrl.EmptyMessage = "-- Select OS --"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11701, 446, False})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the host-type table and starts a three-column table whose header row labels Host Name
    ''' Filter and Tag Filter; the open cell at the end takes IncHostName.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                    </td>" & vbCrLf &
            "                                                </tr>" & vbCrLf &
            vbCrLf &
            "                                            </table>        " & vbCrLf &
            "                                            <br />" & vbCrLf &
            vbCrLf &
            "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf &
            "                                            <tr>" & vbCrLf &
            "                                                <td style=""vertical-align: top;"">" & vbCrLf &
            "                                                    <strong>Host Name Filter:</strong>" & vbCrLf &
            "                                                </td>" & vbCrLf &
            "                                                <td style=""width: 15px;"">&nbsp;</td>" & vbCrLf &
            "                                                <td>" & vbCrLf &
            "                                                     <strong>Tag Filter:</strong>" & vbCrLf &
            "                                                </td>" & vbCrLf &
            "                                            </tr>" & vbCrLf &
            "                                            <tr>" & vbCrLf &
            "                                                <td style=""vertical-align: top;"">" & vbCrLf &
            "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12147, 1120, True})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Free-text include filter for host names. MaxLength 1000, ten times the job name limit, is a
    ''' browser-side typing limit like the others.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlIncHostName() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.IncHostName = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "IncHostName"
        ' The 440px width is shared by all six filter textboxes, so the left and right columns of
        ' each filter table line up.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(440.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 1000
        __ctrl.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13267, 111, False})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the hint under the host name filter, the 15px spacer, and opens the Tag Filter cell for
    ''' IncTagName. The hint is display text only and does not affect how the value is matched.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                    <br />" & vbCrLf &
            "                                                    (Filter for hosts for matches like mydomain.com)" & vbCrLf &
            "                                                </td>" & vbCrLf &
            "                                                <td style=""width: 15px;"">&nbsp;</td>" & vbCrLf &
            "                                                <td>" & vbCrLf &
            "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13378, 411, True})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Include filter on the tag field, built like IncHostName with the same width and the same
    ''' 1000-character browser limit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlIncTagName() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.IncTagName = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "IncTagName"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(440.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 1000
        __ctrl.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13789, 110, False})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the include-filter table and opens a table with the same layout for the two exclude
    ''' filters, so the include and exclude boxes for each field share a column position.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                    <br />" & vbCrLf &
            "                                                    (Filter for hosts based on a value within Tag Field)" & vbCrLf &
            "                                                </td>" & vbCrLf &
            "                                            </tr>" & vbCrLf &
            "                                        </table>" & vbCrLf &
            vbCrLf &
            "                                        <br />" & vbCrLf &
            vbCrLf &
            "                                        <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf &
            "                                            <tr>" & vbCrLf &
            "                                                <td style=""vertical-align: top;"">" & vbCrLf &
            "                                                    <strong>Exclude Hosts based on Host Name match:</strong>" & vbCrLf &
            "                                                </td>" & vbCrLf &
            "                                                <td style=""width: 15px;"">&nbsp;</td>" & vbCrLf &
            "                                                <td>" & vbCrLf &
            "                                                     <strong>Exclude Hosts based on Tag Field match:</strong>" & vbCrLf &
            "                                                </td>" & vbCrLf &
            "                                            </tr>" & vbCrLf &
            "                                            <tr>" & vbCrLf &
            "                                                <td style=""vertical-align: top;"">" & vbCrLf &
            "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13899, 1308, True})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Exclude filter on host name. Only its field and ID differ from IncHostName.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExcHostName() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.ExcHostName = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ExcHostName"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(440.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 1000
        __ctrl.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 15207, 111, False})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Only closes the ExcHostName cell, adds the spacer and opens the ExcTagName cell. Unlike the
    ''' include pair, the exclude boxes get no hint line beneath them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                </td>" & vbCrLf &
            "                                                <td style=""width: 15px;"">&nbsp;</td>" & vbCrLf &
            "                                                <td>" & vbCrLf &
            "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 15318, 249, True})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Exclude filter on the tag field, the right-hand partner of ExcHostName, with the same size
    ''' and limit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExcTagName() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.ExcTagName = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ExcTagName"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(440.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 1000
        __ctrl.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 15567, 110, False})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the exclude table and opens the username table, with accounts to discover on the left
    ''' and accounts to exclude on the right.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                </td>" & vbCrLf &
            "                                            </tr>" & vbCrLf &
            "                                        </table>   " & vbCrLf &
            "                                            <br />" & vbCrLf &
            vbCrLf &
            "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf &
            "                                            <tr>" & vbCrLf &
            "                                                <td style=""vertical-align: top;"">" & vbCrLf &
            "                                                    <strong>Discover Accounts by Username match:</strong>" & vbCrLf &
            "                                                </td>" & vbCrLf &
            "                                                <td style=""width: 15px;"">&nbsp;</td>" & vbCrLf &
            "                                                <td>" & vbCrLf &
            "                                                     <strong>Exclude Accounts based on Username match:</strong>" & vbCrLf &
            "                                                </td>" & vbCrLf &
            "                                            </tr>" & vbCrLf &
            "                                            <tr>" & vbCrLf &
            "                                                <td style=""vertical-align: top;"">" & vbCrLf &
            "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 15677, 1150, True})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Username include list. The textbox does no splitting, so the text is posted exactly as
    ''' typed; for example, admin, svc_backup arrives as one string with the comma and the space
    ''' still in it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAccountsToDiscover() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.AccountsToDiscover = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AccountsToDiscover"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(440.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 1000
        __ctrl.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 16827, 118, False})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' The hint says a blank box means all accounts and that values are separated by commas. It is
    ''' display text only, so any such rule has to come from the code that reads AccountsToDiscover.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                    <br />" & vbCrLf &
            "                                                    (leave blank to discover all accounts, or separate values using commas)" & vbCrLf &
            "                                                </td>" & vbCrLf &
            "                                                <td style=""width: 15px;"">&nbsp;</td>" & vbCrLf &
            "                                                <td>" & vbCrLf &
            "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 16945, 434, True})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Username exclude list with the same 1000-character browser limit. Its hint mentions only
    ''' comma separation and has no blank-means-all wording.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAccountsToExclude() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.AccountsToExclude = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AccountsToExclude"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(440.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 1000
        __ctrl.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 17379, 117, False})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the username table and ends with whitespace only, opening no cell, so whatever
    ''' follows starts at the level of the fieldset.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                    <br />" & vbCrLf &
            "                                                    (separate values using commas)" & vbCrLf &
            "                                                </td>" & vbCrLf &
            "                                            </tr>" & vbCrLf &
            "                                        </table>" & vbCrLf &
            vbCrLf &
            "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 17496, 344, True})
        ctrl = __ctrl
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens a single-column table headed Local Administrators Group Name and leaves the cell in
    ''' its second row open for the control that follows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                            <br />" & vbCrLf &
            "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf &
            "                                                <tr>" & vbCrLf &
            "                                                    <td style=""vertical-align: top;"">" & vbCrLf &
            "                                                        <strong>Local Administrators Group Name:</strong>" & vbCrLf &
            "                                                    </td>" & vbCrLf &
            "                                                </tr>" & vbCrLf &
            "                                                <tr>" & vbCrLf &
            "                                                    <td style=""vertical-align: top;"">" & vbCrLf &
            "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 17900, 709, True})
        ctrl = __ctrl
        Return ctrl
    End Function

End Class
End Namespace
