Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class billing_billing_aspx
    Inherits Global.BL_Billing

    '''<summary>
    '''grdproced control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents grdproced As Global.System.Web.UI.WebControls.GridView

    '''<summary>
    '''btSelect control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btSelect As Global.System.Web.UI.HtmlControls.HtmlInputButton

    '''<summary>
    '''UpdatePanel2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UpdatePanel2 As Global.System.Web.UI.UpdatePanel

    ''' <summary>
    ''' Sets the header style of the "Request From" column: left-aligned, Arial at 11px, 20px wide
    ''' and 2.83ex tall. The header and item cells each own a separate TableItemStyle, so the item
    ''' cells get their own helper with the same values, and editing one helper leaves the other
    ''' column part unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control477(ByVal __ctrl As TableItemStyle)
        __ctrl.HorizontalAlign = HorizontalAlign.Left
        __ctrl.Width = New Unit(20.0R, UnitType.Pixel)
        __ctrl.Font.Names = New String() {"Arial"}
        __ctrl.Height = New Unit(2.8299999237060547R, UnitType.Ex)
        __ctrl.Font.Size = New FontUnit(New Unit(11.0R, UnitType.Pixel))
    End Sub

    ''' <summary>
    ''' Item-cell style for the "Request From" column, with the same values as the header helper
    ''' above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control478(ByVal __ctrl As TableItemStyle)
        __ctrl.HorizontalAlign = HorizontalAlign.Left
        __ctrl.Width = New Unit(20.0R, UnitType.Pixel)
        __ctrl.Font.Names = New String() {"Arial"}
        __ctrl.Height = New Unit(2.8299999237060547R, UnitType.Ex)
        __ctrl.Font.Size = New FontUnit(New Unit(11.0R, UnitType.Pixel))
    End Sub

    ''' <summary>
    ''' Builds the "Request From" column, bound to the OUC_DESC field of each row's data item.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control476() As BoundField
        Dim field As New BoundField()
        field.DataField = "OUC_DESC"
        field.HeaderText = "Request From"
        ' Alignment is set here and again by the style helpers called next. The helpers run later,
        ' so their value is the one that stays if the two ever differ.
        field.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        field.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        __BuildControl__control477(field.HeaderStyle)
        __BuildControl__control478(field.ItemStyle)
        Return field
    End Function

    ''' <summary>
    ''' Header style for the ordered-date column, with the same values as the other 20px column
    ''' helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control480(ByVal __ctrl As TableItemStyle)
        __ctrl.HorizontalAlign = HorizontalAlign.Left
        __ctrl.Width = New Unit(20.0R, UnitType.Pixel)
        __ctrl.Font.Names = New String() {"Arial"}
        __ctrl.Height = New Unit(2.8299999237060547R, UnitType.Ex)
        __ctrl.Font.Size = New FontUnit(New Unit(11.0R, UnitType.Pixel))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control481(ByVal __ctrl As TableItemStyle)
        __ctrl.HorizontalAlign = HorizontalAlign.Left
        __ctrl.Width = New Unit(20.0R, UnitType.Pixel)
        __ctrl.Font.Names = New String() {"Arial"}
        __ctrl.Height = New Unit(2.8299999237060547R, UnitType.Ex)
        __ctrl.Font.Size = New FontUnit(New Unit(11.0R, UnitType.Pixel))
    End Sub

    ''' <summary>
    ''' Builds the "Ordered date" column from the PRD_ORDERED_DATE field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control479() As BoundField
        Dim field As New BoundField()
        field.DataField = "PRD_ORDERED_DATE"
        field.HeaderText = "Ordered date"
        field.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        field.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        ' The pattern uses hh, the 12-hour clock, so tt is needed to tell morning from afternoon:
        ' a value at 14:05:09 shows its time as 02:05:09 followed by the afternoon designator of
        ' the current culture, such as PM. The pattern only takes effect on formattable values
        ' such as DateTime; a plain string value is shown as it is.
        field.DataFormatString = "{0:dd/MM/yyyy hh:mm:ss tt}"
        __BuildControl__control480(field.HeaderStyle)
        __BuildControl__control481(field.ItemStyle)
        Return field
    End Function

    ''' <summary>
    ''' Creates the lblPackage label that sits in each row of the Package column. It gets its text
    ''' when the row is data-bound.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control484() As Label
        Dim packageLabel As New Label()
        packageLabel.TemplateControl = Me
        packageLabel.ApplyStyleSheetSkin(Me)
        packageLabel.ID = "lblPackage"
        AddHandler packageLabel.DataBinding, AddressOf __DataBinding__control484
        Return packageLabel
    End Function

    Public Sub __DataBinding__control484(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As IDataItemContainer
        Dim target As Label = CType(sender, Label)
        container = CType(target.BindingContainer, IDataItemContainer)
        ' The text comes from the page's Eval, which reads the data item on top of the page's
        ' current binding context and takes its pkc_desc field. During grid row binding that item
        ' is the row being bound. Eval throws when no data item is being bound, so this handler
        ' works only while the label binds as part of its row.
        target.Text = System.Convert.ToString(Me.Eval("pkc_desc").ToString(), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidden input hfPkCode beside the package label. Its value is posted back with
    ''' the form, so server code can read each row's package code after a round trip.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control485() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hfPkCode"
        AddHandler hidden.DataBinding, AddressOf __DataBinding__control485
        Return hidden
    End Function

    Public Sub __DataBinding__control485(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As IDataItemContainer
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        ' The binding container is the grid row, which implements IDataItemContainer. In a
        ' container that does not implement it, this cast throws.
        container = CType(target.BindingContainer, IDataItemContainer)
        ' Reads pk_code through the late-bound default indexer of the row's data item.
        ' Convert.ToString turns DBNull or Nothing into an empty string, so a row with no package
        ' code posts an empty value.
        target.Value = System.Convert.ToString(container.DataItem("pk_code"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Item template of the Package column: a whitespace literal, the label, whitespace, the hidden
    ''' input, then whitespace. It runs once per grid row, so lblPackage and hfPkCode appear in
    ''' every row. They stay distinct because each GridViewRow is its own naming container.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control483(ByVal __ctrl As Control)
        Dim packageLabel As Label
        Dim packageCode As HtmlInputHidden
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        packageLabel = __BuildControl__control484()
        parser.AddParsedSubObject(packageLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        packageCode = __BuildControl__control485()
        parser.AddParsedSubObject(packageCode)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
    End Sub

    ''' <summary>
    ''' Package header style is 30px wide. The item style below is 25px wide and adds the PInfoTd
    ''' CSS class.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control486(ByVal __ctrl As TableItemStyle)
        __ctrl.HorizontalAlign = HorizontalAlign.Left
        __ctrl.Width = New Unit(30.0R, UnitType.Pixel)
        __ctrl.Font.Names = New String() {"Arial"}
        __ctrl.Height = New Unit(2.8299999237060547R, UnitType.Ex)
        __ctrl.Font.Size = New FontUnit(New Unit(11.0R, UnitType.Pixel))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control487(ByVal __ctrl As TableItemStyle)
        __ctrl.HorizontalAlign = HorizontalAlign.Left
        __ctrl.CssClass = "PInfoTd"
        __ctrl.Width = New Unit(25.0R, UnitType.Pixel)
        __ctrl.Font.Names = New String() {"Arial"}
        __ctrl.Height = New Unit(2.8299999237060547R, UnitType.Ex)
        __ctrl.Font.Size = New FontUnit(New Unit(11.0R, UnitType.Pixel))
    End Sub

    ''' <summary>
    ''' Builds the Package column from the template above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control482() As TemplateField
        Dim field As New TemplateField()
        ' The bindable template builder gets Nothing as its extract method, so the template binds
        ' one way only and no values are pulled back from it.
        field.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control483), Nothing)
        field.HeaderText = "Package"
        __BuildControl__control486(field.HeaderStyle)
        __BuildControl__control487(field.ItemStyle)
        Return field
    End Function

    ''' <summary>
    ''' Creates the per-row checkbox chkcheck. It has no binding handler, so its state comes from
    ''' what is posted back, not from the data item.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control490() As CheckBox
        Dim check As New CheckBox()
        check.TemplateControl = Me
        check.ApplyStyleSheetSkin(Me)
        check.ID = "chkcheck"
        Return check
    End Function

    ''' <summary>
    ''' Creates the hidden input hidSingle. It is also unbound, so its value is whatever was posted
    ''' back or set by other code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control491() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidSingle"
        Return hidden
    End Function

    ''' <summary>
    ''' Item template of the selection column: chkcheck, then hidSingle, separated by whitespace
    ''' literals and built once per row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control489(ByVal __ctrl As Control)
        Dim check As CheckBox
        Dim hidden As HtmlInputHidden
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        check = __BuildControl__control490()
        parser.AddParsedSubObject(check)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        hidden = __BuildControl__control491()
        parser.AddParsedSubObject(hidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
    End Sub

    ''' <summary>
    ''' Creates the header checkbox chkAllRequest. The header template is instantiated once, in the
    ''' grid's header row, so there is a single instance of it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control493() As CheckBox
        Dim check As New CheckBox()
        check.TemplateControl = Me
        check.ApplyStyleSheetSkin(Me)
        check.ID = "chkAllRequest"
        Return check
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control492(ByVal __ctrl As Control)
        Dim check As CheckBox
        Dim parser As IParserAccessor = __ctrl
        ' This literal puts the word "Select" before the checkbox in the header cell.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            Select "))
        check = __BuildControl__control493()
        parser.AddParsedSubObject(check)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
    End Sub

    ''' <summary>
    ''' Header and item styles of the selection column. Both are 20px wide and use the shared font
    ''' settings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control494(ByVal __ctrl As TableItemStyle)
        __ctrl.HorizontalAlign = HorizontalAlign.Left
        __ctrl.Width = New Unit(20.0R, UnitType.Pixel)
        __ctrl.Font.Names = New String() {"Arial"}
        __ctrl.Height = New Unit(2.8299999237060547R, UnitType.Ex)
        __ctrl.Font.Size = New FontUnit(New Unit(11.0R, UnitType.Pixel))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control495(ByVal __ctrl As TableItemStyle)
        __ctrl.HorizontalAlign = HorizontalAlign.Left
        __ctrl.Width = New Unit(20.0R, UnitType.Pixel)
        __ctrl.Font.Names = New String() {"Arial"}
        __ctrl.Height = New Unit(2.8299999237060547R, UnitType.Ex)
        __ctrl.Font.Size = New FontUnit(New Unit(11.0R, UnitType.Pixel))
    End Sub

    ''' <summary>
    ''' Builds the selection column. Unlike the Package column, its header is a template too.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control488() As TemplateField
        Dim field As New TemplateField()
        field.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control489), Nothing)
        ' The header uses a plain CompiledTemplateBuilder because nothing in it is data-bound.
        field.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control492))
        __BuildControl__control494(field.HeaderStyle)
        __BuildControl__control495(field.ItemStyle)
        Return field
    End Function

    ''' <summary>
    ''' Fills the grid's Columns collection. With AutoGenerateColumns off, these are the only
    ''' columns. They render left to right in the order added: priority, serial, date, type, patient
    ''' id, patient name, doctor, request from, ordered date, package, selection. Reordering the Add
    ''' calls reorders the columns and shifts the cell index of every later column for any code that
    ''' reaches cells by position.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control446(ByVal __ctrl As DataControlFieldCollection)
        Dim column1 As BoundField = BuildPriorityColumn()
        __ctrl.Add(column1)
        Dim packageField, selectField As TemplateField
        Dim column2 As TemplateField = BuildSerialColumn()
        __ctrl.Add(column2)
        Dim column3 As BoundField = BuildDateColumn()
        __ctrl.Add(column3)
        Dim column4 As TemplateField = BuildTypeColumn()
        __ctrl.Add(column4)
        Dim column5 As BoundField = BuildPatientIdColumn()
        __ctrl.Add(column5)
        Dim column6 As TemplateField = BuildPatientNameColumn()
        __ctrl.Add(column6)
        Dim column7 As BoundField = BuildDoctorColumn()
        __ctrl.Add(column7)
        Dim requestFromField As BoundField = __BuildControl__control476()
        __ctrl.Add(requestFromField)
        Dim orderedDateField As BoundField = __BuildControl__control479()
        __ctrl.Add(orderedDateField)
        packageField = __BuildControl__control482()
        __ctrl.Add(packageField)
        selectField = __BuildControl__control488()
        __ctrl.Add(selectField)
    End Sub

    ''' <summary>
    ''' Creates grdproced and sets its layout before any columns are added.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlgrdproced() As GridView
        Dim grid As New GridView()
        ' The field is assigned before any further setup. Because it is declared WithEvents, this
        ' assignment hooks up every handler that names grdproced in a Handles clause.
        grdproced = grid
        grid.TemplateControl = Me
        grid.ApplyStyleSheetSkin(Me)
        grid.ID = "grdproced"
        grid.CssClass = "CommonTable dataTable"
        grid.AllowSorting = True
        grid.AutoGenerateColumns = False
        grid.BorderStyle = BorderStyle.None
        grid.CellPadding = 4
        ' Paging is off, so all rows render on one page. The pager settings and style applied next
        ' take effect only if AllowPaging is switched on.
        grid.AllowPaging = False
        grid.GridLines = GridLines.None
        grid.Width = New Unit(100.0R, UnitType.Percentage)
        BuildPatientGridPagerSettings(grid.PagerSettings)
        BuildPatientGridPagerStyle(grid.PagerStyle)
        ' Columns are added last, after the grid-level styling.
        __BuildControl__control446(grid.Columns)
        Return grid
    End Function

    ''' <summary>
    ''' Creates btSelect and stores it in its WithEvents field first, so Handles-clause handlers
    ''' attach to this instance.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlbtSelect() As HtmlInputButton
        Dim button As New HtmlInputButton()
        btSelect = button
        button.TemplateControl = Me
        ' ServerClick on this button is registered below as an async postback trigger of
        ' UpdatePanel2. Its postback therefore refreshes that panel without reloading the whole
        ' page.
        CType(button, IAttributeAccessor).SetAttribute("type", "button")
        button.ID = "btSelect"
        ' display:none removes the button from the layout. The element stays in the page, so its
        ' ID can still be reached.
        CType(button, IAttributeAccessor).SetAttribute("style", "display:none")
        Return button
    End Function

    ''' <summary>
    ''' Content of UpdatePanel2, with children added in render order. First comes an opening table
    ''' whose right-aligned cell holds the detail-view button. A second row holds grdproced. Then
    ''' the table closes, and the hidden btSelect follows after it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control443(ByVal __ctrl As Control)
        Dim detailButton As HtmlInputButton
        Dim grid As GridView
        Dim selectButton As HtmlInputButton
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <table style=""width:100%"">" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""text-align:right"">" & vbCrLf & "                               " & vbCrLf & "                                "))
        detailButton = __BuildControlbtnDetailView()
        parser.AddParsedSubObject(detailButton)
        parser.AddParsedSubObject(New LiteralControl("                " & vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td>" & vbCrLf & "                                "))
        grid = __BuildControlgrdproced()
        parser.AddParsedSubObject(grid)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>                    " & vbCrLf & "                    "))
        selectButton = __BuildControlbtSelect()
        parser.AddParsedSubObject(selectButton)
        parser.AddParsedSubObject(New LiteralControl("                 " & vbCrLf & "                "))
    End Sub

    ''' <summary>
    ''' Trigger for the ServerClick event of btSelect. ControlID and EventName are plain strings
    ''' matched by name, so renaming the button or its event without updating them leaves the
    ''' trigger without its control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control497() As AsyncPostBackTrigger
        Dim trigger As New AsyncPostBackTrigger()
        trigger.ControlID = "btSelect"
        trigger.EventName = "ServerClick"
        Return trigger
    End Function

    ''' <summary>
    ''' Trigger for the Click event of the control with ID btSave. The same name-matching rule
    ''' applies.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control498() As AsyncPostBackTrigger
        Dim trigger As New AsyncPostBackTrigger()
        trigger.ControlID = "btSave"
        trigger.EventName = "Click"
        Return trigger
    End Function

    ''' <summary>
    ''' Registers both triggers, so either event updates UpdatePanel2 through an asynchronous
    ''' postback rather than a full page reload.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control496(ByVal __ctrl As UpdatePanelTriggerCollection)
        Dim selectTrigger As AsyncPostBackTrigger = __BuildControl__control497()
        __ctrl.Add(selectTrigger)
        Dim saveTrigger As AsyncPostBackTrigger = __BuildControl__control498()
        __ctrl.Add(saveTrigger)
    End Sub

    ''' <summary>
    ''' Creates UpdatePanel2. The field is assigned first so page code sees this instance. The
    ''' content template runs when the panel instantiates its content.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlUpdatePanel2() As UpdatePanel
        Dim panel As New UpdatePanel()
        UpdatePanel2 = panel
        panel.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control443))
        panel.ID = "UpdatePanel2"
        __BuildControl__control496(panel.Triggers)
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control500(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        ' Adds a literal whose markup is read from the page's resource block at the given offset
        ' and length, not from a string in code. The final True marks that text as ASCII-only.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(26658, 1314, True))
    End Sub

    ''' <summary>
    ''' Opens one repeater item's row with a cell for the serial number and a cell for the sub
    ''' number.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control502() As DataBoundLiteralControl
        ' Three static strings and two bound slots render interleaved: static 0, bound 0, static
        ' 1, bound 1, static 2. Static 0 opens the 1% cell, and bound 0 fills it. Static 1 closes
        ' that cell and opens the 25% cell, which bound 1 fills.
        Dim literal As New DataBoundLiteralControl(3, 2)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                <body>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 1%;"">" & vbCrLf & "                                            ")
        literal.SetStaticString(1, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 25%;"">" & vbCrLf & "                                            ")
        literal.SetStaticString(2, vbCrLf & "                                            ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control502
        Return literal
    End Function

    ''' <summary>
    ''' Fills the two bound slots when the repeater item binds.
    ''' </summary>
    Public Sub __DataBind__control502(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim item As RepeaterItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        ' The binding container must be a RepeaterItem; in any other container this cast throws.
        item = CType(target.BindingContainer, RepeaterItem)
        ' ItemIndex is zero-based, so the first item shows 1 and the tenth shows 10.
        target.SetDataBoundString(0, System.Convert.ToString(item.ItemIndex + 1, System.Globalization.CultureInfo.CurrentCulture))
        ' The item's PTC_SUBPTNO value goes into the 25% cell.
        target.SetDataBoundString(1, System.Convert.ToString(item.DataItem("PTC_SUBPTNO"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Creates the hidden input hdnptno, which carries the same PTC_SUBPTNO value so it posts back
    ''' with the form.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control503() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnptno"
        AddHandler hidden.DataBinding, AddressOf __DataBinding__control503
        Return hidden
    End Function

    Public Sub __DataBinding__control503(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim item As RepeaterItem
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        item = CType(target.BindingContainer, RepeaterItem)
        ' Unlike the literal above, this reads the value through the page's Eval. Eval uses the
        ' data item on top of the page's binding context, which is this repeater item while it
        ' binds.
        target.Value = System.Convert.ToString(Me.Eval("PTC_SUBPTNO"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Continues the same row with further cells.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control504() As DataBoundLiteralControl
        ' Six static strings surround five bound slots. Each static string closes the previous
        ' cell and opens the next, at widths 5%, 7%, 5% with class columnStyle, 5% and 5%. Bound
        ' slots 0 to 4 fill those five cells in order. The last static string opens a
        ' right-aligned 5% cell and leaves it open for the markup that follows.
        Dim literal As New DataBoundLiteralControl(6, 5)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 5%;"">" & vbCrLf & "                                            ")
        literal.SetStaticString(1, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 7%;"">" & vbCrLf & "                                            ")
        literal.SetStaticString(2, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td class=""columnStyle"" style=""width: 5%;"">" & vbCrLf & "                                            ")
        literal.SetStaticString(3, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 5%;"">" & vbCrLf & "                                            ")
        literal.SetStaticString(4, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 5%;"">" & vbCrLf & "                                            ")
        literal.SetStaticString(5, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 5%; text-align: right;"">" & vbCrLf & "                                            ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control504
        Return literal
    End Function
End Class
End Namespace
