Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class billing_billing_aspx
    Inherits Global.BL_Billing

    ''' <summary>
    ''' Builds the server-side controls for a run of amount cells in a Repeater row of the billing
    ''' entry grid: discount percentage, discount amount, net amount, deduction percentage,
    ''' deduction amount and co-payment percentage, plus the inputs for a co-payment amount. Each
    ''' cell builder creates an HtmlTableCell, calls its input builders, and appends a visible text
    ''' box followed by hidden inputs, with whitespace literals between them, so child order equals
    ''' render order. Every cell except the net amount cell registers a DataBinding handler. That
    ''' handler sets the cell's style from the request's Cmodule and module values, and for the two
    ''' discount cells also from hfshw_Discount, hiding the column with Display:none for some module
    ''' codes. These styles are set only when DataBind reaches the cell, so the row must be
    ''' data-bound for the hide rules to take effect.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control272() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        ' The type is written through IAttributeAccessor, the same path used below for class,
        ' style and the event handlers. It therefore goes into the control's attribute collection
        ' and renders as written.
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ' Every row uses the same ID, but inside a RepeaterItem naming container each row renders
        ' a distinct client id, so rows do not collide in the posted form.
        ctrl.ID = "txtDiscPercentage"
        ' Starting at 0.00 means the row shows a zero discount percentage before anything is typed
        ' or bound.
        ctrl.Value = "0.00"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "input_allocate4")
        ' Selecting the whole value on focus lets the user overwrite the 0.00 default by typing,
        ' instead of appending digits to it.
        CType(ctrl, IAttributeAccessor).SetAttribute("onfocus", "this.select()")
        ' The script's result is returned from onkeypress. When it returns false the browser
        ' cancels the keystroke, so decimalnumbersOnly alone decides which characters are
        ' accepted.
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return decimalnumbersOnly(this, event);")
        ' MaxLength renders as the maxlength attribute and limits only typing in the browser. A
        ' posted value is not cut on the server, so code reading Value cannot rely on 15
        ' characters or fewer.
        ctrl.MaxLength = 15
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 80%; text-align: right;")
        ' Turning autocomplete off stops the browser from offering earlier entries in this numeric
        ' field.
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control273() As HtmlInputHidden
        ' This hidden input has no initial value. The browser posts whatever is written into it
        ' with the form, so it can carry a figure the user never sees or edits.
        Dim ctrl As New HtmlInputHidden()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidFootDiscPercentage"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control274() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidDiscPercentage"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control275() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidFootSchemeDiscper"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control271() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        ' The ID lets the cell be found within its RepeaterItem with FindControl, and the item
        ' makes its client id unique per row.
        cell.ID = "tddiscount"
        ' Children are added through AddParsedSubObject, which appends each control to the cell's
        ' Controls in call order. The sequence below therefore fixes the rendered order:
        ' whitespace, text box, then three hidden inputs.
        Dim parser As IParserAccessor = cell
        ' The LiteralControl strings reproduce only line breaks and indentation, so they affect
        ' nothing but whitespace between elements in the output.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                "))
        Dim discPercentage As HtmlInputText = __BuildControl__control272()
        parser.AddParsedSubObject(discPercentage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        Dim footDiscPercentage As HtmlInputHidden = __BuildControl__control273()
        parser.AddParsedSubObject(footDiscPercentage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        Dim discPercentageHidden As HtmlInputHidden = __BuildControl__control274()
        parser.AddParsedSubObject(discPercentageHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        Dim footSchemeDiscper As HtmlInputHidden = __BuildControl__control275()
        parser.AddParsedSubObject(footSchemeDiscper)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        ' The style is computed at bind time, not here. If DataBind never reaches this cell, it
        ' renders with no style attribute and is always shown.
        AddHandler cell.DataBinding, AddressOf Me.__DataBinding__control271
        Return cell
    End Function

    ''' <summary>
    ''' Runs each time DataBind reaches the cell, once per row. The cast of BindingContainer to
    ''' RepeaterItem means the cell must sit inside a Repeater item; elsewhere the cast throws
    ''' InvalidCastException.
    ''' </summary>
    Public Sub __DataBinding__control271(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim cell As HtmlTableCell = CType(sender, HtmlTableCell)
        Dim container As RepeaterItem = CType(cell.BindingContainer, RepeaterItem)
        ' VB And binds tighter than Or, and neither short-circuits, so the test reads:
        ' (hfshw_Discount is N and module NS) or module LR or module RD, where a module code
        ' matches in either Cmodule or module. Example: Cmodule=LR with hfshw_Discount=Y hides the
        ' cell, while Cmodule=NS with hfshw_Discount=Y shows it at 4% width. A missing query value
        ' compares as an empty string and matches no code.
        CType(cell, IAttributeAccessor).SetAttribute("style", System.Convert.ToString(IIf(hfshw_Discount.Value = "N" And (Request("Cmodule") = "NS" Or Request("module") = "NS") Or (Request("Cmodule") = "LR" Or Request("module") = "LR") Or (Request("Cmodule") = "RD" Or Request("module") = "RD"), "Display:none", "width: 4%;text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control277() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtDiscAmount"
        ctrl.Value = "0.00"
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return decimalnumbersOnly(this, event);")
        CType(ctrl, IAttributeAccessor).SetAttribute("onfocus", "this.select()")
        ' Allows 17 characters against 15 for the percentage box, leaving room for longer amounts.
        ctrl.MaxLength = 17
        ' The txtDecimal class is shared with the net, deduction and co-payment amount boxes, so
        ' any script or style keyed on it reaches all of them.
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "input_allocate4 txtDecimal")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 85%; text-align: right;")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control278() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidFootDiscAmount"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control279() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidDiscAmount"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control276() As HtmlTableCell
        ' Same layout as the discount percentage cell: the visible box, then the hidFoot input,
        ' then the plain hidden input.
        Dim cell As New HtmlTableCell("td")
        cell.ID = "fDiscamt"
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                "))
        Dim discAmount As HtmlInputText = __BuildControl__control277()
        parser.AddParsedSubObject(discAmount)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        Dim footDiscAmount As HtmlInputHidden = __BuildControl__control278()
        parser.AddParsedSubObject(footDiscAmount)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        Dim discAmountHidden As HtmlInputHidden = __BuildControl__control279()
        parser.AddParsedSubObject(discAmountHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                            "))
        AddHandler cell.DataBinding, AddressOf Me.__DataBinding__control276
        Return cell
    End Function

    Public Sub __DataBinding__control276(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim cell As HtmlTableCell = CType(sender, HtmlTableCell)
        Dim container As RepeaterItem = CType(cell.BindingContainer, RepeaterItem)
        ' Uses the same hide test as the discount percentage cell, so both discount columns show
        ' or hide together; only the visible width differs, 5% instead of 4%.
        CType(cell, IAttributeAccessor).SetAttribute("style", System.Convert.ToString(IIf(hfshw_Discount.Value = "N" And (Request("Cmodule") = "NS" Or Request("module") = "NS") Or (Request("Cmodule") = "LR" Or Request("module") = "LR") Or (Request("Cmodule") = "RD" Or Request("module") = "RD"), "Display:none", "width: 5%;text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control281() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtNetAmount"
        ctrl.Value = "0.00"
        ' A disabled input is left out of the browser's form post. For the same reason the box has
        ' no keypress filter, no select-on-focus and no input_allocate4 class, since the user
        ' cannot edit it.
        ctrl.Disabled = True
        ctrl.MaxLength = 17
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 89%; text-align: right;")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "txtDecimal")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control282() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidFootNetAmount"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control283() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidNetAmount"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control280() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.ID = "ftdnet"
        ' The style is fixed here and no DataBinding handler is attached, so the net amount column
        ' is shown whatever the module values are.
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 8%;text-align: right;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        Dim netAmount As HtmlInputText = __BuildControl__control281()
        parser.AddParsedSubObject(netAmount)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        Dim footNetAmount As HtmlInputHidden = __BuildControl__control282()
        parser.AddParsedSubObject(footNetAmount)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        Dim netAmountHidden As HtmlInputHidden = __BuildControl__control283()
        parser.AddParsedSubObject(netAmountHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control285() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtDeductPerc"
        ctrl.Value = "0.00"
        ' InsFoottxt is shared with the deduction amount and both co-payment boxes, which groups
        ' these four inputs for any script or style keyed on that class.
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "input_allocate4 InsFoottxt")
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return decimalnumbersOnly(this, event);")
        ' At 8 characters this is the shortest of the boxes in this row.
        ctrl.MaxLength = 8
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 80%; text-align: right;")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(ctrl, IAttributeAccessor).SetAttribute("onfocus", "this.select()")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control286() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidFootDeductPerc"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control287() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidDeductPerc"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control284() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.ID = "ftductperc"
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        Dim deductPerc As HtmlInputText = __BuildControl__control285()
        parser.AddParsedSubObject(deductPerc)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        Dim footDeductPerc As HtmlInputHidden = __BuildControl__control286()
        parser.AddParsedSubObject(footDeductPerc)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        Dim deductPercHidden As HtmlInputHidden = __BuildControl__control287()
        parser.AddParsedSubObject(deductPercHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        ' The deduction cells follow the same bind-time pattern as the discount cells, but with a
        ' different hide rule.
        AddHandler cell.DataBinding, AddressOf Me.__DataBinding__control284
        Return cell
    End Function

    Public Sub __DataBinding__control284(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim cell As HtmlTableCell = CType(sender, HtmlTableCell)
        Dim container As RepeaterItem = CType(cell.BindingContainer, RepeaterItem)
        ' Unlike the discount cells, this rule ignores hfshw_Discount because every operator is
        ' Or. The cell hides whenever Cmodule or module equals NS, LR or RD; for example,
        ' module=NS hides it even when hfshw_Discount is Y.
        CType(cell, IAttributeAccessor).SetAttribute("style", System.Convert.ToString(IIf(Request("Cmodule") = "NS" Or Request("module") = "NS" Or (Request("Cmodule") = "LR" Or Request("module") = "LR") Or (Request("Cmodule") = "RD" Or Request("module") = "RD"), "Display:none", "width: 4%;text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control289() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtDeduct"
        ctrl.Value = "0.00"
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return decimalnumbersOnly(this, event);")
        ' Same 17-character limit as the other amount boxes, versus 8 for the deduction
        ' percentage.
        ctrl.MaxLength = 17
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 85%; text-align: right;")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "txtDecimal InsFoottxt")
        CType(ctrl, IAttributeAccessor).SetAttribute("onfocus", "this.select()")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control290() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidFootDeduct"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control291() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidDeduct"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control288() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.ID = "ftddeduct"
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        Dim deduct As HtmlInputText = __BuildControl__control289()
        parser.AddParsedSubObject(deduct)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        Dim footDeduct As HtmlInputHidden = __BuildControl__control290()
        parser.AddParsedSubObject(footDeduct)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        Dim deductHidden As HtmlInputHidden = __BuildControl__control291()
        parser.AddParsedSubObject(deductHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        AddHandler cell.DataBinding, AddressOf Me.__DataBinding__control288
        Return cell
    End Function

    Public Sub __DataBinding__control288(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim cell As HtmlTableCell = CType(sender, HtmlTableCell)
        Dim container As RepeaterItem = CType(cell.BindingContainer, RepeaterItem)
        ' Uses the same test as the deduction percentage cell, so the two deduction columns hide
        ' together. When shown, this cell is 5% wide instead of 4%.
        CType(cell, IAttributeAccessor).SetAttribute("style", System.Convert.ToString(IIf(Request("Cmodule") = "NS" Or Request("module") = "NS" Or (Request("Cmodule") = "LR" Or Request("module") = "LR") Or (Request("Cmodule") = "RD" Or Request("module") = "RD"), "Display:none", "width: 5%;text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control293() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtCoPaymentPerc"
        ctrl.Value = "0.00"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "input_allocate4 InsFoottxt")
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return decimalnumbersOnly(this, event);")
        ' A limit of 13 characters and a 79% width set this box apart from the other percentage
        ' boxes, which use 80%.
        ctrl.MaxLength = 13
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 79%; text-align: right;")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(ctrl, IAttributeAccessor).SetAttribute("onfocus", "this.select()")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control294() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidFootCoPaymentPerc"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control295() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidCoPaymentPerc"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control292() As HtmlTableCell
        ' This cell has no ID, unlike the others, so it cannot be located by ID within the row;
        ' only its inputs can.
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                "))
        Dim coPaymentPerc As HtmlInputText = __BuildControl__control293()
        parser.AddParsedSubObject(coPaymentPerc)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        Dim footCoPaymentPerc As HtmlInputHidden = __BuildControl__control294()
        parser.AddParsedSubObject(footCoPaymentPerc)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        Dim coPaymentPercHidden As HtmlInputHidden = __BuildControl__control295()
        parser.AddParsedSubObject(coPaymentPercHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                            "))
        AddHandler cell.DataBinding, AddressOf Me.__DataBinding__control292
        Return cell
    End Function

    Public Sub __DataBinding__control292(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim cell As HtmlTableCell = CType(sender, HtmlTableCell)
        Dim container As RepeaterItem = CType(cell.BindingContainer, RepeaterItem)
        ' Applies the same NS, LR and RD rule as the deduction cells, independent of
        ' hfshw_Discount. The co-payment percentage column therefore hides for exactly the module
        ' codes that hide the deduction columns.
        CType(cell, IAttributeAccessor).SetAttribute("style", System.Convert.ToString(IIf(Request("Cmodule") = "NS" Or Request("module") = "NS" Or (Request("Cmodule") = "LR" Or Request("module") = "LR") Or (Request("Cmodule") = "RD" Or Request("module") = "RD"), "Display:none", "width: 4%;text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control297() As HtmlInputText
        ' Same settings as the deduction amount box: a 0.00 start, the keypress filter, a
        ' 17-character limit, 85% width and the classes txtDecimal and InsFoottxt.
        Dim ctrl As New HtmlInputText()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtCopaymentAmount"
        ctrl.Value = "0.00"
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return decimalnumbersOnly(this, event);")
        ctrl.MaxLength = 17
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 85%; text-align: right;")
        CType(ctrl, IAttributeAccessor).SetAttribute("onfocus", "this.select()")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "txtDecimal InsFoottxt")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control298() As HtmlInputHidden
        ' Hidden companion of the co-payment amount box, with no initial value, following the
        ' hidFoot pattern of the other cells.
        Dim ctrl As New HtmlInputHidden()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidFootCopaymentAmount"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control299() As HtmlInputHidden
        ' The second hidden companion, matching the pair of hidden inputs that every amount cell
        ' above carries.
        Dim ctrl As New HtmlInputHidden()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidCopaymentAmount"
        Return ctrl
    End Function

End Class
End Namespace
