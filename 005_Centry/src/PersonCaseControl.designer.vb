<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PersonCaseControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim LineSparklineView1 As DevExpress.Sparkline.LineSparklineView = New DevExpress.Sparkline.LineSparklineView()
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions4 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.PopupMenuCase = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.menu_add_email_resend = New DevExpress.XtraBars.BarButtonItem()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.MainMenu = New DevExpress.XtraBars.Bar()
        Me.menu_refresh = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.menu_add_sms = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_add_voice = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemSparklineEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSparklineEdit()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.ColumnProject = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColumnCase = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ColumnChecked = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CheckEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.ColumnPosition = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColumnStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColumnDebt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColumnActive = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColumnInactivityReason = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColumnResponsible = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Grid = New DevExpress.XtraGrid.GridControl()
        Me.GridView18 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.BottomPanel = New DevExpress.XtraEditors.PanelControl()
        Me.LabelDebt = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexSpaceLabel33 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ProjectPanel = New DevExpress.XtraEditors.PanelControl()
        Me.Project = New DevExpress.XtraEditors.LookUpEdit()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SelectionPanel = New DevExpress.XtraEditors.PanelControl()
        Me.pb_uncheck_all = New DevExpress.XtraEditors.SimpleButton()
        Me.pb_check_all = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PopupMenuCase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSparklineEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BottomPanel.SuspendLayout()
        CType(Me.ProjectPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProjectPanel.SuspendLayout()
        CType(Me.Project.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectionPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SelectionPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PopupMenuCase
        '
        Me.PopupMenuCase.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_add_email_resend)})
        Me.PopupMenuCase.Manager = Me.BM
        Me.PopupMenuCase.Name = "PopupMenuCase"
        '
        'menu_add_email_resend
        '
        Me.menu_add_email_resend.Caption = "Pošalji ponovo"
        Me.menu_add_email_resend.Id = 5
        Me.menu_add_email_resend.Name = "menu_add_email_resend"
        Me.menu_add_email_resend.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.MainMenu})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.menu_add_sms, Me.menu_add_voice, Me.menu_refresh, Me.menu_add_email_resend})
        Me.BM.MaxItemId = 8
        Me.BM.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSparklineEdit1, Me.RepositoryItemTextEdit1})
        '
        'MainMenu
        '
        Me.MainMenu.BarName = "MainMenu"
        Me.MainMenu.DockCol = 0
        Me.MainMenu.DockRow = 0
        Me.MainMenu.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.MainMenu.FloatLocation = New System.Drawing.Point(49, 134)
        Me.MainMenu.FloatSize = New System.Drawing.Size(46, 29)
        Me.MainMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_refresh)})
        Me.MainMenu.OptionsBar.AllowQuickCustomization = False
        Me.MainMenu.OptionsBar.DisableClose = True
        Me.MainMenu.OptionsBar.DisableCustomization = True
        Me.MainMenu.OptionsBar.DrawDragBorder = False
        Me.MainMenu.OptionsBar.UseWholeRow = True
        Me.MainMenu.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.MainMenu.Text = "MainMenu"
        '
        'menu_refresh
        '
        Me.menu_refresh.Caption = "Osvježi"
        Me.menu_refresh.Id = 4
        Me.menu_refresh.ImageOptions.Image = My.Resources.Resources.refresh_16
        Me.menu_refresh.Name = "menu_refresh"
        Me.menu_refresh.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.AutoSize = True
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl1.Manager = Me.BM
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(868, 24)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BM
        Me.barDockControlTop.Size = New System.Drawing.Size(868, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 313)
        Me.barDockControlBottom.Manager = Me.BM
        Me.barDockControlBottom.Size = New System.Drawing.Size(868, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BM
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 313)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(868, 0)
        Me.barDockControlRight.Manager = Me.BM
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 313)
        '
        'menu_add_sms
        '
        Me.menu_add_sms.Caption = "SMS"
        Me.menu_add_sms.Id = 2
        Me.menu_add_sms.ImageOptions.Image = My.Resources.Resources.ios_sms_16
        Me.menu_add_sms.Name = "menu_add_sms"
        Me.menu_add_sms.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_add_voice
        '
        Me.menu_add_voice.Caption = "Glasovna poruka"
        Me.menu_add_voice.Id = 3
        Me.menu_add_voice.ImageOptions.Image = My.Resources.Resources.ios_voice_16
        Me.menu_add_voice.Name = "menu_add_voice"
        Me.menu_add_voice.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'RepositoryItemSparklineEdit1
        '
        Me.RepositoryItemSparklineEdit1.Name = "RepositoryItemSparklineEdit1"
        LineSparklineView1.ScaleFactor = 1.0!
        Me.RepositoryItemSparklineEdit1.View = LineSparklineView1
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'ColumnProject
        '
        Me.ColumnProject.Caption = "Projekt"
        Me.ColumnProject.FieldName = "project_name"
        Me.ColumnProject.MinWidth = 100
        Me.ColumnProject.Name = "ColumnProject"
        Me.ColumnProject.OptionsColumn.AllowEdit = False
        Me.ColumnProject.OptionsColumn.ReadOnly = True
        Me.ColumnProject.OptionsFilter.AllowAutoFilter = False
        Me.ColumnProject.OptionsFilter.AllowFilter = False
        Me.ColumnProject.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.ColumnProject.Visible = True
        Me.ColumnProject.VisibleIndex = 2
        Me.ColumnProject.Width = 106
        '
        'ColumnCase
        '
        Me.ColumnCase.Caption = "Predmet"
        Me.ColumnCase.FieldName = "case_number"
        Me.ColumnCase.Name = "ColumnCase"
        Me.ColumnCase.OptionsColumn.AllowEdit = False
        Me.ColumnCase.OptionsColumn.FixedWidth = True
        Me.ColumnCase.OptionsColumn.ReadOnly = True
        Me.ColumnCase.OptionsFilter.AllowAutoFilter = False
        Me.ColumnCase.OptionsFilter.AllowFilter = False
        Me.ColumnCase.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.ColumnCase.Visible = True
        Me.ColumnCase.VisibleIndex = 1
        Me.ColumnCase.Width = 80
        '
        'View
        '
        Me.View.ActiveFilterEnabled = False
        Me.View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ColumnChecked, Me.ColumnCase, Me.ColumnProject, Me.ColumnPosition, Me.ColumnStatus, Me.ColumnDebt, Me.ColumnActive, Me.ColumnInactivityReason, Me.ColumnResponsible})
        Me.View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.View.GridControl = Me.Grid
        Me.View.Name = "View"
        Me.View.OptionsBehavior.Editable = False
        Me.View.OptionsBehavior.ReadOnly = True
        Me.View.OptionsCustomization.AllowFilter = False
        Me.View.OptionsFilter.AllowColumnMRUFilterList = False
        Me.View.OptionsFilter.AllowFilterEditor = False
        Me.View.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.View.OptionsFilter.AllowMRUFilterList = False
        Me.View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.View.OptionsView.EnableAppearanceEvenRow = True
        Me.View.OptionsView.EnableAppearanceOddRow = True
        Me.View.OptionsView.ShowGroupPanel = False
        Me.View.OptionsView.ShowIndicator = False
        '
        'ColumnChecked
        '
        Me.ColumnChecked.ColumnEdit = Me.CheckEdit
        Me.ColumnChecked.FieldName = "column_check_data"
        Me.ColumnChecked.Name = "ColumnChecked"
        Me.ColumnChecked.OptionsColumn.ShowCaption = False
        Me.ColumnChecked.OptionsFilter.AllowAutoFilter = False
        Me.ColumnChecked.OptionsFilter.AllowFilter = False
        Me.ColumnChecked.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.ColumnChecked.Visible = True
        Me.ColumnChecked.VisibleIndex = 0
        Me.ColumnChecked.Width = 20
        '
        'CheckEdit
        '
        Me.CheckEdit.AutoHeight = False
        Me.CheckEdit.Name = "CheckEdit"
        '
        'ColumnPosition
        '
        Me.ColumnPosition.Caption = "Pozicija"
        Me.ColumnPosition.FieldName = "debtor_position_name"
        Me.ColumnPosition.MinWidth = 100
        Me.ColumnPosition.Name = "ColumnPosition"
        Me.ColumnPosition.OptionsColumn.AllowEdit = False
        Me.ColumnPosition.OptionsColumn.ReadOnly = True
        Me.ColumnPosition.OptionsFilter.AllowAutoFilter = False
        Me.ColumnPosition.OptionsFilter.AllowFilter = False
        Me.ColumnPosition.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.ColumnPosition.Visible = True
        Me.ColumnPosition.VisibleIndex = 3
        Me.ColumnPosition.Width = 106
        '
        'ColumnStatus
        '
        Me.ColumnStatus.Caption = "Status predmeta"
        Me.ColumnStatus.FieldName = "status_name"
        Me.ColumnStatus.MinWidth = 100
        Me.ColumnStatus.Name = "ColumnStatus"
        Me.ColumnStatus.OptionsColumn.AllowEdit = False
        Me.ColumnStatus.OptionsColumn.ReadOnly = True
        Me.ColumnStatus.OptionsFilter.AllowAutoFilter = False
        Me.ColumnStatus.OptionsFilter.AllowFilter = False
        Me.ColumnStatus.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.ColumnStatus.Visible = True
        Me.ColumnStatus.VisibleIndex = 4
        Me.ColumnStatus.Width = 118
        '
        'ColumnDebt
        '
        Me.ColumnDebt.AppearanceCell.Options.UseTextOptions = True
        Me.ColumnDebt.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColumnDebt.AppearanceHeader.Options.UseTextOptions = True
        Me.ColumnDebt.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColumnDebt.Caption = "Dug"
        Me.ColumnDebt.DisplayFormat.FormatString = "n2"
        Me.ColumnDebt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColumnDebt.FieldName = "current_debt"
        Me.ColumnDebt.MinWidth = 120
        Me.ColumnDebt.Name = "ColumnDebt"
        Me.ColumnDebt.OptionsColumn.AllowEdit = False
        Me.ColumnDebt.OptionsColumn.ReadOnly = True
        Me.ColumnDebt.OptionsFilter.AllowAutoFilter = False
        Me.ColumnDebt.OptionsFilter.AllowFilter = False
        Me.ColumnDebt.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.ColumnDebt.Visible = True
        Me.ColumnDebt.VisibleIndex = 5
        Me.ColumnDebt.Width = 127
        '
        'ColumnActive
        '
        Me.ColumnActive.Caption = "Aktivan"
        Me.ColumnActive.FieldName = "active"
        Me.ColumnActive.Name = "ColumnActive"
        Me.ColumnActive.OptionsColumn.AllowEdit = False
        Me.ColumnActive.OptionsColumn.FixedWidth = True
        Me.ColumnActive.OptionsColumn.ReadOnly = True
        Me.ColumnActive.OptionsFilter.AllowAutoFilter = False
        Me.ColumnActive.OptionsFilter.AllowFilter = False
        Me.ColumnActive.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.ColumnActive.Visible = True
        Me.ColumnActive.VisibleIndex = 6
        Me.ColumnActive.Width = 50
        '
        'ColumnInactivityReason
        '
        Me.ColumnInactivityReason.Caption = "Razlog neaktivnosti"
        Me.ColumnInactivityReason.FieldName = "inactivity_reason_name"
        Me.ColumnInactivityReason.Name = "ColumnInactivityReason"
        Me.ColumnInactivityReason.OptionsColumn.AllowEdit = False
        Me.ColumnInactivityReason.OptionsColumn.ReadOnly = True
        Me.ColumnInactivityReason.OptionsFilter.AllowAutoFilter = False
        Me.ColumnInactivityReason.OptionsFilter.AllowFilter = False
        Me.ColumnInactivityReason.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.ColumnInactivityReason.Visible = True
        Me.ColumnInactivityReason.VisibleIndex = 7
        Me.ColumnInactivityReason.Width = 189
        '
        'ColumnResponsible
        '
        Me.ColumnResponsible.Caption = "Rješavatelj"
        Me.ColumnResponsible.FieldName = "responsible_preview"
        Me.ColumnResponsible.Name = "ColumnResponsible"
        Me.ColumnResponsible.OptionsColumn.AllowEdit = False
        Me.ColumnResponsible.OptionsColumn.ReadOnly = True
        Me.ColumnResponsible.OptionsFilter.AllowAutoFilter = False
        Me.ColumnResponsible.OptionsFilter.AllowFilter = False
        Me.ColumnResponsible.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.ColumnResponsible.Visible = True
        Me.ColumnResponsible.VisibleIndex = 8
        Me.ColumnResponsible.Width = 70
        '
        'Grid
        '
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.Location = New System.Drawing.Point(0, 79)
        Me.Grid.MainView = Me.View
        Me.Grid.MenuManager = Me.BM
        Me.Grid.Name = "Grid"
        Me.Grid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.CheckEdit})
        Me.Grid.Size = New System.Drawing.Size(868, 197)
        Me.Grid.TabIndex = 14
        Me.Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.View, Me.GridView18})
        Me.Grid.Visible = False
        '
        'GridView18
        '
        Me.GridView18.GridControl = Me.Grid
        Me.GridView18.Name = "GridView18"
        '
        'BottomPanel
        '
        Me.BottomPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.BottomPanel.Controls.Add(Me.LabelDebt)
        Me.BottomPanel.Controls.Add(Me.ElreVexSpaceLabel33)
        Me.BottomPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomPanel.Location = New System.Drawing.Point(0, 276)
        Me.BottomPanel.Name = "BottomPanel"
        Me.BottomPanel.Size = New System.Drawing.Size(868, 37)
        Me.BottomPanel.TabIndex = 20
        Me.BottomPanel.Visible = False
        '
        'LabelDebt
        '
        Me.LabelDebt.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelDebt.Appearance.Options.UseFont = True
        Me.LabelDebt.Appearance.Options.UseTextOptions = True
        Me.LabelDebt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelDebt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelDebt.Location = New System.Drawing.Point(143, 5)
        Me.LabelDebt.Name = "LabelDebt"
        Me.LabelDebt.Size = New System.Drawing.Size(203, 22)
        Me.LabelDebt.TabIndex = 14
        Me.LabelDebt.Text = "0.00"
        '
        'ElreVexSpaceLabel33
        '
        Me.ElreVexSpaceLabel33.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexSpaceLabel33.Appearance.Options.UseFont = True
        Me.ElreVexSpaceLabel33.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel33.FillEmptySpace = True
        Me.ElreVexSpaceLabel33.Location = New System.Drawing.Point(7, 10)
        Me.ElreVexSpaceLabel33.Name = "ElreVexSpaceLabel33"
        Me.ElreVexSpaceLabel33.Size = New System.Drawing.Size(130, 13)
        Me.ElreVexSpaceLabel33.TabIndex = 13
        Me.ElreVexSpaceLabel33.Text = "UKUPAN DUG"
        '
        'ProjectPanel
        '
        Me.ProjectPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ProjectPanel.Controls.Add(Me.Project)
        Me.ProjectPanel.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.ProjectPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ProjectPanel.Location = New System.Drawing.Point(0, 24)
        Me.ProjectPanel.Name = "ProjectPanel"
        Me.ProjectPanel.Size = New System.Drawing.Size(868, 31)
        Me.ProjectPanel.TabIndex = 26
        Me.ProjectPanel.Visible = False
        '
        'Project
        '
        Me.Project.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Project.Location = New System.Drawing.Point(88, 6)
        Me.Project.MenuManager = Me.BM
        Me.Project.Name = "Project"
        Me.Project.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, True, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", "DROP", Nothing, DevExpress.Utils.ToolTipAnchor.Default), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "", -1, True, True, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", "DEL", Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.Project.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "Name")})
        Me.Project.Properties.DisplayMember = "name"
        Me.Project.Properties.NullText = ""
        Me.Project.Properties.ShowFooter = False
        Me.Project.Properties.ShowHeader = False
        Me.Project.Properties.ValueMember = "id"
        Me.Project.Size = New System.Drawing.Size(764, 20)
        Me.Project.TabIndex = 15
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(7, 9)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(75, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 302
        Me.ElreVexSpaceLabel1.Text = "Projekt"
        '
        'SelectionPanel
        '
        Me.SelectionPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SelectionPanel.Controls.Add(Me.pb_uncheck_all)
        Me.SelectionPanel.Controls.Add(Me.pb_check_all)
        Me.SelectionPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.SelectionPanel.Location = New System.Drawing.Point(0, 55)
        Me.SelectionPanel.Name = "SelectionPanel"
        Me.SelectionPanel.Size = New System.Drawing.Size(868, 24)
        Me.SelectionPanel.TabIndex = 32
        Me.SelectionPanel.Visible = False
        '
        'pb_uncheck_all
        '
        Me.pb_uncheck_all.AllowFocus = False
        Me.pb_uncheck_all.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_uncheck_all.Dock = System.Windows.Forms.DockStyle.Left
        Me.pb_uncheck_all.ImageOptions.Image = My.Resources.Resources.remove_16
        Me.pb_uncheck_all.Location = New System.Drawing.Point(21, 0)
        Me.pb_uncheck_all.Name = "pb_uncheck_all"
        Me.pb_uncheck_all.Size = New System.Drawing.Size(22, 24)
        Me.pb_uncheck_all.TabIndex = 0
        Me.pb_uncheck_all.Text = "SimpleButton1"
        '
        'pb_check_all
        '
        Me.pb_check_all.AllowFocus = False
        Me.pb_check_all.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_check_all.Dock = System.Windows.Forms.DockStyle.Left
        Me.pb_check_all.ImageOptions.Image = My.Resources.Resources.add_16
        Me.pb_check_all.Location = New System.Drawing.Point(0, 0)
        Me.pb_check_all.Name = "pb_check_all"
        Me.pb_check_all.Size = New System.Drawing.Size(21, 24)
        Me.pb_check_all.TabIndex = 0
        Me.pb_check_all.Text = "SimpleButton1"
        '
        'PersonCaseControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Grid)
        Me.Controls.Add(Me.SelectionPanel)
        Me.Controls.Add(Me.ProjectPanel)
        Me.Controls.Add(Me.BottomPanel)
        Me.Controls.Add(Me.StandaloneBarDockControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "PersonCaseControl"
        Me.Size = New System.Drawing.Size(868, 313)
        CType(Me.PopupMenuCase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSparklineEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BottomPanel.ResumeLayout(False)
        CType(Me.ProjectPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectPanel.ResumeLayout(False)
        CType(Me.Project.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectionPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SelectionPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PopupMenuCase As DevExpress.XtraBars.PopupMenu
    Friend WithEvents menu_add_sms As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_add_voice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_add_email_resend As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents MainMenu As DevExpress.XtraBars.Bar
    Friend WithEvents menu_refresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ColumnCase As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnProject As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView18 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ColumnPosition As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnDebt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnActive As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnInactivityReason As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BottomPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelDebt As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexSpaceLabel33 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ColumnResponsible As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSparklineEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSparklineEdit
    Friend WithEvents ProjectPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Project As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ColumnChecked As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CheckEdit As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents SelectionPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pb_uncheck_all As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pb_check_all As DevExpress.XtraEditors.SimpleButton
End Class
