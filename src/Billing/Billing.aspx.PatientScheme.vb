Imports System.Drawing
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class billing_billing_aspx
    Inherits Global.BL_Billing

    ''' <summary>
    ''' Builds the second cell of the row made by __BuildControl__control63. It holds the email
    ''' input, then plain-HTML Room and Bed captions, each followed by its label control. The
    ''' DebuggerNonUserCode attribute makes the debugger step over this method and every other
    ''' builder here by default. Children render in the order they are added, so reordering the
    ''' AddParsedSubObject calls reorders the HTML.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control66() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        ' The nowrap style keeps the email box and the room and bed captions on one line instead
        ' of wrapping when the column narrows.
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "white-space: nowrap;")
        Dim emailText As HtmlInputText
        Dim roomLabel, bedLabel As HtmlGenericControl
        ' Adding through IParserAccessor puts each child into the cell's Controls collection, the
        ' same route the page parser uses for markup content.
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        emailText = __BuildControltxtEmail()
        parser.AddParsedSubObject(emailText)
        ' The Room and Bed captions are raw label markup inside literals, not server controls, so
        ' code-behind cannot find or change them by ID. Only the HtmlGenericControl instances from
        ' __BuildControllblRoom and __BuildControllblBedNumber are reachable as controls.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                     <label>" & vbCrLf & "                                                Room #</label>"))
        roomLabel = __BuildControllblRoom()
        parser.AddParsedSubObject(roomLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            <label style=""margin-left: 15px"">" & vbCrLf & "                                                Bed #</label>"))
        bedLabel = __BuildControllblBedNumber()
        parser.AddParsedSubObject(bedLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        Return cell
    End Function

    ''' <summary>
    ''' Fills the row with two cells in order: the cell from __BuildControl__control65 goes into the
    ''' first column, and the email/room/bed cell goes into the second.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control64(ByVal __ctrl As HtmlTableCellCollection)
        Dim firstCell As HtmlTableCell = __BuildControl__control65()
        __ctrl.Add(firstCell)
        Dim secondCell As HtmlTableCell = __BuildControl__control66()
        __ctrl.Add(secondCell)
    End Sub

    ''' <summary>
    ''' Builds the row holding the email, room and bed cells, which is added third of the seven rows
    ''' in tblpatientdata. Its cells are added before it is returned, so the row is complete when
    ''' the caller appends it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As HtmlTableRow
        Dim row As New HtmlTableRow()
        ' Among the rows built in this file, this is the only one that sets a style on the row
        ' element itself; the others leave spacing to their cells.
        DirectCast(row, IAttributeAccessor).SetAttribute("style", "padding: 2px")
        __BuildControl__control64(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Caption cell for the gender and age row. The trailing newline and spaces in the literal only
    ''' shape the HTML source, because browsers collapse that whitespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control69() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "white-space: nowrap;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("Gender/Age" & vbCrLf & "                                        "))
        Return cell
    End Function

    ''' <summary>
    ''' The placeholder entry sets only Text, so its Value falls back to the Text and reads back as
    ''' "Select" rather than an empty string.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control72() As ListItem
        Dim item As New ListItem()
        item.Text = "Select"
        Return item
    End Function

    ''' <summary>
    ''' Each gender entry pairs a one-letter code, which is what SelectedValue returns and what the
    ''' browser posts, with readable Text shown in the list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control73() As ListItem
        Dim item As New ListItem()
        item.Value = "M"
        item.Text = "Male"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control74() As ListItem
        Dim item As New ListItem()
        item.Value = "F"
        item.Text = "Female"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control75() As ListItem
        Dim item As New ListItem()
        item.Value = "T"
        item.Text = "Transgender"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control76() As ListItem
        Dim item As New ListItem()
        item.Value = "O"
        item.Text = "Others"
        Return item
    End Function

    ''' <summary>
    ''' Adds the five entries in display order, giving indexes 0 Select, 1 M, 2 F, 3 T and 4 O. A
    ''' fresh list with no selection shows the first item, so index 0 stands for the placeholder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control71(ByVal __ctrl As ListItemCollection)
        Dim selectItem As ListItem = __BuildControl__control72()
        __ctrl.Add(selectItem)
        Dim maleItem As ListItem = __BuildControl__control73()
        __ctrl.Add(maleItem)
        Dim femaleItem As ListItem = __BuildControl__control74()
        __ctrl.Add(femaleItem)
        Dim transgenderItem As ListItem = __BuildControl__control75()
        __ctrl.Add(transgenderItem)
        Dim othersItem As ListItem = __BuildControl__control76()
        __ctrl.Add(othersItem)
    End Sub

    ''' <summary>
    ''' Creates the gender list and stores it in cmbGender, so page code works on this same
    ''' instance. The skin is applied before ID, CssClass and the attributes are set, so the values
    ''' set here win over any matching skin setting.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlcmbGender() As DropDownList
        Dim list As New DropDownList()
        cmbGender = list
        list.ApplyStyleSheetSkin(Me)
        ' Attributes set through IAttributeAccessor go into the Attributes collection and are
        ' written out as given, next to the markup the DropDownList renders itself.
        DirectCast(list, IAttributeAccessor).SetAttribute("name", "cmbGender")
        DirectCast(list, IAttributeAccessor).SetAttribute("size", "1")
        list.ID = "cmbGender"
        ' The Mandatory CSS class also appears on txtAge; these two are the only controls in this
        ' section that carry it.
        list.CssClass = "Mandatory"
        DirectCast(list, IAttributeAccessor).SetAttribute("Style", "width: 20%; text-transform: uppercase;")
        ' Items are filled after the list is configured, and the list renders them in the order
        ' __BuildControl__control71 adds them.
        __BuildControl__control71(list.Items)
        Return list
    End Function

    ''' <summary>
    ''' Builds the age-in-years input. MaxLength 3 renders maxlength="3", so the browser accepts up
    ''' to three characters, for example 105 but not 1050. The keypress handler returns the result
    ''' of NumbersOnly, and a false return cancels that keystroke. The maxlength limit applies only
    ''' to typing in the browser; a posted value is not bound by it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtAge() As HtmlInputText
        Dim input As New HtmlInputText()
        txtAge = input
        input.Name = "txtAge"
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        input.ID = "txtAge"
        DirectCast(input, IAttributeAccessor).SetAttribute("class", "input_allocate3 Mandatory")
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "width: 5%; text-align: right")
        DirectCast(input, IAttributeAccessor).SetAttribute("autocomplete", "off")
        DirectCast(input, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
        DirectCast(input, IAttributeAccessor).SetAttribute("placeholder", "YY")
        input.MaxLength = 3
        Return input
    End Function

    ''' <summary>
    ''' Builds the months part of the age. Two characters allow 0 to 99 as typed, because maxlength
    ''' limits length and not numeric range. Unlike txtAge, it has no class attribute, so it does
    ''' not carry the Mandatory marker.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtMonths() As HtmlInputText
        Dim input As New HtmlInputText()
        txtMonths = input
        input.Name = "txtMonths"
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        input.ID = "txtMonths"
        DirectCast(input, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "width: 5%; text-align: right")
        DirectCast(input, IAttributeAccessor).SetAttribute("autocomplete", "off")
        DirectCast(input, IAttributeAccessor).SetAttribute("placeholder", "MM")
        input.MaxLength = 2
        Return input
    End Function

    ''' <summary>
    ''' Builds the days part of the age in the same way as txtMonths. With maxlength 2, a value such
    ''' as 45 is accepted by the field, and nothing here limits it to a valid day count.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtDays() As HtmlInputText
        Dim input As New HtmlInputText()
        txtDays = input
        input.Name = "txtDays"
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        input.ID = "txtDays"
        DirectCast(input, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "width: 5%; text-align: right")
        DirectCast(input, IAttributeAccessor).SetAttribute("autocomplete", "off")
        DirectCast(input, IAttributeAccessor).SetAttribute("placeholder", "DD")
        input.MaxLength = 2
        Return input
    End Function

    ''' <summary>
    ''' Red refund caption, hidden when built. With Visible set to False, the label renders no HTML
    ''' at all, so it is missing from the page until server code sets Visible to True before
    ''' rendering.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblRefund() As Label
        Dim lbl As New Label()
        lblRefund = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "lblRefund"
        lbl.Text = "Refunded Amount"
        lbl.ForeColor = Color.Red
        lbl.Visible = False
        Return lbl
    End Function

    ''' <summary>
    ''' Holds the refund figure shown next to lblRefund. It starts empty and hidden, so both labels
    ''' must be made visible for the caption and the amount to appear together.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblRefundAmount() As Label
        Dim lbl As New Label()
        lblRefundAmount = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "lblRefundAmount"
        lbl.Text = ""
        lbl.ForeColor = Color.Red
        lbl.Visible = False
        Return lbl
    End Function

    ''' <summary>
    ''' Builds the value cell of the gender and age row in this order: gender list, years, months,
    ''' days, then the refund caption and amount. The words Years, Months and Days are literal text
    ''' between the inputs, so moving an input without its literal misplaces the captions.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control70() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim genderList As DropDownList
        Dim ageText, monthsText, daysText As HtmlInputText
        Dim refundLabel, refundAmountLabel As Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        genderList = __BuildControlcmbGender()
        parser.AddParsedSubObject(genderList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        ageText = __BuildControltxtAge()
        parser.AddParsedSubObject(ageText)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            Years" & vbCrLf & "                                    "))
        monthsText = __BuildControltxtMonths()
        parser.AddParsedSubObject(monthsText)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            Months" & vbCrLf & "                                    "))
        daysText = __BuildControltxtDays()
        parser.AddParsedSubObject(daysText)
        ' The non-breaking spaces only add horizontal space before the refund labels, which take
        ' no space while they are hidden.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            Days &nbsp &nbsp &nbsp &nbsp" & vbCrLf & "                                            "))
        refundLabel = __BuildControllblRefund()
        parser.AddParsedSubObject(refundLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        refundAmountLabel = __BuildControllblRefundAmount()
        parser.AddParsedSubObject(refundAmountLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        Return cell
    End Function

    ''' <summary>
    ''' Adds the caption cell first and the value cell second, keeping the caption-then-value layout
    ''' of the neighbouring rows.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control68(ByVal __ctrl As HtmlTableCellCollection)
        Dim captionCell As HtmlTableCell = __BuildControl__control69()
        __ctrl.Add(captionCell)
        Dim valueCell As HtmlTableCell = __BuildControl__control70()
        __ctrl.Add(valueCell)
    End Sub

    ''' <summary>
    ''' Fourth row of tblpatientdata; unlike the third row, it sets no style on the row itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control67() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control68(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control79() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "white-space: nowrap;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("Nationality" & vbCrLf & "                                        "))
        Return cell
    End Function

    ''' <summary>
    ''' Free-text nationality input, limited in the browser to 40 characters. Upper case comes from
    ''' CSS text-transform, which changes only the display, so the posted Value keeps the case the
    ''' user typed, for example "indian" rather than "INDIAN".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtNationality() As HtmlInputText
        Dim input As New HtmlInputText()
        txtNationality = input
        input.Name = "txtNationality "
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        input.ID = "txtNationality"
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "width: 20.6%; text-transform: uppercase;")
        DirectCast(input, IAttributeAccessor).SetAttribute("autocomplete", "off")
        input.MaxLength = 40
        Return input
    End Function

    ''' <summary>
    ''' Hidden field paired with txtNationality. Its Value is posted with the form but never shown,
    ''' so it can carry a value alongside the visible text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidNationality() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidNationality = hidden
        hidden.ID = "hidNationality"
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        Return hidden
    End Function

    ''' <summary>
    ''' Patient type input, at most 30 characters, with the same display-only upper-casing as
    ''' txtNationality. Comparisons on its Value cannot assume upper case.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtPatientType() As HtmlInputText
        Dim input As New HtmlInputText()
        txtPatientType = input
        input.Name = "txtPatientType"
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        input.ID = "txtPatientType"
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "width: 40%; text-transform: uppercase;")
        DirectCast(input, IAttributeAccessor).SetAttribute("autocomplete", "off")
        input.MaxLength = 30
        Return input
    End Function

    ''' <summary>
    ''' Hidden partner of txtPatientType, built the same way as hidNationality.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidPatientType() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidPatientType = hidden
        hidden.ID = "hidPatientType"
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        Return hidden
    End Function

    ''' <summary>
    ''' Server CheckBox hidden with Visible set to False, so neither its input nor its own label is
    ''' rendered. The label for chkClsReq that follows it is separate literal markup, hidden with
    ''' display:none.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlchkClsReq() As CheckBox
        Dim check As New CheckBox()
        chkClsReq = check
        check.ApplyStyleSheetSkin(Me)
        check.ID = "chkClsReq"
        check.Visible = False
        Return check
    End Function

    ''' <summary>
    ''' Builds the value cell of the nationality row. It adds the nationality text and its hidden
    ''' field, a literal Patient Type caption, the patient type text and its hidden field, then the
    ''' close-request checkbox and its label. Each hidden input sits directly after the text box it
    ''' is paired with.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control80() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim nationalityText As HtmlInputText
        Dim nationalityHidden As HtmlInputHidden
        Dim patientTypeText As HtmlInputText
        Dim patientTypeHidden As HtmlInputHidden
        Dim closeRequestCheck As CheckBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        nationalityText = __BuildControltxtNationality()
        parser.AddParsedSubObject(nationalityText)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        nationalityHidden = __BuildControlhidNationality()
        parser.AddParsedSubObject(nationalityHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            Patient Type" & vbCrLf & "                                            "))
        patientTypeText = __BuildControltxtPatientType()
        parser.AddParsedSubObject(patientTypeText)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        patientTypeHidden = __BuildControlhidPatientType()
        parser.AddParsedSubObject(patientTypeHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        closeRequestCheck = __BuildControlchkClsReq()
        parser.AddParsedSubObject(closeRequestCheck)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            <label for=""chkClsReq"" id=""lblForClsReq"" style=""display:none"">" & vbCrLf & "                                                Close Request</label>" & vbCrLf & "                                        "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control78(ByVal __ctrl As HtmlTableCellCollection)
        Dim captionCell As HtmlTableCell = __BuildControl__control79()
        __ctrl.Add(captionCell)
        Dim valueCell As HtmlTableCell = __BuildControl__control80()
        __ctrl.Add(valueCell)
    End Sub

    ''' <summary>
    ''' Fifth row of tblpatientdata, holding the nationality and patient type cells.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control77() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control78(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Scheme caption cell. The umbrella image is plain markup inside the literal with
    ''' visibility:hidden, so it keeps its space in the layout while unseen and has no server-side
    ''' field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control83() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "white-space: nowrap;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("Scheme" & vbCrLf & "                                            <img src='../Img/Umbrella.png' alt='' id=""imgInsurance"" title='Insurance' class='' style='padding: 0px;cursor: pointer;visibility:hidden'>" & vbCrLf & "                                        "))
        Return cell
    End Function

    ''' <summary>
    ''' Scheme checkbox rendered disabled. Under HTML form rules a disabled input is not submitted,
    ''' so the browser sends no value for it on postback while it stays disabled.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlchkScheme() As HtmlInputCheckBox
        Dim check As New HtmlInputCheckBox()
        chkScheme = check
        check.Name = "chkScheme"
        DirectCast(check, IAttributeAccessor).SetAttribute("type", "checkbox")
        check.ID = "chkScheme"
        DirectCast(check, IAttributeAccessor).SetAttribute("style", "text-transform: uppercase;text-align: center;margin-bottom:1%")
        DirectCast(check, IAttributeAccessor).SetAttribute("autocomplete", "off")
        DirectCast(check, IAttributeAccessor).SetAttribute("class", "chks")
        check.Disabled = True
        Return check
    End Function

    ''' <summary>
    ''' Scheme name box, also disabled. It is display-only in the browser and its text is not posted
    ''' back, but a Value set on the server still shows on the page.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtScheme() As HtmlInputText
        Dim input As New HtmlInputText()
        txtScheme = input
        input.Name = "txtScheme"
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        input.ID = "txtScheme"
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "width: 72.5%;")
        input.Disabled = True
        DirectCast(input, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Return input
    End Function

    ''' <summary>
    ''' Button with type="button", so clicking it does not submit the form as a submit button would.
    ''' Its caption is a literal child, so the inner HTML is exactly "Select Insurance".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbtnInsurance() As HtmlButton
        Dim button As New HtmlButton()
        btnInsurance = button
        DirectCast(button, IAttributeAccessor).SetAttribute("class", "NewButtonConsoleS")
        button.ID = "btnInsurance"
        DirectCast(button, IAttributeAccessor).SetAttribute("type", "button")
        DirectCast(button, IAttributeAccessor).SetAttribute("title", "Select Insurance")
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Select Insurance"))
        Return button
    End Function

    ''' <summary>
    ''' Hidden field next to the scheme controls. It is posted back, while the disabled checkbox and
    ''' text box in the same cell are not.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidScheme() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidScheme = hidden
        hidden.ID = "hidScheme"
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        Return hidden
    End Function

    ''' <summary>
    ''' Builds the scheme value cell in this order: checkbox, scheme text, insurance button, hidden
    ''' field, then a trailing non-breaking space.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control84() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim schemeCheck As HtmlInputCheckBox
        Dim schemeText As HtmlInputText
        Dim insuranceButton As HtmlButton
        Dim schemeHidden As HtmlInputHidden
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        schemeCheck = __BuildControlchkScheme()
        parser.AddParsedSubObject(schemeCheck)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        schemeText = __BuildControltxtScheme()
        parser.AddParsedSubObject(schemeText)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        insuranceButton = __BuildControlbtnInsurance()
        parser.AddParsedSubObject(insuranceButton)
        parser.AddParsedSubObject(New LiteralControl("                                        " & vbCrLf & "                                            "))
        schemeHidden = __BuildControlhidScheme()
        parser.AddParsedSubObject(schemeHidden)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;" & vbCrLf & "                                            " & vbCrLf & "                                        "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control82(ByVal __ctrl As HtmlTableCellCollection)
        Dim captionCell As HtmlTableCell = __BuildControl__control83()
        __ctrl.Add(captionCell)
        Dim valueCell As HtmlTableCell = __BuildControl__control84()
        __ctrl.Add(valueCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control81() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control82(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Empty first cell, so the credit limit label lines up under the value column of the rows
    ''' above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control87() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Return cell
    End Function

    ''' <summary>
    ''' Credit limit message label, empty when built. It stays visible and renders as an empty span,
    ''' so setting Text later is enough to show a message in red 11px type.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblCreditlimit() As Label
        Dim lbl As New Label()
        lblCreditlimit = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "lblCreditlimit"
        lbl.Text = ""
        DirectCast(lbl, IAttributeAccessor).SetAttribute("Style", "color: Red;width: 5%; font-size: 11px;")
        Return lbl
    End Function

    ''' <summary>
    ''' Wraps the credit limit label in a plain div so it sits on its own block line inside the
    ''' cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control88() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim creditLimitLabel As Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                             <div>" & vbCrLf & "                                                "))
        creditLimitLabel = __BuildControllblCreditlimit()
        parser.AddParsedSubObject(creditLimitLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </div>" & vbCrLf & "                                        "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control86(ByVal __ctrl As HtmlTableCellCollection)
        Dim emptyCell As HtmlTableCell = __BuildControl__control87()
        __ctrl.Add(emptyCell)
        Dim valueCell As HtmlTableCell = __BuildControl__control88()
        __ctrl.Add(valueCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control85() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control86(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Fills tblpatientdata with seven rows in a fixed order that is also the display order. Rows
    ''' one and two come from __BuildControl__control55 and __BuildControl__control59. They are
    ''' followed by email/room/bed, gender/age, nationality/patient type, scheme and credit limit.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control54(ByVal __ctrl As HtmlTableRowCollection)
        Dim row1 As HtmlTableRow = __BuildControl__control55()
        __ctrl.Add(row1)
        Dim row2 As HtmlTableRow = __BuildControl__control59()
        __ctrl.Add(row2)
        Dim row3 As HtmlTableRow = __BuildControl__control63()
        __ctrl.Add(row3)
        Dim row4 As HtmlTableRow = __BuildControl__control67()
        __ctrl.Add(row4)
        Dim row5 As HtmlTableRow = __BuildControl__control77()
        __ctrl.Add(row5)
        Dim row6 As HtmlTableRow = __BuildControl__control81()
        __ctrl.Add(row6)
        Dim row7 As HtmlTableRow = __BuildControl__control85()
        __ctrl.Add(row7)
    End Sub

    ''' <summary>
    ''' Creates tblpatientdata, stores it in its field and fills its Rows before returning.
    ''' CellPadding 0 renders cellpadding="0", so the row padding style on the email row is what
    ''' spaces that row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltblpatientdata() As HtmlTable
        Dim table As New HtmlTable()
        tblpatientdata = table
        table.ID = "tblpatientdata"
        DirectCast(table, IAttributeAccessor).SetAttribute("style", "border: none; width: 99%;")
        table.CellPadding = 0
        __BuildControl__control54(table.Rows)
        Return table
    End Function

    ''' <summary>
    ''' Outer div of the patient section and the root of this builder chain. It creates the table,
    ''' the table creates its rows, and the rows create their cells and controls. Calling it once
    ''' therefore builds every control in this section and sets every field assigned above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPatientDataDiv() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        PatientDataDiv = div
        ' Setting TemplateControl ties the div to this page, which is the template that declares
        ' it.
        div.TemplateControl = Me
        div.ID = "PatientDataDiv"
        DirectCast(div, IAttributeAccessor).SetAttribute("class", "LGBorder")
        Dim patientTable As HtmlTable
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        patientTable = __BuildControltblpatientdata()
        parser.AddParsedSubObject(patientTable)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return div
    End Function
End Class
End Namespace
