Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_discovery_addaccountjob_aspx
    Inherits Global.passwords_discovery_addaccountjob

    ''' <summary>
    ''' Builds the combo-box entries "22" through "59" as Telerik RadComboBoxItem objects, with one
    ''' private function per value: control167 makes "22" and control204 makes "59". Each function
    ''' creates a new item and applies the page's stylesheet skin to it. It then sets Text and Value
    ''' to the same two-digit string, passes the item and a fixed set of numbers to the page's
    ''' __PageInspector_SetTraceData, and returns the item. The functions share no fields and none
    ''' calls another, so each result depends only on its own literals.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control167() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        ' Passing Me applies the page's stylesheet theme to the item. Doing this before Text and
        ' Value are assigned lets the two assignments below override any skin value for those
        ' properties.
        item.ApplyStyleSheetSkin(Me)
        ' Text is the label the combo box shows and Value is the string it reports for the chosen
        ' item. The two are kept equal, so "22" maps straight back to its label with no lookup.
        item.Text = "22"
        item.Value = "22"
        ' The item goes first in the array, followed by Nothing, two integers and False. Across
        ' the functions only the first integer changes, following 38367 + 94 × (value − 22), which
        ' gives 38367 here.
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 38367, 48, False})
        ' A new item is made on every call, so each caller gets its own instance. The function
        ' does not add the item to any list itself.
        Return item
    End Function

    ''' <summary>
    ''' Builds "23" the same way; its trace integer 38461 is 38367 + 94 × 1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control168() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "23"
        item.Value = "23"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 38461, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "24". Option Strict On requires Text and Value to be assigned strings, which is why
    ''' the digits are quoted rather than written as numbers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control169() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "24"
        item.Value = "24"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 38555, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "25"; the trace integer 38649 is 38367 + 94 × 3, since "25" is three places after
    ''' "22".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control170() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "25"
        item.Value = "25"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 38649, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "26". The control number and the value differ by 145 in every function, so control171
    ''' gives 171 − 145 = 26.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control171() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "26"
        item.Value = "26"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 38743, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "27". DebuggerNonUserCode marks the function as non-user code, so a debugger set to
    ''' Just My Code steps over it instead of stopping inside.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control172() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "27"
        item.Value = "27"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 38837, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "28"; trace integer 38931 = 38367 + 94 × 6.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control173() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "28"
        item.Value = "28"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 38931, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "29". Every value in the run has two digits, so comparing Value strings gives the
    ''' same order as comparing numbers: "29" sorts before "30".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control174() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "29"
        item.Value = "29"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 39025, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "30". A one-digit value added to this run would break that match, because "5" sorts
    ''' after "30" when compared as a string.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control175() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "30"
        item.Value = "30"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 39119, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "31"; trace integer 39213 = 38367 + 94 × 9.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control176() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "31"
        item.Value = "31"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 39213, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "32". In every function of the run, the array's second entry is Nothing and its last
    ''' two are 48 and False.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control177() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "32"
        item.Value = "32"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 39307, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "33"; control178 − 145 = 33, in line with the rule that keeps control number and
    ''' value in step.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control178() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "33"
        item.Value = "33"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 39401, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "34". Private access means only code within this partial class, in any of its files,
    ''' can call it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control179() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "34"
        item.Value = "34"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 39495, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "35"; trace integer 39589 = 38367 + 94 × 13.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control180() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "35"
        item.Value = "35"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 39589, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "36". The skin is applied first and Text and Value are set after, as in every
    ''' function here; if those steps were swapped, any Text or Value in a skin would replace "36".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control181() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "36"
        item.Value = "36"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 39683, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "37"; trace integer 39777 = 38367 + 94 × 15.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control182() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "37"
        item.Value = "37"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 39777, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "38". Callers get a new item that is not attached to anything, and they must add it
    ''' to a combo box's items for it to show.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control183() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "38"
        item.Value = "38"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 39871, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "39"; control184 − 145 = 39.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control184() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "39"
        item.Value = "39"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 39965, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "40"; trace integer 40059 = 38367 + 94 × 18.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control185() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "40"
        item.Value = "40"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 40059, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "41". Text and Value use the same literal; changing one without the other would show
    ''' one number while reporting another.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control186() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "41"
        item.Value = "41"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 40153, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "42"; trace integer 40247 = 38367 + 94 × 20.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control187() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "42"
        item.Value = "42"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 40247, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "43"; control188 − 145 = 43.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control188() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "43"
        item.Value = "43"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 40341, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "44". It takes no arguments and has no branch, so every call yields an item for "44".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control189() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "44"
        item.Value = "44"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 40435, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "45"; trace integer 40529 = 38367 + 94 × 23.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control190() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "45"
        item.Value = "45"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 40529, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "46"; control191 − 145 = 46.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control191() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "46"
        item.Value = "46"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 40623, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "47". As a string, "47" sorts after "46" and before "48", matching the numeric order
    ''' because all values share two digits.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control192() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "47"
        item.Value = "47"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 40717, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "48"; trace integer 40811 = 38367 + 94 × 26. The 48 later in the array is the
    ''' constant used by every function, not this item's value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control193() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "48"
        item.Value = "48"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 40811, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "49"; control194 − 145 = 49.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control194() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "49"
        item.Value = "49"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 40905, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "50"; trace integer 40999 = 38367 + 94 × 28.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control195() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "50"
        item.Value = "50"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 40999, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "51". Each call runs ApplyStyleSheetSkin again, so every item receives the page's
    ''' skin on its own.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control196() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "51"
        item.Value = "51"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 41093, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "52"; control197 − 145 = 52.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control197() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "52"
        item.Value = "52"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 41187, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "53"; trace integer 41281 = 38367 + 94 × 31.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control198() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "53"
        item.Value = "53"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 41281, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "54". DebuggerNonUserCode does not change what the function returns; it only changes
    ''' how a debugger steps through it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control199() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "54"
        item.Value = "54"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 41375, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "55"; control200 − 145 = 55.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control200() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "55"
        item.Value = "55"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 41469, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "56"; trace integer 41563 = 38367 + 94 × 34.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control201() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "56"
        item.Value = "56"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 41563, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "57"; control202 − 145 = 57.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control202() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "57"
        item.Value = "57"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 41657, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "58"; trace integer 41751 = 38367 + 94 × 36.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control203() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "58"
        item.Value = "58"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 41751, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds "59", the last and highest value, so the run covers 22 to 59 in 38 items; control204
    ''' − 145 = 59.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control204() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "59"
        item.Value = "59"
        ' Trace integer 41845 = 38367 + 94 × 37, the largest in the run.
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 41845, 48, False})
        Return item
    End Function

End Class
End Namespace
