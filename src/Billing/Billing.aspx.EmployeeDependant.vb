Namespace ASP
Partial Public Class billing_billing_aspx
    Inherits Global.BL_Billing

    ''' <summary>
    ''' Builds the label cell of the relation row. It is a left-aligned td at 20% width that holds
    ''' only the text "Relation" followed by whitespace. The cell gets no ID and no page field, so
    ''' page code can reach it only by position in the row's Cells collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control413() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes("style") = "width:20%;text-align:left"
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        ' AddParsedSubObject appends the literal to the cell's Controls, so the text renders
        ' inside the td in the order it is added.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Relation" & vbCrLf &
            vbTab & vbTab & vbTab & "                    "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the relation text box and stores it in the page field txtEDRelation. Page code reads
    ''' and sets the value through that field instead of searching the control tree.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControltxtEDRelation() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.txtEDRelation = __ctrl
        ' The skin is applied before ID, style and Enabled are set. Any of those properties that
        ' the skin also sets are therefore overwritten by the assignments below.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "txtEDRelation"
        __ctrl.Attributes("Style") = "width: 85%;"
        ' A disabled TextBox renders with the disabled attribute, and browsers do not post
        ' disabled inputs. After a postback its Text comes from view state, not from anything
        ' entered in the browser.
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the 50%-wide value cell of the relation row. The three AddParsedSubObject calls
    ''' render in call order: whitespace, the relation text box, whitespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control414() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes("style") = "width:50%;text-align:left"
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf &
            vbTab & vbTab & vbTab & vbTab & "                    "))
        Dim __ctrl1 As Global.System.Web.UI.WebControls.TextBox
        ' The text box is created and registered in txtEDRelation before it is added, so the field
        ' is already set once this cell exists.
        __ctrl1 = Me.__BuildControltxtEDRelation()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf &
            vbTab & vbTab & vbTab & "                    "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a bare td holding only whitespace. It keeps the relation row at four cells, matching
    ''' the four-td Staff Code row written as literal markup after it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control415() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf &
            vbTab & vbTab & vbTab & "                    "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the fourth cell: left aligned and containing only tabs, spaces and a line break.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control416() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes("style") = "text-align:left"
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbTab & vbTab & vbTab & vbTab & "                               " &
            vbCrLf &
            vbTab & vbTab & vbTab & "                    "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the row's cell collection in column order: label, value cell, empty cell, trailing
    ''' cell. Swapping any two calls swaps the rendered columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control412(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl1 = Me.__BuildControl__control413()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl2 = Me.__BuildControl__control414()
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl3 = Me.__BuildControl__control415()
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl4 = Me.__BuildControl__control416()
        __ctrl.Add(__ctrl4)
    End Sub

    ''' <summary>
    ''' Builds the relation row as a server-side tr and stores it in trEDRelation. Because the
    ''' following rows are plain literal markup, this is the only row here that page code can change
    ''' on its own, for example through its Visible property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControltrEDRelation() As Global.System.Web.UI.HtmlControls.HtmlTableRow

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow

        Me.trEDRelation = __ctrl
        __ctrl.ID = "trEDRelation"
        ' Only the Cells collection is passed, so the helper adds HtmlTableCell objects straight
        ' into this row.
        Me.__BuildControl__control412(__ctrl.Cells)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the disabled staff-code box and stores it in txtEDStaff. It follows the same pattern
    ''' as the relation box: skin first, then ID, an 85% width and Enabled False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControltxtEDStaff() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.txtEDStaff = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "txtEDStaff"
        __ctrl.Attributes("Style") = "width: 85%;"
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the age box in txtEDAge at 75% width, narrower than the 85% boxes in the wider
    ''' columns. Like the others it is disabled and display only.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControltxtEDAge() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.txtEDAge = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "txtEDAge"
        __ctrl.Attributes("Style") = "width:75%;"
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the disabled name box in txtEDName with the same 85% width as the staff and relation
    ''' boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControltxtEDName() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.txtEDName = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "txtEDName"
        __ctrl.Attributes("Style") = "width: 85%;"
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the disabled box in txtEDDoj at 75% width, matching the age box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControltxtEDDoj() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.txtEDDoj = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "txtEDDoj"
        __ctrl.Attributes("Style") = "width: 75%;"
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the disabled company box in txtEDCompany. Its 92.5% width is shared with the
    ''' designation and department boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControltxtEDCompany() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.txtEDCompany = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "txtEDCompany"
        __ctrl.Attributes("Style") = "width: 92.5%;"
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the disabled designation box in txtEDDesignation at the shared 92.5% width.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControltxtEDDesignation() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.txtEDDesignation = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "txtEDDesignation"
        __ctrl.Attributes("Style") = "width: 92.5%;"
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the disabled department box in txtEDDepartment. It is the last server control placed
    ''' in the dependant block.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControltxtEDDepartment() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.txtEDDepartment = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "txtEDDepartment"
        __ctrl.Attributes("Style") = "width: 92.5%;"
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the div that holds the employee dependant block and stores it in divEmpDepMain. Its
    ''' content alternates fixed markup with server controls: literal strings and resource-based
    ''' chunks supply table tags and labels, and each text box is inserted where its td has just
    ''' been opened. Every text box added here is disabled, so the block displays values but
    ''' collects none from the browser.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControldivEmpDepMain() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.divEmpDepMain = __ctrl
        ' Setting TemplateControl ties the div to this page for resolving template-relative paths
        ' and resources.
        __ctrl.TemplateControl = Me
        __ctrl.ID = "divEmpDepMain"
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl1 = Me.__BuildControldivEDTitle()
        __parser.AddParsedSubObject(__ctrl1)
        ' CreateResourceBasedLiteralControl emits a fixed span of markup read from the page's
        ' resource block by offset and length. Each offset and length pair must stay matched to
        ' that resource, or a different stretch of markup is rendered.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7573, 491, True))
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl2 = Me.__BuildControltrEDRelation()
        __parser.AddParsedSubObject(__ctrl2)
        ' The Staff Code row is written as literal text, so its tr and tds are not server
        ' controls. Only the text box placed after this literal can be reached from page code.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" " & vbCrLf &
            vbTab & vbTab & "                    <tr>" & vbCrLf &
            vbTab & vbTab & vbTab & "                    <td style=""width:20%;text-align:left"">Staff Code" & vbCrLf &
            vbTab & vbTab & vbTab & "                    </td>" & vbCrLf &
            vbTab & vbTab & vbTab & "                    <td style=""width:50%;text-align:left"">" & vbCrLf &
            vbTab & vbTab & vbTab & vbTab & "                    "))
        Dim __ctrl3 As Global.System.Web.UI.WebControls.TextBox
        __ctrl3 = Me.__BuildControltxtEDStaff()
        __parser.AddParsedSubObject(__ctrl3)
        ' The literal closes the staff cell, writes the Age label cell and opens the left-aligned
        ' cell that receives txtEDAge.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf &
            vbTab & vbTab & vbTab & "                    </td>" & vbCrLf &
            vbTab & vbTab & vbTab & "                    <td>Age" & vbCrLf &
            vbTab & vbTab & vbTab & "                    </td>" & vbCrLf &
            vbTab & vbTab & vbTab & "                    <td style=""text-align:left"">" & vbCrLf &
            vbTab & vbTab & vbTab & vbTab & "                    "))
        Dim __ctrl4 As Global.System.Web.UI.WebControls.TextBox
        __ctrl4 = Me.__BuildControltxtEDAge()
        __parser.AddParsedSubObject(__ctrl4)
        ' A resource-based chunk sits between the age box and the name box. The name box therefore
        ' lands in whatever cell that chunk leaves open.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8064, 264, True))
        Dim __ctrl5 As Global.System.Web.UI.WebControls.TextBox
        __ctrl5 = Me.__BuildControltxtEDName()
        __parser.AddParsedSubObject(__ctrl5)
        ' The literal closes the name cell, writes the DOJ label and opens the cell for txtEDDoj.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf &
            vbTab & vbTab & vbTab & "                    </td>" & vbCrLf &
            vbTab & vbTab & vbTab & "                    <td>DOJ" & vbCrLf &
            vbTab & vbTab & vbTab & "                    </td>" & vbCrLf &
            vbTab & vbTab & vbTab & "                    <td style=""text-align:left"">" & vbCrLf &
            vbTab & vbTab & vbTab & vbTab & "                    "))
        Dim __ctrl6 As Global.System.Web.UI.WebControls.TextBox
        __ctrl6 = Me.__BuildControltxtEDDoj()
        __parser.AddParsedSubObject(__ctrl6)
        ' The three resource chunks here each end by opening the cell for the next box: company,
        ' then designation, then department.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8328, 279, True))
        Dim __ctrl7 As Global.System.Web.UI.WebControls.TextBox
        __ctrl7 = Me.__BuildControltxtEDCompany()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8607, 285, True))
        Dim __ctrl8 As Global.System.Web.UI.WebControls.TextBox
        __ctrl8 = Me.__BuildControltxtEDDesignation()
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8892, 282, True))
        Dim __ctrl9 As Global.System.Web.UI.WebControls.TextBox
        __ctrl9 = Me.__BuildControltxtEDDepartment()
        __parser.AddParsedSubObject(__ctrl9)
        ' The final literal closes the last cell, row and table. The earlier literals and resource
        ' chunks must open those elements for the HTML to balance.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf &
            vbTab & vbTab & vbTab & "                    </td>" & vbCrLf &
            vbTab & vbTab & "                    </tr>                                        " & vbCrLf &
            vbTab & "                    </table>" & vbCrLf & "                    "))
        Return __ctrl
    End Function

End Class
End Namespace
