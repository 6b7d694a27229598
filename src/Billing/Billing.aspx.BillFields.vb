Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class billing_billing_aspx
    Inherits Global.BL_Billing

    ''' <summary>
    ''' Each builder in this file follows one sequence: create the control, store it in the page
    ''' field, attach it to this page, write its type attribute and ID, and return it for the caller
    ''' to add to a parent. DebuggerNonUserCode makes the debugger step over these methods when only
    ''' user code is being debugged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdbillno() As HtmlInputHidden
        ' No name is set here, so the posted form key comes from the control's UniqueID. That key
        ' depends on the ID below and on the parent the control is added to.
        Dim ctrl As New HtmlInputHidden()
        ' The field is assigned first, so page code holding hdbillno refers to this exact instance
        ' once the tree is built.
        hdbillno = ctrl
        ' TemplateControl ties the control to this page as its owning template, which relative
        ' path resolution for the control goes through.
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ' No Value is assigned, so the tag renders without a value attribute. Value reads as an
        ' empty string until server code sets it or a postback supplies one.
        ctrl.ID = "hdbillno"
        ' The returned control has no parent yet; it renders only after the caller adds it to the
        ' tree.
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdoucode() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        ' On postback a hidden field loads the submitted form value into Value and raises
        ' ServerChange when it differs from the previous value, so hdoucode carries its content
        ' across round trips through the form post.
        hdoucode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdoucode"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfAutoPackage() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfAutoPackage = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ' In every builder in this file the ID string equals the field name, so FindControl with
        ' the ID and code using the field reach the same control.
        ctrl.ID = "hfAutoPackage"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfIsCancelled() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfIsCancelled = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfIsCancelled"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfDayClose() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfDayClose = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ' Like every hidden field here, hfDayClose holds text only; a flag or number kept in it
        ' reaches the server as a string and must be converted there.
        ctrl.ID = "hfDayClose"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfeditDiscAmt() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfeditDiscAmt = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfeditDiscAmt"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfeditapprovalcode() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfeditapprovalcode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfeditapprovalcode"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfdeleteDiscAmt() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfdeleteDiscAmt = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfdeleteDiscAmt"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfreason() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfreason = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ' The browser posts whatever hfreason holds at submit time, including text written by
        ' client script after the page loaded.
        ctrl.ID = "hfreason"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfID() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfID = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfID"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidVisit() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hidVisit = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidVisit"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidVisitDate() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hidVisitDate = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ' hidVisitDate enforces no date format, so parsing it depends on the culture and format
        ' chosen by the code that reads it.
        ctrl.ID = "hidVisitDate"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfopcslno() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfopcslno = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfopcslno"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfdmcslno() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfdmcslno = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfdmcslno"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfPcCode() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfPcCode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfPcCode"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfRegPatientOnly() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfRegPatientOnly = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfRegPatientOnly"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidPartialpay() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hidPartialpay = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidPartialpay"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfPccType() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfPccType = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfPccType"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfcreditlimiamt() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfcreditlimiamt = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ' An amount in hfcreditlimiamt is stored as text. An empty value on a first request must
        ' be handled before conversion, because CDbl of an empty string throws.
        ctrl.ID = "hfcreditlimiamt"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfOpCreditColl() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfOpCreditColl = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfOpCreditColl"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfPartial() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfPartial = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfPartial"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfisSettled() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfisSettled = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfisSettled"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfptPymentType() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfptPymentType = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfptPymentType"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfshw_Discount() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfshw_Discount = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfshw_Discount"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdPatientPayable() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdPatientPayable = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdPatientPayable"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfSwcode() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfSwcode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ' hfSwcode, hfSwbkcode, hfBpcode, hfBkccode and hfBanktrantype are built by separate
        ' methods. Their position in the rendered form is set by the order in which the caller
        ' adds them, not by the order of these builders.
        ctrl.ID = "hfSwcode"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfSwbkcode() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfSwbkcode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfSwbkcode"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfBpcode() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfBpcode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfBpcode"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfBkccode() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfBkccode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfBkccode"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfBanktrantype() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfBanktrantype = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfBanktrantype"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfcardappcode() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfcardappcode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfcardappcode"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfProRateEdit() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfProRateEdit = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfProRateEdit"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfDeadcons() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfDeadcons = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfDeadcons"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfDeductamt() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfDeductamt = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfDeductamt"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfSplitBill() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfSplitBill = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfSplitBill"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnBillDate() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdnBillDate = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnBillDate"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnManRefDoCode() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdnManRefDoCode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ' hdnManRefDoCode and hdnManRefHosCode have separate IDs, so each posts its own form value
        ' and neither overwrites the other.
        ctrl.ID = "hdnManRefDoCode"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnManRefHosCode() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdnManRefHosCode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnManRefHosCode"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidBillUser() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hidBillUser = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidBillUser"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfbmccardexpdate() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfbmccardexpdate = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfbmccardexpdate"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnDueAlert() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdnDueAlert = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnDueAlert"
        ' hdnDueAlert is the only hidden field in this file with a starting Value. It renders
        ' value="N" on the first request, so code reading it before any postback gets N instead of
        ' an empty string.
        ctrl.Value = "N"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnPrevCash() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdnPrevCash = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnPrevCash"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnDuplicateItem() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdnDuplicateItem = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnDuplicateItem"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnUserShift() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdnUserShift = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnUserShift"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnBlockCreditbillNonRegPat() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdnBlockCreditbillNonRegPat = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ' The ID keeps its full mixed-case spelling, and HTML id lookups are case-sensitive, so
        ' client script must use this exact casing to find the field.
        ctrl.ID = "hdnBlockCreditbillNonRegPat"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidBillMode() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hidBillMode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidBillMode"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhfCrRoundFigure() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfCrRoundFigure = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfCrRoundFigure"
        ' hfCrRoundFigure is the last hidden field built here. The labels that follow differ from
        ' the hidden fields in taking a theme skin and in posting nothing back.
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControllblRejected() As Label
        Dim ctrl As New Label()
        lblRejected = ctrl
        ctrl.TemplateControl = Me
        ' ApplyStyleSheetSkin runs before Text is assigned, so the Text set below replaces any
        ' text the page theme's Label skin supplies.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "lblRejected"
        ' A Label renders its Text inside a span. Text set here, before the control is in the
        ' tree, is the starting value each request; only later changes are kept across postbacks.
        ctrl.Text = "Rejected"
        ' The style goes in as one raw attribute string. Its colour, size, border and padding are
        ' not reflected in the Label's ForeColor, Font or BorderStyle properties, which stay at
        ' their defaults unless the skin sets them.
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "color: Red; width: 5%; font-size: 11px;background: white;border: 1px solid gray;padding: 3px;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControllblInsured() As Label
        Dim ctrl As New Label()
        lblInsured = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "lblInsured"
        ' The visible text is Covered while the field and ID are lblInsured, so the word on screen
        ' does not match the name used in code.
        ctrl.Text = "Covered"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "color: #bf816b;font-weight: bold; font-size: 11px;background: white;border: 1px solid gray;padding: 3px;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControllblApprovalReqd() As Label
        Dim ctrl As New Label()
        lblApprovalReqd = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "lblApprovalReqd"
        ctrl.Text = "Approval Required"
        ' The three labels share font size, white background, grey border and padding. They differ
        ' in text colour, in weight (lblInsured and lblApprovalReqd are bold) and in the 5% width
        ' given only to lblRejected.
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "color: #9400D3;font-weight: bold; font-size: 11px;background: white;border: 1px solid gray;padding: 3px;")
        Return ctrl
    End Function

End Class
End Namespace
