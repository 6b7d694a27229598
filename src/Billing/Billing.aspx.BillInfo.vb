Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class billing_billing_aspx
    Inherits Global.BL_Billing

    ''' <summary>
    ''' Builds the server-side controls of the billing page's bill-info area. Each private builder
    ''' creates one control, stores it in the page field that shares its ID, binds it to this page
    ''' through TemplateControl, copies its markup attributes onto it, and returns it so the caller
    ''' can place it in the control tree. Most of the controls are hidden inputs that carry values
    ''' between the browser and postbacks, such as patient, visit and bill numbers, flags and
    ''' amounts. The rest are the patient ID text box, the search and registration icons, the bill
    ''' number, date and token labels, two status labels, and the action buttons. The builders share
    ''' no state beyond these page fields, and none calls another, so their order among themselves
    ''' does not matter.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhdptno() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ' The field is pointed at the new instance before any property is set. Server code that
        ' later reads the field therefore works on the same object the caller adds to the tree,
        ' with every attribute below already applied.
        hdptno = ctrl
        ' Setting TemplateControl lets the control resolve app-relative paths against this page.
        ' The "~/" image source in the registration icon builder depends on this.
        ctrl.TemplateControl = Me
        ' HtmlInputHidden already renders as type hidden. The raw attribute only repeats what the
        ' markup declared and leaves the rendered tag unchanged.
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdptno"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the only visible free-text entry field in this group. Its ID and Name carry the same
    ''' text, so the server ID and the markup name agree.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControltxtPatientID() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtPatientID = ctrl
        ctrl.TemplateControl = Me
        ctrl.Name = "txtPatientID"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtPatientID"
        ' Fixed pixel sizing is written as a raw style string. Changing the size means editing
        ' this literal, because no Width or Height property is used.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:115px; height: 16px;")
        ' An empty value still emits the attribute, and HTML treats the mere presence of autofocus
        ' as true. autocomplete="off" stops the browser from offering earlier patient IDs typed
        ' into this box.
        CType(ctrl, IAttributeAccessor).SetAttribute("autofocus", "")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhidPatientID() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidPatientID = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidPatientID"
        Return ctrl
    End Function

    ''' <summary>
    ''' This button renders into the page but is kept out of view with display:none. No visible
    ''' element a user could click is tied to it here, so any use of it has to come from elsewhere
    ''' on the page.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlbtSearch() As HtmlInputButton
        Dim ctrl As HtmlInputButton = New HtmlInputButton()
        btSearch = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btSearch"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlsrchregbtn() As HtmlImage
        Dim ctrl As HtmlImage = New HtmlImage()
        srchregbtn = ctrl
        ctrl.TemplateControl = Me
        ctrl.Alt = ""
        ' The "../img" path is left untouched by the server and resolved by the browser relative
        ' to the page URL. If the page moves to a different folder depth, this icon breaks while
        ' the "~/" icon below keeps working.
        ctrl.Src = "../img/search.png"
        ctrl.ID = "srchregbtn"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton clsDiagnostic")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle; width: 14px; height: 14px; ")
        ' The tooltip only names the F6 shortcut. Nothing in this builder binds that key.
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Patient Searching(Press F6)")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlpateditbtn() As HtmlImage
        Dim ctrl As HtmlImage = New HtmlImage()
        pateditbtn = ctrl
        ctrl.TemplateControl = Me
        ctrl.Alt = ""
        ' The "~/" prefix is resolved on the server against the application root, which is why
        ' TemplateControl must be set first. For example, in an app rooted at /app it becomes
        ' /app/img/patient.png.
        ctrl.Src = "~/img/patient.png"
        ctrl.ID = "pateditbtn"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton clsDiagnostic")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle; width: 14px; height: 14px; ")
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "New Registration(press F8)")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControllblBillNo() As HtmlGenericControl
        ' HtmlGenericControl with the tag name "label" renders a <label> element. Server code can
        ' then fill it through InnerText or InnerHtml.
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        lblBillNo = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "lblBillNo"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "HighlightValue")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "text-align: right;")
        Dim parser As IParserAccessor = ctrl
        ' The only child added is the whitespace literal from the markup, so the label renders
        ' blank until code replaces its content. Setting InnerText or InnerHtml clears this
        ' literal child.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhdbmcslno() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdbmcslno = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdbmcslno"
        ' The start value is empty. On a postback, the hidden input's posted value replaces this
        ' during data loading, so server code reads whatever the browser last sent.
        ctrl.Value = ""
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhdfrom() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdfrom = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdfrom"
        ctrl.Value = ""
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhdvisitslno() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdvisitslno = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdvisitslno"
        ctrl.Value = ""
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhdnopcslno() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnopcslno = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnopcslno"
        ctrl.Value = ""
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhdnopno() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnopno = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnopno"
        ctrl.Value = ""
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhdnconsoleedit() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnconsoleedit = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnconsoleedit"
        ctrl.Value = ""
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhdnupdated() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnupdated = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnupdated"
        ' Unlike its neighbours, this flag starts at "0" rather than empty. Any code that parses
        ' it as a number sees 0 on the first render instead of failing on an empty string.
        ctrl.Value = "0"
        Return ctrl
    End Function

    ''' <summary>
    ''' No start value is set here. The input renders without a value until server code or the
    ''' browser assigns one.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhdnarcancel() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnarcancel = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnarcancel"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhdnDonor() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnDonor = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnDonor"
        ctrl.Value = ""
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControllblBillDate() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        lblBillDate = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "lblBillDate"
        ' This label uses the HValue class, while the bill number label uses HighlightValue. Only
        ' the bill number also gets right-aligned text.
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "HValue")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControllblLabToken() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        lblLabToken = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "lblLabToken"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsLabToken")
        ' With Visible set to False, no HTML at all is emitted for this label. Client script
        ' cannot reveal it; only a server-side change to Visible before rendering brings it into
        ' the page.
        ctrl.Visible = False
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Token Number")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhfindex() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfindex = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfindex"
        ' A width style has no visible effect on a hidden input. It is carried over from the
        ' markup as written.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:10px")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhidCtrl() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidCtrl = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidCtrl"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:10px")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhidStopSave() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidStopSave = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidStopSave"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:10px")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhidFromSave() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidFromSave = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidFromSave"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:10px")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhidFrom() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidFrom = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidFrom"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:10px")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhfCounter() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfCounter = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfCounter"
        ' This input gets a wider width style than the other hidden inputs, but it stays invisible
        ' like them.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:100px")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhdnScrolltop() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnScrolltop = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnScrolltop"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:10px")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControllblMLC() As Label
        Dim ctrl As Label = New Label()
        lblMLC = ctrl
        ctrl.TemplateControl = Me
        ' The theme skin is applied before any explicit property below. The ID, text, colours and
        ' visibility set afterwards therefore override whatever the skin supplies.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "lblMLC"
        ctrl.Text = "MLC"
        ' FromArgb(153, 51, 102) is the RGB colour #993366, rendered as the label's background.
        ' White text is set over it.
        ctrl.BackColor = System.Drawing.Color.FromArgb(153, 51, 102)
        ctrl.ForeColor = System.Drawing.Color.White
        ' The label starts hidden with its text already set to "MLC". Showing it takes only a
        ' server-side Visible change.
        ctrl.Visible = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControllblCancel() As Label
        Dim ctrl As Label = New Label()
        lblCancel = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "lblCancel"
        ' The text starts empty and the label is hidden, so nothing appears until server code
        ' supplies both text and visibility.
        ctrl.Text = ""
        Dim fontInfo As FontInfo = ctrl.Font
        ' An 18-pixel Unit is wrapped in a FontUnit and assigned through the control's Font. This
        ' renders as an 18px font size, separate from the raw style string set next.
        Dim sizeUnit As Unit = New Unit(18.0R, UnitType.Pixel)
        Dim fontSize As FontUnit = New FontUnit(sizeUnit)
        fontInfo.Size = fontSize
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "color:Red;background-color:White;padding:2px;")
        ctrl.Visible = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlbtnIPPackage() As HtmlGenericControl
        ' A div styled with the NewButton class serves as a clickable element. Because it is not a
        ' button element, it has no form-submit behaviour of its own.
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        btnIPPackage = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "btnIPPackage"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: right; font-weight: normal; margin-right: 10px; color: black; line-height: 12px;")
        ' The div starts hidden on the server side, so its HTML is omitted entirely until code
        ' sets Visible to True.
        ctrl.Visible = False
        Dim parser As IParserAccessor = ctrl
        ' The literal keeps the markup's line breaks and indentation. Browsers collapse that
        ' whitespace, so the label displays as "IP Package".
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    IP Package" & vbCrLf & "                                "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlbtnAdvance() As HtmlButton
        ' HtmlButton renders a <button> element, whose HTML default type is submit. The explicit
        ' type="button" below keeps a click from posting the form.
        Dim ctrl As HtmlButton = New HtmlButton()
        btnAdvance = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButtonConsoleS")
        ctrl.ID = "btnAdvance"
        ' Without this attribute, pressing Advance would submit the page instead of leaving the
        ' action to script.
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Advance")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer; width: 100px")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        Advance" & vbCrLf & "                                    "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlbtnAdvanceSplit() As HtmlInputButton
        ' A companion input button hidden with display:none. Like btSearch, it is present in the
        ' DOM but has no visible element tied to it here.
        Dim ctrl As HtmlInputButton = New HtmlInputButton()
        btnAdvanceSplit = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btnAdvanceSplit"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display:none")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlbtnDiscount() As HtmlButton
        Dim ctrl As HtmlButton = New HtmlButton()
        btnDiscount = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButtonConsoleS")
        ctrl.ID = "btnDiscount"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Apply Discount")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer; width: 100px")
        Dim parser As IParserAccessor = ctrl
        ' The button caption comes only from this literal child. Changing the displayed text means
        ' editing the literal, not the title attribute, which only sets the tooltip.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        Apply Discount" & vbCrLf & "                                    "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlbtnCommonProcedure() As HtmlButton
        Dim ctrl As HtmlButton = New HtmlButton()
        btnCommonProcedure = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButtonConsoleS")
        ctrl.ID = "btnCommonProcedure"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Template")
        ' This style string ends with a semicolon while the other two console buttons' do not. The
        ' rendered width is the same 100px for all three.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer; width: 100px;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        Template" & vbCrLf & "                                    "))
        Return ctrl
    End Function

    ''' <summary>
    ''' This hidden input and those after it get no start value. They render without a value until
    ''' server code or a posted form value sets one.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhdnMode() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnMode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnMode"
        Return ctrl
    End Function

    ''' <summary>
    ''' The ID begins with a capital H, unlike its neighbours. Code that looks it up by string, on
    ''' the server or in script, must match that case exactly.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlHidPrevReqNo() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        HidPrevReqNo = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "HidPrevReqNo"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhdnErx() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnErx = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnErx"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhdnInpatNo() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnInpatNo = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnInpatNo"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhfoucode() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfoucode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfoucode"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhfmhcode() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfmhcode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfmhcode"
        Return ctrl
    End Function

    ''' <summary>
    ''' This amount and the ones below are held as plain strings in hidden inputs. Any arithmetic
    ''' must parse them first, and an input never given a value yields no number to parse.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhidnetamt() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidnetamt = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidnetamt"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhiddiscamt() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hiddiscamt = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hiddiscamt"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhiddeduct() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hiddeduct = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hiddeduct"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhidcopayamt() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidcopayamt = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidcopayamt"
        Return ctrl
    End Function

    ''' <summary>
    ''' hidadvance and hidOrgAdvance are built separately. Each keeps its own value in the form, so
    ''' writing one never changes the other.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhidadvance() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidadvance = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidadvance"
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the last builder in this group. Adding a control here means creating it, assigning
    ''' the matching page field first, setting TemplateControl and the ID, and returning it for the
    ''' caller to place.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhidOrgAdvance() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidOrgAdvance = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidOrgAdvance"
        Return ctrl
    End Function
End Class
End Namespace
