Option Explicit On

Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class billing_billing_aspx
    Inherits Global.BL_Billing

    ''' <summary>
    ''' Starts a run of hidden-field builders. Each stores its instance in a page field and renders
    ''' an input of type hidden, so whatever Value holds is posted with the form and can be read on
    ''' the server after a postback.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhidpatientpayment() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidpatientpayment = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidpatientpayment"
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden field built the same way as hidpatientpayment; only the ID and field differ.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhidOrgPtpay() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidOrgPtpay = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidOrgPtpay"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidcredit() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidcredit = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidcredit"
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden field with the same build pattern. Its value travels with each form post.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhidgross() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidgross = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidgross"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidnoninsured() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidnoninsured = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidnoninsured"
        Return ctrl
    End Function

    ''' <summary>
    ''' Starts a group of hidden fields named hf. Each is built the same way as hidpatientpayment.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhfProSlNo() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfProSlNo = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfProSlNo"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfProCode() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfProCode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfProCode"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfSchemeCode() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfSchemeCode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfSchemeCode"
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden field with the same build pattern. Its value is read and written through
    ''' hfSlNo.Value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhfSlNo() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfSlNo = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfSlNo"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfinsslno() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfinsslno = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfinsslno"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfrccode() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfrccode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfrccode"
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden field with the same build pattern. As with every hidden field here, its value is a
    ''' string, so any flag is read by comparing text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhfapprovalreqd() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfapprovalreqd = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfapprovalreqd"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfbdcode() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfbdcode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfbdcode"
        Return ctrl
    End Function

    ''' <summary>
    ''' Starts a group of hidden fields whose names refer to payment and credit types, each built
    ''' the same way.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhfCashType() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfCashType = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfCashType"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfIpcredittype() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfIpcredittype = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfIpcredittype"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfCompliType() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfCompliType = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfCompliType"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfOpCredit() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfOpCredit = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfOpCredit"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfCreditType() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfCreditType = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfCreditType"
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden field with the same build pattern as the ones above.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhidPrslno() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidPrslno = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidPrslno"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnMaxView() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnMaxView = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnMaxView"
        Return ctrl
    End Function

    ''' <summary>
    ''' Last hidden field in this run, built the same way.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnBlockIPCreditBL() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnBlockIPCreditBL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnBlockIPCreditBL"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the percentage box. MaxLength 6 admits, for example, "100.00" or "12.345" but rejects
    ''' "100.000". The browser enforces that limit through the rendered attribute, so posted values
    ''' are not limited by it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtDiscountPer() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtDiscountPer = ctrl
        ctrl.Name = "txtDiscountPer"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtDiscountPer"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 35px; text-align: right")
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        ' Selecting the existing text on focus means the first keystroke replaces the current
        ' value instead of being added to it.
        CType(ctrl, IAttributeAccessor).SetAttribute("onfocus", "this.select()")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the amount box. MaxLength 14 admits, for example, "12345678901.25" (14 characters).
    ''' As with the percentage box, only the browser enforces the limit.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtDiscountAmount() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtDiscountAmount = ctrl
        ctrl.Name = "txtDiscountAmount"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtDiscountAmount"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100px; text-align: right")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        ctrl.MaxLength = 14
        CType(ctrl, IAttributeAccessor).SetAttribute("onfocus", "this.select()")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the authority text box. In ApplyDiscountDiv, hidAuthority is placed right after it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtAuthority() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtAuthority = ctrl
        ctrl.Name = "txtAuthority"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtAuthority"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100px;")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden field that sits after txtAuthority in the popup. Unlike the fields above, its builder
    ''' does not set TemplateControl.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhidAuthority() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidAuthority = ctrl
        ctrl.ID = "hidAuthority"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the category text box. In the popup, hidCategory follows it in the same way that
    ''' hidAuthority follows txtAuthority.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtCategory() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtCategory = ctrl
        ctrl.Name = "txtCategory"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtCategory"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100px;")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidCategory() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidCategory = ctrl
        ctrl.ID = "hidCategory"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the visible Apply button inside the discount popup. It has a type of button, so
    ''' clicking it does not submit the form by itself.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnApplyDiscount() As HtmlInputButton
        Dim ctrl As HtmlInputButton = New HtmlInputButton()
        btnApplyDiscount = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btnApplyDiscount"
        ctrl.Value = "Apply"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin:4px;text-align: center; color: black; width: 100px;")
        Return ctrl
    End Function

    ''' <summary>
    ''' Assembles the discount popup. Static markup slices alternate with the input controls in a
    ''' fixed order: percentage, amount, authority with its hidden field, category with its hidden
    ''' field, then Apply. The popup starts hidden through its inline style.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlApplyDiscountDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        ApplyDiscountDiv = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "ApplyDiscountDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "LGBorder LGShadow Popup")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim discountPer, discountAmount, authority As HtmlInputText
        Dim authorityHidden As HtmlInputHidden
        Dim category As HtmlInputText
        Dim categoryHidden As HtmlInputHidden
        Dim applyButton As HtmlInputButton
        Dim parser As IParserAccessor = ctrl
        ' CreateResourceBasedLiteralControl writes a slice of the page's stored markup, taking an
        ' offset and a length. The slices are contiguous: 0+665=665, 665+361=1026, 1026+363=1389,
        ' 1389+362=1751 and 1751+289=2040, and the header template resumes at 2040. Resizing one
        ' slice means shifting every later offset.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 665, True))
        discountPer = __BuildControltxtDiscountPer()
        parser.AddParsedSubObject(discountPer)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(665, 361, True))
        discountAmount = __BuildControltxtDiscountAmount()
        parser.AddParsedSubObject(discountAmount)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1026, 363, True))
        authority = __BuildControltxtAuthority()
        parser.AddParsedSubObject(authority)
        ' Only whitespace separates the authority text box from its hidden field, so no markup
        ' lies between them.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        authorityHidden = __BuildControlhidAuthority()
        parser.AddParsedSubObject(authorityHidden)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1389, 362, True))
        category = __BuildControltxtCategory()
        parser.AddParsedSubObject(category)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        categoryHidden = __BuildControlhidCategory()
        parser.AddParsedSubObject(categoryHidden)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1751, 289, True))
        applyButton = __BuildControlbtnApplyDiscount()
        parser.AddParsedSubObject(applyButton)
        ' The closing tag here ends an inner div whose opening tag lies in one of the resource
        ' slices above. Slices and literals have to stay balanced together.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </div>" & vbCrLf & "                                    <div class=""Clear"">" & vbCrLf & "                                    </div>" & vbCrLf & "                                "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds a div that is styled as a button and shows the text "Apply to Bill". Its only child
    ''' is that text literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDiv2() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Div2 = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "Div2"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: right; font-weight: normal; margin-right: 20px; margin-top: 10px; color: black;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        Apply to Bill" & vbCrLf & "                                    "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds a header cell with the ID thApproschdate. Its visibility is set when data binding
    ''' reaches it, not when it is built.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As HtmlTableCell
        Dim ctrl As HtmlTableCell = New HtmlTableCell("th")
        ctrl.TemplateControl = Me
        ctrl.ID = "thApproschdate"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                        <b>Approx.Sch.Date</b>" & vbCrLf & "                                                                    "))
        ' The handler runs during data binding, so the style reflects hidPackage as it is at bind
        ' time.
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control6
        Return ctrl
    End Function

    Public Sub __DataBinding__control6(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim cell As HtmlTableCell = CType(sender, HtmlTableCell)
        container = CType(cell.BindingContainer, RepeaterItem)
        ' When hidPackage has no text, the cell gets "Display:none"; otherwise it gets
        ' "Display:block;width: 99%;". IIf returns Object, so Convert.ToString turns the chosen
        ' constant into the attribute's string.
        CType(cell, IAttributeAccessor).SetAttribute("style", Convert.ToString(IIf(hidPackage.Value = "", "Display:none", "Display:block;width: 99%;"), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Fills the passed container with the table header. First comes the resource slice at 2040
    ''' with length 1157 (ending at 3197), then the thApproschdate cell, then closing tags for the
    ''' row and the thead. That makes the cell the last one in the header row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control5(ByVal __ctrl As Control)
        Dim headerCell As HtmlTableCell
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2040, 1157, True))
        headerCell = __BuildControl__control6()
        parser.AddParsedSubObject(headerCell)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                </tr>" & vbCrLf & "                                                            </thead>" & vbCrLf & "                                                    "))
    End Sub

    ''' <summary>
    ''' Three static pieces and two data-bound slots render interleaved: static 0, bound 0, static
    ''' 1, bound 1, static 2. Bound 0 lands inside the tdslno cell and bound 1 inside the wider
    ''' cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As DataBoundLiteralControl
        Dim ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(3, 2)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                                        <tr class=""TableData"">" & vbCrLf & "                                                            <td id=""tdslno"" style=""width: 1%;"">" & vbCrLf & "                                                                ")
        ctrl.SetStaticString(1, vbCrLf & "                                                            </td>" & vbCrLf & "                                                            <td style=""width: 50%;"">" & vbCrLf & "                                                                ")
        ctrl.SetStaticString(2, vbCrLf & "                                                                ")
        AddHandler ctrl.DataBinding, AddressOf __DataBind__control8
        Return ctrl
    End Function

    ''' <summary>
    ''' Fills the two slots from the repeater row. DataItem("Slno") is a late-bound default-member
    ''' call, which is allowed because this file does not turn Option Strict on. A missing column
    ''' therefore fails only at run time.
    ''' </summary>
    Public Sub __DataBind__control8(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, RepeaterItem)
        ' Convert.ToString turns Nothing or DBNull into an empty string, so a row with no value
        ' renders an empty cell instead of failing.
        literal.SetDataBoundString(0, Convert.ToString(container.DataItem("Slno"), CultureInfo.CurrentCulture))
        literal.SetDataBoundString(1, Convert.ToString(container.DataItem("Procedure"), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Builds a per-row hidden field. Each row repeats the ID hidPdCode, but every RepeaterItem is
    ''' a naming container, so the rendered names and IDs differ from row to row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidPdCode"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control9
        Return ctrl
    End Function

    Public Sub __DataBinding__control9(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(hidden.BindingContainer, RepeaterItem)
        ' Me.Eval reads from the data item currently being bound, which is this repeater row,
        ' through the page's data-binding context. The container variable is not what supplies the
        ' value.
        hidden.Value = Convert.ToString(Me.Eval("PD_CODE"), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidSlno"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control10
        Return ctrl
    End Function

    Public Sub __DataBinding__control10(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(hidden.BindingContainer, RepeaterItem)
        ' Copies the row's Itemslno into the hidSlno field of that row.
        hidden.Value = Convert.ToString(Me.Eval("Itemslno"), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnPackdpCode"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control11
        Return ctrl
    End Function

    Public Sub __DataBinding__control11(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(hidden.BindingContainer, RepeaterItem)
        ' Copies the row's PK_CODE into hdnPackdpCode. The same Eval pattern applies, and an empty
        ' value comes through as an empty string.
        hidden.Value = Convert.ToString(Me.Eval("PK_CODE"), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfdocode"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control12
        Return ctrl
    End Function

    Public Sub __DataBinding__control12(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(hidden.BindingContainer, RepeaterItem)
        ' Copies the row's DO_CODE into hfdocode for that row.
        hidden.Value = Convert.ToString(Me.Eval("DO_CODE"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds the per-row hfDoctor hidden field. Its value is assigned by __DataBinding__control13
    ''' when the row is bound.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfDoctor"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control13
        Return ctrl
    End Function
End Class
End Namespace
