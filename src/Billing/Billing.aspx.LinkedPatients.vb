Option Explicit On


Namespace ASP
Partial Public Class billing_billing_aspx
    Inherits Global.BL_Billing

    '''<summary>
    '''rptlinkedpatient control.
    '''</summary>
    Protected WithEvents rptlinkedpatient As Global.System.Web.UI.WebControls.Repeater

    '''<summary>
    '''DivLinkPatient control.
    '''</summary>
    Protected WithEvents DivLinkPatient As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UpdatePanel3 control.
    '''</summary>
    Protected WithEvents UpdatePanel3 As Global.System.Web.UI.UpdatePanel

    '''<summary>
    '''Divproced control.
    '''</summary>
    Protected WithEvents Divproced As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    ''' <summary>
    ''' Runs when a row's literal data-binds and fills its five value slots: patient name, gender,
    ''' joined address, mobile number and relation. A DataBoundLiteralControl renders static string
    ''' 0, then value 0, then static string 1, then value 1, and so on, so slot n lands between
    ''' static strings n and n+1. The indexes here must follow the order of the static strings in
    ''' the matching literal. Each value is converted with the current culture and HTML-encoded
    ''' before output.
    ''' </summary>
    Public Sub __DataBind__control504(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim boundLiteral As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        ' The literal's binding container must be a RepeaterItem; anywhere else this cast throws
        ' InvalidCastException. DataItem is read late-bound by column name, so each row object
        ' must expose these exact column names.
        Dim container As System.Web.UI.WebControls.RepeaterItem = CType(boundLiteral.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        boundLiteral.SetDataBoundString(0, System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(container.DataItem("PTC_PTNAME"), System.Globalization.CultureInfo.CurrentCulture)))
        boundLiteral.SetDataBoundString(1, System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(container.DataItem("Gender"), System.Globalization.CultureInfo.CurrentCulture)))
        ' The three address parts are joined with + and no separator, so the string values "12
        ' Main St" and "Riverside" render as "12 Main StRiverside".
        boundLiteral.SetDataBoundString(2, System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(container.DataItem("PTC_LOADD1") + container.DataItem("PTC_LOADD2") + container.DataItem("PTC_LOADD4"), System.Globalization.CultureInfo.CurrentCulture)))
        boundLiteral.SetDataBoundString(3, System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(container.DataItem("PTC_MOBILE"), System.Globalization.CultureInfo.CurrentCulture)))
        boundLiteral.SetDataBoundString(4, System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(container.DataItem("relations"), System.Globalization.CultureInfo.CurrentCulture)))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control505() As System.Web.UI.WebControls.CheckBox
        ' Per-row CheckBox "chkcheck". RepeaterItem is a naming container, so each row gets its
        ' own client ID even though the server ID repeats, and server code must find the box per
        ' item with FindControl.
        Dim checkBox As New System.Web.UI.WebControls.CheckBox()
        checkBox.TemplateControl = Me
        ' Applies the page theme's skin for CheckBox before the ID or any later property is set,
        ' so values assigned afterwards take precedence over the skin.
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "chkcheck"
        Return checkBox
    End Function

    ''' <summary>
    ''' Item template: runs once for each data row, and __ctrl is that row's RepeaterItem. Children
    ''' are added in render order: head literal, hidden field, bound literal, checkbox, then closing
    ''' markup. Reordering these calls reorders the row's HTML.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control501(ByVal __ctrl As System.Web.UI.Control)
        Dim headLiteral As System.Web.UI.DataBoundLiteralControl = __BuildControl__control502()
        Dim hiddenField As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim boundLiteral As System.Web.UI.DataBoundLiteralControl
        Dim checkBox As System.Web.UI.WebControls.CheckBox
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(headLiteral)
        hiddenField = __BuildControl__control503()
        parser.AddParsedSubObject(hiddenField)
        boundLiteral = __BuildControl__control504()
        parser.AddParsedSubObject(boundLiteral)
        checkBox = __BuildControl__control505()
        parser.AddParsedSubObject(checkBox)
        ' Closing markup ends the cell and row opened earlier in this same item, so each item's
        ' HTML stays self-contained.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </body>" & vbCrLf & "                            "))
    End Sub

    ''' <summary>
    ''' Footer template: emitted once after all items. It closes the table element left open by the
    ''' markup before the items, so changes to that opening markup must be matched here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control506(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                </table>" & vbCrLf & "                            "))
    End Sub

    ''' <summary>
    ''' Builds the linked-patient repeater. The field is assigned before the templates are set, so
    ''' page code can reach rptlinkedpatient as soon as the tree exists. The templates only run when
    ''' the repeater is data-bound: the header once, the item template once per row, and the footer
    ''' once. With an empty source, only the header and footer markup appear.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlrptlinkedpatient() As System.Web.UI.WebControls.Repeater
        Dim repeater As New System.Web.UI.WebControls.Repeater()
        rptlinkedpatient = repeater
        repeater.HeaderTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control500))
        repeater.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control501))
        repeater.FooterTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control506))
        repeater.ID = "rptlinkedpatient"
        Return repeater
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDivLinkPatient() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' The div carries a title of "Linked Patients" and is rendered with display:none. It is in
        ' the page but invisible until its style changes.
        Dim div As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        DivLinkPatient = div
        div.TemplateControl = Me
        div.ID = "DivLinkPatient"
        CType(div, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Linked Patients")
        CType(div, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim repeater As System.Web.UI.WebControls.Repeater
        ' The repeater is the div's only server child. It sits between whitespace literals that
        ' keep the rendered indentation.
        Dim parser As System.Web.UI.IParserAccessor = div
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
        repeater = __BuildControlrptlinkedpatient()
        parser.AddParsedSubObject(repeater)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Return div
    End Function

    ''' <summary>
    ''' Content template of UpdatePanel3. It holds only DivLinkPatient and its repeater, so an
    ''' asynchronous refresh of this panel re-renders the hidden div with whatever rows the repeater
    ''' holds at that moment.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control499(ByVal __ctrl As System.Web.UI.Control)
        Dim div As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
        div = __BuildControlDivLinkPatient()
        parser.AddParsedSubObject(div)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
    End Sub

    ''' <summary>
    ''' The ServerClick of the control with ID "btlinked" becomes an asynchronous postback for
    ''' UpdatePanel3. The ID is resolved when the panel initializes, and the UpdatePanel throws if
    ''' no control with that ID is found. That control must also expose an event named ServerClick.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control508() As System.Web.UI.AsyncPostBackTrigger
        Dim trigger As New System.Web.UI.AsyncPostBackTrigger()
        trigger.ControlID = "btlinked"
        trigger.EventName = "ServerClick"
        Return trigger
    End Function

    ''' <summary>
    ''' Adds the single trigger to the panel's trigger collection; no other trigger is registered
    ''' for this panel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control507(ByVal __ctrl As System.Web.UI.UpdatePanelTriggerCollection)
        Dim trigger As System.Web.UI.AsyncPostBackTrigger = __BuildControl__control508()
        __ctrl.Add(trigger)
    End Sub

    ''' <summary>
    ''' Builds UpdatePanel3: its content template wraps the linked-patient div, and its trigger list
    ''' is filled after the template is assigned. Clicking "btlinked" posts back asynchronously, and
    ''' only this panel's markup is re-rendered in the browser.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlUpdatePanel3() As System.Web.UI.UpdatePanel
        Dim panel As New System.Web.UI.UpdatePanel()
        UpdatePanel3 = panel
        panel.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control499))
        panel.ID = "UpdatePanel3"
        __BuildControl__control507(panel.Triggers)
        Return panel
    End Function

    ''' <summary>
    ''' Popup container, rendered hidden with overflow:auto, so its content scrolls when shown
    ''' instead of stretching the page. Its children, in render order, are a plain message div,
    ''' UpdatePanel2, markup from the page's string resource, UpdatePanel3, and trailing whitespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDivproced() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Divproced = div
        div.ID = "Divproced"
        CType(div, System.Web.UI.IAttributeAccessor).SetAttribute("class", "LGBorder LGShadow Popup")
        CType(div, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;overflow:auto;")
        Dim panel2, panel3 As System.Web.UI.UpdatePanel
        Dim parser As System.Web.UI.IParserAccessor = div
        ' divmessg is part of a literal string, not a server control. Server code cannot reach it;
        ' only client-side script can fill or show it.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            <div id=""divmessg"" class=""divNormalMessage"" style=""display: none"">" & vbCrLf & "            </div>" & vbCrLf & "            "))
        panel2 = __BuildControlUpdatePanel2()
        parser.AddParsedSubObject(panel2)
        ' Emits a block of static markup stored in the page's string resource rather than in an
        ' inline string.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(27972, 1060, True))
        panel3 = __BuildControlUpdatePanel3()
        parser.AddParsedSubObject(panel3)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                       " & vbCrLf & "        "))
        Return div
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control511() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Empty server-side label lblPtno. It is created inside a template, so server code must
        ' reach it through FindControl on the templated container before setting its content.
        Dim label As New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        label.TemplateControl = Me
        label.ID = "lblPtno"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control512() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Empty server-side label lblPtname. Like lblPtno, it is only reachable through its
        ' template container.
        Dim label As New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        label.TemplateControl = Me
        label.ID = "lblPtname"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control513() As System.Web.UI.HtmlControls.HtmlInputCheckBox
        ' Select-all checkbox, checked at first render. It shares the class prSelect with the
        ' per-row boxes of non-package rows (see __DataBinding__control520), so client code that
        ' selects by that class also picks up this box.
        Dim checkBox As New System.Web.UI.HtmlControls.HtmlInputCheckBox()
        checkBox.TemplateControl = Me
        CType(checkBox, System.Web.UI.IAttributeAccessor).SetAttribute("type", "checkbox")
        checkBox.ID = "chkAllReq"
        CType(checkBox, System.Web.UI.IAttributeAccessor).SetAttribute("class", "prSelect")
        checkBox.Checked = True
        Return checkBox
    End Function

    ''' <summary>
    ''' Builds a table header: resource markup, the patient-number label, a four-column "Patient
    ''' Name" cell with its label, more resource markup, and the select-all checkbox. It then closes
    ''' the header row and thead. It adds no data-bound controls, so binding changes nothing here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control510(ByVal __ctrl As System.Web.UI.Control)
        Dim numberLabel, nameLabel As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim checkBox As System.Web.UI.HtmlControls.HtmlInputCheckBox
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(29032, 418, True))
        numberLabel = __BuildControl__control511()
        parser.AddParsedSubObject(numberLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        </th>" & vbCrLf & "                                        <th style=""font-weight: bold;font-size:12px !important"" colspan=""4"">Patient Name : "))
        nameLabel = __BuildControl__control512()
        parser.AddParsedSubObject(nameLabel)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(29450, 1157, True))
        checkBox = __BuildControl__control513()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("                                           " & vbCrLf & "                                        </th>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </thead>" & vbCrLf & "                        "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control518() As System.Web.UI.DataBoundLiteralControl
        ' Literal with 8 static strings and 7 value slots, rendered as static 0, value 0, and so
        ' on to value 6, then static 7. The values are: 0 Type, 1 Date, 2 Ordered Date, 3 the
        ' doctor name after "Dr. ", 4 Request From, 5 written inside the style attribute of the
        ' instruction div, and 6 the instruction text. Adding a field means raising both counts
        ' and shifting the later indexes in __DataBind__control518.
        Dim boundLiteral As New System.Web.UI.DataBoundLiteralControl(8, 7)
        boundLiteral.SetStaticString(0, vbCrLf & "                                    <div class=""lblToGivDate"" style=""float: left; width: 6%;"">" & vbCrLf & "                                        Type:     " & vbCrLf & "                                        <span style=""font-weight: bold; font-size: 11px;"">" & vbCrLf & "                                            ")
        boundLiteral.SetStaticString(1, vbCrLf & "                                        </span>" & vbCrLf & "                                    </div>" & vbCrLf & "                                    <div class=""lblToGivDate"" style=""float: left; width: 10%;"">" & vbCrLf & "                                        Date:  " & vbCrLf & "                                        <span style=""font-weight: bold; font-size: 11px;"">   " & vbCrLf & "                                            ")
        boundLiteral.SetStaticString(2, vbCrLf & "                                        </span>" & vbCrLf & "                                    </div>" & vbCrLf & "                                    <div class=""lblToGivDate"" style=""float: left; width: 25%;"">" & vbCrLf & "                                        Ordered Date:     " & vbCrLf & "                                        <span style=""font-weight: bold; font-size: 11px;"">" & vbCrLf & "                                            ")
        boundLiteral.SetStaticString(3, "      " & vbCrLf & "                                        </span>                                  " & vbCrLf & "                                    </div>" & vbCrLf & "                                    <div style=""float: left; width: 34%;"">" & vbCrLf & "                                        Requested Doctor: " & vbCrLf & "                                        <span style=""font-weight: bold; font-size: 11px;"">" & vbCrLf & "                                            Dr. ")
        boundLiteral.SetStaticString(4, vbCrLf & "                                        </span>" & vbCrLf & "                                    </div>" & vbCrLf & "                                    <div class=""lblToGivDate"" style=""float: left; width: 25%;"">" & vbCrLf & "                                        Request From:" & vbCrLf & "                                        <span style=""font-weight: bold; font-size: 11px;"">   " & vbCrLf & "                                            ")
        boundLiteral.SetStaticString(5, vbCrLf & "                                        </span>" & vbCrLf & "                                    </div>" & vbCrLf & "                                    <br />                                    " & vbCrLf & "                                    <div style='")
        ' This static string closes the style='...' attribute that static string 5 opens. Value
        ' slot 5 therefore sits inside single quotes.
        boundLiteral.SetStaticString(6, "'>" & vbCrLf & "                                        Instruction to cashier :" & vbCrLf & "                                        <span style=""font-style:italic"">")
        boundLiteral.SetStaticString(7, "</span>" & vbCrLf & "                                    </div>" & vbCrLf & "                                ")
        ' Without this handler, the seven slots stay empty and only the static captions render.
        AddHandler boundLiteral.DataBinding, AddressOf __DataBind__control518
        Return boundLiteral
    End Function

    ''' <summary>
    ''' Fills slots 0 to 6 from the current row, in the order the static strings expect. Dates are
    ''' converted with the current culture, so their text format follows the server's culture
    ''' settings.
    ''' </summary>
    Public Sub __DataBind__control518(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim boundLiteral As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim container As System.Web.UI.WebControls.RepeaterItem = CType(boundLiteral.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        boundLiteral.SetDataBoundString(0, System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(container.DataItem("Type"), System.Globalization.CultureInfo.CurrentCulture)))
        boundLiteral.SetDataBoundString(1, System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(container.DataItem("Prd_Date"), System.Globalization.CultureInfo.CurrentCulture)))
        boundLiteral.SetDataBoundString(2, System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(container.DataItem("Prd_Ordered_Date"), System.Globalization.CultureInfo.CurrentCulture)))
        boundLiteral.SetDataBoundString(3, System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(container.DataItem("DOC_NAME"), System.Globalization.CultureInfo.CurrentCulture)))
        boundLiteral.SetDataBoundString(4, System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(container.DataItem("Ouc_Desc"), System.Globalization.CultureInfo.CurrentCulture)))
        ' Shows or hides the instruction block. A DBNull Prc_Drcomments gives style
        ' 'Display:none'. Any other value, even an empty string, gives 'float: left; width: 35%;',
        ' and the block shows. Only these two fixed strings can reach the attribute, and this slot
        ' is not HTML-encoded.
        boundLiteral.SetDataBoundString(5, System.Convert.ToString(IIf(IsDBNull(container.DataItem("Prc_Drcomments")), "Display:none", "float: left; width: 35%;"), System.Globalization.CultureInfo.CurrentCulture))
        ' Convert.ToString turns DBNull into an empty string, so a null comment yields an empty
        ' span inside the hidden block.
        boundLiteral.SetDataBoundString(6, System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(container.DataItem("Prc_Drcomments"), System.Globalization.CultureInfo.CurrentCulture)))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control517() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Cell spanning five columns that holds the order-details literal for one row.
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 15%;")
        cell.ColSpan = 5
        Dim boundLiteral As System.Web.UI.DataBoundLiteralControl = __BuildControl__control518()
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(boundLiteral)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control520() As System.Web.UI.HtmlControls.HtmlInputCheckBox
        ' Per-row selection checkbox "chkAllitem". Its class and checked state are set only during
        ' data binding; before binding, it has no class and is unchecked.
        Dim checkBox As New System.Web.UI.HtmlControls.HtmlInputCheckBox()
        CType(checkBox, System.Web.UI.IAttributeAccessor).SetAttribute("type", "checkbox")
        checkBox.ID = "chkAllitem"
        CType(checkBox, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right:5px")
        AddHandler checkBox.DataBinding, AddressOf __DataBinding__control520
        Return checkBox
    End Function

    Public Sub __DataBinding__control520(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim checkBox As System.Web.UI.HtmlControls.HtmlInputCheckBox = CType(sender, System.Web.UI.HtmlControls.HtmlInputCheckBox)
        Dim container As System.Web.UI.WebControls.RepeaterItem = CType(checkBox.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' A PK_CODE of "N" gives class prSelect and a checked box. Any other value gives class
        ' Package and an unchecked box. For example, "N" gives prSelect and checked, while "PK1"
        ' gives Package and unchecked. Both lines test PK_CODE the same way, so the class and the
        ' checked state always agree.
        CType(checkBox, System.Web.UI.IAttributeAccessor).SetAttribute("class", System.Convert.ToString(IIf(container.DataItem("PK_CODE") <> "N", "Package", "prSelect"), System.Globalization.CultureInfo.CurrentCulture))
        checkBox.Checked = CBool(IIf(container.DataItem("PK_CODE") <> "N", False, True))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control521() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Hidden field for the row's PR_SLNO. Its value is posted with the form and is available
        ' in Value after postback.
        Dim hiddenField As New System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(hiddenField, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hiddenField.ID = "hdnPrSlno"
        AddHandler hiddenField.DataBinding, AddressOf __DataBinding__control521
        Return hiddenField
    End Function

    Public Sub __DataBinding__control521(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim hiddenField As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim container As System.Web.UI.WebControls.RepeaterItem = CType(hiddenField.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' A null PR_SLNO becomes an empty string here rather than failing.
        hiddenField.Value = System.Convert.ToString(container.DataItem("PR_SLNO"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control522() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Hidden field for the row's package code, read from the column "Pk_Code".
        Dim hiddenField As New System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(hiddenField, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hiddenField.ID = "hdnPkCode"
        AddHandler hiddenField.DataBinding, AddressOf __DataBinding__control522
        Return hiddenField
    End Function

    Public Sub __DataBinding__control522(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim hiddenField As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim container As System.Web.UI.WebControls.RepeaterItem = CType(hiddenField.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        hiddenField.Value = System.Convert.ToString(container.DataItem("Pk_Code"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control523() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Hidden field for the row's Pkc_Desc value, filled at binding time.
        Dim hiddenField As New System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(hiddenField, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hiddenField.ID = "hdnPkcname"
        AddHandler hiddenField.DataBinding, AddressOf __DataBinding__control523
        Return hiddenField
    End Function

    Public Sub __DataBinding__control523(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim hiddenField As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim container As System.Web.UI.WebControls.RepeaterItem = CType(hiddenField.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        hiddenField.Value = System.Convert.ToString(container.DataItem("Pkc_Desc"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control524() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hiddenField As New System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(hiddenField, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' Hidden copy of the ordered date.
        hiddenField.ID = "hdnOrderDate"
        AddHandler hiddenField.DataBinding, AddressOf __DataBinding__control524
        Return hiddenField
    End Function

    Public Sub __DataBinding__control524(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim hiddenField As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim container As System.Web.UI.WebControls.RepeaterItem = CType(hiddenField.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Uses the same conversion and culture as the displayed Ordered Date (slot 2 of
        ' __DataBind__control518), so for a given row the hidden text and the visible text match.
        hiddenField.Value = System.Convert.ToString(container.DataItem("Prd_Ordered_Date"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control525() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hiddenField As New System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(hiddenField, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' Hidden copy of the Prd_Date value.
        hiddenField.ID = "hidPrddate"
        AddHandler hiddenField.DataBinding, AddressOf __DataBinding__control525
        Return hiddenField
    End Function

    Public Sub __DataBinding__control525(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim hiddenField As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim container As System.Web.UI.WebControls.RepeaterItem = CType(hiddenField.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Converted exactly like slot 1 of __DataBind__control518, so it matches the Date shown in
        ' the same row.
        hiddenField.Value = System.Convert.ToString(container.DataItem("Prd_Date"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control526() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hiddenField As New System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(hiddenField, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' Hidden field for the row's US_CODE.
        hiddenField.ID = "hdnUserCode"
        AddHandler hiddenField.DataBinding, AddressOf __DataBinding__control526
        Return hiddenField
    End Function

    Public Sub __DataBinding__control526(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim hiddenField As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim container As System.Web.UI.WebControls.RepeaterItem = CType(hiddenField.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Converted with the current culture like the other hidden fields; DBNull gives an empty
        ' value.
        hiddenField.Value = System.Convert.ToString(container.DataItem("US_CODE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub
End Class
End Namespace
