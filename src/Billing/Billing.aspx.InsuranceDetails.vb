' Builds the insurance section of the billing page in code. It makes a row of fixed-width cells
' holding the lblTpa label, four more 11px labels, a "New Insurance" button, and an item template
' for a repeater. Each builder creates one control, sets its ID and attributes, stores it in a
' page field where one exists, and returns it to a parent builder. The parent adds children
' through IParserAccessor.AddParsedSubObject in render order. In the item template, DataBinding
' handlers copy columns from the current RepeaterItem's DataItem into literal text and hidden
' inputs, and the static literals open and close table cells around those controls.
Imports System
Imports System.Web
Imports System.Web.Security
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.WebControls.WebControl
Imports System.Web.UI.HtmlControls
Imports CylazaFx40.Sysatro.CAS.Domain
Imports CylazaFx40.Sysatro.CAS.Core
Imports System.Web.Script.Serialization
Namespace ASP
Partial Public Class billing_billing_aspx
    Inherits Global.BL_Billing

    ''' <summary>
    ''' Creates a 5%-wide cell whose only content is a ":" literal plus whitespace, so it acts as
    ''' the separator column after the first cell of the trTpa row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control392() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As System.Web.UI.HtmlControls.HtmlTableCell
        cell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        cell.Width = "5%"
        ' Children are added through IParserAccessor, not Controls.Add, so the cell treats them
        ' the way it treats parsed markup, keeping literal text and controls in the order added.
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(":" & vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Creates the lblTpa label and publishes it through the page's lblTpa field, so page code can
    ''' fill its Text later; it starts empty.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControllblTpa() As System.Web.UI.WebControls.Label
        Dim label As System.Web.UI.WebControls.Label
        label = New System.Web.UI.WebControls.Label()
        lblTpa = label
        ' The stylesheet skin is applied before ID, Text and Style are set, so the explicit values
        ' below win over any skin values for the same properties.
        label.ApplyStyleSheetSkin(Me)
        label.ID = "lblTpa"
        label.Text = ""
        ' The inline style goes in as a raw attribute, so it is rendered verbatim, e.g.
        ' style="font-size: 11px;", rather than merged through the control's Style collection.
        CType(label, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "font-size: 11px;")
        Return label
    End Function

    ''' <summary>
    ''' Creates the 30%-wide value cell for the TPA row and places lblTpa inside it, between two
    ''' whitespace literals.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control393() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As System.Web.UI.HtmlControls.HtmlTableCell
        cell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        cell.Width = "30%"
        Dim label As System.Web.UI.WebControls.Label
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        ' The label is built here, inside the cell builder, so the page field lblTpa is assigned
        ' at the same moment the label joins the row; any code that reads lblTpa needs this
        ' builder to have run first.
        label = __BuildControllblTpa()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Creates an empty 15%-wide cell that only holds whitespace, keeping the row's column widths
    ''' fixed.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control394() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As System.Web.UI.HtmlControls.HtmlTableCell
        cell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        cell.Width = "15%"
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Creates an empty 5%-wide spacer cell, the second separator column of the row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control395() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As System.Web.UI.HtmlControls.HtmlTableCell
        cell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        cell.Width = "5%"
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Creates an empty 30%-wide cell, the last column of the row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control396() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As System.Web.UI.HtmlControls.HtmlTableCell
        cell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        cell.Width = "30%"
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Fills the trTpa row with six cells in a fixed order. The order of the Add calls is the
    ''' column order on screen. The widths from the second cell on run 5%, 30%, 15%, 5% and 30%.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control390(ByVal cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        ' The first cell comes from __BuildControl__control391; every later cell is built by a
        ' builder in this file.
        Dim cell1 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control391()
        cells.Add(cell1)
        Dim cell2 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control392()
        cells.Add(cell2)
        Dim cell3 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control393()
        cells.Add(cell3)
        Dim cell4 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control394()
        cells.Add(cell4)
        Dim cell5 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control395()
        cells.Add(cell5)
        Dim cell6 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control396()
        cells.Add(cell6)
    End Sub

    ''' <summary>
    ''' Creates the trTpa server-side table row, stores it in the trTpa field so page code can reach
    ''' it (for example to show or hide the whole row), and fills its cells.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltrTpa() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As System.Web.UI.HtmlControls.HtmlTableRow
        row = New System.Web.UI.HtmlControls.HtmlTableRow()
        trTpa = row
        ' TemplateControl is set to the page before the cells are built, so the row resolves
        ' relative paths and handlers against this page.
        row.TemplateControl = Me
        row.ID = "trTpa"
        __BuildControl__control390(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Creates the lblInsurance label, empty, 11px, with the page skin applied, and stores it in
    ''' the lblInsurance field for page code to fill.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControllblInsurance() As System.Web.UI.WebControls.Label
        Dim label As System.Web.UI.WebControls.Label
        label = New System.Web.UI.WebControls.Label()
        lblInsurance = label
        label.TemplateControl = Me
        label.ApplyStyleSheetSkin(Me)
        label.ID = "lblInsurance"
        label.Text = ""
        CType(label, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "font-size: 11px;")
        Return label
    End Function

    ''' <summary>
    ''' Creates the lblPolicy label the same way as lblInsurance and exposes it through the
    ''' lblPolicy field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControllblPolicy() As System.Web.UI.WebControls.Label
        Dim label As System.Web.UI.WebControls.Label
        label = New System.Web.UI.WebControls.Label()
        lblPolicy = label
        label.TemplateControl = Me
        label.ApplyStyleSheetSkin(Me)
        label.ID = "lblPolicy"
        label.Text = ""
        CType(label, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "font-size: 11px;")
        Return label
    End Function

    ''' <summary>
    ''' Creates the lblScheme label the same way and exposes it through the lblScheme field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControllblScheme() As System.Web.UI.WebControls.Label
        Dim label As System.Web.UI.WebControls.Label
        label = New System.Web.UI.WebControls.Label()
        lblScheme = label
        label.TemplateControl = Me
        label.ApplyStyleSheetSkin(Me)
        label.ID = "lblScheme"
        label.Text = ""
        CType(label, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "font-size: 11px;")
        Return label
    End Function

    ''' <summary>
    ''' Creates the lblPolicyNo label the same way and exposes it through the lblPolicyNo field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControllblPolicyNo() As System.Web.UI.WebControls.Label
        Dim label As System.Web.UI.WebControls.Label
        label = New System.Web.UI.WebControls.Label()
        lblPolicyNo = label
        label.TemplateControl = Me
        label.ApplyStyleSheetSkin(Me)
        label.ID = "lblPolicyNo"
        label.Text = ""
        CType(label, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "font-size: 11px;")
        Return label
    End Function

    ''' <summary>
    ''' Creates the "New Insurance" HTML input button and stores it in btnInsurence. The caption and
    ''' tooltip are the same text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlbtnInsurence() As System.Web.UI.HtmlControls.HtmlInputButton
        Dim button As System.Web.UI.HtmlControls.HtmlInputButton
        button = New System.Web.UI.HtmlControls.HtmlInputButton()
        btnInsurence = button
        ' With type="button" the browser does not submit the form on click. Nothing in this code
        ' attaches a ServerClick handler, so any action on click must come from client script
        ' bound to the button.
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("type", "button")
        button.ID = "btnInsurence"
        button.Value = "New Insurance"
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton")
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("title", "New Insurance")
        Return button
    End Function

    ''' <summary>
    ''' Fills the given container with one block of static markup taken from the page's embedded
    ''' resource rather than an inline string.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control397(ByVal container As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = container
        ' The arguments locate the stored text in that resource. They must stay in step with the
        ' resource, so they should not be edited by hand.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5939, 1634, True))
    End Sub

    ''' <summary>
    ''' Builds the literal that opens each repeater row. It writes the body and tr tags, a first
    ''' cell holding the row number, and a second cell that opens the lbltpa label holding the TPA
    ''' name.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control399() As System.Web.UI.DataBoundLiteralControl
        Dim literal As System.Web.UI.DataBoundLiteralControl
        ' Three static strings and two bound strings render interleaved: static 0, bound 0, static
        ' 1, bound 1, static 2. Static 2 closes the label but leaves the second cell open, so the
        ' hidden inputs added next by the template land inside that cell.
        literal = New System.Web.UI.DataBoundLiteralControl(3, 2)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                    <body>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td class=""TAL"">" & vbCrLf & "                                                ")
        literal.SetStaticString(1, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td class=""TAL"">" & vbCrLf & "                                                <label id=""lbltpa"">")
        literal.SetStaticString(2, "</label>" & vbCrLf & "                                                ")
        ' The text is filled only when the repeater item data-binds. Until DataBind runs, the
        ' bound slots stay empty.
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control399
        Return literal
    End Function

    ''' <summary>
    ''' Fills the two bound slots of the row-opening literal. Slot 0 is a one-based row number and
    ''' slot 1 is the TPA_NAME column.
    ''' </summary>
    Public Sub __DataBind__control399(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        ' The literal must sit inside a RepeaterItem. If its binding container is anything else,
        ' CType throws InvalidCastException.
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' ItemIndex is zero-based, so the first row shows 1 and the fourth row (index 3) shows 4.
        target.SetDataBoundString(0, System.Convert.ToString(container.ItemIndex + 1, System.Globalization.CultureInfo.CurrentCulture))
        ' Convert.ToString with the object overload turns Nothing or DBNull into an empty string,
        ' so a missing TPA name renders as an empty label instead of failing.
        target.SetDataBoundString(1, System.Convert.ToString(container.DataItem("TPA_NAME"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Creates the hidden input hdninsslno1, which carries each row's INS_SLNO value to the browser
    ''' and back on postback.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control400() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden
        hidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidden.TemplateControl = Me
        ' The same ID repeats in every row, but the RepeaterItem is a naming container, so the
        ' rendered name and client ID get a per-row prefix and stay unique.
        hidden.ID = "hdninsslno1"
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' Its value is set only in the DataBinding handler, from the current row.
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control400
        Return hidden
    End Function

    ''' <summary>
    ''' Copies the row's INS_SLNO into the hidden input, using the current culture for the text form
    ''' of the value.
    ''' </summary>
    Public Sub __DataBinding__control400(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(container.DataItem("INS_SLNO"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control401() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden
        hidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidden.TemplateControl = Me
        hidden.ID = "rpthdnsccode"
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control401
        Return hidden
    End Function

    ''' <summary>
    ''' Copies SC_CODE of the bound row into rpthdnsccode. An empty or null column gives an empty
    ''' value.
    ''' </summary>
    Public Sub __DataBinding__control401(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(container.DataItem("SC_CODE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidden input rpthdnincode, filled per row from IN_CODE.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control402() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden
        hidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidden.TemplateControl = Me
        hidden.ID = "rpthdnincode"
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control402
        Return hidden
    End Function

    ''' <summary>
    ''' Copies IN_CODE of the bound row into rpthdnincode.
    ''' </summary>
    Public Sub __DataBinding__control402(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(container.DataItem("IN_CODE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidden input rpthdnpocode, filled per row from PO_CODE.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control403() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden
        hidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidden.TemplateControl = Me
        hidden.ID = "rpthdnpocode"
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control403
        Return hidden
    End Function

    ''' <summary>
    ''' Copies PO_CODE of the bound row into rpthdnpocode.
    ''' </summary>
    Public Sub __DataBinding__control403(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(container.DataItem("PO_CODE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidden input rpthdnscdesc, filled per row from the scc_desc column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control404() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden
        hidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidden.TemplateControl = Me
        hidden.ID = "rpthdnscdesc"
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control404
        Return hidden
    End Function

    ''' <summary>
    ''' Copies scc_desc into rpthdnscdesc. The column name is lower-case here while others are
    ''' upper-case, so the data source must accept this exact name.
    ''' </summary>
    Public Sub __DataBinding__control404(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(container.DataItem("scc_desc"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidden input rpthdnscInsDesc, filled per row from INC_DESC, the same column the
    ''' visible lblinsurance label shows.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control405() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden
        hidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidden.TemplateControl = Me
        hidden.ID = "rpthdnscInsDesc"
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control405
        Return hidden
    End Function

    ''' <summary>
    ''' Copies INC_DESC into rpthdnscInsDesc, so the description is available as a form value as
    ''' well as as displayed text.
    ''' </summary>
    Public Sub __DataBinding__control405(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(container.DataItem("INC_DESC"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidden input hfCusCode, filled per row from cu_code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control406() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden
        hidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidden.TemplateControl = Me
        hidden.ID = "hfCusCode"
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control406
        Return hidden
    End Function

    ''' <summary>
    ''' Copies cu_code of the bound row into hfCusCode.
    ''' </summary>
    Public Sub __DataBinding__control406(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(container.DataItem("cu_code"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidden input hfCustomer, filled per row from cuc_name.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control407() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden
        hidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidden.TemplateControl = Me
        hidden.ID = "hfCustomer"
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control407
        Return hidden
    End Function

    ''' <summary>
    ''' Copies cuc_name of the bound row into hfCustomer.
    ''' </summary>
    Public Sub __DataBinding__control407(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(container.DataItem("cuc_name"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidden input hidCopayInsslno, filled per row from Ptc_Copayded_Insslno.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control408() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden
        hidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidden.TemplateControl = Me
        hidden.ID = "hidCopayInsslno"
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control408
        Return hidden
    End Function

    ''' <summary>
    ''' Copies Ptc_Copayded_Insslno of the bound row into hidCopayInsslno.
    ''' </summary>
    Public Sub __DataBinding__control408(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(container.DataItem("Ptc_Copayded_Insslno"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds the literal for the rest of each row's visible cells: insurance, policy, policy
    ''' number, a fourth value, status, and a right-aligned copay cell. It ends by opening the cell
    ''' that will hold the select checkbox.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control409() As System.Web.UI.DataBoundLiteralControl
        Dim literal As System.Web.UI.DataBoundLiteralControl
        ' Seven static and six bound strings alternate, starting and ending with static text.
        ' Static 0 closes the cell holding the hidden inputs, and static 6 opens a new cell that
        ' the template's closing literal finishes after the checkbox.
        literal = New System.Web.UI.DataBoundLiteralControl(7, 6)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td class=""TAL"">" & vbCrLf & "                                                <label id=""lblinsurance"">")
        literal.SetStaticString(1, "</label>" & vbCrLf & "                                            </td>" & vbCrLf & "                                            <td class=""TAL"">" & vbCrLf & "                                                <label id=""lblpolicy"">")
        literal.SetStaticString(2, "</label>" & vbCrLf & "                                            </td>" & vbCrLf & "                                            <td class=""TAL"">" & vbCrLf & "                                                <label id=""lblpolicyno"">")
        literal.SetStaticString(3, "</label>" & vbCrLf & "                                            </td>" & vbCrLf & "                                            <td class=""TAL"">" & vbCrLf & "                                                <label id=""lblexpdate"">")
        literal.SetStaticString(4, "</label>" & vbCrLf & "                                            </td>" & vbCrLf & "                                            <td class=""TAL"">" & vbCrLf & "                                                <label id=""lblstatus"">")
        literal.SetStaticString(5, "</label>" & vbCrLf & "                                            </td>" & vbCrLf & "                                            <td style=""text-align: right;"">" & vbCrLf & "                                                <label id=""lblCopay"">")
        ' The last static string leaves a td open on purpose, because the checkbox is added right
        ' after this literal.
        literal.SetStaticString(6, "</label>" & vbCrLf & "                                            </td>" & vbCrLf & "                                            " & vbCrLf & "                                            <td class=""TAL"">" & vbCrLf & "                                                ")
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control409
        Return literal
    End Function

    ''' <summary>
    ''' Fills the six visible values of the row, in order: INC_DESC, POC_NAME, INS_POLICYNO,
    ''' IND_PTO, stat and a formatted Copay. The slot numbers must match the label order in the
    ''' static strings.
    ''' </summary>
    Public Sub __DataBind__control409(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.SetDataBoundString(0, System.Convert.ToString(container.DataItem("INC_DESC"), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(container.DataItem("POC_NAME"), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(2, System.Convert.ToString(container.DataItem("INS_POLICYNO"), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(3, System.Convert.ToString(container.DataItem("IND_PTO"), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(4, System.Convert.ToString(container.DataItem("stat"), System.Globalization.CultureInfo.CurrentCulture))
        ' "{0:f2}" prints fixed-point with two decimals, so a numeric Copay of 12.5 renders as
        ' "12.50". Because String.Format uses the current culture here, the decimal separator
        ' follows the server's culture.
        target.SetDataBoundString(5, System.Convert.ToString(String.Format("{0:f2}", container.DataItem("Copay")), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Creates the chkSelect checkbox placed in the last cell of each row. It has no data binding,
    ''' so its checked state comes only from the user or client script.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control410() As System.Web.UI.HtmlControls.HtmlInputCheckBox
        Dim checkBox As System.Web.UI.HtmlControls.HtmlInputCheckBox
        checkBox = New System.Web.UI.HtmlControls.HtmlInputCheckBox()
        checkBox.TemplateControl = Me
        ' The class attribute carries two class names, chk and nd, which styles or client script
        ' can use to find or hide the boxes.
        CType(checkBox, System.Web.UI.IAttributeAccessor).SetAttribute("class", "chk nd")
        CType(checkBox, System.Web.UI.IAttributeAccessor).SetAttribute("type", "checkbox")
        checkBox.ID = "chkSelect"
        Return checkBox
    End Function

    ''' <summary>
    ''' Builds the repeater item template: row-opening literal, nine hidden inputs, the
    ''' visible-cells literal, the checkbox, and the closing tags. The add order is the render
    ''' order, and the static literals split table cells across these controls, so moving or
    ''' dropping any add breaks the row HTML.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control398(ByVal container As System.Web.UI.Control)
        Dim rowLiteral As System.Web.UI.DataBoundLiteralControl = __BuildControl__control399()
        Dim copayInsSlnoHidden As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim cellsLiteral As System.Web.UI.DataBoundLiteralControl
        Dim selectCheckBox As System.Web.UI.HtmlControls.HtmlInputCheckBox
        Dim insSlnoHidden, scCodeHidden, inCodeHidden, poCodeHidden, scDescHidden, insDescHidden, cusCodeHidden, customerHidden As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim parser As System.Web.UI.IParserAccessor = container
        ' The row-opening literal goes first, so the hidden inputs that follow render inside its
        ' still-open second cell, after the TPA name.
        parser.AddParsedSubObject(rowLiteral)
        insSlnoHidden = __BuildControl__control400()
        parser.AddParsedSubObject(insSlnoHidden)
        ' The whitespace literals between hidden inputs only keep the rendered markup readable;
        ' they carry no data.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        scCodeHidden = __BuildControl__control401()
        parser.AddParsedSubObject(scCodeHidden)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        inCodeHidden = __BuildControl__control402()
        parser.AddParsedSubObject(inCodeHidden)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        poCodeHidden = __BuildControl__control403()
        parser.AddParsedSubObject(poCodeHidden)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        scDescHidden = __BuildControl__control404()
        parser.AddParsedSubObject(scDescHidden)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        insDescHidden = __BuildControl__control405()
        parser.AddParsedSubObject(insDescHidden)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        cusCodeHidden = __BuildControl__control406()
        parser.AddParsedSubObject(cusCodeHidden)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        customerHidden = __BuildControl__control407()
        parser.AddParsedSubObject(customerHidden)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        copayInsSlnoHidden = __BuildControl__control408()
        parser.AddParsedSubObject(copayInsSlnoHidden)
        ' No whitespace literal separates the last hidden input from this literal, so the cell
        ' close follows it directly.
        cellsLiteral = __BuildControl__control409()
        parser.AddParsedSubObject(cellsLiteral)
        selectCheckBox = __BuildControl__control410()
        ' The checkbox goes after the visible-cells literal so it falls inside the cell that
        ' literal leaves open.
        parser.AddParsedSubObject(selectCheckBox)
        ' Closes the checkbox cell, the row and the body opened by the row-opening literal,
        ' completing one repeater item.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    </body>" & vbCrLf & "                                "))
    End Sub
End Class
End Namespace
