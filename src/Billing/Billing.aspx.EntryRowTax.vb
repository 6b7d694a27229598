Namespace ASP
Partial Public Class billing_billing_aspx
    Inherits Global.BL_Billing

    ''' <summary>
    ''' Builds the "ftdcopamt" cell for one repeater row. It creates the td and wires its
    ''' data-binding handler. It then appends, in this order, a whitespace literal, a text input,
    ''' two hidden inputs and a closing literal, so the rendered markup keeps that sequence. The
    ''' cell is returned detached, and the caller adds it to the row. The DebuggerNonUserCode
    ''' attribute makes the debugger step over this method when Just My Code is on.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control296() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' Passing "td" gives a data cell. The same class renders a header cell if given "th".
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        ' RepeaterItem is a naming container, so the same ID can repeat in every row. Each copy
        ' gets a client ID prefixed by its row, and server code reaches one row's copy with
        ' FindControl on that item.
        __ctrl.ID = "ftdcopamt"

        ' The handler runs only when DataBind reaches this cell. This builder sets no style, so
        ' until binding the cell renders with no style attribute at all.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control296
        ' On a Control, AddParsedSubObject appends the object to the Controls collection. Each
        ' call below therefore adds the next child in render order, and reordering the calls
        ' reorders the HTML.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        ' The literal keeps the markup's line breaks and indentation in the output. Between inline
        ' inputs, such whitespace can show as a small gap in the browser.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                "))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlInputText
        ' Each row calls the builder again, so every row gets its own fresh text input rather than
        ' sharing one instance.
        __ctrl1 = Me.__BuildControl__control297()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' The hidden inputs are added after the text box, so they follow it in the cell's markup.
        __ctrl2 = Me.__BuildControl__control298()
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl3 = Me.__BuildControl__control299()
        __parser.AddParsedSubObject(__ctrl3)

        ' The trailing literal closes the cell's content with the same whitespace layout as the
        ' surrounding markup.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                            "))
        Return __ctrl

    End Function

    ''' <summary>
    ''' Data-binding handler for ftdcopamt that picks the cell's whole style attribute from the
    ''' request. Request(name) searches the query string, form, cookies and server variables in
    ''' turn, and returns Nothing when the key is absent. In VB, comparing Nothing with "NS" is
    ''' False, so a missing key just fails that test without an error.
    ''' </summary>
    Public Sub __DataBinding__control296(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlTableCell

        ' sender is whichever row's cell raised DataBinding, so this one handler serves every row.
        target = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)
        ' The cast needs the cell to sit inside a Repeater item. Any other binding-container type
        ' throws InvalidCastException here.
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' If Cmodule or module equals NS, LR or RD, the style becomes Display:none; otherwise it
        ' is width 5% with right alignment. Example: ?module=LR hides the cell even when Cmodule
        ' is absent, while Cmodule=XX with no module gives the visible style. A cell hidden this
        ' way is still rendered, so its inputs still post back. The assignment replaces the entire
        ' style attribute.
        target.Attributes("style") = System.Convert.ToString(IIf(Request("Cmodule") = "NS" Or Request("module") = "NS" Or Request("Cmodule") = "LR" Or Request("module") = "LR" Or Request("Cmodule") = "RD" Or Request("module") = "RD", "Display:none", "width: 5%;text-align: right;"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControlTxtTax control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control301() As Global.System.Web.UI.HtmlControls.HtmlInputText

        ' Builds the per-row txtTax box. It shares the Taxtxt class with txtTaxAmt and txtCessAmt,
        ' so any class-based style or selector on Taxtxt reaches all three. autocomplete off stops
        ' the browser from offering earlier entries.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl.Attributes("type") = "text"
        __ctrl.ID = "txtTax"
        __ctrl.Value = ""
        __ctrl.Attributes("class") = "input_allocate4 Taxtxt"
        __ctrl.Attributes("style") = "width: 83%;"
        __ctrl.Attributes("autocomplete") = "off"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlhidFootTax control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control302() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' The hidden field starts with an empty value. On postback, HtmlInputHidden picks up
        ' whatever the browser sent under this row's prefixed name, so values set by client script
        ' arrive back on the server per row.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootTax"
        __ctrl.Value = ""
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlhidFootTaxCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control303() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Same pattern as hidFootTax: an empty per-row hidden field whose value is carried only by
        ' what the browser posts back.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootTaxCode"
        __ctrl.Value = ""
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlhidFootSalesperc control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control304() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Another empty per-row hidden field in the Td3 group. Its ID must stay unique within the
        ' row, because the naming container only separates rows, not controls inside one row.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootSalesperc"
        __ctrl.Value = ""
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlhidFootSgstper control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control305() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Empty per-row hidden field, added to Td3 after hidFootSalesperc.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootSgstper"
        __ctrl.Value = ""
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlhidFootCessPer control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control306() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Last hidden field of the Td3 group, starting empty like the others.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootCessPer"
        __ctrl.Value = ""
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the Td3 cell, 6% wide, grouping txtTax with five hidden fields: hidFootTax,
    ''' hidFootTaxCode, hidFootSalesperc, hidFootSgstper and hidFootCessPer. Unlike ftdcopamt, its
    ''' width is fixed here, and its data-binding handler controls Visible rather than the style.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control300() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.ID = "Td3"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control300
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        ' This style survives binding, because the Td3 handler only toggles Visible and never
        ' touches the style attribute.
        __ctrl.Attributes("style") = "width: 6%;"

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlInputText
        ' Children are added in the order txtTax, then the five hidden fields, which is the order
        ' they appear in the rendered cell.
        __ctrl1 = Me.__BuildControl__control301()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl2 = Me.__BuildControl__control302()
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl3 = Me.__BuildControl__control303()
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl4 = Me.__BuildControl__control304()
        __parser.AddParsedSubObject(__ctrl4)

        ' This literal carries two line breaks where the others carry one. Only the output
        ' whitespace differs.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                " & vbCrLf & "                                                "))

        Dim __ctrl5 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl5 = Me.__BuildControl__control305()
        __parser.AddParsedSubObject(__ctrl5)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl6 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl6 = Me.__BuildControl__control306()
        __parser.AddParsedSubObject(__ctrl6)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        Return __ctrl

    End Function

    ''' <summary>
    ''' Hides Td3 when hidMhcGst.Value is exactly "N"; any other value, including an empty one,
    ''' keeps it shown. Example: "N" gives Visible False, while "Y" or "" gives True.
    ''' </summary>
    Public Sub __DataBinding__control300(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlTableCell

        target = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Visible False stops the cell and all its children from rendering. Unlike Display:none,
        ' the browser then never receives txtTax or its hidden fields, and none of them post back
        ' for that row. hidMhcGst must hold its value before DataBind runs, because rows already
        ' bound keep their state until bound again. IIf returns Object, which is converted to
        ' Boolean on assignment.
        target.Visible = IIf(hidMhcGst.Value = "N", False, True)
    End Sub

    '''<summary>
    '''__BuildControltxtTaxAmt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control308() As Global.System.Web.UI.HtmlControls.HtmlInputText

        ' Builds the per-row txtTaxAmt box, starting at "0.00" and right-aligned for numbers.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl.Attributes("type") = "text"
        __ctrl.ID = "txtTaxAmt"
        __ctrl.Value = "0.00"
        ' The keypress handler returns the result of the client-side decimalnumbersOnly call. A
        ' false return from a keypress handler cancels that key in the browser.
        __ctrl.Attributes("onkeypress") = "return decimalnumbersOnly(this, event);"
        ' MaxLength renders as maxlength, which only the browser enforces. For example,
        ' "99999999999999.99" is exactly 17 characters, so server code should not rely on this
        ' limit.
        __ctrl.MaxLength = 17
        __ctrl.Attributes("class") = "input_allocate4 txtDecimal Taxtxt"
        ' An empty readonly attribute still makes the box read-only in the browser. Unlike
        ' disabled, a read-only input still posts its value back.
        __ctrl.Attributes("readonly") = ""
        __ctrl.Attributes("style") = "width: 83%; text-align: right;"
        __ctrl.Attributes("autocomplete") = "off"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlhidTaxAmt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control309() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' No Value is set, so no value attribute renders until server code assigns one or a
        ' postback supplies it.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidtaxamt"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlhidFootTaxCh control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control310() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' First of several per-row hidden fields in the Td4 group, created empty with no initial
        ' value.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootTaxCh"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlhidFootTaxCr control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control311() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Forms a pair with hidFootTaxCh; both are plain hidden fields added to Td4 one after the
        ' other.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootTaxCr"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlhidFootTaxSgstCh control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control312() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Hidden field placed in Td4 after the hidFootTaxCh and hidFootTaxCr pair.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootTaxSgstCh"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlhidFootTaxSgstCr control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control313() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Pairs with hidFootTaxSgstCh, following it directly in the Td4 markup.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootTaxSgstCr"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlhidFootTaxCgstCh control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control314() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Hidden field added to Td4 after the Sgst pair.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootTaxCgstCh"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlhidFootTaxCgstCr control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control315() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Last hidden field of the Td4 group, directly after hidFootTaxCgstCh.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootTaxCgstCr"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the Td4 cell, 4% wide, holding txtTaxAmt followed by seven hidden fields in this
    ''' order: hidtaxamt, hidFootTaxCh, hidFootTaxCr, hidFootTaxSgstCh, hidFootTaxSgstCr,
    ''' hidFootTaxCgstCh and hidFootTaxCgstCr.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control307() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.ID = "Td4"

        ' The handler attached here applies the same hidMhcGst rule as Td3.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control307
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __ctrl.Attributes("style") = "width: 4%;"

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlInputText
        __ctrl1 = Me.__BuildControl__control308()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl2 = Me.__BuildControl__control309()
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl3 = Me.__BuildControl__control310()
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl4 = Me.__BuildControl__control311()
        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl5 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl5 = Me.__BuildControl__control312()
        __parser.AddParsedSubObject(__ctrl5)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl6 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl6 = Me.__BuildControl__control313()
        __parser.AddParsedSubObject(__ctrl6)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl7 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl7 = Me.__BuildControl__control314()
        __parser.AddParsedSubObject(__ctrl7)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl8 = Me.__BuildControl__control315()
        __parser.AddParsedSubObject(__ctrl8)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        Return __ctrl

    End Function

    ''' <summary>
    ''' Same rule as the Td3 handler. Td3, Td4 and Td5 all read hidMhcGst with the identical "N"
    ''' test, so within a row bound at one time they appear or disappear together.
    ''' </summary>
    Public Sub __DataBinding__control307(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlTableCell

        target = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' When this sets Visible to False, txtTaxAmt and its seven hidden fields are not rendered
        ' and post nothing back for that row.
        target.Visible = IIf(hidMhcGst.Value = "N", False, True)
    End Sub

    '''<summary>
    '''__BuildControltxtCessAmt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control317() As Global.System.Web.UI.HtmlControls.HtmlInputText

        ' Builds the per-row txtCessAmt box. It matches txtTaxAmt (starts at "0.00", read-only,
        ' decimal key filter, 17-character limit), except its width is 80%.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl.Attributes("type") = "text"
        __ctrl.ID = "txtCessAmt"
        __ctrl.Value = "0.00"
        ' The keypress filter applies to this box as it does to txtTaxAmt.
        __ctrl.Attributes("onkeypress") = "return decimalnumbersOnly(this, event);"
        __ctrl.MaxLength = 17
        __ctrl.Attributes("class") = "input_allocate4 txtDecimal Taxtxt"
        ' As with txtTaxAmt, read-only rather than disabled, so the value is still included in the
        ' posted form.
        __ctrl.Attributes("readonly") = ""
        __ctrl.Attributes("style") = "width: 80%; text-align: right;"
        __ctrl.Attributes("autocomplete") = "off"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlhidFootCessAmt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control318() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Empty per-row hidden field, the first of three in the Td5 group.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootCessAmt"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlhidFootCessCh control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control319() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Hidden field following hidFootCessAmt inside Td5.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootCessCh"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlhidFootCessCr control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control320() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Pairs with hidFootCessCh as the last field of the Td5 group.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootCessCr"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the Td5 cell, 4% wide, holding txtCessAmt and the hidden fields hidFootCessAmt,
    ''' hidFootCessCh and hidFootCessCr, with the same visibility handling as Td3 and Td4.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control316() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.ID = "Td5"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control316
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __ctrl.Attributes("style") = "width: 4%;"

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlInputText
        __ctrl1 = Me.__BuildControl__control317()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl2 = Me.__BuildControl__control318()
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl3 = Me.__BuildControl__control319()
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl4 = Me.__BuildControl__control320()
        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        Return __ctrl

    End Function

    ''' <summary>
    ''' Hides Td5 when hidMhcGst.Value is "N", using the same test as Td3 and Td4.
    ''' </summary>
    Public Sub __DataBinding__control316(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlTableCell

        target = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' As in the other two handlers, Visible False removes the whole cell from the output
        ' rather than hiding it with CSS.
        target.Visible = IIf(hidMhcGst.Value = "N", False, True)
    End Sub

    '''<summary>
    '''__BuildControlchkInsured control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control322() As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        ' Builds chkInsured as a native HTML checkbox. No checked state is set, so it starts
        ' unchecked. On postback, its Checked property reflects whether the browser included the
        ' box in the form, which it does only when the box is ticked.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        __ctrl.Attributes("type") = "checkbox"
        __ctrl.ID = "chkInsured"
        ' The class matches the ID, so client code can target every row's checkbox by class even
        ' though the client IDs carry row prefixes.
        __ctrl.Attributes("class") = "chkInsured"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlhidFootInsured control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control323() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Empty per-row hidden field placed beside chkInsured.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootInsured"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlhidInsured control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control324() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Second hidden field next to chkInsured. Its ID differs from hidFootInsured only by the
        ' Foot part, so the two are easy to swap by mistake.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidInsured"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds a centered cell, 4% wide, holding chkInsured and two hidden fields. It has no ID and
    ''' no data-binding handler, so it renders in every row regardless of the request or hidMhcGst.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control321() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        ' The style is fixed here and nothing changes it later, because no binding handler is
        ' attached to this cell.
        __ctrl.Attributes("style") = "text-align: center; width: 4%;"

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
        __ctrl1 = Me.__BuildControl__control322()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl2 = Me.__BuildControl__control323()
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl3 = Me.__BuildControl__control324()
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlchkpk control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control326() As Global.System.Web.UI.WebControls.CheckBox

        ' Builds chkpk as a server-side CheckBox.
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox

        ' ApplyStyleSheetSkin applies the page's style-sheet-theme skin first, so the properties
        ' set below override any skin values. Moving this call below them would let the skin win
        ' instead.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "chkpk"
        ' chkpk is both disabled and invisible. With Visible False, it produces no HTML at all, so
        ' client script cannot find it, although server code can still read and set its
        ' properties.
        __ctrl.Enabled = False
        __ctrl.Visible = False
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlhidFootpk control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control327() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Empty per-row hidden field in the chkpk cell. Unlike chkpk itself, it is rendered and
        ' reaches the browser.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootpk"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlhidpk control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control328() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Second rendered hidden field of the chkpk cell.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidpk"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds a centered cell, 2% wide, with no ID and no binding handler. Because chkpk is
    ''' invisible, the only content the browser receives is whitespace plus hidFootpk and hidpk.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control325() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __ctrl.Attributes("style") = "text-align: center; width: 2%;"

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.CheckBox
        ' chkpk is still added to the cell's Controls, so FindControl on the row can return it
        ' even though it never renders.
        __ctrl1 = Me.__BuildControl__control326()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl2 = Me.__BuildControl__control327()
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl3 = Me.__BuildControl__control328()
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtDiscAuthority control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control330() As Global.System.Web.UI.HtmlControls.HtmlInputText

        ' Builds txtDiscAuthority as a free-text box, 85% wide. It has no keypress filter and no
        ' read-only flag, so any text typed is accepted and posted.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl.Attributes("type") = "text"
        __ctrl.ID = "txtDiscAuthority"
        __ctrl.Value = ""
        __ctrl.Attributes("class") = "input_allocate4"
        __ctrl.Attributes("style") = "width: 85%;"
        __ctrl.Attributes("autocomplete") = "off"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlhidtxtFootDiscAuthority control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control331() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Empty per-row hidden field, first of four in the ftdsuthority cell.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidtxtFootDiscAuthority"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlhidFootDiscAuthority control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control332() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Hidden field following hidtxtFootDiscAuthority in the same cell.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootDiscAuthority"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlhidDiscAuthorityCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control333() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Hidden field placed between the two authority fields that carry the Foot prefix.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidDiscAuthorityCode"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlhidFootDiscAuthorityCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control334() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Last hidden field of the ftdsuthority group.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootDiscAuthorityCode"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the "ftdsuthority" cell holding txtDiscAuthority and four hidden fields. No width or
    ''' style is set here, so its layout depends on the attached data-binding handler and the page's
    ''' styles.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control329() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.ID = "ftdsuthority"

        ' The handler runs for each row's copy of this cell when DataBind reaches it, just like
        ' the handlers wired for the other named cells.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control329
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlInputText
        __ctrl1 = Me.__BuildControl__control330()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl2 = Me.__BuildControl__control331()
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl3 = Me.__BuildControl__control332()
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl4 = Me.__BuildControl__control333()
        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl5 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl5 = Me.__BuildControl__control334()
        __parser.AddParsedSubObject(__ctrl5)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        ' The cell returns with all five inputs already added, and the caller places it in the row
        ' after the preceding cells.
        Return __ctrl

    End Function

End Class
End Namespace
