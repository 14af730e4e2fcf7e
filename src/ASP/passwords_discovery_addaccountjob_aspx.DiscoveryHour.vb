' Builds, in code, a Telerik RadComboBox of two-digit hour strings, stores it in the page field
' DiscoveryHour and fills it with one item per value. __BuildControlDiscoveryHour creates, skins
' and sizes the combo box, then passes its Items collection to __BuildControl__control118. That
' method calls one item builder per entry and adds the results in ascending order, ending with a
' preselected "23". Each item builder creates a RadComboBoxItem, applies the page's stylesheet
' skin, sets Text and Value to the same string and records trace data before returning it. A
' literal control carries the caption "Hour", and a second run of item builders produces another
' two-digit series that starts at a preselected "00".
Namespace ASP
Partial Public Class passwords_discovery_addaccountjob_aspx
    Inherits Global.passwords_discovery_addaccountjob

#Region "Discovery Hour"

    ''' <summary>
    ''' Builds the "10" entry of the hour list. Text and Value hold the same string, so code that
    ''' reads the selected value gets exactly the digits the user saw. DebuggerNonUserCodeAttribute
    ''' makes the debugger step over this method.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control129() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        ' The page's stylesheet skin is applied before Text and Value are set, so the assignments
        ' that follow take precedence over anything the skin supplies.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "10"
        __ctrl.Value = "10"
        ' Trace data is recorded through the page's helper with Nothing as the second argument and
        ' this builder's own fixed numbers. The item is returned only after that.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 34547, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "11" item. control118 adds it as DiscoveryItem11, the twelfth Add, so it sits at
    ''' index 11 of the hour list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control130() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "11"
        __ctrl.Value = "11"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 34641, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "12" item. It is added thirteenth, as DiscoveryItem12, which puts it at index 12.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control131() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "12"
        __ctrl.Value = "12"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 34735, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "13" item. Like its neighbours it is not marked Selected, so it never becomes the
    ''' initial choice on its own.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control132() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "13"
        __ctrl.Value = "13"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 34829, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "14" item, added as DiscoveryItem14 at index 14.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control133() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "14"
        __ctrl.Value = "14"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 34923, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "15" item. control118 reaches it through DiscoveryItem15, so its list position
    ''' and its displayed number are both 15.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control134() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "15"
        __ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 35017, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "16" item, added seventeenth as DiscoveryItem16.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control135() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "16"
        __ctrl.Value = "16"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 35111, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "17" item. Its Text and Value are identical, as in every item builder in this
    ''' file.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control136() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "17"
        __ctrl.Value = "17"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 35205, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "18" item, added as DiscoveryItem18 at index 18.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control137() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "18"
        __ctrl.Value = "18"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 35299, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "19" item, the twentieth Add in control118.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control138() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "19"
        __ctrl.Value = "19"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 35393, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "20" item, added as DiscoveryItem20 at index 20.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control139() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "20"
        __ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 35487, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "21" item, added twenty-second as DiscoveryItem21.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control140() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "21"
        __ctrl.Value = "21"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 35581, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "22" item, the next-to-last entry of the hour list, at index 22.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control141() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "22"
        __ctrl.Value = "22"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 35675, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "23" item, the last of the 24 entries that control118 adds. It is marked
    ''' Selected, so the combo box opens on 23 unless other code changes the selection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control142() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "23"
        __ctrl.Value = "23"
        ' Selected is set after Text and Value, which marks this item as the hour list's initial
        ' choice when the page first renders.
        __ctrl.Selected = True
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 35769, 64, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the given item collection with 24 entries, building each item and adding it before the
    ''' next one is built. The order of Add calls sets the list order: DiscoveryItem00 goes first
    ''' and DiscoveryItem23 last. Because the collection belongs to a newly created combo box, the
    ''' position matches the number. For example, DiscoveryItem15 from control134 shows "15" at
    ''' index 15. Inserting or removing a pair of lines shifts the index of every later entry.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control118(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        ' The first ten Adds use control119 through control128, in the same build-then-add pattern
        ' as the entries below.
        Dim DiscoveryItem00 = __BuildControl__control119()
        __ctrl.Add(DiscoveryItem00)

        Dim DiscoveryItem01 = __BuildControl__control120()
        __ctrl.Add(DiscoveryItem01)

        Dim DiscoveryItem02 = __BuildControl__control121()
        __ctrl.Add(DiscoveryItem02)

        Dim DiscoveryItem03 = __BuildControl__control122()
        __ctrl.Add(DiscoveryItem03)

        Dim DiscoveryItem04 = __BuildControl__control123()
        __ctrl.Add(DiscoveryItem04)

        Dim DiscoveryItem05 = __BuildControl__control124()
        __ctrl.Add(DiscoveryItem05)

        Dim DiscoveryItem06 = __BuildControl__control125()
        __ctrl.Add(DiscoveryItem06)

        Dim DiscoveryItem07 = __BuildControl__control126()
        __ctrl.Add(DiscoveryItem07)

        Dim DiscoveryItem08 = __BuildControl__control127()
        __ctrl.Add(DiscoveryItem08)

        Dim DiscoveryItem09 = __BuildControl__control128()
        __ctrl.Add(DiscoveryItem09)

        ' From here on the builders are the ones defined above, control129 through control142,
        ' which produce "10" through "23" in order.
        Dim DiscoveryItem10 = __BuildControl__control129()
        __ctrl.Add(DiscoveryItem10)

        Dim DiscoveryItem11 = __BuildControl__control130()
        __ctrl.Add(DiscoveryItem11)

        Dim DiscoveryItem12 = __BuildControl__control131()
        __ctrl.Add(DiscoveryItem12)

        Dim DiscoveryItem13 = __BuildControl__control132()
        __ctrl.Add(DiscoveryItem13)

        Dim DiscoveryItem14 = __BuildControl__control133()
        __ctrl.Add(DiscoveryItem14)

        Dim DiscoveryItem15 = __BuildControl__control134()
        __ctrl.Add(DiscoveryItem15)

        Dim DiscoveryItem16 = __BuildControl__control135()
        __ctrl.Add(DiscoveryItem16)

        Dim DiscoveryItem17 = __BuildControl__control136()
        __ctrl.Add(DiscoveryItem17)

        Dim DiscoveryItem18 = __BuildControl__control137()
        __ctrl.Add(DiscoveryItem18)

        Dim DiscoveryItem19 = __BuildControl__control138()
        __ctrl.Add(DiscoveryItem19)

        Dim DiscoveryItem20 = __BuildControl__control139()
        __ctrl.Add(DiscoveryItem20)

        Dim DiscoveryItem21 = __BuildControl__control140()
        __ctrl.Add(DiscoveryItem21)

        Dim DiscoveryItem22 = __BuildControl__control141()
        __ctrl.Add(DiscoveryItem22)

        ' Added last, this item carries Selected = True, so it is both the final entry and the
        ' initial choice.
        Dim DiscoveryItem23 = __BuildControl__control142()
        __ctrl.Add(DiscoveryItem23)

    End Sub

    ''' <summary>
    ''' Creates the DiscoveryHour combo box, stores it in the page field, sets its skin and size,
    ''' fills its items and returns it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDiscoveryHour() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBox
        ' The field is assigned before any configuration, so the page's DiscoveryHour reference
        ' and the returned control are the same instance from the start.
        Me.DiscoveryHour = __ctrl
        ' The page theme skin is applied before ID, Skin and the sizes are set, so those explicit
        ' assignments override any values the theme supplied.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DiscoveryHour"
        ' Skin here is the Telerik visual skin name. It is separate from the page stylesheet skin
        ' applied above.
        __ctrl.Skin = "Metro"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(45.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' The drop-down is 280 pixels wide against a 45-pixel box, so the open list can be much
        ' wider than the closed control and still show every value.
        __ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(280.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(80.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' The layout of the open list depends on whatever CSS rules target the multipleRowsColumns
        ' class, not on properties set here.
        __ctrl.DropDownCssClass = "multipleRowsColumns"
        ' Items are added only after every property above is set. The combo box's own Items
        ' collection is passed, so control118 fills this control directly.
        Me.__BuildControl__control118(__ctrl.Items)
        ' Trace data for the combo box is recorded last, once its 24 items are in place, and then
        ' the configured control is returned.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 33356, 2587, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a literal fragment of markup that holds the caption "Hour".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control143() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl
        ' The text is a line break and indentation, then a non-breaking space and "Hour", then
        ' another line break and indentation. ChrW(13) and ChrW(10) are carriage return and line
        ' feed. Browsers collapse the surrounding whitespace, while the &nbsp; entity keeps one
        ' space before the word that cannot wrap.
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    &nbsp;Hour" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 35943, 86, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "00" item that begins a second two-digit series. It is marked Selected, so a list
    ''' built from this series starts on 00.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control145() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "00"
        __ctrl.Value = "00"
        ' Unlike the "23" item of the hour list, the preselected entry here is the first of its
        ' series, not the last.
        __ctrl.Selected = True
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36283, 64, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "01" item. The leading zero is kept in both Text and Value, so this series is
    ''' compared as strings, not numbers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control146() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "01"
        __ctrl.Value = "01"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36393, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "02" item, unselected, with the same skin and trace steps as the rest of the
    ''' series.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control147() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "02"
        __ctrl.Value = "02"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36487, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "03" item. Text and Value again share one two-digit string.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control148() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "03"
        __ctrl.Value = "03"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36581, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "04" item of the second series.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control149() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "04"
        __ctrl.Value = "04"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36675, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "05" item. Like every item after "00" here, it leaves Selected at its default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control150() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "05"
        __ctrl.Value = "05"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36769, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "06" item of the second series.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control151() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "06"
        __ctrl.Value = "06"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36863, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "07" item. Its trace numbers differ from its neighbours' but follow the same call
    ''' pattern.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control152() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "07"
        __ctrl.Value = "07"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36957, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "08" item of the second series.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control153() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "08"
        __ctrl.Value = "08"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37051, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "09" item, the last entry in this series with a leading zero.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control154() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "09"
        __ctrl.Value = "09"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37145, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "10" item of the second series. It is a separate instance from the "10" that
    ''' control129 builds for the hour list, so changing one does not affect the other.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control155() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "10"
        __ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37239, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "11" item of the second series.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control156() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "11"
        __ctrl.Value = "11"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37333, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "12" item, with the same skin and trace steps as the earlier items.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control157() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "12"
        __ctrl.Value = "12"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37427, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "13" item of the second series.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control158() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "13"
        __ctrl.Value = "13"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37521, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "14" item. Text and Value are equal, as elsewhere.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control159() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "14"
        __ctrl.Value = "14"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37615, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "15" item of the second series.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control160() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "15"
        __ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37709, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "16" item of the second series.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control161() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "16"
        __ctrl.Value = "16"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37803, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "17" item. It is unselected, so "00" stays the series' initial choice.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control162() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "17"
        __ctrl.Value = "17"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37897, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "18" item of the second series.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control163() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "18"
        __ctrl.Value = "18"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37991, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "19" item of the second series.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control164() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "19"
        __ctrl.Value = "19"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38085, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "20" item of the second series.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control165() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "20"
        __ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38179, 48, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "21" item, the highest value this series produces here, with the same Text and
    ''' Value pattern as the rest.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control166() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "21"
        __ctrl.Value = "21"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38273, 48, False)
        Return __ctrl
    End Function

#End Region

End Class

End Namespace
