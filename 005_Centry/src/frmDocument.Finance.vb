' Keeps the case form's finance data: a grid of principal debts and a grid of payments, both
' filled from SQL keyed by the document's primary key. Editor dialogs add, copy or change records
' through EditRecord; the returned id is then used by CreateGridRow to update the grid row in
' place. Every change ends in RecalculateFinance, which reads the debt total and the payment table
' fresh from the database and hands them to DPC. DPC in turn raises InterestChanged, and its
' interest table is passed on to CaseInterest. The same partial class also handles printing,
' project defaults for new cases, responsibility and case number changes, and saving a new case.
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports ObdaBex.Functions
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraRichEdit.Commands
Imports System.Net.Mime.MediaTypeNames
Imports ObdaBex.Workspace
Imports Centry.ModelSettings

Partial Public Class frmDocument
    Inherits ElreVexEditForm

#Region "DEBTS/DEPOSITES"

    Private Sub menu_finance_debt_edit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_finance_debt_edit.ItemClick
        FinanceDebtEdit()
    End Sub
    Private Sub menu_finance_debt_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_finance_debt_delete.ItemClick
        FinanceDebtDelete()
    End Sub
    ''' <summary>
    ''' Fills both finance grids. Each grid is loaded by its own query, so the two lists can also be
    ''' refreshed separately from their menus.
    ''' </summary>
    Private Sub FinanceList()
        FinanceDebtList()
        FinancePaymentList()
    End Sub
    Private Sub FinanceDebtList()

        ' An unsaved document has an empty key and produces "document_id=NULL". In SQL that
        ' comparison is never true, so the grid comes up empty. CLng makes sure only a number is
        ' pasted into the statement. Only principal rows of type 'G' are listed.
        Dim SQL As String = "SELECT * FROM document_transaction WHERE document_id=" & If(TM.PrimaryKeyValue = "", "NULL", CLng(TM.PrimaryKeyValue).ToString) & " AND dug_pot=0 and transaction_type='G'"
        'dodana provjera dug_pot=0 -> u tablicu document_transaction se odmah unose i odobrenja proizašla iz dobavljača-post_delivery

        Dim dt As DataTable = Common.GetDataTable(SQL)
        FinanceDebtGrid.DataSource = dt
    End Sub
    Private Sub FinancePaymentList()
        ' Reads from the payment view with the same NULL rule as the debt list, so a new document
        ' shows no payments.
        Dim SQL As String = "SELECT * FROM vwDocumentPayment WHERE document_id=" & If(TM.PrimaryKeyValue = "", "NULL", CLng(TM.PrimaryKeyValue).ToString)
        Dim dt As DataTable = Common.GetDataTable(SQL)
        FinancePaymentGrid.DataSource = dt
    End Sub
    Public Sub FinanceDebtNew()

        Try
            Dim DataID As Long? = Nothing
            ' The extra name/value pairs preset document_id, transaction_type 'G' and dug_pot 0 on
            ' the new record. These match the filter in FinanceDebtList, so the saved row belongs
            ' in this grid after a refresh.
            DataID = EditRecord(New frmDocumentDebt, Nothing, Me, "document_id", TM.PrimaryKeyValue, "transaction_type", "G", "dug_pot", "0")
            ' A returned id means the record was saved. With no id the grid and the totals are
            ' left untouched.
            If DataID.HasValue Then
                CreateGridRow(FinanceDebtGrid, Nothing, CurrentDebtQuery, DataID, eActionMode.INSERT, CurrentDebtAlias)
                FinanceDebtView.ClearSelection()
                ' The new row is looked up by its id to get its row handle, so that focus lands on
                ' the record just added and not on its position in the data source.
                Dim RowIndex As Integer = GetGridViewRowIndex(FinanceDebtView, DataID, "id")
                FinanceDebtView.FocusedRowHandle = RowIndex

                FinanceDebtView.Focus()
                RecalculateFinance()
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub
    Public Sub FinanceDebtEdit()

        Try
            ' Only the first selected row is edited, even when several rows are selected.
            If FinanceDebtView.SelectedRowsCount <= 0 Then Exit Sub
            Dim CurrentRow As DataRow = FinanceDebtView.GetDataRow(FinanceDebtView.GetSelectedRows(0))
            Dim CurrentId As Long? = CurrentRow("id")

            Dim DataID As Long? = EditRecord(New frmDocumentDebt, CurrentId, Nothing)
            If DataID.HasValue Then

                ' UPDATE mode reuses the selected DataRow and reloads its values. RefreshRow then
                ' redraws it, and SelectRow keeps it selected.
                CreateGridRow(FinanceDebtGrid, CurrentRow, CurrentDebtQuery, DataID, eActionMode.UPDATE, CurrentDebtAlias)
                FinanceDebtView.RefreshRow(FinanceDebtView.GetSelectedRows(0))
                FinanceDebtView.SelectRow(FinanceDebtView.GetSelectedRows(0))
                RecalculateFinance()
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub
    Public Sub FinanceDebtDelete()

        Try
            If FinanceDebtView.SelectedRowsCount <= 0 Then Exit Sub

            ' Nothing is deleted unless the user answers Yes.
            If MsgBox("OBRISATI OZNAČENE GLAVNICE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub

            ' The ids of all selected rows are collected first, because the selection changes as
            ' rows are removed from the view.
            Dim IdList As String() = GetGridViewListArray(FinanceDebtView, "id", True)
            Dim RowIndex As Integer = 0
            Dim DataID As Integer = 0

            For Each DataID In IdList
                ' The row handle is searched again for each id, because deleting a row shifts the
                ' handles of the rows after it.
                RowIndex = GetGridViewRowIndex(FinanceDebtView, DataID, "id")
                ' The event log entry is written before the database delete, so it is recorded
                ' even if the delete then fails.
                CreateEventLog(DataObjectType.DocumentTransaction, eActionMode.DELETE, DataID, TM.PrimaryKeyValue, "case")
                ' The loop stops at the first row the database did not delete. Rows deleted before
                ' it stay gone, and RecalculateFinance is skipped in that case.
                If Common.DeleteDataRow(CurrentDebtTable, DataID.ToString, "") <= 0 Then
                    Exit Sub
                End If
                FinanceDebtView.DeleteRow(RowIndex)
            Next

            RecalculateFinance()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Creates a new principal from the selected one. The dialog gets the source row through
    ''' CopiedRow and is saved with the same presets as FinanceDebtNew.
    ''' </summary>
    Public Sub FinanceDebtCopy()

        Try
            If FinanceDebtView.SelectedRowsCount <= 0 Then Exit Sub
            Dim CurrentRow As DataRow = FinanceDebtView.GetDataRow(FinanceDebtView.GetSelectedRows(0))
            Dim DataId As Long? = Nothing
            Dim NewFrm As New frmDocumentDebt()
            NewFrm.CopiedRow = CurrentRow
            DataId = EditRecord(NewFrm, Nothing, Me, "document_id", TM.PrimaryKeyValue, "transaction_type", "G", "dug_pot", "0")
            If DataId.HasValue Then
                CreateGridRow(FinanceDebtGrid, Nothing, CurrentDebtQuery, DataId, eActionMode.INSERT, CurrentDebtAlias)
                FinanceDebtView.ClearSelection()
                Dim RowIndex As Integer = GetGridViewRowIndex(FinanceDebtView, DataId, "id")
                FinanceDebtView.FocusedRowHandle = RowIndex
                FinanceDebtView.Focus()
                RecalculateFinance()
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub
    ''' <summary>
    ''' Enter edits the selected principal and Delete removes the selected ones. Both go through the
    ''' same methods as the menu items.
    ''' </summary>
    Private Sub FinanceDebtView_KeyDown(sender As Object, e As KeyEventArgs) Handles FinanceDebtView.KeyDown

        If e.KeyCode = Keys.Enter Then
            FinanceDebtEdit()
        End If

        If e.KeyCode = Keys.Delete Then
            FinanceDebtDelete()
        End If

    End Sub
    Private Sub FinanceDebtView_MouseDown(sender As Object, e As MouseEventArgs) Handles FinanceDebtView.MouseDown
        ' A left double click opens the selected principal for editing.
        If e.Button = Windows.Forms.MouseButtons.Left AndAlso e.Clicks = 2 Then

            FinanceDebtEdit()

        End If

    End Sub
    Public Sub FinancePaymentNew()

        Try
            Dim dlg As New frmDocumentPayment
            ' The payment dialog gets its person list from DPC before it opens.
            dlg.PersonList = DPC.GetPersonList
            Dim DataID As Long? = Nothing
            ' Only document_id is preset for a payment; there is no type or side filter as for
            ' principals.
            DataID = EditRecord(dlg, Nothing, Me, "document_id", TM.PrimaryKeyValue)
            If DataID.HasValue Then
                CreateGridRow(FinancePaymentGrid, Nothing, CurrentPaymentQuery, DataID, eActionMode.INSERT, CurrentPaymentAlias)
                FinancePaymentView.ClearSelection()
                Dim RowIndex As Integer = GetGridViewRowIndex(FinancePaymentView, DataID, "id")
                FinancePaymentView.FocusedRowHandle = RowIndex

                FinancePaymentView.Focus()
                RecalculateFinance()
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub
    Public Sub FinancePaymentEdit()

        Try
            ' Like the principal edit, only the first selected payment is opened.
            If FinancePaymentView.SelectedRowsCount <= 0 Then Exit Sub
            Dim CurrentRow As DataRow = FinancePaymentView.GetDataRow(FinancePaymentView.GetSelectedRows(0))
            Dim CurrentId As Long? = CurrentRow("id")

            Dim DataID As Long? = EditRecord(New frmDocumentPayment, CurrentId, Nothing)
            If DataID.HasValue Then

                CreateGridRow(FinancePaymentGrid, CurrentRow, CurrentPaymentQuery, DataID, eActionMode.UPDATE, CurrentPaymentAlias)
                FinancePaymentView.RefreshRow(FinancePaymentView.GetSelectedRows(0))
                FinancePaymentView.SelectRow(FinancePaymentView.GetSelectedRows(0))
                RecalculateFinance()
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub
    Public Sub FinancePaymentDelete()

        Try
            If FinancePaymentView.SelectedRowsCount <= 0 Then Exit Sub

            If MsgBox("OBRISATI OZNAČENE UPLATE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub

            ' Runs the same collect, log, delete and stop-on-failure sequence as the principal
            ' delete, but against CurrentPaymentTable.
            Dim IdList As String() = GetGridViewListArray(FinancePaymentView, "id", True)
            Dim RowIndex As Integer = 0
            Dim DataID As Integer = 0

            For Each DataID In IdList
                RowIndex = GetGridViewRowIndex(FinancePaymentView, DataID, "id")
                CreateEventLog(DataObjectType.DocumentTransaction, eActionMode.DELETE, DataID, TM.PrimaryKeyValue, "case")
                If Common.DeleteDataRow(CurrentPaymentTable, DataID.ToString, "") <= 0 Then
                    Exit Sub
                End If
                FinancePaymentView.DeleteRow(RowIndex)
            Next

            RecalculateFinance()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub
    ''' <summary>
    ''' Enter edits and Delete removes, just as in the principal grid.
    ''' </summary>
    Private Sub FinancePaymentView_KeyDown(sender As Object, e As KeyEventArgs) Handles FinancePaymentView.KeyDown

        If e.KeyCode = Keys.Enter Then
            FinancePaymentEdit()
        End If

        If e.KeyCode = Keys.Delete Then
            FinancePaymentDelete()
        End If

    End Sub
    Private Sub FinancePaymentView_MouseDown(sender As Object, e As MouseEventArgs) Handles FinancePaymentView.MouseDown
        ' A left double click edits the selected payment.
        If e.Button = Windows.Forms.MouseButtons.Left AndAlso e.Clicks = 2 Then

            FinancePaymentEdit()

        End If

    End Sub

    Private Sub menu_finance_payment_add_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_finance_payment_add.ItemClick
        FinancePaymentNew()
    End Sub
    Private Sub menu_finance_payment_edit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_finance_payment_edit.ItemClick
        FinancePaymentEdit()
    End Sub
    Private Sub menu_finance_payment_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_finance_payment_delete.ItemClick
        FinancePaymentDelete()
    End Sub
    ''' <summary>
    ''' The single step after every finance grid change, so debt and payments reach DPC from the
    ''' database and not from the grid contents.
    ''' </summary>
    Private Sub RecalculateFinance()

        SetDebtAndPayment()

    End Sub

#End Region
    Private Sub barBtnPrint_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnPrint.ItemClick

        Try
            ' Unsaved changes are only saved if the user agrees. Printing goes ahead either way,
            ' using what is stored for this key.
            If IsDataChanged AndAlso MsgBox("Podaci su izmjenjeni. Spremiti podatke prije ispisa?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                SaveData(False)
            End If

            ' Prints this document as a CASE group document. The key is wrapped in a string array.
            PrintSystem.mdlPrint.DocumentPrint(GetStringArray(TM.PrimaryKeyValue), DocumentGrupaType.CASE, True, Nothing)
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

    Private Sub Project_OnIdChanged(sender As Object, e As EventArgs) Handles Project.OnIdChanged

        ' Extended fields are generated only for a document without an id, and only while
        ' bNewDataExecuted is false.
        If Project.IdExists = True Then
            'dodaje se provjera bNewDataExecuted
            If Me.DocumentId.HasValue = False AndAlso bNewDataExecuted = False Then
                GenerateExtFields(Project.ID)
            End If
        End If

        If Project.IdExists = True Then
            ' Project settings apply only to unsaved cases. They set the commission fee, and they
            ' set the first status only when none has been chosen yet.
            If Me.DocumentId.HasValue = False Then
                ProjSettings = mdlSettings.GetProjectSettings(Project.ID)
                With ProjSettings
                    Me.ProjectCommissionFee = .CommissionFee
                    If FirstStatus.IdExists = False Then FirstStatus.ID = .NewCaseStatusId
                End With
            End If
        End If

        ' Visibility runs on every project change, saved document or not.
        Visibility()

    End Sub
    Private Sub pb_responsible_change_Click(sender As Object, e As EventArgs) Handles pb_responsible_change.Click

        ' This needs a saved document, because DocumentId.Value throws when there is no id. The
        ' preview text is read back from the document table only when the change succeeds.
        Dim bResult As Boolean = SetCaseResponsibility(Me.DocumentId.Value)
        If bResult = True Then ResponsiblePreview.Text = Common.GetSingleValue("document", "responsible_preview", Me.DataID, "", "")

    End Sub
    ''' <summary>
    ''' The debt is the sum of active principal transactions plus the sum of amount and tax of
    ''' tariffs marked for calculation. For example, active principals 1000 and 500, an inactive one
    ''' of 200, and a tariff of 100 with 25 tax give 1000+500+100+25 = 1625. OUTER APPLY keeps the
    ''' document row when either side has no rows, and ISNULL turns those empty sums into 0.
    ''' </summary>
    Private Sub SetDebtAndPayment()

        Dim dDebt As Decimal = 0

        Dim dtPayment As DataTable = Nothing


        ' Without a document id, DPC gets a debt of 0 and no payment table.
        If Me.DocumentId.HasValue Then
            Dim Params As DatabaseLayerParameter() = Nothing
            AddDabaseLayerParameter(Params, "id", DatabaseLayerDBType.Number, Me.DocumentId.Value)


            Dim SQL As String

            SQL = " SELECT ISNULL(dt.amount,0)+ISNULL(tar.amount,0) AS debt " & _
                   " FROM document d " & _
                   " OUTER APPLY (SELECT SUM(amount) AS amount FROM document_transaction WHERE document_id=d.id AND dug_pot=0 and transaction_type='G' AND ISNULL(active,0)=1) AS dt " & _
                   " OUTER APPLY (SELECT SUM(ISNULL(amount,0)+ISNULL(tax_amount,0)) AS amount FROM document_tariff WHERE document_id=d.id AND ISNULL(for_calculation,0)=1) AS tar " & _
                   " WHERE d.id=@id "
            Dim DebtValue As Object = Common.GetDataRow(SQL, Params)("debt")
            ' DBNull or Nothing from the query is treated as 0, so DPC always receives a number.
            dDebt = If(IsDBNull(DebtValue) OrElse DebtValue Is Nothing, 0D, CDec(DebtValue))
            Dim Params2 As DatabaseLayerParameter() = Nothing
            AddDabaseLayerParameter(Params2, "id", DatabaseLayerDBType.Number, Me.DocumentId.Value)
            SQL = "SELECT * FROM document_payment WHERE document_id=@id"


            dtPayment = Common.GetDataTable(SQL, Params2)


        End If

        ' Both values are assigned on every call, so DPC is reset even when the document has no
        ' id.
        DPC.OriginalDebt = dDebt
        DPC.PaymentList = dtPayment
    End Sub

    Private Sub FinanceDebtView_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles FinanceDebtView.RowCellStyle

        ' A row is shown in regular text only when its active flag is true; every other row is
        ' struck through. This matches the debt query, which counts active principals only.
        If DBNullBool(FinanceDebtView.GetDataRow(e.RowHandle).Item("active")) = True Then
            e.Appearance.Font = New Font(e.Appearance.Font, FontStyle.Regular)
        Else
            e.Appearance.Font = New Font(e.Appearance.Font, FontStyle.Strikeout)
        End If


    End Sub

    Private Sub FinancePaymentView_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles FinancePaymentView.RowCellStyle

        ' Same rule as the principal grid: payments not marked active are struck through.
        If DBNullBool(FinancePaymentView.GetDataRow(e.RowHandle).Item("active")) = True Then
            e.Appearance.Font = New Font(e.Appearance.Font, FontStyle.Regular)
        Else
            e.Appearance.Font = New Font(e.Appearance.Font, FontStyle.Strikeout)
        End If

    End Sub

    Private Sub pb_save_new_case_Click(sender As Object, e As EventArgs) Handles pb_save_new_case.Click

        ' The event log entry is written after the save, so TM.PrimaryKeyValue holds the key of
        ' the saved case.
        EditWindowSaveAction(False)

        CreateEventLog(DataObjectType.Document, eActionMode.INSERT, TM.PrimaryKeyValue, 0L, "")

    End Sub

    Private Sub FirstProject_OnIdChanged(sender As Object, e As EventArgs) Handles FirstProject.OnIdChanged

        ' Clearing FirstProject leaves Project unchanged; only a set id is copied over.
        If FirstProject.ID.HasValue Then
            Project.ID = FirstProject.ID
        End If

    End Sub

    Private Sub menu_finance_debt_refresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_finance_debt_refresh.ItemClick
        FinanceDebtList()
    End Sub

    Private Sub menu_finance_payment_refresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_finance_payment_refresh.ItemClick
        FinancePaymentList()
    End Sub

    Private Sub DPC_InterestChanged(sender As Object, e As EventArgs, InterestTable As DataTable) Handles DPC.InterestChanged
        ' Each interest table DPC raises replaces the one shown by CaseInterest.
        CaseInterest.InterestTable = InterestTable
    End Sub

    ''' <summary>
    ''' None is -1 and Main is 0. The later members follow as 1, 2 and 3.
    ''' </summary>
    Private Enum ItemType
        None = -1
        Main = 0
        ExtendedFields
        Finance
        Tariff
    End Enum

    Private Sub ItemTariff_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles ItemTariff.LinkClicked

        SelectedItemType = ItemType.Tariff

    End Sub

    Private Sub barBtnOptions_CaseNumber_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnOptions_CaseNumber.ItemClick
        ChangeNumber()
    End Sub

    Private Sub ChangeNumber()

        ' The case number can be changed only on a saved document. An empty answer from the input
        ' box changes nothing.
        If Me.DocumentId.HasValue Then

            Dim NewNumber As String = CustomInputBox("Broj predmeta", "Određivanje broja predmeta", CaseNumberLabel.Text)

            If NewNumber <> "" Then
                ' After the change, DocumentInfo and SetWindowText refresh the label and the
                ' window title with the new number.
                ChangeCaseNumber(Me.DocumentId.Value, NewNumber)
                DocumentInfo()
                SetWindowText()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Tariffs flagged for calculation are part of the debt sum, so any tariff change reloads the
    ''' totals.
    ''' </summary>
    Private Sub DTC_OnTariffChange(sender As Object, e As EventArgs) Handles DTC.OnTariffChange
        SetDebtAndPayment()
    End Sub

    Private Sub menu_finance_debt_copy_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_finance_debt_copy.ItemClick
        FinanceDebtCopy()
    End Sub
End Class
