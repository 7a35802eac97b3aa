<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWorkTrack
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWorkTrack))
        Dim ElreVexFilterField1 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim ElreVexFilterField2 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.ElreVexGridSupportControl1 = New GridSupportControl()
        Me.gcWorkTrack = New DevExpress.XtraGrid.GridControl()
        Me.gvWorkTrack = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ColWorkTrackId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColWorkTrackDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColWorkTrackEmployee = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColWorkTrackHour = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.MenuEvidencija = New DevExpress.XtraBars.Bar()
        Me.pb_close = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_new = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_refresh = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_multi_entry = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_print = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.SearchFilter = New ObdaBex.Workspace.ElreVexFilterControl()
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.CaptionImage = New DevExpress.XtraEditors.PictureEdit()
        Me.lblCaption = New ObdaBex.Workspace.ElreVexLabelControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.gcWorkTrack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvWorkTrack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        CType(Me.CaptionImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.AutoSize = True
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(1080, 47)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.ElreVexGridSupportControl1)
        Me.GroupControl1.Controls.Add(Me.SearchFilter)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 109)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1056, 87)
        Me.GroupControl1.TabIndex = 4
        Me.GroupControl1.Text = "Pretraga"
        '
        'ElreVexGridSupportControl1
        '
        Me.ElreVexGridSupportControl1.AllowFocus = False
        Me.ElreVexGridSupportControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGridSupportControl1.ElreVexGridSource = Me.gcWorkTrack
        Me.ElreVexGridSupportControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElreVexGridSupportControl1.Image = CType(resources.GetObject("ElreVexGridSupportControl1.Image"), System.Drawing.Image)
        Me.ElreVexGridSupportControl1.Location = New System.Drawing.Point(985, 57)
        Me.ElreVexGridSupportControl1.MenuManager = Me.BM
        Me.ElreVexGridSupportControl1.Name = "ElreVexGridSupportControl1"
        Me.ElreVexGridSupportControl1.Size = New System.Drawing.Size(62, 23)
        Me.ElreVexGridSupportControl1.TabIndex = 307
        '
        'gcWorkTrack
        '
        Me.gcWorkTrack.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcWorkTrack.Location = New System.Drawing.Point(12, 202)
        Me.gcWorkTrack.MainView = Me.gvWorkTrack
        Me.gcWorkTrack.Name = "gcWorkTrack"
        Me.gcWorkTrack.Size = New System.Drawing.Size(1056, 344)
        Me.gcWorkTrack.TabIndex = 9
        Me.gcWorkTrack.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvWorkTrack})
        '
        'gvWorkTrack
        '
        Me.gvWorkTrack.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ColWorkTrackId, Me.ColWorkTrackDate, Me.ColWorkTrackEmployee, Me.ColWorkTrackHour})
        Me.gvWorkTrack.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvWorkTrack.GridControl = Me.gcWorkTrack
        Me.gvWorkTrack.Name = "gvWorkTrack"
        Me.gvWorkTrack.OptionsBehavior.Editable = False
        Me.gvWorkTrack.OptionsBehavior.ReadOnly = True
        Me.gvWorkTrack.OptionsCustomization.AllowFilter = False
        Me.gvWorkTrack.OptionsFilter.AllowColumnMRUFilterList = False
        Me.gvWorkTrack.OptionsFilter.AllowFilterEditor = False
        Me.gvWorkTrack.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.gvWorkTrack.OptionsFilter.AllowMRUFilterList = False
        Me.gvWorkTrack.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gvWorkTrack.OptionsSelection.MultiSelect = True
        Me.gvWorkTrack.OptionsView.ColumnAutoWidth = False
        Me.gvWorkTrack.OptionsView.ShowFooter = True
        Me.gvWorkTrack.OptionsView.ShowGroupPanel = False
        '
        'ColWorkTrackId
        '
        Me.ColWorkTrackId.Caption = "Id"
        Me.ColWorkTrackId.FieldName = "id"
        Me.ColWorkTrackId.Name = "ColWorkTrackId"
        '
        'ColWorkTrackDate
        '
        Me.ColWorkTrackDate.Caption = "Datum"
        Me.ColWorkTrackDate.FieldName = "work_date"
        Me.ColWorkTrackDate.Name = "ColWorkTrackDate"
        Me.ColWorkTrackDate.Visible = True
        Me.ColWorkTrackDate.VisibleIndex = 0
        Me.ColWorkTrackDate.Width = 200
        '
        'ColWorkTrackEmployee
        '
        Me.ColWorkTrackEmployee.Caption = "Djelatnik"
        Me.ColWorkTrackEmployee.FieldName = "employee_name"
        Me.ColWorkTrackEmployee.Name = "ColWorkTrackEmployee"
        Me.ColWorkTrackEmployee.Visible = True
        Me.ColWorkTrackEmployee.VisibleIndex = 1
        Me.ColWorkTrackEmployee.Width = 300
        '
        'ColWorkTrackHour
        '
        Me.ColWorkTrackHour.AppearanceCell.Options.UseTextOptions = True
        Me.ColWorkTrackHour.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColWorkTrackHour.AppearanceHeader.Options.UseTextOptions = True
        Me.ColWorkTrackHour.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColWorkTrackHour.Caption = "Sati rada"
        Me.ColWorkTrackHour.FieldName = "work_hour"
        Me.ColWorkTrackHour.GroupFormat.FormatString = "n2"
        Me.ColWorkTrackHour.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColWorkTrackHour.Name = "ColWorkTrackHour"
        Me.ColWorkTrackHour.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "work_hour", "{0:0.##}")})
        Me.ColWorkTrackHour.Visible = True
        Me.ColWorkTrackHour.VisibleIndex = 2
        Me.ColWorkTrackHour.Width = 100
        '
        'BM
        '
        Me.BM.AllowCustomization = False
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.MenuEvidencija})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_close, Me.pb_new, Me.pb_edit, Me.pb_delete, Me.pb_refresh, Me.pb_multi_entry, Me.pb_print})
        Me.BM.MaxItemId = 8
        '
        'MenuEvidencija
        '
        Me.MenuEvidencija.BarName = "MenuEvidencija"
        Me.MenuEvidencija.DockCol = 0
        Me.MenuEvidencija.DockRow = 0
        Me.MenuEvidencija.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.MenuEvidencija.FloatLocation = New System.Drawing.Point(58, 244)
        Me.MenuEvidencija.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_close), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_new), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_delete, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_refresh, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_multi_entry, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_print)})
        Me.MenuEvidencija.OptionsBar.AllowQuickCustomization = False
        Me.MenuEvidencija.OptionsBar.DisableClose = True
        Me.MenuEvidencija.OptionsBar.DisableCustomization = True
        Me.MenuEvidencija.OptionsBar.DrawDragBorder = False
        Me.MenuEvidencija.OptionsBar.UseWholeRow = True
        Me.MenuEvidencija.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.MenuEvidencija.Text = "Custom 4"
        '
        'pb_close
        '
        Me.pb_close.Caption = "Zatvori"
        Me.pb_close.Glyph = Global.Centry.My.Resources.Resources.exit_32
        Me.pb_close.Id = 1
        Me.pb_close.Name = "pb_close"
        Me.pb_close.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_new
        '
        Me.pb_new.Caption = "Novi"
        Me.pb_new.Glyph = Global.Centry.My.Resources.Resources.star_yellow_add_32
        Me.pb_new.Id = 2
        Me.pb_new.Name = "pb_new"
        Me.pb_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_edit
        '
        Me.pb_edit.Caption = "Ažuriraj"
        Me.pb_edit.Glyph = Global.Centry.My.Resources.Resources.star_yellow_edit_32
        Me.pb_edit.Id = 3
        Me.pb_edit.Name = "pb_edit"
        Me.pb_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_delete
        '
        Me.pb_delete.Caption = "Obriši"
        Me.pb_delete.Glyph = Global.Centry.My.Resources.Resources.star_yellow_delete_32
        Me.pb_delete.Id = 4
        Me.pb_delete.Name = "pb_delete"
        Me.pb_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_refresh
        '
        Me.pb_refresh.Caption = "Osvježi"
        Me.pb_refresh.Glyph = Global.Centry.My.Resources.Resources.refresh_32
        Me.pb_refresh.Id = 5
        Me.pb_refresh.Name = "pb_refresh"
        Me.pb_refresh.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_multi_entry
        '
        Me.pb_multi_entry.Caption = "Višestruki unos"
        Me.pb_multi_entry.Glyph = Global.Centry.My.Resources.Resources.inbox_into32
        Me.pb_multi_entry.Id = 6
        Me.pb_multi_entry.Name = "pb_multi_entry"
        Me.pb_multi_entry.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_print
        '
        Me.pb_print.Caption = "Ispis"
        Me.pb_print.Glyph = Global.Centry.My.Resources.Resources.printer_32
        Me.pb_print.Id = 7
        Me.pb_print.Name = "pb_print"
        Me.pb_print.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1080, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 558)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1080, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 558)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1080, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 558)
        '
        'SearchFilter
        '
        Me.SearchFilter._FlowPanelSize = New System.Drawing.Size(0, 0)
        Me.SearchFilter.ElreVexDatabaseLayer = Nothing
        Me.SearchFilter.ElreVexFilterColumns = 1
        ElreVexFilterField1.Caption = "Datum"
        ElreVexFilterField1.ChooserCustomDisplayField = ""
        ElreVexFilterField1.ChooserCustomPrimaryKey = Nothing
        ElreVexFilterField1.ChooserCustomQuery = Nothing
        ElreVexFilterField1.ChooserCustomTableName = Nothing
        ElreVexFilterField1.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterField1.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterField1.ChooserShowGridHeader = False
        ElreVexFilterField1.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.DateTime
        ElreVexFilterField1.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.GreaterOrEqual
        ElreVexFilterField1.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.LessOrEqual
        ElreVexFilterField1.CustomControl = Nothing
        ElreVexFilterField1.FieldName = "wt.work_date"
        ElreVexFilterField1.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.DateTime
        ElreVexFilterField1.Format = Nothing
        ElreVexFilterField1.LabelWidth = 100
        ElreVexFilterField1.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        ElreVexFilterField1.NumberDecimals = 0
        ElreVexFilterField1.RangedValue = True
        ElreVexFilterField1.Visible = True
        ElreVexFilterField1.Width = 100
        ElreVexFilterField2.Caption = "Djelatnik"
        ElreVexFilterField2.ChooserCustomDisplayField = "name"
        ElreVexFilterField2.ChooserCustomPrimaryKey = "id"
        ElreVexFilterField2.ChooserCustomQuery = ""
        ElreVexFilterField2.ChooserCustomTableName = "Users"
        ElreVexFilterField2.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterField2.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterField2.ChooserFetchDataOnPopup = True
        ElreVexFilterField2.ChooserShowGridHeader = False
        ElreVexFilterField2.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        ElreVexFilterField2.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField2.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField2.CustomControl = Nothing
        ElreVexFilterField2.FieldName = "wt.employee_id"
        ElreVexFilterField2.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Chooser
        ElreVexFilterField2.Format = Nothing
        ElreVexFilterField2.LabelWidth = 100
        ElreVexFilterField2.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        ElreVexFilterField2.NumberDecimals = 0
        ElreVexFilterField2.Visible = True
        ElreVexFilterField2.Width = 200
        Me.SearchFilter.ElreVexFilterFields.Add(ElreVexFilterField1)
        Me.SearchFilter.ElreVexFilterFields.Add(ElreVexFilterField2)
        Me.SearchFilter.ElreVexSearchPanelBorderVisible = False
        Me.SearchFilter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SearchFilter.Location = New System.Drawing.Point(2, 20)
        Me.SearchFilter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SearchFilter.Name = "SearchFilter"
        Me.SearchFilter.Size = New System.Drawing.Size(1052, 65)
        Me.SearchFilter.TabIndex = 1
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.CaptionImage)
        Me.ElreVexPanelControl1.Controls.Add(Me.lblCaption)
        Me.ElreVexPanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(0, 47)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(1080, 56)
        Me.ElreVexPanelControl1.TabIndex = 212
        '
        'CaptionImage
        '
        Me.CaptionImage.EditValue = Global.Centry.My.Resources.Resources.ios_work_track_48
        Me.CaptionImage.Location = New System.Drawing.Point(4, 1)
        Me.CaptionImage.Name = "CaptionImage"
        Me.CaptionImage.Properties.AllowFocused = False
        Me.CaptionImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.CaptionImage.Properties.Appearance.Options.UseBackColor = True
        Me.CaptionImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CaptionImage.Properties.ReadOnly = True
        Me.CaptionImage.Properties.ShowMenu = False
        Me.CaptionImage.Size = New System.Drawing.Size(49, 52)
        Me.CaptionImage.TabIndex = 296
        '
        'lblCaption
        '
        Me.lblCaption.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCaption.Location = New System.Drawing.Point(62, 12)
        Me.lblCaption.Name = "lblCaption"
        Me.lblCaption.Size = New System.Drawing.Size(179, 33)
        Me.lblCaption.TabIndex = 209
        Me.lblCaption.Text = "Evidencija rada"
        '
        'frmWorkTrack
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1080, 558)
        Me.Controls.Add(Me.gcWorkTrack)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.ElreVexPanelControl1)
        Me.Controls.Add(Me.StandaloneBarDockControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWorkTrack"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Evidencija rada"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.gcWorkTrack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvWorkTrack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        Me.ElreVexPanelControl1.PerformLayout()
        CType(Me.CaptionImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SearchFilter As ObdaBex.Workspace.ElreVexFilterControl
    Friend WithEvents gcWorkTrack As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvWorkTrack As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ColWorkTrackId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColWorkTrackDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColWorkTrackEmployee As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColWorkTrackHour As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents pb_close As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_refresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_multi_entry As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents CaptionImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblCaption As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents MenuEvidencija As DevExpress.XtraBars.Bar
    Friend WithEvents ElreVexGridSupportControl1 As GridSupportControl
End Class
