Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
    Partial Public Class billing_billing_aspx
        Inherits Global.BL_Billing

        ''' <summary>
        ''' Builds the label that shows the F2 shortcut hint. Like every builder in this class, it
        ''' stores the new instance in its page field before setting it up, so code that reads
        ''' lblDoctorSetting works on the same object that is returned and placed in the control
        ''' tree.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControllblDoctorSetting() As Label
            Dim ctrl As Label = New Label()
            lblDoctorSetting = ctrl
            ' Makes this page the control's template owner, which the framework uses when it
            ' resolves template-relative paths and resources for the control.
            ctrl.TemplateControl = Me
            ' Applies the page's style sheet theme skin before any property is set. The explicit
            ' values assigned afterwards therefore win over skin values for the same properties;
            ' moving this call below them would let the skin overwrite them.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "lblDoctorSetting"
            ctrl.Text = "F2 -> Procedure Wise Doctor Selection"
            ctrl.ToolTip = "Procedure Wise Doctor Selection"
            ' Written as a raw attribute instead of through a CssClass property, so the class
            ' renders exactly as given on the label's output tag.
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "DoctorSetting")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the Edit footer button. It carries the shared footer styling plus a right margin,
        ''' and it starts unrendered.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtEdit() As Button
            Dim ctrl As Button = New Button()
            btEdit = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "btEdit"
            ctrl.CssClass = "NewButton FootButton"
            ctrl.Text = " Edit "
            ctrl.ToolTip = "Edit Bill"
            ' The attribute name is passed as "Style" with a capital S; the framework's attribute
            ' collection receives it through IAttributeAccessor rather than through the Style
            ' property.
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-right: 5px; min-width: 100px;height:30px")
            ' With Visible set to False, the button is not written to the response at all. Client
            ' script and its access key cannot reach it until server code sets Visible back to
            ' True on a later request.
            ctrl.Visible = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Its caption and tooltip read Cancel while its ID and field are btDelete. Code that looks
        ''' it up must use btDelete. It also starts unrendered.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtDelete() As Button
            Dim ctrl As Button = New Button()
            btDelete = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "btDelete"
            ctrl.CssClass = "NewButton FootButton"
            ctrl.Text = " Cancel "
            ctrl.ToolTip = "Cancel Bill [Alt+N]"
            ' AccessKey renders as the HTML accesskey attribute. The browser supplies the modifier
            ' key, which the tooltip gives as Alt.
            ctrl.AccessKey = "N"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "min-width: 100px;height:30px")
            ctrl.Visible = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds a plain HTML button whose visible content is child markup (an image plus a
        ''' caption), not a Text property. It is rendered from the start, unlike btnHold.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtnUnhold() As HtmlButton
            Dim ctrl As HtmlButton = New HtmlButton()
            btnUnhold = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton FootLButton")
            ctrl.ID = "btnUnhold"
            ' Setting type to button overrides the HTML default of submit, so a click does not
            ' post the form by itself.
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            CType(ctrl, IAttributeAccessor).SetAttribute("title", "Unhold Bill")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;min-width: 12%;height:30px")
            Dim parser As IParserAccessor = ctrl
            ' The literal becomes the button's inner HTML. The image path is relative to the page
            ' URL, so the browser resolves it against the page's folder and the server does not
            ' rewrite it.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <img class="""" src=""../img/Unhold.png"" style="""" alt=""Unhold"" />Unhold" & vbCrLf & "                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlbtnHold() As HtmlButton
            Dim ctrl As HtmlButton = New HtmlButton()
            btnHold = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton FootLButton")
            ctrl.ID = "btnHold"
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            CType(ctrl, IAttributeAccessor).SetAttribute("title", "Hold Bill")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;min-width: 100px;height:30px")
            ' Unlike btnUnhold, this button starts unrendered. Server code has to make it visible
            ' before the Hold button appears.
            ctrl.Visible = False
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <img class="""" src=""../img/Hold.png"" style="""" alt=""Hold"" />Hold" & vbCrLf & "                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the Linked Patient footer button. It uses the FootLButton class, like the hold
        ''' buttons, rather than FootButton, and it is visible from the start.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtnlnkdpatient() As Button
            Dim ctrl As Button = New Button()
            btnlnkdpatient = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "btnlnkdpatient"
            ctrl.CssClass = "NewButton FootLButton"
            ctrl.Text = "Linked Patient"
            ctrl.ToolTip = "Linked Patient"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "min-width: 100px;height:30px")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlbtnSearchPatient() As Button
            Dim ctrl As Button = New Button()
            btnSearchPatient = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "btnSearchPatient"
            ctrl.CssClass = "NewButton FootButton"
            ' The caption advertises Alt+R, which matches the AccessKey set just below.
            ctrl.Text = "Search [Alt+R]"
            ctrl.ToolTip = "Search [Alt+R]"
            ctrl.AccessKey = "R"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "min-width: 100px;height:30px")
            Return ctrl
        End Function

        ''' <summary>
        ''' btCancel carries the Delete caption and the L access key. Like btEdit and btDelete, it
        ''' is not rendered until server code makes it visible.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtCancel() As Button
            Dim ctrl As Button = New Button()
            btCancel = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "btCancel"
            ctrl.CssClass = "NewButton FootButton"
            ctrl.Text = "Delete [Alt+L]"
            ctrl.ToolTip = "Delete [Alt+L]"
            ctrl.AccessKey = "L"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "min-width: 100px;height:30px")
            ctrl.Visible = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlbtnPrint() As Button
            Dim ctrl As Button = New Button()
            btnPrint = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "btnPrint"
            ctrl.CssClass = "NewButton FootButton"
            ctrl.Text = "Print [Alt+P]"
            ctrl.ToolTip = "Print [Alt+P]"
            ctrl.AccessKey = "P"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "min-width: 100px;height:30px")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the Save footer button. It has the same class and size as the other footer
        ''' buttons and is visible from the start.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtSave() As Button
            Dim ctrl As Button = New Button()
            btSave = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "btSave"
            ctrl.CssClass = "NewButton FootButton"
            ctrl.Text = "Save [Alt+S]"
            ctrl.ToolTip = "Save [Alt+S]"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "min-width: 100px;height:30px")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the Clear button, whose tooltip says New Bill. Its access key is given as a
        ''' lower-case c.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtNew() As Button
            Dim ctrl As Button = New Button()
            btNew = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "btNew"
            ctrl.CssClass = "NewButton FootButton"
            ctrl.Text = "Clear [Alt+C]"
            ctrl.ToolTip = "New Bill"
            ctrl.AccessKey = "c"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "min-width: 100px;height:30px")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the Close footer button, bound to the O access key and visible from the start.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCloseButton() As Button
            Dim ctrl As Button = New Button()
            CloseButton = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "CloseButton"
            ctrl.CssClass = "NewButton FootButton"
            ctrl.Text = "Close [Alt+O]"
            ctrl.ToolTip = "Close [Alt+O]"
            ctrl.AccessKey = "O"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "min-width: 100px;height:30px")
            Return ctrl
        End Function

        ''' <summary>
        ''' Starts a run of input buttons that are rendered but hidden with display:none. Unlike
        ''' controls with Visible set to False, they stay in the markup under their IDs, so client
        ''' script can still find them and invoke them.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtSearchByPack() As HtmlInputButton
            Dim ctrl As HtmlInputButton = New HtmlInputButton()
            btSearchByPack = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ctrl.ID = "btSearchByPack"
            ' The "Select" value never shows while the inline display:none style is in force.
            ctrl.Value = "Select"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden trigger button with the same shape as btSearchByPack: a type of button, the
        ''' NewButton class and display:none.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtnReleaseLock() As HtmlInputButton
            Dim ctrl As HtmlInputButton = New HtmlInputButton()
            btnReleaseLock = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ctrl.ID = "btnReleaseLock"
            ctrl.Value = "Select"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden trigger button built the same way as the ones above. Only its ID and field
        ''' differ.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtAmount() As HtmlInputButton
            Dim ctrl As HtmlInputButton = New HtmlInputButton()
            btAmount = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ctrl.ID = "btAmount"
            ctrl.Value = "Select"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden trigger button. The value, class and hiding style are the same as its
        ''' neighbours'.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtRecalculate() As HtmlInputButton
            Dim ctrl As HtmlInputButton = New HtmlInputButton()
            btRecalculate = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ctrl.ID = "btRecalculate"
            ctrl.Value = "Select"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden trigger button. Only its ID and field distinguish it from the others in this run.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtGetTax() As HtmlInputButton
            Dim ctrl As HtmlInputButton = New HtmlInputButton()
            btGetTax = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ctrl.ID = "btGetTax"
            ctrl.Value = "Select"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden trigger button, built the same way as btGetTax.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtnScheme() As HtmlInputButton
            Dim ctrl As HtmlInputButton = New HtmlInputButton()
            btnScheme = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ctrl.ID = "btnScheme"
            ctrl.Value = "Select"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden trigger button, built the same way as btSchemeDetails below except for its value
        ''' and class.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtSplitQty() As HtmlInputButton
            Dim ctrl As HtmlInputButton = New HtmlInputButton()
            btSplitQty = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ctrl.ID = "btSplitQty"
            ctrl.Value = "Select"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden trigger button. It is the last of this run to carry the "Select" value and the
        ''' NewButton class.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtValidate() As HtmlInputButton
            Dim ctrl As HtmlInputButton = New HtmlInputButton()
            btValidate = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ctrl.ID = "btValidate"
            ctrl.Value = "Select"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none")
            Return ctrl
        End Function

        ''' <summary>
        ''' A server Button, which renders as a submit button by default. Unlike the hidden input
        ''' buttons, invoking it from script submits the form. It is hidden only by its inline
        ''' style.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtBillSave() As Button
            Dim ctrl As Button = New Button()
            btBillSave = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "btBillSave"
            ctrl.CssClass = "NewButton"
            ' No Text is set, so the button renders with an empty value. The display:none in this
            ' style keeps it out of sight.
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-right: 5px; width: 100px; display: none")
            Return ctrl
        End Function

        ''' <summary>
        ''' Same shape as btBillSave: a server Button with no caption, hidden by its inline style
        ''' and otherwise ready to submit the form.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtCreditlimit() As Button
            Dim ctrl As Button = New Button()
            btCreditlimit = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "btCreditlimit"
            ctrl.CssClass = "NewButton"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-right: 5px; width: 100px; display: none")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden input whose value is posted with the form. Client script and server code can pass
        ''' a flag between requests through hdnDuplicateSaveBool.Value.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnDuplicateSaveBool() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            hdnDuplicateSaveBool = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnDuplicateSaveBool"
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden input button with no value and no class. It exists only as a target for script,
        ''' because display:none keeps it invisible.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtnContinueSave() As HtmlInputButton
            Dim ctrl As HtmlInputButton = New HtmlInputButton()
            btnContinueSave = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ctrl.ID = "btnContinueSave"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none")
            Return ctrl
        End Function

        ''' <summary>
        ''' This builder sets its attributes in a different order from the ones above (ID before
        ''' type). The resulting element has the same set of attributes.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtDeleteBill() As HtmlInputButton
            Dim ctrl As HtmlInputButton = New HtmlInputButton()
            btDeleteBill = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "btDeleteBill"
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ' Its visible value would be the word button, but display:none means it is never
            ' shown.
            ctrl.Value = "button"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden trigger button, built the same way as btDeleteBill except for its ID and field.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtSchemeDetails() As HtmlInputButton
            Dim ctrl As HtmlInputButton = New HtmlInputButton()
            btSchemeDetails = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "btSchemeDetails"
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ctrl.Value = "button"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden trigger button, built the same way as btDeleteBill except for its ID and field.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtCheckInsurance() As HtmlInputButton
            Dim ctrl As HtmlInputButton = New HtmlInputButton()
            btCheckInsurance = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "btCheckInsurance"
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ctrl.Value = "button"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden trigger button, built the same way as btDeleteBill except for its ID and field.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtlinked() As HtmlInputButton
            Dim ctrl As HtmlInputButton = New HtmlInputButton()
            btlinked = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "btlinked"
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ctrl.Value = "button"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Starts a run of hidden input buttons that have no value at all. Each is reachable only
        ''' by its ID.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtClearGrid() As HtmlInputButton
            Dim ctrl As HtmlInputButton = New HtmlInputButton()
            btClearGrid = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ctrl.ID = "btClearGrid"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden input button with no value, reachable only through its ID.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtSchemeApproval() As HtmlInputButton
            Dim ctrl As HtmlInputButton = New HtmlInputButton()
            btSchemeApproval = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ctrl.ID = "btSchemeApproval"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden input button with no value, reachable only through its ID.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtDeleteBillDetl() As HtmlInputButton
            Dim ctrl As HtmlInputButton = New HtmlInputButton()
            btDeleteBillDetl = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ctrl.ID = "btDeleteBillDetl"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden input button with no value, reachable only through its ID.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtGenerateVisit() As HtmlInputButton
            Dim ctrl As HtmlInputButton = New HtmlInputButton()
            btGenerateVisit = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ctrl.ID = "btGenerateVisit"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden input button with no value, reachable only through its ID.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtnHoldSave() As HtmlInputButton
            Dim ctrl As HtmlInputButton = New HtmlInputButton()
            btnHoldSave = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ctrl.ID = "btnHoldSave"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden input button with no value, reachable only through its ID.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtnHoldDetails() As HtmlInputButton
            Dim ctrl As HtmlInputButton = New HtmlInputButton()
            btnHoldDetails = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ctrl.ID = "btnHoldDetails"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden trigger button. It returns to the value-of-button pattern used by btDeleteBill.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtnChangeScheme() As HtmlInputButton
            Dim ctrl As HtmlInputButton = New HtmlInputButton()
            btnChangeScheme = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "btnChangeScheme"
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ctrl.Value = "button"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds a paragraph element that starts out holding only whitespace. Any duplicate-save
        ''' message shown in it has to be written into it later, either by server code through
        ''' DuplicateMsgContianer or by client script.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDuplicateMsgContianer() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("p")
            DuplicateMsgContianer = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "DuplicateMsgContianer"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the remarks box. MultiLine mode makes it render as a textarea rather than a
        ''' single-line input.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtProcremark() As TextBox
            Dim ctrl As TextBox = New TextBox()
            txtProcremark = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "txtProcremark"
            ctrl.TextMode = TextBoxMode.MultiLine
            ' Rows asks for 50 lines, but the CSS height of 150px in the style below sets the
            ' box's displayed height.
            ctrl.Rows = 50
            ' Mandatory is only a CSS class here. Nothing in this builder enforces that the box is
            ' filled.
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "input_allocate4 Mandatory")
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "height: 150px; text-align: left; width: 335px")
            CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
            ' MaxLength caps the remark at 1000 characters.
            ctrl.MaxLength = 1000
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden input button whose value is Apply. It is hidden by its inline style, so it can
        ''' only be reached through its ID.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlapplyBTN() As HtmlInputButton
            Dim ctrl As HtmlInputButton = New HtmlInputButton()
            applyBTN = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ctrl.ID = "applyBTN"
            ctrl.Value = "Apply"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display:none")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds a label element with the fixed caption "Employee Dependant Details" as its only
        ''' child. The title attribute is present but empty.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControllblEDTitle() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
            lblEDTitle = ctrl
            ctrl.ID = "lblEDTitle"
            CType(ctrl, IAttributeAccessor).SetAttribute("title", "")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("Employee Dependant Details"))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the title bar div. Its children render in the order they are added here: leading
        ''' whitespace, then the label, then trailing whitespace.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControldivEDTitle() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            divEDTitle = ctrl
            ctrl.ID = "divEDTitle"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "TitleDisplay")
            Dim titleLabel As HtmlGenericControl
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab & vbTab & "                    "))
            ' The label builder also assigns lblEDTitle, so that field and the child added on the
            ' next line are the same instance.
            titleLabel = __BuildControllblEDTitle()
            parser.AddParsedSubObject(titleLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab & "                    "))
            Return ctrl
        End Function
    End Class
End Namespace
