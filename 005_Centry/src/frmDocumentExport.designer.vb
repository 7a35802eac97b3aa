Partial Class frmDocumentExport
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDocumentExport))
        Me.PositionCalcEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.lookUpEncoding = New ObdaBex.Workspace.ElreVexLookUpEdit()
        Me.txtSeperator = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.lblEncoding = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lblSeperator = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.groupFields = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.SplitContainerSelectedFields = New DevExpress.XtraEditors.SplitContainerControl()
        Me.groupChosenFields = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.pb_move_all_left = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDown = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.gridActiveTemplateFields = New ObdaBex.Workspace.ElreVexGridControl()
        Me.viewActiveTemplateFields = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnUp = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.panelActionAndInfo = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.groupConditions = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ElreVexFilterReport = New ObdaBex.Workspace.ElreVexFilterControl()
        Me.groupInformation = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.lblSelectedFieldsCount = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.lblDocumentCountInput = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.lblFields = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lblDocumentCount = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.groupExportAction = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.btnExportCsv = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.btnPreviewData = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_unselect_field = New DevExpress.XtraEditors.SimpleButton()
        Me.pb_select_field = New DevExpress.XtraEditors.SimpleButton()
        Me.groupDefaultFields = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.treelist_template_fields = New DevExpress.XtraTreeList.TreeList()
        Me.pb_move_all_right = New DevExpress.XtraEditors.SimpleButton()
        Me.panelMid = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.PanelStart = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.pb_template_open = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_template_new = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexLabelControl2 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexLabelControl1 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.lblStartCaption = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.CsvSaveDialog = New System.Windows.Forms.SaveFileDialog()
        Me.barBtnExport = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnSelectedNewProject = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnSelectedClear = New DevExpress.XtraBars.BarButtonItem()
        Me.standAloneBarSelected = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.barBtnClose1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarBtnSave = New DevExpress.XtraBars.BarButtonItem()
        Me.BarBtnSaveAs = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnNewTemplate = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnChooseTemplate = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.popupmenuProjectNew = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectActivate = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectDeactivate = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectCopy = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectDocs = New DevExpress.XtraBars.BarButtonItem()
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.lbl_export_template = New ObdaBex.Workspace.ElreVexLabelControl()
        CType(Me.PositionCalcEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookUpEncoding.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeperator.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupFields, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupFields.SuspendLayout()
        CType(Me.SplitContainerSelectedFields, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerSelectedFields.SuspendLayout()
        CType(Me.groupChosenFields, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupChosenFields.SuspendLayout()
        CType(Me.gridActiveTemplateFields, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewActiveTemplateFields, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panelActionAndInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelActionAndInfo.SuspendLayout()
        CType(Me.groupConditions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupConditions.SuspendLayout()
        CType(Me.groupInformation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupInformation.SuspendLayout()
        CType(Me.groupExportAction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupExportAction.SuspendLayout()
        CType(Me.groupDefaultFields, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupDefaultFields.SuspendLayout()
        CType(Me.treelist_template_fields, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panelMid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelMid.SuspendLayout()
        CType(Me.PanelStart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelStart.SuspendLayout()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PositionCalcEdit2
        '
        Me.PositionCalcEdit2.AutoHeight = False
        Me.PositionCalcEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PositionCalcEdit2.DisplayFormat.FormatString = "d0"
        Me.PositionCalcEdit2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PositionCalcEdit2.EditFormat.FormatString = "d0"
        Me.PositionCalcEdit2.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PositionCalcEdit2.Mask.EditMask = "d0"
        Me.PositionCalcEdit2.Name = "PositionCalcEdit2"
        Me.PositionCalcEdit2.Precision = 0
        Me.PositionCalcEdit2.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'lookUpEncoding
        '
        Me.lookUpEncoding.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lookUpEncoding.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lookUpEncoding.Location = New System.Drawing.Point(86, 60)
        Me.lookUpEncoding.Name = "lookUpEncoding"
        Me.lookUpEncoding.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookUpEncoding.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("page", "page", 50, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", 183, "name")})
        Me.lookUpEncoding.Properties.DisplayMember = "name"
        Me.lookUpEncoding.Properties.NullText = ""
        Me.lookUpEncoding.Properties.PopupFormMinSize = New System.Drawing.Size(300, 200)
        Me.lookUpEncoding.Properties.ShowFooter = False
        Me.lookUpEncoding.Properties.ShowHeader = False
        Me.lookUpEncoding.Properties.ShowLines = False
        Me.lookUpEncoding.Properties.ValueMember = "page"
        Me.lookUpEncoding.Size = New System.Drawing.Size(132, 20)
        Me.lookUpEncoding.TabIndex = 104
        '
        'txtSeperator
        '
        Me.txtSeperator.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSeperator.Location = New System.Drawing.Point(86, 25)
        Me.txtSeperator.Name = "txtSeperator"
        Me.txtSeperator.Properties.MaxLength = 1
        Me.txtSeperator.Size = New System.Drawing.Size(132, 20)
        Me.txtSeperator.TabIndex = 103
        '
        'lblEncoding
        '
        Me.lblEncoding.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEncoding.FillEmptySpace = True
        Me.lblEncoding.Location = New System.Drawing.Point(5, 63)
        Me.lblEncoding.Name = "lblEncoding"
        Me.lblEncoding.Size = New System.Drawing.Size(75, 13)
        Me.lblEncoding.TabIndex = 1
        Me.lblEncoding.Text = "Encoding"
        '
        'lblSeperator
        '
        Me.lblSeperator.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblSeperator.FillEmptySpace = True
        Me.lblSeperator.Location = New System.Drawing.Point(5, 28)
        Me.lblSeperator.Name = "lblSeperator"
        Me.lblSeperator.Size = New System.Drawing.Size(75, 13)
        Me.lblSeperator.TabIndex = 1
        Me.lblSeperator.Text = "Separator"
        '
        'groupFields
        '
        Me.groupFields.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupFields.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.groupFields.Controls.Add(Me.SplitContainerSelectedFields)
        Me.groupFields.Controls.Add(Me.pb_unselect_field)
        Me.groupFields.Controls.Add(Me.pb_select_field)
        Me.groupFields.Controls.Add(Me.groupDefaultFields)
        Me.groupFields.Location = New System.Drawing.Point(12, 206)
        Me.groupFields.Name = "groupFields"
        Me.groupFields.ShowCaption = False
        Me.groupFields.Size = New System.Drawing.Size(1214, 448)
        Me.groupFields.TabIndex = 218
        Me.groupFields.Text = "Polja za eksport"
        Me.groupFields.Visible = False
        '
        'SplitContainerSelectedFields
        '
        Me.SplitContainerSelectedFields.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerSelectedFields.Location = New System.Drawing.Point(572, 0)
        Me.SplitContainerSelectedFields.Name = "SplitContainerSelectedFields"
        '
        'SplitContainerSelectedFields.Panel1
        '
        Me.SplitContainerSelectedFields.Panel1.Controls.Add(Me.groupChosenFields)
        Me.SplitContainerSelectedFields.Panel1.Text = "Panel1"
        '
        'SplitContainerSelectedFields.Panel2
        '
        Me.SplitContainerSelectedFields.Panel2.Controls.Add(Me.panelActionAndInfo)
        Me.SplitContainerSelectedFields.Panel2.Text = "Panel2"
        Me.SplitContainerSelectedFields.Size = New System.Drawing.Size(642, 448)
        Me.SplitContainerSelectedFields.SplitterPosition = 410
        Me.SplitContainerSelectedFields.TabIndex = 220
        Me.SplitContainerSelectedFields.Text = "SplitContainerControl1"
        '
        'groupChosenFields
        '
        Me.groupChosenFields.Controls.Add(Me.pb_move_all_left)
        Me.groupChosenFields.Controls.Add(Me.btnDown)
        Me.groupChosenFields.Controls.Add(Me.gridActiveTemplateFields)
        Me.groupChosenFields.Controls.Add(Me.btnUp)
        Me.groupChosenFields.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupChosenFields.Location = New System.Drawing.Point(0, 0)
        Me.groupChosenFields.Name = "groupChosenFields"
        Me.groupChosenFields.Size = New System.Drawing.Size(410, 448)
        Me.groupChosenFields.TabIndex = 204
        Me.groupChosenFields.Text = "Odabrana polja"
        '
        'pb_move_all_left
        '
        Me.pb_move_all_left.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_move_all_left.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_move_all_left.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_move_all_left.Location = New System.Drawing.Point(5, 416)
        Me.pb_move_all_left.Name = "pb_move_all_left"
        Me.pb_move_all_left.Size = New System.Drawing.Size(85, 27)
        Me.pb_move_all_left.TabIndex = 205
        Me.pb_move_all_left.Text = "Ukloni sve"
        '
        'btnDown
        '
        Me.btnDown.AllowFocus = False
        Me.btnDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDown.Image = My.Resources.Resources.sort_down_green_24
        Me.btnDown.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnDown.Location = New System.Drawing.Point(374, 416)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(30, 27)
        Me.btnDown.TabIndex = 204
        Me.btnDown.ToolTip = "Pomakni dolje"
        '
        'gridActiveTemplateFields
        '
        Me.gridActiveTemplateFields.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridActiveTemplateFields.Location = New System.Drawing.Point(2, 20)
        Me.gridActiveTemplateFields.MainView = Me.viewActiveTemplateFields
        Me.gridActiveTemplateFields.Name = "gridActiveTemplateFields"
        Me.gridActiveTemplateFields.Size = New System.Drawing.Size(407, 388)
        Me.gridActiveTemplateFields.TabIndex = 102
        Me.gridActiveTemplateFields.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewActiveTemplateFields})
        '
        'viewActiveTemplateFields
        '
        Me.viewActiveTemplateFields.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn5, Me.GridColumn6, Me.GridColumn4})
        Me.viewActiveTemplateFields.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.viewActiveTemplateFields.GridControl = Me.gridActiveTemplateFields
        Me.viewActiveTemplateFields.Name = "viewActiveTemplateFields"
        Me.viewActiveTemplateFields.OptionsCustomization.AllowFilter = False
        Me.viewActiveTemplateFields.OptionsCustomization.AllowSort = False
        Me.viewActiveTemplateFields.OptionsFilter.AllowColumnMRUFilterList = False
        Me.viewActiveTemplateFields.OptionsFilter.AllowFilterEditor = False
        Me.viewActiveTemplateFields.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.viewActiveTemplateFields.OptionsFilter.AllowMRUFilterList = False
        Me.viewActiveTemplateFields.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewActiveTemplateFields.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.viewActiveTemplateFields.OptionsView.ShowGroupPanel = False
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Polje"
        Me.GridColumn5.FieldName = "field"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Width = 262
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Polje"
        Me.GridColumn6.FieldName = "caption"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 0
        Me.GridColumn6.Width = 223
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Pozicija"
        Me.GridColumn4.ColumnEdit = Me.PositionCalcEdit2
        Me.GridColumn4.FieldName = "position"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        '
        'btnUp
        '
        Me.btnUp.AllowFocus = False
        Me.btnUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUp.Image = My.Resources.Resources.sort_up_green_24
        Me.btnUp.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnUp.Location = New System.Drawing.Point(338, 416)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(30, 27)
        Me.btnUp.TabIndex = 203
        Me.btnUp.ToolTip = "Pomakni gore"
        '
        'panelActionAndInfo
        '
        Me.panelActionAndInfo.Controls.Add(Me.groupConditions)
        Me.panelActionAndInfo.Controls.Add(Me.groupInformation)
        Me.panelActionAndInfo.Controls.Add(Me.groupExportAction)
        Me.panelActionAndInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelActionAndInfo.Location = New System.Drawing.Point(0, 0)
        Me.panelActionAndInfo.Name = "panelActionAndInfo"
        Me.panelActionAndInfo.Size = New System.Drawing.Size(227, 448)
        Me.panelActionAndInfo.TabIndex = 205
        '
        'groupConditions
        '
        Me.groupConditions.Controls.Add(Me.ElreVexFilterReport)
        Me.groupConditions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupConditions.Location = New System.Drawing.Point(2, 290)
        Me.groupConditions.Name = "groupConditions"
        Me.groupConditions.Size = New System.Drawing.Size(223, 156)
        Me.groupConditions.TabIndex = 223
        Me.groupConditions.Text = "Uvjeti"
        '
        'ElreVexFilterReport
        '
        Me.ElreVexFilterReport.ElreVexDatabaseLayer = Nothing
        Me.ElreVexFilterReport.ElreVexFilterColumns = 1
        Me.ElreVexFilterReport.ElreVexSearchPanelBorderVisible = False
        Me.ElreVexFilterReport.ElreVexSearchPanelVisible = False
        Me.ElreVexFilterReport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexFilterReport.Location = New System.Drawing.Point(2, 20)
        Me.ElreVexFilterReport.Name = "ElreVexFilterReport"
        Me.ElreVexFilterReport.Size = New System.Drawing.Size(219, 134)
        Me.ElreVexFilterReport.TabIndex = 0
        '
        'groupInformation
        '
        Me.groupInformation.Controls.Add(Me.lblSelectedFieldsCount)
        Me.groupInformation.Controls.Add(Me.lblDocumentCountInput)
        Me.groupInformation.Controls.Add(Me.lblFields)
        Me.groupInformation.Controls.Add(Me.lblDocumentCount)
        Me.groupInformation.Dock = System.Windows.Forms.DockStyle.Top
        Me.groupInformation.Location = New System.Drawing.Point(2, 182)
        Me.groupInformation.Name = "groupInformation"
        Me.groupInformation.Size = New System.Drawing.Size(223, 108)
        Me.groupInformation.TabIndex = 222
        Me.groupInformation.Text = "Informacije"
        '
        'lblSelectedFieldsCount
        '
        Me.lblSelectedFieldsCount.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblSelectedFieldsCount.Location = New System.Drawing.Point(116, 56)
        Me.lblSelectedFieldsCount.Name = "lblSelectedFieldsCount"
        Me.lblSelectedFieldsCount.Size = New System.Drawing.Size(5, 13)
        Me.lblSelectedFieldsCount.TabIndex = 602
        Me.lblSelectedFieldsCount.Text = "-"
        '
        'lblDocumentCountInput
        '
        Me.lblDocumentCountInput.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDocumentCountInput.Location = New System.Drawing.Point(116, 35)
        Me.lblDocumentCountInput.Name = "lblDocumentCountInput"
        Me.lblDocumentCountInput.Size = New System.Drawing.Size(5, 13)
        Me.lblDocumentCountInput.TabIndex = 602
        Me.lblDocumentCountInput.Text = "-"
        '
        'lblFields
        '
        Me.lblFields.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFields.FillEmptySpace = True
        Me.lblFields.Location = New System.Drawing.Point(5, 56)
        Me.lblFields.Name = "lblFields"
        Me.lblFields.Size = New System.Drawing.Size(104, 13)
        Me.lblFields.TabIndex = 601
        Me.lblFields.Text = "Odabranih polja"
        '
        'lblDocumentCount
        '
        Me.lblDocumentCount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDocumentCount.FillEmptySpace = True
        Me.lblDocumentCount.Location = New System.Drawing.Point(5, 35)
        Me.lblDocumentCount.Name = "lblDocumentCount"
        Me.lblDocumentCount.Size = New System.Drawing.Size(104, 13)
        Me.lblDocumentCount.TabIndex = 600
        Me.lblDocumentCount.Text = "Predmeta"
        '
        'groupExportAction
        '
        Me.groupExportAction.Controls.Add(Me.lblEncoding)
        Me.groupExportAction.Controls.Add(Me.lookUpEncoding)
        Me.groupExportAction.Controls.Add(Me.btnExportCsv)
        Me.groupExportAction.Controls.Add(Me.txtSeperator)
        Me.groupExportAction.Controls.Add(Me.btnPreviewData)
        Me.groupExportAction.Controls.Add(Me.lblSeperator)
        Me.groupExportAction.Dock = System.Windows.Forms.DockStyle.Top
        Me.groupExportAction.Location = New System.Drawing.Point(2, 2)
        Me.groupExportAction.Name = "groupExportAction"
        Me.groupExportAction.Size = New System.Drawing.Size(223, 180)
        Me.groupExportAction.TabIndex = 221
        Me.groupExportAction.Text = "Radnje"
        '
        'btnExportCsv
        '
        Me.btnExportCsv.AllowFocus = False
        Me.btnExportCsv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportCsv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExportCsv.Image = My.Resources.Resources.csv_24
        Me.btnExportCsv.Location = New System.Drawing.Point(5, 104)
        Me.btnExportCsv.Name = "btnExportCsv"
        Me.btnExportCsv.Size = New System.Drawing.Size(213, 32)
        Me.btnExportCsv.TabIndex = 205
        Me.btnExportCsv.Text = "Export u csv"
        '
        'btnPreviewData
        '
        Me.btnPreviewData.AllowFocus = False
        Me.btnPreviewData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPreviewData.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPreviewData.Image = My.Resources.Resources.preview_data_24
        Me.btnPreviewData.Location = New System.Drawing.Point(5, 142)
        Me.btnPreviewData.Name = "btnPreviewData"
        Me.btnPreviewData.Size = New System.Drawing.Size(213, 32)
        Me.btnPreviewData.TabIndex = 206
        Me.btnPreviewData.Text = "Pregled podataka"
        '
        'pb_unselect_field
        '
        Me.pb_unselect_field.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_unselect_field.Image = My.Resources.Resources.arrow_left_24
        Me.pb_unselect_field.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_unselect_field.Location = New System.Drawing.Point(482, 140)
        Me.pb_unselect_field.Name = "pb_unselect_field"
        Me.pb_unselect_field.Size = New System.Drawing.Size(40, 23)
        Me.pb_unselect_field.TabIndex = 202
        '
        'pb_select_field
        '
        Me.pb_select_field.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_select_field.Image = My.Resources.Resources.arrow_right_24
        Me.pb_select_field.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_select_field.Location = New System.Drawing.Point(526, 140)
        Me.pb_select_field.Name = "pb_select_field"
        Me.pb_select_field.Size = New System.Drawing.Size(40, 23)
        Me.pb_select_field.TabIndex = 201
        '
        'groupDefaultFields
        '
        Me.groupDefaultFields.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.groupDefaultFields.Controls.Add(Me.treelist_template_fields)
        Me.groupDefaultFields.Controls.Add(Me.pb_move_all_right)
        Me.groupDefaultFields.Location = New System.Drawing.Point(0, 0)
        Me.groupDefaultFields.Name = "groupDefaultFields"
        Me.groupDefaultFields.Size = New System.Drawing.Size(476, 448)
        Me.groupDefaultFields.TabIndex = 203
        Me.groupDefaultFields.Text = "Ponuđena polja"
        '
        'treelist_template_fields
        '
        Me.treelist_template_fields.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.treelist_template_fields.Location = New System.Drawing.Point(2, 20)
        Me.treelist_template_fields.Name = "treelist_template_fields"
        Me.treelist_template_fields.OptionsClipboard.AllowCopy = DevExpress.Utils.DefaultBoolean.[True]
        Me.treelist_template_fields.OptionsClipboard.CopyNodeHierarchy = DevExpress.Utils.DefaultBoolean.[True]
        Me.treelist_template_fields.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.treelist_template_fields.OptionsView.ShowHorzLines = False
        Me.treelist_template_fields.OptionsView.ShowIndicator = False
        Me.treelist_template_fields.OptionsView.ShowVertLines = False
        Me.treelist_template_fields.ShowButtonMode = DevExpress.XtraTreeList.ShowButtonModeEnum.ShowForFocusedNode
        Me.treelist_template_fields.Size = New System.Drawing.Size(472, 388)
        Me.treelist_template_fields.TabIndex = 203
        '
        'pb_move_all_right
        '
        Me.pb_move_all_right.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_move_all_right.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_move_all_right.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_move_all_right.Location = New System.Drawing.Point(386, 416)
        Me.pb_move_all_right.Name = "pb_move_all_right"
        Me.pb_move_all_right.Size = New System.Drawing.Size(85, 27)
        Me.pb_move_all_right.TabIndex = 202
        Me.pb_move_all_right.Text = "Odaberi sve"
        '
        'panelMid
        '
        Me.panelMid.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.panelMid.Controls.Add(Me.PanelStart)
        Me.panelMid.Controls.Add(Me.groupFields)
        Me.panelMid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelMid.Location = New System.Drawing.Point(0, 84)
        Me.panelMid.Name = "panelMid"
        Me.panelMid.Size = New System.Drawing.Size(1238, 666)
        Me.panelMid.TabIndex = 224
        '
        'PanelStart
        '
        Me.PanelStart.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelStart.Controls.Add(Me.pb_template_open)
        Me.PanelStart.Controls.Add(Me.pb_template_new)
        Me.PanelStart.Controls.Add(Me.ElreVexLabelControl2)
        Me.PanelStart.Controls.Add(Me.ElreVexLabelControl1)
        Me.PanelStart.Controls.Add(Me.lblStartCaption)
        Me.PanelStart.Location = New System.Drawing.Point(12, 6)
        Me.PanelStart.Name = "PanelStart"
        Me.PanelStart.Size = New System.Drawing.Size(593, 184)
        Me.PanelStart.TabIndex = 219
        '
        'pb_template_open
        '
        Me.pb_template_open.AllowFocus = False
        Me.pb_template_open.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_template_open.Image = My.Resources.Resources.document_edit_32
        Me.pb_template_open.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_template_open.Location = New System.Drawing.Point(51, 101)
        Me.pb_template_open.Name = "pb_template_open"
        Me.pb_template_open.Size = New System.Drawing.Size(47, 34)
        Me.pb_template_open.TabIndex = 1
        '
        'pb_template_new
        '
        Me.pb_template_new.AllowFocus = False
        Me.pb_template_new.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_template_new.Image = My.Resources.Resources.document_add_32
        Me.pb_template_new.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_template_new.Location = New System.Drawing.Point(51, 52)
        Me.pb_template_new.Name = "pb_template_new"
        Me.pb_template_new.Size = New System.Drawing.Size(47, 34)
        Me.pb_template_new.TabIndex = 1
        '
        'ElreVexLabelControl2
        '
        Me.ElreVexLabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl2.Location = New System.Drawing.Point(104, 106)
        Me.ElreVexLabelControl2.Name = "ElreVexLabelControl2"
        Me.ElreVexLabelControl2.Size = New System.Drawing.Size(223, 19)
        Me.ElreVexLabelControl2.TabIndex = 0
        Me.ElreVexLabelControl2.Text = "Otvaranje postojećeg predloška"
        '
        'ElreVexLabelControl1
        '
        Me.ElreVexLabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl1.Location = New System.Drawing.Point(104, 61)
        Me.ElreVexLabelControl1.Name = "ElreVexLabelControl1"
        Me.ElreVexLabelControl1.Size = New System.Drawing.Size(166, 19)
        Me.ElreVexLabelControl1.TabIndex = 0
        Me.ElreVexLabelControl1.Text = "Izrada novog predloška"
        '
        'lblStartCaption
        '
        Me.lblStartCaption.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblStartCaption.Location = New System.Drawing.Point(15, 15)
        Me.lblStartCaption.Name = "lblStartCaption"
        Me.lblStartCaption.Size = New System.Drawing.Size(414, 19)
        Me.lblStartCaption.TabIndex = 0
        Me.lblStartCaption.Text = "Pripremljeno je {0} predmeta za export. Odaberite opciju:"
        '
        'barBtnExport
        '
        Me.barBtnExport.Caption = "Export podataka"
        Me.barBtnExport.Glyph = My.Resources.Resources.export_32
        Me.barBtnExport.Id = 2
        Me.barBtnExport.Name = "barBtnExport"
        '
        'barBtnSelectedNewProject
        '
        Me.barBtnSelectedNewProject.Caption = "Izradi novi projekt"
        Me.barBtnSelectedNewProject.Glyph = My.Resources.Resources.project_add_32
        Me.barBtnSelectedNewProject.Id = 3
        Me.barBtnSelectedNewProject.Name = "barBtnSelectedNewProject"
        '
        'barBtnSelectedClear
        '
        Me.barBtnSelectedClear.Caption = "Očisti sve"
        Me.barBtnSelectedClear.Glyph = My.Resources.Resources.delete_32
        Me.barBtnSelectedClear.Id = 4
        Me.barBtnSelectedClear.Name = "barBtnSelectedClear"
        '
        'standAloneBarSelected
        '
        Me.standAloneBarSelected.CausesValidation = False
        Me.standAloneBarSelected.Dock = System.Windows.Forms.DockStyle.Top
        Me.standAloneBarSelected.Location = New System.Drawing.Point(5, 5)
        Me.standAloneBarSelected.Name = "standAloneBarSelected"
        Me.standAloneBarSelected.Size = New System.Drawing.Size(1081, 42)
        Me.standAloneBarSelected.Text = "StandaloneBarDockControl1"
        '
        'barBtnClose
        '
        Me.barBtnClose.Caption = "Izlaz"
        Me.barBtnClose.Glyph = My.Resources.Resources.exit_32
        Me.barBtnClose.Id = 10
        Me.barBtnClose.Name = "barBtnClose"
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1238, 84)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 666)
        '
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.BarDockControl1)
        Me.BM.DockControls.Add(Me.standAloneBarSelected)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.popupmenuProjectNew, Me.popupmenuProjectEdit, Me.popupmenuProjectPrint, Me.popupmenuProjectActivate, Me.popupmenuProjectDeactivate, Me.popupmenuProjectCopy, Me.popupmenuProjectDocs, Me.barBtnClose1, Me.barBtnChooseTemplate, Me.BarBtnSave, Me.BarBtnSaveAs, Me.barBtnNewTemplate})
        Me.BM.MaxItemId = 20
        '
        'Bar2
        '
        Me.Bar2.BarName = "Tools"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.FloatLocation = New System.Drawing.Point(56, 136)
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnClose1, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.BarBtnSave), New DevExpress.XtraBars.LinkPersistInfo(Me.BarBtnSaveAs), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnNewTemplate, True), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnChooseTemplate)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DisableClose = True
        Me.Bar2.OptionsBar.DisableCustomization = True
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Tools"
        '
        'barBtnClose1
        '
        Me.barBtnClose1.Caption = "Zatvori"
        Me.barBtnClose1.Glyph = My.Resources.Resources.exit_32
        Me.barBtnClose1.Id = 13
        Me.barBtnClose1.Name = "barBtnClose1"
        '
        'BarBtnSave
        '
        Me.BarBtnSave.Caption = "Spremi"
        Me.BarBtnSave.Glyph = My.Resources.Resources.save_32
        Me.BarBtnSave.Id = 17
        Me.BarBtnSave.Name = "BarBtnSave"
        Me.BarBtnSave.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarBtnSaveAs
        '
        Me.BarBtnSaveAs.Caption = "Spremi kao..."
        Me.BarBtnSaveAs.Glyph = My.Resources.Resources.document_save_as_32
        Me.BarBtnSaveAs.Id = 18
        Me.BarBtnSaveAs.Name = "BarBtnSaveAs"
        Me.BarBtnSaveAs.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barBtnNewTemplate
        '
        Me.barBtnNewTemplate.Caption = "Novi predložak"
        Me.barBtnNewTemplate.Glyph = My.Resources.Resources.document_add_32
        Me.barBtnNewTemplate.Id = 19
        Me.barBtnNewTemplate.Name = "barBtnNewTemplate"
        Me.barBtnNewTemplate.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barBtnChooseTemplate
        '
        Me.barBtnChooseTemplate.Caption = "Odabir predloška"
        Me.barBtnChooseTemplate.Glyph = My.Resources.Resources.document_edit_32
        Me.barBtnChooseTemplate.Id = 16
        Me.barBtnChooseTemplate.Name = "barBtnChooseTemplate"
        Me.barBtnChooseTemplate.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1238, 47)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 750)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1238, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 47)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 703)
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl1.Location = New System.Drawing.Point(1238, 47)
        Me.BarDockControl1.Size = New System.Drawing.Size(0, 703)
        '
        'popupmenuProjectNew
        '
        Me.popupmenuProjectNew.Caption = "Novi projekt"
        Me.popupmenuProjectNew.Glyph = My.Resources.Resources.project_add_16
        Me.popupmenuProjectNew.Id = 4
        Me.popupmenuProjectNew.Name = "popupmenuProjectNew"
        '
        'popupmenuProjectEdit
        '
        Me.popupmenuProjectEdit.Caption = "Ažuriraj projekt"
        Me.popupmenuProjectEdit.Glyph = My.Resources.Resources.project_open_16
        Me.popupmenuProjectEdit.Id = 5
        Me.popupmenuProjectEdit.Name = "popupmenuProjectEdit"
        '
        'popupmenuProjectPrint
        '
        Me.popupmenuProjectPrint.Caption = "Ispis"
        Me.popupmenuProjectPrint.Glyph = My.Resources.Resources.printer_16
        Me.popupmenuProjectPrint.Id = 6
        Me.popupmenuProjectPrint.Name = "popupmenuProjectPrint"
        '
        'popupmenuProjectActivate
        '
        Me.popupmenuProjectActivate.Caption = "Aktiviraj projekt"
        Me.popupmenuProjectActivate.Glyph = My.Resources.Resources.bullet_green_16
        Me.popupmenuProjectActivate.Id = 7
        Me.popupmenuProjectActivate.Name = "popupmenuProjectActivate"
        '
        'popupmenuProjectDeactivate
        '
        Me.popupmenuProjectDeactivate.Caption = "Deaktiviraj projekt"
        Me.popupmenuProjectDeactivate.Glyph = My.Resources.Resources.bullet_red_16
        Me.popupmenuProjectDeactivate.Id = 8
        Me.popupmenuProjectDeactivate.Name = "popupmenuProjectDeactivate"
        '
        'popupmenuProjectCopy
        '
        Me.popupmenuProjectCopy.Caption = "Kopiraj projekt"
        Me.popupmenuProjectCopy.Glyph = My.Resources.Resources.copy_16
        Me.popupmenuProjectCopy.Id = 9
        Me.popupmenuProjectCopy.Name = "popupmenuProjectCopy"
        '
        'popupmenuProjectDocs
        '
        Me.popupmenuProjectDocs.Caption = "Dokumenti"
        Me.popupmenuProjectDocs.Glyph = My.Resources.Resources.file_16
        Me.popupmenuProjectDocs.Id = 12
        Me.popupmenuProjectDocs.Name = "popupmenuProjectDocs"
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.lbl_export_template)
        Me.ElreVexPanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(0, 47)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(1238, 37)
        Me.ElreVexPanelControl1.TabIndex = 230
        '
        'lbl_export_template
        '
        Me.lbl_export_template.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl_export_template.Location = New System.Drawing.Point(7, 6)
        Me.lbl_export_template.Name = "lbl_export_template"
        Me.lbl_export_template.Size = New System.Drawing.Size(164, 23)
        Me.lbl_export_template.TabIndex = 209
        Me.lbl_export_template.Text = "Export dokumenata"
        '
        'frmDocumentExport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1238, 750)
        Me.Controls.Add(Me.panelMid)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.ElreVexPanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmDocumentExport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Export predmeta"
        CType(Me.PositionCalcEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookUpEncoding.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeperator.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupFields, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupFields.ResumeLayout(False)
        CType(Me.SplitContainerSelectedFields, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerSelectedFields.ResumeLayout(False)
        CType(Me.groupChosenFields, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupChosenFields.ResumeLayout(False)
        CType(Me.gridActiveTemplateFields, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewActiveTemplateFields, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelActionAndInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelActionAndInfo.ResumeLayout(False)
        CType(Me.groupConditions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupConditions.ResumeLayout(False)
        CType(Me.groupInformation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupInformation.ResumeLayout(False)
        Me.groupInformation.PerformLayout()
        CType(Me.groupExportAction, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupExportAction.ResumeLayout(False)
        CType(Me.groupDefaultFields, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupDefaultFields.ResumeLayout(False)
        CType(Me.treelist_template_fields, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelMid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelMid.ResumeLayout(False)
        CType(Me.PanelStart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelStart.ResumeLayout(False)
        Me.PanelStart.PerformLayout()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        Me.ElreVexPanelControl1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
