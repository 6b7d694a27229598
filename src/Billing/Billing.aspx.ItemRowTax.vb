' Builds and binds the controls of one repeater row on the billing page: the deduction, co-pay
' percentage, co-pay amount and tax cells, plus a tax-amount label and several hidden fields. Each
' __BuildControl__ function creates one control, sets its ID and HTML attributes, and adds any
' children in render order with whitespace literals between them. It then attaches the matching
' __DataBinding__ handler. When the repeater binds a row, each handler casts its sender, takes the
' enclosing RepeaterItem as Container, and copies one column of Container.DataItem into the
' control's value or text, or sets its style or visibility. Cell styles and visibility come from
' request values and from the page field hidMhcGst as they stand at binding time, so those must be
' set before the repeater is data bound.
Namespace ASP
Partial Class billing_billing_aspx
    Inherits BL_Billing
    ''' <summary>
    ''' Sets only this cell's style and reads no data column, so every row bound in one request gets
    ''' the same result.
    ''' </summary>
    Public Sub __DataBinding__control136(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlTableCell
        target = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The cell is hidden when either the Cmodule or the module request value is NS, LR or RD.
        ' Request(...) searches the query string, form, cookies and server variables, so a value
        ' from any of them counts. A missing key compares as an empty string in VB, so it shows
        ' the column rather than failing. This condition also appears in the cells bound by
        ' __DataBinding__control138, 140 and 142, and all four must change together or a row's
        ' cells shift under the wrong columns.
        target.Attributes("style") = Convert.ToString((If((Request("Cmodule") = "NS") Or (Request("module") = "NS") Or ((Request("Cmodule") = "LR") Or (Request("module") = "LR")) Or ((Request("Cmodule") = "RD") Or (Request("module") = "RD")), "Display:none", "width: 4%; text-align: right;")), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the deduction text box that __BuildControl__control138 places inside the tdductamt
    ''' cell; its DataBinding handler fills it from the Deduct column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control139() As System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText
        __ctrl.Attributes("type") = "text"
        ' The repeater item is a naming container, so every row can reuse the ID lblDeduct.
        ' FindControl on that row's item finds this row's box, and the rendered client id gets a
        ' per-row prefix.
        __ctrl.ID = "lblDeduct"
        ' MaxLength limits only what the user can type, to 14 characters. A longer bound value is
        ' still written into the box in full.
        __ctrl.MaxLength = 14
        ' The return value of onkeypress decides whether the key is kept, because returning false
        ' cancels the character. The digit filtering therefore happens in the client function
        ' decimalnumbersOnly.
        __ctrl.Attributes("onkeypress") = "return decimalnumbersOnly(this, event);"
        ' Selecting the whole text on focus lets the first keystroke replace the old amount
        ' instead of adding to it.
        __ctrl.Attributes("onfocus") = "this.select()"
        __ctrl.Attributes("style") = "width: 85%; text-align: right;"
        __ctrl.Attributes("class") = "txtDecimal Instxt"
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control139
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the deduction box of one row from the bound item. It is raised when the row, and so
    ''' this child, is data bound.
    ''' </summary>
    Public Sub __DataBinding__control139(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputText
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputText)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Convert.ToString turns Nothing or DBNull into an empty string, so a row with no
        ' deduction shows an empty box instead of failing. Numbers use the current culture: 12.5
        ' becomes "12,5" under a culture whose decimal separator is a comma.
        target.Value = Convert.ToString(Container.DataItem("Deduct"), System.Globalization.CultureInfo.CurrentCulture)
        ' data-prevValue keeps the bound value as a markup attribute. The browser does not change
        ' the attribute when the user edits the box, so the original and the edited value can both
        ' be read on the client.
        target.Attributes("data-prevValue") = Convert.ToString(Container.DataItem("Deduct"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds the tdductamt cell, which has one text box between two whitespace literals, and
    ''' attaches the handler that sets its style.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control138() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.ID = "tdductamt"
        ' Children added through IParserAccessor go into the cell's Controls in call order and
        ' render in that order. The literal, box, literal sequence reproduces the page layout.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl139 As System.Web.UI.HtmlControls.HtmlInputText
        ' The box is built, and its own DataBinding handler attached, before it is added. When the
        ' row binds, the cell's handler and then the box's handler both run.
        __ctrl139 = __BuildControl__control139()
        __parser.AddParsedSubObject(__ctrl139)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                " & vbCrLf & "                                            "))
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control138
        Return __ctrl
    End Function

    ''' <summary>
    ''' Unlike a control with Visible set to False, a cell styled Display:none is still rendered.
    ''' Its deduction box is still submitted with the form while hidden.
    ''' </summary>
    Public Sub __DataBinding__control138(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlTableCell
        target = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' This condition must stay the same as the one in __DataBinding__control136, 140 and 142;
        ' only the width differs.
        target.Attributes("style") = Convert.ToString((If((Request("Cmodule") = "NS") Or (Request("module") = "NS") Or ((Request("Cmodule") = "LR") Or (Request("module") = "LR")) Or ((Request("Cmodule") = "RD") Or (Request("module") = "RD")), "Display:none", "width: 5%; text-align: right;")), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the co-pay percentage box. MaxLength 6 allows for example "100.00", which is exactly
    ''' six characters.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control141() As System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText
        __ctrl.Attributes("type") = "text"
        __ctrl.ID = "lblCopayperc"
        __ctrl.MaxLength = 6
        __ctrl.Attributes("onkeypress") = "return decimalnumbersOnly(this, event);"
        ' Unlike lblDeduct and lblcopayamt, this box has only the Instxt class and not txtDecimal.
        ' Anything that selects boxes by txtDecimal leaves this one out.
        __ctrl.Attributes("class") = "Instxt"
        __ctrl.Attributes("onfocus") = "this.select()"
        __ctrl.Attributes("style") = "width: 80%; text-align: right;"
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control141
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the co-pay percentage box and its data-prevValue from the same column, as the
    ''' deduction box does.
    ''' </summary>
    Public Sub __DataBinding__control141(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputText
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputText)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The column is looked up by the exact name "Co%", percent sign included. Renaming that
        ' column in the data source breaks this lookup for every row.
        target.Value = Convert.ToString(Container.DataItem("Co%"), System.Globalization.CultureInfo.CurrentCulture)
        target.Attributes("data-prevValue") = Convert.ToString(Container.DataItem("Co%"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds the co-pay percentage cell. It has no ID, so server code cannot reach it by
    ''' FindControl; only its DataBinding handler sets its style.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control140() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        ' The literals differ from the other cells only in line breaks and indentation, which
        ' affect the page source but not what the browser shows.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                "))

        Dim __ctrl141 As System.Web.UI.HtmlControls.HtmlInputText
        __ctrl141 = __BuildControl__control141()
        __parser.AddParsedSubObject(__ctrl141)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                            "))
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control140
        Return __ctrl
    End Function

    Public Sub __DataBinding__control140(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlTableCell
        target = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' IIf evaluates both branches and returns Object, which Convert.ToString turns back into
        ' the style text. Both branches are literals, so the result matches the If used in
        ' __DataBinding__control136 and 138.
        target.Attributes("style") = Convert.ToString(IIf((Request("Cmodule") = "NS") Or (Request("module") = "NS") Or ((Request("Cmodule") = "LR") Or (Request("module") = "LR")) Or ((Request("Cmodule") = "RD") Or (Request("module") = "RD")), "Display:none", "width: 4%; text-align: right;"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the co-pay amount box, with the same length limit, key filter, width and classes as
    ''' lblDeduct.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control143() As System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText
        __ctrl.Attributes("type") = "text"
        __ctrl.ID = "lblcopayamt"
        __ctrl.MaxLength = 14
        __ctrl.Attributes("onkeypress") = "return decimalnumbersOnly(this, event);"
        __ctrl.Attributes("onfocus") = "this.select()"
        __ctrl.Attributes("style") = "width: 85%; text-align: right;"
        __ctrl.Attributes("class") = "txtDecimal Instxt"
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control143
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the co-pay amount box and its data-prevValue from CoPayAmt, so the bound amount stays
    ''' readable after the user edits the box.
    ''' </summary>
    Public Sub __DataBinding__control143(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputText
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputText)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("CoPayAmt"), System.Globalization.CultureInfo.CurrentCulture)
        target.Attributes("data-prevValue") = Convert.ToString(Container.DataItem("CoPayAmt"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds the co-pay amount cell around lblcopayamt. Its handler hides or sizes it with the
    ''' same condition as the other three cells.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control142() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl143 As System.Web.UI.HtmlControls.HtmlInputText
        __ctrl143 = __BuildControl__control143()
        __parser.AddParsedSubObject(__ctrl143)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                " & vbCrLf & "                                            "))
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control142
        Return __ctrl
    End Function

    Public Sub __DataBinding__control142(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlTableCell
        target = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' This condition must stay the same as the one in __DataBinding__control136, 138 and 140.
        target.Attributes("style") = Convert.ToString(IIf((Request("Cmodule") = "NS") Or (Request("module") = "NS") Or ((Request("Cmodule") = "LR") Or (Request("module") = "LR")) Or ((Request("Cmodule") = "RD") Or (Request("module") = "RD")), "Display:none", "width: 5%; text-align: right;"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the visible tax box. It has no MaxLength and no keypress filter, unlike the three
    ''' boxes above, so any text can be typed into it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control145() As System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText
        __ctrl.Attributes("type") = "text"
        __ctrl.ID = "lblTax"
        __ctrl.Attributes("onfocus") = "this.select()"
        __ctrl.Attributes("class") = "Taxtxt"
        __ctrl.Attributes("style") = "width: 83%;"
        __ctrl.Attributes("autofill") = "off"
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control145
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the visible tax box from the Tax column. It writes no data-prevValue, so the bound
    ''' rate is kept only in hidTax.
    ''' </summary>
    Public Sub __DataBinding__control145(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputText
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputText)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The same Tax column also fills hidTax, so a changed visible box can still be
        ' compared with the bound rate.
        target.Value = Convert.ToString(Container.DataItem("Tax"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates hidTax. A hidden input is rendered with its Value and posted back with the form, so
    ''' the bound rate reaches the server unchanged alongside whatever the user typed.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control146() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidTax"
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control146
        Return __ctrl
    End Function

    ''' <summary>
    ''' Copies Tax into hidTax, formatted with the same culture as the visible box, so the two
    ''' strings match until the user edits the box.
    ''' </summary>
    Public Sub __DataBinding__control146(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("Tax"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates hidTaxCode, which carries the row's TaxCode with the form.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control147() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidTaxCode"
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control147
        Return __ctrl
    End Function

    ''' <summary>
    ''' An empty TaxCode, whether Nothing or DBNull, becomes an empty string here rather than an
    ''' error.
    ''' </summary>
    Public Sub __DataBinding__control147(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("TaxCode"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates hidSalesperc. Its ID differs from the column it is bound from, which is TaxSalePer,
    ''' so searches by either name find only one side.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control148() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidSalesperc"
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control148
        Return __ctrl
    End Function

    ''' <summary>
    ''' Copies the TaxSalePer column into hidSalesperc.
    ''' </summary>
    Public Sub __DataBinding__control148(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("TaxSalePer"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates hidSgstper, bound from the Sgstper column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control149() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidSgstper"
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control149
        Return __ctrl
    End Function

    Public Sub __DataBinding__control149(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("Sgstper"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates hidCessper, bound from the Cessper column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control150() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidCessper"
        __ctrl.Attributes("style") = "width:40px"
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control150
        Return __ctrl
    End Function

    Public Sub __DataBinding__control150(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("Cessper"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds the TdTax cell. Its children render in this order: the visible tax box, then hidTax,
    ''' hidTaxCode, hidSalesperc, hidSgstper and hidCessper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control144() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes("style") = "width: 6%;"
        __ctrl.ID = "TdTax"
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl145 As System.Web.UI.HtmlControls.HtmlInputText
        ' Each child is built and has its handler attached before it is added. When the row binds,
        ' all six child handlers run along with the cell's own handler.
        __ctrl145 = __BuildControl__control145()
        __parser.AddParsedSubObject(__ctrl145)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                                                  " & vbCrLf & "                                                "))

        Dim __ctrl146 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl146 = __BuildControl__control146()
        __parser.AddParsedSubObject(__ctrl146)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl147 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl147 = __BuildControl__control147()
        __parser.AddParsedSubObject(__ctrl147)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl148 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl148 = __BuildControl__control148()
        __parser.AddParsedSubObject(__ctrl148)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                " & vbCrLf & "                                                "))

        Dim __ctrl149 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl149 = __BuildControl__control149()
        __parser.AddParsedSubObject(__ctrl149)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl150 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl150 = __BuildControl__control150()
        __parser.AddParsedSubObject(__ctrl150)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        ' The cell's handler does not set a style like the four cells above. It switches the whole
        ' cell on or off.
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control144
        Return __ctrl
    End Function

    ''' <summary>
    ''' Setting Visible to False leaves TdTax and all six of its inputs out of the output entirely,
    ''' unlike the Display:none cells. In that case none of the tax values are posted back for the
    ''' row.
    ''' </summary>
    Public Sub __DataBinding__control144(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlTableCell
        target = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Equivalent to hidMhcGst.Value <> "N". With "N" the cell is removed; with "Y" or an empty
        ' value it is shown. hidMhcGst has to hold its value before the repeater binds.
        target.Visible = CBool(IIf((hidMhcGst.Value = "N"), False, True))
    End Sub

    ''' <summary>
    ''' Creates lblTaxAmt, a server Label that shows the row's tax amount as plain text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control152() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label
        ' The skin is applied before the ID is set and before binding, so the Text assigned later
        ' by the handler is not replaced by the skin.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "lblTaxAmt"
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control152
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sets the label text from TaxAmt. An empty amount gives an empty label rather than an error.
    ''' </summary>
    Public Sub __DataBinding__control152(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label
        target = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' A Label renders as a span and is not posted back, so TaxAmt is bound again into
        ' hidtaxamt to carry it with the form.
        target.Text = Convert.ToString(Container.DataItem("TaxAmt"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates hidtaxamt. It is bound from the same TaxAmt column as lblTaxAmt, so the amount
    ''' travels with the form.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control153() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidtaxamt"
        __ctrl.Attributes("style") = "width:40px"
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control153
        Return __ctrl
    End Function

    Public Sub __DataBinding__control153(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("TaxAmt"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates hidChTax, bound from the ChTax column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control154() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidChTax"
        __ctrl.Attributes("style") = "width:40px"
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control154
        Return __ctrl
    End Function

    Public Sub __DataBinding__control154(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("ChTax"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates hidCrTax and attaches __DataBinding__control155 as its DataBinding handler, so its
    ''' value is set when the row binds.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control155() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidCrTax"
        __ctrl.Attributes("style") = "width:40px"
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control155
        Return __ctrl
    End Function

End Class
End Namespace
