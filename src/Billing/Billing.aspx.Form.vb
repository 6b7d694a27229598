Namespace ASP
Partial Public Class billing_billing_aspx
    Inherits Global.BL_Billing

    '''<summary>
    '''btDetailView control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btDetailView As Global.System.Web.UI.HtmlControls.HtmlInputButton

    '''<summary>
    '''btSelectItem control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btSelectItem As Global.System.Web.UI.HtmlControls.HtmlInputButton

    '''<summary>
    '''btDeleteItem control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btDeleteItem As Global.System.Web.UI.HtmlControls.HtmlInputButton

    '''<summary>
    '''btDeleteRequest control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btDeleteRequest As Global.System.Web.UI.HtmlControls.HtmlInputButton

    '''<summary>
    '''UpdatePanel6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UpdatePanel6 As Global.System.Web.UI.UpdatePanel

    '''<summary>
    '''divPendingList control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divPendingList As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''lblCanctext control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblCanctext As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''txtCancelRemarks control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtCancelRemarks As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''Hidden1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Hidden1 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtEmpcode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtEmpcode As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''txtEmpname control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtEmpname As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''ddlSearchType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlSearchType As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''btnShowEmployee control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btnShowEmployee As Global.System.Web.UI.HtmlControls.HtmlInputButton

    '''<summary>
    '''UpdatepanelMaster1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UpdatepanelMaster1 As Global.System.Web.UI.UpdatePanel

    '''<summary>
    '''form1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    ''' <summary>
    ''' Builds the billing page's server control tree in markup order. __BuildControlTree adds a
    ''' close-button div and form1. form1's builder adds a script manager, a progress control,
    ''' several update panels, the pending-list popup, the cancellation reason controls and an
    ''' employee search panel, with literal controls carrying the whitespace and static HTML between
    ''' them. Each builder creates one control, assigns it to its WithEvents field, configures it
    ''' and returns it for the parent to add through IParserAccessor. Update panel contents are
    ''' built only when the panel instantiates its ContentTemplate, which wraps a builder sub in a
    ''' CompiledTemplateBuilder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbtDetailView() As System.Web.UI.HtmlControls.HtmlInputButton
        ' The WithEvents field is assigned before any configuration, so any Handles clauses for
        ' btDetailView attach to this exact instance. Setting TemplateControl to Me makes this
        ' page the button's owning template.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputButton = New System.Web.UI.HtmlControls.HtmlInputButton()
        btDetailView = ctrl
        ctrl.TemplateControl = Me
        ' Setting type to button renders an input that does not submit the form when clicked. The
        ' display:none style set below keeps it out of view, although it still renders with its
        ' ID.
        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btDetailView"
        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:none")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbtSelectItem() As System.Web.UI.HtmlControls.HtmlInputButton
        ' Same pattern as btDetailView: a hidden, non-submitting input button, here with the ID
        ' btSelectItem.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputButton = New System.Web.UI.HtmlControls.HtmlInputButton()
        btSelectItem = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btSelectItem"
        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:none")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbtDeleteItem() As System.Web.UI.HtmlControls.HtmlInputButton
        ' Hidden, non-submitting button like the two above; only the field and the ID differ.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputButton = New System.Web.UI.HtmlControls.HtmlInputButton()
        btDeleteItem = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btDeleteItem"
        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:none")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbtDeleteRequest() As System.Web.UI.HtmlControls.HtmlInputButton
        ' Fourth hidden button of the pending-list panel, built the same way as btDetailView.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputButton = New System.Web.UI.HtmlControls.HtmlInputButton()
        btDeleteRequest = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btDeleteRequest"
        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:none")
        Return ctrl
    End Function

    ''' <summary>
    ''' Template body for UpdatePanel6. The CompiledTemplateBuilder calls it with the panel's
    ''' content container as __ctrl. The fields for the repeater and the four hidden buttons are
    ''' therefore assigned only while this sub runs, not when the panel itself is created.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control509(ByVal __ctrl As System.Web.UI.Control)
        Dim pendingRepeater As System.Web.UI.WebControls.Repeater
        Dim detailButton, selectButton, deleteItemButton, deleteRequestButton As System.Web.UI.HtmlControls.HtmlInputButton
        ' Casting the container to IParserAccessor lets children be added as if they were parsed
        ' from markup. The order of the AddParsedSubObject calls is the render order, so the
        ' pending repeater appears above the four buttons.
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' Whitespace-only literals reproduce the markup's line breaks and indentation between
        ' controls; removing them changes only the spacing in the rendered HTML.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
        pendingRepeater = __BuildControlrptPendingHead()
        parser.AddParsedSubObject(pendingRepeater)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
        detailButton = __BuildControlbtDetailView()
        parser.AddParsedSubObject(detailButton)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("            " & vbCrLf & "                    "))
        selectButton = __BuildControlbtSelectItem()
        parser.AddParsedSubObject(selectButton)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("              " & vbCrLf & "                    "))
        deleteItemButton = __BuildControlbtDeleteItem()
        parser.AddParsedSubObject(deleteItemButton)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("            " & vbCrLf & "                    "))
        deleteRequestButton = __BuildControlbtDeleteRequest()
        parser.AddParsedSubObject(deleteRequestButton)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("  " & vbCrLf & "                "))
    End Sub

    ''' <summary>
    ''' Creates UpdatePanel6 with a template instead of direct children. The repeater and hidden
    ''' buttons are created inside the panel's content container when the template is instantiated,
    ''' and the panel can re-render them in a partial postback.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUpdatePanel6() As System.Web.UI.UpdatePanel
        Dim ctrl As System.Web.UI.UpdatePanel = New System.Web.UI.UpdatePanel()
        UpdatePanel6 = ctrl
        ' BuildTemplateMethod binds __BuildControl__control509 as the template body.
        ' CompiledTemplateBuilder invokes it with the container each time the template is
        ' instantiated.
        ctrl.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control509))
        ctrl.ID = "UpdatePanel6"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the pending-list popup: a div with popup style classes that holds UpdatePanel6
    ''' between two whitespace literals.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControldivPendingList() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        divPendingList = ctrl
        ctrl.ID = "divPendingList"
        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "LGBorder LGShadow Popup")
        ' Because of the inline display:none, the div and its panel are sent to the browser but
        ' stay invisible until the style is changed on the client.
        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none; background-color:White;")
        Dim panel As System.Web.UI.UpdatePanel
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        panel = __BuildControlUpdatePanel6()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the bold caption shown above the cancellation remarks.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblCanctext() As System.Web.UI.WebControls.Label
        Dim ctrl As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()
        lblCanctext = ctrl
        ' ApplyStyleSheetSkin runs before Text and Font.Bold are assigned. Those explicit values
        ' therefore override whatever the page's stylesheet theme sets for labels.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "lblCanctext"
        ctrl.Text = "Reason for cancellation :"
        ctrl.Font.Bold = True
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the cancellation remarks text area, which renders inside DivCancel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtCancelRemarks() As System.Web.UI.HtmlControls.HtmlTextArea
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTextArea = New System.Web.UI.HtmlControls.HtmlTextArea()
        txtCancelRemarks = ctrl
        ctrl.ID = "txtCancelRemarks"
        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "AppSearchText Mandatory")
        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("placeholder", "")
        ' Rows asks for 10 rows, but the inline height of 80px set below decides the displayed
        ' height in browsers that apply the style.
        ctrl.Rows = 10
        ' maxlength exists only as an HTML attribute, so the browser enforces the 500-character
        ' limit. Server code reading txtCancelRemarks.Value receives whatever was posted.
        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("maxlength", "500")
        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin: 5px; width: 90%;height:80px;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHidden1() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        Hidden1 = ctrl
        ctrl.ID = "Hidden1"
        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' Value starts empty on the first render. On a postback, the value posted by the browser
        ' replaces it.
        ctrl.Value = ""
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the employee code search box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtEmpcode() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        txtEmpcode = ctrl
        ctrl.TemplateControl = Me
        ' The skin is applied before ID, Text and MaxLength are set, so those assignments take
        ' precedence over any skin values.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "txtEmpcode"
        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-left: 0%;width:7%")
        ctrl.Text = ""
        ' MaxLength 10 renders as a maxlength attribute. The TextBox does not cut longer posted
        ' text on the server.
        ctrl.MaxLength = 10
        ' Each keypress calls the client function ValidAlphabet. When the handler returns false
        ' the browser drops the key, so this filtering happens only on the client.
        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return ValidAlphabet(event)")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtEmpname() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        txtEmpname = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "txtEmpname"
        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-left: 0%;width:40%")
        ctrl.Text = ""
        ' The employee name box allows up to 60 characters, again enforced only through the
        ' rendered maxlength attribute.
        ctrl.MaxLength = 60
        Return ctrl
    End Function

    ''' <summary>
    ''' Default search mode. Selected = True makes Anywhere, with value A, the chosen item when the
    ''' list first renders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control544() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Text = "Anywhere"
        item.Value = "A"
        item.Selected = True
        Return item
    End Function

    ''' <summary>
    ''' Each search mode posts a one-letter value rather than its text. For example, choosing End
    ''' submits E as ddlSearchType.SelectedValue.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control545() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Text = "End"
        item.Value = "E"
        Return item
    End Function

    ''' <summary>
    ''' Exact posts X, not E, because End already posts E. Code comparing SelectedValue must test X
    ''' for exact matches.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control546() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Text = "Exact"
        item.Value = "X"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control547() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Text = "Start"
        item.Value = "S"
        Return item
    End Function

    ''' <summary>
    ''' Fills the drop-down in the order Anywhere, End, Exact, Start, so SelectedIndex 0 maps to A
    ''' and SelectedIndex 3 maps to S. Reordering these calls changes the index-to-value mapping but
    ''' not the values themselves.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control543(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim anywhereItem As System.Web.UI.WebControls.ListItem = __BuildControl__control544()
        __ctrl.Add(anywhereItem)
        Dim endItem As System.Web.UI.WebControls.ListItem = __BuildControl__control545()
        __ctrl.Add(endItem)
        Dim exactItem As System.Web.UI.WebControls.ListItem = __BuildControl__control546()
        __ctrl.Add(exactItem)
        Dim startItem As System.Web.UI.WebControls.ListItem = __BuildControl__control547()
        __ctrl.Add(startItem)
    End Sub

    ''' <summary>
    ''' Builds ddlSearchType. The items are added after the skin and style are applied, by passing
    ''' the list's own Items collection to __BuildControl__control543.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlSearchType() As System.Web.UI.WebControls.DropDownList
        Dim ctrl As System.Web.UI.WebControls.DropDownList = New System.Web.UI.WebControls.DropDownList()
        ddlSearchType = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlSearchType"
        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-left: 0%;width:10%")
        __BuildControl__control543(ctrl.Items)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the visible Show button of the employee search. Its type is button, so clicking it
    ''' does not submit the form by itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbtnShowEmployee() As System.Web.UI.HtmlControls.HtmlInputButton
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputButton = New System.Web.UI.HtmlControls.HtmlInputButton()
        btnShowEmployee = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "button")
        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton search")
        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin: 1%; width: 9%;")
        ctrl.ID = "btnShowEmployee"
        ctrl.Value = "Show"
        Return ctrl
    End Function

    ''' <summary>
    ''' Template body for UpdatepanelMaster1. In render order it lays out the employee code box, a
    ''' name label and box, a Search With label with the drop-down, and the Show button, framed by
    ''' static markup at the start and the end.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control542(ByVal __ctrl As System.Web.UI.Control)
        Dim codeBox, nameBox As System.Web.UI.WebControls.TextBox
        Dim searchTypeList As System.Web.UI.WebControls.DropDownList
        Dim showButton As System.Web.UI.HtmlControls.HtmlInputButton
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' CreateResourceBasedLiteralControl adds static markup read from the page's string
        ' resource instead of an inline string. Its two integer arguments locate that markup and
        ' must stay matched to the resource.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(30864, 383, True))
        codeBox = __BuildControltxtEmpcode()
        parser.AddParsedSubObject(codeBox)
        ' These labels are plain HTML inside a literal, so they have no server fields and cannot
        ' be changed from code-behind.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            <label style=""margin-left: 2%;"">" & vbCrLf & "                                Employee Name</label>" & vbCrLf & "                            "))
        nameBox = __BuildControltxtEmpname()
        parser.AddParsedSubObject(nameBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            <label style=""margin-left: 2%;text-align:right"">" & vbCrLf & "                                Search With</label>" & vbCrLf & "                            "))
        searchTypeList = __BuildControlddlSearchType()
        parser.AddParsedSubObject(searchTypeList)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        showButton = __BuildControlbtnShowEmployee()
        parser.AddParsedSubObject(showButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31247, 409, True))
    End Sub

    ''' <summary>
    ''' Creates UpdatepanelMaster1. Its content, the employee search controls, comes from
    ''' __BuildControl__control542 when the template is instantiated.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUpdatepanelMaster1() As System.Web.UI.UpdatePanel
        Dim ctrl As System.Web.UI.UpdatePanel = New System.Web.UI.UpdatePanel()
        UpdatepanelMaster1 = ctrl
        ctrl.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control542))
        ctrl.ID = "UpdatepanelMaster1"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds form1 and adds its children in render order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
        Dim ctrl As System.Web.UI.HtmlControls.HtmlForm = New System.Web.UI.HtmlControls.HtmlForm()
        form1 = ctrl
        ctrl.ID = "form1"
        Dim scriptManagerCtrl As System.Web.UI.ScriptManager
        Dim masterPanel As System.Web.UI.UpdatePanel
        Dim progress As System.Web.UI.UpdateProgress
        Dim panelOne, panelFive As System.Web.UI.UpdatePanel
        Dim procedureDiv, pendingListDiv As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim cancelLabel As System.Web.UI.WebControls.Label
        Dim cancelRemarks As System.Web.UI.HtmlControls.HtmlTextArea
        Dim hiddenField As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        ' ScriptManager1 is added first, because ASP.NET AJAX requires the ScriptManager to come
        ' before the UpdatePanel and UpdateProgress controls in the tree.
        scriptManagerCtrl = __BuildControlScriptManager1()
        parser.AddParsedSubObject(scriptManagerCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        progress = __BuildControlupdateProgress2()
        parser.AddParsedSubObject(progress)
        ' The iframes and other plain tags in these literals are not server controls, so server
        ' code cannot reach them through fields.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "         <iframe id=""Addpolicyop"" style=""width: 700px; height: 600px; border: 0px; display: none""></iframe>" & vbCrLf & "        "))
        panelOne = __BuildControlUpdatePanel1()
        parser.AddParsedSubObject(panelOne)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                  " & vbCrLf & "        "))
        panelFive = __BuildControlUpdatePanel5()
        parser.AddParsedSubObject(panelFive)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "       " & vbCrLf & "        <!--Procedure List-->" & vbCrLf & "        "))
        procedureDiv = __BuildControlDivproced()
        parser.AddParsedSubObject(procedureDiv)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("    " & vbCrLf & "        " & vbCrLf & "        "))
        ' The pending-list popup is added right after the procedure list div.
        pendingListDiv = __BuildControldivPendingList()
        parser.AddParsedSubObject(pendingListDiv)
        ' DivCancel opens in this literal, so the label, text area and hidden input added next
        ' render inside it.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("           " & vbCrLf & "        <iframe id=""CallingPageDiv11"" style=""width: 700px; height: 600px; border: 0px; display: none""></iframe>         " & vbCrLf & "        <div id=""DivCancel"" style=""height: auto; display: none;"">" & vbCrLf & "            "))
        cancelLabel = __BuildControllblCanctext()
        parser.AddParsedSubObject(cancelLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            " & vbCrLf & "            "))
        cancelRemarks = __BuildControltxtCancelRemarks()
        parser.AddParsedSubObject(cancelRemarks)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        hiddenField = __BuildControlHidden1()
        parser.AddParsedSubObject(hiddenField)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31656, 450, True))
        ' UpdatepanelMaster1 is added after Hidden1 and a resource literal, so the employee search
        ' renders near the end of the form.
        masterPanel = __BuildControlUpdatepanelMaster1()
        parser.AddParsedSubObject(masterPanel)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(32106, 273, True))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the page's top level: culture first, then the close-button div and form1, which are
    ''' the only two children parsed into the page.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As billing_billing_aspx)
        ' InitializeCulture runs before any control is built, so culture settings are in place for
        ' everything created afterwards.
        InitializeCulture()
        Dim closeButtonDiv As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlDivRightCloseButton()
        Dim formControl As System.Web.UI.HtmlControls.HtmlForm
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(closeButtonDiv)
        formControl = __BuildControlform1()
        parser.AddParsedSubObject(formControl)
        ' SetRenderMethodDelegate makes __Render__control1 write the page's output, including
        ' these children, in place of the default child rendering.
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __Render__control1))
    End Sub

End Class
End Namespace
