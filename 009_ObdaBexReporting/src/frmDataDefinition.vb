' Edits a list of report data definitions, each with a name, an SQL query and a main-query flag.
' Assigning the collection binds it to the list. Selecting an entry copies its fields into the
' editor panel, and leaving any editor writes them back into the selected item. The editor's SQL
' can be run against the assigned database layer and shown in a grid. The outcome reaches the
' caller through DialogResult: the save button sets OK, and closing any other way asks first.
Imports ObdaBex.Database

Partial Friend Class frmDataDefinition
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Private variables"
    ''' <summary>
    ''' Set only by the save button; while it is False, closing the form asks whether to keep the
    ''' changes.
    ''' </summary>
    Dim bSaved As Boolean = False
    Private _DataDefinitionCollection As ReportDataDefinitionCollection = Nothing
#End Region

#Region "Public properties"
    Friend Property DataDefinitionCollection As ReportDataDefinitionCollection
        Get
            Return _DataDefinitionCollection
        End Get
        Set(value As ReportDataDefinitionCollection)
            _DataDefinitionCollection = value
            ' Rebinding on assignment means the collection must be set before the form is used,
            ' since adding, deleting and binding all read it.
            ShowList()
        End Set
    End Property

    Friend Property DatabaseConnection As DatabaseLayer

#End Region

#Region "Private functions"
    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        bSaved = True
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub pb_add_Click(sender As Object, e As EventArgs) Handles pb_add.Click
        DataDefinitionCollection.Add(New ReportDataDefinitionItem("<new data item>"))
        ' The collection tells the list nothing of its changes, so the list reads it again.
        CType(DataList.BindingContext(DataDefinitionCollection), CurrencyManager).Refresh()
    End Sub

    Private Sub ShowList()
        DataList.DataSource = DataDefinitionCollection
    End Sub

    Private Sub DataList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DataList.SelectedIndexChanged
        ShowItem()
    End Sub

    ''' <summary>
    ''' Hides the editor panel when nothing is selected, for example after the last entry has been
    ''' deleted.
    ''' </summary>
    Private Sub ShowItem()
        If DataList.SelectedItem Is Nothing Then
            DefinitionPanel.Visible = False
            Exit Sub
        End If
        DefinitionPanel.Visible = True
        Dim RD As ReportDataDefinitionItem = DataList.SelectedItem
        DataName.Text = RD.Name
        DataSQL.Text = RD.SQLQuery
        MainQuery.Checked = RD.MainQuery
        RD = Nothing
    End Sub

    ''' <summary>
    ''' Called from each editor's LostFocus, so the selected item is updated as soon as the user
    ''' moves to another control.
    ''' </summary>
    Private Sub SaveItem()
        Dim RD As ReportDataDefinitionItem = DataList.SelectedItem
        RD.Name = DataName.Text
        RD.SQLQuery = DataSQL.Text
        RD.MainQuery = MainQuery.Checked
    End Sub

    Private Sub DataName_LostFocus(sender As Object, e As EventArgs) Handles DataName.LostFocus
        SaveItem()
    End Sub

    Private Sub DataSQL_LostFocus(sender As Object, e As EventArgs) Handles DataSQL.LostFocus
        SaveItem()
    End Sub

    Private Sub pb_delete_Click(sender As Object, e As EventArgs) Handles pb_delete.Click
        Dim Items As System.Collections.ArrayList
        If DataList.SelectedItem Is Nothing Then Exit Sub
        Items = New System.Collections.ArrayList
        ' The selected indices are copied first, because removing items from the source would
        ' change the list they are enumerated from.
        For Each idx As Integer In DataList.SelectedIndices
            Items.Add(idx)
        Next
        ' Removing from the highest index down keeps the lower indices valid. With 1 and 3
        ' selected, 3 goes first and then 1. Going upward would remove 1 and then hit the item
        ' that was at 4.
        For idx As Integer = Items.Count - 1 To 0 Step -1
            CType(DataList.DataSource, ReportDataDefinitionCollection).RemoveAt(Items(idx))
        Next
        CType(DataList.BindingContext(DataDefinitionCollection), CurrencyManager).Refresh()
        ShowItem()
    End Sub

    Private Sub frmDataDefinition_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Dim Rez As MsgBoxResult

        If bSaved = False Then
            ' Yes sets OK and closes, No closes without changing DialogResult, and Cancel keeps
            ' the form open.
            Rez = MsgBox("Spremiti napravljene izmjene?", MsgBoxStyle.YesNoCancel)
            Select Case Rez
                Case MsgBoxResult.Cancel
                    e.Cancel = True
                Case MsgBoxResult.Yes
                    Me.DialogResult = DialogResult.OK
                Case Else
            End Select
        End If
    End Sub

    Private Sub frmDataDefinition_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TC.SelectedTabPage = DefinitionPage
    End Sub

    Private Sub pb_test_Click(sender As Object, e As EventArgs) Handles pb_test.Click
        ShowData()
    End Sub

    Private Sub pb_refresh_Click(sender As Object, e As EventArgs) Handles pb_refresh.Click
        ShowData()
    End Sub

    ''' <summary>
    ''' Switches to the data tab and clears the columns before checking the query, so a blank query
    ''' still shows that tab.
    ''' </summary>
    Private Sub ShowData()
        Dim SQLQuery As String
        Dim D As DataTable
        TC.SelectedTabPage = DataPage
        ViewData.Columns.Clear()
        SQLQuery = Trim(DataSQL.Text)
        If Trim(SQLQuery) = "" Then
            Exit Sub
        End If
        Try
            ' One grid column is built per result column, with caption and field name equal to the
            ' column name. Any error is shown as a message and leaves the grid without columns.
            D = DatabaseConnection.GetDataTable(SQLQuery)
            For Each col As DataColumn In D.Columns
                Dim Column As DevExpress.XtraGrid.Columns.GridColumn = New DevExpress.XtraGrid.Columns.GridColumn
                Column.Caption = col.ColumnName
                Column.FieldName = col.ColumnName
                Column.Visible = True
                ViewData.Columns.Add(Column)
            Next
            GridData.DataSource = D
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub MainQuery_LostFocus(sender As Object, e As EventArgs) Handles MainQuery.LostFocus
        SaveItem()
    End Sub
#End Region

End Class
