' Builds a tree of report fields that a user can pick from, and hands the chosen field's
' identifier and format string to whoever handles OnAddField. Initialize calls FillTree. FillTree
' first loads the project's extended-field definitions through GetProjectFields, then fills a flat
' DataTable whose id and parent_id columns nest the fixed case, person and extended-field entries,
' and binds it to T1. IsProjectFieldActive and GetProjectFieldCaption read what GetProjectFields
' stored in ProjectFieldsTB, so that load has to come first. Double-click, the pb_add bar item and
' AddSelectedField all go through AddField, which raises the event only for leaf entries.
Imports System.ComponentModel
Imports ObdaBex.Database
Imports ObdaBex.Functions
Imports DevExpress.XtraTreeList.Nodes

''' <summary>
''' DefaultEvent makes OnAddField the event the Windows Forms designer wires up when the control is
''' double-clicked on a form.
''' </summary>
<DefaultEvent("OnAddField")>
Public Class ReportFieldsControl

    ''' <summary>
    ''' FieldName carries the selected row's id, such as "vwdocument.debt_total", which joins the
    ''' view and the column with a dot. Format is the row's format text, for example "n2" or
    ''' "dd.MM.yyyy", passed on unchanged.
    ''' </summary>
    Public Event OnAddField(ByVal source As Object, ByVal e As EventArgs, ByVal FieldName As String, ByVal Format As String)

    ''' <summary>
    ''' FillTree reads this property, so it has to be set before Initialize. Changing it afterwards
    ''' has no effect on the tree until Initialize runs again.
    ''' </summary>
    Public Property ProjectId As Long? 'Ako je je postavljen, punit će polja definirana u projektu.

    ''' <summary>
    ''' Holds the field and caption rows for the current project. It stays Nothing until a load
    ''' happens with a ProjectId, and while it is Nothing every extended slot counts as active.
    ''' </summary>
    Private ProjectFieldsTB As DataTable = Nothing

    Public Sub Initialize()
        ' Returning in design mode keeps the designer from running the project query or building
        ' the tree.
        If Me.DesignMode Then Exit Sub

        FillTree()
    End Sub

    Private Sub FillTree()


        ' Must run before any IsProjectFieldActive or GetProjectFieldCaption call below, because
        ' both read ProjectFieldsTB.
        GetProjectFields()

        ' Each array passed to AddDataRow follows the column order added here: id, parent_id,
        ' caption, then an optional format and an optional is_field marker. parent_id points at a
        ' group row's id, and "case" has no parent.
        Dim dtFields = New DataTable
        With dtFields.Columns
            .Add("id")
            .Add("parent_id")
            .Add("name")
            .Add("format")
            .Add("is_field")
        End With

        'Predmet
        AddDataRow(dtFields, {"case", Nothing, "Predmet"})
        AddDataRow(dtFields, {"vwdocument.case_id", "case", "Broj"})
        AddDataRow(dtFields, {"vwdocument.case_number", "case", "Puni broj"})
        AddDataRow(dtFields, {"vwdocument.project_name", "case", "Projekt"})
        AddDataRow(dtFields, {"vwdocument.action_name", "case", "Zadnja radnja"})
        AddDataRow(dtFields, {"vwdocument.status_name", "case", "Status"})
        ' "dd.MM.yyyy" is a .NET custom date format that writes day and month as two digits each
        ' and a four-digit year, separated by dots.
        AddDataRow(dtFields, {"vwdocument.status_date", "case", "Datum statusa", "dd.MM.yyyy"})
        AddDataRow(dtFields, {"vwdocument.partner_name", "case", "Partner"})
        AddDataRow(dtFields, {"vwdocument.internal_number", "case", "Interni broj"})
        AddDataRow(dtFields, {"vwdocument.midfielder_number", "case", "Vezni broj"})
        AddDataRow(dtFields, {"vwdocument.legal_case_number", "case", "Spis kod odvjetnika"})
        AddDataRow(dtFields, {"vwdocument.takeover_date", "case", "Datum preuzimanja"})

        ' "n2" is the standard numeric format with group separators and two decimals, so 1234.5
        ' shows as 1,234.50 under an English culture. "n3", used further down, keeps three
        ' decimals.
        AddDataRow(dtFields, {"vwdocument.debt_total", "case", "Ukupan dug", "n2"})
        AddDataRow(dtFields, {"vwdocument.payment_total", "case", "Ukupno uplaćeno", "n2"})
        AddDataRow(dtFields, {"vwdocument.balance", "case", "Preostali dug", "n2"})
        AddDataRow(dtFields, {"vwdocument.minimum_payment", "case", "Minimalna naplata", "n2"})

        AddDataRow(dtFields, {"vwdocument.workflow_item_name", "case", "Pozicija u dijagramu"})
        AddDataRow(dtFields, {"vwdocument.contact_strategy_name", "case", "Strategija kontaktiranja"})
        AddDataRow(dtFields, {"vwdocument.implementation_activity_name", "case", "Realizacija aktivnosti"})

        'Dodatni podaci predmeta
        AddDataRow(dtFields, {"case_extend", "case", "Dodatni podaci", "", "N"})

        'Text
        AddDataRow(dtFields, {"case_extend_text", "case_extend", "Text", "", "N"})
        ' Each of the ten slots per type is added only when the project defines it with a
        ' non-empty caption. With no ProjectId all ten appear, captioned with the raw slot name
        ' such as "text1".
        If IsProjectFieldActive("text1") Then AddDataRow(dtFields, {"vwdocument.text1", "case_extend_text", GetProjectFieldCaption("text1")})
        If IsProjectFieldActive("text2") Then AddDataRow(dtFields, {"vwdocument.text2", "case_extend_text", GetProjectFieldCaption("text2")})
        If IsProjectFieldActive("text3") Then AddDataRow(dtFields, {"vwdocument.text3", "case_extend_text", GetProjectFieldCaption("text3")})
        If IsProjectFieldActive("text4") Then AddDataRow(dtFields, {"vwdocument.text4", "case_extend_text", GetProjectFieldCaption("text4")})
        If IsProjectFieldActive("text5") Then AddDataRow(dtFields, {"vwdocument.text5", "case_extend_text", GetProjectFieldCaption("text5")})
        If IsProjectFieldActive("text6") Then AddDataRow(dtFields, {"vwdocument.text6", "case_extend_text", GetProjectFieldCaption("text6")})
        If IsProjectFieldActive("text7") Then AddDataRow(dtFields, {"vwdocument.text7", "case_extend_text", GetProjectFieldCaption("text7")})
        If IsProjectFieldActive("text8") Then AddDataRow(dtFields, {"vwdocument.text8", "case_extend_text", GetProjectFieldCaption("text8")})
        If IsProjectFieldActive("text9") Then AddDataRow(dtFields, {"vwdocument.text9", "case_extend_text", GetProjectFieldCaption("text9")})
        If IsProjectFieldActive("text10") Then AddDataRow(dtFields, {"vwdocument.text10", "case_extend_text", GetProjectFieldCaption("text10")})

        'Num
        AddDataRow(dtFields, {"case_extend_num", "case_extend", "Num", "", "N"})
        ' Every extended numeric slot uses "n2", so each one is offered with two decimals.
        If IsProjectFieldActive("num1") Then AddDataRow(dtFields, {"vwdocument.num1", "case_extend_num", GetProjectFieldCaption("num1"), "n2"})
        If IsProjectFieldActive("num2") Then AddDataRow(dtFields, {"vwdocument.num2", "case_extend_num", GetProjectFieldCaption("num2"), "n2"})
        If IsProjectFieldActive("num3") Then AddDataRow(dtFields, {"vwdocument.num3", "case_extend_num", GetProjectFieldCaption("num3"), "n2"})
        If IsProjectFieldActive("num4") Then AddDataRow(dtFields, {"vwdocument.num4", "case_extend_num", GetProjectFieldCaption("num4"), "n2"})
        If IsProjectFieldActive("num5") Then AddDataRow(dtFields, {"vwdocument.num5", "case_extend_num", GetProjectFieldCaption("num5"), "n2"})
        If IsProjectFieldActive("num6") Then AddDataRow(dtFields, {"vwdocument.num6", "case_extend_num", GetProjectFieldCaption("num6"), "n2"})
        If IsProjectFieldActive("num7") Then AddDataRow(dtFields, {"vwdocument.num7", "case_extend_num", GetProjectFieldCaption("num7"), "n2"})
        If IsProjectFieldActive("num8") Then AddDataRow(dtFields, {"vwdocument.num8", "case_extend_num", GetProjectFieldCaption("num8"), "n2"})
        If IsProjectFieldActive("num9") Then AddDataRow(dtFields, {"vwdocument.num9", "case_extend_num", GetProjectFieldCaption("num9"), "n2"})
        If IsProjectFieldActive("num10") Then AddDataRow(dtFields, {"vwdocument.num10", "case_extend_num", GetProjectFieldCaption("num10"), "n2"})

        'Date
        AddDataRow(dtFields, {"case_extend_date", "case_extend", "Date", "", "N"})
        If IsProjectFieldActive("date1") Then AddDataRow(dtFields, {"vwdocument.date1", "case_extend_date", GetProjectFieldCaption("date1"), "dd.MM.yyyy"})
        If IsProjectFieldActive("date2") Then AddDataRow(dtFields, {"vwdocument.date2", "case_extend_date", GetProjectFieldCaption("date2"), "dd.MM.yyyy"})
        If IsProjectFieldActive("date3") Then AddDataRow(dtFields, {"vwdocument.date3", "case_extend_date", GetProjectFieldCaption("date3"), "dd.MM.yyyy"})
        If IsProjectFieldActive("date4") Then AddDataRow(dtFields, {"vwdocument.date4", "case_extend_date", GetProjectFieldCaption("date4"), "dd.MM.yyyy"})
        If IsProjectFieldActive("date5") Then AddDataRow(dtFields, {"vwdocument.date5", "case_extend_date", GetProjectFieldCaption("date5"), "dd.MM.yyyy"})
        If IsProjectFieldActive("date6") Then AddDataRow(dtFields, {"vwdocument.date6", "case_extend_date", GetProjectFieldCaption("date6"), "dd.MM.yyyy"})
        If IsProjectFieldActive("date7") Then AddDataRow(dtFields, {"vwdocument.date7", "case_extend_date", GetProjectFieldCaption("date7"), "dd.MM.yyyy"})
        If IsProjectFieldActive("date8") Then AddDataRow(dtFields, {"vwdocument.date8", "case_extend_date", GetProjectFieldCaption("date8"), "dd.MM.yyyy"})
        If IsProjectFieldActive("date9") Then AddDataRow(dtFields, {"vwdocument.date9", "case_extend_date", GetProjectFieldCaption("date9"), "dd.MM.yyyy"})
        If IsProjectFieldActive("date10") Then AddDataRow(dtFields, {"vwdocument.date10", "case_extend_date", GetProjectFieldCaption("date10"), "dd.MM.yyyy"})

        'Bit
        AddDataRow(dtFields, {"case_extend_bit", "case_extend", "Logical", "", "N"})
        ' Logical slots are added without a format value.
        If IsProjectFieldActive("bit1") Then AddDataRow(dtFields, {"vwdocument.bit1", "case_extend_bit", GetProjectFieldCaption("bit1")})
        If IsProjectFieldActive("bit2") Then AddDataRow(dtFields, {"vwdocument.bit2", "case_extend_bit", GetProjectFieldCaption("bit2")})
        If IsProjectFieldActive("bit3") Then AddDataRow(dtFields, {"vwdocument.bit3", "case_extend_bit", GetProjectFieldCaption("bit3")})
        If IsProjectFieldActive("bit4") Then AddDataRow(dtFields, {"vwdocument.bit4", "case_extend_bit", GetProjectFieldCaption("bit4")})
        If IsProjectFieldActive("bit5") Then AddDataRow(dtFields, {"vwdocument.bit5", "case_extend_bit", GetProjectFieldCaption("bit5")})
        If IsProjectFieldActive("bit6") Then AddDataRow(dtFields, {"vwdocument.bit6", "case_extend_bit", GetProjectFieldCaption("bit6")})
        If IsProjectFieldActive("bit7") Then AddDataRow(dtFields, {"vwdocument.bit7", "case_extend_bit", GetProjectFieldCaption("bit7")})
        If IsProjectFieldActive("bit8") Then AddDataRow(dtFields, {"vwdocument.bit8", "case_extend_bit", GetProjectFieldCaption("bit8")})
        If IsProjectFieldActive("bit9") Then AddDataRow(dtFields, {"vwdocument.bit9", "case_extend_bit", GetProjectFieldCaption("bit9")})
        If IsProjectFieldActive("bit10") Then AddDataRow(dtFields, {"vwdocument.bit10", "case_extend_bit", GetProjectFieldCaption("bit10")})


        'Osoba
        AddDataRow(dtFields, {"vwdocumentperson", "case", "Osoba u predmetu", "", "N"})
        AddDataRow(dtFields, {"vwdocumentperson.debtor_position_name", "vwdocumentperson", "Vrsta osobe"})
        AddDataRow(dtFields, {"vwdocumentperson.maximum_payment", "vwdocumentperson", "Maksimalna naplata", "n2"})
        AddDataRow(dtFields, {"vwdocumentperson.payment_discount", "vwdocumentperson", "Otpust duga %", "n3"})
        AddDataRow(dtFields, {"vwdocumentperson.settlement_amount", "vwdocumentperson", "Nagodbeni iznos"})
        AddDataRow(dtFields, {"vwdocumentperson.settlement_type_name", "vwdocumentperson", "Naziv nagodbe"})
        AddDataRow(dtFields, {"vwdocumentperson.settlement_type_code", "vwdocumentperson", "Šifra nagodbe"})
        AddDataRow(dtFields, {"vwdocumentperson.settlement_date", "vwdocumentperson", "Datum nagodbe", "dd.MM.yyyy"})
        AddDataRow(dtFields, {"vwdocumentperson.payment_deadline", "vwdocumentperson", "Rok plaćanja", "dd.MM.yyyy"})
        AddDataRow(dtFields, {"vwdocumentperson.commission_fee", "vwdocumentperson", "Provizija", "n3"})
        AddDataRow(dtFields, {"vwdocumentperson.bid_rejection_reason_name", "vwdocumentperson", "Razlog odbijanja ponude"})
        AddDataRow(dtFields, {"vwdocumentperson.bid_rejection_strategy_name", "vwdocumentperson", "Strategija odbijene ponude"})
        AddDataRow(dtFields, {"vwdocumentperson.comment", "vwdocumentperson", "Komentar"})

        'Vrsta osobe
        AddDataRow(dtFields, {"vwperson", "case", "Podaci o osobi", "", "N"})
        AddDataRow(dtFields, {"vwperson.person_type_name", "vwperson", "Vrsta osobe"})

        AddDataRow(dtFields, {"vwperson.name", "vwperson", "Naziv osobe"})
        AddDataRow(dtFields, {"vwperson.address", "vwperson", "Adresa"})
        AddDataRow(dtFields, {"vwperson.city_name", "vwperson", "Mjesto"})
        AddDataRow(dtFields, {"vwperson.city_zip", "vwperson", "Poštanski broj"})
        AddDataRow(dtFields, {"vwperson.residence_address", "vwperson", "Adresa boravišta"})
        AddDataRow(dtFields, {"vwperson.residence_city_name", "vwperson", "Mjesto boravišta"})
        AddDataRow(dtFields, {"vwperson.residence_city_zip", "vwperson", "Poštanski broj boravišta"})
        AddDataRow(dtFields, {"vwperson.id_number", "vwperson", "OIB"})
        AddDataRow(dtFields, {"vwperson.id_number2", "vwperson", "MB"})
        AddDataRow(dtFields, {"vwperson.birthday", "vwperson", "Rođendan"})
        AddDataRow(dtFields, {"vwperson.children", "vwperson", "Broj djece"})
        AddDataRow(dtFields, {"vwperson.marital_status_name", "vwperson", "Bračni status"})
        AddDataRow(dtFields, {"vwperson.employment_status_name", "vwperson", "Status zaposlenja"})
        AddDataRow(dtFields, {"vwperson.educational_status_name", "vwperson", "Status obrazovanja"})
        AddDataRow(dtFields, {"vwperson.importance_status_name", "vwperson", "Važnost osobe"})
        AddDataRow(dtFields, {"vwperson.behavior_name", "vwperson", "Ponašanje osobe"})
        AddDataRow(dtFields, {"vwperson.employer_name", "vwperson", "Poslodavac"})
        AddDataRow(dtFields, {"vwperson.employer_address", "vwperson", "Adresa poslodavca"})

        ' The preview columns are offered as plain entries without a format.
        AddDataRow(dtFields, {"vwperson.additional_earnings_preview", "vwperson", "Dodatna primanja"})
        AddDataRow(dtFields, {"vwperson.real_estate_preview", "vwperson", "Nekretnine"})
        AddDataRow(dtFields, {"vwperson.moveable_property_preview", "vwperson", "Pokretnine"})
        AddDataRow(dtFields, {"vwperson.leadership_preview", "vwperson", "Vlasnici/direktori"})
        AddDataRow(dtFields, {"vwperson.assets_preview", "vwperson", "Imovina"})
        AddDataRow(dtFields, {"vwperson.account_preview", "vwperson", "Računi"})
        AddDataRow(dtFields, {"vwperson.employer_preview", "vwperson", "Poslodavci"})
        AddDataRow(dtFields, {"vwperson.email_preview", "vwperson", "E-mail adrese"})
        AddDataRow(dtFields, {"vwperson.phone_preview", "vwperson", "Telefoni"})
        AddDataRow(dtFields, {"vwperson.cell_phone_preview", "vwperson", "Mobiteli"})
        AddDataRow(dtFields, {"vwperson.fax_preview", "vwperson", "Fax"})


        ' Assigning a new data source replaces the previous one, so calling Initialize again
        ' rebuilds the whole tree, for example after ProjectId changes.
        T1.DataSource = dtFields
    End Sub

    ''' <summary>
    ''' Public entry point for a host form to add the current selection. It shares AddField's checks
    ''' with the double-click and bar-item paths.
    ''' </summary>
    Public Sub AddSelectedField()
        AddField()
    End Sub

    Private Sub T1_DoubleClick(sender As Object, e As EventArgs) Handles T1.DoubleClick
        AddField()
    End Sub

    Private Sub pb_add_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_add.ItemClick
        AddField()
    End Sub

    ''' <summary>
    ''' Only the first selected node is considered. A node with children is ignored, and so is any
    ''' node carrying an is_field value. That covers a group row such as "case_extend_num" even when
    ''' no num slot was added and it has no children. For a leaf such as "vwdocument.balance", the
    ''' event receives that id and "n2".
    ''' </summary>
    Private Sub AddField()
        Try
            If Not T1.Selection Is Nothing AndAlso T1.Selection.Count > 0 Then

                Dim Row As TreeListNode = T1.Selection(0)
                If Row.HasChildren Then Exit Sub

                If DBNullStr(Row.Item("is_field")) <> "" Then Exit Sub

                RaiseEvent OnAddField(Me, New EventArgs, Row.Item("id"), DBNullStr(Row.Item("format")))
            End If

        Catch ex As Exception
            ' Any failure while reading the node, or inside an OnAddField handler, is shown
            ' through Message instead of propagating to the click or the caller.
            Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Does nothing when ProjectId is Nothing, leaving ProjectFieldsTB as it was. The query
    ''' excludes rows with a NULL or empty caption, so a slot defined without a caption counts as
    ''' inactive.
    ''' </summary>
    Private Sub GetProjectFields()
        If Not ProjectId Is Nothing Then
            Dim IsFieldActiveQuery As String = "SELECT field, caption FROM Project_extended_fields WHERE project_id=@project_id AND ISNULL(caption,'')<>''"

            Dim DLP As DatabaseLayerParameter() = Nothing
            ' The project id is bound as a parameter rather than written into the SQL text.
            AddDabaseLayerParameter(DLP, "project_id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, ProjectId)

            ProjectFieldsTB = Common.GetDataTable(IsFieldActiveQuery, DLP)
        End If
    End Sub

    ''' <summary>
    ''' Returns True for every slot when no project filter is in effect. Otherwise it returns True
    ''' only if a row with exactly that field name was loaded, so "text1" does not match "text10",
    ''' because the filter compares with equality.
    ''' </summary>
    Private Function IsProjectFieldActive(ByVal FieldName As String) As Boolean
        If ProjectId Is Nothing OrElse ProjectFieldsTB Is Nothing Then
            Return True
        End If

        ' DataTable.Select returns an empty array when nothing matches, so the Length test is what
        ' decides the result.
        Dim Rows = ProjectFieldsTB.Select("field='" & FieldName & "'")
        If Rows Is Nothing OrElse Rows.Length <= 0 Then Return False

        Return True
    End Function

    ''' <summary>
    ''' Falls back to the slot name itself when there is no project filter or no matching row. With
    ''' a matching row it returns the stored caption, which the load query requires to be non-empty.
    ''' </summary>
    Private Function GetProjectFieldCaption(ByVal FieldName As String) As String
        If ProjectId Is Nothing OrElse ProjectFieldsTB Is Nothing Then
            Return FieldName
        End If

        Dim Rows = ProjectFieldsTB.Select("field='" & FieldName & "'")
        If Rows Is Nothing OrElse Rows.Length <= 0 Then Return FieldName

        ' If several loaded rows share a field name, the first one's caption is used.
        Return DBNullStr(Rows(0).Item("caption"))
    End Function

End Class
