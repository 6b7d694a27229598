Option Explicit On


Namespace ASP
Partial Public Class billing_billing_aspx
    Inherits Global.BL_Billing

    ''' <summary>
    ''' Builds the hidden field that carries a row's "Procedure" value. DebuggerNonUserCode makes
    ''' the debugger step over this method. Each call returns a new control, so every RepeaterItem
    ''' that runs it gets its own instance.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control175() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        ' Writing type through IAttributeAccessor puts it in the control's attribute bag, so the
        ' tag renders as type="hidden". The field stays invisible but still posts its value with
        ' the form.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' RepeaterItem is a naming container, so this same ID on every row renders as a distinct
        ' client id and name, prefixed by the containers' ids. Lookups by this ID must therefore
        ' search within the item, not the page.
        ctrl.ID = "hidPrclist"
        ' The handler is attached before the control is returned, so a later DataBind on the item
        ' raises DataBinding and fills Value. If DataBind is never called, Value is empty on first
        ' render. On postback it is restored from the posted form data.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control175
        Return ctrl
    End Function

    ''' <summary>
    ''' Fills the field from the current row's "Procedure" column while the item binds.
    ''' </summary>
    Public Sub __DataBinding__control175(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        ' BindingContainer is the nearest control that holds the data item. This cast requires the
        ' field to sit in a Repeater item template. If the field is moved into a different binding
        ' container, such as a nested templated control, the cast throws InvalidCastException.
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' DataItem is typed Object, so the ("Procedure") lookup is resolved late, at run time,
        ' through the item's default string indexer, which a DataRowView provides.
        ' Convert.ToString turns Nothing and DBNull into an empty string, so a null column gives
        ' Value = "".
        target.Value = Convert.ToString(container.DataItem("Procedure"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds "hidAllowZeroRate", bound to the row's "AllowZeroRate" column. It has the same shape
    ''' as the "Procedure" builder; only the ID and the handler differ.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control176() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidAllowZeroRate"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control176
        Return ctrl
    End Function

    ''' <summary>
    ''' Copies "AllowZeroRate" into the field at bind time.
    ''' </summary>
    Public Sub __DataBinding__control176(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' If the column holds a Boolean, Convert.ToString gives "True" or "False" in any culture.
        ' Code that reads this value back should compare against those exact spellings.
        target.Value = Convert.ToString(container.DataItem("AllowZeroRate"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds the field with ID "hdLb", bound to the "Lab" column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control177() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdLb"
        ' Nothing else in this method assigns Value, so without this handler the field would
        ' render empty.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control177
        Return ctrl
    End Function

    Public Sub __DataBinding__control177(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The column name is matched against the data item only at run time. A typo or a renamed
        ' column fails when the row binds, not at compile time.
        target.Value = Convert.ToString(container.DataItem("Lab"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds "hidLbCode", bound to the "LabCode" column; it sits beside "hdLb", which is bound to
    ''' "Lab".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control178() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidLbCode"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control178
        Return ctrl
    End Function

    Public Sub __DataBinding__control178(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        ' sender is the control whose DataBinding fired. This handler therefore serves only
        ' HtmlInputHidden controls; attached to any other control type, this cast would throw.
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("LabCode"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds "hidUnt" for the row's "Units" column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control179() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidUnt"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control179
        Return ctrl
    End Function

    Public Sub __DataBinding__control179(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' A numeric Units value is formatted with the current culture. For example, 2.5 becomes
        ' "2.5" under en-US but "2,5" under fr-FR, so any parsing of this field must use the same
        ' culture.
        target.Value = Convert.ToString(container.DataItem("Units"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds "hidrte", bound to the "Rate" column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control180() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidrte"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control180
        Return ctrl
    End Function

    Public Sub __DataBinding__control180(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The rate follows the same culture rule. A Decimal 1250.75 becomes "1250.75" or "1250,75"
        ' depending on CurrentCulture. No thousands separator is added, because the general format
        ' is used.
        target.Value = Convert.ToString(container.DataItem("Rate"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds "hidOrgRate", bound to the column spelled "Orgrate". The ID and the column name
    ''' differ in casing, so keep the column string as the data source spells it when editing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control181() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidOrgRate"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control181
        Return ctrl
    End Function

    Public Sub __DataBinding__control181(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' This is a separate hidden value from "hidrte", so a row posts both its "Rate" and its
        ' "Orgrate" and either one can be read on postback.
        target.Value = Convert.ToString(container.DataItem("Orgrate"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds "hiddiscprc", bound to the "Disc%" column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control182() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hiddiscprc"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control182
        Return ctrl
    End Function

    Public Sub __DataBinding__control182(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The % is part of the column name, not a format specifier. The raw number is written, so
        ' 10 becomes "10" with no percent sign.
        target.Value = Convert.ToString(container.DataItem("Disc%"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds "hiddiscamt" for the "DiscAmt" column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control183() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hiddiscamt"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control183
        Return ctrl
    End Function

    Public Sub __DataBinding__control183(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Value is assigned only here, during binding. On postback the field takes whatever value
        ' the form posted, which may differ from the bound amount if client script changed it.
        target.Value = Convert.ToString(container.DataItem("DiscAmt"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds "hidNtAmt", bound to the "NetAmt" column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control184() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidNtAmt"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control184
        Return ctrl
    End Function

    Public Sub __DataBinding__control184(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' "NetAmt" is copied as stored. Nothing here recomputes it from the rate, discount or
        ' deduction fields of the same row, so those values can disagree if one is edited alone.
        target.Value = Convert.ToString(container.DataItem("NetAmt"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds "hiddedper" for the "Ded%" column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control185() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hiddedper"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control185
        Return ctrl
    End Function

    Public Sub __DataBinding__control185(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' As with "Disc%", the % belongs to the column name; a value of 15 renders as "15". A
        ' DBNull column renders as "".
        target.Value = Convert.ToString(container.DataItem("Ded%"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds "hidDduct", bound to the "Deduct" column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control186() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidDduct"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control186
        Return ctrl
    End Function

    Public Sub __DataBinding__control186(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' A Decimal column keeps its stored scale when converted, e.g. 5.00 stays "5.00" rather
        ' than "5". A Double column drops trailing zeros.
        target.Value = Convert.ToString(container.DataItem("Deduct"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds "hidCo" for the "Co%" column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control187() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidCo"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control187
        Return ctrl
    End Function

    Public Sub __DataBinding__control187(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The name "Co%" must match the data source's column exactly, including the % sign; under
        ' a DataRowView, an unknown name fails when this row binds.
        target.Value = Convert.ToString(container.DataItem("Co%"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds "hidCoPAmt", bound to the "CoPayAmt" column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control188() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidCoPAmt"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control188
        Return ctrl
    End Function

    Public Sub __DataBinding__control188(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The amount is formatted with the current culture, so the decimal separator depends on
        ' the request's culture. Parsing must use the same culture.
        target.Value = Convert.ToString(container.DataItem("CoPayAmt"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds "hidDcAuth" for the "DiscAuth" column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control189() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidDcAuth"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control189
        Return ctrl
    End Function

    Public Sub __DataBinding__control189(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Whatever type "DiscAuth" has, the field receives its culture-formatted string form.
        ' Nothing or DBNull becomes an empty string, so an empty Value can mean either a missing
        ' value or a stored empty string.
        target.Value = Convert.ToString(container.DataItem("DiscAuth"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds "hidDcAuthCode", bound to "DiscAuthCode", next to "hidDcAuth" in the same row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control190() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidDcAuthCode"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control190
        Return ctrl
    End Function

    Public Sub __DataBinding__control190(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Each row's pair of fields is bound from the same DataItem during the same DataBind, so
        ' they reflect one consistent row.
        target.Value = Convert.ToString(container.DataItem("DiscAuthCode"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds "hidInsur" for the "Insured" column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control191() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidInsur"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control191
        Return ctrl
    End Function

    Public Sub __DataBinding__control191(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' A Boolean "Insured" renders as "True" or "False"; a numeric flag renders as digits such
        ' as "1" or "0". Readers must expect whichever the data source supplies.
        target.Value = Convert.ToString(container.DataItem("Insured"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds "hidPKs", bound to the row's "PK" column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control192() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidPKs"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control192
        Return ctrl
    End Function

    Public Sub __DataBinding__control192(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' This field carries the row's "PK" value to the browser and back. An integer key such as
        ' 1042 renders as "1042" in any common culture, because the general integer format has no
        ' group separators.
        target.Value = Convert.ToString(container.DataItem("PK"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds the field with ID "hidDiscCtegory" as spelled, bound to the correctly spelled
    ''' "DiscountCategory" column. Code that finds it by ID must use this exact spelling.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control193() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidDiscCtegory"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control193
        Return ctrl
    End Function

    Public Sub __DataBinding__control193(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The category text is copied unchanged. When the control renders, the value is
        ' HTML-attribute-encoded, so quotes or ampersands in the text do not break the tag.
        target.Value = Convert.ToString(container.DataItem("DiscountCategory"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds "hidDiscCtegoryCode" for "DiscountCategoryCode", next to the category text field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control194() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidDiscCtegoryCode"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control194
        Return ctrl
    End Function

    Public Sub __DataBinding__control194(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The code and the text are bound separately. An empty Value here with a non-empty
        ' category, or the reverse, simply reflects the row's data.
        target.Value = Convert.ToString(container.DataItem("DiscountCategoryCode"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds "hidSavd", bound to the "Saved" column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control195() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidSavd"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control195
        Return ctrl
    End Function

    Public Sub __DataBinding__control195(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The row's "Saved" value is placed in the form, so a postback returns it alongside the
        ' other fields of the same item, in the same order of items as the repeater rendered them.
        target.Value = Convert.ToString(container.DataItem("Saved"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds "hidRemovd", bound to the "Removed" column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control196() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidRemovd"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control196
        Return ctrl
    End Function

    Public Sub __DataBinding__control196(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The field starts from the row's "Removed" value at bind time. Any change made to it in
        ' the browser arrives only through the posted form on the next postback.
        target.Value = Convert.ToString(container.DataItem("Removed"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds "hidEditd" and attaches __DataBinding__control197 as its DataBinding handler, so its
    ''' Value is whatever that handler assigns when the item binds.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control197() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' As with the other fields, this ID is repeated in each RepeaterItem. The naming container
        ' keeps the rendered names distinct per row.
        ctrl.ID = "hidEditd"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control197
        ' The control is returned unbound; its Value stays empty until DataBind runs on the
        ' containing item.
        Return ctrl
    End Function

End Class
End Namespace
