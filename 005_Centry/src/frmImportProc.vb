' Edits an import definition: header fields bound through TM, plus a grid of mapping rows from
' import_definition_fields that link a column position (or a start and length) to a target
' table.column. Pre_Bind fills the lookup lists, and Trazi loads the rows for the current key into
' the shared DataTable tb that the grid shows. The file-type handlers show only the controls that
' type needs. Row edits, moves, adds and deletes set impoortFieldsChanged, which the close button
' reads before prompting. Saving validates the name and the grid, then writes tb under the header
' key and commits; afterwards the change flag is cleared.
Imports System.Data
Imports System.Data.SqlClient
Imports ObdaBex.Functions.Functions
Imports ObdaBex.Database
Imports ObdaBex.Workspace
Public Class frmImportProc

#Region "Declare"

    Dim CurrentAlias As String = ""
    Dim CurrentTable As String = ""
    Dim CurrentQuery As String = ""
    Dim CurrentWhere As String = ""
    Dim CurrentOrderBy As String = ""
    ''' <summary>
    ''' Holds the mapping rows that Trazi loads and binds to Grid. The saving handler writes this
    ''' same table back, so rows added, edited or deleted in the grid reach the database through it.
    ''' </summary>
    Dim tb As DataTable = New DataTable
    Dim DefaultProjectID As Integer = 0
    Public Sub New(ByVal edit As String)

        ' Ovaj poziv je zahtijevao dizajner.
        InitializeComponent()
        ' Dodajte sav kôd inicijalizacije nakon poziva InitializeComponent().
        _edit = edit
    End Sub

    Public Sub New()

        ' Ovaj poziv je zahtijevao dizajner.
        InitializeComponent()
        ' Dodajte sav kôd inicijalizacije nakon poziva InitializeComponent().
    End Sub

    Dim _edit As String = ""
    Dim PoljeValue As String = ""
    Dim iRowHandle As Integer
    Dim ImportFieldActiveValues As Object = New Dictionary(Of Integer, Object) ' dictionary koji prati aktivne vrijednosti svih redova u gridu
    ''' <summary>
    ''' Dirty flag for the mapping grid only. It is set by cell edits, Up/Down, add and delete, and
    ''' cleared after a save. barBtnClose reads it to decide whether to ask about saving.
    ''' </summary>
    Dim impoortFieldsChanged As Boolean
#End Region

