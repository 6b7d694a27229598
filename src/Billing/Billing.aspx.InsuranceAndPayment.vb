Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class billing_billing_aspx
    Inherits Global.BL_Billing

    ''' <summary>
    ''' Builds the insurance selection block and a set of hidden inputs for the billing page.
    ''' divInsuranceOpen is hidden by inline style and holds one button, a fixed-height scrolling
    ''' box around the rptinsurancelist repeater, and five hidden buttons, each with its own builder
    ''' and field. The repeater takes its header, item and footer from template builder subs, and
    ''' the footer only closes a table. Every hidden-input builder here creates an HtmlInputHidden,
    ''' assigns its field, and sets TemplateControl, type and ID without setting Value, so each
    ''' input starts empty and carries a string across postbacks.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control411(ByVal __ctrl As Control)
        ' Footer template body. It emits only the closing </table> tag, so the header template
        ' that opens the table must stay paired with it; changing one without the other leaves the
        ' repeater's HTML unbalanced.
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </table>" & vbCrLf & "                                "))
    End Sub

    ''' <summary>
    ''' Builds rptinsurancelist. When it is data-bound, the Repeater instantiates HeaderTemplate
    ''' once, ItemTemplate once per data item and FooterTemplate once, so an empty data source still
    ''' renders the header and footer with no rows between them.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlrptinsurancelist() As Repeater
        Dim ctrl As Repeater = New Repeater()
        rptinsurancelist = ctrl
        ' The templates are only stored here; their builder subs run later, during data binding,
        ' once for each template instance.
        ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control397))
        ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control398))
        ctrl.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control411))
        ctrl.ID = "rptinsurancelist"
        Return ctrl
    End Function

    ''' <summary>
    ''' First of the five hidden buttons in divInsuranceOpen. Type button keeps it from submitting
    ''' the form, and display:none keeps it out of view.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnInsuranceSelector() As HtmlInputButton
        Dim ctrl As HtmlInputButton = New HtmlInputButton()
        btnInsuranceSelector = ctrl
        ctrl.ID = "btnInsuranceSelector"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ' The caption is the literal text "button", which is never seen because of the display
        ' style set next.
        ctrl.Value = "button"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    ''' <summary>
    ''' Same hidden-button pattern as btnInsuranceSelector, with the ID btbindinsurancegrid.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtbindinsurancegrid() As HtmlInputButton
        Dim ctrl As HtmlInputButton = New HtmlInputButton()
        btbindinsurancegrid = ctrl
        ctrl.ID = "btbindinsurancegrid"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.Value = "button"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    ''' <summary>
    ''' Same hidden-button pattern, with the ID btnInsSelect.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnInsSelect() As HtmlInputButton
        Dim ctrl As HtmlInputButton = New HtmlInputButton()
        btnInsSelect = ctrl
        ctrl.ID = "btnInsSelect"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.Value = "button"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    ''' <summary>
    ''' Same hidden-button pattern, with the ID btEmiratesID.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtEmiratesID() As HtmlInputButton
        Dim ctrl As HtmlInputButton = New HtmlInputButton()
        btEmiratesID = ctrl
        ctrl.ID = "btEmiratesID"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.Value = "button"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    ''' <summary>
    ''' Same hidden-button pattern, with the ID btLoadPatient; it is the last child added to
    ''' divInsuranceOpen.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtLoadPatient() As HtmlInputButton
        Dim ctrl As HtmlInputButton = New HtmlInputButton()
        btLoadPatient = ctrl
        ctrl.ID = "btLoadPatient"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.Value = "button"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    ''' <summary>
    ''' Assembles the insurance block in render order: btnInsurence, the scrolling repeater box,
    ''' then the five hidden buttons.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControldivInsuranceOpen() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        divInsuranceOpen = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "divInsuranceOpen"
        ' display:none hides the whole block, including the repeater, until its style is changed
        ' on the client.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none")
        Dim insurenceButton As HtmlInputButton
        Dim insuranceList As Repeater
        Dim selectorButton, bindGridButton, insSelectButton, emiratesIdButton, loadPatientButton As HtmlInputButton
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        ' btnInsurence comes from its own builder and renders before the list.
        insurenceButton = __BuildControlbtnInsurence()
        parser.AddParsedSubObject(insurenceButton)
        ' The wrapper fixes the box at 125px high with vertical scrolling, so a long insurance
        ' list scrolls inside it instead of making the page taller.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div style=""max-height: 125px; min-height: 125px; overflow-y: auto;"">" & vbCrLf & "                            "))
        insuranceList = __BuildControlrptinsurancelist()
        parser.AddParsedSubObject(insuranceList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                        "))
        ' The hidden buttons come after the wrapper's closing div, so they sit outside the
        ' scrolling area.
        selectorButton = __BuildControlbtnInsuranceSelector()
        parser.AddParsedSubObject(selectorButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        bindGridButton = __BuildControlbtbindinsurancegrid()
        parser.AddParsedSubObject(bindGridButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        insSelectButton = __BuildControlbtnInsSelect()
        parser.AddParsedSubObject(insSelectButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        emiratesIdButton = __BuildControlbtEmiratesID()
        parser.AddParsedSubObject(emiratesIdButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        loadPatientButton = __BuildControlbtLoadPatient()
        parser.AddParsedSubObject(loadPatientButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Return ctrl
    End Function

    ''' <summary>
    ''' With no Value set, HtmlInputHidden.Value reads as an empty string on a fresh page. On
    ''' postback the posted text replaces it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnChanged() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnChanged = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnChanged"
        Return ctrl
    End Function

    ''' <summary>
    ''' hdnNetAmount holds its value as text. Server code that treats it as a number has to parse it
    ''' and handle the empty string that a fresh page posts.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnNetAmount() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnNetAmount = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnNetAmount"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfuserCode() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfuserCode = ctrl
        ' Setting TemplateControl to Me makes this page the owning template of the input, as with
        ' the other hidden inputs in this file.
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfuserCode"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidinsslno() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidinsslno = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidinsslno"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidrefund() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidrefund = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidrefund"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidrateedit() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidrateedit = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidrateedit"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidacceptCategory() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidacceptCategory = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidacceptCategory"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidacceptAthority() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidacceptAthority = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidacceptAthority"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidaliasbased() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidaliasbased = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidaliasbased"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidcatselectstatatus() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidcatselectstatatus = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidcatselectstatatus"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidnameedit() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidnameedit = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidnameedit"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfprevbmcslno() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfprevbmcslno = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfprevbmcslno"
        Return ctrl
    End Function

    ''' <summary>
    ''' hfcopay, hfdeductperc and hfcopabased are built one after another with identical settings;
    ''' only the field and the ID tell them apart.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhfcopay() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfcopay = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfcopay"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfdeductperc() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfdeductperc = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfdeductperc"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfcopabased() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfcopabased = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfcopabased"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfschemeitemonly() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfschemeitemonly = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfschemeitemonly"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfschemename() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfschemename = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfschemename"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfoutletwiseitem() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfoutletwiseitem = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfoutletwiseitem"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfisconsolidated() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfisconsolidated = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfisconsolidated"
        Return ctrl
    End Function

    ''' <summary>
    ''' hfRoundFigure and hfBalanceRounded are separate inputs, so each posts its own value and
    ''' neither is computed from the other here.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhfRoundFigure() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfRoundFigure = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfRoundFigure"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfBalanceRounded() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfBalanceRounded = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfBalanceRounded"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfifsepbill() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfifsepbill = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfifsepbill"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhffinalptpayable() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hffinalptpayable = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hffinalptpayable"
        Return ctrl
    End Function

    ''' <summary>
    ''' The hfbmn and hfbmc inputs below follow the same pattern. Each one's ID equals its field
    ''' name, and that ID is the name other code uses to find it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhfbmncredit() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfbmncredit = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfbmncredit"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfbmncash() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfbmncash = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfbmncash"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfbmncolcash() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfbmncolcash = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfbmncolcash"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfbmncheque() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfbmncheque = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfbmncheque"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfbmncard() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfbmncard = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfbmncard"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfbmnchequeno() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfbmnchequeno = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfbmnchequeno"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfbmdcexpiry() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfbmdcexpiry = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfbmdcexpiry"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfbmccardno() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfbmccardno = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfbmccardno"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfbmccardname() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfbmccardname = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfbmccardname"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfbmncollectedcash() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfbmncollectedcash = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfbmncollectedcash"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfbalancecashreturn() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfbalancecashreturn = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfbalancecashreturn"
        Return ctrl
    End Function

    ''' <summary>
    ''' hfccauthcode and hfbmccardappcode are distinct inputs with distinct IDs, although both start
    ''' empty.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhfccauthcode() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfccauthcode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfccauthcode"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfbmccardappcode() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfbmccardappcode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfbmccardappcode"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfaccountno() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfaccountno = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfaccountno"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfbank() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfbank = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfbank"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfcardexpiry() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfcardexpiry = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfcardexpiry"
        Return ctrl
    End Function

    ''' <summary>
    ''' hfPendingSelection is built like the rest. Its value is whatever text is posted with the
    ''' form, and it is empty until something sets it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhfPendingSelection() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hfPendingSelection = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfPendingSelection"
        Return ctrl
    End Function

End Class
End Namespace
