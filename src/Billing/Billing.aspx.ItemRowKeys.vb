Namespace ASP
Partial Class billing_billing_aspx
    Inherits BL_Billing

    ''' <summary>
    ''' Builds the hidden inputs and two table cells of one Repeater row, and fills them from that
    ''' row's data when the Repeater is data-bound. Each __BuildControl__ function creates a
    ''' control, gives it a fixed ID and attaches a DataBinding handler. That handler casts the
    ''' sender, reaches the row through BindingContainer, and writes one DataItem column into the
    ''' control as a current-culture string. The cell builders add their children in a fixed order,
    ''' with whitespace literals between them, and their own handlers set the cell's style from
    ''' request values and a page field rather than from row data. Controls are created when the
    ''' item template is instantiated, but values arrive only on DataBind, so a postback without
    ''' rebinding keeps the posted values. This first handler copies the row's Edited column into
    ''' its hidden input.
    ''' </summary>
    Public Sub __DataBinding__control197(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        ' The cast throws if the control is bound outside a RepeaterItem. Header and footer items
        ' are RepeaterItems too, but their DataItem is Nothing, so the lookup on the next line
        ' works only in item and alternating-item templates.
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Convert.ToString turns Nothing and DBNull into an empty string, so a null column binds
        ' as a blank value. Numbers follow the server culture, so 12.5 can post back as "12,5" on
        ' a comma-decimal culture.
        target.Value = System.Convert.ToString(container.DataItem("Edited"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    ''' <summary>
    ''' The debugger steps over this builder. Breakpoints belong in the DataBinding handler, where
    ''' the value is actually read.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control198() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        ' The type is written into the attribute collection as well, so the rendered tag carries
        ' type="hidden" explicitly.
        __ctrl.Attributes("type") = "hidden"

        ' Every row reuses this ID. The RepeaterItem is a naming container, so each row's rendered
        ' name gets its own prefix, and server code must look the input up through that row's
        ' item.
        __ctrl.ID = "hidItemSlno"

        ' Attaching the handler sets no value yet. The value is filled only when the Repeater, or
        ' this row, is data-bound.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control198

        Return __ctrl
    End Function

    Public Sub __DataBinding__control198(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' ItemSlno is read by column name from the row's data item. If the bound source lacks that
        ' column, the lookup fails while the row binds.
        target.Value = System.Convert.ToString(container.DataItem("ItemSlno"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control199() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"

        __ctrl.ID = "hidProMastSlNo"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control199

        Return __ctrl
    End Function

    Public Sub __DataBinding__control199(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' ProMastSlNo is copied as text. Server code reading it back must parse it again from the
        ' posted string.
        target.Value = System.Convert.ToString(container.DataItem("ProMastSlNo"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control200() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"

        __ctrl.ID = "hidReqQty"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control200

        Return __ctrl
    End Function

    Public Sub __DataBinding__control200(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' ReqQty passes through current-culture formatting, so code that parses the posted value
        ' must use the same culture or the decimal separator may not match.
        target.Value = System.Convert.ToString(container.DataItem("ReqQty"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control201() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"

        __ctrl.ID = "hidBMCCNT"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control201

        Return __ctrl
    End Function

    Public Sub __DataBinding__control201(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The column name BMC_CNT differs in spelling from the control ID hidBMCCNT. Renaming
        ' either side means searching by the other name.
        target.Value = System.Convert.ToString(container.DataItem("BMC_CNT"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control202() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"

        __ctrl.ID = "hfCollected"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control202

        Return __ctrl
    End Function

    Public Sub __DataBinding__control202(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' CollectedStatus is stored as plain text. A null status posts back as an empty string,
        ' not as a distinct null.
        target.Value = System.Convert.ToString(container.DataItem("CollectedStatus"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control203() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"

        __ctrl.ID = "hfRejectedStatus"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control203

        Return __ctrl
    End Function

    Public Sub __DataBinding__control203(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' This input is named for rejection, but it reads the PAC_REJECT column. Keep the ID and
        ' the column name paired when either changes.
        target.Value = System.Convert.ToString(container.DataItem("PAC_REJECT"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control204() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"

        __ctrl.ID = "hfProcApprovalreqd"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control204

        Return __ctrl
    End Function

    Public Sub __DataBinding__control204(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' ApprovalReqd reaches the browser only through this hidden value. Nothing in this row's
        ' markup displays it.
        target.Value = System.Convert.ToString(container.DataItem("ApprovalReqd"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control205() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"

        __ctrl.ID = "hidExcludeProc"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control205

        Return __ctrl
    End Function

    Public Sub __DataBinding__control205(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' CreditExcludeProc is bound the same way as the other hidden keys: an empty string for
        ' null, and current-culture text for anything else.
        target.Value = System.Convert.ToString(container.DataItem("CreditExcludeProc"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    ''' <summary>
    ''' Builds the category cell: one text input followed by a long run of hidden inputs, all
    ''' created once per row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control171() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __parser As System.Web.UI.IParserAccessor

        ' The constructor argument makes the cell render as a td element.
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __parser = __ctrl
        ' Every row has a cell with the ID tdcategory. Code that hides or reads it must go through
        ' the row's item, not the page.
        __ctrl.ID = "tdcategory"

        ' Whitespace literals are real child controls. Positional access to this cell's Controls
        ' collection has to count them: the first text input is at index 1, not 0.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputText
        ' The order of the calls below is the order of the markup and of the Controls indexes.
        ' Moving a builder call shifts both the rendering and any index-based lookup.
        __ctrl1 = Me.__BuildControl__control172
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                " & vbCrLf & "                                                "))

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl2 = Me.__BuildControl__control173
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl3 = Me.__BuildControl__control174
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl4 = Me.__BuildControl__control175
        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl5 = Me.__BuildControl__control176
        __parser.AddParsedSubObject(__ctrl5)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl6 = Me.__BuildControl__control177
        __parser.AddParsedSubObject(__ctrl6)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl7 = Me.__BuildControl__control178
        __parser.AddParsedSubObject(__ctrl7)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl8 = Me.__BuildControl__control179
        __parser.AddParsedSubObject(__ctrl8)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl9 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl9 = Me.__BuildControl__control180
        __parser.AddParsedSubObject(__ctrl9)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl10 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl10 = Me.__BuildControl__control181
        __parser.AddParsedSubObject(__ctrl10)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl11 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl11 = Me.__BuildControl__control182
        __parser.AddParsedSubObject(__ctrl11)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl12 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl12 = Me.__BuildControl__control183
        __parser.AddParsedSubObject(__ctrl12)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl13 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl13 = Me.__BuildControl__control184
        __parser.AddParsedSubObject(__ctrl13)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl14 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl14 = Me.__BuildControl__control185
        __parser.AddParsedSubObject(__ctrl14)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl15 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl15 = Me.__BuildControl__control186
        __parser.AddParsedSubObject(__ctrl15)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl16 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl16 = Me.__BuildControl__control187
        __parser.AddParsedSubObject(__ctrl16)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl17 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl17 = Me.__BuildControl__control188
        __parser.AddParsedSubObject(__ctrl17)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl18 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl18 = Me.__BuildControl__control189
        __parser.AddParsedSubObject(__ctrl18)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl19 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl19 = Me.__BuildControl__control190
        __parser.AddParsedSubObject(__ctrl19)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl20 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl20 = Me.__BuildControl__control191
        __parser.AddParsedSubObject(__ctrl20)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl21 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl21 = Me.__BuildControl__control192
        __parser.AddParsedSubObject(__ctrl21)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl22 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl22 = Me.__BuildControl__control193
        __parser.AddParsedSubObject(__ctrl22)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl23 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl23 = Me.__BuildControl__control194
        __parser.AddParsedSubObject(__ctrl23)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl24 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl24 = Me.__BuildControl__control195
        __parser.AddParsedSubObject(__ctrl24)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl25 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl25 = Me.__BuildControl__control196
        __parser.AddParsedSubObject(__ctrl25)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl26 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl26 = Me.__BuildControl__control197
        __parser.AddParsedSubObject(__ctrl26)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl27 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl27 = Me.__BuildControl__control198

        __parser.AddParsedSubObject(__ctrl27)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl28 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl28 = Me.__BuildControl__control199
        __parser.AddParsedSubObject(__ctrl28)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl29 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl29 = Me.__BuildControl__control200
        __parser.AddParsedSubObject(__ctrl29)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl30 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl30 = Me.__BuildControl__control201
        __parser.AddParsedSubObject(__ctrl30)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl31 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl31 = Me.__BuildControl__control202
        __parser.AddParsedSubObject(__ctrl31)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl32 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl32 = Me.__BuildControl__control203
        __parser.AddParsedSubObject(__ctrl32)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl33 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl33 = Me.__BuildControl__control204
        __parser.AddParsedSubObject(__ctrl33)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl34 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl34 = Me.__BuildControl__control205
        __parser.AddParsedSubObject(__ctrl34)

        ' The trailing literal closes the cell's formatting. After this call the cell holds the
        ' text input, the hidden inputs, and one literal before each of them plus one at the end.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                            "))
        ' The cell's handler is attached after its children are added. On DataBind the cell raises
        ' its own DataBinding before binding its children, so its style is set first.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control171
        Return __ctrl

    End Function

    ''' <summary>
    ''' Sets the category cell's visibility and tooltip each time the row is bound.
    ''' </summary>
    Public Sub __DataBinding__control171(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlTableCell
        target = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)

        ' The row is fetched only for the tooltip below. The style decision does not depend on the
        ' row, so every row gets the same style on a given request.
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' In VB And binds tighter than Or, so this reads (hfshw_Discount is "N" and module is NS)
        ' or module is LR or module is RD. Example: Cmodule=NS with hfshw_Discount "Y" gives
        ' "width: 5%; text-align: left;", but Cmodule=LR hides the cell whatever the flag says.
        ' And and Or do not short-circuit, so every Request lookup runs. A missing request key
        ' compares equal to "", so the cell shows.
        target.Attributes("style") = System.Convert.ToString(IIf(hfshw_Discount.Value = "N" And (Request("Cmodule") = "NS" Or Request("module") = "NS") Or (Request("Cmodule") = "LR" Or Request("module") = "LR") Or (Request("Cmodule") = "RD" Or Request("module") = "RD"), "Display:none", "width: 5%; text-align: left;"), System.Globalization.CultureInfo.CurrentCulture)


        ' The tooltip holds the row's DiscountCategory. A null category renders an empty title
        ' attribute.
        target.Attributes("title") = System.Convert.ToString(container.DataItem("DiscountCategory"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub
    ''' <summary>
    ''' Builds the literal that opens the pick-up span and writes the PickUpBy text inside it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control207() As System.Web.UI.DataBoundLiteralControl
        ' Three static strings and two bound strings render interleaved as static0, bound0,
        ' static1, bound1, static2. That interleaving places the style inside the quotes and the
        ' name inside the span.
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(3, 2)
        ' This static text ends inside an open style attribute. The first bound string must be a
        ' valid style value, or the attribute breaks.
        __ctrl.SetStaticString(0, vbCrLf & vbCrLf & "                                                <span style=""")
        __ctrl.SetStaticString(1, """>" & vbCrLf & "                                                    ")
        ' The span is not closed here. The literal added last in the pick-up cell's builder closes
        ' it, so the hidden inputs in between sit inside the span.
        __ctrl.SetStaticString(2, vbCrLf & "                                                    ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control207

        Return __ctrl
    End Function

    Public Sub __DataBind__control207(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' The span shows only when Cmodule or module is NS. For example, module=RD gives
        ' "Display:none". This is the same test the cell itself applies, so the span and its cell
        ' hide together.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(Request("Cmodule") = "NS" Or Request("module") = "NS", "", "Display:none"), System.Globalization.CultureInfo.CurrentCulture))
        ' PickUpBy becomes the visible text of the span. A null value leaves the span empty.
        target.SetDataBoundString(1, System.Convert.ToString(container.DataItem("PickUpBy"), System.Globalization.CultureInfo.CurrentCulture))

    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control208() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"

        ' This input also receives PickUpBy, the same column the visible span shows, so the shown
        ' name posts back with the form.
        __ctrl.ID = "hidPickUpBy"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control208

        Return __ctrl
    End Function

    Public Sub __DataBinding__control208(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(container.DataItem("PickUpBy"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control209() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"

        ' A second input with a different ID also reads PickUpBy. Any change to which column these
        ' two read must cover both.
        __ctrl.ID = "hidpickByCode"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control209

        Return __ctrl
    End Function

    Public Sub __DataBinding__control209(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' This reads the PickUpBy column, not PickupCode, so its value is the same as
        ' hidPickUpBy's.
        target.Value = System.Convert.ToString(container.DataItem("PickUpBy"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control210() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes("type") = "hidden"

        ' This is the only input here bound from PickupCode.
        __ctrl.ID = "hidPickupCode"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control210

        Return __ctrl
    End Function

    Public Sub __DataBinding__control210(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(container.DataItem("PickupCode"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    ''' <summary>
    ''' Builds the pick-up cell. It opens the span, adds the three hidden inputs, then closes the
    ''' span in its last literal, so the child order here also keeps the markup well-formed.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control206() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __parser = __ctrl
        __ctrl.ID = "tditempickupby"

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        ' The span-opening literal must come first. Putting another child before it would place
        ' that child outside the span.
        __ctrl1 = Me.__BuildControl__control207
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl2 = Me.__BuildControl__control208
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl3 = Me.__BuildControl__control209
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl4 = Me.__BuildControl__control210
        __parser.AddParsedSubObject(__ctrl4)

        ' This literal closes the span opened by the first child. Removing or reordering it would
        ' leave unbalanced markup in every row.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                </span>" & vbCrLf & "                                            "))
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control206
        Return __ctrl

    End Function

    Public Sub __DataBinding__control206(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlTableCell
        target = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)

        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' For any module other than NS the whole cell gets "Display:none;". Display:none only
        ' hides the cell, so its hidden inputs are still rendered and posted back.
        target.Attributes("style") = System.Convert.ToString(IIf(Request("Cmodule") = "NS" Or Request("module") = "NS", "", "Display:none;"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    ''' <summary>
    ''' Builds a second span-opening literal, laid out the same way as the pick-up-by one but bound
    ''' to the pick-up date. Like that one, it leaves its span open for later markup to close.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control212() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.SetStaticString(0, vbCrLf & vbCrLf & "                                                <span style=""")
        __ctrl.SetStaticString(1, """>" & vbCrLf & "                                                    ")
        __ctrl.SetStaticString(2, vbCrLf & "                                                    ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control212

        Return __ctrl
    End Function

    Public Sub __DataBind__control212(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' The visibility test matches the pick-up-by span, so both pick-up spans show or hide
        ' together for a given request.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(Request("Cmodule") = "NS" Or Request("module") = "NS", "", "Display:none"), System.Globalization.CultureInfo.CurrentCulture))
        ' A date column passes through current-culture formatting, so the same PickUpDate can
        ' render in different orders, such as day-month or month-day, depending on the server
        ' culture.
        target.SetDataBoundString(1, System.Convert.ToString(container.DataItem("PickUpDate"), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

End Class
End Namespace
