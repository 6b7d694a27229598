' Builds the controls of the Billing.aspx page as a partial class over the BL_Billing base. The
' constructor fills shared fields once, and later instances reuse them. Each private builder
' creates one control, stores it in the page field of the same name, sets its ID and markup
' attributes, and returns it. Most builders produce hidden inputs whose values go out with the
' page and come back on each postback, so values such as hidMode or hidLock are seen by both
' client script and server code. A ScriptManager and an UpdateProgress show a wait message during
' asynchronous postbacks, and the ddlBill dropdown posts back as soon as its selection changes.
#Region " Imports "

Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Security.Cryptography
Imports System.web
Imports System.Web.HttpServerUtility
Imports System.web.UI.Page
Imports CylazaFx40.Mediware.CAS.Core
Imports CylazaFx40.Mediware.CAS.Domain

#End Region

Namespace ASP


Partial Public Class billing_billing_aspx
    Inherits Global.BL_Billing
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Shared by every instance of this page type. It is set to True only after the first
    ''' constructor has loaded the string resource and the dependency list, and later constructors
    ''' then skip that block.
    ''' </summary>
    Private Shared __initialized As Boolean

    ''' <summary>
    ''' Holds the string resource read by the first instance. It is shared because the same content
    ''' serves every request for this page.
    ''' </summary>
    Private Shared __stringResource As Object

    ''' <summary>
    ''' Holds the wrapped form of the two virtual paths built in the constructor. Like the other
    ''' shared fields, it is computed once and reused.
    ''' </summary>
    Private Shared __fileDependencies As Object

    ''' <summary>
    ''' Sets the page's own virtual path on every instance, then does the one-time shared setup
    ''' guarded by __initialized.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' Set per instance because AppRelativeVirtualPath is an instance property. Path resolution
        ' for this page, such as ~ paths, depends on it.
        Me.AppRelativeVirtualPath = "~/Billing/Billing.aspx"
        ' Only the first construction does the resource read and dependency wrapping; each later
        ' request skips straight to the end.
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' A VB array declared with (1) has an upper bound of 1, which gives two slots: index 0
            ' for the .aspx and index 1 for the .vb file. Adding a third file means raising the
            ' bound to 2.
            Dim dependencies(1) As String
            dependencies(0) = "~/Billing/Billing.aspx"
            dependencies(1) = "~/Billing/Billing.aspx.vb"
            ' Wraps both paths into the form the page infrastructure keeps as this page's file
            ' dependencies.
            __fileDependencies = GetWrappedFileDependencies(dependencies)
            ' Set last, so if ReadStringResource or GetWrappedFileDependencies throws, the flag
            ' stays False and the next instance tries the setup again.
            __initialized = True
        End If
    End Sub

    ''' <summary>
    ''' Returning False turns off automatic binding of handlers by method name, such as Page_Load.
    ''' Only handlers attached with Handles or AddHandler will run for this page.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Builds the small close-button box pinned to the top-right corner of its container.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDivRightCloseButton() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' The control is stored in the field before its properties are set, so the field and the
        ' returned value are the same object.
        DivRightCloseButton = ctrl
        ctrl.ID = "DivRightCloseButton"
        ' The style string goes through IAttributeAccessor and is written out as-is. The absolute
        ' position (2px above and 3px in from the right edge) and the fixed 15 by 20 box come only
        ' from this string.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; top: -2px; right: 3px; width: 15px; height: 20px; border-bottom-color: white; border-bottom-width: 1px; background-color: rgb(211, 71, 27);")
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        ' The close image is plain literal markup with the client id btnDialogClose, not a server
        ' control. Server code cannot reach it directly; only client script, or server code
        ' working through the enclosing div, can.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        <img src=""../Img/whiteclose.png"" id=""btnDialogClose"" style=""margin-left: -3px;"" title=""Close"">" & vbCrLf & "    "))
        Return ctrl
    End Function

    ''' <summary>
    ''' The ScriptManager must be on the page for the UpdateProgress built below to work, because
    ''' UpdateProgress looks for it when the page renders and fails if none is found.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlScriptManager1() As System.Web.UI.ScriptManager
        Dim ctrl As System.Web.UI.ScriptManager = New System.Web.UI.ScriptManager()
        ScriptManager1 = ctrl
        ctrl.ID = "ScriptManager1"
        Return ctrl
    End Function

    ''' <summary>
    ''' Called each time the progress template is instantiated, with the container passed in as
    ''' __ctrl. It adds one literal holding the wait message, styled with the divLoadStatus class
    ''' and pushed 40px down from the top.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control2(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                <div class=""divLoadStatus"" style=""top: 40px"">" & vbCrLf & "                    Working...Please Wait..." & vbCrLf & "                </div>" & vbCrLf & "            "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlupdateProgress2() As System.Web.UI.UpdateProgress
        Dim ctrl As System.Web.UI.UpdateProgress = New System.Web.UI.UpdateProgress()
        updateProgress2 = ctrl
        ' CompiledTemplateBuilder wraps the delegate, so the wait-message content is not built
        ' here. It is built only when the UpdateProgress instantiates its template.
        ctrl.ProgressTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control2))
        ctrl.ID = "updateProgress2"
        Return ctrl
    End Function

    ''' <summary>
    ''' First of many hidden-input builders that share one pattern: create the input, store it in
    ''' the field, tie it to this page, mark it as type hidden, and give it an ID. The posted value
    ''' is restored into Value on postback.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidOpnKey() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidOpnKey = ctrl
        ' Setting TemplateControl to this page ties the control to the page for relative path and
        ' resource resolution, as for any control declared in the page's markup.
        ctrl.TemplateControl = Me
        ' The type attribute is written explicitly through IAttributeAccessor, so the rendered tag
        ' carries type="hidden" exactly as in the markup.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidOpnKey"
        Return ctrl
    End Function

    ''' <summary>
    ''' Same pattern as hidOpnKey. No Value is preset, so on a first request the field holds only
    ''' what server code puts into it before rendering.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidDecimal() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidDecimal = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidDecimal"
        Return ctrl
    End Function

    ''' <summary>
    ''' The control is assigned to hidpkcode before any property is set, so code that reads the
    ''' field later gets this fully built instance.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidpkcode() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidpkcode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidpkcode"
        Return ctrl
    End Function

    ''' <summary>
    ''' hidMode uses the same hidden-input pattern. Whatever client script writes into it before a
    ''' postback is what the server sees in hidMode.Value on that request.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidMode() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidMode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidMode"
        Return ctrl
    End Function

    ''' <summary>
    ''' Same pattern for hideditrights. Its value is kept in the rendered page between requests, not
    ''' in server state.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhideditrights() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hideditrights = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hideditrights"
        Return ctrl
    End Function

    ''' <summary>
    ''' hiddelright is built exactly like hideditrights and differs only in its field and ID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhiddelright() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hiddelright = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hiddelright"
        Return ctrl
    End Function

    ''' <summary>
    ''' Same pattern for hidrateeditrights. Each hidden input needs its own field, because the
    ''' builder writes to the field named after the control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidrateeditrights() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidrateeditrights = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidrateeditrights"
        Return ctrl
    End Function

    ''' <summary>
    ''' hfDiscountEditable follows the hidden-input pattern even though its prefix differs from the
    ''' hid names around it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfDiscountEditable() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hfDiscountEditable = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfDiscountEditable"
        Return ctrl
    End Function

    ''' <summary>
    ''' Same pattern for hidBmnSlno.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidBmnSlno() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidBmnSlno = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidBmnSlno"
        Return ctrl
    End Function

    ''' <summary>
    ''' Here the ID is set before the type attribute. The order has no effect, because both are
    ''' simple assignments made before the control is rendered.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidPayroll() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidPayroll = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "hidPayroll"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        Return ctrl
    End Function

    ''' <summary>
    ''' hidStaffCust uses the same ID-first ordering as hidPayroll.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidStaffCust() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidStaffCust = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "hidStaffCust"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        Return ctrl
    End Function

    ''' <summary>
    ''' hidStaffCucode is built like hidStaffCust, with its own field and ID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidStaffCucode() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidStaffCucode = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "hidStaffCucode"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidTaxOnNet() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidTaxOnNet = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "hidTaxOnNet"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' Value is assigned in the builder, so it applies on a first request. On a postback the
        ' submitted form value replaces it.
        ctrl.Value = ""
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidMhcGst() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidMhcGst = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "hidMhcGst"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' Like hidTaxOnNet, this field gets an explicit initial Value, which a posted value
        ' overrides.
        ctrl.Value = ""
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidTaxReqd() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidTaxReqd = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "hidTaxReqd"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' Preset to Y, unlike most hidden fields here, so a first request renders with Y. After a
        ' postback, whatever the client submitted is restored in its place.
        ctrl.Value = "Y"
        Return ctrl
    End Function

    ''' <summary>
    ''' Same pattern for hidTaxchange, with no preset value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidTaxchange() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidTaxchange = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidTaxchange"
        Return ctrl
    End Function

    ''' <summary>
    ''' hdnRadAccepted uses the hdn prefix but is built the same way as the hid fields.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnRadAccepted() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hdnRadAccepted = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnRadAccepted"
        Return ctrl
    End Function

    ''' <summary>
    ''' Same pattern for hidDuplication.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidDuplication() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidDuplication = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidDuplication"
        Return ctrl
    End Function

    ''' <summary>
    ''' Same pattern for hidLock. Its value lives only in the page's form, so it lasts only as long
    ''' as the client keeps posting it back.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidLock() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidLock = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidLock"
        Return ctrl
    End Function

    ''' <summary>
    ''' Same pattern for hidInhouse.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidInhouse() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidInhouse = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidInhouse"
        Return ctrl
    End Function

    ''' <summary>
    ''' hidCustBalance carries its value as text. Server code that treats it as a number must
    ''' convert Value itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidCustBalance() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidCustBalance = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidCustBalance"
        Return ctrl
    End Function

    ''' <summary>
    ''' Built like hidCustBalance, and it also holds its value as a string.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidPtBalance() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidPtBalance = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidPtBalance"
        Return ctrl
    End Function

    ''' <summary>
    ''' Same pattern for hidPrevCredit, with no preset value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidPrevCredit() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidPrevCredit = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidPrevCredit"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnDiscRound() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hdnDiscRound = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnDiscRound"
        ' Preset to the string 01. Because Value is a string, the leading zero is kept exactly as
        ' written.
        ctrl.Value = "01"
        Return ctrl
    End Function

    ''' <summary>
    ''' Same pattern for hdnDeleteHoldBills.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnDeleteHoldBills() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hdnDeleteHoldBills = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnDeleteHoldBills"
        Return ctrl
    End Function

    ''' <summary>
    ''' Same pattern for hdncancelRights.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdncancelRights() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hdncancelRights = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdncancelRights"
        Return ctrl
    End Function

    ''' <summary>
    ''' Same pattern for hdnDigitalPrint.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnDigitalPrint() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hdnDigitalPrint = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnDigitalPrint"
        Return ctrl
    End Function

    ''' <summary>
    ''' hfActiveUniqueNo and the two hf fields after it share the same hidden-input pattern.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfActiveUniqueNo() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hfActiveUniqueNo = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfActiveUniqueNo"
        Return ctrl
    End Function

    ''' <summary>
    ''' Same pattern for hfInNo.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfInNo() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hfInNo = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfInNo"
        Return ctrl
    End Function

    ''' <summary>
    ''' Same pattern for hfActiveCustomer.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfActiveCustomer() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hfActiveCustomer = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfActiveCustomer"
        Return ctrl
    End Function

    ''' <summary>
    ''' Same pattern for hdnDiagnosticCenter.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnDiagnosticCenter() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hdnDiagnosticCenter = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnDiagnosticCenter"
        Return ctrl
    End Function

    ''' <summary>
    ''' hdnLabToken and hdnCounterwiseLabToken are separate fields with separate IDs, so each posts
    ''' its own value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnLabToken() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hdnLabToken = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnLabToken"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnCounterwiseLabToken() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hdnCounterwiseLabToken = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnCounterwiseLabToken"
        Return ctrl
    End Function

    ''' <summary>
    ''' Same pattern for hdnEnableScheme.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnEnableScheme() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hdnEnableScheme = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnEnableScheme"
        Return ctrl
    End Function

    ''' <summary>
    ''' Same pattern for hdnBillnoPrefix.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnBillnoPrefix() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hdnBillnoPrefix = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnBillnoPrefix"
        Return ctrl
    End Function

    ''' <summary>
    ''' Same pattern for hidPaymentBasedOn.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidPaymentBasedOn() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidPaymentBasedOn = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidPaymentBasedOn"
        Return ctrl
    End Function

    ''' <summary>
    ''' Same pattern for hdnDeleteRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnDeleteRequest() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hdnDeleteRequest = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnDeleteRequest"
        Return ctrl
    End Function

    ''' <summary>
    ''' Same pattern for hidSepvisitconfirmation, the last hidden field before the title.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidSepvisitconfirmation() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidSepvisitconfirmation = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidSepvisitconfirmation"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the heading box with the literal text Lab and General Billing. An 18px line height
    ''' inside a 20px box keeps the single line of text within the box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTitle() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Title = ctrl
        ctrl.TemplateControl = Me
        ' The class and style attributes are set separately. TitleDisplay supplies the shared
        ' look, and the inline style fixes the height and the full width.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "TitleDisplay")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 20px; line-height: 18px; width: 100%;")
        ctrl.ID = "Title"
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            Lab and General Billing" & vbCrLf & "                        "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the bill selector dropdown, which posts the page back as soon as its selection
    ''' changes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlddlBill() As System.Web.UI.WebControls.DropDownList
        Dim ctrl As System.Web.UI.WebControls.DropDownList = New System.Web.UI.WebControls.DropDownList()
        ddlBill = ctrl
        ctrl.TemplateControl = Me
        ' The page's style sheet skin is applied before the other properties are set, so the
        ' values set below take priority over any skin values.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlBill"
        ' AutoPostBack makes the dropdown render postback script in its onchange handler.
        ctrl.AutoPostBack = True
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("name", "ddlBill")
        ' This custom onchange script is combined with the postback script, and
        ' DisableCustomer(this.name) runs before the page posts back.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onchange", "DisableCustomer(this.name)")
        ' A size of 1 keeps the select rendered as a single-line dropdown rather than a list box.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("size", "1")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 12%")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds a label that starts with the text OP as a literal child. If server code sets
    ''' InnerText or InnerHtml, that replaces the literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControllblBillMode() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        lblBillMode = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "lblBillMode"
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            OP"))
        Return ctrl
    End Function

    ''' <summary>
    ''' hdnipop, hdipno and hdptype follow the hidden-input pattern; they come after the label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnipop() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hdnipop = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnipop"
        Return ctrl
    End Function

    ''' <summary>
    ''' Same pattern for hdipno.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdipno() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hdipno = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdipno"
        Return ctrl
    End Function

    ''' <summary>
    ''' Same pattern for hdptype, the last control builder in this class.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdptype() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hdptype = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdptype"
        Return ctrl
    End Function

End Class

End Namespace
