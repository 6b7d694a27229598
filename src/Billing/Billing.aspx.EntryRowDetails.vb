' Builds the discount-category, pick-up and procedure-detail cells of a repeater row on the
' billing page, and decides each time the row binds whether each cell is shown. Each
' __BuildControl__ function creates one control. The cell builders call the field builders in a
' fixed order and add the results, separated by whitespace literals, as parsed children so they
' render in that sequence. Each cell builder also attaches a DataBinding handler that reads the
' Cmodule and module request values (plus hfshw_Discount for the discount cell). The handler then
' writes a style attribute that either hides the cell or sizes it.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.Services
Imports System.Data.SqlClient
Imports System
Imports System.Globalization
Imports System.Math
Imports System.Text
Imports System.Web
Imports System.Web.UI.HtmlControls
Imports Microsoft.VisualBasic
Imports CylazaFx40.Sysatro.CAS.Core
Imports CylazaFx40.Sysatro.CAS.Core.Collections
Imports CylazaFx40.Sysatro.CAS.Domain
Imports CylazaFx40.Sysatro.CAS.SqlDataLayer
Namespace ASP
Partial Class billing_billing_aspx
    Inherits BL_Billing

    ''' <summary>
    ''' Styles a discount cell when its repeater item binds, using exactly the same expression as
    ''' __DataBinding__control335, so the two cells show or hide together and a change to the rule
    ''' must be made in both places.
    ''' </summary>
    Public Sub __DataBinding__control329(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlTableCell
        target = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' VB And binds tighter than Or, so this reads (hfshw_Discount = "N" And NS) Or LR Or RD.
        ' For example, module=LR hides the cell whatever hfshw_Discount holds, while module=NS
        ' hides it only when hfshw_Discount is "N". Both Cmodule and module are tested, so either
        ' key carrying a code is enough. A missing request key yields Nothing, which VB string
        ' equality does not match to any of these codes, so with neither key present the cell gets
        ' the width style.
        target.Attributes("style") = System.Convert.ToString(IIf(hfshw_Discount.Value = "N" And (Request("Cmodule") = "NS" Or Request("module") = "NS") Or (Request("Cmodule") = "LR" Or Request("module") = "LR") Or (Request("Cmodule") = "RD" Or Request("module") = "RD"), "Display:none", "width: 5%; text-align: left;"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Visible text box for the discount category. Its fixed ID is repeated in every row, but the
    ''' RepeaterItem is a naming container, so the rendered client ID is prefixed per row and client
    ''' script must locate it relative to the row or through ClientID.
    ''' </summary>
    Private Function __BuildControl__control336() As System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText()

        __ctrl.Attributes("type") = "text"
        __ctrl.ID = "txtDiscountCategory"
        __ctrl.Value = ""
        __ctrl.Attributes("class") = "input_allocate4"
        __ctrl.Attributes("style") = "width: 84%;"
        __ctrl.Attributes("autocomplete") = "off"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Hidden field kept beside the discount-category text box; like the next two it gets only a
    ''' type and an ID here, so it starts with no value and has no binding of its own.
    ''' </summary>
    Private Function __BuildControl__control337() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidtxtFoocrmtDiscountCategory"

        Return __ctrl
    End Function

    Private Function __BuildControl__control338() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootDiscountCategoryCode"

        Return __ctrl
    End Function

    Private Function __BuildControl__control339() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidDiscountCategoryCode"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Assembles the discount-category cell: the text box first, then three hidden fields, each
    ''' preceded by a whitespace literal, so the rendered order matches the order of these calls.
    ''' </summary>
    Private Function __BuildControl__control335() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.ID = "ftdcategory"

        Dim __parser As System.Web.UI.IParserAccessor

        __parser = __ctrl

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputText
        ' Literal whitespace between children only lays out the rendered markup; it adds text
        ' nodes but no controls with state.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        __ctrl1 = __BuildControl__control336
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputHidden
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        __ctrl2 = __BuildControl__control337
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlInputHidden
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        __ctrl3 = __BuildControl__control338
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlInputHidden
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        __ctrl4 = __BuildControl__control339
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        ' The handler is attached to the cell itself, so hiding the cell hides the text box and
        ' hidden fields inside it; being inputs in the form, they still render and post back while
        ' hidden.
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control335

        Return __ctrl
    End Function

    ''' <summary>
    ''' Binding handler for the discount-category cell; it runs when DataBind reaches the repeater
    ''' item, so the style reflects the current request rather than anything set at build time.
    ''' </summary>
    Public Sub __DataBinding__control335(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlTableCell
        target = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Overwrites the whole style attribute on every bind: the shown branch supplies width and
        ' alignment, and the hidden branch drops both, so the cell has no width rule when it is
        ' hidden.
        target.Attributes("style") = System.Convert.ToString(IIf(hfshw_Discount.Value = "N" And (Request("Cmodule") = "NS" Or Request("module") = "NS") Or (Request("Cmodule") = "LR" Or Request("module") = "LR") Or (Request("Cmodule") = "RD" Or Request("module") = "RD"), "Display:none", "width: 5%; text-align: left;"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Literal with two static strings and one bound slot, rendered as static 0, then bound value
    ''' 0, then static 1, which emits an opening span whose style attribute is the bound value.
    ''' </summary>
    Private Function __BuildControl__control341() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        ' String 0 opens the style attribute, and string 1 closes the quote and the tag; the
        ' matching </span> comes from the last literal added in __BuildControl__control340.
        __ctrl.SetStaticString(0, vbCrLf & vbCrLf & "                                                <span style=""")
        __ctrl.SetStaticString(1, """>" & vbCrLf & "                                                    ")

        ' The bound slot stays unset until this handler runs, so the literal must be data-bound
        ' before it renders for the span to get its style.
        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control341

        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the span's style from the request; the Container cast assumes the literal sits inside
    ''' a RepeaterItem, and the cast would fail if it were placed elsewhere.
    ''' </summary>
    Public Sub __DataBind__control341(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Empty style when Cmodule or module is NS, otherwise Display:none. For example, module=LR
        ' renders <span style="Display:none">. This is the same test the enclosing td uses in
        ' __DataBinding__control340, so span and cell hide together.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(Request("Cmodule") = "NS" Or Request("module") = "NS", "", "Display:none"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Placeholder entry at the top of the pick-up list.
    ''' </summary>
    Private Function __BuildControl__control344() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem()

        ' Marked selected so the list starts on the placeholder unless posted data or later code
        ' selects another item.
        __ctrl.Selected = True
        __ctrl.Value = ""
        __ctrl.Text = ""
        ' Text is assigned twice; the second assignment wins, so the item shows --Select--.
        __ctrl.Text = "--Select--"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Values are single letters, so code reading TxtPicupBy's SelectedValue gets N, D or L rather
    ''' than the display text.
    ''' </summary>
    Private Function __BuildControl__control345() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem()

        __ctrl.Selected = False
        __ctrl.Value = "N"
        __ctrl.Text = "Nurse"

        Return __ctrl
    End Function

    Private Function __BuildControl__control346() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem()

        __ctrl.Selected = False
        __ctrl.Value = "D"
        __ctrl.Text = "Doctor"

        Return __ctrl
    End Function

    Private Function __BuildControl__control347() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem()

        __ctrl.Selected = False
        __ctrl.Value = "L"
        __ctrl.Text = "Lab Technician"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the items in display order: placeholder, Nurse, Doctor, Lab Technician; changing the
    ''' order of these calls changes the order in the list.
    ''' </summary>
    Private Sub __BuildControl__control343(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim listItem As System.Web.UI.WebControls.ListItem

        listItem = __BuildControl__control344
        __ctrl.Add(listItem)
        listItem = __BuildControl__control345
        __ctrl.Add(listItem)
        listItem = __BuildControl__control346
        __ctrl.Add(listItem)
        listItem = __BuildControl__control347
        __ctrl.Add(listItem)
    End Sub

    ''' <summary>
    ''' Pick-up-by dropdown placed inside the span of the pick-up cell.
    ''' </summary>
    Private Function __BuildControl__control342() As System.Web.UI.WebControls.DropDownList
        Dim __ctrl As System.Web.UI.WebControls.DropDownList

        __ctrl = New System.Web.UI.WebControls.DropDownList()

        ' The theme skin is applied before the ID and attributes are set, so the assignments below
        ' happen after the skin is applied.
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "TxtPicupBy"
        __ctrl.Attributes("class") = "input_allocate4"
        __ctrl.Attributes("Style") = "width: 93%;"

        ' Items are added after construction; on postback the selected value is restored from the
        ' form into this list, so the values added here must stay stable between requests.
        __BuildControl__control343(__ctrl.Items)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Hidden field stored next to the pick-up dropdown; it starts empty and nothing here writes to
    ''' it.
    ''' </summary>
    Private Function __BuildControl__control348() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootpickupBy"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Hidden field for a pick-up code, set up the same way, with only a type and an ID.
    ''' </summary>
    Private Function __BuildControl__control349() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootpickByCode"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Third hidden pick-up field; its ID differs from hidFootpickByCode only in wording, so the
    ''' two IDs must not be swapped.
    ''' </summary>
    Private Function __BuildControl__control350() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootPickupCode"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Assembles the pick-up cell. It has no ID of its own, so it can be reached only through its
    ''' children or its position in the row.
    ''' </summary>
    Private Function __BuildControl__control340() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        Dim __parser As System.Web.UI.IParserAccessor

        __parser = __ctrl

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        ' The bound literal goes first, so the span it opens encloses the dropdown and all three
        ' hidden fields until the closing tag in the final literal.
        __ctrl1 = __BuildControl__control341
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.DropDownList
        __ctrl2 = __BuildControl__control342
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlInputHidden
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        __ctrl3 = __BuildControl__control348
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlInputHidden
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        __ctrl4 = __BuildControl__control349
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlInputHidden
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        __ctrl5 = __BuildControl__control350
        __parser.AddParsedSubObject(__ctrl5)
        ' Closes the span opened by __BuildControl__control341; removing or reordering this
        ' literal would leave the span unbalanced.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                </span>" & vbCrLf & "                                            "))
        ' Cell visibility is set here while span visibility is set by the literal's handler, so
        ' both levels must be kept in step to show the pick-up fields for another module.
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control340

        Return __ctrl
    End Function

    ''' <summary>
    ''' Binding handler for the pick-up cell.
    ''' </summary>
    Public Sub __DataBinding__control340(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlTableCell
        target = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Shown only for NS, with a trailing semicolon in the hidden style. With Cmodule=NS the
        ' cell gets an empty style and is shown, and with any other value it is hidden along with
        ' its span.
        target.Attributes("style") = System.Convert.ToString(IIf(Request("Cmodule") = "NS" Or Request("module") = "NS", "", "Display:none;"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Opens the span for the pick-up-date cell, built the same way as __BuildControl__control341,
    ''' with two static strings around one bound style.
    ''' </summary>
    Private Function __BuildControl__control352() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.SetStaticString(0, vbCrLf & vbCrLf & "                                                <span style=""")
        __ctrl.SetStaticString(1, """>" & vbCrLf & "                                                    ")

        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control352

        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the pick-up-date span style when the repeater item binds.
    ''' </summary>
    Public Sub __DataBind__control352(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Same NS-only rule as the enclosing cell in __DataBinding__control351, so the span and
        ' cell show or hide together.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(Request("Cmodule") = "NS" Or Request("module") = "NS", "", "Display:none;"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Visible pick-up date text box, with browser autocomplete turned off.
    ''' </summary>
    Private Function __BuildControl__control353() As System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText()

        __ctrl.Attributes("type") = "text"
        __ctrl.ID = "txtPickUpDate"
        __ctrl.Value = ""
        __ctrl.Attributes("class") = "input_allocate4"
        __ctrl.Attributes("style") = "width: 93%;"
        __ctrl.Attributes("autocomplete") = "off"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Hidden copy slot for the pick-up date.
    ''' </summary>
    Private Function __BuildControl__control354() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootpickupDate"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Procedure time and procedure date each get several hidden fields; all of them start with no
    ''' value and nothing here writes them.
    ''' </summary>
    Private Function __BuildControl__control355() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "TxtFootProcTime"

        Return __ctrl
    End Function

    Private Function __BuildControl__control356() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidProcTime"

        Return __ctrl
    End Function

    Private Function __BuildControl__control357() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootProcTimeCode"

        Return __ctrl
    End Function

    Private Function __BuildControl__control358() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootProcTimeValue"

        Return __ctrl
    End Function

    Private Function __BuildControl__control359() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "TxtFootPrcDate"

        Return __ctrl
    End Function

    Private Function __BuildControl__control360() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidPrcDate"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Hidden field for a collected flag in the row.
    ''' </summary>
    Private Function __BuildControl__control361() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hfFootCollected"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Hidden field for an approval-required flag in the row.
    ''' </summary>
    Private Function __BuildControl__control362() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootApprvlrqd"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Assembles the pick-up-date cell: span opener, date box, then nine hidden fields in a fixed
    ''' order, then the closing span.
    ''' </summary>
    Private Function __BuildControl__control351() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        Dim __parser As System.Web.UI.IParserAccessor

        __parser = __ctrl

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        ' The bound literal goes first so its span wraps the date box and every hidden field that
        ' follows.
        __ctrl1 = __BuildControl__control352
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputText
        __ctrl2 = __BuildControl__control353
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlInputHidden
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        __ctrl3 = __BuildControl__control354
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlInputHidden
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        __ctrl4 = __BuildControl__control355
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlInputHidden
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        __ctrl5 = __BuildControl__control356
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlInputHidden
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        __ctrl6 = __BuildControl__control357
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlInputHidden
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        __ctrl7 = __BuildControl__control358
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlInputHidden
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        __ctrl8 = __BuildControl__control359
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As System.Web.UI.HtmlControls.HtmlInputHidden
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        __ctrl9 = __BuildControl__control360
        __parser.AddParsedSubObject(__ctrl9)
        Dim __ctrl10 As System.Web.UI.HtmlControls.HtmlInputHidden
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        __ctrl10 = __BuildControl__control361
        __parser.AddParsedSubObject(__ctrl10)
        Dim __ctrl11 As System.Web.UI.HtmlControls.HtmlInputHidden
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        __ctrl11 = __BuildControl__control362
        __parser.AddParsedSubObject(__ctrl11)
        ' Closes the span opened by __BuildControl__control352 and ends the cell's content.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                </span>" & vbCrLf & vbCrLf & "                                            "))
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control351

        Return __ctrl
    End Function

    ''' <summary>
    ''' Binding handler for the pick-up-date cell.
    ''' </summary>
    Public Sub __DataBinding__control351(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlTableCell
        target = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Hidden unless Cmodule or module is NS, so on any other module the date box and its nine
        ' hidden fields are present in the form but not displayed.
        target.Attributes("style") = System.Convert.ToString(IIf(Request("Cmodule") = "NS" Or Request("module") = "NS", "", "Display:none;"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Approval text box. Its class list also carries InsFoottxt, so anything that selects by that
    ''' class will find this box.
    ''' </summary>
    Private Function __BuildControl__control364() As System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText()

        __ctrl.Attributes("type") = "text"
        __ctrl.ID = "txtApproval"
        __ctrl.Attributes("class") = "input_allocate4 InsFoottxt"
        ' MaxLength 25 becomes the maxlength attribute, so the browser stops typing at 25
        ' characters; the posted value is not checked against that limit here.
        __ctrl.MaxLength = 25
        __ctrl.Attributes("style") = "width: 78%;"
        __ctrl.Attributes("autocomplete") = "off"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Hidden field for an approval code kept beside the approval text box.
    ''' </summary>
    Private Function __BuildControl__control365() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootApprvlCode"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Hidden field hidFootPrPkcode; like every builder in this group, it returns a new control on
    ''' each call, with only its type and ID set.
    ''' </summary>
    Private Function __BuildControl__control366() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootPrPkcode"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Hidden field for a remark, created with the same empty setup.
    ''' </summary>
    Private Function __BuildControl__control367() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootPrRemark"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Hidden field for a rate-edit value.
    ''' </summary>
    Private Function __BuildControl__control368() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootRateEdit"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Hidden field for hidFootToothNo.
    ''' </summary>
    Private Function __BuildControl__control369() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootToothNo"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Hidden field hidFootinConsult.
    ''' </summary>
    Private Function __BuildControl__control370() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootinConsult"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Hidden field hidFootprOpcSlno, with no value or binding set at build time.
    ''' </summary>
    Private Function __BuildControl__control371() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()

        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidFootprOpcSlno"

        Return __ctrl
    End Function

End Class
End Namespace
