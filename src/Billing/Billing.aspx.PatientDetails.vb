Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class billing_billing_aspx
    Inherits Global.BL_Billing

    ''' <summary>
    ''' Creates the hidden input that sits in the reference-doctor value cell next to txtRefDoctor.
    ''' It is stored in the page field hidRefDoctor as soon as it exists, so page code reaches this
    ''' same instance through the field instead of searching the control tree.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidRefDoctor() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidRefDoctor = ctrl
        ' The rendered client id is based on this ID combined with any naming container. Renaming
        ' it changes what script and posted data must look for.
        ctrl.ID = "hidRefDoctor"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the value cell for the reference-doctor row. Children are added through
    ''' IParserAccessor.AddParsedSubObject in render order: whitespace literal, txtRefDoctor,
    ''' whitespace literal, hidRefDoctor, whitespace literal. That gives five child controls at
    ''' indexes 0 to 4, and moving any call changes both the rendered order and those indexes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        ' This literal holds only a line break and indentation. It shapes the emitted markup, and
        ' the browser collapses it inside the cell.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        Dim txt As Global.System.Web.UI.HtmlControls.HtmlInputText = __BuildControltxtRefDoctor()
        parser.AddParsedSubObject(txt)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        Dim hid As Global.System.Web.UI.HtmlControls.HtmlInputHidden = __BuildControlhidRefDoctor()
        parser.AddParsedSubObject(hid)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Fills a two-column row with the label cell from __BuildControl__control38 first, then the
    ''' value cell. Column order follows the Add order, and every two-cell row in this class uses
    ''' the same label-then-value pattern.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control37(ByVal cells As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim labelCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control38()
        cells.Add(labelCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control39()
        cells.Add(valueCell)
    End Sub

    ''' <summary>
    ''' Wraps those two cells into the row that becomes the fourth row of tblCustumData. The row has
    ''' no ID, so code reaches its contents only through the named inputs inside it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        __BuildControl__control37(ctrl.Cells)
        Return ctrl
    End Function

    ''' <summary>
    ''' Label cell for the package row. The caption and its trailing whitespace share one literal,
    ''' so the cell has a single child.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Package" & vbCrLf & "                                        "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the package text box. It is stored in txtPackage before the remaining attributes are
    ''' applied, and because the field holds the same instance, those later settings are visible
    ''' through it as well.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtPackage() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputText()
        Me.txtPackage = ctrl
        ctrl.Name = "txtPackage"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtPackage"
        ' text-transform only changes how characters are shown. The browser still posts the text
        ' in the case it was typed, so server code that needs upper case must convert it itself.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; text-transform: uppercase;")
        ' autocomplete off asks the browser not to suggest earlier entries for this box.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        ' The title attribute becomes the tooltip shown when hovering over the box.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Package")
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden partner of txtPackage, placed after it in the same cell by __BuildControl__control43.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidPackage() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidPackage = ctrl
        ctrl.ID = "hidPackage"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        Return ctrl
    End Function

    ''' <summary>
    ''' Package value cell, with the same five-child layout as the reference-doctor cell: literal,
    ''' txtPackage, literal, hidPackage, literal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        Dim txt As Global.System.Web.UI.HtmlControls.HtmlInputText = __BuildControltxtPackage()
        parser.AddParsedSubObject(txt)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        Dim hid As Global.System.Web.UI.HtmlControls.HtmlInputHidden = __BuildControlhidPackage()
        parser.AddParsedSubObject(hid)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control41(ByVal cells As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim labelCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control42()
        cells.Add(labelCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control43()
        cells.Add(valueCell)
    End Sub

    ''' <summary>
    ''' Produces the fifth row of tblCustumData.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        __BuildControl__control41(ctrl.Cells)
        Return ctrl
    End Function

    ''' <summary>
    ''' Label cell for the remarks row, holding one literal with the caption.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Remarks" & vbCrLf & "                                        "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the remarks box. Unlike the package box it has no title and no hidden partner.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtRemarks() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputText()
        Me.txtRemarks = ctrl
        ctrl.Name = "txtRemarks"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtRemarks"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; text-transform: uppercase;")
        ' MaxLength renders the maxlength attribute, so the browser stops typing at 40 characters.
        ' A post built outside the page is not held to this limit, so server code cannot rely on
        ' it.
        ctrl.MaxLength = 40
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        Return ctrl
    End Function

    ''' <summary>
    ''' The remarks value cell has only three children (literal, txtRemarks, literal) because this
    ''' row has no hidden field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        Dim txt As Global.System.Web.UI.HtmlControls.HtmlInputText = __BuildControltxtRemarks()
        parser.AddParsedSubObject(txt)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control45(ByVal cells As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim labelCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control46()
        cells.Add(labelCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control47()
        cells.Add(valueCell)
    End Sub

    ''' <summary>
    ''' Produces the sixth row of tblCustumData.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        __BuildControl__control45(ctrl.Cells)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the staff-credit check box. ApplyStyleSheetSkin runs before the ID and other
    ''' properties are set, so any stylesheet-theme skin is applied first and the explicit settings
    ''' below override it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlchkStaff() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As New Global.System.Web.UI.WebControls.CheckBox()
        Me.chkStaff = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "chkStaff"
        ' A disabled check box renders with the disabled attribute. The user cannot toggle it, and
        ' browsers leave disabled inputs out of the form post, so its checked state is not sent
        ' back from the browser.
        ctrl.Enabled = False
        ' float:right moves the box to the right edge of the label cell, after the "Staff Credit"
        ' text.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float:right;")
        Return ctrl
    End Function

    ''' <summary>
    ''' Unlike the other label cells, this one has an ID and is kept in the Staff field, so page
    ''' code can address the cell itself and not only its contents.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlStaff() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Me.Staff = ctrl
        ctrl.ID = "Staff"
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        ' Children go in as caption text, then the check box, then trailing whitespace. With
        ' float:right on the box, the text appears on the left and the box on the right.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Staff Credit"))
        Dim chk As Global.System.Web.UI.WebControls.CheckBox = __BuildControlchkStaff()
        parser.AddParsedSubObject(chk)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        Return ctrl
    End Function

    ''' <summary>
    ''' The staff text box is made both disabled and readonly, so the user cannot edit it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtStaff() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputText()
        Me.txtStaff = ctrl
        ctrl.Name = "txtStaff"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtStaff"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; text-transform: uppercase;")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        ' Disabled renders the disabled attribute, which grays the box and keeps its value out of
        ' the form post.
        ctrl.Disabled = True
        ' readonly alone would still let the value post. Because disabled is also set, the box is
        ' left out of the post anyway.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden input beside txtStaff. It is not disabled, so unlike txtStaff its value is included
    ''' in the form post.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidStaff() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidStaff = ctrl
        ctrl.ID = "hidStaff"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        Return ctrl
    End Function

    ''' <summary>
    ''' Staff value cell. Its first literal begins with indentation before the line break, which
    ''' differs from the other value cells only in whitespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("                                        " & vbCrLf & "                                            "))
        Dim txt As Global.System.Web.UI.HtmlControls.HtmlInputText = __BuildControltxtStaff()
        parser.AddParsedSubObject(txt)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim hid As Global.System.Web.UI.HtmlControls.HtmlInputHidden = __BuildControlhidStaff()
        parser.AddParsedSubObject(hid)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        Return ctrl
    End Function

    ''' <summary>
    ''' The staff row pairs the label cell that has an ID with the value cell holding txtStaff and
    ''' hidStaff.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control49(ByVal cells As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim labelCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControlStaff()
        cells.Add(labelCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control50()
        cells.Add(valueCell)
    End Sub

    ''' <summary>
    ''' Produces the seventh row of tblCustumData.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        __BuildControl__control49(ctrl.Cells)
        Return ctrl
    End Function

    ''' <summary>
    ''' Label element for the available discount. With Visible set to False, ASP.NET renders nothing
    ''' for it, not even the tag, so client script cannot find it until server code sets Visible to
    ''' True before rendering.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblAvailableDiscount() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.lblAvailableDiscount = ctrl
        ctrl.ID = "lblAvailableDiscount"
        ' Shown in red and right-aligned when it becomes visible.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align: right; color: Red; width: 50%;")
        ctrl.Visible = False
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        ' The only child is whitespace. Setting InnerText or InnerHtml later replaces the child
        ' controls with the new content.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds a single cell holding lblAvailableDiscount between two whitespace literals.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' A ColSpan of 2 matches the two columns of the label-and-value rows, so the discount
        ' label can use the full table width.
        ctrl.ColSpan = 2
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        Dim lbl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControllblAvailableDiscount()
        parser.AddParsedSubObject(lbl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        Return ctrl
    End Function

    ''' <summary>
    ''' The discount row has one cell instead of the usual label and value pair.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control52(ByVal cells As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control53()
        cells.Add(cell)
    End Sub

    ''' <summary>
    ''' Produces the eighth and last row of tblCustumData.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        __BuildControl__control52(ctrl.Cells)
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the eight rows in display order. Rows 1 to 3 come from __BuildControl__control24, 28
    ''' and 32; rows 4 to 8 are the reference-doctor, package, remarks, staff-credit and discount
    ''' rows built above. Each row's position in Rows is its index, so row8 is Rows(7).
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control23(ByVal rows As Global.System.Web.UI.HtmlControls.HtmlTableRowCollection)
        Dim row1 As Global.System.Web.UI.HtmlControls.HtmlTableRow = __BuildControl__control24()
        rows.Add(row1)
        Dim row2 As Global.System.Web.UI.HtmlControls.HtmlTableRow = __BuildControl__control28()
        rows.Add(row2)
        Dim row3 As Global.System.Web.UI.HtmlControls.HtmlTableRow = __BuildControl__control32()
        rows.Add(row3)
        Dim row4 As Global.System.Web.UI.HtmlControls.HtmlTableRow = __BuildControl__control36()
        rows.Add(row4)
        Dim row5 As Global.System.Web.UI.HtmlControls.HtmlTableRow = __BuildControl__control40()
        rows.Add(row5)
        Dim row6 As Global.System.Web.UI.HtmlControls.HtmlTableRow = __BuildControl__control44()
        rows.Add(row6)
        Dim row7 As Global.System.Web.UI.HtmlControls.HtmlTableRow = __BuildControl__control48()
        rows.Add(row7)
        Dim row8 As Global.System.Web.UI.HtmlControls.HtmlTableRow = __BuildControl__control51()
        rows.Add(row8)
    End Sub

    ''' <summary>
    ''' Builds tblCustumData, stores it in the page field, sets its look, and then attaches its
    ''' rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltblCustumData() As Global.System.Web.UI.HtmlControls.HtmlTable
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTable()
        Me.tblCustumData = ctrl
        ' TemplateControl is set to the page, marking this page as the template that contains the
        ' table.
        ctrl.TemplateControl = Me
        ctrl.ID = "tblCustumData"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "border: none; width: 97%; padding-bottom: 0px;")
        ' CellPadding 0 renders cellpadding="0", which removes the default padding inside every
        ' cell. The style string separately sets padding-bottom to 0 on the table itself.
        ctrl.CellPadding = 0
        ' Rows are added through the Rows collection after the table's own properties are set, not
        ' through AddParsedSubObject.
        __BuildControl__control23(ctrl.Rows)
        Return ctrl
    End Function

    ''' <summary>
    ''' Label cell for the name row. The 10% width with nowrap keeps "Name" on one line in a narrow
    ''' first column.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 10%; white-space: nowrap;")
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Name" & vbCrLf & "                                        "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the salutation box. Mandatory is only a CSS class name on the element, and the
    ''' control built here enforces nothing by itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtSalutation() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputText()
        Me.txtSalutation = ctrl
        ctrl.Name = "txtSalutation"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtSalutation"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 10%; text-transform: uppercase;")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Mandatory")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        ' The browser stops typing at 8 characters.
        ctrl.MaxLength = 8
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidSalutation() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidSalutation = ctrl
        ctrl.ID = "hidSalutation"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the patient name box, also marked Mandatory. At 85% wide, it and the 10% salutation
    ''' box together fill about 95% of the cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtPatientName() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputText()
        Me.txtPatientName = ctrl
        ctrl.Name = "txtPatientName"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtPatientName"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 85%; text-transform: uppercase;")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Mandatory")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        ' The browser allows at most 100 characters.
        ctrl.MaxLength = 100
        Return ctrl
    End Function

    ''' <summary>
    ''' Name value cell: salutation box, its hidden input, then the patient name box, each separated
    ''' by whitespace literals. That makes seven children, with the salutation at index 1,
    ''' hidSalutation at 3 and txtPatientName at 5.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        Dim salutation As Global.System.Web.UI.HtmlControls.HtmlInputText = __BuildControltxtSalutation()
        parser.AddParsedSubObject(salutation)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        Dim hid As Global.System.Web.UI.HtmlControls.HtmlInputHidden = __BuildControlhidSalutation()
        parser.AddParsedSubObject(hid)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        Dim patientName As Global.System.Web.UI.HtmlControls.HtmlInputText = __BuildControltxtPatientName()
        parser.AddParsedSubObject(patientName)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control56(ByVal cells As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim labelCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control57()
        cells.Add(labelCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control58()
        cells.Add(valueCell)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        __BuildControl__control56(ctrl.Cells)
        Return ctrl
    End Function

    ''' <summary>
    ''' Label cell for the address row, kept on one line by nowrap.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "white-space: nowrap;")
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Address" & vbCrLf & "                                        "))
        Return ctrl
    End Function

    ''' <summary>
    ''' First address line, limited to 40 characters and a third of the cell wide.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtAddress1() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputText()
        Me.txtAddress1 = ctrl
        ctrl.Name = "txtAddress1"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtAddress1"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 33%; text-transform: uppercase;")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        ctrl.MaxLength = 40
        Return ctrl
    End Function

    ''' <summary>
    ''' Second address line, with the same 40-character limit and width as the first.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtAddress2() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputText()
        Me.txtAddress2 = ctrl
        ctrl.Name = "txtAddress2"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtAddress2"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 33%; text-transform: uppercase;")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        ctrl.MaxLength = 40
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the mobile number box, which has no text-transform because it is meant for digits.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtMobile() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputText()
        Me.txtMobile = ctrl
        ctrl.Name = "txtMobile"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtMobile"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 19%;")
        ' The handler returns whatever NumbersOnly returns, and a false return from onkeypress
        ' cancels the key. Which keys get through is therefore decided by that script function.
        ' Pasted text does not raise keypress, so pasting is not filtered by it.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        ' The browser allows at most 20 characters.
        ctrl.MaxLength = 20
        Return ctrl
    End Function

    ''' <summary>
    ''' Address value cell: address1, address2, a literal carrying the visible caption "Mobile #",
    ''' then txtMobile. The widths add up to 33% + 33% + 19% = 85%, leaving room for the caption. No
    ''' literal follows txtMobile, so it is the last of six children.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        Dim address1 As Global.System.Web.UI.HtmlControls.HtmlInputText = __BuildControltxtAddress1()
        parser.AddParsedSubObject(address1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        Dim address2 As Global.System.Web.UI.HtmlControls.HtmlInputText = __BuildControltxtAddress2()
        parser.AddParsedSubObject(address2)
        ' The "Mobile #" caption is plain literal text, not a label element, so it is not linked
        ' to txtMobile.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            Mobile #" & vbCrLf & "                                    "))
        Dim mobile As Global.System.Web.UI.HtmlControls.HtmlInputText = __BuildControltxtMobile()
        parser.AddParsedSubObject(mobile)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control60(ByVal cells As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim labelCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control61()
        cells.Add(labelCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control62()
        cells.Add(valueCell)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        __BuildControl__control60(ctrl.Cells)
        Return ctrl
    End Function

    ''' <summary>
    ''' E-mail label cell. Unlike the other label cells, its literal has no trailing whitespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "white-space: nowrap;")
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("E-mail ID"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the e-mail box. The placeholder text shows only while the box is empty and is never
    ''' posted as its value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtEmail() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputText()
        Me.txtEmail = ctrl
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtEmail"
        ctrl.Name = "txtEmail"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("placeholder", "yourmail@domain.com")
        ' The lowercase transform alters display only, so an address typed in capitals is posted
        ' in capitals.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 33%; text-transform: lowercase;")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        ' The browser allows at most 70 characters.
        ctrl.MaxLength = 70
        ' Carries the NewText class, not the Mandatory class used by the name boxes.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewText")
        ' data-manname and data-tab render as plain data- attributes. Nothing in this builder
        ' reads them, so their meaning lies with whatever script or styles select on them.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("data-manname", "Ptc_Email")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("data-tab", "first")
        Return ctrl
    End Function

    ''' <summary>
    ''' Room label, styled bold, black and upper case with a 10px left margin. Its content starts as
    ''' whitespace only and is replaced when InnerText or InnerHtml is set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblRoom() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.lblRoom = ctrl
        ctrl.ID = "lblRoom"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", " color: black; font-weight: bold; text-transform: uppercase;margin-left:10px;")
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Bed number label, styled like lblRoom. Like lblRoom, it is returned to the caller and is not
    ''' added to a parent here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblBedNumber() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.lblBedNumber = ctrl
        ctrl.ID = "lblBedNumber"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "color: black; font-weight: bold; text-transform: uppercase;margin-left:10px;")
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Return ctrl
    End Function
End Class
End Namespace
