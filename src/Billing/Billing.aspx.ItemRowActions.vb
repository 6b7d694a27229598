Namespace ASP
Partial Public Class billing_billing_aspx
    Inherits Global.BL_Billing

    ''' <summary>
    ''' Builds the hidden input that carries the row's PickUpDate value. The input has no value when
    ''' it is built. The value is filled in only when the containing repeater item is data-bound,
    ''' through the DataBinding handler attached below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control213() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidPickUpDate"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control213
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Runs during DataBind of the repeater item. BindingContainer is the RepeaterItem because this
    ''' input sits inside the item template. If the input were placed outside a RepeaterItem, the
    ''' CType cast would throw InvalidCastException.
    ''' </summary>
    Public Sub __DataBinding__control213(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer,Global.System.Web.UI.WebControls.RepeaterItem)
        ' DataItem is read late-bound by column name, so a data source without a PickUpDate column
        ' fails here at run time. Convert.ToString turns a null or DBNull value into an empty
        ' string. A date value is formatted with the server's current culture, so the posted-back
        ' text depends on that culture rather than on a fixed format.
        target.Value = Convert.ToString(Container.DataItem("PickUpDate"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    ''' <summary>
    ''' Builds the PickUpDate table cell. Its children are added in order: the data-bound literal
    ''' from __BuildControl__control212, then the hidden PickUpDate input, then a literal holding a
    ''' closing span tag and whitespace. Render order follows the order of the AddParsedSubObject
    ''' calls.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control211() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.ID = "tditemPickUpDate"
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = ctrl
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control212
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl2 = Me.__BuildControl__control213
        __parser.AddParsedSubObject(__ctrl2)
        ' This literal closes a span in the markup, so it must stay after the two controls above.
        ' Moving it changes where the tag lands in the rendered HTML.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                </span>" & vbCrLf & "                                            "))
        ' The cell's DataBinding handler decides whether the cell is shown. It runs before the
        ' children bind, because a control raises its own DataBinding event and then binds its
        ' children.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control211
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Sets an inline style instead of Visible, so the cell and its hidden input are still rendered
    ''' and posted back, only hidden by CSS.
    ''' </summary>
    Public Sub __DataBinding__control211(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlTableCell
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlTableCell)
        Container = CType(target.BindingContainer,Global.System.Web.UI.WebControls.RepeaterItem)
        ' Request.Item searches QueryString, Form, Cookies and ServerVariables in turn and returns
        ' Nothing for a missing key, which compares as False here. Or evaluates both tests. For
        ' example, module=NS gives an empty style and the cell shows. Cmodule=AB with no module
        ' key gives "Display:none;".
        CType(target, System.Web.UI.IAttributeAccessor).SetAttribute("style", Convert.ToString(IIf(((Request.Item("Cmodule") = "NS")  _
                        Or (Request.Item("module") = "NS")), "", "Display:none;"),System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    ''' <summary>
    ''' Builds the editable text box for the row's approval code, bound from the ApprovalCode
    ''' column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control215() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        ' ApplyStyleSheetSkin runs before the properties below are set, so the explicit ID, style
        ' and MaxLength override anything the page's style-sheet theme supplies.
        ctrl.ApplyStyleSheetSkin(Me)
        ' The ID is unique only within one RepeaterItem. The item is a naming container, so the
        ' client ID carries a per-row prefix, and FindControl on the item is the way to reach it
        ' from server code.
        ctrl.ID = "lblApprovalCode"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 80%;")
        ' MaxLength only renders a maxlength attribute that limits typing in the browser. A longer
        ' value bound from data is still placed in Text, and the server does not reject longer
        ' posted text.
        ctrl.MaxLength = 25
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control215
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Copies ApprovalCode into the text box as a culture-formatted string. Null or DBNull gives an
    ''' empty box.
    ''' </summary>
    Public Sub __DataBinding__control215(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.WebControls.TextBox
        target = CType(sender,Global.System.Web.UI.WebControls.TextBox)
        Container = CType(target.BindingContainer,Global.System.Web.UI.WebControls.RepeaterItem)
        target.Text = Convert.ToString(Container.DataItem("ApprovalCode"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    ''' <summary>
    ''' Builds a second hidden input bound to the same ApprovalCode column as the text box. After a
    ''' postback this input still holds the bound value, unless client script changed it, while the
    ''' text box holds whatever was typed.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control216() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidApprvlCode"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control216
        Return ctrl
    End Function
    
    Public Sub __DataBinding__control216(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer,Global.System.Web.UI.WebControls.RepeaterItem)
        ' Binds exactly the same expression as the text box, so both start with identical text for
        ' each row.
        target.Value = Convert.ToString(Container.DataItem("ApprovalCode"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    ''' <summary>
    ''' Builds the hidden input that keeps the row's PrPkcode value across a postback.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control217() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidPrPkcode"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control217
        Return ctrl
    End Function
    
    Public Sub __DataBinding__control217(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer,Global.System.Web.UI.WebControls.RepeaterItem)
        ' A missing PrPkcode column throws at bind time. A DBNull value becomes an empty string.
        target.Value = Convert.ToString(Container.DataItem("PrPkcode"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    ''' <summary>
    ''' Builds the hidden input that keeps the row's PrRemark value for postback.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control218() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidPrRemark"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control218
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Fills the PrRemark input from the current row. The value is stored as text, so any
    ''' non-string column type is converted with the current culture.
    ''' </summary>
    Public Sub __DataBinding__control218(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer,Global.System.Web.UI.WebControls.RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("PrRemark"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    ''' <summary>
    ''' Builds the hidden input for the row's RateEdit value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control219() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidRateEdit"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control219
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Copies RateEdit as text. A Boolean column, for example, would post back as "True" or
    ''' "False", and reading code has to parse it back.
    ''' </summary>
    Public Sub __DataBinding__control219(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer,Global.System.Web.UI.WebControls.RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("RateEdit"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    ''' <summary>
    ''' Builds the hidden input for the row's ToothNo value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control220() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidToothNo"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control220
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Fills the ToothNo input from the current row. Null becomes an empty string.
    ''' </summary>
    Public Sub __DataBinding__control220(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer,Global.System.Web.UI.WebControls.RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("ToothNo"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    ''' <summary>
    ''' Builds the input with ID hidinConsult. It is bound from the InsConsult column, so the ID and
    ''' the column name differ, and a search for one will not find the other.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control221() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidinConsult"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control221
        Return ctrl
    End Function
    
    Public Sub __DataBinding__control221(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer,Global.System.Web.UI.WebControls.RepeaterItem)
        ' Reads the InsConsult column, not a column named after the control ID.
        target.Value = Convert.ToString(Container.DataItem("InsConsult"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    ''' <summary>
    ''' Builds the input with ID hfProcDoCode. It is bound from the ProDoCode column, whose name
    ''' differs from the ID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control222() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfProcDoCode"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control222
        Return ctrl
    End Function
    
    Public Sub __DataBinding__control222(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer,Global.System.Web.UI.WebControls.RepeaterItem)
        ' Reads ProDoCode. A data source that supplies a column spelled like the ID instead would
        ' fail here.
        target.Value = Convert.ToString(Container.DataItem("ProDoCode"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    ''' <summary>
    ''' Builds the input with ID hidShDate, filled from the SH_DATE column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control223() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidShDate"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control223
        Return ctrl
    End Function
    
    Public Sub __DataBinding__control223(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer,Global.System.Web.UI.WebControls.RepeaterItem)
        ' A date value is formatted with the current culture, as with PickUpDate, so parsing it
        ' back needs the same culture.
        target.Value = Convert.ToString(Container.DataItem("SH_DATE"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    ''' <summary>
    ''' Builds the input with ID hidprOpcSlno, filled from the OPC_SLNO column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control224() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidprOpcSlno"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control224
        Return ctrl
    End Function
    
    Public Sub __DataBinding__control224(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer,Global.System.Web.UI.WebControls.RepeaterItem)
        ' Fills the OPC_SLNO input from the current row. Null or DBNull becomes an empty string.
        target.Value = Convert.ToString(Container.DataItem("OPC_SLNO"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    ''' <summary>
    ''' Builds the cell with ID appcode. It holds the approval-code text box followed by ten hidden
    ''' inputs, each carrying one column of the row. Code that reads the row on postback finds each
    ''' control by ID within the RepeaterItem, so the order here affects only the rendered HTML.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control214() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.ID = "appcode"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 5%; text-align: left;")
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = ctrl
        ' The whitespace literals between controls only reproduce the markup's layout. They add
        ' text nodes to the output and have no effect on the data.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                " & vbCrLf & "                                                "))
        Dim __ctrl1 As Global.System.Web.UI.WebControls.TextBox
        __ctrl1 = Me.__BuildControl__control215
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl2 = Me.__BuildControl__control216
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl3 = Me.__BuildControl__control217
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl4 = Me.__BuildControl__control218
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl5 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl5 = Me.__BuildControl__control219
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl6 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl6 = Me.__BuildControl__control220
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl7 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl7 = Me.__BuildControl__control221
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl8 = Me.__BuildControl__control222
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl9 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl9 = Me.__BuildControl__control223
        __parser.AddParsedSubObject(__ctrl9)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl10 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl10 = Me.__BuildControl__control224
        __parser.AddParsedSubObject(__ctrl10)
        ' The last literal ends the cell's content. This cell has no DataBinding handler of its
        ' own, so only its children bind data.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Builds the edit image button for a row. A click posts back and bubbles to the repeater's
    ''' ItemCommand event, carrying the CommandName "EditRow" and the row's ItemSlno as
    ''' CommandArgument.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control226() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton
        ctrl = New Global.System.Web.UI.WebControls.ImageButton()
        ' The skin is applied first, so the explicit image, style, command and CSS class set
        ' afterwards take precedence.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "imgEdit"
        ' The relative URL is resolved against the page's folder, so the image comes from an Img
        ' folder one level above it. Moving the page to another depth breaks the path.
        ctrl.ImageUrl = "../Img/Edit.png"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "padding: 1px;margin-top:0px;cursor: pointer;")
        ' The ItemCommand handler tells the buttons apart by this string, so it must match
        ' exactly, including case, whatever that handler compares.
        ctrl.CommandName = "EditRow"
        ctrl.CssClass = "NewButton"
        ctrl.ToolTip = "Edit Item"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control226
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Gives the edit button its CommandArgument when the row binds. The value travels in view
    ''' state, so it is still present on the postback that follows.
    ''' </summary>
    Public Sub __DataBinding__control226(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.WebControls.ImageButton
        target = CType(sender,Global.System.Web.UI.WebControls.ImageButton)
        Container = CType(target.BindingContainer,Global.System.Web.UI.WebControls.RepeaterItem)
        ' ItemSlno is stored as text. Any handler that needs a number has to parse
        ' e.CommandArgument itself.
        target.CommandArgument = Convert.ToString(Container.DataItem("ItemSlno"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    ''' <summary>
    ''' Builds the narrow centred cell that holds only the edit button. It sets no ID and an empty
    ''' class attribute.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control225() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 1%; text-align: center;")
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl1 = Me.__BuildControl__control226
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Builds the delete image button. It works like the edit button but sends CommandName
    ''' "DeleteRow" with the same ItemSlno argument, so one ItemCommand handler can serve both.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control228() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton
        ctrl = New Global.System.Web.UI.WebControls.ImageButton()
        ctrl.ApplyStyleSheetSkin(Me)
        ' Both title and ToolTip are set. ToolTip renders as the title attribute, so the final
        ' title depends on which of the two writes the attribute last during rendering.
        ctrl.ID = "imgDelete"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Clear")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "padding: 2.3px;margin-top:0px; cursor: pointer;")
        ctrl.CssClass = "NewButton"
        ctrl.ImageUrl = "../Img/Clear.png"
        ctrl.ToolTip = "Delete Row"
        ' ItemCommand handlers distinguish this button from "EditRow" only by this name.
        ctrl.CommandName = "DeleteRow"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control228
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Binds ItemSlno as the delete button's CommandArgument, the same key the edit button uses, so
    ''' both actions name the same row.
    ''' </summary>
    Public Sub __DataBinding__control228(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.WebControls.ImageButton
        target = CType(sender,Global.System.Web.UI.WebControls.ImageButton)
        Container = CType(target.BindingContainer,Global.System.Web.UI.WebControls.RepeaterItem)
        target.CommandArgument = Convert.ToString(Container.DataItem("ItemSlno"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    ''' <summary>
    ''' Builds the delete cell with ID deleteid, holding only the delete button and layout
    ''' whitespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control227() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.ID = "deleteid"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 1%; text-align: center;")
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl1 = Me.__BuildControl__control228
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Builds the div with ID imgDisc, styled as a button, which wraps a plain remark image.
    ''' Neither the div nor the image has any server-side event, so a click does nothing on the
    ''' server.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control230() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -3px;padding: 2.3px;")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton")
        ' Because the div has a server ID, its client ID carries the per-row prefix and is unique
        ' on the page.
        ctrl.ID = "imgDisc"
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = ctrl
        ' The img tag is literal HTML, not a server control, so its id "adddisc" is written
        ' unchanged into every row. Any client-side code that selects by that id has to allow for
        ' repeats.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    <img src=""../img/Remarks.png"" id=""adddisc"" style=""cursor: pointer;padding:0px;vertical-align: middle;margin-top: -5px;"" title=""Remark"">" & vbCrLf & "                                                "))
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Builds the remark cell with ID tdRemark, which contains only the remark div.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control229() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.ID = "tdRemark"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 1%; text-align: center;")
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = ctrl
        ' This literal starts with spaces rather than a line break, unlike the other cells. It
        ' affects only the whitespace in the output.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("                                            " & vbCrLf & "                                                "))
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl1 = Me.__BuildControl__control230
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Builds a literal that renders static text 0, then bound value 0, then static text 1. The
    ''' Refqty value therefore ends up inside a bold span.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control232() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ' The arguments give two static strings and one data-bound string. The SetStaticString and
        ' SetDataBoundString indexes used below must stay within those counts.
        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2,1)
        ' Static part 0 opens the span. The bound value is written immediately after it.
        ctrl.SetStaticString(0, "                                         " & vbCrLf & "                                                <span style=""font-weight:bold;" &
                    "text-align:center "">" & vbCrLf & "                                                    ")
        ' Static part 1 follows the bound value and closes the span, so the pair must stay in this
        ' order.
        ctrl.SetStaticString(1, " " & vbCrLf & "                                                </span> " & vbCrLf & "                                            ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control232
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Fills the single bound slot with Refqty. For example, a Refqty of 3 renders the span with 3
    ''' between the opening and closing tags, surrounded by the layout whitespace. Null gives an
    ''' empty span.
    ''' </summary>
    Public Sub __DataBind__control232(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        target = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Global.System.Web.UI.WebControls.RepeaterItem)
        target.SetDataBoundString(0, Convert.ToString(Container.DataItem("Refqty"),System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    ''' <summary>
    ''' Builds the refund-quantity cell with class RefundDetails. Its DataBinding handler decides,
    ''' row by row, whether the cell is rendered at all.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control231() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "RefundDetails")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 2%;text-align:center")
        ' The literal is built before the cell's parser accessor is taken. It is added as the
        ' cell's only child, so the cell contains no layout whitespace of its own.
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control232
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = ctrl
        __parser.AddParsedSubObject(__ctrl1)
        ' Binds before the child literal, so Visible is already decided when Refqty is written.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control231
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Sets Visible instead of a CSS style. When the result is False, the cell and its content are
    ''' left out of the HTML entirely, unlike the PickUpDate cell, which is only hidden.
    ''' </summary>
    Public Sub __DataBinding__control231(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlTableCell
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlTableCell)
        Container = CType(target.BindingContainer,Global.System.Web.UI.WebControls.RepeaterItem)
        ' Both conditions are evaluated because And does not short-circuit, and hdbmcslno is a
        ' page-level control outside the repeater row. The cell shows only when that control's
        ' Value is non-empty and the ShowRefund request value is exactly "Y". A missing ShowRefund
        ' key yields Nothing, which does not equal "Y", so the cell is hidden.
        target.Visible = CType(IIf(((hdbmcslno.Value <> "") _
                            And (Request.Item("ShowRefund") = "Y")),true,false),Boolean)
    End Sub
    
End Class
End Namespace
