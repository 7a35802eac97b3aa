' Loads a chosen export template into the export form and builds the fixed tree of fields a
' template can use. TemplateOpen asks the user for a template in a modal dialog, stores its id and
' name in the form's shared fields and calls LoadTemplate. LoadTemplate reads the template's
' encoding, separator and field rows from the database, builds the field tree once through
' LoadDefaultTemplateFields, binds the fields sorted by position to the grid and adds one filter
' field per selected field. WorkStarted, set at the end of a successful load, is what Visibility
' uses to swap the start panel for the field editor. Column positions are checked for uniqueness
' as each cell is edited (ValidatingEditor) and again across the whole grid (ValidateGrid).
Imports ObdaBex.Workspace
Imports ObdaBex.Utilities.Types
Imports ObdaBex.Functions
Imports ObdaBex.Utilities
Imports ObdaBex.Database
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Partial Public Class frmDocumentExport
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables"
#End Region

#Region "Controls"
#End Region

#Region "Subs"

    ''' <summary>
    ''' Shows the template picker modally and reloads only when the user confirms with OK; on Cancel
    ''' the current template, grid and labels stay as they were.
    ''' </summary>
    Private Sub TemplateOpen()
        Dim frm As New frmDocumentExportTemplate

        If frm.ShowDialog = DialogResult.OK Then
            ' LoadTemplate reads TemplateID and TemplateName rather than taking parameters, so
            ' both must be stored before the call below.
            TemplateID = frm.Template_ID
            TemplateName = frm.TemplateName
            Call LoadTemplate()
        End If
    End Sub

    ''' <summary>
    ''' Fills the form from the template held in TemplateID, or prepares an empty field set when no
    ''' id is set. Any exception is passed to Message(ex, True), and every step after the failing
    ''' one is skipped, so the save buttons and WorkStarted keep their earlier state.
    ''' </summary>
    Private Sub LoadTemplate()

        Try
            ' Comparing with Nothing tests for the default value of TemplateID's type (zero for a
            ' number). In that case both queries are skipped and dtActiveTemplateFields keeps
            ' whatever it already held.
            If TemplateID <> Nothing Then
                sSQL = "SELECT * FROM export_template WHERE id = " & TemplateID
                Dim dr As DataRow = Common.GetDataRow(sSQL)
                ' IIf evaluates both branches, which is harmless here because both are plain
                ' values. A database null encoding falls back to 65001, the same default used
                ' below when no template was read.
                lookUpEncoding.EditValue = IIf(dr("encoding") IsNot DBNull.Value, dr("encoding"), 65001)
                ' ToString turns a null separator into empty text instead of raising an error.
                txtSeperator.Text = dr("separator").ToString

                sSQL = "SELECT * FROM export_template_field WHERE export_template_id = " & CStr(TemplateID) & ""
                ' Replaces the active field table with this template's saved field rows, so fields
                ' chosen before the reload are dropped.
                dtActiveTemplateFields = Common.GetDataTable(sSQL)
            End If

            ' Also runs when no template id was given, so the encoding lookup always ends with a
            ' value after a load.
            If lookUpEncoding.EditValue Is Nothing Then
                lookUpEncoding.EditValue = 65001
            End If

            ' The tree of available fields is built only once per form instance. The flag is set
            ' at the end of LoadDefaultTemplateFields, so loading another template does not append
            ' a second copy of every node.
            If DefaultTemplatesLoaded = False Then
                LoadDefaultTemplateFields()
            End If

            Dim dv As New DataView(dtActiveTemplateFields)
            ' The rows are sorted by position ascending. ToTable then copies them in that order,
            ' so stored positions 3, 1, 2 appear in the grid as the rows with positions 1, 2, 3.
            dv.Sort = " position ASC "
            ' From here dtActiveTemplateFields refers to the sorted copy, and this copy is the
            ' table the grid edits.
            dtActiveTemplateFields = dv.ToTable
            gridActiveTemplateFields.DataSource = dtActiveTemplateFields

            If dtActiveTemplateFields IsNot Nothing Then
                ' Creates one filter field per selected field. The caption is looked up from the
                ' field key stored in field_name, for example "vwDocument.balance".
                For Each dr As DataRow In dtActiveTemplateFields.Rows
                    GenerateFilterField(dr("field_name").ToString, GetFilterFieldCaption(dr("field_name").ToString))
                Next
            End If

            ' The label shows a fixed prefix followed by the template name, which was set by
            ' TemplateOpen or earlier.
            lbl_export_template.Text = "Predložak: " & TemplateName
            ' The selected field count comes from the table's rows. It is the same number the grid
            ' view reports just after binding.
            lblSelectedFieldsCount.Text = DBNullStr(dtActiveTemplateFields.Rows.Count)

            ' Removing a field needs a row to remove, so the unselect button is disabled while the
            ' grid is empty.
            If viewActiveTemplateFields.RowCount = 0 Then
                pb_unselect_field.Enabled = False
            Else
                pb_unselect_field.Enabled = True
            End If

            ' Both save actions are enabled after any load that reaches this point, including one
            ' without a stored template id.
            BarBtnSaveAs.Enabled = True
            BarBtnSave.Enabled = True

            ' Set last, so it becomes True only when the whole load succeeded; Visibility reads it
            ' to decide which panel to show.
            WorkStarted = True
        Catch ex As Exception
            Call Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Shows exactly one of the start panel and the field group, chosen by WorkStarted. When a
    ''' document table exists, the caption reports its row count: with 25 rows it reads
    ''' "Pripremljeno je 25 predmeta za export...". Without that table the caption keeps its
    ''' previous text.
    ''' </summary>
    Public Sub Visibility()
        PanelStart.Visible = Not WorkStarted
        groupFields.Visible = WorkStarted

        If dtDocuments IsNot Nothing Then
            lblStartCaption.Text = String.Format("Pripremljeno je {0} predmeta za export. Odaberite opciju:", dtDocuments.Rows.Count.ToString)
        End If
    End Sub

    'Checks if any position has repeating value
    Private Sub viewActiveTemplateFields_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles viewActiveTemplateFields.ValidatingEditor
        ' The event is raised by the grid view of active fields, so the sender gives access to the
        ' focused column and row.
        Dim currentView As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        ' Expects the view's data source to be a DataView. Indexes into this view are compared
        ' below with the data source index of the focused row.
        Dim dv = TryCast(TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView).DataSource, DataView)
        ' Only edits in the position column are checked; values in any other column pass
        ' unchanged.
        If currentView.FocusedColumn.FieldName = "position" Then
            ' Values are compared as text. The new value conflicts only if its string form equals
            ' another row's stored position, so entering 3 is rejected when another row already
            ' holds 3.
            Dim val As String = e.Value.ToString
            For i As Integer = 0 To dv.Count - 1 Step 1
                ' The row being edited is skipped. Otherwise re-entering a row's own current
                ' position would be reported as a clash with itself.
                If i = currentView.GetDataSourceRowIndex(currentView.FocusedRowHandle) Then
                    Continue For
                End If

                If dv(i)("position").ToString = val Then
                    ' Marking the value invalid with an error text makes the grid reject the edit
                    ' and show the text. The check stops at the first conflicting row.
                    e.ErrorText = "Postoji stupac s istom pozicijom"
                    e.Valid = False
                    Exit Sub
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Checks every row before the grid is used and returns True only when each position is filled,
    ''' at least 1, and not shared with another row. It shows a message for the first problem found
    ''' and returns False. An empty grid returns True because neither loop runs. The duplicate
    ''' search compares each row with all rows, so the work grows with the square of the row count.
    ''' </summary>
    Private Function ValidateGrid() As Boolean
        For r As Integer = 0 To viewActiveTemplateFields.DataRowCount - 1
            ' The null test has to come first, because converting a null cell to Integer on the
            ' next step would raise an error.
            If IsDBNull(viewActiveTemplateFields.GetRowCellValue(r, "position")) Then
                MessageBox.Show("Postoje pozicije stupca bez navedene vrijednosti.")
                Return False
            End If

            ' The cell value is converted implicitly from Object to Integer.
            Dim i As Integer = viewActiveTemplateFields.GetRowCellValue(r, "position")

            ' Rejects any value below 1, including negative numbers, even though the message
            ' mentions only 0.
            If i < 1 Then
                MessageBox.Show("Postoje pozicije stupaca sa vrijednosti 0.")
                Return False
            End If

            ' The count includes row r itself, so one match is normal and a second match means a
            ' duplicate. With positions 1, 2, 2, checking row 1 counts rows 1 and 2, reaches 2,
            ' and the grid fails validation.
            Dim countDupl As Integer = 0
            For x As Integer = 0 To viewActiveTemplateFields.DataRowCount - 1
                ' Null cells are skipped before the comparison. The two cell values are compared
                ' as Objects, which Visual Basic does late-bound by value.
                If Not IsDBNull(viewActiveTemplateFields.GetRowCellValue(x, "position")) AndAlso viewActiveTemplateFields.GetRowCellValue(x, "position") = viewActiveTemplateFields.GetRowCellValue(r, "position") Then
                    countDupl = countDupl + 1
                    If countDupl > 1 Then
                        MessageBox.Show("Postoje pozicije stupaca sa istom vrijednosti.")
                        Return False
                    End If
                End If
            Next
        Next

        Return True
    End Function

    ''' <summary>
    ''' Builds the fixed tree of fields a template can choose from. Each node carries two values: a
    ''' caption and a key. Group nodes have a key without a dot, and leaf keys have the form
    ''' source.column, for example "vwDocument.case_number". Nodes appended with a Nothing parent
    ''' become root groups, and nested groups are appended under their group node.
    ''' </summary>
    Private Sub LoadDefaultTemplateFields()
        ' Node additions are batched between BeginUnboundLoad and the EndUnboundLoad call at the
        ' end of this method. The two calls must stay paired, and every AppendNode must stay
        ' between them.
        treelist_template_fields.BeginUnboundLoad()

        Dim parent As TreeListNode = Nothing
        ' The order of values in each array follows the tree's columns: caption first, then key.
        ' The returned node is kept so that its children can be attached to it.
        Dim iDocument = treelist_template_fields.AppendNode(New Object() {"Predmet", "vwDocument"}, parent)

        treelist_template_fields.AppendNode(New Object() {"Broj", "vwDocument.case_number"}, iDocument)
        treelist_template_fields.AppendNode(New Object() {"Vezni broj", "vwDocument.midfielder_number"}, iDocument)
        treelist_template_fields.AppendNode(New Object() {"Interni broj", "vwDocument.internal_number"}, iDocument)
        treelist_template_fields.AppendNode(New Object() {"Datum preuzimanja", "vwDocument.takeover_date"}, iDocument)
        treelist_template_fields.AppendNode(New Object() {"Spis kod odvjetnika", "vwDocument.legal_case_number"}, iDocument)
        treelist_template_fields.AppendNode(New Object() {"Status", "vwDocument.status_name"}, iDocument)
        treelist_template_fields.AppendNode(New Object() {"Datum statusa", "vwDocument.status_date"}, iDocument)
        treelist_template_fields.AppendNode(New Object() {"Minimalna naplata", "vwDocument.minimum_payment"}, iDocument)
        treelist_template_fields.AppendNode(New Object() {"Dug", "vwDocument.debt_total"}, iDocument)
        treelist_template_fields.AppendNode(New Object() {"Uplata", "vwDocument.payment_total"}, iDocument)
        treelist_template_fields.AppendNode(New Object() {"Preostali dug", "vwDocument.balance"}, iDocument)
        treelist_template_fields.AppendNode(New Object() {"Realizacija aktivnosti", "vwDocument.implementation_activity_name"}, iDocument)
        treelist_template_fields.AppendNode(New Object() {"Strategija kontaktiranja", "vwDocument.contact_strategy_name"}, iDocument)

        ' A nested group under the document node. Its children use the same vwDocument prefix as
        ' the plain document fields.
        Dim iDocumentOptionalFields = treelist_template_fields.AppendNode(New Object() {"Dodatna polja", "case_optional_fields"}, iDocument)

        ' Ten fields each of the text, number, date and bit kinds follow, numbered 1 to 10. The
        ' same set is repeated under the person group.
        treelist_template_fields.AppendNode(New Object() {"Text1", "vwDocument.text1"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Text2", "vwDocument.text2"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Text3", "vwDocument.text3"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Text4", "vwDocument.text4"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Text5", "vwDocument.text5"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Text6", "vwDocument.text6"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Text7", "vwDocument.text7"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Text8", "vwDocument.text8"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Text9", "vwDocument.text9"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Text10", "vwDocument.text10"}, iDocumentOptionalFields)

        treelist_template_fields.AppendNode(New Object() {"Num1", "vwDocument.num1"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Num2", "vwDocument.num2"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Num3", "vwDocument.num3"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Num4", "vwDocument.num4"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Num5", "vwDocument.num5"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Num6", "vwDocument.num6"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Num7", "vwDocument.num7"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Num8", "vwDocument.num8"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Num9", "vwDocument.num9"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Num10", "vwDocument.num10"}, iDocumentOptionalFields)

        treelist_template_fields.AppendNode(New Object() {"Date1", "vwDocument.date1"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Date2", "vwDocument.date2"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Date3", "vwDocument.date3"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Date4", "vwDocument.date4"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Date5", "vwDocument.date5"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Date6", "vwDocument.date6"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Date7", "vwDocument.date7"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Date8", "vwDocument.date8"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Date9", "vwDocument.date9"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Date10", "vwDocument.date10"}, iDocumentOptionalFields)

        treelist_template_fields.AppendNode(New Object() {"Bit1", "vwDocument.bit1"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Bit2", "vwDocument.bit2"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Bit3", "vwDocument.bit3"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Bit4", "vwDocument.bit4"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Bit5", "vwDocument.bit5"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Bit6", "vwDocument.bit6"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Bit7", "vwDocument.bit7"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Bit8", "vwDocument.bit8"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Bit9", "vwDocument.bit9"}, iDocumentOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Bit10", "vwDocument.bit10"}, iDocumentOptionalFields)

        ' Root group for person fields. Its leaf keys use the Person prefix, except the last leaf
        ' before the optional fields.
        Dim iPerson = treelist_template_fields.AppendNode(New Object() {"Osoba", "Person"}, parent)
        treelist_template_fields.AppendNode(New Object() {"Naziv", "Person.name"}, iPerson)
        treelist_template_fields.AppendNode(New Object() {"Adresa", "Person.address"}, iPerson)
        treelist_template_fields.AppendNode(New Object() {"Pošta", "Person.zipcode"}, iPerson)
        treelist_template_fields.AppendNode(New Object() {"Mjesto", "Person.city_id"}, iPerson)
        treelist_template_fields.AppendNode(New Object() {"Adresa prebivališta", "Person.residence_address"}, iPerson)
        treelist_template_fields.AppendNode(New Object() {"Pošta prebivališta", "Person.residence_zipcode"}, iPerson)
        treelist_template_fields.AppendNode(New Object() {"Mjesto prebivališta", "Person.residence_city_id"}, iPerson)
        treelist_template_fields.AppendNode(New Object() {"OIB", "Person.id_number"}, iPerson)
        treelist_template_fields.AppendNode(New Object() {"MB", "Person.id_number2"}, iPerson)
        treelist_template_fields.AppendNode(New Object() {"Rođendan", "Person.birthday"}, iPerson)
        treelist_template_fields.AppendNode(New Object() {"Broj djece", "Person.children"}, iPerson)
        treelist_template_fields.AppendNode(New Object() {"Tip osobe", "Person.person_type_id"}, iPerson)
        treelist_template_fields.AppendNode(New Object() {"Telefon", "Person.phone_preview"}, iPerson)
        treelist_template_fields.AppendNode(New Object() {"Mobitel", "Person.cell_phone_preview"}, iPerson)
        treelist_template_fields.AppendNode(New Object() {"Email", "Person.email_preview"}, iPerson)
        treelist_template_fields.AppendNode(New Object() {"Osoba je u procesu provjere podataka", "Person.data_check_requested"}, iPerson)
        ' This leaf sits under the person group but its key uses the vwDocumentPerson prefix. A
        ' leaf's key prefix therefore does not always match its group's key.
        treelist_template_fields.AppendNode(New Object() {"Funkcija osobe", "vwDocumentPerson.debtor_position_id"}, iPerson)

        Dim iPersonOptionalFields = treelist_template_fields.AppendNode(New Object() {"Dodatna polja", "person_optional_fields"}, iPerson)

        treelist_template_fields.AppendNode(New Object() {"Text1", "Person.text1"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Text2", "Person.text2"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Text3", "Person.text3"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Text4", "Person.text4"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Text5", "Person.text5"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Text6", "Person.text6"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Text7", "Person.text7"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Text8", "Person.text8"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Text9", "Person.text9"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Text10", "Person.text10"}, iPersonOptionalFields)

        treelist_template_fields.AppendNode(New Object() {"Num1", "Person.num1"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Num2", "Person.num2"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Num3", "Person.num3"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Num4", "Person.num4"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Num5", "Person.num5"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Num6", "Person.num6"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Num7", "Person.num7"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Num8", "Person.num8"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Num9", "Person.num9"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Num10", "Person.num10"}, iPersonOptionalFields)

        treelist_template_fields.AppendNode(New Object() {"Date1", "Person.date1"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Date2", "Person.date2"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Date3", "Person.date3"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Date4", "Person.date4"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Date5", "Person.date5"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Date6", "Person.date6"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Date7", "Person.date7"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Date8", "Person.date8"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Date9", "Person.date9"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Date10", "Person.date10"}, iPersonOptionalFields)

        treelist_template_fields.AppendNode(New Object() {"Bit1", "Person.bit1"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Bit2", "Person.bit2"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Bit3", "Person.bit3"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Bit4", "Person.bit4"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Bit5", "Person.bit5"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Bit6", "Person.bit6"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Bit7", "Person.bit7"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Bit8", "Person.bit8"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Bit9", "Person.bit9"}, iPersonOptionalFields)
        treelist_template_fields.AppendNode(New Object() {"Bit10", "Person.bit10"}, iPersonOptionalFields)

        ' The group key Person_payment is not a prefix of its children, whose keys use
        ' vwDocumentPerson and annuity.
        Dim iPerson_Payment = treelist_template_fields.AppendNode(New Object() {"Otplata duga", "Person_payment"}, parent)
        treelist_template_fields.AppendNode(New Object() {"Maksimalna naplata", "vwDocumentPerson.maximum_payment"}, iPerson_Payment)
        treelist_template_fields.AppendNode(New Object() {"Otpust duga", "vwDocumentPerson.payment_discount"}, iPerson_Payment)
        treelist_template_fields.AppendNode(New Object() {"Nagodbeni iznos", "vwDocumentPerson.settlement_amount"}, iPerson_Payment)
        treelist_template_fields.AppendNode(New Object() {"Vrsta nagodbe", "vwDocumentPerson.settlement_type_name"}, iPerson_Payment)
        treelist_template_fields.AppendNode(New Object() {"Datum potpisane nagodbe", "vwDocumentPerson.settlement_date"}, iPerson_Payment)
        treelist_template_fields.AppendNode(New Object() {"Rok plaćanja", "vwDocumentPerson.payment_deadline"}, iPerson_Payment)
        treelist_template_fields.AppendNode(New Object() {"Valuta", "vwDocumentPerson.currency_id"}, iPerson_Payment)
        treelist_template_fields.AppendNode(New Object() {"Provizija", "vwDocumentPerson.commission_fee"}, iPerson_Payment)
        treelist_template_fields.AppendNode(New Object() {"Razlog odbijanja ponude", "vwDocumentPerson.bid_rejection_reason_name"}, iPerson_Payment)
        treelist_template_fields.AppendNode(New Object() {"Strategija odbijene ponude", "vwDocumentPerson.bid_rejection_strategy_name"}, iPerson_Payment)
        treelist_template_fields.AppendNode(New Object() {"Način otplate duga", "vwDocumentPerson.payment_type"}, iPerson_Payment)
        ' The three annuity leaves are the only keys in the tree with the annuity prefix.
        treelist_template_fields.AppendNode(New Object() {"Broj rata", "annuity.annuity_count"}, iPerson_Payment)
        treelist_template_fields.AppendNode(New Object() {"Visina rate", "annuity.annuity_amount"}, iPerson_Payment)
        treelist_template_fields.AppendNode(New Object() {"Datum rate", "annuity.annuity_date"}, iPerson_Payment)
        treelist_template_fields.AppendNode(New Object() {"Dug", "vwDocumentPerson.debt"}, iPerson_Payment)
        treelist_template_fields.AppendNode(New Object() {"Kamata", "vwDocumentPerson.interest"}, iPerson_Payment)
        treelist_template_fields.AppendNode(New Object() {"Uplaćeno", "vwDocumentPerson.payment_amount"}, iPerson_Payment)
        treelist_template_fields.AppendNode(New Object() {"Ostatak duga", "vwDocumentPerson.balance"}, iPerson_Payment)
        treelist_template_fields.AppendNode(New Object() {"Naplaćena provizija", "vwDocumentPerson.payment_provision"}, iPerson_Payment)
        treelist_template_fields.AppendNode(New Object() {"Preostala provizija", "vwDocumentPerson.balance_provision"}, iPerson_Payment)
        treelist_template_fields.AppendNode(New Object() {"Naplaćena provizija klijent", "vwDocumentPerson.payment_provision_client"}, iPerson_Payment)
        treelist_template_fields.AppendNode(New Object() {"Preostala provizija klijent", "vwDocumentPerson.balance_provision_client"}, iPerson_Payment)
        treelist_template_fields.AppendNode(New Object() {"Komentar", "vwDocumentPerson.comment"}, iPerson_Payment)

        ' Root group for action fields, followed by two nested subgroups: totals and last action.
        Dim iAction = treelist_template_fields.AppendNode(New Object() {"Radnja", "vwDocumentAction"}, parent)
        treelist_template_fields.AppendNode(New Object() {"Datum radnje", "vwDocumentAction.action_date"}, iAction)
        treelist_template_fields.AppendNode(New Object() {"Djelatnik", "vwDocumentAction.user_display_name"}, iAction)
        treelist_template_fields.AppendNode(New Object() {"Naziv", "vwDocumentAction.action_name"}, iAction)
        treelist_template_fields.AppendNode(New Object() {"Opis", "vwDocumentAction.description"}, iAction)
        treelist_template_fields.AppendNode(New Object() {"Puni naziv", "vwDocumentAction.action_full_name"}, iAction)

        ' Subgroup holding a single count field under the action_total prefix.
        Dim iActionTotal = treelist_template_fields.AppendNode(New Object() {"Ukupno", "action_total"}, iAction)
        treelist_template_fields.AppendNode(New Object() {"Ukupno radnji", "action_total.action_count"}, iActionTotal)

        ' Mirrors the five action columns above under the last_action prefix, so the captions
        ' repeat but the keys differ.
        Dim iActionLast = treelist_template_fields.AppendNode(New Object() {"Zadnja radnja", "last_action"}, iAction)
        treelist_template_fields.AppendNode(New Object() {"Datum radnje", "last_action.action_date"}, iActionLast)
        treelist_template_fields.AppendNode(New Object() {"Djelatnik", "last_action.user_display_name"}, iActionLast)
        treelist_template_fields.AppendNode(New Object() {"Naziv", "last_action.action_name"}, iActionLast)
        treelist_template_fields.AppendNode(New Object() {"Opis", "last_action.description"}, iActionLast)
        treelist_template_fields.AppendNode(New Object() {"Puni naziv", "last_action.action_full_name"}, iActionLast)

        ' Root group for communication fields, all under the vwCommunication prefix except its
        ' totals subgroup.
        Dim iCommunication = treelist_template_fields.AppendNode(New Object() {"Komunikacija", "vwCommunication"}, parent)
        treelist_template_fields.AppendNode(New Object() {"Tip", "vwCommunication.type"}, iCommunication)
        treelist_template_fields.AppendNode(New Object() {"Smjer", "vwCommunication.direction"}, iCommunication)
        treelist_template_fields.AppendNode(New Object() {"Datum", "vwCommunication.send_received"}, iCommunication)
        treelist_template_fields.AppendNode(New Object() {"Od/Za", "vwCommunication.from_to"}, iCommunication)
        treelist_template_fields.AppendNode(New Object() {"Naslov", "vwCommunication.subject"}, iCommunication)
        treelist_template_fields.AppendNode(New Object() {"Tijelo poruke", "vwCommunication.body"}, iCommunication)
        treelist_template_fields.AppendNode(New Object() {"Poslana", "vwCommunication.processed"}, iCommunication)
        treelist_template_fields.AppendNode(New Object() {"Datum slanja", "vwCommunication.date_processed"}, iCommunication)
        treelist_template_fields.AppendNode(New Object() {"Djelatnik", "vwCommunication.user_display_name"}, iCommunication)
        treelist_template_fields.AppendNode(New Object() {"Početno vrijeme", "vwCommunication.start_time"}, iCommunication)
        treelist_template_fields.AppendNode(New Object() {"Završno vrijeme", "vwCommunication.end_time"}, iCommunication)
        treelist_template_fields.AppendNode(New Object() {"Trajanje (sec)", "vwCommunication.duration"}, iCommunication)
        treelist_template_fields.AppendNode(New Object() {"Status", "vwCommunication.state"}, iCommunication)
        treelist_template_fields.AppendNode(New Object() {"Lokalni broj", "vwCommunication.local_number"}, iCommunication)

        ' Four count leaves, one per kind plus an overall total, share the communication_total
        ' prefix.
        Dim iCommunicationTotal = treelist_template_fields.AppendNode(New Object() {"Ukupno", "communication_total"}, iCommunication)
        treelist_template_fields.AppendNode(New Object() {"Poziv", "communication_total.call_count"}, iCommunicationTotal)
        treelist_template_fields.AppendNode(New Object() {"SMS", "communication_total.sms_count"}, iCommunicationTotal)
        treelist_template_fields.AppendNode(New Object() {"Mail", "communication_total.mail_count"}, iCommunicationTotal)
        treelist_template_fields.AppendNode(New Object() {"Sve", "communication_total.total_count"}, iCommunicationTotal)

        ' The finance root has no leaves of its own, only the debt and payment subgroups appended
        ' below.
        Dim iAccounting = treelist_template_fields.AppendNode(New Object() {"Financije", "finance"}, parent)

        Dim iDebt = treelist_template_fields.AppendNode(New Object() {"Dug", "vwDocumentTransaction"}, iAccounting)
        treelist_template_fields.AppendNode(New Object() {"Naziv", "vwDocumentTransaction.name"}, iDebt)
        treelist_template_fields.AppendNode(New Object() {"Datum", "vwDocumentTransaction.transaction_date"}, iDebt)
        treelist_template_fields.AppendNode(New Object() {"Dospijeće", "vwDocumentTransaction.value_date"}, iDebt)
        treelist_template_fields.AppendNode(New Object() {"Datum kamate", "vwDocumentTransaction.interest_date"}, iDebt)
        treelist_template_fields.AppendNode(New Object() {"Kamata se obračunava", "vwDocumentTransaction.interest_is_calculated"}, iDebt)
        treelist_template_fields.AppendNode(New Object() {"Iznos", "vwDocumentTransaction.amount"}, iDebt)
        treelist_template_fields.AppendNode(New Object() {"Valuta šifra", "vwDocumentTransaction.currency_code"}, iDebt)
        treelist_template_fields.AppendNode(New Object() {"Valuta naziv", "vwDocumentTransaction.currency_name"}, iDebt)
        treelist_template_fields.AppendNode(New Object() {"Dug je aktivan", "vwDocumentTransaction.active"}, iDebt)

        ' The subgroup key is debt_total, while its children use the transaction_total prefix.
        Dim iDebtSummary = treelist_template_fields.AppendNode(New Object() {"Ukupno", "debt_total"}, iDebt)
        treelist_template_fields.AppendNode(New Object() {"Ukupan dug", "transaction_total.transaction_sum"}, iDebtSummary)
        treelist_template_fields.AppendNode(New Object() {"Broj glavnica", "transaction_total.transaction_count"}, iDebtSummary)

        Dim iPayment = treelist_template_fields.AppendNode(New Object() {"Uplata", "vwDocumentPayment"}, iAccounting)
        treelist_template_fields.AppendNode(New Object() {"Datum", "vwDocumentPayment.payment_date"}, iPayment)
        treelist_template_fields.AppendNode(New Object() {"Iznos", "vwDocumentPayment.amount"}, iPayment)
        treelist_template_fields.AppendNode(New Object() {"Opis", "vwDocumentPayment.description"}, iPayment)
        treelist_template_fields.AppendNode(New Object() {"Osoba", "vwDocumentPayment.person_name"}, iPayment)
        treelist_template_fields.AppendNode(New Object() {"Valuta šifra", "vwDocumentPayment.currency_code"}, iPayment)
        treelist_template_fields.AppendNode(New Object() {"Valuta naziv", "vwDocumentPayment.currency_name"}, iPayment)
        treelist_template_fields.AppendNode(New Object() {"Uplata je aktivna", "vwDocumentPayment.active"}, iPayment)

        ' The payment totals subgroup key matches its children's payment_total prefix.
        Dim iPaymentSummary = treelist_template_fields.AppendNode(New Object() {"Ukupno", "payment_total"}, iPayment)
        treelist_template_fields.AppendNode(New Object() {"Ukupna uplaćeno", "payment_total.payment_sum"}, iPaymentSummary)
        treelist_template_fields.AppendNode(New Object() {"Broj uplata", "payment_total.payment_count"}, iPaymentSummary)

        ' Root group for contact results, with a nested subgroup that mirrors its four columns
        ' under the last_contact_result prefix.
        Dim iContactResult = treelist_template_fields.AppendNode(New Object() {"Rezultat kontakta", "vwDocumentPersonContactResult"}, parent)
        treelist_template_fields.AppendNode(New Object() {"Rezultat", "vwDocumentPersonContactResult.contact_result_name"}, iContactResult)
        treelist_template_fields.AppendNode(New Object() {"Datum", "vwDocumentPersonContactResult.contact_date"}, iContactResult)
        treelist_template_fields.AppendNode(New Object() {"Ishod", "vwDocumentPersonContactResult.outcome"}, iContactResult)
        treelist_template_fields.AppendNode(New Object() {"Komentar", "vwDocumentPersonContactResult.comment"}, iContactResult)

        Dim iContactResultLast = treelist_template_fields.AppendNode(New Object() {"Zadnji rezultat kontakta", "last_contact_result"}, iContactResult)
        treelist_template_fields.AppendNode(New Object() {"Rezultat", "last_contact_result.contact_result_name"}, iContactResultLast)
        treelist_template_fields.AppendNode(New Object() {"Datum", "last_contact_result.contact_date"}, iContactResultLast)
        treelist_template_fields.AppendNode(New Object() {"Ishod", "last_contact_result.outcome"}, iContactResultLast)
        treelist_template_fields.AppendNode(New Object() {"Komentar", "last_contact_result.comment"}, iContactResultLast)

        ' Closes the batch opened at the start of the method so that the tree shows all appended
        ' nodes.
        treelist_template_fields.EndUnboundLoad()

        ' Set only after the tree is complete, so LoadTemplate builds the tree once per form
        ' instance.
        DefaultTemplatesLoaded = True
    End Sub


#End Region
End Class
