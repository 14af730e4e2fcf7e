' Builds the control tree of the page for adding an account discovery job, and every builder
' returns one control that its parent attaches in document order. The head gets a stylesheet link,
' script includes, a title, a settable literal, a skin code block, inline CSS and popup scripts.
' The body builders give a script manager, an AJAX manager that refreshes MainPanel when HostTypes
' posts back, container markup, notification controls and a three-tab strip. Each builder reports
' its control to an optional tracing helper that is found by reflection, and that reporting does
' nothing when the helper assembly cannot be loaded. Shared resource and dependency data is read
' once, guarded by a shared flag.
Imports System.Reflection
Imports System.Web.UI
Imports Telerik.Web.UI

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope>
    Partial Public Class passwords_discovery_addaccountjob_aspx
        Inherits Global.passwords_discovery_addaccountjob
        Implements Global.System.Web.SessionState.IRequiresSessionState

        ''' <summary>
        ''' Shared across all instances of the page; once it is set, later constructors skip reading
        ''' the string resource and the file dependencies.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Each of these three MethodInfo fields is resolved once when the type first loads, and is
        ''' Nothing when the tracing helper type is missing; the wrapper methods check for Nothing
        ''' before invoking.
        ''' </summary>
        Private Shared __PageInspector_SetTraceDataMethod As MethodInfo = __PageInspector_LoadHelper("SetTraceData")
        Private Shared __PageInspector_BeginRenderTracingMethod As MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")
        Private Shared __PageInspector_EndRenderTracingMethod As MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

        ''' <summary>
        ''' Sets the virtual path first, then on first construction caches the UTF-8 string resource
        ''' used by the render delegate and the wrapped file dependencies of the markup and
        ''' code-behind.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/passwords/discovery/addaccountjob.aspx"
            ' Two constructions running at once can both enter this block; each one assigns the
            ' same values, and the flag is set last.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies As String() = New String() {"~/passwords/discovery/addaccountjob.aspx", "~/passwords/discovery/addaccountjob.aspx.vb"}
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is given in seconds, so 30,000,000 s is about 347 days, which in
            ' effect lifts the request time limit for long discovery operations posted from this
            ' page.
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False stops ASP.NET from binding handlers by name, such as Page_Load; page
        ''' events must be wired explicitly, for example with Handles clauses.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Emits the doctype and opening html tag as static text ahead of the head control.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control2() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 219, 174, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Type.GetType with throwOnError False returns Nothing for an unloadable type, so a
        ''' missing tracing assembly gives Nothing instead of an exception, and GetMethod gives
        ''' Nothing for an unknown name.
        ''' </summary>
        Private Shared Function __PageInspector_LoadHelper(helperName As String) As MethodInfo
            Dim helperType As Type = Type.GetType("Microsoft.WebTools.BrowserLink.Runtime.WebForms.TraceHelpers, Microsoft.WebTools.BrowserLink.Tracing, Version=16.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            If helperType IsNot Nothing Then
                Return helperType.GetMethod(helperName)
            Else
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' Takes a ParamArray so callers can pass an explicit Object array; the target is invoked
        ''' as a shared method (Nothing instance) with that array as its arguments.
        ''' </summary>
        Private Sub __PageInspector_SetTraceData(ParamArray parameters As Object())
            If __PageInspector_SetTraceDataMethod IsNot Nothing Then
                __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        ''' <summary>
        ''' Called before a render segment and paired with the end call that follows the segment;
        ''' both are no-ops without the helper.
        ''' </summary>
        Private Sub __PageInspector_BeginRenderTracing(parameters As Object())
            If __PageInspector_BeginRenderTracingMethod IsNot Nothing Then
                __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        Private Sub __PageInspector_EndRenderTracing(parameters As Object())
            If __PageInspector_EndRenderTracingMethod IsNot Nothing Then
                __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        ''' <summary>
        ''' Href uses "~", which HtmlLink resolves against the application root when rendering; rel
        ''' and type are written as raw attributes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control3() As HtmlControls.HtmlLink
            Dim ctrl As HtmlControls.HtmlLink = New HtmlControls.HtmlLink()
            ' Resolved to an application-relative URL, unlike the script sources in the next
            ' literal, which are hard-coded from the site root.
            ctrl.Href = "~/App_Themes/stylesheet-8000.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 433, 81, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control4() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.12.4.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-8680.min.js""></script>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 514, 172, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control5() As HtmlControls.HtmlTitle
            Dim ctrl As HtmlControls.HtmlTitle = New HtmlControls.HtmlTitle()
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 686, 15, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Assigning the inherited litHead field makes this literal reachable from the page code,
        ''' which can inject extra head markup at run time.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControllitHead() As WebControls.Literal
            Dim ctrl As WebControls.Literal = New WebControls.Literal()
            litHead = ctrl
            ctrl.ID = "litHead"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 703, 43, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' The code block has no parsed children; its output comes entirely from the render
        ''' delegate registered below.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control6() As RadCodeBlock
            Dim ctrl As RadCodeBlock = New RadCodeBlock()
            ' With a render delegate set, the control calls __Render__control6 instead of
            ' rendering a child collection, so markup mixed with server expressions is written in
            ' place.
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control6))
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 748, 980, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Writes three segments in order: a static resource chunk, a server-computed skin image
        ''' URL, and a second static chunk. Each segment is bracketed by begin and end tracing
        ''' calls.
        ''' </summary>
        Private Sub __Render__control6(__w As HtmlTextWriter, parameterContainer As Control)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/discovery/addaccountjob.aspx", 785, 349, True})
            ' Writes 349 characters of the cached UTF-8 resource starting at offset 0, marked as
            ' literal text.
            Me.WriteUTF8ResourceString(__w, 0, 349, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/discovery/addaccountjob.aspx", 1134, 131, False})
            ' Gets the embedded-resource URL for the Metro skin action sprite from the RadGrid
            ' assembly, so the CSS between the two chunks can point at it.
            __w.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/discovery/addaccountjob.aspx", 1265, 440, True})
            ' Continues at offset 349, exactly where the first chunk ended (0 + 349), and writes
            ' the next 440 characters, so the two chunks join seamlessly around the URL.
            Me.WriteUTF8ResourceString(__w, 349, 440, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control7() As LiteralControl
            ' Inline CSS that gives radio inputs inside table cells, and all labels, a pointer
            ' cursor.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    <style type=""text/css"">" & vbCrLf & "        td input[type=""radio""], label {" & vbCrLf & "            cursor: pointer;" & vbCrLf & "        }" & vbCrLf & "    </style>" & vbCrLf & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1728, 133, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control8() As LiteralControl
            ' Each of the four functions opens a warning page in a window of the top frame through
            ' openMyRadWindow, with a fixed width and height, for example 720 by 450 for the email
            ' alert.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        <script type=""text/javascript"" language=""javascript"">" & vbCrLf & vbCrLf &
                "            function ShowEmailAlertWarning() {" & vbCrLf &
                "                var strURL = '/passwords/discovery/localadminemailalert.aspx';" & vbCrLf &
                "                top.openMyRadWindow(strURL, 720, 450);" & vbCrLf &
                "            }" & vbCrLf & vbCrLf &
                "            function ShowResetOptionsWarning() {" & vbCrLf &
                "                var strURL = '/passwords/discovery/passwordresetoptionsalert.aspx';" & vbCrLf &
                "                top.openMyRadWindow(strURL, 720, 350);" & vbCrLf &
                "            }" & vbCrLf & vbCrLf &
                "            function OpenPasswordListWarningWindow() {" & vbCrLf &
                "                var strURL = '/passwords/discovery/passwordlistwarning.aspx';" & vbCrLf &
                "                top.openMyRadWindow(strURL, 615, 300);" & vbCrLf &
                "            }" & vbCrLf & vbCrLf &
                "            function OpenPrivilegedAccountWarningWindow() {" & vbCrLf &
                "                var strURL = '/passwords/discovery/privilegedaccountwarning.aspx';" & vbCrLf &
                "                top.openMyRadWindow(strURL, 615, 300);" & vbCrLf &
                "            }" & vbCrLf &
                "        </script>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1917, 923, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Wraps the popup script in a RadCodeBlock and exposes it through the inherited
        ''' RadCodeBlock1 field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
            Dim ctrl As RadCodeBlock = New RadCodeBlock()
            RadCodeBlock1 = ctrl
            ctrl.ID = "RadCodeBlock1"
            Dim scriptLiteral As LiteralControl = Me.__BuildControl__control8()
            Dim parser As IParserAccessor = ctrl
            ' AddParsedSubObject puts the script literal in the block's child collection, so it
            ' renders as ordinary content.
            parser.AddParsedSubObject(scriptLiteral)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1861, 1002, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the head element and fills it from the builders above; render order follows the
        ''' order of the AddParsedSubObject calls.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlHead1() As HtmlControls.HtmlHead
            Dim ctrl As HtmlControls.HtmlHead = New HtmlControls.HtmlHead("head")
            Head1 = ctrl
            ctrl.ID = "Head1"
            Dim styleLink As HtmlControls.HtmlLink = Me.__BuildControl__control3()
            Dim scriptsLiteral As LiteralControl
            Dim title As HtmlControls.HtmlTitle
            Dim headLiteral As WebControls.Literal
            Dim skinCodeBlock As RadCodeBlock
            Dim styleLiteral As LiteralControl
            Dim scriptCodeBlock As RadCodeBlock
            ' Head children render as: stylesheet link, script includes, title, litHead, skin code
            ' block, inline style, popup script block. Moving a call changes where that markup
            ' appears in the head.
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(styleLink)
            scriptsLiteral = Me.__BuildControl__control4()
            parser.AddParsedSubObject(scriptsLiteral)
            title = Me.__BuildControl__control5()
            parser.AddParsedSubObject(title)
            headLiteral = Me.__BuildControllitHead()
            parser.AddParsedSubObject(headLiteral)
            skinCodeBlock = Me.__BuildControl__control6()
            parser.AddParsedSubObject(skinCodeBlock)
            styleLiteral = Me.__BuildControl__control7()
            parser.AddParsedSubObject(styleLiteral)
            scriptCodeBlock = Me.__BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(scriptCodeBlock)
            ' Tracing for the head is reported after all children are attached, so it covers the
            ' finished subtree.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 393, 2479, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control9() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 2872, 14, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control10() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 2918, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Only one script manager may exist on a page; it enables the AJAX partial postbacks used
        ''' by the AJAX manager.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            Dim ctrl As RadScriptManager = New RadScriptManager()
            RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            ' AsyncPostBackTimeout is in seconds, so 3600 allows an hour for one partial postback
            ' before the client gives up.
            ctrl.AsyncPostBackTimeout = 3600
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 2928, 119, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control11() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3047, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' AjaxUpdatedControl targets MainPanel by ID string, so that control must exist with
        ''' exactly this ID when the AJAX manager resolves it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control15() As AjaxUpdatedControl
            Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            ctrl.ControlID = "MainPanel"
            ' Inline mode wraps the updated region in a span rather than a div, which keeps it
            ' from forcing a block layout.
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control14(__ctrl As AjaxUpdatedControlsCollection)
            Dim updatedControl As AjaxUpdatedControl = Me.__BuildControl__control15()
            __ctrl.Add(updatedControl)
        End Sub

        ''' <summary>
        ''' Declares HostTypes as the initiator: a postback from it refreshes only the controls in
        ''' UpdatedControls, here MainPanel.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control13() As AjaxSetting
            Dim ctrl As AjaxSetting = New AjaxSetting()
            ctrl.AjaxControlID = "HostTypes"
            Me.__BuildControl__control14(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control12(__ctrl As AjaxSettingsCollection)
            Dim setting As AjaxSetting = Me.__BuildControl__control13()
            __ctrl.Add(setting)
        End Sub

        ''' <summary>
        ''' Builds the AJAX manager and exposes it through RadAjaxManager1; its settings collection
        ''' receives the single HostTypes to MainPanel mapping.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
            Dim ctrl As RadAjaxManager = New RadAjaxManager()
            RadAjaxManager1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxManager1"
            ' Set through the attribute accessor, so the value is kept as a string attribute
            ' rather than assigned to a typed property.
            CType(ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            ' Fills the AjaxSettings collection in place; this does not replace the collection.
            Me.__BuildControl__control12(ctrl.AjaxSettings)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3057, 458, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control16() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "        <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3515, 82, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control17() As LiteralControl
            ' Opens the nested page containers and the title div; the matching closing tags come
            ' from later literals, so these opening tags must stay paired with them.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "                    <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "                        <div class=""title"">" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3697, 250, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Header icon placed beside the job type label; ApplyStyleSheetSkin applies any theme skin
        ''' before the ID and properties are set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlImage2() As WebControls.Image
            Dim ctrl As WebControls.Image = New WebControls.Image()
            Image2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ctrl.ImageUrl = "~/images/black-discover-hosts-16.png"
            ctrl.ImageAlign = WebControls.ImageAlign.Baseline
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3947, 110, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control18() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl("&nbsp;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4057, 6, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Empty label exposed as JobTypeLabel; its text is set from the page code.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlJobTypeLabel() As WebControls.Label
            Dim ctrl As WebControls.Label = New WebControls.Label()
            JobTypeLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "JobTypeLabel"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4063, 56, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control19() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                        <div class=""line"" style=""width: 450px;""></div>" & vbCrLf & vbCrLf & "                         To add a new Discovery Job to find Accounts on your network, please select the appropriate options on each of the tabs below and click on the 'Save' button.<br />" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4119, 353, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Red info icon shown before the Notification label; the padding keeps a 5 px gap between
        ''' them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlNotificationImage() As WebControls.Image
            Dim ctrl As WebControls.Image = New WebControls.Image()
            NotificationImage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NotificationImage"
            ctrl.ImageUrl = "~/images/red-info-16.png"
            ctrl.ImageAlign = WebControls.ImageAlign.AbsBottom
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-right: 5px;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4472, 138, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Label exposed as Notification for messages set by the page code; it starts empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlNotification() As WebControls.Label
            Dim ctrl As WebControls.Label = New WebControls.Label()
            Notification = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Notification"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4610, 56, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control20() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(" " & vbCrLf & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4666, 29, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' First tab, index 0; tabs map by position to the views of RadMultiPage1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control22() As RadTab
            Dim ctrl As RadTab = New RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Discovery Job Settings"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4943, 63, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control23() As RadTab
            Dim ctrl As RadTab = New RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Schedule"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5040, 49, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control24() As RadTab
            Dim ctrl As RadTab = New RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Hosts to be Queried"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5123, 60, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Adds the tabs in the order settings, schedule, hosts, which fixes their indexes at 0, 1
        ''' and 2.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control21(__ctrl As RadTabCollection)
            Dim settingsTab As RadTab = Me.__BuildControl__control22()
            __ctrl.Add(settingsTab)
            Dim scheduleTab As RadTab = Me.__BuildControl__control23()
            __ctrl.Add(scheduleTab)
            Dim hostsTab As RadTab = Me.__BuildControl__control24()
            __ctrl.Add(hostsTab)
        End Sub

        ''' <summary>
        ''' Horizontal top tab strip, 997 px wide, in the Metro skin, exposed as RadTabStrip1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRadTabStrip1() As RadTabStrip
            Dim ctrl As RadTabStrip = New RadTabStrip()
            RadTabStrip1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadTabStrip1"
            ctrl.Orientation = TabStripOrientation.HorizontalTop
            Dim width As WebControls.Unit = New WebControls.Unit(997.0R, WebControls.UnitType.Pixel)
            ctrl.Width = width
            ' Index 0 selects "Discovery Job Settings" on the first render.
            ctrl.SelectedIndex = 0
            ' Links the strip to RadMultiPage1 by ID, so selecting tab n shows view n; renaming
            ' that control breaks the link.
            ctrl.MultiPageID = "RadMultiPage1"
            ctrl.Skin = "Metro"
            ' Tab switches do not run page validators, so moving between tabs is possible while
            ' required fields are still empty.
            ctrl.CausesValidation = False
            Me.__BuildControl__control21(ctrl.Tabs)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4695, 573, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control25() As LiteralControl
            ' Rendered to the client as an HTML comment; the builders place no whitespace literal
            ' between the tab strip and the multipage that follows.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5268, 148, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control26() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Beginning of Discovery Job Settings Tab -->" & vbCrLf & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5525, 112, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control27() As LiteralControl
            ' Starts the settings table; the first row labels Discovery Job Name, marked required
            ' with an asterisk span, and leaves its value cell open for the input control that
            ' follows.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "                                <div style=""padding: 15px;"">" & vbCrLf &
                "                                    <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf &
                "                                        <tr>" & vbCrLf &
                "                                            <td style=""width: 200px; height: 30px;"">" & vbCrLf &
                "                                                <strong>Discovery Job Name</strong> <span class=""requiredField"">*</span>" & vbCrLf &
                "                                            </td>" & vbCrLf &
                "                                            <td style=""width: 15px;"">:</td>" & vbCrLf &
                "                                            <td>" & vbCrLf &
                "                                                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5703, 632, True})
            Return ctrl
        End Function

    End Class

End Namespace
