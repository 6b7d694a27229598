Imports System.Web
Imports System.Web.Caching
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class billing_billing_aspx
    Inherits Global.BL_Billing

    '''<summary>
    '''__BuildControl__control111 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control111(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        ' Fills the repeated row with 27 cells in render order. Each helper builds a complete cell
        ' together with its children, so moving a pair of lines moves an entire column.
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl1 = Me.__BuildControl__control112
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl2 = Me.__BuildControl__control114
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl3 = Me.__BuildControl__control118
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl4 = Me.__BuildControl__control120
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl5 = Me.__BuildControl__control122
        __ctrl.Add(__ctrl5)

        ' The helpers jump in number between calls because each one also builds the inputs nested
        ' inside its cell.
        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl6 = Me.__BuildControl__control125
        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl7 = Me.__BuildControl__control129
        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl8 = Me.__BuildControl__control132
        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl9 = Me.__BuildControl__control134
        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl10 = Me.__BuildControl__control136
        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl11 = Me.__BuildControl__control138
        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl12 = Me.__BuildControl__control140
        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl13 = Me.__BuildControl__control142
        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl14 = Me.__BuildControl__control144
        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl15 = Me.__BuildControl__control151
        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl16 = Me.__BuildControl__control160
        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl17 = Me.__BuildControl__control165
        __ctrl.Add(__ctrl17)

        Dim __ctrl18 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl18 = Me.__BuildControl__control167
        __ctrl.Add(__ctrl18)

        Dim __ctrl19 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl19 = Me.__BuildControl__control169
        __ctrl.Add(__ctrl19)

        Dim __ctrl20 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl20 = Me.__BuildControl__control171
        __ctrl.Add(__ctrl20)

        ' The gap from 171 to 206 is the largest in the list, which points to a deeply nested
        ' cell.
        Dim __ctrl21 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl21 = Me.__BuildControl__control206
        __ctrl.Add(__ctrl21)

        Dim __ctrl22 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl22 = Me.__BuildControl__control211
        __ctrl.Add(__ctrl22)

        Dim __ctrl23 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl23 = Me.__BuildControl__control214
        __ctrl.Add(__ctrl23)

        Dim __ctrl24 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl24 = Me.__BuildControl__control225
        __ctrl.Add(__ctrl24)

        Dim __ctrl25 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl25 = Me.__BuildControl__control227
        __ctrl.Add(__ctrl25)

        Dim __ctrl26 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl26 = Me.__BuildControl__control229
        __ctrl.Add(__ctrl26)

        Dim __ctrl27 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl27 = Me.__BuildControl__control231
        __ctrl.Add(__ctrl27)
    End Sub

    '''<summary>
    '''__BuildControl__control110 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control110() As System.Web.UI.HtmlControls.HtmlTableRow

        ' Builds the tr used for each repeated item. The fixed ID "rwSeleceted" is repeated per
        ' item, and the RepeaterItem acts as a naming container, so the rendered client IDs still
        ' differ between items.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableRow

        ' TemplateControl points the row at this page so relative paths and resources resolve
        ' against the page, not against the repeater item.
        __ctrl.TemplateControl = Me
        __ctrl.BgColor = "#f0efef"
        __ctrl.ID = "rwSeleceted"
        ' The cells are added before the DataBinding handler is attached. Both steps finish before
        ' the row is returned, so no binding can run against a half-built row.
        Me.__BuildControl__control111(__ctrl.Cells)

        ' The data-slno attribute cannot be set while building, because the item's data exists
        ' only when the repeater binds. The value is therefore attached in a DataBinding handler.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control110

        Return __ctrl
    End Function

    ''' <summary>
    ''' Handles DataBinding for the repeated row by writing the item's DataSlno value into a
    ''' data-slno attribute. Client script can then tell which data row a rendered tr belongs to.
    ''' </summary>
    Public Sub __DataBinding__control110(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlTableRow

        target = CType(sender, System.Web.UI.HtmlControls.HtmlTableRow)
        ' BindingContainer must be a RepeaterItem. If the row is bound anywhere else, this CType
        ' throws InvalidCastException before the attribute is written.
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' The item is indexed late-bound by the name "DataSlno". Convert.ToString turns Nothing or
        ' DBNull into an empty string, which gives data-slno="". The current culture applies to
        ' numbers: a DataSlno of 7 renders "7", while a decimal 1.5 renders "1,5" under a culture
        ' that uses a decimal comma.
        target.Attributes.Add("data-slno", Convert.ToString(Container.DataItem("DataSlno"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control109 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control109(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor

        __parser = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableRow
        ' A new row, and with it a new DataBinding subscription, is created on every call. No row
        ' object is shared between items.
        __ctrl1 = Me.__BuildControl__control110
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
    End Sub

    '''<summary>
    '''__BuildControl__control236 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control236() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.ID = "ftdslno"
        __ctrl.Attributes.Add("style", "width: 2%;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control238 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control238() As System.Web.UI.HtmlControls.HtmlInputText

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputText

        __ctrl.Attributes.Add("type", "text")
        __ctrl.ID = "TxtCategoryList"
        __ctrl.Attributes.Add("class", "input_allocate4")
        __ctrl.Attributes.Add("style", "width: 82%;")
        ' autocomplete off stops the browser from showing its own saved-value suggestions under
        ' the box.
        __ctrl.Attributes.Add("autocomplete", "off")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control239 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control239() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes.Add("type", "hidden")
        __ctrl.ID = "hidTextCategoryList"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control240 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control240() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes.Add("type", "hidden")
        __ctrl.ID = "TxtFootCategoryList"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control241 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control241() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes.Add("type", "hidden")
        __ctrl.ID = "hidCategoryList"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control242 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control242() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes.Add("type", "hidden")
        __ctrl.ID = "hidFootCategorycode"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control243 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control243() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes.Add("type", "hidden")
        __ctrl.ID = "hidFootPccType"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control244 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control244() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes.Add("type", "hidden")
        __ctrl.ID = "hidFootExcludeProc"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control245 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control245() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes.Add("type", "hidden")
        __ctrl.ID = "hidFootPromastSlno"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control246 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control246() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes.Add("type", "hidden")
        __ctrl.ID = "hidFootReqQty"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control247 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control247() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes.Add("type", "hidden")
        __ctrl.ID = "hidFootRefqty"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control237 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control237() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.ID = "ftdcatgry"
        __ctrl.Attributes.Add("style", "width: 5%;")

        Dim __parser As System.Web.UI.IParserAccessor

        __parser = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputText
        ' The visible box is added first, so it renders ahead of the hidden inputs in the cell.
        __ctrl1 = Me.__BuildControl__control238
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl2 = Me.__BuildControl__control239
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl3 = Me.__BuildControl__control240
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl4 = Me.__BuildControl__control241
        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl5 = Me.__BuildControl__control242
        __parser.AddParsedSubObject(__ctrl5)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl6 = Me.__BuildControl__control243
        __parser.AddParsedSubObject(__ctrl6)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl7 = Me.__BuildControl__control244
        __parser.AddParsedSubObject(__ctrl7)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl8 = Me.__BuildControl__control245
        __parser.AddParsedSubObject(__ctrl8)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl9 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl9 = Me.__BuildControl__control246
        __parser.AddParsedSubObject(__ctrl9)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl10 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl10 = Me.__BuildControl__control247
        __parser.AddParsedSubObject(__ctrl10)

        ' The closing literal uses less indentation than the others, which only affects the layout
        ' of the HTML source.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control249 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control249() As System.Web.UI.HtmlControls.HtmlInputText

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputText

        __ctrl.Attributes.Add("type", "text")
        __ctrl.ID = "TxtProcedurelist"
        __ctrl.Attributes.Add("class", "input_allocate4  Mandatory")
        __ctrl.Attributes.Add("style", "width: 90%;")
        __ctrl.Attributes.Add("autocomplete", "off")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control250 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control250() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes.Add("type", "hidden")
        __ctrl.ID = "TxtFootProcedurelist"
        __ctrl.Value = ""

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control251 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control251() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes.Add("type", "hidden")
        __ctrl.ID = "hidProcedurelist"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control252 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control252() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes.Add("type", "hidden")
        __ctrl.ID = "hidFootprocedureCode"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control253 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control253() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes.Add("type", "hidden")
        __ctrl.ID = "hfFootProcDoCode"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control254 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control254() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes.Add("type", "hidden")
        __ctrl.ID = "hidFootShDate"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control255 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control255() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes.Add("type", "hidden")
        __ctrl.ID = "hidFootAllowZeroRate"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control248 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control248() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.ID = "ftddesc"
        __ctrl.Attributes.Add("style", "width: 8%;")

        Dim __parser As System.Web.UI.IParserAccessor

        __parser = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputText
        __ctrl1 = Me.__BuildControl__control249
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl2 = Me.__BuildControl__control250
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl3 = Me.__BuildControl__control251
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl4 = Me.__BuildControl__control252
        __parser.AddParsedSubObject(__ctrl4)

        ' This separator starts with a run of spaces before its line break, unlike the others in
        ' the cell. This changes only source whitespace, not layout.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("                                            " & vbCrLf & "                                                "))

        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl5 = Me.__BuildControl__control253
        __parser.AddParsedSubObject(__ctrl5)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl6 = Me.__BuildControl__control254
        __parser.AddParsedSubObject(__ctrl6)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl7 = Me.__BuildControl__control255
        __parser.AddParsedSubObject(__ctrl7)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control257 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control257() As System.Web.UI.HtmlControls.HtmlInputText

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputText

        __ctrl.Attributes.Add("type", "text")
        __ctrl.ID = "txtLab"
        __ctrl.Value = ""
        __ctrl.Attributes.Add("class", "input_allocate4")
        __ctrl.Attributes.Add("style", "width: 80%;")
        __ctrl.Attributes.Add("autocomplete", "off")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control258 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control258() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes.Add("type", "hidden")
        __ctrl.ID = "hidtxtFootLab"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control259 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control259() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes.Add("type", "hidden")
        __ctrl.ID = "hidFootLabCode"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control260 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control260() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes.Add("type", "hidden")
        __ctrl.ID = "hidLab"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control256 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control256() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.ID = "Td1"
        __ctrl.Attributes.Add("style", "width: 5%;")

        Dim __parser As System.Web.UI.IParserAccessor

        __parser = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputText
        __ctrl1 = Me.__BuildControl__control257
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl2 = Me.__BuildControl__control258
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl3 = Me.__BuildControl__control259
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl4 = Me.__BuildControl__control260
        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control262 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control262() As System.Web.UI.HtmlControls.HtmlInputText

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputText

        __ctrl.Attributes.Add("type", "text")
        __ctrl.ID = "txtUnits"
        __ctrl.Value = "0.000"
        __ctrl.Attributes.Add("class", "input_allocate4 Mandatory")
        __ctrl.MaxLength = 14
        ' Returning the result of decimalnumbersOnly from onkeypress lets that function cancel a
        ' keystroke by returning false. The function's own rules are defined outside these files.
        __ctrl.Attributes.Add("onkeypress", "return decimalnumbersOnly(this, event);")
        ' Selecting the contents on focus means the first keystroke replaces the default "0.000"
        ' instead of appending to it.
        __ctrl.Attributes.Add("onfocus", "this.select()")
        __ctrl.Attributes.Add("style", "width: 78%; text-align: right;")
        __ctrl.Attributes.Add("autocomplete", "off")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control263 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control263() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes.Add("type", "hidden")
        __ctrl.ID = "hidFootUnits"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control264 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control264() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes.Add("type", "hidden")
        __ctrl.ID = "hidUnits"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control261 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control261() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Attributes.Add("style", "width: 5%;text-align: right;")

        Dim __parser As System.Web.UI.IParserAccessor

        __parser = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputText
        __ctrl1 = Me.__BuildControl__control262
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl2 = Me.__BuildControl__control263
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl3 = Me.__BuildControl__control264
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control266 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control266() As System.Web.UI.HtmlControls.HtmlInputText

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputText

        __ctrl.Attributes.Add("type", "text")
        __ctrl.ID = "txtRate"
        __ctrl.Value = "0.00"
        __ctrl.Attributes.Add("class", "input_allocate3 Mandatory txtDecimal")
        __ctrl.MaxLength = 14
        __ctrl.Attributes.Add("onkeypress", "return decimalnumbersOnly(this, event);")
        ' As with units, selecting on focus lets a typed rate replace the default "0.00" in one
        ' stroke.
        __ctrl.Attributes.Add("onfocus", "this.select()")
        __ctrl.Attributes.Add("style", "width: 80%; text-align: right;")
        __ctrl.Attributes.Add("autocomplete", "off")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control267 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control267() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes.Add("type", "hidden")
        __ctrl.ID = "hidFootOrgRate"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control268 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control268() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes.Add("type", "hidden")
        __ctrl.ID = "hidRate"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control269 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control269() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes.Add("type", "hidden")
        __ctrl.ID = "hidFootMinrate"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control270 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control270() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.Attributes.Add("type", "hidden")
        __ctrl.ID = "hidFootMaxrate"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control265 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control265() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.ID = "tdStop"
        __ctrl.Attributes.Add("style", "width: 7%;text-align: right;")

        Dim __parser As System.Web.UI.IParserAccessor

        __parser = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputText
        __ctrl1 = Me.__BuildControl__control266
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl2 = Me.__BuildControl__control267
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl3 = Me.__BuildControl__control268
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl4 = Me.__BuildControl__control269
        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl5 = Me.__BuildControl__control270
        __parser.AddParsedSubObject(__ctrl5)

        ' The closing whitespace literal ends the cell's children; the td's own closing tag is
        ' written when the cell renders.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Return __ctrl
    End Function

End Class
End Namespace
