' Builds part of a billing page's repeater row: table cells holding labels, hidden inputs, a
' checkbox, an image literal and text inputs, each filled from one column of the current row. Each
' __BuildControl__ function creates one control, sets its fixed attributes and attaches a
' DataBinding handler. Cell builders call the child builders in a fixed order and add each child
' between whitespace literals, so the call order is the render order. When the repeater binds a
' row, each handler casts the sender, takes its BindingContainer as the RepeaterItem and copies a
' DataItem column into Value, Text, Checked, Visible or an attribute. Page-level fields hidMhcGst
' and hfshw_Discount, plus the Cmodule/module request values, decide which cells show.
Imports Microsoft.VisualBasic
Imports System.Web.Services
Imports CylazaFx40.Sysatro.CAS.Domain.Enumerations
Imports System.Web.HttpContext
Imports CylazaFx40.Sysatro.CAS.Domain
Imports System.Web.UI

Namespace ASP

    Partial Public Class billing_billing_aspx
        Inherits Global.BL_Billing

        ''' <summary>
        ''' Copies the row's CrTax column into the hidden input that raised the event. Both CTypes
        ''' throw InvalidCastException if the sender is not an HtmlInputHidden or its
        ''' BindingContainer is not a RepeaterItem. DataItem("CrTax") is a late-bound lookup, so a
        ''' misspelt or absent column fails only when the row binds. Convert.ToString turns Nothing
        ''' or DBNull into an empty string. It formats numbers with the thread's current culture, so
        ''' a value of 12.5 can come out as "12,5".
        ''' </summary>
        Public Sub __DataBinding__control155(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
            target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("CrTax"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Creates the hidSgstCh hidden input. The ID is repeated in every row, but a RepeaterItem
        ''' is a naming container, so each row gets its own client id.
        ''' </summary>
        Private Function __BuildControl__control156() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

            __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl.Attributes("type") = "hidden"
            __ctrl.ID = "hidSgstCh"
            __ctrl.Attributes("style") = "width:40px"
            ' The handler runs only when DataBind reaches this control, so Value stays empty until
            ' the repeater binds the row.
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control156
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills hidSgstCh from the SgstCh column of the row being bound, formatted with the
        ''' current culture.
        ''' </summary>
        Public Sub __DataBinding__control156(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
            target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("SgstCh"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Creates the hidSgstCr hidden input, laid out like hidSgstCh.
        ''' </summary>
        Private Function __BuildControl__control157() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

            __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl.Attributes("type") = "hidden"
            __ctrl.ID = "hidSgstCr"
            __ctrl.Attributes("style") = "width:40px"
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control157
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills hidSgstCr from the SgstCr column, using the same late-bound lookup and
        ''' null-to-empty conversion as the other hidden fields.
        ''' </summary>
        Public Sub __DataBinding__control157(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
            target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("SgstCr"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Creates the hidCgstCh hidden input.
        ''' </summary>
        Private Function __BuildControl__control158() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

            __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl.Attributes("type") = "hidden"
            __ctrl.ID = "hidCgstCh"
            __ctrl.Attributes("style") = "width:40px"
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control158
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills hidCgstCh from the CgstCh column.
        ''' </summary>
        Public Sub __DataBinding__control158(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
            target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("CgstCh"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Creates the hidCgstCr hidden input, the last child added to the Td2 cell.
        ''' </summary>
        Private Function __BuildControl__control159() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

            __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl.Attributes("type") = "hidden"
            __ctrl.ID = "hidCgstCr"
            __ctrl.Attributes("style") = "width:40px"
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control159
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills hidCgstCr from the CgstCr column.
        ''' </summary>
        Public Sub __DataBinding__control159(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
            target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("CgstCr"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Builds the Td2 cell, a right-aligned cell 4% wide that holds a label followed by seven
        ''' hidden inputs. The children render in the order they are added here, which is also their
        ''' index order in the cell's Controls collection.
        ''' </summary>
        Private Function __BuildControl__control151() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

            __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
            __ctrl.ID = "Td2"
            __ctrl.Attributes("style") = "width: 4%; text-align: right;"

            ' AddParsedSubObject appends each child to the cell's Controls in turn. The whitespace
            ' literals between children carry no data; they only keep the rendered markup laid
            ' out.
            Dim parser As IParserAccessor = __ctrl

            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl1 As System.Web.UI.WebControls.Label
            ' The label comes first, followed by the hidden inputs from the control153–control159
            ' builders.
            __ctrl1 = __BuildControl__control152()
            parser.AddParsedSubObject(__ctrl1)

            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & vbCrLf & "                                                "))

            Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl2 = __BuildControl__control153()
            parser.AddParsedSubObject(__ctrl2)

            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl3 = __BuildControl__control154()
            parser.AddParsedSubObject(__ctrl3)

            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl4 = __BuildControl__control155()
            parser.AddParsedSubObject(__ctrl4)

            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl5 = __BuildControl__control156()
            parser.AddParsedSubObject(__ctrl5)

            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl6 = __BuildControl__control157()
            parser.AddParsedSubObject(__ctrl6)

            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl7 = __BuildControl__control158()
            parser.AddParsedSubObject(__ctrl7)

            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl8 = __BuildControl__control159()
            parser.AddParsedSubObject(__ctrl8)

            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
            ' The cell's own binding handler is attached after its children are built. DataBind
            ' raises the cell's DataBinding before it binds the children.
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control151
            Return __ctrl
        End Function

        ''' <summary>
        ''' Shows or hides the whole Td2 cell. When Visible is False, the cell and every label and
        ''' hidden input inside it are not rendered, so none of them reach the client. hidMhcGst is
        ''' a page field rather than a row column, so every row gets the same result. Only the exact
        ''' value "N" hides the cell: "Y", an empty string or any other value leaves it visible.
        ''' </summary>
        Public Sub __DataBinding__control151(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlTableCell
            target = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Visible = IIf(hidMhcGst.Value = "N", False, True)
        End Sub

        ''' <summary>
        ''' Creates the lblCessAmt label. ApplyStyleSheetSkin runs before the ID and handler are
        ''' set, so any property assigned after it overrides the matching skin setting.
        ''' </summary>
        Private Function __BuildControl__control161() As System.Web.UI.WebControls.Label
            Dim __ctrl As System.Web.UI.WebControls.Label

            __ctrl = New System.Web.UI.WebControls.Label
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "lblCessAmt"
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control161
            Return __ctrl
        End Function

        ''' <summary>
        ''' Puts the row's CessAmt column into the label's Text; a null column shows as empty text.
        ''' </summary>
        Public Sub __DataBinding__control161(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.WebControls.Label
            target = CType(sender, System.Web.UI.WebControls.Label)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Text = Convert.ToString(container.DataItem("CessAmt"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Creates the hidCessAmt hidden input, which sits next to the cess label.
        ''' </summary>
        Private Function __BuildControl__control162() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

            __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl.Attributes("type") = "hidden"
            __ctrl.ID = "hidCessAmt"
            __ctrl.Attributes("style") = "width:40px"
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control162
            Return __ctrl
        End Function

        ''' <summary>
        ''' Binds hidCessAmt to the same CessAmt column as lblCessAmt, so the shown and hidden
        ''' values start out equal for each row.
        ''' </summary>
        Public Sub __DataBinding__control162(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
            target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("CessAmt"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Creates the hidChCess hidden input.
        ''' </summary>
        Private Function __BuildControl__control163() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

            __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl.Attributes("type") = "hidden"
            __ctrl.ID = "hidChCess"
            __ctrl.Attributes("style") = "width:40px"
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control163
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills hidChCess from the ChCess column.
        ''' </summary>
        Public Sub __DataBinding__control163(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
            target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("ChCess"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Creates the hidCrCess hidden input, the last child of the Td6 cell.
        ''' </summary>
        Private Function __BuildControl__control164() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

            __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl.Attributes("type") = "hidden"
            __ctrl.ID = "hidCrCess"
            __ctrl.Attributes("style") = "width:40px"
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control164
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills hidCrCess from the CrCess column.
        ''' </summary>
        Public Sub __DataBinding__control164(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
            target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("CrCess"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Builds the Td6 cell: the cess label followed by three hidden inputs, with the same width
        ''' and alignment as Td2.
        ''' </summary>
        Private Function __BuildControl__control160() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

            __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
            __ctrl.ID = "Td6"
            __ctrl.Attributes("style") = "width: 4%; text-align: right;"

            Dim parser As IParserAccessor = __ctrl

            ' Leading whitespace literal; the order that follows is label, hidCessAmt, hidChCess,
            ' hidCrCess.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl1 As System.Web.UI.WebControls.Label
            __ctrl1 = __BuildControl__control161()
            parser.AddParsedSubObject(__ctrl1)

            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & vbCrLf & "                                                "))

            Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl2 = __BuildControl__control162()
            parser.AddParsedSubObject(__ctrl2)

            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl3 = __BuildControl__control163()
            parser.AddParsedSubObject(__ctrl3)

            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl4 = __BuildControl__control164()
            parser.AddParsedSubObject(__ctrl4)

            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
            ' Td6 gets its own visibility handler, which uses the same rule as Td2.
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control160
            Return __ctrl
        End Function

        ''' <summary>
        ''' Applies the same hidMhcGst test as Td2, so both tax cells show or hide together on every
        ''' row. If one condition is changed, the other must match to keep the cells in step.
        ''' </summary>
        Public Sub __DataBinding__control160(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlTableCell
            target = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Visible = IIf(hidMhcGst.Value = "N", False, True)
        End Sub

        ''' <summary>
        ''' Creates the chkInsured checkbox. Its class attribute is chkItem and its ID is made
        ''' unique per row by the repeater item.
        ''' </summary>
        Private Function __BuildControl__control166() As System.Web.UI.HtmlControls.HtmlInputCheckBox
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputCheckBox

            __ctrl = New System.Web.UI.HtmlControls.HtmlInputCheckBox
            __ctrl.Attributes("type") = "checkbox"
            __ctrl.ID = "chkInsured"
            __ctrl.Attributes("class") = "chkItem"
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control166
            Return __ctrl
        End Function

        ''' <summary>
        ''' Ticks the box only when the Insured column equals "Y" exactly. "N", "y", an empty string
        ''' or any other text leaves it unticked. The comparison is late-bound on the DataItem
        ''' value.
        ''' </summary>
        Public Sub __DataBinding__control166(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputCheckBox
            target = CType(sender, System.Web.UI.HtmlControls.HtmlInputCheckBox)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Checked = IIf(container.DataItem("Insured") = "Y", True, False)
        End Sub

        ''' <summary>
        ''' Builds the centred cell that holds the insured checkbox. The cell has no ID and no
        ''' binding handler, so it is always rendered.
        ''' </summary>
        Private Function __BuildControl__control165() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

            __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
            __ctrl.Attributes("style") = "text-align: center; width: 4%"

            Dim parser As IParserAccessor = __ctrl

            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputCheckBox
            __ctrl1 = __BuildControl__control166()
            parser.AddParsedSubObject(__ctrl1)

            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Creates a literal with two static strings and one data-bound slot. It renders static
        ''' string 0, then the bound string, then static string 1, so the bound markup sits between
        ''' the two whitespace runs.
        ''' </summary>
        Private Function __BuildControl__control168() As System.Web.UI.DataBoundLiteralControl
            Dim __ctrl As System.Web.UI.DataBoundLiteralControl
            __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
            __ctrl.SetStaticString(0, vbCrLf & "                                                ")
            __ctrl.SetStaticString(1, vbCrLf & "                                            ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control168
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills the bound slot from the PK column. "N" gives an empty string, so no icon appears.
        ''' Any other value, including an empty one, writes the package image tag. For example, "Y"
        ''' renders the img element.
        ''' </summary>
        Public Sub __DataBind__control168(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.DataBoundLiteralControl
            target = CType(sender, System.Web.UI.DataBoundLiteralControl)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.SetDataBoundString(0, Convert.ToString(IIf(container.DataItem("PK") = "N", "", ("<img src='../Img/package.png' alt='' title='Package' class='' style='padding: 0px;cursor: pointer;'>")), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Builds the 2%-wide centred cell for the package icon. No whitespace literals are added
        ''' around the child because the literal's own static strings already supply them.
        ''' </summary>
        Private Function __BuildControl__control167() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

            __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
            __ctrl.Attributes("style") = "text-align: center; width: 2%"

            Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
            __ctrl1 = __BuildControl__control168()

            Dim parser As IParserAccessor = __ctrl

            parser.AddParsedSubObject(__ctrl1)

            Return __ctrl
        End Function

        ''' <summary>
        ''' Creates the lblDiscAthority text input. The onfocus script selects its whole content,
        ''' and the autofill attribute is rendered exactly as written.
        ''' </summary>
        Private Function __BuildControl__control170() As System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

            __ctrl = New System.Web.UI.HtmlControls.HtmlInputText
            __ctrl.Attributes("type") = "text"
            __ctrl.ID = "lblDiscAthority"
            __ctrl.Attributes("onfocus") = "this.select()"
            __ctrl.Attributes("style") = "width: 84%;"
            __ctrl.Attributes("autofill") = "off"
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control170
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills the input's value from the DiscAuth column of the row.
        ''' </summary>
        Public Sub __DataBinding__control170(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputText
            target = CType(sender, System.Web.UI.HtmlControls.HtmlInputText)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("DiscAuth"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Builds the tdsuthority cell around the discount-authority input. Its style and title are
        ''' decided only when the row binds.
        ''' </summary>
        Private Function __BuildControl__control169() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

            __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
            __ctrl.ID = "tdsuthority"

            Dim parser As IParserAccessor = __ctrl

            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputText
            __ctrl1 = __BuildControl__control170()
            parser.AddParsedSubObject(__ctrl1)

            ' A single literal holds two line breaks of trailing whitespace after the input.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                " & vbCrLf & "                                            "))
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control169
            Return __ctrl
        End Function

        ''' <summary>
        ''' Sets the cell's style, which replaces any style it had, and its tooltip for each row.
        ''' </summary>
        Public Sub __DataBinding__control169(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlTableCell
            target = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' The cell gets "Display:none" when hfshw_Discount is "N" and Cmodule or module is
            ' "NS", or when either value is "LR" or "RD". Otherwise it gets a 5% left-aligned
            ' style. For example, Cmodule=LR hides it whatever hfshw_Discount holds, while
            ' Cmodule=NS with hfshw_Discount "Y" shows it. Hiding uses CSS rather than Visible, so
            ' unlike Td2 and Td6 the input is still rendered and posted. An absent request key
            ' compares as not equal, so it does not hide the cell.
            target.Attributes("style") = Convert.ToString(IIf((hfshw_Discount.Value = "N" And (Request("Cmodule") = "NS" Or Request("module") = "NS")) Or (Request("Cmodule") = "LR" Or Request("module") = "LR") Or (Request("Cmodule") = "RD" Or Request("module") = "RD"), ("Display:none"), ("width: 5%; text-align: left;")), System.Globalization.CultureInfo.CurrentCulture)
            ' The title attribute repeats the DiscAuth value that is already in the input.
            target.Attributes("title") = Convert.ToString(container.DataItem("DiscAuth"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Creates the lblDiscCategory text input, with the same focus-select and autofill
        ''' attributes as the authority input.
        ''' </summary>
        Private Function __BuildControl__control172() As System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

            __ctrl = New System.Web.UI.HtmlControls.HtmlInputText
            __ctrl.Attributes("type") = "text"
            __ctrl.ID = "lblDiscCategory"
            __ctrl.Attributes("onfocus") = "this.select()"
            __ctrl.Attributes("style") = "width: 83%;"
            __ctrl.Attributes("autofill") = "off"
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control172
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills the input from the DiscountCategory column.
        ''' </summary>
        Public Sub __DataBinding__control172(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputText
            target = CType(sender, System.Web.UI.HtmlControls.HtmlInputText)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("DiscountCategory"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Creates the hidCatlist hidden input. It has no style attribute.
        ''' </summary>
        Private Function __BuildControl__control173() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

            __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl.Attributes("type") = "hidden"
            __ctrl.ID = "hidCatlist"
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control173
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills hidCatlist from the Category column, which is distinct from the DiscountCategory
        ''' column shown in the text input.
        ''' </summary>
        Public Sub __DataBinding__control173(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
            target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("Category"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Creates the hidFotCatgryCode hidden input.
        ''' </summary>
        Private Function __BuildControl__control174() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

            __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl.Attributes("type") = "hidden"
            __ctrl.ID = "hidFotCatgryCode"
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control174
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills hidFotCatgryCode from the row's CategoryCode column. It is bound by the same
        ''' late-bound lookup as every other field here, so a missing column raises an error when
        ''' the row binds.
        ''' </summary>
        Public Sub __DataBinding__control174(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
            target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("CategoryCode"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

    End Class

End Namespace
