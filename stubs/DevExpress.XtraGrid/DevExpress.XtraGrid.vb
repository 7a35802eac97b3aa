' A small stand-in for the DevExpress.XtraGrid namespace, written from the callers in this repo.
' GridControl is a DataGridView that shows the rows of its DataSource in the columns of its MainView;
' the view (Views.Grid.GridView) reads and writes the bound list and raises the grid's events.
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid
    ''' <summary>
    ''' Imitates the DevExpress grid on top of the WinForms DataGridView. GridControl stores its
    ''' data source and views itself and hands each DataGridView event to its main view. TableExport
    ''' renders a control either through the printing system or as a bitmap, and the remaining
    ''' classes only hold settings.
    ''' </summary>
    Public Enum ColumnSortMode : [Default] : Value : DisplayText : Custom : End Enum
    Public Enum ColumnGroupInterval : [Default] : Value : [Date] : DateMonth : DateYear : DateRange : Alphabetical : DisplayText : End Enum

    ''' <summary>
    ''' Unlike the DevExpress GridControl, this class is a DataGridView, so callers also reach the
    ''' DataGridView members such as Columns, Rows and SelectionMode.
    ''' </summary>
    Public Class GridControl
        Inherits DataGridView
        Public Const InvalidRowHandle As Integer = Integer.MinValue
        Public Const NewItemRowHandle As Integer = Integer.MinValue + 1
        Public Const AutoFilterRowHandle As Integer = Integer.MinValue + 2
        Private _src As Object, _main As BaseView, _focusedView As BaseView
        Public ReadOnly Property ViewCollection As New List(Of BaseView)
        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection
        Public ReadOnly Property EmbeddedNavigator As New GridControlNavigator
        Public ReadOnly Property LevelTree As New GridLevelNode
        Public Property MenuManager As DevExpress.Utils.Menu.IDXMenuManager
        Public Event ProcessGridKey As KeyEventHandler

        Public Sub New()
            AutoGenerateColumns = False : AllowUserToAddRows = False : AllowUserToDeleteRows = False : AllowUserToResizeRows = False
            SelectionMode = DataGridViewSelectionMode.FullRowSelect : BackgroundColor = SystemColors.Window
        End Sub

        Public Shadows Property DataSource As Object
            Get
                Return _src
            End Get
            Set(value As Object)
                _src = value : MainView.DataChanged()
            End Set
        End Property

        Public Property MainView As BaseView
            Get
                If _main Is Nothing Then Me.MainView = New GridView(Me)
                Return _main
            End Get
            Set(value As BaseView)
                _main = value
                If value Is Nothing Then Return
                If Not ViewCollection.Contains(value) Then ViewCollection.Add(value)
                If value.GridControl IsNot Me Then value.GridControl = Me Else value.DataChanged()
            End Set
        End Property

        Public Property FocusedView As BaseView
            Get
                Return If(_focusedView, MainView)
            End Get
            Set(value As BaseView)
                _focusedView = value
            End Set
        End Property

        Friend ReadOnly Property MainViewSet As BaseView
            Get
                Return _main
            End Get
        End Property
        Public Shadows Property DataMember As String = ""
        Public ReadOnly Property DefaultView As BaseView
            Get
                Return MainView
            End Get
        End Property

        Friend Sub BindList(ByVal list As Object)
            MyBase.DataSource = list
        End Sub

        Public Sub RefreshDataSource()
            If _main IsNot Nothing Then _main.RefreshData()
        End Sub
        Public Sub ForceInitialize()
            If _main IsNot Nothing Then _main.LayoutChanged()
        End Sub
        Public Sub BeginUpdate()
            ' In this stub BeginUpdate only suspends WinForms layout. In DevExpress it locks the
            ' grid against visual updates until EndUpdate is called.
            SuspendLayout()
        End Sub
        Public Sub EndUpdate()
            ResumeLayout() : Invalidate()
        End Sub

        Public Sub ExportToXlsx(ByVal path As String)
            MainView.ExportToXlsx(path)
        End Sub
        Public Sub ExportToXls(ByVal path As String)
            MainView.ExportToXls(path)
        End Sub
        Public Sub ExportToCsv(ByVal path As String)
            MainView.ExportToCsv(path)
        End Sub
        Public Sub ExportToText(ByVal path As String)
            MainView.ExportToText(path)
        End Sub
        Public Sub ExportToHtml(ByVal path As String)
            MainView.ExportToHtml(path)
        End Sub
        Public Sub ExportToMht(ByVal path As String)
            MainView.ExportToMht(path)
        End Sub
        Public Sub ExportToRtf(ByVal path As String)
            MainView.ExportToRtf(path)
        End Sub
        Public Sub ExportToPdf(ByVal path As String)
            MainView.ExportToPdf(path)
        End Sub

        ' The user's actions on the DataGridView are handed to the main view, which raises its events.
        Protected Overrides Sub OnCellFormatting(e As DataGridViewCellFormattingEventArgs)
            MyBase.OnCellFormatting(e)
            If _main IsNot Nothing AndAlso e.RowIndex >= 0 Then _main.FormatCell(e)
        End Sub
        Protected Overrides Sub OnCellPainting(e As DataGridViewCellPaintingEventArgs)
            MyBase.OnCellPainting(e)
            If _main IsNot Nothing AndAlso e.RowIndex = -1 AndAlso e.ColumnIndex >= 0 AndAlso Not e.Handled Then _main.PaintHeader(e)
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If _main IsNot Nothing Then _main.SyncOptions()
            MyBase.OnPaint(e)
        End Sub
        Protected Overrides Sub OnCurrentCellChanged(e As EventArgs)
            MyBase.OnCurrentCellChanged(e)
            If _main IsNot Nothing Then _main.GridFocusChanged()
        End Sub
        Protected Overrides Sub OnSelectionChanged(e As EventArgs)
            MyBase.OnSelectionChanged(e)
            If _main IsNot Nothing Then _main.GridSelectionChanged()
        End Sub
        Protected Overrides Sub OnCellMouseClick(e As DataGridViewCellMouseEventArgs)
            MyBase.OnCellMouseClick(e)
            If _main IsNot Nothing AndAlso e.RowIndex >= 0 Then _main.GridCellClick(e)
        End Sub
        Protected Overrides Sub OnColumnHeaderMouseClick(e As DataGridViewCellMouseEventArgs)
            MyBase.OnColumnHeaderMouseClick(e)
            If _main IsNot Nothing Then _main.GridSortChanged()
        End Sub
        Protected Overrides Sub OnCellContentClick(e As DataGridViewCellEventArgs)
            MyBase.OnCellContentClick(e)
            If _main IsNot Nothing AndAlso e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then _main.GridContentClick(e.RowIndex, Columns(e.ColumnIndex))
        End Sub
        Protected Overrides Sub OnCellValueChanged(e As DataGridViewCellEventArgs)
            MyBase.OnCellValueChanged(e)
            If _main IsNot Nothing AndAlso e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then _main.GridCellValueChanged(e.RowIndex, Columns(e.ColumnIndex))
        End Sub
        Protected Overrides Sub OnCellBeginEdit(e As DataGridViewCellCancelEventArgs)
            MyBase.OnCellBeginEdit(e)
            If _main IsNot Nothing Then e.Cancel = e.Cancel OrElse Not _main.GridBeginEdit(Columns(e.ColumnIndex))
        End Sub
        Protected Overrides Sub OnCellValidating(e As DataGridViewCellValidatingEventArgs)
            MyBase.OnCellValidating(e)
            If _main IsNot Nothing AndAlso IsCurrentCellInEditMode Then _main.GridValidating(e)
        End Sub
        Protected Overrides Sub OnDefaultValuesNeeded(e As DataGridViewRowEventArgs)
            MyBase.OnDefaultValuesNeeded(e)
            If _main IsNot Nothing Then _main.GridNewRow(e.Row)
        End Sub
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            RaiseEvent ProcessGridKey(Me, e)
            If Not e.Handled AndAlso _main IsNot Nothing Then _main.GridKeyDown(e)
            If Not e.Handled Then MyBase.OnKeyDown(e)
        End Sub
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If _main IsNot Nothing Then _main.GridKeyPress(e)
            If Not e.Handled Then MyBase.OnKeyPress(e)
        End Sub
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            If _main IsNot Nothing Then _main.GridMouse(e, False)
            MyBase.OnMouseDown(e)
        End Sub
        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If _main IsNot Nothing Then _main.GridMouse(e, True)
        End Sub
        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(e)
            If _main IsNot Nothing Then _main.GridDoubleClick(e)
        End Sub
        Protected Overrides Sub OnDataError(displayErrorDialogIfNoHandler As Boolean, e As DataGridViewDataErrorEventArgs)
            MyBase.OnDataError(False, e)
        End Sub
    End Class

    ' Exports go through the printing system of DevExpress.XtraPrinting, which writes what the control shows;
    ' an image is the control as drawn.
    Friend Module TableExport
        Sub Image(ByVal c As Control, ByVal path As String, Optional ByVal format As Drawing.Imaging.ImageFormat = Nothing)
            Using b As New Bitmap(Math.Max(1, c.Width), Math.Max(1, c.Height))
                c.DrawToBitmap(b, New Rectangle(Point.Empty, b.Size))
                b.Save(path, If(format, Drawing.Imaging.ImageFormat.Png))
            End Using
        End Sub
        Sub Document(ByVal component As Object, ByVal export As Action(Of DevExpress.XtraPrinting.PrintingSystemBase))
            Dim ps As New DevExpress.XtraPrinting.PrintingSystem
            Dim link As New DevExpress.XtraPrinting.PrintableComponentLink(ps) With {.Component = component}
            link.CreateDocument()
            export(ps)
        End Sub
    End Module

    ' The navigator bar below the grid is not drawn; its text format is kept.
    Public Class GridControlNavigator
        Public Property TextStringFormat As String
        Public Property Visible As Boolean
    End Class

    ' Detail levels are kept for the designer; only the main view is shown.
    Public Class GridLevelNode
        Public Property LevelTemplate As BaseView
        Public Property RelationName As String
        Public ReadOnly Property Nodes As New List(Of GridLevelNode)
    End Class

    Public Class GridSummaryItem
        Public Property SummaryType As DevExpress.Data.SummaryItemType
        Public Property FieldName As String
        Public Property DisplayFormat As String
        Public Property Tag As Object
        Public Sub New()
        End Sub
        Public Sub New(ByVal summaryType As DevExpress.Data.SummaryItemType, ByVal fieldName As String, ByVal displayFormat As String)
            Me.SummaryType = summaryType : Me.FieldName = fieldName : Me.DisplayFormat = displayFormat
        End Sub
        Public Sub SetSummary(ByVal summaryType As DevExpress.Data.SummaryItemType, ByVal displayFormat As String)
            Me.SummaryType = summaryType : Me.DisplayFormat = displayFormat
        End Sub
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(ByVal summaryType As DevExpress.Data.SummaryItemType, ByVal fieldName As String, ByVal displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub
    End Class
End Namespace
