Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Web.Script.Services
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls


Namespace ASP
Partial Public Class billing_billing_aspx
    Inherits Global.BL_Billing

    '''<summary>
    '''__BuildControllblNetAmt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblNetAmt() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' The "label" tag name makes this a plain HTML label element whose child controls form its
        ' content. Setting InnerText or InnerHtml from server code clears those children first, so
        ' the default text added below is replaced rather than appended to.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' The page field is set before any other property, so code-behind can read and write this
        ' label directly instead of searching with FindControl. The field and the value this
        ' method returns are the same object.
        lblNetAmt = __ctrl
        __ctrl.TemplateControl = Me
        ' The rendered id attribute and any FindControl lookup both derive from this ID. Renaming
        ' it without also renaming the field and anything that finds the element by id breaks
        ' those lookups.
        __ctrl.ID = "lblNetAmt"
        ' The class list goes in as a raw attribute through IAttributeAccessor, so it renders
        ' exactly as written. BGValue and lblDecimal are separate tokens, so a selector on either
        ' one matches this label.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "BGValue lblDecimal")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        ' The content is a newline and a run of indentation spaces followed by 0.00. Browsers
        ' collapse that whitespace on screen, but anything that reads the element's raw text gets
        ' it too. A number parser that skips leading blanks still reads 0.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    0.00"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControllblPatientPayable control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblPatientPayable() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' The field is assigned here, so server code that sets the payable amount writes into this
        ' instance.
        lblPatientPayable = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "lblPatientPayable"
        ' Unlike lblNetAmt and the amount labels further down, this label carries only lblDecimal.
        ' Styling or script keyed on BGValue or BBValue does not reach it.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "lblDecimal")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        ' A second newline and indent follow 0.00, so the raw text has whitespace on both sides of
        ' the number. lblNetAmt has whitespace only before it.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    0.00" & vbCrLf & "                                                "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTaxHead control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTaxHead() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' The "td" tag renders an ordinary data cell even though it holds a caption, so rules
        ' aimed at th elements do not style it.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' With this field, code can hide or relabel the tax caption. Setting Visible to False
        ' drops the td from the output entirely. The Credit Amount caption then moves left one
        ' column unless the matching value cell in the row below is hidden too.
        TaxHead = __ctrl
        __ctrl.ID = "TaxHead"
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        ' The Cess part is raw markup inside a literal, not a server control, so server code
        ' cannot show or hide it separately. Only something acting on the clsCess class in the
        ' browser, or replacing the whole cell content, can change it.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Tax<label class=""clsCess""> + Cess</label>"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control91 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control91() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' This cell has no ID and no field. It is reachable only through its row's Cells
        ' collection, at index 1 after TaxHead, as set by __BuildControl__control90.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Credit Amount                                              " & vbCrLf & "                                            "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control90 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control90(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        ' Fills the caption row in column order: TaxHead first, then the Credit Amount caption.
        ' Swapping the two Add calls swaps the columns, so they would no longer sit above
        ' TaxHeadAmt and the credit value cell that __BuildControl__control93 adds in the same
        ' order.
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControlTaxHead

        ' HtmlTableCellCollection.Add appends to the row's child controls, so the order of these
        ' calls is the rendered cell order.
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control91

        __ctrl.Add(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control89 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control89() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        ' This row gets no ID and is not stored in a field, unlike Tr1 and Tr2. Code can reach it
        ' only by walking its parent's controls.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl.TemplateControl = Me

        ' Cells go in through the Cells collection because an HtmlTableRow accepts only
        ' HtmlTableCell children. Adding a literal or any other control to it directly throws,
        ' which is why no whitespace literals sit between the cells of any row here.
        Me.__BuildControl__control90(__ctrl.Cells)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControllblTaxAmt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblTaxAmt() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' This label sits inside TaxHeadAmt. Hiding that cell hides the label with it. Hiding only
        ' the label leaves the empty cell in place, so the columns below the captions stay
        ' aligned.
        lblTaxAmt = __ctrl
        __ctrl.ID = "lblTaxAmt"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "BGValue lblDecimal")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        ' The content is exactly 0.00 with no surrounding whitespace, unlike most amount labels in
        ' this class, so its raw text parses without trimming.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("0.00"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTaxHeadAmt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTaxHeadAmt() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' The value cell has its own field, separate from lblTaxAmt. Server code can therefore
        ' remove the whole tax value column under TaxHead, or blank just the number.
        TaxHeadAmt = __ctrl
        __ctrl.ID = "TaxHeadAmt"
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        ' Children render in the order they are added: whitespace, lblTaxAmt, whitespace. Setting
        ' this cell's InnerHtml or InnerText from code clears all three. The lblTaxAmt field then
        ' still points at a label that is no longer in the tree, and writes to it never render.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl1 = Me.__BuildControllblTaxAmt
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControllblCreditAmt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblCreditAmt() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' The field lets code set the credit figure. This label sits in the unnamed second cell of
        ' the value row, below the Credit Amount caption.
        lblCreditAmt = __ctrl
        __ctrl.ID = "lblCreditAmt"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "BGValue lblDecimal")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    0.00"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control94 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control94() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        ' The leading literal begins with a single space before the newline. It only adds
        ' whitespace ahead of lblCreditAmt and does not affect the label's own text.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & vbCrLf & "                                                "))
        __ctrl1 = Me.__BuildControllblCreditAmt
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control93 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control93(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        ' Builds the value row's cells in the caption row's column order from
        ' __BuildControl__control90: TaxHeadAmt under TaxHead, then the credit value cell under
        ' Credit Amount. Keeping both sequences in step keeps captions and values aligned.
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControlTaxHeadAmt

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control94

        __ctrl.Add(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control92 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control92() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl.TemplateControl = Me

        ' The row is filled through its Cells collection for the same reason as the caption row.
        ' It too has no ID or field.
        Me.__BuildControl__control93(__ctrl.Cells)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control96 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control96() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        ' The caption is a plain literal in an unnamed cell. Changing it from code means going
        ' through Tr1.Cells(0) and replacing the cell's content.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Final Amount"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control97 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control97() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' The cell is empty, giving Tr1 two cells, the same count as Tr2. Removing it would leave
        ' the rows with unequal cell counts.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control95 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control95(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        ' The caption goes first and the empty cell second. Tr2 orders its cells the same way:
        ' lblFinalAmount's cell, then a whitespace-only cell.
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control96

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control97

        __ctrl.Add(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControlTr1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTr1() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        ' Tr1 holds the Final Amount caption while Tr2 holds lblFinalAmount. Showing or hiding the
        ' final amount from code therefore means setting Visible on both rows. A hidden
        ' HtmlTableRow renders nothing, not even an empty tr.
        Tr1 = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "Tr1"

        Me.__BuildControl__control95(__ctrl.Cells)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControllblFinalAmount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblFinalAmount() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' lblFinalAmount and the lblFinalAmt label built further down are separate controls with
        ' separate IDs and fields. Writing one leaves the other showing its own value, 0.00 by
        ' default.
        lblFinalAmount = __ctrl
        __ctrl.ID = "lblFinalAmount"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "BGValue lblDecimal")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("0.00"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control99 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control99() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        ' The label is wrapped in whitespace literals. As with TaxHeadAmt, replacing this cell's
        ' content from code would detach lblFinalAmount from the page.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        __ctrl1 = Me.__BuildControllblFinalAmount
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control100 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control100() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        ' This cell holds only a space and a newline, so it renders visually empty. It fills Tr2's
        ' second column beneath Tr1's empty cell.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & vbCrLf & "                                            "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control98 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control98(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' The value cell is added first and the whitespace cell second, matching Tr1, where the
        ' Final Amount caption comes first.
        __ctrl1 = Me.__BuildControl__control99

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control100

        __ctrl.Add(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControlTr2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTr2() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        ' The field lets code toggle the whole value row in step with Tr1. The value row is found
        ' by this ID in FindControl lookups.
        Tr2 = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "Tr2"

        Me.__BuildControl__control98(__ctrl.Cells)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControllblPartial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblPartial() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        ' This is a WebControls.Label rather than an HtmlGenericControl. With no
        ' AssociatedControlID it renders as a span, and it exposes Text and ForeColor as typed
        ' properties.
        __ctrl = New Global.System.Web.UI.WebControls.Label
        lblPartial = __ctrl
        __ctrl.TemplateControl = Me
        ' ApplyStyleSheetSkin runs before ID, Text, ForeColor and the style attribute are
        ' assigned. Any style-sheet skin defined for Label therefore supplies defaults that these
        ' later assignments override.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "lblPartial"
        __ctrl.Text = "Partial Credit Collected"
        __ctrl.ForeColor = Global.System.Drawing.Color.Red
        ' The layout rules go in as a literal style string. The red ForeColor is also emitted as a
        ' style entry, so the rendered style attribute carries both the color and these rules.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "font-weight: bold;margin-right: 1%;float: right;")
        ' With Visible set to False, the server emits no markup at all for this label, so
        ' browser-side code cannot reveal it. It appears only after server code sets Visible to
        ' True before rendering.
        __ctrl.Visible = False

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControllblTaxtitle control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblTaxtitle() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' The title cell is exposed as a field. Setting its Visible to False removes the td
        ' entirely, so any cells after it in the same row move left one column.
        lblTaxtitle = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "lblTaxtitle"
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        ' The caption is a literal, so it is changed by replacing the cell's content, not through
        ' a text property.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Tax" & vbCrLf & "                                    "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControllblCesstitle control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblCesstitle() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' Like lblTaxtitle, this cell is a field that can be hidden whole. The trailing whitespace
        ' in its literal does not change the rendered caption.
        lblCesstitle = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "lblCesstitle"
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Cess" & vbCrLf & "                                    "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControllblGross control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblGross() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        lblGross = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "lblGross"
        ' The amount labels from here down share the class pair BBValue and lblDecimal. Selectors
        ' on lblDecimal match these and the BGValue labels above alike.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "BBValue lblDecimal")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        ' This label starts at 0.00 after a newline and indentation. Server code that sets
        ' InnerText replaces that whole literal.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            0.00"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControllblDiscount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblDiscount() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        lblDiscount = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "lblDiscount"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "BBValue lblDecimal")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            0.00"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControllblNet control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblNet() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        lblNet = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "lblNet"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "BBValue lblDecimal")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            0.00"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControllblTax control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblTax() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' lblTax has its own field and also sits inside lbltdtax. Code can blank the amount alone,
        ' or hide the cell and the label together.
        lblTax = __ctrl
        __ctrl.ID = "lblTax"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "BBValue lblDecimal")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            0.00"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControllbltdtax control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllbltdtax() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' The cell and its lblTax child each have a field. Visible False on the cell suppresses
        ' the child as well, while Visible False on lblTax alone keeps the empty td and the row's
        ' column count.
        lbltdtax = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "lbltdtax"
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        ' The value label is built inside this method, so it exists only as a child of lbltdtax
        ' and of no other container.
        __ctrl1 = Me.__BuildControllblTax
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControllblCess control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblCess() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' lblCess is reachable both through this field and as the middle child of lbltdcess.
        lblCess = __ctrl
        __ctrl.ID = "lblCess"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "BBValue lblDecimal")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            0.00"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControllbltdcess control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllbltdcess() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' This cell mirrors lbltdtax for the cess amount. Hiding it drops the td, so later cells
        ' in its row shift left unless the matching title cell is hidden as well.
        lbltdcess = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "lbltdcess"
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        __ctrl1 = Me.__BuildControllblCess
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControllblFinalAmt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblFinalAmt() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' This label is separate from lblFinalAmount in Tr2. Each must be written on its own.
        lblFinalAmt = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "lblFinalAmt"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "BBValue lblDecimal")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            0.00"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControllblNonInsured control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblNonInsured() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        lblNonInsured = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "lblNonInsured"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "BBValue lblDecimal")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            0.00"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControllblDuduct control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblDuduct() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' The field, the ID and any script lookup all use the spelling lblDuduct, so references
        ' must match it exactly.
        lblDuduct = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "lblDuduct"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "BBValue lblDecimal")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            0.00"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControllblCoPayment control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblCoPayment() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        lblCoPayment = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "lblCoPayment"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "BBValue lblDecimal")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            0.00"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControllblAdvance control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblAdvance() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        lblAdvance = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "lblAdvance"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "BBValue lblDecimal")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            0.00"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControllblPatientPay control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblPatientPay() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' lblPatientPay is a separate control from lblPatientPayable above, with its own ID, field
        ' and classes.
        lblPatientPay = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "lblPatientPay"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "BBValue lblDecimal")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            0.00"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControllblCreditAmount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblCreditAmount() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' lblCreditAmount is distinct from lblCreditAmt in the credit value cell. Setting one
        ' leaves the other untouched.
        lblCreditAmount = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "lblCreditAmount"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "BBValue lblDecimal")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            0.00"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control102 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control102() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        ' This label gets the ID lblAlias but is not stored in any field. Server code reaches it
        ' only through FindControl("lblAlias") on its naming container. Its Text, Code, is set
        ' after the skin is applied, so it overrides any skin text.
        __ctrl.ID = "lblAlias"
        __ctrl.Text = "Code"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control103 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control103() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' The constructor arguments declare 12 static strings and 11 data-bound values. At render
        ' time these interleave as static 0, bound 0, static 1, bound 1 and so on, ending with
        ' static 11. A bound value that was never set is skipped.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(12, 11)
        __ctrl.TemplateControl = Me
        ' Static 0 opens with a closing th tag, so it relies on a header cell already being open
        ' in the output ahead of this control. It then writes the Description, Lab, Units and Rate
        ' headers with fixed inline styles and stops inside an open style quote.
        __ctrl.SetStaticString(0, vbCrLf & "                                                    </th>" & vbCrLf & "                                                    <th style=""width: 8%; text-align: left;"">" & vbCrLf & "                                                        Description" & vbCrLf & "                                                    </th>" & vbCrLf & "                                                    <th style=""width: 5%; text-align: left;"">" & vbCrLf & "                                                        Lab" & vbCrLf & "                                                    </th>" & vbCrLf & "                                                    <th style=""width: 5%; text-align: r" & _
                "ight;"">" & vbCrLf & "                                                        Units" & vbCrLf & "                                                    </th>" & vbCrLf & "                                                    <th style=""width: 7%; text-align: right;"">" & vbCrLf & "                                                        Rate" & vbCrLf & "                                                    </th>" & vbCrLf & "                                                    <th style='")
        ' Each following static string begins by closing the quote and tag left open by the one
        ' before it. Static 0 ends with <th style=', then bound value 0 is written, then static 1
        ' starts with '>. Bound value 0 therefore becomes the inline style of the Disc% header.
        __ctrl.SetStaticString(1, "'>" & vbCrLf & "                                                        Disc%" & vbCrLf & "                                                    </th>" & vbCrLf & "                                                    <th style='")
        ' The Net Amount header has a fixed style inside static 2, so binding cannot restyle it.
        ' Bound value 1 styles Discount, and bound value 2, written after this string, styles
        ' Deduct%.
        __ctrl.SetStaticString(2, "'>" & vbCrLf & "                                                        Discount" & vbCrLf & "                                                    </th>" & vbCrLf & "                                                    <th style=""width: 8%; text-align: right;"">" & vbCrLf & "                                                        Net Amount" & vbCrLf & "                                                    </th>" & vbCrLf & "                                                    <th style='")
        __ctrl.SetStaticString(3, "'>" & vbCrLf & "                                                        Deduct%" & vbCrLf & "                                                    </th>" & vbCrLf & "                                                    <th style='")
        __ctrl.SetStaticString(4, "'>" & vbCrLf & "                                                        Deduct" & vbCrLf & "                                                    </th>" & vbCrLf & "                                                    <th style='")
        ' Following the same pattern, bound 3 styles Deduct, bound 4 styles Co-Pay% and bound 5
        ' styles Co-Payment.
        __ctrl.SetStaticString(5, "'>" & vbCrLf & "                                                        Co-Pay%" & vbCrLf & "                                                    </th>" & vbCrLf & "                                                    <th style='")
        __ctrl.SetStaticString(6, "'>" & vbCrLf & "                                                        Co-Payment" & vbCrLf & "                                                    </th>                                                    " & vbCrLf & "                                                    <th style='")
        __ctrl.SetStaticString(7, "'>" & vbCrLf & "                                                        Tax" & vbCrLf & "                                                    </th>" & vbCrLf & "                                                    <th  style='")
        ' Bound 6 styles the Tax header, bound 7 styles Tax Amt and bound 8 styles cess. The
        ' doubled space before style does not change the rendered attribute.
        __ctrl.SetStaticString(8, "'>" & vbCrLf & "                                                        Tax Amt" & vbCrLf & "                                                    </th>" & vbCrLf & "                                                    <th  style='")
        ' The Covered and PK headers carry fixed styles inside static 9, so at bind time only the
        ' eleven headers that follow an open style quote can change. Bound 9 styles Disc.Auth and
        ' bound 10 styles Disc.Cat.
        __ctrl.SetStaticString(9, "'>" & vbCrLf & "                                                        cess" & vbCrLf & "                                                    </th>" & vbCrLf & "                                                    <th style=""width: 4%; text-al" & _
                "ign: center;"">" & vbCrLf & "                                                        Covered" & vbCrLf & "                                                    </th>" & vbCrLf & "                                                    <th style=""width: 2%; text-align: center;"">" & vbCrLf & "                                                        PK" & vbCrLf & "                                                    </th>" & vbCrLf & "                                                    <th style='")
        __ctrl.SetStaticString(10, "'>" & vbCrLf & "                                                        Disc.Auth" & vbCrLf & "                                                    </th>" & vbCrLf & "                                                    <th style='")
        ' Static 11 closes the Disc.Cat header and ends in whitespace without closing a tr.
        ' Whatever renders after this control continues in the same output position.
        __ctrl.SetStaticString(11, "'>" & vbCrLf & "                                                        Disc.Cat" & vbCrLf & "                                                    </th>" & vbCrLf & vbCrLf & "                                                    ")
        ' Bound values stay unset until the DataBinding event fires, so each of the eleven headers
        ' renders with an empty style attribute, style=''. The headers get their bound styles only
        ' when DataBind reaches this control and __DataBind__control103 runs.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control103

        Return __ctrl
    End Function

End Class
End Namespace
