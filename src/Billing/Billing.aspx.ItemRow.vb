' Builds and binds part of a billing item table inside a Repeater: header cells whose inline
' styles are picked per request, and per-row cells showing a serial number, a shortened category,
' procedure text and hidden inputs. Each build function creates one control, attaches its static
' markup and children through IParserAccessor, and subscribes a handler to DataBinding. That
' handler runs when binding reaches the control; it casts sender, finds the RepeaterItem through
' BindingContainer and writes the computed strings. Header styles read the request values module
' and Cmodule and the hidden fields hfshw_Discount, hidMhcGst and hdbmcslno at bind time, so those
' must be set before DataBind. Row values come from named columns of Container.DataItem.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.Security

Namespace ASP
Partial Class billing_billing_aspx
    Inherits BL_Billing

    ''' <summary>
    ''' Fills the eleven data-bound slots of a header literal, in slot order, with either a hiding
    ''' style or a width and alignment style. Slots 0, 1, 9 and 10 use the discount rule, slots 2 to
    ''' 5 use the module rule alone, and slots 6 to 8 follow hidMhcGst.
    ''' </summary>
    Public Sub __DataBind__control103(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' VB's And binds tighter than Or, so this reads as (discount flag "N" And module NS) Or
        ' module LR Or module RD. Example: module=LR hides the column whatever hfshw_Discount
        ' holds, while module=NS hides it only when the flag is "N". Either Cmodule or module may
        ' carry the code, and Or evaluates every Request lookup without short-circuiting.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(hfshw_Discount.Value = "N" And ((Request("Cmodule") = "NS") Or (Request("module") = "NS")) Or ((Request("Cmodule") = "LR") Or (Request("module") = "LR")) Or ((Request("Cmodule") = "RD") Or (Request("module") = "RD")), "Display:none", "width: 4%; text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(IIf(hfshw_Discount.Value = "N" And ((Request("Cmodule") = "NS") Or (Request("module") = "NS")) Or ((Request("Cmodule") = "LR") Or (Request("module") = "LR")) Or ((Request("Cmodule") = "RD") Or (Request("module") = "RD")), "Display:none", "width: 5%; text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
        ' Unlike slots 0 and 1, slots 2 to 5 ignore the discount flag, so any of NS, LR or RD in
        ' Cmodule or module hides them.
        target.SetDataBoundString(2, System.Convert.ToString(IIf((Request("Cmodule") = "NS") Or (Request("module") = "NS") Or ((Request("Cmodule") = "LR") Or (Request("module") = "LR")) Or ((Request("Cmodule") = "RD") Or (Request("module") = "RD")), "Display:none", "width: 4%; text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(3, System.Convert.ToString(IIf((Request("Cmodule") = "NS") Or (Request("module") = "NS") Or ((Request("Cmodule") = "LR") Or (Request("module") = "LR")) Or ((Request("Cmodule") = "RD") Or (Request("module") = "RD")), "Display:none", "width: 5%; text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(4, System.Convert.ToString(IIf((Request("Cmodule") = "NS") Or (Request("module") = "NS") Or ((Request("Cmodule") = "LR") Or (Request("module") = "LR")) Or ((Request("Cmodule") = "RD") Or (Request("module") = "RD")), "Display:none", "width: 4%; text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(5, System.Convert.ToString(IIf((Request("Cmodule") = "NS") Or (Request("module") = "NS") Or ((Request("Cmodule") = "LR") Or (Request("module") = "LR")) Or ((Request("Cmodule") = "RD") Or (Request("module") = "RD")), "Display:none", "width: 5%; text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
        ' Slots 6 to 8 depend only on hidMhcGst. An exact "N" hides them, and any other value,
        ' including a differently cased "n", shows them.
        target.SetDataBoundString(6, System.Convert.ToString(IIf(hidMhcGst.Value = "N", "display:none;", "width: 6%; text-align: left;"), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(7, System.Convert.ToString(IIf(hidMhcGst.Value = "N", "display:none;", "width: 4%; text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(8, System.Convert.ToString(IIf(hidMhcGst.Value = "N", "display:none;", "width: 4%; text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
        ' Same precedence as slot 0: LR or RD hides the column outright, and NS hides it only
        ' alongside a discount flag of "N".
        target.SetDataBoundString(9, System.Convert.ToString(IIf(hfshw_Discount.Value = "N" And ((Request("Cmodule") = "NS") Or (Request("module") = "NS")) Or ((Request("Cmodule") = "LR") Or (Request("module") = "LR")) Or ((Request("Cmodule") = "RD") Or (Request("module") = "RD")), "Display:none", "width: 5%; text-align: left;"), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(10, System.Convert.ToString(IIf(hfshw_Discount.Value = "N" And ((Request("Cmodule") = "NS") Or (Request("module") = "NS")) Or ((Request("Cmodule") = "LR") Or (Request("module") = "LR")) Or ((Request("Cmodule") = "RD") Or (Request("module") = "RD")), "Display:none", "width: 5%; text-align: left;"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control105() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        ' Two static strings and one data-bound slot render as static 0, bound 0, static 1, so the
        ' bound text lands inside the span's style="..." attribute.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.SetStaticString(0, vbCrLf & "                                                        <span style=""")

        __ctrl.SetStaticString(1, """>" & vbCrLf & "                                                            Pickup by </span>" & vbCrLf & "                                                    ")

        ' The style is computed only when DataBinding fires. A page that never binds this
        ' container renders an empty style, which leaves the label visible.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control105

        Return __ctrl

    End Function

    Public Sub __DataBind__control105(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The "Pickup by" label is visible only for module NS; every other module, including none,
        ' gets Display:none.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(Request("Cmodule") = "NS" Or Request("module") = "NS", "", "Display:none"), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control104() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ' Passing "th" makes the cell render as a header cell rather than a td.
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("th")

        ' Sets the page as this cell's template owner.
        __ctrl.TemplateControl = Me

        ' A fixed ID lets code in the page find the cell by name within each container.
        __ctrl.ID = "tdPickupBy"

        Dim c0 As System.Web.UI.DataBoundLiteralControl

        c0 = Me.__BuildControl__control105

        Dim parser As System.Web.UI.IParserAccessor

        parser = __ctrl

        ' Adds the label literal as the cell's only child, so it renders between the cell's
        ' opening and closing tags.
        parser.AddParsedSubObject(c0)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control104

        Return __ctrl

    End Function

    Public Sub __DataBinding__control104(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlTableCell
        target = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Applies the same NS test as the label inside it and writes the result as the cell's
        ' style. In the hidden case it adds text-align: left, and NS leaves the style empty.
        CType(target, System.Web.UI.IAttributeAccessor).SetAttribute("style", System.Convert.ToString(IIf(Request("Cmodule") = "NS" Or Request("module") = "NS", "", "Display:none;text-align: left;"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control107() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        ' Same layout as the Pickup by label: static text, one style slot, static text.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.SetStaticString(0, vbCrLf & vbCrLf & "                                                        <span style=""")

        __ctrl.SetStaticString(1, """>" & vbCrLf & "                                                            Pickup Date</span>" & vbCrLf & "                                                    ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control107

        Return __ctrl

    End Function

    Public Sub __DataBind__control107(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Uses the same NS-only visibility rule as the Pickup by label, so the two pickup columns
        ' always appear or disappear together.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(Request("Cmodule") = "NS" Or Request("module") = "NS", "", "Display:none"), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control106() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("th")

        __ctrl.TemplateControl = Me

        __ctrl.ID = "tdPickupDate"

        Dim c0 As System.Web.UI.DataBoundLiteralControl

        c0 = Me.__BuildControl__control107

        Dim parser As System.Web.UI.IParserAccessor

        parser = __ctrl

        parser.AddParsedSubObject(c0)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control106

        Return __ctrl

    End Function

    ''' <summary>
    ''' The Pickup Date cell uses the NS test too, but its hidden style has no text-align part.
    ''' </summary>
    Public Sub __DataBinding__control106(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlTableCell
        target = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        CType(target, System.Web.UI.IAttributeAccessor).SetAttribute("style", System.Convert.ToString(IIf(Request("Cmodule") = "NS" Or Request("module") = "NS", "", "Display:none;"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control108() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        ' This literal carries the rest of the header row: App. Code, spacer cells, the maximize
        ' image and the opening of the refund header, which it closes along with the row and
        ' thead.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.TemplateControl = Me

        ' The text ends with style=' (single quote), so the bound slot fills the refund header's
        ' style and static string 1 supplies the closing quote.
        __ctrl.SetStaticString(0, vbCrLf & "                                                    <th style=""width: 5%; text-align: left;"">" & vbCrLf & "                                                        App. Code" & vbCrLf & "                                                    </th>" & vbCrLf & "                                                    <th style=""width: 1%;""></th>" & vbCrLf & "                                                    <th style=""width: 1%;""><img src=""../img/Maximize16.png"" alt=""""" & _
                          " id=""imgMaximize"" title=""Maximize [Alt+X]"" style=""margin-left: 3px;cursor:pointer;"" /></th>" & vbCrLf & "                                                    <th style=""width: 1%;""></th>                                                    " & vbCrLf & "                                                    <th class=""RefundDetails""  style='")

        __ctrl.SetStaticString(1, "'><b>Refund</b></th>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </thead>" & vbCrLf & "                                    ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control108

        Return __ctrl

    End Function

    Public Sub __DataBind__control108(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The refund column shows at width 2% only when hdbmcslno is non-empty and the request has
        ' ShowRefund=Y. If either fails, the column is hidden; And evaluates both sides every
        ' time.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(hdbmcslno.Value <> "" And Request("ShowRefund") = "Y", "width:2%;", "display:none;"), System.Globalization.CultureInfo.CurrentCulture))


    End Sub

    ''' <summary>
    ''' Fills the given container with the header pieces. Children render in the order they are
    ''' added here, so reordering these calls reorders the header markup.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control101(ByVal __ctrl As System.Web.UI.Control)

        Dim parser As System.Web.UI.IParserAccessor

        parser = __ctrl

        ' Emits a fixed block of markup held in the page's resource data, ahead of the data-bound
        ' header cells.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3197, 610, True))
        parser.AddParsedSubObject(Me.__BuildControl__control102)
        parser.AddParsedSubObject(Me.__BuildControl__control103)
        parser.AddParsedSubObject(Me.__BuildControl__control104)
        ' Plain whitespace between the two pickup cells; it has no binding.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        parser.AddParsedSubObject(Me.__BuildControl__control106)
        ' The App. Code, spacer, maximize and refund markup comes last and closes the header row,
        ' so it must stay after the pickup cells.
        parser.AddParsedSubObject(Me.__BuildControl__control108)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control113() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        ' Binds the row's Slno value between two whitespace-only static strings.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.SetStaticString(0, vbCrLf & "                                                ")

        __ctrl.SetStaticString(1, vbCrLf & "                                            ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control113

        Return __ctrl

    End Function

    Public Sub __DataBind__control113(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' DataItem is indexed by column name at run time. A missing Slno column fails only when
        ' the row binds, not when the page is built.
        target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("Slno"), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control112() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ' Serial-number cell for each row; its width is fixed here and only its child literal
        ' binds data.
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.ID = "tdslno"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 2%;")

        Dim c0 As System.Web.UI.DataBoundLiteralControl

        c0 = Me.__BuildControl__control113

        Dim parser As System.Web.UI.IParserAccessor

        parser = __ctrl

        parser.AddParsedSubObject(c0)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control115() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        ' Wraps the bound category in a 10px inline-block span.
        __ctrl.SetStaticString(0, vbCrLf & "                                                <span style=""display:inline-block;width:10px"">" & vbCrLf & "                                                ")

        __ctrl.SetStaticString(1, vbCrLf & "                                                </span>" & vbCrLf & "                                                ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control115

        Return __ctrl

    End Function

    Public Sub __DataBind__control115(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Categories longer than five characters are cut to five plus "....". For example,
        ' "Consultation" (12 characters) becomes "Consu....", and "Lab" is shown whole. IIf
        ' evaluates both branches, so Left runs for every row, and Left returns short strings
        ' unchanged. The full text is exposed through the cell's title, set in the handler for the
        ' category cell.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(Container.DataItem("Category").ToString.Length > 5, Left(Container.DataItem("Category"), 5) + "....", Container.DataItem("Category")), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control116() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        ' The type attribute is written explicitly as hidden on the input.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")

        ' Each repeater row gets its own hidPccType input; the row container keeps the per-row
        ' instances apart.
        __ctrl.ID = "hidPccType"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control116

        Return __ctrl

    End Function

    Public Sub __DataBinding__control116(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Stores the row's pcc_type column in the hidden input's value using the current culture,
        ' so it renders with the row without being shown.
        target.Value = System.Convert.ToString(Container.DataItem("pcc_type"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control117() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")

        __ctrl.ID = "hidProcdreCode"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control117

        Return __ctrl

    End Function

    Public Sub __DataBinding__control117(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Stores the row's ProcedureCode alongside pcc_type in the same category cell.
        target.Value = System.Convert.ToString(Container.DataItem("ProcedureCode"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control114() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ' The category cell holds the truncated label and both hidden inputs, so one cell carries
        ' the row's category, type and procedure code.
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.ID = "tdcatgry"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 5%; text-align: left;")

        Dim c0 As System.Web.UI.DataBoundLiteralControl

        c0 = Me.__BuildControl__control115

        Dim c1 As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim c2 As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim parser As System.Web.UI.IParserAccessor

        parser = __ctrl

        ' Children are added in render order: label span, pcc_type input, whitespace,
        ' ProcedureCode input, whitespace.
        parser.AddParsedSubObject(c0)

        c1 = Me.__BuildControl__control116

        parser.AddParsedSubObject(c1)

        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))

        c2 = Me.__BuildControl__control117

        parser.AddParsedSubObject(c2)

        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))

        ' Binding the cell itself sets its title; its children bind through their own handlers.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control114

        Return __ctrl

    End Function

    Public Sub __DataBinding__control114(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlTableCell
        target = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The title gets the untruncated Category, so hovering shows what the five-character label
        ' cut off.
        CType(target, System.Web.UI.IAttributeAccessor).SetAttribute("title", System.Convert.ToString(Container.DataItem("Category"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control119() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        ' Procedure text is wrapped in a span with class BillItemDesc, which the page's styles can
        ' target.
        __ctrl.SetStaticString(0, vbCrLf & "                                                <span class=""BillItemDesc"">" & vbCrLf & "                                                ")

        __ctrl.SetStaticString(1, " " & vbCrLf & "                                                </span>                                          " & vbCrLf & "                                            ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control119

        Return __ctrl

    End Function

    Public Sub __DataBind__control119(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Inserts the row's Procedure value in full; unlike Category it is not shortened here.
        target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("Procedure"), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control118() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.ID = "tddesc"

        ' Description cell with a fixed 8% width and 2px left padding.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 8%;padding-left:2px; text-align: left;")

        Dim c0 As System.Web.UI.DataBoundLiteralControl

        c0 = Me.__BuildControl__control119

        Dim parser As System.Web.UI.IParserAccessor

        parser = __ctrl

        parser.AddParsedSubObject(c0)

        ' The description cell also takes part in binding through its own DataBinding handler,
        ' after its child literal is attached.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control118

        Return __ctrl

    End Function

End Class
End Namespace
