Namespace ASP
Partial Public Class billing_billing_aspx
    Inherits Global.BL_Billing

    '''<summary>
    '''UpdatePanel1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UpdatePanel1 As Global.System.Web.UI.UpdatePanel

    'UpdatePanel1
    Private Function __BuildControlUpdatePanel1() As System.Web.UI.UpdatePanel

        ' Builds UpdatePanel1 and stores it in its field before the template and triggers are
        ' attached, so page code holding UpdatePanel1 refers to the same instance that ends up in
        ' the control tree.
        Dim __ctrl As System.Web.UI.UpdatePanel

        __ctrl = New System.Web.UI.UpdatePanel

        Me.UpdatePanel1 = __ctrl

        ' Only a delegate is stored here; __BuildControl__control3 creates the panel's children
        ' when the template is instantiated, not at this point.
        __ctrl.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf __BuildControl__control3)
        __ctrl.ID = "UpdatePanel1"

        ' Triggers are filled after the ID is set. Each trigger names another control by string
        ' ID, which the panel resolves at run time, so renaming one of those controls without
        ' changing its trigger raises an error instead of silently dropping the partial update.
        Me.__BuildControl__control417(__ctrl.Triggers)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds sixteen asynchronous postback triggers, built by __BuildControl__control418 through
    ''' __BuildControl__control433, in that order. When any listed control raises its named event,
    ''' the page posts back asynchronously and this panel's content is refreshed instead of the
    ''' whole page. Adding another control means writing one more builder and one more Add call
    ''' here.
    ''' </summary>
    Private Sub __BuildControl__control417(ByVal __ctrl As System.Web.UI.UpdatePanelTriggerCollection)

        ' One variable is reused for every trigger; each Add stores the current trigger before the
        ' variable is reassigned, so the collection keeps all of them.
        Dim t As System.Web.UI.AsyncPostBackTrigger

        t = Me.__BuildControl__control418

        __ctrl.Add(t)

        t = Me.__BuildControl__control419

        __ctrl.Add(t)

        t = Me.__BuildControl__control420

        __ctrl.Add(t)

        t = Me.__BuildControl__control421

        __ctrl.Add(t)

        t = Me.__BuildControl__control422

        __ctrl.Add(t)

        t = Me.__BuildControl__control423

        __ctrl.Add(t)

        t = Me.__BuildControl__control424

        __ctrl.Add(t)

        t = Me.__BuildControl__control425

        __ctrl.Add(t)

        t = Me.__BuildControl__control426

        __ctrl.Add(t)

        t = Me.__BuildControl__control427

        __ctrl.Add(t)

        t = Me.__BuildControl__control428

        __ctrl.Add(t)

        t = Me.__BuildControl__control429

        __ctrl.Add(t)

        t = Me.__BuildControl__control430

        __ctrl.Add(t)

        t = Me.__BuildControl__control431

        __ctrl.Add(t)

        t = Me.__BuildControl__control432

        __ctrl.Add(t)

        t = Me.__BuildControl__control433

        __ctrl.Add(t)

    End Sub

    Private Function __BuildControl__control418() As System.Web.UI.AsyncPostBackTrigger

        Dim __ctrl As New System.Web.UI.AsyncPostBackTrigger

        ' EventName must be an event the target control exposes. Most triggers use ServerClick,
        ' which HTML button controls raise. The three that use Click (btBillSave,
        ' btnSearchPatient, btSave) need targets that raise Click, and a name the control lacks is
        ' reported as an error at run time.
        __ctrl.ControlID = "btnApplyDiscount"
        __ctrl.EventName = "ServerClick"

        Return __ctrl

    End Function

    Private Function __BuildControl__control419() As System.Web.UI.AsyncPostBackTrigger

        Dim __ctrl As New System.Web.UI.AsyncPostBackTrigger

        __ctrl.ControlID = "btSearchByPack"
        __ctrl.EventName = "ServerClick"

        Return __ctrl

    End Function

    Private Function __BuildControl__control420() As System.Web.UI.AsyncPostBackTrigger

        Dim __ctrl As New System.Web.UI.AsyncPostBackTrigger

        __ctrl.ControlID = "btDeleteBillDetl"
        __ctrl.EventName = "ServerClick"

        Return __ctrl

    End Function

    Private Function __BuildControl__control421() As System.Web.UI.AsyncPostBackTrigger

        Dim __ctrl As New System.Web.UI.AsyncPostBackTrigger

        __ctrl.ControlID = "btAmount"
        __ctrl.EventName = "ServerClick"

        Return __ctrl

    End Function

    Private Function __BuildControl__control422() As System.Web.UI.AsyncPostBackTrigger

        Dim __ctrl As New System.Web.UI.AsyncPostBackTrigger

        __ctrl.ControlID = "btBillSave"
        __ctrl.EventName = "Click"

        Return __ctrl

    End Function

    Private Function __BuildControl__control423() As System.Web.UI.AsyncPostBackTrigger

        Dim __ctrl As New System.Web.UI.AsyncPostBackTrigger

        __ctrl.ControlID = "btnScheme"
        __ctrl.EventName = "ServerClick"

        Return __ctrl

    End Function

    Private Function __BuildControl__control424() As System.Web.UI.AsyncPostBackTrigger

        Dim __ctrl As New System.Web.UI.AsyncPostBackTrigger

        __ctrl.ControlID = "btSchemeDetails"
        __ctrl.EventName = "ServerClick"

        Return __ctrl

    End Function

    Private Function __BuildControl__control425() As System.Web.UI.AsyncPostBackTrigger

        Dim __ctrl As New System.Web.UI.AsyncPostBackTrigger

        __ctrl.ControlID = "btClearGrid"
        __ctrl.EventName = "ServerClick"

        Return __ctrl

    End Function

    Private Function __BuildControl__control426() As System.Web.UI.AsyncPostBackTrigger

        Dim __ctrl As New System.Web.UI.AsyncPostBackTrigger

        __ctrl.ControlID = "btSchemeApproval"
        __ctrl.EventName = "ServerClick"

        Return __ctrl

    End Function

    Private Function __BuildControl__control427() As System.Web.UI.AsyncPostBackTrigger

        Dim __ctrl As New System.Web.UI.AsyncPostBackTrigger

        __ctrl.ControlID = "btnSearchPatient"
        __ctrl.EventName = "Click"

        Return __ctrl

    End Function

    Private Function __BuildControl__control428() As System.Web.UI.AsyncPostBackTrigger

        Dim __ctrl As New System.Web.UI.AsyncPostBackTrigger

        __ctrl.ControlID = "btGenerateVisit"
        __ctrl.EventName = "ServerClick"

        Return __ctrl

    End Function

    Private Function __BuildControl__control429() As System.Web.UI.AsyncPostBackTrigger

        Dim __ctrl As New System.Web.UI.AsyncPostBackTrigger

        __ctrl.ControlID = "btnPkDoctor"
        __ctrl.EventName = "ServerClick"

        Return __ctrl

    End Function

    Private Function __BuildControl__control430() As System.Web.UI.AsyncPostBackTrigger

        Dim __ctrl As New System.Web.UI.AsyncPostBackTrigger

        __ctrl.ControlID = "btSplitQty"
        __ctrl.EventName = "ServerClick"

        Return __ctrl

    End Function

    Private Function __BuildControl__control431() As System.Web.UI.AsyncPostBackTrigger

        Dim __ctrl As New System.Web.UI.AsyncPostBackTrigger

        __ctrl.ControlID = "btSave"
        __ctrl.EventName = "Click"

        Return __ctrl

    End Function

    Private Function __BuildControl__control432() As System.Web.UI.AsyncPostBackTrigger

        Dim __ctrl As New System.Web.UI.AsyncPostBackTrigger

        __ctrl.ControlID = "btGetTax"
        __ctrl.EventName = "ServerClick"

        Return __ctrl

    End Function

    Private Function __BuildControl__control433() As System.Web.UI.AsyncPostBackTrigger

        Dim __ctrl As New System.Web.UI.AsyncPostBackTrigger

        __ctrl.ControlID = "btnChangeScheme"
        __ctrl.EventName = "ServerClick"

        Return __ctrl

    End Function

    '''<summary>
    '''hdnisadv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnisadv As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    'hdnisadv
    Private Function __BuildControlhdnisadv() As System.Web.UI.HtmlControls.HtmlInputHidden

        ' Gets an explicit empty Value, so it renders with an empty value attribute.
        ' hidTotalAdvance and hidAdvanceSettle get no Value at all and render without one.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        Me.hdnisadv = __ctrl

        __ctrl.TemplateControl = Me

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdnisadv"
        __ctrl.Value = ""

        Return __ctrl

    End Function

    '''<summary>
    '''hidTotalAdvance control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hidTotalAdvance As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    'hidTotalAdvance
    Private Function __BuildControlhidTotalAdvance() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        ' With no Value assigned, hidTotalAdvance.Value reads as an empty string until server code
        ' sets it or a postback supplies the submitted form value.
        Me.hidTotalAdvance = __ctrl

        __ctrl.TemplateControl = Me

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidTotalAdvance"

        Return __ctrl

    End Function

    '''<summary>
    '''hidAdvanceSettle control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hidAdvanceSettle As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    'hidAdvanceSettle
    Private Function __BuildControlhidAdvanceSettle() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        Me.hidAdvanceSettle = __ctrl

        __ctrl.TemplateControl = Me

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidAdvanceSettle"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:10px")

        Return __ctrl

    End Function

    '''<summary>
    '''chkAdvNotReq control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkAdvNotReq As Global.System.Web.UI.WebControls.CheckBox

    'chkAdvNotReq
    Private Function __BuildControlchkAdvNotReq() As System.Web.UI.WebControls.CheckBox

        ' The checkbox gets no Text or Checked value here, so what it shows on first render comes
        ' from the theme skin or from later page code.
        Dim __ctrl As System.Web.UI.WebControls.CheckBox

        __ctrl = New System.Web.UI.WebControls.CheckBox

        Me.chkAdvNotReq = __ctrl

        ' ApplyStyleSheetSkin runs before the ID is set, so the page theme's default CheckBox skin
        ' is applied to this control.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "chkAdvNotReq"

        Return __ctrl

    End Function

    '''<summary>
    '''grdAdvance control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents grdAdvance As Global.System.Web.UI.WebControls.Repeater

    'grdAdvance
    Private Function __BuildControlgrdAdvance() As System.Web.UI.WebControls.Repeater

        ' The header and footer templates are instantiated once each and the item template once
        ' per data row when grdAdvance is data-bound. No alternating or separator template is set,
        ' so every row uses the same item markup.
        Dim __ctrl As System.Web.UI.WebControls.Repeater

        __ctrl = New System.Web.UI.WebControls.Repeater

        Me.grdAdvance = __ctrl

        ' Templates are delegates to the builders below; nothing inside the repeater exists until
        ' data binding creates its items.
        __ctrl.HeaderTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control435)
        __ctrl.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control436)
        __ctrl.FooterTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control441)
        __ctrl.ID = "grdAdvance"

        Return __ctrl

    End Function

    ''' <summary>
    ''' The whole header is one static literal whose text is read from the page's resource block by
    ''' offset and length. It contains no server control that code could reach.
    ''' </summary>
    Private Sub __BuildControl__control435(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = __ctrl

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24183, 1686, True))

    End Sub

    ''' <summary>
    ''' Builds one row per data item. The children must stay in this order because their text is
    ''' written out back to back: the row opening from control437, the hidden ar_slno field, the run
    ''' of cells from control439, the advance input, then the literal that closes the last cell and
    ''' the row. Each RepeaterItem is a naming container, so the repeated IDs hdnarslno and
    ''' txtadvanceas get a distinct client ID per row.
    ''' </summary>
    Private Sub __BuildControl__control436(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = __ctrl

        Dim t As System.Web.UI.DataBoundLiteralControl

        t = Me.__BuildControl__control437

        __parser.AddParsedSubObject(t)

        Dim t0 As System.Web.UI.HtmlControls.HtmlInputHidden

        t0 = Me.__BuildControl__control438

        __parser.AddParsedSubObject(t0)

        Dim t1 As System.Web.UI.DataBoundLiteralControl

        t1 = Me.__BuildControl__control439

        __parser.AddParsedSubObject(t1)

        Dim t2 As System.Web.UI.HtmlControls.HtmlInputText

        t2 = Me.__BuildControl__control440

        __parser.AddParsedSubObject(t2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" &
                                        vbCrLf & "                                        </tr>" & vbCrLf & "                                    "))

    End Sub

    Private Function __BuildControl__control437() As System.Web.UI.DataBoundLiteralControl

        ' Two static strings and one bound slot render as static 0, bound 0, static 1, so AR_no
        ' lands inside the row's id attribute. For an AR_no of 15 the output contains id='15'>
        ' followed by the opening of the first cell, which the next two controls fill.
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, vbCrLf & vbCrLf & "                                        <tr style=""background: white;"" id='")
        __ctrl.SetStaticString(1, "'>" & vbCrLf & "                                            <td class=''>" & vbCrLf & "                                                ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control437

        Return __ctrl

    End Function

    Public Sub __DataBind__control437(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        ' BindingContainer is the RepeaterItem for the current row, so Container.DataItem is that
        ' row's source object. The string-keyed lookup is late-bound and fails if the column is
        ' absent.
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' Convert.ToString turns DBNull into an empty string, which would leave the row's id
        ' attribute empty.
        target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("AR_no"), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    Private Function __BuildControl__control438() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.TemplateControl = Me

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' This hidden field is built per row and is not stored in any page field; server code
        ' reaches it through FindControl on the RepeaterItem.
        __ctrl.ID = "hdnarslno"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control438

        Return __ctrl

    End Function

    Public Sub __DataBinding__control438(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' Copies ar_slno into this row's hidden field, so the value goes back with the form on
        ' postback alongside the same row's txtadvanceas input.
        target.Value = System.Convert.ToString(Container.DataItem("ar_slno"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    Private Function __BuildControl__control439() As System.Web.UI.DataBoundLiteralControl

        ' Seven static strings interleave with six bound values: static 0, bound 0, static 1, and
        ' so on up to bound 5 and static 6. Bound 0 finishes the first cell begun by control437.
        ' Bounds 1 to 5 fill the date, description, amount, settled and balance cells, and static
        ' 6 opens the last cell, where txtadvanceas is placed.
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(7, 6)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, vbCrLf & "                                                ")
        __ctrl.SetStaticString(1, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td class=''>" & vbCrLf & "                                                ")
        __ctrl.SetStaticString(2, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td class=''>" & vbCrLf & "                                                ")
        ' The RecClass, SetClass and BalClass names are the only markers on the amount, settled
        ' and balance cells, so renaming one changes what any stylesheet or script selecting it
        ' finds.
        __ctrl.SetStaticString(3, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td class='TAR RecClass'>" & vbCrLf & "                                                ")
        __ctrl.SetStaticString(4, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td class='TAR SetClass'>" & vbCrLf & "                                                ")
        __ctrl.SetStaticString(5, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td class='TAR BalClass'>" & vbCrLf & "                                                ")
        __ctrl.SetStaticString(6, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td class='TAR'>" & vbCrLf & "                                                ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control439

        Return __ctrl

    End Function

    Public Sub __DataBind__control439(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("AR_no"), System.Globalization.CultureInfo.CurrentCulture))
        ' The date uses a 12-hour clock with the current culture's AM/PM designator and date
        ' separator. A time of 14:05:09 renders as 02:05:09 PM under a culture whose designator is
        ' PM, and a DBNull date gives an empty cell.
        target.SetDataBoundString(1, System.Convert.ToString(String.Format("{0:dd/MM/yyyy hh:mm:ss tt}", Container.DataItem("ARD_DATE")), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(2, System.Convert.ToString(Container.DataItem("ARC_DESCRIPTION"), System.Globalization.CultureInfo.CurrentCulture))
        ' hidDecimal.Value is parsed with CDbl for every row; exactly 3 selects three decimals and
        ' any other number selects two, while a non-numeric value such as an empty string throws.
        ' IIf evaluates both formats each time and keeps one. For 1234.5 the cell shows 1234.500
        ' with 3 and 1234.50 otherwise, with no group separators and the current culture's decimal
        ' mark.
        target.SetDataBoundString(3, System.Convert.ToString(IIf(CDbl(hidDecimal.Value) = 3, String.Format("{0:f3}", Container.DataItem("ARN_AMOUNT")), String.Format("{0:f2}", Container.DataItem("ARN_AMOUNT"))), System.Globalization.CultureInfo.CurrentCulture))
        ' Settled and balance amounts use the same test on the same hidDecimal value, so all three
        ' money cells in a row show the same number of decimals.
        target.SetDataBoundString(4, System.Convert.ToString(IIf(CDbl(hidDecimal.Value) = 3, String.Format("{0:f3}", Container.DataItem("ARN_SETTLEDAMT")), String.Format("{0:f2}", Container.DataItem("ARN_SETTLEDAMT"))), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(5, System.Convert.ToString(IIf(CDbl(hidDecimal.Value) = 3, String.Format("{0:f3}", Container.DataItem("BALANCE")), String.Format("{0:f2}", Container.DataItem("BALANCE"))), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    Private Function __BuildControl__control440() As System.Web.UI.HtmlControls.HtmlInputText

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText

        __ctrl.TemplateControl = Me

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "txtadvanceas"
        ' The advance and txtDecimal classes are this input's only markers for client script and
        ' styles. onfocus selects the existing text so typing replaces it, and onkeypress lets the
        ' return value of NumbersOnly decide whether the keystroke is kept.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "advance txtDecimal")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onfocus", "this.select();")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align: right; width: 85%")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control440

        Return __ctrl

    End Function

    Public Sub __DataBinding__control440(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputText = CType(sender, System.Web.UI.HtmlControls.HtmlInputText)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' Prefills the row's advance input from the Advance column with plain Convert.ToString,
        ' without the hidDecimal rule used for the other amounts, so its decimals follow the data
        ' value itself.
        target.Value = System.Convert.ToString(Container.DataItem("Advance"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    Private Sub __BuildControl__control441(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = __ctrl

        ' The footer opens with a static literal from the resource block, then the total input.
        ' The trailing literal closes the last cell, the row and the table, so earlier markup must
        ' open that table for the output to balance.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(25869, 501, True))

        Dim t As System.Web.UI.HtmlControls.HtmlInputText

        t = Me.__BuildControl__control442

        __parser.AddParsedSubObject(t)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("                                      " & vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        </table>" & vbCrLf & "                                    "))

    End Sub

    Private Function __BuildControl__control442() As System.Web.UI.HtmlControls.HtmlInputText

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText

        __ctrl.TemplateControl = Me

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        ' Like the item controls, this footer input is not stored in a page field; server code
        ' reaches it through FindControl on the footer item.
        __ctrl.ID = "txttotaladvance"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "txtDecimal")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align: right;width: 85%")
        ' Starts at 0.00, which has two decimals whatever hidDecimal holds.
        __ctrl.Value = "0.00"
        ' Disabled renders the disabled attribute, and browsers do not submit disabled inputs, so
        ' on postback the server receives no value for this field.
        __ctrl.Disabled = True

        Return __ctrl

    End Function

    '''<summary>
    '''divadvance control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divadvance As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    'divadvance
    Private Function __BuildControldivadvance() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Popup container kept hidden by display: none. It stays hidden until its style is
        ' changed, either by script or by server code through the divadvance field.
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.divadvance = __ctrl

        __ctrl.TemplateControl = Me

        __ctrl.ID = "divadvance"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Popup")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = __ctrl

        ' Children are appended in document order: the opening table markup, chkAdvNotReq in a
        ' right-aligned cell, a static literal from the resource block, the grdAdvance repeater,
        ' then the closing markup. Reordering these breaks the table nesting.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                 <table style=""width:100%"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""text-align:right"">" & vbCrLf & "                            "))

        Dim t As System.Web.UI.WebControls.CheckBox

        t = Me.__BuildControlchkAdvNotReq

        __parser.AddParsedSubObject(t)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(26370, 288, True))

        Dim t0 As System.Web.UI.WebControls.Repeater

        t0 = Me.__BuildControlgrdAdvance

        __parser.AddParsedSubObject(t0)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Fills UpdatePanel5 with the three page-level hidden fields and the advance popup, so all of
    ''' them are re-rendered whenever that panel updates.
    ''' </summary>
    Private Sub __BuildControl__control434(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("                  " & vbCrLf & "                "))

        Dim t As System.Web.UI.HtmlControls.HtmlInputHidden

        t = Me.__BuildControlhdnisadv

        __parser.AddParsedSubObject(t)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))

        ' The same variable is reused for all three hidden fields, since each is added to the
        ' parent before the variable is reassigned.
        t = Me.__BuildControlhidTotalAdvance

        __parser.AddParsedSubObject(t)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))

        t = Me.__BuildControlhidAdvanceSettle

        __parser.AddParsedSubObject(t)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))

        Dim t0 As System.Web.UI.HtmlControls.HtmlGenericControl

        t0 = Me.__BuildControldivadvance

        __parser.AddParsedSubObject(t0)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))

    End Sub

    '''<summary>
    '''UpdatePanel5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UpdatePanel5 As Global.System.Web.UI.UpdatePanel

    'UpdatePanel5
    Private Function __BuildControlUpdatePanel5() As System.Web.UI.UpdatePanel

        Dim __ctrl As System.Web.UI.UpdatePanel

        __ctrl = New System.Web.UI.UpdatePanel

        Me.UpdatePanel5 = __ctrl

        ' No triggers or UpdateMode are set for UpdatePanel5, so it keeps the UpdatePanel default
        ' of refreshing on every asynchronous postback, including those raised through
        ' UpdatePanel1's triggers.
        __ctrl.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control434)
        __ctrl.ID = "UpdatePanel5"

        Return __ctrl

    End Function

    '''<summary>
    '''btnDetailView control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btnDetailView As Global.System.Web.UI.HtmlControls.HtmlInputButton

    'btnDetailView
    Private Function __BuildControlbtnDetailView() As System.Web.UI.HtmlControls.HtmlInputButton

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputButton

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputButton

        Me.btnDetailView = __ctrl

        __ctrl.TemplateControl = Me

        ' type button means a click does not submit the form by itself, and this builder attaches
        ' no ServerClick handler.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "button")
        __ctrl.ID = "btnDetailView"
        __ctrl.Value = "Detail View"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton")

        Return __ctrl

    End Function

End Class
End Namespace
