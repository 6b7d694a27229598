' Builds the column set of a paged patient grid on the billing page in code: priority, serial
' number, date, type, patient id, patient name with photo, and doctor. Each Build*Column function
' creates a BoundField or TemplateField and passes its HeaderStyle and ItemStyle to small style
' helpers. Template columns wrap a Build*Template method in a CompiledBindableTemplateBuilder,
' which runs that method for each row to add child controls. Those controls hook DataBinding
' handlers that read the current row with Eval when the grid binds. The Type column also reads its
' values back by control ID, so the IDs set in its Build* functions must match those in
' ExtractTypeValues.
Imports System.Collections.Specialized
Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Class billing_billing_aspx
    Inherits BL_Billing
#Region "Grid Properties"

    ''' <summary>
    ''' NumericFirstLast renders numbered page links plus First and Last links, labelled with the
    ''' texts set here.
    ''' </summary>
    Private Sub BuildPatientGridPagerSettings(ByVal pager As PagerSettings)
        pager.Mode = PagerButtons.NumericFirstLast
        pager.FirstPageText = "First"
        pager.NextPageText = "Next"
        pager.PreviousPageText = "Prev."
        pager.LastPageText = "Last"
    End Sub

    ''' <summary>
    ''' The pager row gets only the "pgr" class, so its look comes from the stylesheet.
    ''' </summary>
    Private Sub BuildPatientGridPagerStyle(ByVal style As TableItemStyle)
        style.CssClass = "pgr"
    End Sub

    Private Sub BuildPriorityItemStyle(ByVal style As TableItemStyle)
        style.HorizontalAlign = HorizontalAlign.Left
        style.Width = New Unit(10, UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' No HeaderText is set, so this column's header cell is empty; only the item cells get the
    ''' 10px left-aligned style.
    ''' </summary>
    Private Function BuildPriorityColumn() As BoundField
        Dim bc As New BoundField()
        bc.DataField = "PRC_PRIORITY"
        BuildPriorityItemStyle(bc.ItemStyle)
        Return bc
    End Function

    ''' <summary>
    ''' A DataBoundLiteralControl with 2 static strings and 1 bound slot renders as static 0, bound
    ''' 0, static 1. Here the static parts are just the whitespace from the page layout around the
    ''' row number, which BindSerialLiteral fills in.
    ''' </summary>
    Private Function BuildSerialLiteral() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                            ")
        literal.SetStaticString(1, vbCrLf & "                                        ")
        AddHandler literal.DataBinding, AddressOf BindSerialLiteral
        Return literal
    End Function

    ''' <summary>
    ''' The number is DataItemIndex + 1, so it is 1-based and counts across the whole data source
    ''' rather than restarting on each page: with a page size of 10, the first row of page 2 has
    ''' DataItemIndex 10 and shows 11. The CType throws InvalidCastException if the binding
    ''' container does not implement IDataItemContainer.
    ''' </summary>
    Public Sub BindSerialLiteral(ByVal sender As Object, ByVal e As EventArgs)
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim container As IDataItemContainer = CType(literal.BindingContainer, IDataItemContainer)
        literal.SetDataBoundString(0, Convert.ToString(container.DataItemIndex + 1, CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Runs once for each row the field instantiates; the new literal becomes a child of that row's
    ''' cell.
    ''' </summary>
    Private Sub BuildSerialTemplate(ByVal container As Control)
        Dim literal As DataBoundLiteralControl = BuildSerialLiteral()
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(literal)
    End Sub

    ''' <summary>
    ''' Same values as BuildSerialItemStyle; the 2.83ex height scales with the 11px Arial font.
    ''' </summary>
    Private Sub BuildSerialHeaderStyle(ByVal style As TableItemStyle)
        style.HorizontalAlign = HorizontalAlign.Left
        style.Width = New Unit(10, UnitType.Pixel)
        style.Font.Names = New String() {"Arial"}
        style.Height = New Unit(2.83F, UnitType.Ex)
        style.Font.Size = New FontUnit(New Unit(11, UnitType.Pixel))
    End Sub

    Private Sub BuildSerialItemStyle(ByVal style As TableItemStyle)
        style.HorizontalAlign = HorizontalAlign.Left
        style.Width = New Unit(10, UnitType.Pixel)
        style.Font.Names = New String() {"Arial"}
        style.Height = New Unit(2.83F, UnitType.Ex)
        style.Font.Size = New FontUnit(New Unit(11, UnitType.Pixel))
    End Sub

    ''' <summary>
    ''' The extract method is Nothing because the serial number is display-only, so two-way binding
    ''' gets no values from this column.
    ''' </summary>
    Private Function BuildSerialColumn() As TemplateField
        Dim templatecol As New TemplateField()
        templatecol.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf BuildSerialTemplate), Nothing)
        templatecol.HeaderText = "Sl#"
        BuildSerialHeaderStyle(templatecol.HeaderStyle)
        BuildSerialItemStyle(templatecol.ItemStyle)
        Return templatecol
    End Function

    Private Sub BuildDateHeaderStyle(ByVal style As TableItemStyle)
        style.HorizontalAlign = HorizontalAlign.Left
        style.Width = New Unit(15, UnitType.Pixel)
        style.Font.Names = New String() {"Arial"}
        style.Height = New Unit(2.83F, UnitType.Ex)
        style.Font.Size = New FontUnit(New Unit(11, UnitType.Pixel))
    End Sub

    Private Sub BuildDateItemStyle(ByVal style As TableItemStyle)
        style.HorizontalAlign = HorizontalAlign.Left
        style.Width = New Unit(15, UnitType.Pixel)
        style.Font.Names = New String() {"Arial"}
        style.Height = New Unit(2.83F, UnitType.Ex)
        style.Font.Size = New FontUnit(New Unit(11, UnitType.Pixel))
    End Sub

    ''' <summary>
    ''' The format prints a two-digit day, two-digit month and four-digit year separated by slashes.
    ''' The style helpers below set left alignment again along with width and font.
    ''' </summary>
    Private Function BuildDateColumn() As BoundField
        Dim bc As New BoundField()
        bc.DataField = "PRD_DATE"
        bc.HeaderText = "Date"
        bc.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        bc.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        bc.DataFormatString = "{0:dd/MM/yyyy}"
        BuildDateHeaderStyle(bc.HeaderStyle)
        BuildDateItemStyle(bc.ItemStyle)
        Return bc
    End Function

    ''' <summary>
    ''' The ID "Label1" is the key ExtractTypeValues uses to find this label, so both must change
    ''' together. ApplyStyleSheetSkin applies any theme skin the page defines for Label.
    ''' </summary>
    Private Function BuildTypeLabel() As Label
        Dim lbl As New Label()
        lbl.TemplateControl = Me
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label1"
        AddHandler lbl.DataBinding, AddressOf BindTypeLabel
        Return lbl
    End Function

    ''' <summary>
    ''' Page.GetDataItem returns the row being bound; the guard leaves the text unchanged when there
    ''' is none, since Eval needs a current data item.
    ''' </summary>
    Public Sub BindTypeLabel(ByVal sender As Object, ByVal e As EventArgs)
        Dim lbl As Label = CType(sender, Label)
        If Page.GetDataItem() IsNot Nothing Then
            lbl.Text = Convert.ToString(Eval("ptc_type"), CultureInfo.CurrentCulture)
        End If
    End Sub

    ''' <summary>
    ''' Visible = False keeps this label out of the rendered HTML, but it stays in the server
    ''' control tree, so ExtractTypeValues can still read the row's pR_SLNO from it.
    ''' </summary>
    Private Function BuildSerialNoLabel() As Label
        Dim lbl As New Label()
        lbl.TemplateControl = Me
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "lblprsl"
        lbl.Visible = False
        AddHandler lbl.DataBinding, AddressOf BindSerialNoLabel
        Return lbl
    End Function

    Public Sub BindSerialNoLabel(ByVal sender As Object, ByVal e As EventArgs)
        Dim lbl As Label = CType(sender, Label)
        If Page.GetDataItem() IsNot Nothing Then
            lbl.Text = Convert.ToString(Eval("pR_SLNO"), CultureInfo.CurrentCulture)
        End If
    End Sub

    ''' <summary>
    ''' Renders as a hidden input, so the row's PAC_REJECT value reaches the browser without being
    ''' shown; ExtractTypeValues finds it by the ID "hfPacMark".
    ''' </summary>
    Private Function BuildPacMarkField() As HiddenField
        Dim hfcol As New HiddenField()
        hfcol.TemplateControl = Me
        hfcol.ID = "hfPacMark"
        AddHandler hfcol.DataBinding, AddressOf BindPacMarkField
        Return hfcol
    End Function

    ''' <summary>
    ''' Same guard as BindTypeLabel; without a data item the field keeps its previous Value.
    ''' </summary>
    Public Sub BindPacMarkField(ByVal sender As Object, ByVal e As EventArgs)
        Dim hfcol As HiddenField = CType(sender, HiddenField)
        If Page.GetDataItem() IsNot Nothing Then
            hfcol.Value = Convert.ToString(Eval("PAC_REJECT"), CultureInfo.CurrentCulture)
        End If
    End Sub

    ''' <summary>
    ''' Adds, in order, the visible type label, the hidden serial-number label and the hidden field,
    ''' with whitespace literals between them copied from the page layout.
    ''' </summary>
    Private Sub BuildTypeTemplate(ByVal container As Control)
        Dim hfcm As Label
        Dim lblSlNo As Label
        Dim hfcol As HiddenField
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        hfcm = BuildTypeLabel()
        parser.AddParsedSubObject(hfcm)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        lblSlNo = BuildSerialNoLabel()
        parser.AddParsedSubObject(lblSlNo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        hfcol = BuildPacMarkField()
        parser.AddParsedSubObject(hfcol)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
    End Sub

    ''' <summary>
    ''' Called through the template builder when the grid collects a row's values for two-way
    ''' binding. Keys repeat the Eval names with their exact casing, and each value is the string
    ''' the control holds. A control that FindControl cannot locate is skipped, so its key is
    ''' missing rather than set to Nothing.
    ''' </summary>
    Public Function ExtractTypeValues(ByVal container As Control) As IOrderedDictionary
        Dim values As OrderedDictionary
        Dim hfcol As HiddenField
        Dim hfcm As Label = CType(container.FindControl("Label1"), Label)
        Dim lblSlNo As Label = CType(container.FindControl("lblprsl"), Label)
        hfcol = CType(container.FindControl("hfPacMark"), HiddenField)
        values = New OrderedDictionary()
        If hfcm IsNot Nothing Then
            values("ptc_type") = hfcm.Text
        End If
        If lblSlNo IsNot Nothing Then
            values("pR_SLNO") = lblSlNo.Text
        End If
        If hfcol IsNot Nothing Then
            values("PAC_REJECT") = hfcol.Value
        End If
        Return values
    End Function

    Private Sub BuildTypeHeaderStyle(ByVal style As TableItemStyle)
        style.Font.Names = New String() {"Arial"}
        style.Font.Size = New FontUnit(New Unit(11, UnitType.Pixel))
        style.Height = New Unit(2.83F, UnitType.Ex)
        style.HorizontalAlign = HorizontalAlign.Left
        style.Width = New Unit(10, UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Matches the header style, so header and cells of the Type column share width, font and
    ''' height.
    ''' </summary>
    Private Sub BuildTypeItemStyle(ByVal style As TableItemStyle)
        style.Font.Names = New String() {"Arial"}
        style.Font.Size = New FontUnit(New Unit(11, UnitType.Pixel))
        style.Height = New Unit(2.83F, UnitType.Ex)
        style.HorizontalAlign = HorizontalAlign.Left
        style.Width = New Unit(10, UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Unlike the other template columns, this one passes an extract method, so the grid can read
    ''' ptc_type, pR_SLNO and PAC_REJECT back from its rows.
    ''' </summary>
    Private Function BuildTypeColumn() As TemplateField
        Dim templatecol As New TemplateField()
        templatecol.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf BuildTypeTemplate), New ExtractTemplateValuesMethod(AddressOf ExtractTypeValues))
        templatecol.HeaderText = "Type"
        BuildTypeHeaderStyle(templatecol.HeaderStyle)
        BuildTypeItemStyle(templatecol.ItemStyle)
        Return templatecol
    End Function

    Private Sub BuildPatientIdHeaderStyle(ByVal style As TableItemStyle)
        style.HorizontalAlign = HorizontalAlign.Left
        style.Width = New Unit(15, UnitType.Pixel)
        style.Font.Names = New String() {"Arial"}
        style.Height = New Unit(2.83F, UnitType.Ex)
        style.Font.Size = New FontUnit(New Unit(11, UnitType.Pixel))
    End Sub

    Private Sub BuildPatientIdItemStyle(ByVal style As TableItemStyle)
        style.HorizontalAlign = HorizontalAlign.Left
        style.Width = New Unit(15, UnitType.Pixel)
        style.Font.Names = New String() {"Arial"}
        style.Height = New Unit(2.83F, UnitType.Ex)
        style.Font.Size = New FontUnit(New Unit(11, UnitType.Pixel))
    End Sub

    ''' <summary>
    ''' Bound directly to PT_NO; the same value also goes into the photo's data-ptno attribute in
    ''' the name column.
    ''' </summary>
    Private Function BuildPatientIdColumn() As BoundField
        Dim bc As New BoundField()
        bc.DataField = "PT_NO"
        bc.HeaderText = "Patient Id"
        bc.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        bc.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        BuildPatientIdHeaderStyle(bc.HeaderStyle)
        BuildPatientIdItemStyle(bc.ItemStyle)
        Return bc
    End Function

    ''' <summary>
    ''' Three static strings and two bound slots render as static 0, src value, static 1, PT_NO,
    ''' static 2. The result is one img tag with id "imgPatient", class "PLink", a 20px width, and
    ''' src and data-ptno filled in at bind time.
    ''' </summary>
    Private Function BuildPatientPhotoLiteral() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(3, 2)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                            <img id=""imgPatient"" class=""PLink"" style=""width: 20px;"" src='")
        literal.SetStaticString(1, "'" & vbCrLf & "                                                data-ptno='")
        literal.SetStaticString(2, "' />" & vbCrLf & "                                            ")
        AddHandler literal.DataBinding, AddressOf BindPatientPhotoLiteral
        Return literal
    End Function

    ''' <summary>
    ''' An empty PtPhoto (DBNull also converts to "") selects the relative placeholder
    ''' "../Img/nophoto.png". Otherwise the src is Photo followed by PtPhoto, e.g. "../Photos/" and
    ''' "12.jpg" give "../Photos/12.jpg". IIf evaluates both branches, so Photo is read even when
    ''' the placeholder wins and must exist in every row. Both values are attribute-encoded because
    ''' they sit inside quoted attributes.
    ''' </summary>
    Public Sub BindPatientPhotoLiteral(ByVal sender As Object, ByVal e As EventArgs)
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        literal.SetDataBoundString(0, HttpUtility.HtmlAttributeEncode(Convert.ToString(IIf(Eval("PtPhoto").ToString() = "", "../Img/nophoto.png", Eval("Photo") & Eval("PtPhoto")), CultureInfo.CurrentCulture)))
        literal.SetDataBoundString(1, HttpUtility.HtmlAttributeEncode(Convert.ToString(Eval("PT_NO"), CultureInfo.CurrentCulture)))
    End Sub

    Private Function BuildPatientNameLabel() As Label
        Dim lbl As New Label()
        lbl.TemplateControl = Me
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "lblPatientName"
        lbl.CssClass = "spnPatientName"
        AddHandler lbl.DataBinding, AddressOf BindPatientNameLabel
        Return lbl
    End Function

    ''' <summary>
    ''' Every dot is removed from SAC_ALIAS before ". " and the name are appended, so "Mr." and "Mr"
    ''' both give "Mr. Name", while an empty alias gives ". Name". HtmlEncode is applied because
    ''' Label renders Text without encoding it. Unlike the Type column labels, this handler has no
    ''' GetDataItem guard.
    ''' </summary>
    Public Sub BindPatientNameLabel(ByVal sender As Object, ByVal e As EventArgs)
        Dim lbl As Label = CType(sender, Label)
        lbl.Text = HttpUtility.HtmlEncode(Convert.ToString(Eval("SAC_ALIAS").ToString().Replace(".", "") & ". " & Eval("PTC_PTNAME"), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' The photo literal comes before the name label, so the image renders to the left of the name
    ''' in the same cell.
    ''' </summary>
    Private Sub BuildPatientNameTemplate(ByVal container As Control)
        Dim literal As DataBoundLiteralControl = BuildPatientPhotoLiteral()
        Dim lbl As Label
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(literal)
        lbl = BuildPatientNameLabel()
        parser.AddParsedSubObject(lbl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
    End Sub

    Private Sub BuildPatientNameHeaderStyle(ByVal style As TableItemStyle)
        style.HorizontalAlign = HorizontalAlign.Left
        style.Width = New Unit(30, UnitType.Pixel)
        style.Font.Names = New String() {"Arial"}
        style.Height = New Unit(2.83F, UnitType.Ex)
        style.Font.Size = New FontUnit(New Unit(11, UnitType.Pixel))
    End Sub

    ''' <summary>
    ''' The cells get the "PInfoTd" class and a 25px width, while the header is 30px wide.
    ''' </summary>
    Private Sub BuildPatientNameItemStyle(ByVal style As TableItemStyle)
        style.HorizontalAlign = HorizontalAlign.Left
        style.CssClass = "PInfoTd"
        style.Width = New Unit(25, UnitType.Pixel)
        style.Font.Names = New String() {"Arial"}
        style.Height = New Unit(2.83F, UnitType.Ex)
        style.Font.Size = New FontUnit(New Unit(11, UnitType.Pixel))
    End Sub

    ''' <summary>
    ''' The extract method is Nothing, so the photo and name are display-only for two-way binding.
    ''' </summary>
    Private Function BuildPatientNameColumn() As TemplateField
        Dim templatecol As New TemplateField()
        templatecol.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf BuildPatientNameTemplate), Nothing)
        templatecol.HeaderText = "Patient Name"
        BuildPatientNameHeaderStyle(templatecol.HeaderStyle)
        BuildPatientNameItemStyle(templatecol.ItemStyle)
        Return templatecol
    End Function

    Private Sub BuildDoctorHeaderStyle(ByVal style As TableItemStyle)
        style.HorizontalAlign = HorizontalAlign.Left
        style.Width = New Unit(20, UnitType.Pixel)
        style.Font.Names = New String() {"Arial"}
        style.Height = New Unit(2.83F, UnitType.Ex)
        style.Font.Size = New FontUnit(New Unit(11, UnitType.Pixel))
    End Sub

    Private Sub BuildDoctorItemStyle(ByVal style As TableItemStyle)
        style.HorizontalAlign = HorizontalAlign.Left
        style.Width = New Unit(20, UnitType.Pixel)
        style.Font.Names = New String() {"Arial"}
        style.Height = New Unit(2.83F, UnitType.Ex)
        style.Font.Size = New FontUnit(New Unit(11, UnitType.Pixel))
    End Sub

    ''' <summary>
    ''' A plain bound field on DOC_NAME, 20px wide, with the same Arial 11px styling as the other
    ''' columns.
    ''' </summary>
    Private Function BuildDoctorColumn() As BoundField
        Dim bc As New BoundField()
        bc.DataField = "DOC_NAME"
        bc.HeaderText = "Doctor Name"
        bc.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        bc.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        BuildDoctorHeaderStyle(bc.HeaderStyle)
        BuildDoctorItemStyle(bc.ItemStyle)
        Return bc
    End Function
#End Region
End Class
End Namespace
