Namespace ASP
Partial Public Class passwords_discovery_addaccountjob_aspx
    Inherits Global.passwords_discovery_addaccountjob

    '''<summary>
    '''__BuildControl__control75 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control75.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control75() As Telerik.Web.UI.RadComboBoxItem
        ' Builds one entry for the CheckInHour list. __BuildControl__control65 adds it to that
        ' combo box's Items after the entries from control66 through control74 and before the one
        ' from control76.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        ' The page's stylesheet-theme skin is applied first, so the Text and Value set below
        ' override any values the skin supplies instead of being replaced by them.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The hour is a zero-padded two-digit string, so "09" is shown instead of "9" and lines up
        ' with the two-digit entries that follow. Integer.Parse("09") still gives 9 if the value
        ' is read as a number.
        __ctrl.Text = "09"
        ' Value equals Text, so reading either the selected text or the selected value of
        ' CheckInHour yields the same string.
        __ctrl.Value = "09"
        ' The item is passed to __PageInspector_SetTraceData only after all of its properties are
        ' set.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 25171, 48, False)
        
        ' Unlike the "00" entry of the minute list, this item does not set Selected.
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control76 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control76.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control76() As Telerik.Web.UI.RadComboBoxItem
        ' The builders from control75 to control89 differ only in their two-digit string and the
        ' numbers passed to __PageInspector_SetTraceData. Each one is one hour above the previous.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Every entry has exactly two digits, so sorting these strings as text gives the same
        ' order as sorting them as numbers.
        __ctrl.Text = "10"
        __ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 25273, 48, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control77 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control77.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control77() As Telerik.Web.UI.RadComboBoxItem
        ' A new item is created on each call, so calling this builder twice would give two
        ' distinct items with the same value.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "11"
        __ctrl.Value = "11"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 25375, 48, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control78 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control78.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control78() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The values run past "12" up to "23", so this list uses 24-hour notation.
        __ctrl.Text = "12"
        __ctrl.Value = "12"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 25477, 48, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control79 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control79.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control79() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' In this 24-hour list, "13" is the hour after midday.
        __ctrl.Text = "13"
        __ctrl.Value = "13"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 25579, 48, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control80 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control80.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control80() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' "14" follows "13" in the collection because __BuildControl__control65 calls control80
        ' right after control79.
        __ctrl.Text = "14"
        __ctrl.Value = "14"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 25681, 48, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control81 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control81.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control81() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "15"
        __ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 25783, 48, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control82 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control82.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control82() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The value is stored as a string. Code that compares hours must parse it first, or it
        ' must rely on the fixed two-digit width.
        __ctrl.Text = "16"
        __ctrl.Value = "16"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 25885, 48, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control83 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control83.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control83() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "17"
        __ctrl.Value = "17"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 25987, 48, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control84 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control84.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control84() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' "18" is the tenth of the fifteen entries built here, which run from control75 ("09") to
        ' control89 ("23").
        __ctrl.Text = "18"
        __ctrl.Value = "18"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 26089, 48, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control85 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control85.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control85() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "19"
        __ctrl.Value = "19"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 26191, 48, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control86 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control86.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control86() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "20"
        __ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 26293, 48, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control87 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control87.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control87() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' "21" and the two items after it are the last three hours added to the collection.
        __ctrl.Text = "21"
        __ctrl.Value = "21"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 26395, 48, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control88 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control88.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control88() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "22"
        __ctrl.Value = "22"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 26497, 48, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control89 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control89.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control89() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' "23" is the largest hour and the last item added by __BuildControl__control65. The list
        ' never offers "24".
        __ctrl.Text = "23"
        __ctrl.Value = "23"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 26599, 48, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control65 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control65(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        ' Fills the CheckInHour item collection by calling 24 builders, control66 through
        ' control89, and adding each result in turn. The add order is the order shown in the
        ' drop-down, so inserting or moving a builder call shifts where that hour appears.
        Dim item As Telerik.Web.UI.RadComboBoxItem

        ' Each builder returns a new item, so the one variable can be reused for every Add without
        ' the items sharing an instance.
        item = __BuildControl__control66
        __ctrl.Add(item)

        item = __BuildControl__control67
        __ctrl.Add(item)

        item = __BuildControl__control68
        __ctrl.Add(item)

        item = __BuildControl__control69
        __ctrl.Add(item)

        item = __BuildControl__control70
        __ctrl.Add(item)

        item = __BuildControl__control71
        __ctrl.Add(item)

        item = __BuildControl__control72
        __ctrl.Add(item)

        item = __BuildControl__control73
        __ctrl.Add(item)

        item = __BuildControl__control74
        __ctrl.Add(item)

        ' From here on, the entries come from the builders above, which supply "09" through "23".
        item = __BuildControl__control75
        __ctrl.Add(item)

        item = __BuildControl__control76
        __ctrl.Add(item)

        item = __BuildControl__control77
        __ctrl.Add(item)

        item = __BuildControl__control78
        __ctrl.Add(item)

        item = __BuildControl__control79
        __ctrl.Add(item)

        item = __BuildControl__control80
        __ctrl.Add(item)

        item = __BuildControl__control81
        __ctrl.Add(item)

        item = __BuildControl__control82
        __ctrl.Add(item)

        item = __BuildControl__control83
        __ctrl.Add(item)

        item = __BuildControl__control84
        __ctrl.Add(item)

        item = __BuildControl__control85
        __ctrl.Add(item)

        item = __BuildControl__control86
        __ctrl.Add(item)

        item = __BuildControl__control87
        __ctrl.Add(item)

        item = __BuildControl__control88
        __ctrl.Add(item)

        ' This is the last Add, for "23". None of the builders from control75 to control89 sets
        ' Selected.
        item = __BuildControl__control89
        __ctrl.Add(item)

    End Sub

    '''<summary>
    '''__BuildControlCheckInHour builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckInHour() As Telerik.Web.UI.RadComboBox
        ' Creates the hour picker and stores it in the page field CheckInHour, so the rest of the
        ' class reads the same instance that is placed in the control tree.
        Dim __ctrl As Telerik.Web.UI.RadComboBox

        __ctrl = New Telerik.Web.UI.RadComboBox
        Me.CheckInHour = __ctrl
        ' The theme skin is applied before the ID, sizes and CSS class are set, so these explicit
        ' settings take precedence over the skin.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The ID "CheckInHour" ties posted form data and view state back to this control on
        ' postback. Renaming it would stop the selected hour from being restored.
        __ctrl.ID = "CheckInHour"
        ' "Metro" is the combo box's own visual skin, separate from the ASP.NET theme applied by
        ' ApplyStyleSheetSkin.
        __ctrl.Skin = "Metro"
        ' The closed box is 45 pixels wide, enough for a two-digit value. The open list is 280
        ' pixels, about six times as wide (280 / 45 ≈ 6.2), and it gets the "multipleRowsColumns"
        ' CSS class.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(45, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(280, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownCssClass = "multipleRowsColumns"
        ' The style is set through IAttributeAccessor, so "margin-top: -4px;" is written as a raw
        ' attribute rather than through the Style collection. It moves the box up 4 pixels.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -4px;")
        ' Items are added after the box is configured. __BuildControl__control65 receives the
        ' Items collection itself and appends to it.
        __BuildControl__control65(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 23960, 2813, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control90 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control90.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control90() As System.Web.UI.LiteralControl
        ' Static markup between the hour box and the minute box: a line break, the label "Hour(s)"
        ' framed by non-breaking spaces, and indentation. Environment.NewLine supplies the
        ' server's line ending.
        Dim __ctrl As New System.Web.UI.LiteralControl("" & Global.System.Environment.NewLine & "                                                &nbsp;Hour(s)&nbsp;" & Global.System.Environment.NewLine & "                                            ")
        ' The last argument is True here, while every builder that creates a web control in this
        ' class passes False.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 26773, 115, True)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control92 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control92.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control92() As Telerik.Web.UI.RadComboBoxItem
        ' This is the first minute entry, "00", and the only entry in either list marked Selected
        ' = True. On first render the minute box therefore shows "00" before the user chooses
        ' anything.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "00"
        __ctrl.Value = "00"
        __ctrl.Selected = True
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 27164, 64, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control93 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control93.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control93() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Minutes advance in steps of 5, so a time such as 9:07 can't be chosen; the nearest
        ' entries are "05" and "10".
        __ctrl.Text = "05"
        __ctrl.Value = "05"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 27282, 48, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control94 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control94.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control94() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' This is the same "10" string as the hour entry from control76, but it is a separate item
        ' in a different collection.
        __ctrl.Text = "10"
        __ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 27384, 48, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control95 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control95.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control95() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' "15" is the quarter hour, the fourth entry of twelve.
        __ctrl.Text = "15"
        __ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 27486, 48, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control96 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control96.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control96() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "20"
        __ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 27588, 48, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control97 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control97.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control97() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "25"
        __ctrl.Value = "25"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 27690, 48, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control98 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control98.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control98() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' "30" is the half hour, the seventh entry of twelve.
        __ctrl.Text = "30"
        __ctrl.Value = "30"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 27792, 48, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control99 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control99.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control99() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "35"
        __ctrl.Value = "35"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 27894, 48, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control100 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control100.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control100() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "40"
        __ctrl.Value = "40"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 27996, 48, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control101 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control101.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control101() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' "45" is the three-quarter mark, the tenth entry.
        __ctrl.Text = "45"
        __ctrl.Value = "45"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 28098, 48, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control102 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control102.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control102() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "50"
        __ctrl.Value = "50"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 28200, 48, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control103 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control103.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control103() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' "55" is the last minute entry; "60" never appears in the list.
        __ctrl.Text = "55"
        __ctrl.Value = "55"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 28302, 48, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control91 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control91(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        ' Fills CheckInMin's items with twelve entries, control92 through control103, ascending
        ' from "00" to "55" in steps of 5 (12 × 5 = 60 minutes).
        Dim item As Telerik.Web.UI.RadComboBoxItem

        ' "00" is added first and is also the preselected item, so the default minute sits at the
        ' top of the list.
        item = __BuildControl__control92
        __ctrl.Add(item)

        item = __BuildControl__control93
        __ctrl.Add(item)

        item = __BuildControl__control94
        __ctrl.Add(item)

        item = __BuildControl__control95
        __ctrl.Add(item)

        item = __BuildControl__control96
        __ctrl.Add(item)

        item = __BuildControl__control97
        __ctrl.Add(item)

        item = __BuildControl__control98
        __ctrl.Add(item)

        item = __BuildControl__control99
        __ctrl.Add(item)

        item = __BuildControl__control100
        __ctrl.Add(item)

        item = __BuildControl__control101
        __ctrl.Add(item)

        item = __BuildControl__control102
        __ctrl.Add(item)

        item = __BuildControl__control103
        ' This is the twelfth Add. A finer minute step would need more builders and more calls
        ' here.
        __ctrl.Add(item)

    End Sub

    '''<summary>
    '''__BuildControlCheckInMin builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckInMin() As Telerik.Web.UI.RadComboBox
        ' Builds the minute picker the same way as the hour picker, with the same width, skin, CSS
        ' class and offset, so the two boxes line up. It stores the box in the page field
        ' CheckInMin.
        Dim __ctrl As Telerik.Web.UI.RadComboBox

        __ctrl = New Telerik.Web.UI.RadComboBox
        Me.CheckInMin = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The ID "CheckInMin" keys its posted selection and view state. It must differ from
        ' "CheckInHour", or the two controls would clash in the page's naming container.
        __ctrl.ID = "CheckInMin"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(45, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(280, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownCssClass = "multipleRowsColumns"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -4px;")
        ' Unlike the hour entries from control75 to control89, this collection contains a
        ' preselected item, the one from __BuildControl__control92.
        __BuildControl__control91(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 26888, 1588, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control104 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control104.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control104() As System.Web.UI.LiteralControl
        ' Closes the time row with the "Minute(s)" label and two line breaks, then shows the
        ' naming-rule text. It then opens a table, a row and a first cell labelled Title. The cell
        ' is left open so Title_Field renders inside it. The " </td>" at the start of the literal
        ' from __BuildControl__control105 closes that cell, so the two literals must stay on
        ' either side of Title_Field.
        Dim __ctrl As New System.Web.UI.LiteralControl("" & Global.System.Environment.NewLine & "                                                &nbsp;Minute(s)" & Global.System.Environment.NewLine & "                                                                                      " & Global.System.Environment.NewLine & "                                            <br /><br />" & Global.System.Environment.NewLine & Global.System.Environment.NewLine & "                                            <strong>For newly discovered accounts, use the following format for the naming of the Title and Description Fields:</strong>&nbsp;<span class=""requiredField"">*</span><br />" & Global.System.Environment.NewLine & "                                            (You can use the following variables within each of these fields [HostName] and [UserName], and they will be replaced accordingly)" & Global.System.Environment.NewLine & "                                            <table style=""border: 0px; padding: 0px; padding-top: 2px;"">" & Global.System.Environment.NewLine & "                                                  <tr>" & Global.System.Environment.NewLine & "                                                    <td style=""vertical-align: top;""><strong>Title</strong>&nbsp;&nbsp;")
        ' Doubled quotes in the VB string come out as single double-quote characters in the HTML,
        ' for example class="requiredField".
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 28476, 890, True)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTitle_Field builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTitle_Field() As System.Web.UI.WebControls.TextBox
        ' Creates the Title box and stores it in Title_Field. Its default text is the template
        ' named in the instructions above rather than a finished title.
        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox
        Me.Title_Field = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Title_Field"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(330, System.Web.UI.WebControls.UnitType.Pixel)
        ' MaxLength renders as a maxlength attribute on the input, so the browser stops typing at
        ' 255 characters. The default template is 21 characters.
        __ctrl.MaxLength = 255
        ' Editing the box causes no postback; the text arrives with the next form submission.
        __ctrl.AutoPostBack = False
        ' The default joins both placeholders from the instruction text with a backslash. VB
        ' strings treat \ as an ordinary character, so the box shows exactly
        ' [HostName]\[UserName].
        __ctrl.Text = "[HostName]\[UserName]"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 29366, 131, False)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control105 builder method.
    '''</summary>
    '''<returns>Returns the control created by __BuildControl__control105.</returns>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control105() As System.Web.UI.LiteralControl
        ' Closes the Title cell, adds a 15-pixel spacer cell and opens the Description cell. That
        ' cell is left open so the Description box renders inside it. Keeping this literal between
        ' Title_Field and Description is what places each box in its own cell.
        Dim __ctrl As New System.Web.UI.LiteralControl(" </td>" & Global.System.Environment.NewLine & "                                                    <td style=""vertical-align: top; width: 15px;"">&nbsp;</td>" & Global.System.Environment.NewLine & "                                                    <td style=""vertical-align: top;""><strong>Description</strong>&nbsp;&nbsp;")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 29497, 244, True)
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlDescription builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDescription() As System.Web.UI.WebControls.TextBox
        ' Creates the Description box and stores it in the page field Description.
        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox
        Me.Description = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The ID "Description" is the key for the posted value on postback.
        __ctrl.ID = "Description"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(330, System.Web.UI.WebControls.UnitType.Pixel)
        ' Same 330-pixel width and 255-character limit as Title_Field, so the two cells match.
        __ctrl.MaxLength = 255
        __ctrl.AutoPostBack = False
        ' Unlike Title_Field, no Text is set, so this box starts empty on first render. The
        ' heading above both fields still carries the requiredField asterisk.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 29741, 110, False)
        
        Return __ctrl
    End Function

End Class
End Namespace
