Option Explicit On


Namespace ASP
Partial Public Class billing_billing_aspx
    Inherits Global.BL_Billing

    ''' <summary>
    ''' Sets the cell's title attribute from the row's "Procedure" column, so hovering over the cell
    ''' shows that value as a tooltip. It runs once for each Repeater item, when that item is
    ''' data-bound.
    ''' </summary>
    Public Sub __DataBinding__control118(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlTableCell
        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlTableCell)
        ' The cast requires the cell to sit inside a Repeater item template. Anywhere else,
        ' BindingContainer is not a RepeaterItem and the cast throws InvalidCastException.
        container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)
        ' DataItem is indexed late-bound by column name, so a misspelled or absent column fails
        ' only at run time. A DBNull or Nothing value converts to an empty string, which leaves an
        ' empty title.
        target.Attributes("title") = Global.System.Convert.ToString(container.DataItem("Procedure"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds a literal that mixes fixed whitespace with the row's "Lab" value. The constructor
    ''' counts give two static slots and one bound slot, rendered in the order static 0, bound 0,
    ''' static 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control121() As Global.System.Web.UI.DataBoundLiteralControl

        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)

        
        ctrl.SetStaticString(0, vbCrLf & "                                                ")
        
        ctrl.SetStaticString(1, vbCrLf & "                                                " & vbCrLf & "                                            ")
        ' The bound slot stays empty until DataBinding fires, so without this handler the cell
        ' would render only whitespace.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control121

        Return ctrl

    End Function

    ''' <summary>
    ''' Fills bound slot 0 with the row's "Lab" value. Because it is formatted with the current
    ''' culture, a numeric value would use that culture's digit and decimal separators.
    ''' </summary>
    Public Sub __DataBind__control121(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString(container.DataItem("Lab"), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Builds the fixed 5%-wide cell holding the "Lab" literal. Adding the literal through
    ''' IParserAccessor makes it the cell's only child control.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control120() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("style") = "width: 5%;"
        Dim ctrl1 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control121
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(ctrl1)

        Return ctrl

    End Function

    ''' <summary>
    ''' Builds the editable units box. MaxLength 14 caps typed characters, so "12345678901.25" fits
    ''' exactly and the browser refuses a fifteenth character.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control123() As Global.System.Web.UI.HtmlControls.HtmlInputText

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText = New Global.System.Web.UI.HtmlControls.HtmlInputText
        ctrl.Attributes("type") = "text"
        ctrl.ID = "lblunits"
        ctrl.MaxLength = 14
        ' Returning the script's result lets a false return cancel the keystroke.
        ' decimalnumbersOnly receives both the element and the event.
        ctrl.Attributes("onkeypress") = "return decimalnumbersOnly(this, event);"
        ' Selecting all text on focus makes the first keystroke replace the current value instead
        ' of appending to it.
        ctrl.Attributes("onfocus") = "this.select()"
        ctrl.Attributes("style") = "width: 80%; text-align: right;"
        ' The box's value stays empty until the Repeater binds the row through the handler below.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control123

        Return ctrl

    End Function

    ''' <summary>
    ''' Loads "Units" into both the box's value and its data-prevValue attribute, so the two start
    ''' equal. Typing changes the posted value but not the attribute, which keeps the bound figure
    ''' unless client script rewrites it.
    ''' </summary>
    Public Sub __DataBinding__control123(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputText
        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputText)
        container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)
        ' Current-culture formatting matters here: a decimal 2.5 renders as "2,5" under a
        ' comma-decimal culture, and any script or server parsing of this box must accept that
        ' form.
        target.Value = Global.System.Convert.ToString(container.DataItem("Units"), Global.System.Globalization.CultureInfo.CurrentCulture)
        target.Attributes("data-prevValue") = Global.System.Convert.ToString(container.DataItem("Units"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds a hidden companion to the units box. It carries "Refqty" to the browser and back on
    ''' postback without displaying it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control124() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl.Attributes("type") = "hidden"
        ' Inside a Repeater item this ID is scoped to the row, so each row renders its own
        ' distinct client id for this field.
        ctrl.ID = "hidRefqty"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control124

        Return ctrl

    End Function

    Public Sub __DataBinding__control124(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)
        target.Value = Global.System.Convert.ToString(container.DataItem("Refqty"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Assembles the right-aligned quantity cell in this order: whitespace, units box, whitespace,
    ''' hidden Refqty field, whitespace. Children render in the order they are added, so the hidden
    ''' field follows the visible box in the markup.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control122() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("style") = "width: 5%; text-align: right;"
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                "))
        Dim ctrl1 As Global.System.Web.UI.HtmlControls.HtmlInputText = Me.__BuildControl__control123
        parser.AddParsedSubObject(ctrl1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControl__control124
        parser.AddParsedSubObject(ctrl2)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Return ctrl

    End Function

    ''' <summary>
    ''' Builds the rate box. Unlike the units and discount boxes, it filters keystrokes with
    ''' NumbersOnly(event), which receives no element reference.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control126() As Global.System.Web.UI.HtmlControls.HtmlInputText

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText = New Global.System.Web.UI.HtmlControls.HtmlInputText
        ctrl.Attributes("type") = "text"
        ctrl.ID = "lblRate"
        ctrl.MaxLength = 14
        ctrl.Attributes("onkeypress") = "return NumbersOnly(event);"
        ctrl.Attributes("onfocus") = "this.select()"
        ctrl.Attributes("style") = "width: 84%; text-align: right;"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control126

        Return ctrl

    End Function

    ''' <summary>
    ''' Follows the same pattern as the units handler: "Rate" goes into both the value and
    ''' data-prevValue, so the bound rate stays available beside the edited one.
    ''' </summary>
    Public Sub __DataBinding__control126(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputText
        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputText)
        container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)
        target.Value = Global.System.Convert.ToString(container.DataItem("Rate"), Global.System.Globalization.CultureInfo.CurrentCulture)
        target.Attributes("data-prevValue") = Global.System.Convert.ToString(container.DataItem("Rate"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds a hidden field that carries the row's "Minrate" value to the browser and back on
    ''' postback.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control127() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl.Attributes("type") = "hidden"
        ctrl.ID = "hidMinrate"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control127

        Return ctrl

    End Function

    ''' <summary>
    ''' Copies "Minrate" into the hidden field. An empty or DBNull column yields an empty string,
    ''' not zero.
    ''' </summary>
    Public Sub __DataBinding__control127(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)
        target.Value = Global.System.Convert.ToString(container.DataItem("Minrate"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds a hidden field for "Maxrate", paired with hidMinrate in the same cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control128() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl.Attributes("type") = "hidden"
        ctrl.ID = "hidMaxrate"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control128

        Return ctrl

    End Function

    ''' <summary>
    ''' Copies "Maxrate" into the hidden field. The shown code only stores the two bounds and
    ''' compares nothing against them.
    ''' </summary>
    Public Sub __DataBinding__control128(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)
        target.Value = Global.System.Convert.ToString(container.DataItem("Maxrate"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Assembles the 7%-wide rate cell: the visible rate box first, then the hidden minimum and the
    ''' hidden maximum, each separated by whitespace literals.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control125() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("style") = "width: 7%; text-align: right;"
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim ctrl1 As Global.System.Web.UI.HtmlControls.HtmlInputText = Me.__BuildControl__control126
        parser.AddParsedSubObject(ctrl1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControl__control127
        parser.AddParsedSubObject(ctrl2)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim ctrl3 As Global.System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControl__control128
        parser.AddParsedSubObject(ctrl3)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                            "))

        Return ctrl

    End Function

    ''' <summary>
    ''' Builds the discount-percentage box. MaxLength 6 lets "100.00" fit exactly, while "100.000"
    ''' is cut off at six characters.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control130() As Global.System.Web.UI.HtmlControls.HtmlInputText

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText = New Global.System.Web.UI.HtmlControls.HtmlInputText
        ctrl.Attributes("type") = "text"
        ctrl.ID = "lblDiscPercentage"
        ctrl.MaxLength = 6
        ctrl.Attributes("onkeypress") = "return decimalnumbersOnly(this, event);"
        ctrl.Attributes("onfocus") = "this.select()"
        ctrl.Attributes("style") = "width: 80%; text-align: right;"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control130

        Return ctrl

    End Function

    ''' <summary>
    ''' Sets data-prevValue before Value, unlike the other handlers. Both receive the same "Disc%"
    ''' string, so the order changes nothing.
    ''' </summary>
    Public Sub __DataBinding__control130(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputText
        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputText)
        container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)
        target.Attributes("data-prevValue") = Global.System.Convert.ToString(container.DataItem("Disc%"), Global.System.Globalization.CultureInfo.CurrentCulture)
        target.Value = Global.System.Convert.ToString(container.DataItem("Disc%"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds a hidden field that carries "SchemeDisc%" next to the editable discount percentage.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control131() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl.Attributes("type") = "hidden"
        ctrl.ID = "hidSchemeDiscper"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control131

        Return ctrl

    End Function

    ''' <summary>
    ''' The scheme discount is stored as text. A DBNull column gives an empty value rather than "0".
    ''' </summary>
    Public Sub __DataBinding__control131(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)
        target.Value = Global.System.Convert.ToString(container.DataItem("SchemeDisc%"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' The discount-percentage cell gets no style when it is built. Its style is chosen entirely at
    ''' bind time by the handler attached below.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control129() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & vbCrLf & "                                                "))
        Dim ctrl1 As Global.System.Web.UI.HtmlControls.HtmlInputText = Me.__BuildControl__control130
        parser.AddParsedSubObject(ctrl1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                "))
        Dim ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControl__control131
        parser.AddParsedSubObject(ctrl2)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        ' Control.DataBind raises the cell's own DataBinding before binding its children, so the
        ' cell's style is decided before the box and hidden field receive their values.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control129

        Return ctrl

    End Function

    ''' <summary>
    ''' Chooses, per row, between hiding the cell and giving it a 4% right-aligned width.
    ''' </summary>
    Public Sub __DataBinding__control129(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlTableCell
        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlTableCell)
        container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)
        ' And binds tighter than Or, so the test reads (flag "N" And module NS) Or module LR Or
        ' module RD, where a match in either Cmodule or module counts. With hfshw_Discount "Y" and
        ' module=LR the cell still gets "Display:none"; with flag "N" and module=NS it hides; with
        ' flag "N" and any other module it shows. Neither operator short-circuits, so all six
        ' Request lookups run, and an absent key never equals these codes. The inputs are
        ' page-level, so every row gets the same result.
        target.Attributes("style") = Global.System.Convert.ToString(Global.Microsoft.VisualBasic.Interaction.IIf((hfshw_Discount.Value = "N") _
                                    And ((Request("Cmodule") = "NS") Or (Request("module") = "NS")) Or ((Request("Cmodule") = "LR") Or (Request("module") = "LR")) Or ((Request("Cmodule") = "RD") Or (Request("module") = "RD")), "Display:none", "width: 4%; text-align: right;"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds the discount-amount box, with the same 14-character cap and decimal keystroke filter
    ''' as the units box, plus the txtDecimal class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control133() As Global.System.Web.UI.HtmlControls.HtmlInputText

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText = New Global.System.Web.UI.HtmlControls.HtmlInputText
        ctrl.Attributes("type") = "text"
        ctrl.ID = "lbldiscamt"
        ctrl.MaxLength = 14
        ctrl.Attributes("onkeypress") = "return decimalnumbersOnly(this, event);"
        ctrl.Attributes("onfocus") = "this.select()"
        ctrl.Attributes("style") = "width: 85%; text-align: right;"
        ctrl.Attributes("class") = "txtDecimal"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control133

        Return ctrl

    End Function

    ''' <summary>
    ''' Puts "DiscAmt" into both the value and data-prevValue, so the bound amount is kept alongside
    ''' whatever the user types.
    ''' </summary>
    Public Sub __DataBinding__control133(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputText
        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputText)
        container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)
        target.Value = Global.System.Convert.ToString(container.DataItem("DiscAmt"), Global.System.Globalization.CultureInfo.CurrentCulture)
        target.Attributes("data-prevValue") = Global.System.Convert.ToString(container.DataItem("DiscAmt"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' The cell's ID is scoped to its RepeaterItem, so each row renders a distinct client id for
    ''' tddiscamt.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control132() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.ID = "tddiscamt"
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        Dim ctrl1 As Global.System.Web.UI.HtmlControls.HtmlInputText = Me.__BuildControl__control133
        parser.AddParsedSubObject(ctrl1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                               " & vbCrLf & vbCrLf & "                                            "))
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control132

        Return ctrl

    End Function

    ''' <summary>
    ''' Uses the same condition as the discount-percentage cell, so the two discount columns are
    ''' always hidden or shown together; only the visible width differs, 5% here versus 4%. Changing
    ''' one condition without the other would hide one column while leaving its neighbour.
    ''' </summary>
    Public Sub __DataBinding__control132(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlTableCell
        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlTableCell)
        container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)
        target.Attributes("style") = Global.System.Convert.ToString(Global.Microsoft.VisualBasic.Interaction.IIf((hfshw_Discount.Value = "N") _
                                    And ((Request("Cmodule") = "NS") Or (Request("module") = "NS")) Or ((Request("Cmodule") = "LR") Or (Request("module") = "LR")) Or ((Request("Cmodule") = "RD") Or (Request("module") = "RD")), "Display:none", "width: 5%; text-align: right;"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds the net-amount label. ApplyStyleSheetSkin(Me) runs first, so the ID and style set
    ''' afterwards override anything the page's stylesheet theme supplies.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control135() As Global.System.Web.UI.WebControls.Label

        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "lblnetItem"
        ctrl.Attributes("Style") = "width: 50%; text-align: right;"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control135

        Return ctrl

    End Function

    ''' <summary>
    ''' Shows the row's "NetAmt" as label text. A label is display-only and is not submitted with
    ''' the form, so this figure does not come back from the browser through this control.
    ''' </summary>
    Public Sub __DataBinding__control135(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.WebControls.Label
        target = CType(sender, Global.System.Web.UI.WebControls.Label)
        container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)
        target.Text = Global.System.Convert.ToString(container.DataItem("NetAmt"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds the net-amount cell with a fixed 8% width and no binding handler, so it is shown
    ''' regardless of the discount-visibility test used for the discount cells.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control134() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.ID = "tdnet"
        ctrl.Attributes("style") = "width: 8%; text-align: right;"
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                "))
        Dim ctrl1 As Global.System.Web.UI.WebControls.Label = Me.__BuildControl__control135
        parser.AddParsedSubObject(ctrl1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Return ctrl

    End Function

    ''' <summary>
    ''' Builds the deduction-percentage box, with a 6-character cap like the discount percentage and
    ''' the Instxt class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control137() As Global.System.Web.UI.HtmlControls.HtmlInputText

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText = New Global.System.Web.UI.HtmlControls.HtmlInputText
        ctrl.Attributes("type") = "text"
        ctrl.ID = "lbldedperc"
        ctrl.MaxLength = 6
        ctrl.Attributes("onkeypress") = "return decimalnumbersOnly(this, event);"
        ctrl.Attributes("class") = "Instxt"
        ctrl.Attributes("onfocus") = "this.select()"
        ctrl.Attributes("style") = "width: 80%; text-align: right;"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control137

        Return ctrl

    End Function

    ''' <summary>
    ''' Loads "Ded%" into both the value and data-prevValue, following the same bound-value pattern
    ''' as the other editable boxes.
    ''' </summary>
    Public Sub __DataBinding__control137(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputText
        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputText)
        container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)
        target.Value = Global.System.Convert.ToString(container.DataItem("Ded%"), Global.System.Globalization.CultureInfo.CurrentCulture)
        target.Attributes("data-prevValue") = Global.System.Convert.ToString(container.DataItem("Ded%"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds the deduction cell with no style at construction time. Its attributes are left to the
    ''' DataBinding handler attached below.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control136() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.ID = "tdductperc"
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                "))
        Dim ctrl1 As Global.System.Web.UI.HtmlControls.HtmlInputText = Me.__BuildControl__control137
        parser.AddParsedSubObject(ctrl1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        ' The cell's own DataBinding handler runs before its child deduction box is bound,
        ' following the same order as the discount cells.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control136

        Return ctrl

    End Function

End Class
End Namespace
