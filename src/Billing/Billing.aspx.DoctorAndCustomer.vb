Option Explicit On

Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class billing_billing_aspx
    Inherits Global.BL_Billing

    ''' <summary>
    ''' Runs when the enclosing Repeater binds each item. Me.Eval reads the item at the top of the
    ''' page's binding stack, so "Doctor" comes from the current row. Convert.ToString turns Nothing
    ''' or DBNull into an empty string, so an absent value leaves the hidden field blank instead of
    ''' failing.
    ''' </summary>
    Public Sub __DataBinding__control13(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim ctrl As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(ctrl.BindingContainer, RepeaterItem)
        ctrl.Value = Convert.ToString(Me.Eval("Doctor"), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As DataBoundLiteralControl
        ' The constructor arguments ask for one static string and one bound string slot, so the
        ' literal has a single data-bound position. The binding handler fills that position at
        ' index 0.
        Dim ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
        AddHandler ctrl.DataBinding, AddressOf __DataBind__control15
        Return ctrl
    End Function

    ''' <summary>
    ''' Writes the row's "PD_CODE" into the literal's only bound slot when the item binds. The label
    ''' built around this literal then renders that code as its text on each row.
    ''' </summary>
    Public Sub __DataBind__control15(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim ctrl As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(ctrl.BindingContainer, RepeaterItem)
        ctrl.SetDataBoundString(0, Convert.ToString(Me.Eval("PD_CODE"), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        ' Setting TemplateControl to the page lets Eval and relative URLs inside this label
        ' resolve against the page, even though the label is created inside a repeater item.
        ctrl.TemplateControl = Me
        ctrl.ID = "lblPdCode"
        ' The raw style attribute hides the label in the browser. The bound code is still written
        ' into the markup, so it stays readable from the page without being shown.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display:none")
        Dim literal As DataBoundLiteralControl = __BuildControl__control15()
        Dim parser As IParserAccessor = ctrl
        ' Adding the literal as a parsed child makes it the label's content. The literal's binding
        ' handler therefore runs when the label's container binds.
        parser.AddParsedSubObject(literal)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ctrl.TemplateControl = Me
        ' The stylesheet skin is applied first so that every property and attribute set below
        ' overrides the skin rather than being overwritten by it.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "cmbDoctor"
        ' These attributes go straight onto the rendered select element without validation. A typo
        ' in the style text simply ends up in the HTML.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-left: 0px; margin-top: 1px;  font-weight: bold; width: 100%;")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("name", "cmbDoctor")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("size", "1")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "selector")
        ctrl.ID = "txtSche_Date"
        ' Without this handler the text box would render empty. It is filled only during the
        ' repeater item's DataBind, not when the control is created.
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control18
        Return ctrl
    End Function

    Public Sub __DataBinding__control18(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim ctrl As HtmlInputText = CType(sender, HtmlInputText)
        container = CType(ctrl.BindingContainer, RepeaterItem)
        Dim field As HtmlInputText = ctrl
        ' This handler reads "SH_DATE" straight from the container's DataItem instead of using
        ' Eval. The IIf yields the stored value when it differs from an empty string, and an empty
        ' string otherwise. For example, an empty stored value produces an empty text box.
        field.Value = Convert.ToString(IIf(container.DataItem("SH_DATE") <> "", container.DataItem("SH_DATE"), ""), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ' The hidden field holds the same "SH_DATE" value as the visible text box. When the page
        ' posts back, the value bound for the row and the value shown in the text box both return.
        ctrl.ID = "hfSch_Date"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control19
        Return ctrl
    End Function

    Public Sub __DataBinding__control19(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim ctrl As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(ctrl.BindingContainer, RepeaterItem)
        ctrl.Value = Convert.ToString(Me.Eval("SH_DATE"), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As HtmlTableCell
        ' The ID is the same in every row. Each RepeaterItem is its own naming container, so the
        ' rendered IDs still differ from row to row.
        Dim ctrl As HtmlTableCell = New HtmlTableCell("td")
        ctrl.TemplateControl = Me
        ctrl.ID = "tdApproschdate"
        Dim scheduleDate As HtmlInputText
        Dim scheduleHidden As HtmlInputHidden
        Dim parser As IParserAccessor = ctrl
        ' Whitespace literals are kept as child controls, so the rendered cell keeps the same
        ' layout as the template markup. They do not change how the cell behaves.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
        scheduleDate = __BuildControl__control18()
        parser.AddParsedSubObject(scheduleDate)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
        scheduleHidden = __BuildControl__control19()
        parser.AddParsedSubObject(scheduleHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            "))
        ' The cell's style is decided at bind time, not at creation. The binding handler below can
        ' then look at page state that exists only once binding runs.
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control17
        Return ctrl
    End Function

    Public Sub __DataBinding__control17(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim ctrl As HtmlTableCell = CType(sender, HtmlTableCell)
        container = CType(ctrl.BindingContainer, RepeaterItem)
        ' The visibility of each row's schedule cell depends on the page-level hidPackage field at
        ' the moment the item binds. If hidPackage.Value is an empty string the cell gets
        ' "Display:none". Any non-empty value gives block display at 99% width. Changing
        ' hidPackage later has no effect until the repeater binds again.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", Convert.ToString(IIf(hidPackage.Value = "", "Display:none", "Display:block;width: 99%;height:100%;"), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control7(ByVal __ctrl As Control)
        ' The Repeater calls this method once for every item, and __ctrl is that item's container.
        ' Each row therefore gets its own fresh set of hidden fields, label, dropdown and cell.
        ' The order of the AddParsedSubObject calls is the order in which they render.
        Dim literal As DataBoundLiteralControl = __BuildControl__control8()
        Dim hidden9, hidden10, hidden11, hidden12, hidden13 As HtmlInputHidden
        Dim pdCodeLabel As HtmlGenericControl
        Dim doctorList As DropDownList
        Dim scheduleCell As HtmlTableCell
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
        hidden9 = __BuildControl__control9()
        parser.AddParsedSubObject(hidden9)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
        hidden10 = __BuildControl__control10()
        parser.AddParsedSubObject(hidden10)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
        hidden11 = __BuildControl__control11()
        parser.AddParsedSubObject(hidden11)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
        hidden12 = __BuildControl__control12()
        parser.AddParsedSubObject(hidden12)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
        hidden13 = __BuildControl__control13()
        parser.AddParsedSubObject(hidden13)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
        pdCodeLabel = __BuildControl__control14()
        parser.AddParsedSubObject(pdCodeLabel)
        ' This literal closes the cell that holds the hidden fields and opens a second 50%-wide
        ' cell for the dropdown. Any change to these strings has to keep the td and tr tags
        ' balanced with the markup emitted before and after them.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            </td>" & vbCrLf & "                                                            <td style=""width: 50%;"">" & vbCrLf & "                                                                "))
        doctorList = __BuildControl__control16()
        parser.AddParsedSubObject(doctorList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            </td>" & vbCrLf & "                                                            "))
        scheduleCell = __BuildControl__control17()
        parser.AddParsedSubObject(scheduleCell)
        ' This literal closes the row with a tr end tag. The table itself stays open until the
        ' footer template closes it.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        </tr>" & vbCrLf & "                                                    "))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control20(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        ' The footer only emits the closing table tag. The header and item templates must
        ' therefore open the table and its rows, or the rendered HTML will be malformed.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        </table>" & vbCrLf & "                                                    "))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlrptPackageDoctor() As Repeater
        Dim ctrl As Repeater = New Repeater()
        ' The new repeater is stored in the page field, so page code can bind the repeater and
        ' read its items after the tree is built.
        rptPackageDoctor = ctrl
        ctrl.TemplateControl = Me
        ' Each CompiledTemplateBuilder wraps a build method. The Repeater calls it once for the
        ' header, once for each data item and once for the footer, in that order.
        ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control5))
        ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control7))
        ctrl.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control20))
        ctrl.ID = "rptPackageDoctor"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnPkDoctor() As HtmlInputButton
        Dim ctrl As HtmlInputButton = New HtmlInputButton()
        ' The button is stored in the page field, so server-side ServerClick handling and other
        ' page code can reach it.
        btnPkDoctor = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btnPkDoctor"
        ctrl.Value = ""
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
        ' The button starts hidden and its Value is an empty string, so it shows neither on screen
        ' nor as a caption.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As Control)
        Dim repeater As Repeater
        Dim button As HtmlInputButton
        Dim parser As IParserAccessor = __ctrl
        ' This method fills UpdatePanel4's content. The repeater and the hidden button render
        ' inside the panel and are refreshed whenever the panel updates.
        parser.AddParsedSubObject(New LiteralControl("                                     " & vbCrLf & "                                                "))
        repeater = __BuildControlrptPackageDoctor()
        parser.AddParsedSubObject(repeater)
        parser.AddParsedSubObject(New LiteralControl("                                             " & vbCrLf & "                                                "))
        button = __BuildControlbtnPkDoctor()
        parser.AddParsedSubObject(button)
        parser.AddParsedSubObject(New LiteralControl("                        " & vbCrLf & "                                        "))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As AsyncPostBackTrigger
        Dim trigger As AsyncPostBackTrigger = New AsyncPostBackTrigger()
        ' ServerClick on btnPkDoctor is registered as an asynchronous postback trigger. A click
        ' therefore refreshes this panel through a partial-page update instead of a full postback.
        ' ControlID must match the button's ID exactly.
        trigger.ControlID = "btnPkDoctor"
        trigger.EventName = "ServerClick"
        Return trigger
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control21(ByVal __ctrl As UpdatePanelTriggerCollection)
        Dim trigger As AsyncPostBackTrigger = __BuildControl__control22()
        ' __ctrl is the panel's Triggers collection, so the trigger is attached to UpdatePanel4
        ' itself.
        __ctrl.Add(trigger)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlUpdatePanel4() As UpdatePanel
        Dim ctrl As UpdatePanel = New UpdatePanel()
        UpdatePanel4 = ctrl
        ' The content template is only a builder at this point. Its controls, including the
        ' repeater, are created when the panel instantiates the template.
        ctrl.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control4))
        ctrl.ID = "UpdatePanel4"
        __BuildControl__control21(ctrl.Triggers)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControldivPkDoctor() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        divPkDoctor = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "divPkDoctor"
        ' The div starts hidden through an inline style, and the panel inside it is laid out
        ' through these CSS classes. Anything that shows the popup has to override display:none.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "LGBorder LGShadow Popup")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim panel As UpdatePanel
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        panel = __BuildControlUpdatePanel4()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtCommonProcedures() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtCommonProcedures = ctrl
        ctrl.TemplateControl = Me
        ctrl.Name = "txtCommonProcedures"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("placeholder", "Search template")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtCommonProcedures"
        ' An empty autofocus value still counts as present in HTML, so the browser focuses this
        ' box when the page loads.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("autofocus", "")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 93%; text-align: left;")
        ' Turning off autocomplete stops the browser's own suggestion list from appearing over the
        ' search box.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidProced() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ' The hidden field is stored in the page field, so page code can read what the page sets
        ' in hidProced when it posts back.
        hidProced = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "hidProced"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnCommon() As HtmlInputButton
        Dim ctrl As HtmlInputButton = New HtmlInputButton()
        btnCommon = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btnCommon"
        ' This is the button's caption. It renders as the value attribute of the input element.
        ctrl.Value = "Apply To Bill"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "margin:4px; color: black; width: 100px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllblCustomer() As Label
        Dim ctrl As Label = New Label()
        lblCustomer = ctrl
        ' The skin is applied before Text is set, so the "Customer" text below takes precedence
        ' over any text coming from the skin.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "lblCustomer"
        ctrl.Text = "Customer"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As HtmlTableCell
        Dim ctrl As HtmlTableCell = New HtmlTableCell("td")
        Dim customerLabel As Label
        ' The label cell contains only whitespace literals around lblCustomer, so the label is its
        ' only control with content.
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        customerLabel = __BuildControllblCustomer()
        parser.AddParsedSubObject(customerLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtCustomer() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        ' The text box is stored in the page field. It shares a cell with hidCustCode, so the text
        ' the user sees and a separate hidden value post back together.
        txtCustomer = ctrl
        ctrl.Name = "txtCustomer"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtCustomer"
        ' text-transform only changes how the text looks. The value posted back keeps whatever
        ' case was typed.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100%; text-transform: uppercase;")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidCustCode() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidCustCode = ctrl
        ctrl.ID = "hidCustCode"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As HtmlTableCell
        Dim ctrl As HtmlTableCell = New HtmlTableCell("td")
        Dim customerText As HtmlInputText
        Dim customerHidden As HtmlInputHidden
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        customerText = __BuildControltxtCustomer()
        parser.AddParsedSubObject(customerText)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        customerHidden = __BuildControlhidCustCode()
        parser.AddParsedSubObject(customerHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control25(ByVal __ctrl As HtmlTableCellCollection)
        ' Cells are added label first and value second, which fixes the two-column order of the
        ' row.
        Dim labelCell As HtmlTableCell = __BuildControl__control26()
        __ctrl.Add(labelCell)
        Dim valueCell As HtmlTableCell = __BuildControl__control27()
        __ctrl.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        ' The row has no content of its own. It is filled by passing its Cells collection to the
        ' builder, which adds the label cell and the value cell.
        __BuildControl__control25(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As HtmlTableCell
        Dim ctrl As HtmlTableCell = New HtmlTableCell("td")
        Dim parser As IParserAccessor = ctrl
        ' The caption here is a plain literal, not a server label, so page code cannot change it
        ' through a field.
        parser.AddParsedSubObject(New LiteralControl("Doctor" & vbCrLf & "                                        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtDoctor() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtDoctor = ctrl
        ctrl.Name = "txtDoctor"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtDoctor"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 99.4%; text-transform: uppercase;")
        ' Among the text boxes in this form, only the doctor box gets the Mandatory class. Any
        ' styling or check tied to that class applies to it alone.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "Mandatory")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidDocCode() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ' The hidden doctor-code field sits in the same cell as txtDoctor, so both values post
        ' back as a pair.
        hidDocCode = ctrl
        ctrl.ID = "hidDocCode"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As HtmlTableCell
        Dim ctrl As HtmlTableCell = New HtmlTableCell("td")
        Dim doctorText As HtmlInputText
        Dim doctorHidden As HtmlInputHidden
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        doctorText = __BuildControltxtDoctor()
        parser.AddParsedSubObject(doctorText)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        doctorHidden = __BuildControlhidDocCode()
        parser.AddParsedSubObject(doctorHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control29(ByVal __ctrl As HtmlTableCellCollection)
        Dim labelCell As HtmlTableCell = __BuildControl__control30()
        __ctrl.Add(labelCell)
        Dim valueCell As HtmlTableCell = __BuildControl__control31()
        __ctrl.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        __BuildControl__control29(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As HtmlTableCell
        Dim ctrl As HtmlTableCell = New HtmlTableCell("td")
        Dim parser As IParserAccessor = ctrl
        ' The Ref Hospital row follows the same label-cell and value-cell pattern as the Customer
        ' and Doctor rows.
        parser.AddParsedSubObject(New LiteralControl("Ref Hospital" & vbCrLf & "                                        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtRefHospital() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtRefHospital = ctrl
        ctrl.Name = "txtRefHospital"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtRefHospital"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100%; text-transform: uppercase;")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidRefHospital() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ' The hidden field is stored in the page field, so page code can read it alongside
        ' txtRefHospital's text.
        hidRefHospital = ctrl
        ctrl.ID = "hidRefHospital"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As HtmlTableCell
        Dim ctrl As HtmlTableCell = New HtmlTableCell("td")
        Dim hospitalText As HtmlInputText
        Dim hospitalHidden As HtmlInputHidden
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        hospitalText = __BuildControltxtRefHospital()
        parser.AddParsedSubObject(hospitalText)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        hospitalHidden = __BuildControlhidRefHospital()
        parser.AddParsedSubObject(hospitalHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control33(ByVal __ctrl As HtmlTableCellCollection)
        Dim labelCell As HtmlTableCell = __BuildControl__control34()
        __ctrl.Add(labelCell)
        Dim valueCell As HtmlTableCell = __BuildControl__control35()
        __ctrl.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        __BuildControl__control33(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As HtmlTableCell
        Dim ctrl As HtmlTableCell = New HtmlTableCell("td")
        Dim parser As IParserAccessor = ctrl
        ' The caption cell for the Ref Doctor row uses the same plain-literal form as the other
        ' caption cells.
        parser.AddParsedSubObject(New LiteralControl("Ref Doctor" & vbCrLf & "                                        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtRefDoctor() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        ' The Ref Doctor text box is stored in the page field. Its style and autocomplete settings
        ' match the Ref Hospital box, so both render at full cell width in uppercase display.
        txtRefDoctor = ctrl
        ctrl.Name = "txtRefDoctor"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtRefDoctor"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100%; text-transform: uppercase;")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Return ctrl
    End Function
End Class
End Namespace
