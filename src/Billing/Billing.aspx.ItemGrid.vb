' Builds the server control tree for the closing columns of the billing item grid's footer row,
' the repeater and divs that hold that grid, a hidden patient bill search popup, and several form
' fields that come after it. Most builder methods create one control, set its attributes and nest
' children by calling other builders through IParserAccessor.AddParsedSubObject, with whitespace
' literals in between so the rendered markup keeps its indentation. Repeaters get their header,
' item and footer templates as CompiledTemplateBuilder delegates, so those builders run each time
' the repeater creates an item, not when the page tree is built. DataBinding handlers on template
' controls read the current RepeaterItem's DataItem columns or ItemIndex when DataBind runs.
' Builders that store their control in a page field (RptProcedReq, rptPtBillSearch, btOK,
' txtreason, DdlAuthority and the divs) are what let BL_Billing code reach those instances.
Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Class billing_billing_aspx
    Inherits BL_Billing

    ''' <summary>
    ''' Footer cell "ftdappcode" holding eight child controls from the 364–371 builders; the order
    ''' of the AddParsedSubObject calls is the order in which they render inside the td.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control363() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.ID = "ftdappcode"
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 5%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        parser.AddParsedSubObject(__BuildControl__control364())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        parser.AddParsedSubObject(__BuildControl__control365())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        parser.AddParsedSubObject(__BuildControl__control366())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        parser.AddParsedSubObject(__BuildControl__control367())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        parser.AddParsedSubObject(__BuildControl__control368())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        parser.AddParsedSubObject(__BuildControl__control369())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        parser.AddParsedSubObject(__BuildControl__control370())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        parser.AddParsedSubObject(__BuildControl__control371())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Return cell
    End Function

    ''' <summary>
    ''' Footer hidden field with no DataBinding handler, so its value comes only from what the
    ''' browser posts back or what server code assigns.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control373() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidFootItemSlno"
        Return hidden
    End Function

    ''' <summary>
    ''' Add button for the footer row; inside a repeater, a click bubbles up as an ItemCommand with
    ''' CommandName "AddRow", which is how a handler tells it apart from other buttons in the same
    ''' row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control374() As ImageButton
        Dim button As New ImageButton()
        ' The skin is applied before the explicit properties, so any value set on the lines after
        ' it overrides the skin's value for that property.
        button.ApplyStyleSheetSkin(Me)
        button.ImageUrl = "../Img/OK.png"
        CType(button, IAttributeAccessor).SetAttribute("Style", "padding: 2.3px;margin-top:0px; cursor: pointer;")
        button.CommandName = "AddRow"
        button.CssClass = "NewButton"
        button.ID = "imgAdd"
        button.ToolTip = "Add Item"
        ' The button starts disabled and renders with a disabled attribute, so it cannot post the
        ' AddRow command until server code sets Enabled back to True.
        button.Enabled = False
        Return button
    End Function

    ''' <summary>
    ''' Narrow centred footer cell holding the hidden item serial field and the add button, in that
    ''' order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control372() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 1%; text-align: center;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        parser.AddParsedSubObject(__BuildControl__control373())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        parser.AddParsedSubObject(__BuildControl__control374())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Return cell
    End Function

    ''' <summary>
    ''' Clear button; its click reaches the repeater's ItemCommand with CommandName "ClearTxt", the
    ''' same way as the add button's command.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control376() As ImageButton
        Dim button As New ImageButton()
        button.ApplyStyleSheetSkin(Me)
        button.ImageUrl = "../Img/Clear.png"
        CType(button, IAttributeAccessor).SetAttribute("Style", "padding: 2.3px;margin-top:0px;cursor: pointer;")
        button.CommandName = "ClearTxt"
        button.CssClass = "NewButton"
        button.ID = "ImageButton4"
        button.ToolTip = "Clear"
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control375() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 1%; text-align: center;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        parser.AddParsedSubObject(__BuildControl__control376())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Return cell
    End Function

    ''' <summary>
    ''' Empty 1% spacer cell; it has no children and no binding.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control377() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 1%;")
        Return cell
    End Function

    ''' <summary>
    ''' Refund column cell in the footer; it has no content except whitespace, and whether it
    ''' renders at all is decided in its DataBinding handler.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control378() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "RefundDetails")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 2%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                                            "))
        AddHandler cell.DataBinding, AddressOf __DataBinding__control378
        Return cell
    End Function

    Public Sub __DataBinding__control378(sender As Object, e As EventArgs)
        Dim cell As HtmlTableCell = CType(sender, HtmlTableCell)
        Dim Container As RepeaterItem = CType(cell.BindingContainer, RepeaterItem)
        ' Visible only when hdbmcslno holds a non-empty value and Request("ShowRefund") equals
        ' "Y". Request's indexer searches query string, form, cookies and server variables, and a
        ' missing key gives Nothing, which never equals "Y". For example, hdbmcslno = "12" with
        ' ?ShowRefund=N hides the cell. A hidden cell is not rendered, so the footer row then has
        ' one td fewer.
        cell.Visible = CBool(IIf(hdbmcslno.Value <> "" And Request("ShowRefund") = "Y", True, False))
    End Sub

    ''' <summary>
    ''' Fills the footer row with its 27 cells; the position of each Add call is the column position
    ''' of that cell in the rendered row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control235(__ctrl As HtmlTableCellCollection)
        __ctrl.Add(__BuildControl__control236())
        __ctrl.Add(__BuildControl__control237())
        __ctrl.Add(__BuildControl__control248())
        __ctrl.Add(__BuildControl__control256())
        __ctrl.Add(__BuildControl__control261())
        __ctrl.Add(__BuildControl__control265())
        __ctrl.Add(__BuildControl__control271())
        __ctrl.Add(__BuildControl__control276())
        __ctrl.Add(__BuildControl__control280())
        __ctrl.Add(__BuildControl__control284())
        __ctrl.Add(__BuildControl__control288())
        __ctrl.Add(__BuildControl__control292())
        __ctrl.Add(__BuildControl__control296())
        __ctrl.Add(__BuildControl__control300())
        __ctrl.Add(__BuildControl__control307())
        __ctrl.Add(__BuildControl__control316())
        __ctrl.Add(__BuildControl__control321())
        __ctrl.Add(__BuildControl__control325())
        __ctrl.Add(__BuildControl__control329())
        __ctrl.Add(__BuildControl__control335())
        __ctrl.Add(__BuildControl__control340())
        __ctrl.Add(__BuildControl__control351())
        __ctrl.Add(__BuildControl__control363())
        __ctrl.Add(__BuildControl__control372())
        __ctrl.Add(__BuildControl__control375())
        __ctrl.Add(__BuildControl__control377())
        __ctrl.Add(__BuildControl__control378())
    End Sub

    ''' <summary>
    ''' Footer row "trFooter" with a grey background and a data-slno attribute fixed at "0"; its
    ''' cells are added through the row's Cells collection, not through the parser.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control234() As HtmlTableRow
        Dim row As New HtmlTableRow()
        row.TemplateControl = Me
        row.BgColor = "#f0efef"
        row.ID = "trFooter"
        CType(row, IAttributeAccessor).SetAttribute("data-slno", "0")
        __BuildControl__control235(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Footer template body: the footer row followed by a literal that closes the table. The
    ''' table's opening tag is not in this template, so the markup around it has to supply it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control233(__ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        parser.AddParsedSubObject(__BuildControl__control234())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </table>" & vbCrLf & "                                    "))
    End Sub

    ''' <summary>
    ''' RptProcedReq uses the header template once, the item template once per data row on DataBind,
    ''' and the footer template once after the items. So the footer row and its add and clear
    ''' buttons exist only after the repeater has created its items.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRptProcedReq() As Repeater
        Dim rpt As New Repeater()
        ' The page field is assigned as soon as the instance exists, so BL_Billing code that uses
        ' RptProcedReq works with this same repeater.
        RptProcedReq = rpt
        rpt.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control101))
        rpt.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control109))
        rpt.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control233))
        rpt.ID = "RptProcedReq"
        rpt.Visible = True
        Return rpt
    End Function

    ''' <summary>
    ''' Bordered div that wraps RptProcedReq; it is stored in div_medIssueList so the page can reach
    ''' it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControldiv_medIssueList() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        div_medIssueList = div
        div.ID = "div_medIssueList"
        CType(div, IAttributeAccessor).SetAttribute("class", "bedshift_popup_lft LGBorder")
        CType(div, IAttributeAccessor).SetAttribute("style", "width: 100%; border-style: solid; float: left; margin-top: 0px;")
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        parser.AddParsedSubObject(__BuildControlRptProcedReq())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return div
    End Function

    ''' <summary>
    ''' Outer grid container: BillingGridDiv → div_medIssueList → RptProcedReq, built from the
    ''' outside in through the nested builder calls.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlBillingGridDiv() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        BillingGridDiv = div
        div.TemplateControl = Me
        div.ID = "BillingGridDiv"
        CType(div, IAttributeAccessor).SetAttribute("class", "LGBorder")
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        parser.AddParsedSubObject(__BuildControldiv_medIssueList())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        Return div
    End Function

    ''' <summary>
    ''' Header template for the bill search repeater; its whole content is one literal made by
    ''' CreateResourceBasedLiteralControl, not an inline string.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control379(__ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3807, 817, True))
    End Sub

    ''' <summary>
    ''' A DataBoundLiteralControl with two static strings and one bound string renders as static 0,
    ''' then bound 0, then static 1. Here that places the row number between the first td's opening
    ''' tag and the markup that opens the second td.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control381() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                        <body>" & vbCrLf & "                                            <tr>" & vbCrLf & "                                                <td style=""width: 1%;"">" & vbCrLf & "                                                    ")
        literal.SetStaticString(1, vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""width: 10%;"">" & vbCrLf & "                                                    ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control381
        Return literal
    End Function

    Public Sub __DataBind__control381(sender As Object, e As EventArgs)
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim Container As RepeaterItem = CType(literal.BindingContainer, RepeaterItem)
        ' ItemIndex is zero-based, so the first item shows "1" and the item at index 2 shows "3";
        ' the number is converted with the current culture.
        literal.SetDataBoundString(0, Convert.ToString(Container.ItemIndex + 1, CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Visible procedure text box for each search result row, limited to 14 characters and filled
    ''' from the "Procedure" column when the row is bound.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control382() As HtmlInputText
        Dim input As New HtmlInputText()
        input.TemplateControl = Me
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.ID = "lblProcedurelist"
        input.MaxLength = 14
        CType(input, IAttributeAccessor).SetAttribute("style", "width: 87%; text-align: right;")
        AddHandler input.DataBinding, AddressOf __DataBinding__control382
        Return input
    End Function

    Public Sub __DataBinding__control382(sender As Object, e As EventArgs)
        Dim input As HtmlInputText = CType(sender, HtmlInputText)
        Dim Container As RepeaterItem = CType(input.BindingContainer, RepeaterItem)
        ' DataItem is indexed late-bound by column name, so the item's data source must support
        ' string indexing. A database null converts to an empty string, and a missing column
        ' raises an error during binding.
        input.Value = Convert.ToString(Container.DataItem("Procedure"), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control383() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidlblProcedurelist"
        AddHandler hidden.DataBinding, AddressOf __DataBinding__control383
        Return hidden
    End Function

    ''' <summary>
    ''' Hidden copy of the same "Procedure" value. After postback it still holds the bound value
    ''' even if the visible text box was edited, so the two can be compared.
    ''' </summary>
    Public Sub __DataBinding__control383(sender As Object, e As EventArgs)
        Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim Container As RepeaterItem = CType(hidden.BindingContainer, RepeaterItem)
        hidden.Value = Convert.ToString(Container.DataItem("Procedure"), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control384() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidpdcpde"
        AddHandler hidden.DataBinding, AddressOf __DataBinding__control384
        Return hidden
    End Function

    ''' <summary>
    ''' Procedure code taken from the "ProcedureCode" column; it is kept only in this hidden field
    ''' and has no visible counterpart.
    ''' </summary>
    Public Sub __DataBinding__control384(sender As Object, e As EventArgs)
        Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim Container As RepeaterItem = CType(hidden.BindingContainer, RepeaterItem)
        hidden.Value = Convert.ToString(Container.DataItem("ProcedureCode"), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control385() As HtmlInputText
        Dim input As New HtmlInputText()
        input.TemplateControl = Me
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.ID = "txtApprovalCode"
        CType(input, IAttributeAccessor).SetAttribute("class", "input_allocate4")
        CType(input, IAttributeAccessor).SetAttribute("style", "width: 90%;")
        CType(input, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Return input
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control386() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hfApprovalCode"
        AddHandler hidden.DataBinding, AddressOf __DataBinding__control386
        Return hidden
    End Function

    ''' <summary>
    ''' The bound "ApprovalCode" value goes only into this hidden field; the visible txtApprovalCode
    ''' box is not filled from it.
    ''' </summary>
    Public Sub __DataBinding__control386(sender As Object, e As EventArgs)
        Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim Container As RepeaterItem = CType(hidden.BindingContainer, RepeaterItem)
        hidden.Value = Convert.ToString(Container.DataItem("ApprovalCode"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Item template: the numbered literal opens the row and first cell, the three procedure
    ''' controls fill the second cell, and the literal at the next step closes it and opens the
    ''' third cell for the approval-code pair. Reordering these calls would move controls into the
    ''' wrong td.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control380(__ctrl As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control381()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
        parser.AddParsedSubObject(__BuildControl__control382())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        parser.AddParsedSubObject(__BuildControl__control383())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        parser.AddParsedSubObject(__BuildControl__control384())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""width: 10%;"">" & vbCrLf & "                                                    "))
        parser.AddParsedSubObject(__BuildControl__control385())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        parser.AddParsedSubObject(__BuildControl__control386())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                            </tr>" & vbCrLf & "                                        </body>" & vbCrLf & "                                    "))
    End Sub

    ''' <summary>
    ''' Footer template for the bill search repeater, built from a single resource-based literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control387(__ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4624, 406, True))
    End Sub

    ''' <summary>
    ''' Bill search repeater; unlike RptProcedReq it leaves Visible at its default of True.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlrptPtBillSearch() As Repeater
        Dim rpt As New Repeater()
        rptPtBillSearch = rpt
        rpt.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control379))
        rpt.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control380))
        rpt.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control387))
        rpt.ID = "rptPtBillSearch"
        Return rpt
    End Function

    ''' <summary>
    ''' Standalone OK button outside any repeater, so it raises its own Click on postback. AccessKey
    ''' "O" is the key named in the tooltip, and the skin is applied first so the explicit settings
    ''' win.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtOK() As Button
        Dim button As New Button()
        btOK = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "btOK"
        button.CssClass = "NewButton"
        button.Text = " OK "
        button.ToolTip = "Show Details[Alt+O]"
        button.AccessKey = "O"
        CType(button, IAttributeAccessor).SetAttribute("Style", "margin-left: 40%; width: 100px;")
        Return button
    End Function

    ''' <summary>
    ''' Popup container for patient bill details, rendered with display: none so it stays hidden
    ''' until client-side styling changes. Its content, in order, is a resource-based literal, the
    ''' search repeater, closing markup and the OK button.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControldivPatientBillSerach() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        divPatientBillSerach = div
        div.TemplateControl = Me
        div.ID = "divPatientBillSerach"
        CType(div, IAttributeAccessor).SetAttribute("title", "Patient Bill Details")
        CType(div, IAttributeAccessor).SetAttribute("class", "POPWindow")
        CType(div, IAttributeAccessor).SetAttribute("style", "display: none; width: 60%; float: left; height: 300px;")
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5030, 909, True))
        parser.AddParsedSubObject(__BuildControlrptPtBillSearch())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & vbCrLf & "                            </div>" & vbCrLf & "                            <div style=""width: 98%;"">" & vbCrLf & "                                "))
        parser.AddParsedSubObject(__BuildControlbtOK())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </div>" & vbCrLf & "                        "))
        Return div
    End Function

    ''' <summary>
    ''' Reason text box stored in txtreason; the skin is applied before the inline width style is
    ''' set.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtreason() As TextBox
        Dim box As New TextBox()
        txtreason = box
        box.TemplateControl = Me
        box.ApplyStyleSheetSkin(Me)
        box.ID = "txtreason"
        CType(box, IAttributeAccessor).SetAttribute("Style", "width: 85%;")
        Return box
    End Function

    ''' <summary>
    ''' Placeholder entry with Text only. ListItem returns Text as its Value when no value is set,
    ''' so selecting it gives a SelectedValue of "--Select--".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control389() As ListItem
        Dim item As New ListItem()
        item.Text = "--Select--"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control388(__ctrl As ListItemCollection)
        __ctrl.Add(__BuildControl__control389())
    End Sub

    ''' <summary>
    ''' Authority drop-down, 88% wide. This builder adds only the placeholder item to it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDdlAuthority() As DropDownList
        Dim ddl As New DropDownList()
        DdlAuthority = ddl
        ddl.TemplateControl = Me
        ddl.ApplyStyleSheetSkin(Me)
        ddl.ID = "DdlAuthority"
        CType(ddl, IAttributeAccessor).SetAttribute("class", "chooseCombo")
        ddl.Width = New Unit(88.0R, UnitType.Percentage)
        __BuildControl__control388(ddl.Items)
        Return ddl
    End Function

    ''' <summary>
    ''' Label cell with the text "TPA" at 15% width; it is returned bare, and the code that calls it
    ''' places it in a row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control391() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Width = "15%"
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("TPA" & vbCrLf & "                                    "))
        Return cell
    End Function
End Class
End Namespace
