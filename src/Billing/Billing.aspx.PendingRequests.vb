Option Explicit On

Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class billing_billing_aspx
        Inherits Global.BL_Billing

        ''' <summary>
        ''' Builds the second cell of the trData row: centered, 5% wide, holding the chkSelect
        ''' checkbox and then six hidden inputs, separated by whitespace literals. The children
        ''' render in the order added. Because the cell is built inside a repeater item, the IDs
        ''' repeat for each item but stay unique within each item's naming container.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control519() As HtmlTableCell
            Dim cell As HtmlTableCell = New HtmlTableCell("td")
            DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width: 5%; text-align:center")
            Dim chkSelect As HtmlInputCheckBox
            Dim hidden1, hidden2, hidden3, hidden4, hidden5, hidden6 As HtmlInputHidden
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            chkSelect = __BuildControl__control520()
            parser.AddParsedSubObject(chkSelect)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            hidden1 = __BuildControl__control521()
            parser.AddParsedSubObject(hidden1)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            hidden2 = __BuildControl__control522()
            parser.AddParsedSubObject(hidden2)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            hidden3 = __BuildControl__control523()
            parser.AddParsedSubObject(hidden3)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            hidden4 = __BuildControl__control524()
            parser.AddParsedSubObject(hidden4)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            hidden5 = __BuildControl__control525()
            parser.AddParsedSubObject(hidden5)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            hidden6 = __BuildControl__control526()
            parser.AddParsedSubObject(hidden6)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Return cell
        End Function

        ''' <summary>
        ''' Fills the trData row's cells. The first Add becomes the left cell and the second the
        ''' right, so swapping the calls swaps the columns.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control516(ByVal __ctrl As HtmlTableCellCollection)
            Dim firstCell As HtmlTableCell = __BuildControl__control517()
            __ctrl.Add(firstCell)
            Dim secondCell As HtmlTableCell = __BuildControl__control519()
            __ctrl.Add(secondCell)
        End Sub

        ''' <summary>
        ''' Builds the server-side row trData with class MedRow and a light gray background. It is
        ''' an HtmlTableRow with an ID, so server code can find and change it per item through its
        ''' repeater item.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control515() As HtmlTableRow
            Dim row As HtmlTableRow = New HtmlTableRow()
            row.TemplateControl = Me
            DirectCast(row, IAttributeAccessor).SetAttribute("class", "MedRow")
            row.ID = "trData"
            DirectCast(row, IAttributeAccessor).SetAttribute("style", "background-color: #EEEEEE")
            __BuildControl__control516(row.Cells)
            Return row
        End Function

        ''' <summary>
        ''' Header of the detail repeater, using markup read from the page's resource block at the
        ''' given offset and length and marked ASCII-only.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control528(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(30607, 257, True))
        End Sub

        ''' <summary>
        ''' Opens each detail item with two table rows: a package heading row and the item row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control530() As DataBoundLiteralControl
            ' Seven static strings and six bound slots interleave from static 0 to static 6.
            ' Static 0 is "<tr style='", bound 0 is the style, static 1 is "' class='", and bound
            ' 1 is the class. Static 2 closes the tag and writes "Package : ", and bound 2 adds
            ' the package text. Static 3 closes that row and opens the second row's style, which
            ' bound 3 fills. Static 4 and bound 4 give its class. Static 5 opens a centered 5%
            ' cell that bound 5 fills with the serial number, and static 6 is whitespace before
            ' the hidden inputs.
            Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(7, 6)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                                <tr style='")
            literal.SetStaticString(1, "' class='")
            literal.SetStaticString(2, "'>" & vbCrLf &
                "                                                    <td style=""width:100%;"">" & vbCrLf &
                "                                                       Package : ")
            literal.SetStaticString(3, vbCrLf &
                "                                                    </td>" & vbCrLf &
                "                                                </tr>" & vbCrLf &
                "                                                <tr style='")
            literal.SetStaticString(4, "' class='")
            literal.SetStaticString(5, "'>" & vbCrLf &
                "                                                    <td style=""text-align: center; width: 5%;"">" & vbCrLf &
                "                                                        ")
            literal.SetStaticString(6, vbCrLf & "                                                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control530
            Return literal
        End Function

        ''' <summary>
        ''' Fills the six slots from the item's data row.
        ''' </summary>
        Public Sub __DataBind__control530(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, RepeaterItem)
            ' The package heading row is visible only on the first item, and only when that item's
            ' PK_CODE is not "N". With PK_CODE "P", the heading shows at index 0 and is hidden at
            ' index 2. With PK_CODE "N", it is hidden on every item. And does not short-circuit,
            ' so both comparisons are evaluated.
            target.SetDataBoundString(0, Convert.ToString(IIf(container.DataItem("PK_CODE") <> "N" And container.ItemIndex = "0", "", "Display:none"), CultureInfo.CurrentCulture))
            ' An item whose Prc_Priority is "H" gets the class HighPriority on the heading row;
            ' any other value gives an empty class. The same test is repeated for the item row.
            target.SetDataBoundString(1, Convert.ToString(IIf(container.DataItem("Prc_Priority") = "H", "HighPriority", ""), CultureInfo.CurrentCulture))
            target.SetDataBoundString(2, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("Pkc_Desc"), CultureInfo.CurrentCulture)))
            ' The item row reverses the PK_CODE test and ignores the index: it is shown when
            ' PK_CODE is "N" and hidden otherwise. An item with PK_CODE "P" therefore shows at
            ' most the heading, at index 0, and never its item row.
            target.SetDataBoundString(3, Convert.ToString(IIf(container.DataItem("PK_CODE") <> "N", "Display:none", ""), CultureInfo.CurrentCulture))
            target.SetDataBoundString(4, Convert.ToString(IIf(container.DataItem("Prc_Priority") = "H", "HighPriority", ""), CultureInfo.CurrentCulture))
            ' Serial numbers are one-based, so item index 0 shows 1.
            target.SetDataBoundString(5, Convert.ToString(container.ItemIndex + 1, CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Creates a hidden input carrying the item's PD_CODE. The hidden inputs built next follow
        ''' the same pattern, one per column: PK_CODE, PR_SLNO, Prd_Ordered_Date, Prd_Date, US_CODE
        ''' and PendingQty. Their values post back with the form, so server code can read each
        ''' item's data after a round trip.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control531() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            hidden.TemplateControl = Me
            DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnPendingprocedure_PdCode"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control531
            Return hidden
        End Function

        Public Sub __DataBinding__control531(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            ' The binding container must be a RepeaterItem, or this cast throws. Convert.ToString
            ' turns a DBNull value into an empty string.
            container = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("PD_CODE"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control532() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            hidden.TemplateControl = Me
            DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnPendingprocedure_PkCode"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control532
            Return hidden
        End Function

        Public Sub __DataBinding__control532(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("PK_CODE"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control533() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            hidden.TemplateControl = Me
            DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnItemPrSlno"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control533
            Return hidden
        End Function

        Public Sub __DataBinding__control533(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("PR_SLNO"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control534() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            hidden.TemplateControl = Me
            DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnOrderDate"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control534
            Return hidden
        End Function

        Public Sub __DataBinding__control534(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            container = CType(target.BindingContainer, RepeaterItem)
            ' The value becomes text using the current culture. If the column holds a date, the
            ' posted string follows the server's culture, and code that parses it back must use
            ' the same culture or it may swap day and month.
            target.Value = Convert.ToString(container.DataItem("Prd_Ordered_Date"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control535() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            hidden.TemplateControl = Me
            DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidPrddate"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control535
            Return hidden
        End Function

        Public Sub __DataBinding__control535(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            container = CType(target.BindingContainer, RepeaterItem)
            ' The same culture rule applies to Prd_Date.
            target.Value = Convert.ToString(container.DataItem("Prd_Date"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control536() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            hidden.TemplateControl = Me
            DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnUserCode"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control536
            Return hidden
        End Function

        Public Sub __DataBinding__control536(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("US_CODE"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control537() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            hidden.TemplateControl = Me
            DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnQty"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control537
            Return hidden
        End Function

        Public Sub __DataBinding__control537(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            container = CType(target.BindingContainer, RepeaterItem)
            ' PendingQty is stored here as plain text, and it is also shown, encoded, in the
            ' quantity cell below.
            target.Value = Convert.ToString(container.DataItem("PendingQty"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Renders the item row's text cells between the hidden inputs and the checkbox.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control538() As DataBoundLiteralControl
            ' Six static strings surround five bound slots. Static 0 closes the serial cell and
            ' opens a 15% cell for bound 0, the CPT_CODE. Static 1 opens a 35% cell and starts its
            ' single-quoted title attribute, which bound 1 fills. Static 2 ends the tag and opens
            ' the spnPatientName div, which bound 2 fills. Static 3 opens a 30% cell for bound 3,
            ' the remarks. Static 4 opens a centered 10% cell for bound 4, the quantity. Static 5
            ' opens a centered 5% cell and div and leaves them open for the checkbox.
            Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(6, 5)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf &
                "                                                    </td>" & vbCrLf &
                vbCrLf &
                "                                                    <td style=""width: 15%"">" & vbCrLf &
                "                                                        <div style=""word-wrap: break-word; word-break: break-all;"">" & vbCrLf &
                "                                                            ")
            literal.SetStaticString(1, vbCrLf &
                "                                                        </div>" & vbCrLf &
                "                                                    </td>" & vbCrLf &
                "                                                    <td style=""width:35%""  title='")
            literal.SetStaticString(2, "'>" & vbCrLf &
                "                                                        <div style=""white-space:normal; word-break: break-all;"" class=""spnPatientName"">" & vbCrLf &
                "                                                            ")
            literal.SetStaticString(3, vbCrLf &
                "                                                        </div>" & vbCrLf &
                "                                                    </td>" & vbCrLf &
                "                                                    <td style=""width:30%"">" & vbCrLf &
                "                                                        <div style=""white-space:normal; word-break: break-word;"">" & vbCrLf &
                "                                                            ")
            literal.SetStaticString(4, vbCrLf &
                "                                                        </div>" & vbCrLf &
                "                                                    </td>" & vbCrLf &
                "                                                    <td style=""width: 10%;text-align:center"">" & vbCrLf &
                "                                                        <div>" & vbCrLf &
                "                                                            ")
            literal.SetStaticString(5, vbCrLf &
                "                                                        </div>" & vbCrLf &
                "                                                    </td>" & vbCrLf &
                vbCrLf &
                "                                                    <td style=""text-align: center; width: 5%"">" & vbCrLf &
                "                                                        <div>" & vbCrLf &
                "                                                            ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control538
            Return literal
        End Function

        ''' <summary>
        ''' Fills the five slots from the item's data row, encoding each value before it is written.
        ''' </summary>
        Public Sub __DataBind__control538(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, RepeaterItem)
            target.SetDataBoundString(0, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("CPT_CODE"), CultureInfo.CurrentCulture)))
            ' Slot 1 sits inside the title attribute, so the description appears as the tooltip of
            ' the 35% cell.
            target.SetDataBoundString(1, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("PDC_DESC"), CultureInfo.CurrentCulture)))
            ' Slot 2 is the text of the spnPatientName div, so the same description is also
            ' displayed in the cell.
            target.SetDataBoundString(2, HttpUtility.HtmlAttributeEncode(Convert.ToString(container.DataItem("PDC_DESC"), CultureInfo.CurrentCulture)))
            target.SetDataBoundString(3, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("REMARKS"), CultureInfo.CurrentCulture)))
            target.SetDataBoundString(4, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("PendingQty"), CultureInfo.CurrentCulture)))
        End Sub

        ''' <summary>
        ''' Creates the per-item checkbox chkIndItem. It lands in the cell that the text-cell
        ''' literal leaves open.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control539() As HtmlInputCheckBox
            Dim checkBox As HtmlInputCheckBox = New HtmlInputCheckBox()
            checkBox.TemplateControl = Me
            DirectCast(checkBox, IAttributeAccessor).SetAttribute("type", "checkbox")
            checkBox.ID = "chkIndItem"
            AddHandler checkBox.DataBinding, AddressOf __DataBinding__control539
            Return checkBox
        End Function

        Public Sub __DataBinding__control539(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputCheckBox = CType(sender, HtmlInputCheckBox)
            container = CType(target.BindingContainer, RepeaterItem)
            ' The class attribute is set to the item's PR_SLNO. Items with the same PR_SLNO
            ' therefore carry the same class value and can be selected together by class.
            DirectCast(target, IAttributeAccessor).SetAttribute("class", Convert.ToString(container.DataItem("PR_SLNO"), CultureInfo.CurrentCulture))
            ' The checkbox is checked when PK_CODE is "N" and unchecked otherwise. Combined with
            ' the visibility rule above, every shown item row starts checked.
            target.Checked = CBool(IIf(container.DataItem("PK_CODE") <> "N", False, True))
        End Sub

        ''' <summary>
        ''' Item template of the detail repeater. Children render in the order added: the opening
        ''' literal, seven hidden inputs that fall inside the serial cell, the text-cell literal,
        ''' the checkbox, and a closing literal. The literals open and close the markup around the
        ''' controls, so moving a control past a literal moves it into a different cell.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control529(ByVal __ctrl As Control)
            Dim headLiteral As DataBoundLiteralControl = __BuildControl__control530()
            Dim chkItem As HtmlInputCheckBox
            Dim hidden1, hidden2, hidden3, hidden4, hidden5, hidden6, hidden7 As HtmlInputHidden
            Dim detailLiteral As DataBoundLiteralControl
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(headLiteral)
            hidden1 = __BuildControl__control531()
            parser.AddParsedSubObject(hidden1)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            hidden2 = __BuildControl__control532()
            parser.AddParsedSubObject(hidden2)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            hidden3 = __BuildControl__control533()
            parser.AddParsedSubObject(hidden3)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            hidden4 = __BuildControl__control534()
            parser.AddParsedSubObject(hidden4)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            hidden5 = __BuildControl__control535()
            parser.AddParsedSubObject(hidden5)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            hidden6 = __BuildControl__control536()
            parser.AddParsedSubObject(hidden6)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            hidden7 = __BuildControl__control537()
            parser.AddParsedSubObject(hidden7)
            detailLiteral = __BuildControl__control538()
            parser.AddParsedSubObject(detailLiteral)
            chkItem = __BuildControl__control539()
            parser.AddParsedSubObject(chkItem)
            ' Closes the div, cell and row that the last static string of the text-cell literal
            ' left open.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                                                        </div>" & vbCrLf &
                "                                                    </td>" & vbCrLf &
                "                                                </tr>" & vbCrLf &
                "                                            "))
        End Sub

        ''' <summary>
        ''' Footer of the detail repeater, written once after all items. It closes the table
        ''' element.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control540(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                                                </table>" & vbCrLf &
                "                                            "))
        End Sub

        ''' <summary>
        ''' Builds rptPendingDetail with header, item and footer templates. It is not stored in a
        ''' page field, so each instance, one per item of the outer repeater, must be reached
        ''' through the control tree of its item. Its data source is not set here.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control527() As Repeater
            Dim detailRepeater As Repeater = New Repeater()
            detailRepeater.TemplateControl = Me
            detailRepeater.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control528))
            detailRepeater.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control529))
            detailRepeater.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control540))
            detailRepeater.ID = "rptPendingDetail"
            Return detailRepeater
        End Function

        ''' <summary>
        ''' Item template of rptPendingHead. It writes the trData row, then a second row whose
        ''' single cell spans six columns and holds a div wrapping the nested rptPendingDetail. Each
        ''' outer item therefore gets its own detail repeater.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control514(ByVal __ctrl As Control)
            Dim dataRow As HtmlTableRow
            Dim detailRepeater As Repeater
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            dataRow = __BuildControl__control515()
            parser.AddParsedSubObject(dataRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                            <tr class=""rowShowSubTbl"">" & vbCrLf &
                "                                <td colspan=""6"">" & vbCrLf &
                "                                    <div class=""divShowSubTblClass"" id=""divShowSubTblId"">" & vbCrLf &
                "                                        "))
            detailRepeater = __BuildControl__control527()
            parser.AddParsedSubObject(detailRepeater)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                                    </div>" & vbCrLf &
                "                                </td>" & vbCrLf &
                "                            </tr>" & vbCrLf &
                "                        "))
        End Sub

        ''' <summary>
        ''' Footer of rptPendingHead, which closes its table once after all items.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control541(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                        </table>" & vbCrLf &
                "                        "))
        End Sub

        ''' <summary>
        ''' Creates rptPendingHead and stores it in the page field before the templates are set, so
        ''' page code can bind it. Each template is instantiated when the repeater creates its
        ''' header, items and footer.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlrptPendingHead() As Repeater
            Dim headRepeater As Repeater = New Repeater()
            rptPendingHead = headRepeater
            headRepeater.TemplateControl = Me
            headRepeater.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control510))
            headRepeater.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control514))
            headRepeater.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control541))
            headRepeater.ID = "rptPendingHead"
            Return headRepeater
        End Function
    End Class
End Namespace