#Region "Transaction Manager events"

    Private Sub barBtnSave_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnSave.ItemClick
        Try

            ' The mode is taken before the save, so a record with no key beforehand is logged as
            ' INSERT. The log is written only if a key exists after the save.
            Dim ActionMode As eActionMode
            If TM.PrimaryKeyValue <> "" Then
                ActionMode = eActionMode.UPDATE
            Else
                ActionMode = eActionMode.INSERT
            End If
            EditWindowSaveAction(True)
            If TM.PrimaryKeyValue <> "" Then CreateEventLog(DataObjectType.ImportDefinition, ActionMode, TM.PrimaryKeyValue, 0, "")
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    Private Sub barBtnSaveAndContinue_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnSaveAndContinue.ItemClick
        Dim ActionMode As eActionMode
        If TM.PrimaryKeyValue <> "" Then
            ActionMode = eActionMode.UPDATE
        Else
            ActionMode = eActionMode.INSERT
        End If
        ' Works like barBtnSave but passes False to EditWindowSaveAction, and logs the same way.
        EditWindowSaveAction(False)
        If TM.PrimaryKeyValue <> "" Then CreateEventLog(DataObjectType.ImportDefinition, ActionMode, TM.PrimaryKeyValue, 0, "")
    End Sub

    Private Sub TM_TM_Post_Bind(ByVal source As Object, ByVal e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Post_Bind

        ' The import type is chosen only after binding. If the bound record gives no value, the
        ' first option becomes the default, which also triggers
        ' radImportTypes_SelectedIndexChanged.
        If radImportTypes.SelectedIndex = -1 Then  ' default vrijednost
            radImportTypes.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Builds the fixed lookup sources before the record is bound, so bound values can be shown
    ''' with their display names.
    ''' </summary>
    Private Sub TM_TM_Pre_Bind(ByVal source As Object, ByVal e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind
        Dim tb As New DataTable()

        With tb.Columns
            .Add("file_type")
            .Add("name")
        End With

        With tb.Rows
            ' The name texts are what lookupType_EditValueChanged and frmImportProc_Load compare
            ' against. If a caption changes here, those checks must change with it.
            .Add(New Object() {"csv", "Comma-separated values (.csv)"})
            .Add(New Object() {"xls", "Excel file (.xls)"})
            .Add(New Object() {"flt", "Fixed-length values (.flt)"})
        End With

        lookupType.Properties.DataSource = tb


        ' tip podatka
        Dim tip As New DataTable()

        With tip.Columns
            .Add("type")
            .Add("name")
        End With

        Dim tb3 As New DataTable()
        With tb3.Columns
            .Add("id")
            .Add("name")
        End With

        ' Data type codes stored per mapping row: N, D, T or B.
        AddDataRow(tb3, New Object() {"N", "Numeric"})
        AddDataRow(tb3, New Object() {"D", "Date"})
        AddDataRow(tb3, New Object() {"T", "Text"})
        AddDataRow(tb3, New Object() {"B", "Bit (Boolean)"})
        TipPodatkaEdit.DataSource = tb3

        ' identifikator
        Dim tablica As New DataTable
        With tablica.Columns
            .Add("id")
            .Add("name")
        End With

        ' The leading DBNull row lets the user set a row's identificator back to empty instead of
        ' P or O.
        AddDataRow(tablica, New Object() {DBNull.Value, ""})
        AddDataRow(tablica, New Object() {"P", "Predmet"})
        AddDataRow(tablica, New Object() {"O", "Osoba"})
        IdentificatorEdit.DataSource = tablica
    End Sub

#End Region

#Region "Control events"

    ''' <summary>
    ''' Fills the picklist for the field column. Each row gives a caption in the form
    ''' Entity-&gt;Label and a table.column value; that value is what gets stored in a mapping row's
    ''' field and checked by ValidatePoljeEdit. Trazi calls this on every reload.
    ''' </summary>
    Private Sub LoadImportDefinitionFields()

        Dim tb2 As New DataTable()

        With tb2.Columns
            .Add("caption")
            .Add("field")
            .Add("table")
        End With

        AddDataRow(tb2, New Object() {"Predmet->Datum preuzimanja", "document.takeover_date"})
        AddDataRow(tb2, New Object() {"Predmet->Interni broj", "document.internal_number"})
        AddDataRow(tb2, New Object() {"Predmet->Vezni broj", "document.midfielder_number"})
        AddDataRow(tb2, New Object() {"Predmet->Spis kod odvjetnika", "document.legal_case_number"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - text1", "document.text1"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - text2", "document.text2"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - text3", "document.text3"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - text4", "document.text4"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - text5", "document.text5"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - text6", "document.text6"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - text7", "document.text7"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - text8", "document.text8"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - text9", "document.text9"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - text10", "document.text10"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - num1", "document.num1"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - num2", "document.num2"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - num3", "document.num3"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - num4", "document.num4"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - num5", "document.num5"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - num6", "document.num6"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - num7", "document.num7"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - num8", "document.num8"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - num9", "document.num9"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - num10", "document.num10"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - date1", "document.date1"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - date2", "document.date2"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - date3", "document.date3"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - date4", "document.date4"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - date5", "document.date5"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - date6", "document.date6"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - date7", "document.date7"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - date8", "document.date8"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - date9", "document.date9"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - date10", "document.date10"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - bit1", "document.bit1"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - bit2", "document.bit2"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - bit3", "document.bit3"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - bit4", "document.bit4"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - bit5", "document.bit5"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - bit6", "document.bit6"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - bit7", "document.bit7"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - bit8", "document.bit8"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - bit9", "document.bit9"})
        AddDataRow(tb2, New Object() {"Predmet->Dodatno polje - bit10", "document.bit10"})
        AddDataRow(tb2, New Object() {"Predmet->Minimalna naplata", "document.minimum_payment"})
        AddDataRow(tb2, New Object() {"Predmet->Funkcija osobe", "document_person.debtor_position_id"})
        AddDataRow(tb2, New Object() {"Predmet->Status predmeta", "document_status.status_id"})
        AddDataRow(tb2, New Object() {"Predmet->Datum statusa", "document_status.datum"})

        AddDataRow(tb2, New Object() {"Uplata->Datum uplate", "document_payment.payment_date"})
        AddDataRow(tb2, New Object() {"Uplata->Uplaćeni iznos", "document_payment.amount"})

        AddDataRow(tb2, New Object() {"Dug->Datum", "document_transaction.transaction_date"})
        AddDataRow(tb2, New Object() {"Dug->Dospijeće", "document_transaction.value_date"})
        AddDataRow(tb2, New Object() {"Dug->Datum kamate", "document_transaction.interest_date"})
        AddDataRow(tb2, New Object() {"Dug->Iznos", "document_transaction.amount"})
        AddDataRow(tb2, New Object() {"Dug->Naziv", "document_transaction.name"})
        AddDataRow(tb2, New Object() {"Dug->Opis", "document_transaction.description"})

        AddDataRow(tb2, New Object() {"Osoba->Naziv", "person.name"})
        AddDataRow(tb2, New Object() {"Osoba->Adresa", "person.address"})
        AddDataRow(tb2, New Object() {"Osoba->Pošta", "person.zipcode"})
        AddDataRow(tb2, New Object() {"Osoba->Mjesto", "person.city_id"})
        AddDataRow(tb2, New Object() {"Osoba->Adresa stanovanja", "person.residence_address"})
        AddDataRow(tb2, New Object() {"Osoba->Pošta stanovanja", "person.residence_zipcode"})
        AddDataRow(tb2, New Object() {"Osoba->Mjesto stanovanja", "person.residence_city_id"})
        AddDataRow(tb2, New Object() {"Osoba->OIB", "person.id_number"})

        AddDataRow(tb2, New Object() {"Osoba->MB", "person.id_number2"})
        AddDataRow(tb2, New Object() {"Osoba->Rođendan", "person.birthday"})
        AddDataRow(tb2, New Object() {"Osoba->Broj djece", "person.children"})
        AddDataRow(tb2, New Object() {"Osoba->Tip osobe", "person.person_type_id"})

        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - text1", "person.text1"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - text2", "person.text2"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - text3", "person.text3"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - text4", "person.text4"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - text5", "person.text5"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - text6", "person.text6"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - text7", "person.text7"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - text8", "person.text8"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - text9", "person.text9"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - text10", "person.text10"})

        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - num1", "person.num1"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - num2", "person.num2"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - num3", "person.num3"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - num4", "person.num4"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - num5", "person.num5"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - num6", "person.num6"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - num7", "person.num7"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - num8", "person.num8"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - num9", "person.num9"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - num10", "person.num10"})

        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - date1", "person.date1"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - date2", "person.date2"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - date3", "person.date3"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - date4", "person.date4"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - date5", "person.date5"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - date6", "person.date6"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - date7", "person.date7"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - date8", "person.date8"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - date9", "person.date9"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - date10", "person.date10"})

        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - bit1", "person.bit1"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - bit2", "person.bit2"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - bit3", "person.bit3"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - bit4", "person.bit4"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - bit5", "person.bit5"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - bit6", "person.bit6"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - bit7", "person.bit7"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - bit8", "person.bit8"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - bit9", "person.bit9"})
        AddDataRow(tb2, New Object() {"Osoba->Dodatno polje - bit10", "person.bit10"})

        ' These three person_data values are the only ones ValidatePoljeEdit lets appear in more
        ' than one mapping row.
        AddDataRow(tb2, New Object() {"Osoba->Telefon", "person_data.telefon"})
        AddDataRow(tb2, New Object() {"Osoba->Mobitel", "person_data.mobitel"})
        AddDataRow(tb2, New Object() {"Osoba->Email", "person_data.email"})

        PoljeEdit.DataSource = tb2
    End Sub

    ''' <summary>
    ''' Reloads the mapping rows, then matches the UI to the selected file type by its display text.
    ''' The delimiter shows only for csv, start/length columns only for flt, and groupCsv for all
    ''' three types. Neither branch hides groupCsv.
    ''' </summary>
    Private Sub lookupType_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lookupType.EditValueChanged
        CurrentQuery = "SELECT * FROM vwProjectImportDefinitionFields"
        Trazi()

        ' An empty display text means no type is chosen, so the warning label is shown.
        If Not lookupType Is Nothing AndAlso Not IsDBNull(lookupType.Text) Then
            If Not lookupType.Text = "" Then
                lblTypeWarning.Visible = False
            Else
                lblTypeWarning.Visible = True
            End If

            If (lookupType.Text = "Comma-separated values (.csv)") Then
                lblDelimiter.Visible = True
                txtDelimiter.Visible = True
                groupCsv.Visible = True
            Else
                lblDelimiter.Visible = False
                txtDelimiter.Visible = False
            End If

            If (lookupType.Text = "Excel file (.xls)") Then
                groupCsv.Visible = True
            End If

            If (lookupType.Text = "Fixed-length values (.flt)") Then
                gcPositionStart.Visible = True
                gcPositionLength.Visible = True
                groupCsv.Visible = True
            Else
                gcPositionStart.Visible = False
                gcPositionLength.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the mapping rows for the current definition into tb and binds them to the grid. Any
    ''' exception is shown through Errors.Message, and the grid keeps its previous source.
    ''' </summary>
    Private Sub Trazi()
        Try
            LoadImportDefinitionFields()
            CurrentQuery = "SELECT " & _
                                "pids.id, " & _
                                "pids.column_position, " & _
                                "pids.format, " & _
                                "pids.position_start, " & _
                                "pids.position_length, " & _
                                "pids.field, " & _
                                "pids.identificator, " & _
                                "pids.import_definition_id, " & _
                                "pids.active, " & _
                                "pids.change_validation " & _
                            "FROM import_definition_fields pids " & _
                            "JOIN import_definition pid ON(pids.import_definition_id = pid.id) " & _
                            "WHERE " & IIf(TM.PrimaryKeyValue = "", "1=2", " pids.import_definition_id = " & CLng(Val(TM.PrimaryKeyValue)))
            Dim SQL As String = String.Format("{0} {1} {2}", CurrentQuery, "", CurrentOrderBy)

            ' tb is replaced on each call, so any unsaved grid edits are lost when the file type
            ' changes.
            tb = Common.GetDataTable(CurrentQuery)
            Grid.DataSource = tb
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub


#End Region

#Region "Form Events"
    Private Sub frmImportProc_ElreVexOnAfterSaveData(sender As Object, e As ObdaBex.Workspace.Classes.ElreVexEventArgs) Handles Me.ElreVexOnAfterSaveData
        ' Runs once data is saved, so the close button no longer prompts for grid changes.
        impoortFieldsChanged = False
    End Sub
    Private Sub frmImportProc_ElreVexOnBeforeSaveData(sender As Object, e As ObdaBex.Workspace.Classes.ElreVexEventArgs, ByRef cancel As Boolean) Handles Me.ElreVexOnBeforeSaveData
        ' The name must be valid before anything else is checked; if it is not, the save is
        ' cancelled and the grid is not checked.
        If Not IsFieldValueValidWithMessage(txtName) Then
            cancel = True
            Exit Sub
        End If

        ' Commits any cell still in an editor into tb, so ValidateGrid sees the value the user
        ' just typed.
        View.CloseEditor()
        View.UpdateCurrentRow()
        If Not ValidateGrid() Then
            cancel = True
        End If
    End Sub

    Private Sub frmImportProc_ElreVexOnSavingData(sender As Object, e As ObdaBex.Workspace.Classes.ElreVexEventArgs, ByRef cancel As Boolean) Handles Me.ElreVexOnSavingData
        ' Every row of tb gets the header key as Import_definition_id before the table is written.
        ' This links new grid rows to this definition, so the key must already be set at this
        ' point.
        FillDataColumnWithValue(tb, "Import_definition_id", TM.PrimaryKeyValue)
        Common.UpdateDataTable("Import_definition_fields", tb)
        Common.CommitTransaction()
    End Sub

    Private Sub frmImportProc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the grid and sets control visibility for the bound file type. The logic repeats
        ' lookupType_EditValueChanged, except that csv is detected by the stored value "csv"
        ' rather than the display text.
        Trazi()

        If Not lookupType Is Nothing AndAlso Not IsDBNull(lookupType.EditValue) Then
            If Not lookupType.Text = "" Then
                lblTypeWarning.Visible = False
            Else
                lblTypeWarning.Visible = True
            End If

            If (lookupType.EditValue = "csv") Then
                lblDelimiter.Visible = True
                txtDelimiter.Visible = True
                groupCsv.Visible = True
            Else
                lblDelimiter.Visible = False
                txtDelimiter.Visible = False
            End If

            If (lookupType.Text = "Excel file (.xls)") Then
                groupCsv.Visible = True
            End If

            If (lookupType.Text = "Fixed-length values (.flt)") Then
                gcPositionStart.Visible = True
                gcPositionLength.Visible = True
                groupCsv.Visible = True
            Else
                gcPositionStart.Visible = False
                gcPositionLength.Visible = False
            End If
        End If
    End Sub
    Private Sub View_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles View.CellValueChanged
        impoortFieldsChanged = True
    End Sub


    Private Sub View_CustomRowCellEditForEditing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles View.CustomRowCellEditForEditing
        ' Reads the focused row's field and identificator values and sets no custom editor.
        iRowHandle = View.FocusedRowHandle
        Dim pe As New DevExpress.XtraEditors.Repository.RepositoryItem

        If Not IsDBNull(View.GetRowCellValue(View.FocusedRowHandle, gcPolje)) Then
            Dim strPolje As String = CStr(View.GetRowCellValue(View.FocusedRowHandle, gcPolje))
            If Not IsDBNull(View.GetRowCellValue(View.FocusedRowHandle, gcIdentificator)) Then
                Dim strPoljeIdent As String = CStr(View.GetRowCellValue(View.FocusedRowHandle, gcIdentificator))
            End If
        End If
    End Sub
    ''' <summary>
    ''' Moves the focused row up by swapping its column_position with the row above and moving focus
    ''' there. Example: rows at positions 2 and 3 with focus on the second become 3 and 2, and focus
    ''' moves to the first. Only the position values are exchanged.
    ''' </summary>
    Private Sub btnUp_Click(sender As System.Object, e As System.EventArgs) Handles btnUp.Click
        Dim gridView As DevExpress.XtraGrid.Views.Grid.GridView = View
        gridView.GridControl.Focus()

        Dim focusedRowHandle As Integer = gridView.FocusedRowHandle
        ' Handle 0 has no row above it, and negative handles (such as the new-item row) are not
        ' data rows, so both are ignored.
        If focusedRowHandle > 0 Then
            Dim focusedRow As DataRow = gridView.GetDataRow(focusedRowHandle)
            Dim nextRow As DataRow = gridView.GetDataRow(focusedRowHandle - 1)
            Dim focusedRowPozText As Object = focusedRow.Item("column_position")
            Dim nextRowPozText As Object = nextRow.Item("column_position")

            focusedRow.Item("column_position") = nextRowPozText
            nextRow.Item("column_position") = focusedRowPozText
            gridView.FocusedRowHandle = focusedRowHandle - 1
            impoortFieldsChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Mirror of btnUp_Click. It swaps column_position with the row below and moves focus down one
    ''' row.
    ''' </summary>
    Private Sub btnDown_Click(sender As System.Object, e As System.EventArgs) Handles btnDown.Click
        Dim gridView As DevExpress.XtraGrid.Views.Grid.GridView = View
        gridView.GridControl.Focus()

        Dim focusedRowHandle As Integer = gridView.FocusedRowHandle
        ' The last data row (DataRowCount - 1) has nothing below it, so the swap is allowed only
        ' on rows 0 through DataRowCount - 2.
        If focusedRowHandle >= 0 AndAlso focusedRowHandle < gridView.DataRowCount - 1 Then
            Dim focusedRow As DataRow = gridView.GetDataRow(focusedRowHandle)
            Dim nextRow As DataRow = gridView.GetDataRow(focusedRowHandle + 1)
            Dim focusedRowPozText As Object = focusedRow.Item("column_position")
            Dim nextRowPozText As Object = nextRow.Item("column_position")

            focusedRow.Item("column_position") = nextRowPozText
            nextRow.Item("column_position") = focusedRowPozText
            gridView.FocusedRowHandle = focusedRowHandle + 1
            impoortFieldsChanged = True
        End If
    End Sub


    ''' <summary>
    ''' Checks the rows in view order and stops at the first failure, showing one message and
    ''' returning False. Each row needs a non-null position of at least 1 and a chosen field.
    ''' Example: positions 1 and null fail at the second row with the missing-position message.
    ''' Duplicate positions are not checked.
    ''' </summary>
    Private Function ValidateGrid() As Boolean
        ValidateGrid = True

        Dim poz As Integer
        For i As Integer = 0 To View.DataRowCount - 1
            If IsDBNull(View.GetRowCellValue(i, gcPosition)) Then
                MessageBox.Show("Postoje pozicije stupca bez navedene vrijednosti.")
                Return False
            End If

            ' CInt rounds a fractional position, so 0.4 becomes 0 and is rejected by the next
            ' check.
            poz = CInt(View.GetRowCellValue(i, gcPosition))
            If poz < 1 Then
                MessageBox.Show("Postoje pozicije stupaca sa vrijednosti 0.")
                Return False
            End If

            'polje ne moze bit null
            If IsDBNull(View.GetRowCellValue(i, gcPolje)) Then
                MessageBox.Show("Morate odabrati polje naziv.")
                Return False
            End If
        Next
    End Function

    ''' <summary>
    ''' Returns False when the proposed field value already appears in any row shown in the view,
    ''' the row being edited included. The three person_data contact fields are exempt, so several
    ''' phone or email columns can be mapped.
    ''' </summary>
    Private Function ValidatePoljeEdit(value As Object) As Object
        Dim temp As Object
        For i As Integer = 0 To View.DataRowCount - 1
            temp = View.GetRowCellValue(i, gcPolje)
            If IsDBNull(temp) Then
                Continue For
            End If

            ' Rows with an empty field were skipped above, so only chosen values are compared.
            If temp = value And temp <> "person_data.telefon" And temp <> "person_data.email" And temp <> "person_data.mobitel" Then
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Returns one more than the largest column_position among rows that are not deleted, and
    ''' DBNullLong handles null positions. Example: positions 1, 3 and 2 plus a deleted row at 5
    ''' give 4. An empty table gives 1.
    ''' </summary>
    Private Function GetMaxPosition(ByVal dt As DataTable) As Integer
        Dim max As Integer = 0
        For Each row As DataRow In dt.Rows
            ' Deleted rows are still in dt.Rows, but reading their values would throw, so they are
            ' skipped. Their positions are also no longer taken.
            If row.RowState = DataRowState.Deleted Then
                Continue For
            End If
            If DBNullLong(row.Item("column_position")) > max Then
                max = DBNullLong(row.Item("column_position"))
            End If
        Next
        If max = 0 Then
            max = 0
        End If

        Return max + 1
    End Function

    Private Sub View_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles View.ValidatingEditor

        ' Only the field column is validated. Setting e.Valid to False rejects the value, so one
        ' field cannot be mapped twice.
        If View.FocusedColumn.FieldName = "field" Then
            If Not ValidatePoljeEdit(e.Value) Then
                e.Valid = False
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' The prompt appears only when grid rows changed. Yes saves and logs an INSERT or UPDATE but keeps the
    ''' form open. No closes without setting DialogResult, and with no changes the form closes with
    ''' Cancel.
    ''' </summary>
    Private Sub barBtnClose_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
        If impoortFieldsChanged Then
            Dim result As Integer = MessageBox.Show("Spremiti promjene?", "Centry", MessageBoxButtons.YesNoCancel)
            ' Cancel leaves the form open with nothing saved.
            If result = DialogResult.Cancel Then
                Exit Sub
            ElseIf result = DialogResult.No Then
                Me.Close()
                Exit Sub
            ElseIf result = DialogResult.Yes Then
                ' As in barBtnSave, the mode is fixed before saving so a new record is logged as
                ' INSERT.
                Dim ActionMode As eActionMode = If(TM.PrimaryKeyValue <> "", eActionMode.UPDATE, eActionMode.INSERT)
                EditWindowSaveAction(True) ' ovo pomocu metode koja vec postoji izvrsava IS 
                If TM.PrimaryKeyValue <> "" Then CreateEventLog(DataObjectType.ImportDefinition, ActionMode, TM.PrimaryKeyValue, 0, "")
            End If
        Else
            ' With no grid changes the form closes at once, with DialogResult Cancel.
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
            Exit Sub
        End If
    End Sub


    Private Sub barBtnAddRow_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnAddRow.ItemClick
        ' The pending edit of the current row is committed first, so AddNewRow does not drop it.
        View.CloseEditor()
        View.UpdateCurrentRow()

        View.AddNewRow()
        ' New rows start active and take the next free position, so GetMaxPosition keeps positions
        ' after existing ones without gaps from deleted rows.
        View.SetRowCellValue(View.FocusedRowHandle, "active", True)
        View.SetRowCellValue(View.FocusedRowHandle, "column_position", GetMaxPosition(Grid.DataSource))
        impoortFieldsChanged = True
    End Sub

    ''' <summary>
    ''' Deleted rows remain in tb as Deleted and are removed from the database when tb is written on
    ''' save.
    ''' </summary>
    Private Sub barBtnDelete_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnDelete.ItemClick
        View.DeleteSelectedRows()
        impoortFieldsChanged = True

    End Sub

    Private Sub radImportTypes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radImportTypes.SelectedIndexChanged
        ' Procedure options apply only to the "dug" import type. The first option is selected by
        ' default when the group appears.
        If Not IsDBNull(radImportTypes.EditValue) AndAlso radImportTypes.EditValue = "dug" Then
            groupProcedureOptions.Visible = True
            If radProcedureOptions.SelectedIndex = -1 Then
                radProcedureOptions.SelectedIndex = 0
            End If
        Else
            groupProcedureOptions.Visible = False
            ' Clearing the selection when the group is hidden leaves no stale option for other
            ' import types.
            radProcedureOptions.SelectedIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Builds the window caption. A new record with no name shows "Nova importna procedura".
    ''' Otherwise the name follows the prefix, so "Banka" gives "Importna procedura: Banka", and an
    ''' existing record with an empty name shows only the prefix.
    ''' </summary>
    Private Sub txtName_EditValueChanged(sender As Object, e As EventArgs) Handles txtName.EditValueChanged
        Dim importDefinitionName As String = txtName.Text
        If importDefinitionName = "" AndAlso TM.PrimaryKeyValue = "" Then
            importDefinitionName = "Nova importna procedura"
        Else
            importDefinitionName = "Importna procedura: " & importDefinitionName
        End If
        Me.Text = importDefinitionName
    End Sub

#End Region

End Class
