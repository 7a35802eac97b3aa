' A small stand-in for the DevExpress.XtraGrid.Views.Grid namespace, written from the callers in this repo.
' GridView applies its options to the DataGridView of its GridControl and raises the row, cell, style
' and menu events of the user's clicks.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Namespace DevExpress.XtraGrid.Views.Grid
    ''' <summary>
    ''' GridView puts the library's options, appearances and events on top of a DataGridView.
    ''' SyncOptions copies some options to its GridControl, but only while this view is that
    ''' control's main view. The Friend overrides turn the control's clicks, header painting,
    ''' editing and new rows into the view's events. CalcHitInfo maps the DataGridView hit test to a
    ''' GridHitInfo, giving rows at or past RowCount the new-item row handle. Handlers change
    ''' styling and editors by changing the appearance or repository item in the event arguments.
    ''' </summary>
    Public Enum DrawFocusRectStyle : None : CellFocus : RowFocus : RowFullFocus : End Enum
    Public Enum NewItemRowPosition : None : Top : Bottom : End Enum
    Public Enum GridEditingMode : [Default] : Inplace : EditForm : EditFormInplace : EditFormInplaceHideCurrentRow : End Enum
    Public Enum GridMenuType : User : Summary : Column : Group : Row : GroupPanel : Footer : AutoFilter : End Enum

    Public Class GridOptionsBehavior
        Public Property Editable As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AllowAddRows As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowDeleteRows As DefaultBoolean = DefaultBoolean.Default
        Public Property EditingMode As GridEditingMode
        Public Property AutoPopulateColumns As Boolean = True
    End Class
    Public Class GridOptionsCustomization
        Public Property AllowFilter As Boolean = True
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowQuickHideColumns As Boolean = True
        Public Property AllowSort As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AllowColumnResizing As Boolean = True
    End Class
    Public Class GridOptionsFilter
        Public Property AllowColumnMRUFilterList As Boolean = True
        Public Property AllowFilterEditor As Boolean = True
        Public Property AllowFilterIncrementalSearch As Boolean = True
        Public Property AllowMRUFilterList As Boolean = True
        Public Property AllowMultiSelectInCheckedFilterPopup As Boolean = True
    End Class
    Public Class GridOptionsMenu
        Public Property EnableColumnMenu As Boolean = True
        Public Property EnableFooterMenu As Boolean = True
        Public Property EnableGroupPanelMenu As Boolean = True
    End Class
    Public Class GridOptionsNavigation
        Public Property EnterMoveNextColumn As Boolean
    End Class
    Public Class GridOptionsSelection
        Inherits ColumnViewOptionsSelection
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceHideSelection As Boolean = True
    End Class
    Public Class GridOptionsView
        Public Property ColumnAutoWidth As Boolean = True
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        Public Property NewItemRowPosition As NewItemRowPosition
        Public Property RowAutoHeight As Boolean
        Public Property ShowColumnHeaders As Boolean = True
        Public Property ShowDetailButtons As Boolean = True
        Public Property ShowFilterPanelMode As ShowFilterPanelMode
        Public Property ShowFooter As Boolean
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowIndicator As Boolean = True
        Public Property ShowHorizontalLines As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowVerticalLines As DefaultBoolean = DefaultBoolean.Default
    End Class
    Public Class GridViewAppearances
        Public ReadOnly Property FocusedRow As New AppearanceObject
        Public ReadOnly Property SelectedRow As New AppearanceObject
        Public ReadOnly Property Row As New AppearanceObject
        Public ReadOnly Property EvenRow As New AppearanceObject
        Public ReadOnly Property OddRow As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property FooterPanel As New AppearanceObject
        Public ReadOnly Property GroupPanel As New AppearanceObject
    End Class

    <DesignTimeVisible(False), ToolboxItem(False)>
    Public Class GridView
        Inherits ColumnView
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsFilter As New GridOptionsFilter
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public Property FocusRectStyle As DrawFocusRectStyle
        Public Property GroupPanelText As String
        Public Property NewItemRowText As String
        Public Property ViewCaption As String
        Public Event RowClick(ByVal sender As Object, ByVal e As RowClickEventArgs)
        Public Event RowCellClick(ByVal sender As Object, ByVal e As RowCellClickEventArgs)
        Public Event RowStyle(ByVal sender As Object, ByVal e As RowStyleEventArgs)
        Public Event RowCellStyle(ByVal sender As Object, ByVal e As RowCellStyleEventArgs)
        Public Event PopupMenuShowing(ByVal sender As Object, ByVal e As PopupMenuShowingEventArgs)
        Public Event InitNewRow(ByVal sender As Object, ByVal e As InitNewRowEventArgs)
        Public Event CustomRowCellEdit(ByVal sender As Object, ByVal e As CustomRowCellEditEventArgs)
        Public Event CustomDrawColumnHeader(ByVal sender As Object, ByVal e As ColumnHeaderCustomDrawEventArgs)
        Public Event CustomRowCellEditForEditing(ByVal sender As Object, ByVal e As CustomRowCellEditEventArgs)

        Public Sub New()
        End Sub
        Public Sub New(ByVal grid As GridControl)
            GridControl = grid
        End Sub

        Protected Overrides ReadOnly Property MultiSelect As Boolean
            Get
                Return OptionsSelection.MultiSelect
            End Get
        End Property
        Protected Overrides ReadOnly Property Editable As Boolean
            Get
                Return OptionsBehavior.Editable AndAlso Not OptionsBehavior.ReadOnly
            End Get
        End Property

        Public ReadOnly Property VisibleColumns As List(Of GridColumn)
            Get
                Return Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
            End Get
        End Property
        Public Sub BestFitColumns()
            If GridControl IsNot Nothing Then GridControl.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
        End Sub

        ' The options that the DataGridView can show are copied to it before it paints.
        Friend Overrides Sub SyncOptions()
            ' Only the header, indicator, selection, editing, add, delete, column-moving, sizing
            ' and selection-colour settings reach the DataGridView; the group panel, footer, sort,
            ' filter, group, grid-line and menu options are kept but do nothing here, whereas the
            ' library applies them.
            Dim g = GridControl
            If g Is Nothing OrElse g.MainViewSet IsNot Me Then Return
            Dim addRows = Editable AndAlso OptionsView.NewItemRowPosition <> NewItemRowPosition.None AndAlso OptionsBehavior.AllowAddRows <> DefaultBoolean.False AndAlso TypeOf DataSource Is IBindingList
            If g.ColumnHeadersVisible <> OptionsView.ShowColumnHeaders Then g.ColumnHeadersVisible = OptionsView.ShowColumnHeaders
            If g.RowHeadersVisible <> OptionsView.ShowIndicator Then g.RowHeadersVisible = OptionsView.ShowIndicator
            If g.MultiSelect <> OptionsSelection.MultiSelect Then g.MultiSelect = OptionsSelection.MultiSelect
            If g.ReadOnly = Editable Then g.ReadOnly = Not Editable
            If g.AllowUserToAddRows <> addRows Then g.AllowUserToAddRows = addRows
            Dim del = Editable AndAlso OptionsBehavior.AllowDeleteRows = DefaultBoolean.True
            If g.AllowUserToDeleteRows <> del Then g.AllowUserToDeleteRows = del
            If g.AllowUserToOrderColumns <> OptionsCustomization.AllowColumnMoving Then g.AllowUserToOrderColumns = OptionsCustomization.AllowColumnMoving
            Dim fill = If(OptionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            If g.AutoSizeColumnsMode <> fill Then g.AutoSizeColumnsMode = fill
            Dim rows = If(OptionsView.RowAutoHeight, DataGridViewAutoSizeRowsMode.AllCells, DataGridViewAutoSizeRowsMode.None)
            If g.AutoSizeRowsMode <> rows Then g.AutoSizeRowsMode = rows
            If OptionsView.ColumnAutoWidth Then
                For Each c As DataGridViewColumn In g.Columns
                    Dim gc = ColumnOf(c)
                    If gc IsNot Nothing AndAlso gc.OptionsColumn.FixedWidth AndAlso c.AutoSizeMode <> DataGridViewAutoSizeColumnMode.None Then c.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                Next
            End If
            ' Both appearances set the one SelectionBackColor, so when both are used every
            ' selected row takes the focused-row colour; the library paints the focused row and
            ' the other selected rows apart.
            If Appearance.SelectedRow.Options.UseBackColor Then g.DefaultCellStyle.SelectionBackColor = Appearance.SelectedRow.BackColor
            If Appearance.FocusedRow.Options.UseBackColor Then g.DefaultCellStyle.SelectionBackColor = Appearance.FocusedRow.BackColor
        End Sub

        Friend Overrides Sub StyleCell(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal value As Object, ByVal app As AppearanceObject)
            ' Only the row appearance's back colour is applied; EvenRow and OddRow are never used,
            ' even with EnableAppearanceEvenRow or EnableAppearanceOddRow on, unlike the library.
            If Appearance.Row.Options.UseBackColor Then app.BackColor = Appearance.Row.BackColor
            Dim rs As New RowStyleEventArgs(rowHandle, app)
            ' HighPriority is never read, and RowCellStyle then gets the same appearance object;
            ' in the library HighPriority gives the row appearance priority over the selected and
            ' focused appearances.
            RaiseEvent RowStyle(Me, rs)
            RaiseEvent RowCellStyle(Me, New RowCellStyleEventArgs(rowHandle, column, value, app))
        End Sub
        Public Function GetRowCellEdit(ByVal rowHandle As Integer, ByVal column As GridColumn) As DevExpress.XtraEditors.Repository.RepositoryItem
            Dim e As New CustomRowCellEditEventArgs(rowHandle, column, column.ColumnEdit)
            RaiseEvent CustomRowCellEdit(Me, e)
            Return e.RepositoryItem
        End Function
        Friend Overrides Function CellEdit(ByVal rowHandle As Integer, ByVal column As GridColumn) As DevExpress.XtraEditors.Repository.RepositoryItem
            Return GetRowCellEdit(rowHandle, column)
        End Function
        Friend Overrides Function GridBeginEdit(ByVal col As DataGridViewColumn) As Boolean
            Dim c = ColumnOf(col)
            ' The repository item a handler sets here is discarded, so the editor used for editing
            ' does not change, whereas the library uses it while the cell is edited.
            If c IsNot Nothing Then RaiseEvent CustomRowCellEditForEditing(Me, New CustomRowCellEditEventArgs(FocusedRowHandle, c, c.ColumnEdit))
            Return MyBase.GridBeginEdit(col)
        End Function
        Friend Overrides Sub RaiseInitNewRow(ByVal rowHandle As Integer)
            RaiseEvent InitNewRow(Me, New InitNewRowEventArgs(rowHandle))
        End Sub

        ' A header drawn by a handler replaces the DataGridView's own; its painter draws the plain header.
        Friend Overrides Sub PaintHeader(ByVal e As DataGridViewCellPaintingEventArgs)
            Dim info As New DevExpress.Utils.Drawing.HeaderObjectInfoArgs With {.Cache = New DevExpress.Utils.Drawing.GraphicsCache(e.Graphics), .Bounds = e.CellBounds, .Caption = Convert.ToString(e.FormattedValue)}
            info.Appearance.BackColor = GridControl.ColumnHeadersDefaultCellStyle.BackColor
            Dim a As New ColumnHeaderCustomDrawEventArgs(ColumnOf(GridControl.Columns(e.ColumnIndex)), info, New DevExpress.Utils.Drawing.HeaderObjectPainter)
            RaiseEvent CustomDrawColumnHeader(Me, a)
            e.Handled = a.Handled
        End Sub
        Friend Overrides Sub GridCellClick(ByVal e As DataGridViewCellMouseEventArgs)
            Dim g = GridControl, c = If(e.ColumnIndex >= 0, ColumnOf(g.Columns(e.ColumnIndex)), Nothing)
            Dim loc = g.PointToClient(Control.MousePosition)
            Dim hit = CalcHitInfo(loc)
            RaiseEvent RowCellClick(Me, New RowCellClickEventArgs(e, e.RowIndex, c, If(c Is Nothing, Nothing, GetRowCellValue(e.RowIndex, c)), loc))
            RaiseEvent RowClick(Me, New RowClickEventArgs(New MouseEventArgs(e.Button, e.Clicks, loc.X, loc.Y, e.Delta), hit))
        End Sub
        Friend Overrides Sub GridMouse(ByVal e As MouseEventArgs, ByVal up As Boolean)
            MyBase.GridMouse(e, up)
            If Not up OrElse e.Button <> MouseButtons.Right Then Return
            Dim hit = CalcHitInfo(e.Location)
            Dim t = If(hit.InColumn, GridMenuType.Column, If(hit.InRow, GridMenuType.Row, GridMenuType.User))
            ' Menu is always Nothing and Allow is never read, so no menu appears, and only the
            ' Column, Row or User types arise; the library supplies its built-in column menu and
            ' shows the menu while Allow stays True.
            Dim a As New PopupMenuShowingEventArgs(t, Nothing, hit, e.Location)
            RaiseEvent PopupMenuShowing(Me, a)
        End Sub

        Public Function CalcHitInfo(ByVal pt As Point) As GridHitInfo
            Dim g = GridControl
            If g Is Nothing Then Return New GridHitInfo(pt, GridHitTest.None, XtraGrid.GridControl.InvalidRowHandle, Nothing)
            Dim h = g.HitTest(pt.X, pt.Y)
            Dim c = If(h.ColumnIndex >= 0, ColumnOf(g.Columns(h.ColumnIndex)), Nothing)
            Dim row = If(h.RowIndex >= 0 AndAlso h.RowIndex < RowCount, h.RowIndex, If(h.RowIndex >= 0, XtraGrid.GridControl.NewItemRowHandle, XtraGrid.GridControl.InvalidRowHandle))
            Select Case h.Type
                Case DataGridViewHitTestType.Cell : Return New GridHitInfo(pt, GridHitTest.RowCell, row, c)
                Case DataGridViewHitTestType.RowHeader : Return New GridHitInfo(pt, GridHitTest.RowIndicator, row, Nothing)
                Case DataGridViewHitTestType.ColumnHeader : Return New GridHitInfo(pt, GridHitTest.Column, XtraGrid.GridControl.InvalidRowHandle, c)
                Case DataGridViewHitTestType.TopLeftHeader : Return New GridHitInfo(pt, GridHitTest.ColumnPanel, XtraGrid.GridControl.InvalidRowHandle, Nothing)
            End Select
            Return New GridHitInfo(pt, If(g.ClientRectangle.Contains(pt), GridHitTest.EmptyRow, GridHitTest.None), XtraGrid.GridControl.InvalidRowHandle, Nothing)
        End Function
        Public Function CalcHitInfo(ByVal x As Integer, ByVal y As Integer) As GridHitInfo
            Return CalcHitInfo(New Point(x, y))
        End Function
    End Class

    Public Class RowClickEventArgs
        Inherits MouseEventArgs
        Public Sub New(ByVal e As MouseEventArgs, ByVal hitInfo As GridHitInfo)
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
            Me.HitInfo = hitInfo
        End Sub
        Public ReadOnly Property HitInfo As GridHitInfo
        Public ReadOnly Property RowHandle As Integer
            Get
                Return HitInfo.RowHandle
            End Get
        End Property
        Public Property Handled As Boolean
    End Class

    Public Class RowCellClickEventArgs
        Inherits MouseEventArgs
        Public Sub New(ByVal e As MouseEventArgs, ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal cellValue As Object, ByVal location As Point)
            MyBase.New(e.Button, e.Clicks, location.X, location.Y, e.Delta)
            Me.RowHandle = rowHandle : Me.Column = column : Me.CellValue = cellValue
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public Property Handled As Boolean
    End Class

    Public Class RowStyleEventArgs
        Inherits EventArgs
        Public Sub New(ByVal rowHandle As Integer, ByVal appearance As AppearanceObject)
            Me.RowHandle = rowHandle : Me.Appearance = appearance
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Appearance As AppearanceObject
        Public Property HighPriority As Boolean
    End Class

    Public Class RowCellStyleEventArgs
        Inherits EventArgs
        Public Sub New(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal cellValue As Object, ByVal appearance As AppearanceObject)
            Me.RowHandle = rowHandle : Me.Column = column : Me.CellValue = cellValue : Me.Appearance = appearance
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public ReadOnly Property Appearance As AppearanceObject
    End Class

    Public Class InitNewRowEventArgs
        Inherits EventArgs
        Public Sub New(ByVal rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub
        Public ReadOnly Property RowHandle As Integer
    End Class

    Public Class CustomRowCellEditEventArgs
        Inherits EventArgs
        Public Sub New(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal repositoryItem As DevExpress.XtraEditors.Repository.RepositoryItem)
            Me.RowHandle = rowHandle : Me.Column = column : Me.RepositoryItem = repositoryItem
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public Property RepositoryItem As DevExpress.XtraEditors.Repository.RepositoryItem
    End Class

    Public Class ColumnHeaderCustomDrawEventArgs
        Inherits EventArgs
        Public Sub New(ByVal column As GridColumn, ByVal info As DevExpress.Utils.Drawing.HeaderObjectInfoArgs, ByVal painter As DevExpress.Utils.Drawing.ObjectPainter)
            Me.Column = column : Me.Info = info : Me.Painter = painter
        End Sub
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Info As DevExpress.Utils.Drawing.HeaderObjectInfoArgs
        Public ReadOnly Property Painter As DevExpress.Utils.Drawing.ObjectPainter
        Public ReadOnly Property Cache As DevExpress.Utils.Drawing.GraphicsCache
            Get
                Return Info.Cache
            End Get
        End Property
        Public ReadOnly Property Graphics As Graphics
            Get
                Return Info.Cache.Graphics
            End Get
        End Property
        Public ReadOnly Property Bounds As Rectangle
            Get
                Return Info.Bounds
            End Get
        End Property
        Public Property Handled As Boolean
    End Class

    Public Class PopupMenuShowingEventArgs
        Inherits EventArgs
        Public Sub New(ByVal menuType As GridMenuType, ByVal menu As DevExpress.XtraGrid.Menu.GridViewMenu, ByVal hitInfo As GridHitInfo, ByVal point As Point)
            Me.MenuType = menuType : Me.Menu = menu : Me.HitInfo = hitInfo : Me.Point = point
        End Sub
        Public ReadOnly Property MenuType As GridMenuType
        Public Property Menu As DevExpress.XtraGrid.Menu.GridViewMenu
        Public ReadOnly Property HitInfo As GridHitInfo
        Public ReadOnly Property Point As Point
        Public Property Allow As Boolean = True
    End Class
End Namespace
