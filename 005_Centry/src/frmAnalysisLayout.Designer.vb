<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAnalysisLayout
    Inherits ObdaBex.Workspace.ElreVexEditForm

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
        Me.lblProjectName = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lblLayout = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lblProject = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.lookupLayout = New ObdaBex.Workspace.ElreVexLookUpEdit()
        Me.filterControlLayout = New ObdaBex.Workspace.ElreVexFilterControl()
        Me.chartControlLayout = New DevExpress.XtraCharts.ChartControl()
        Me.pivotControlLayout = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.groupFilter = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.scrollFilter = New ObdaBex.Workspace.ElreVexScrollableControl()
        Me.groupInput = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.btnChartWizard = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.splitDefaultAndFilter = New DevExpress.XtraEditors.SplitContainerControl()
        Me.groupPivot = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.groupChart = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.btnChangeLayout = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ddBtnExport = New ObdaBex.Workspace.ElreVexDropDownButton()
        Me.popUpMenuExport = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.barBtnPrintMenuExportCsv = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnPrintMenuExportXls = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnPrintMenuExportPdf = New DevExpress.XtraBars.BarButtonItem()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnSave = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnSaveAs = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.barBtnPrintMenuPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnPrintMenuPrintPreview = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.splitTop = New DevExpress.XtraEditors.SplitterControl()
        Me.groupReports = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.splitVert = New DevExpress.XtraEditors.SplitterControl()
        Me.panelOptions = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.ElreVexLabelControl4 = New ObdaBex.Workspace.ElreVexLabelControl()
        CType(Me.lookupLayout.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chartControlLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pivotControlLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupFilter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupFilter.SuspendLayout()
        Me.scrollFilter.SuspendLayout()
        CType(Me.groupInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupInput.SuspendLayout()
        CType(Me.splitDefaultAndFilter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitDefaultAndFilter.SuspendLayout()
        CType(Me.groupPivot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupPivot.SuspendLayout()
        CType(Me.groupChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupChart.SuspendLayout()
        CType(Me.popUpMenuExport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupReports, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupReports.SuspendLayout()
        CType(Me.panelOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelOptions.SuspendLayout()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblProjectName
        '
        Me.lblProjectName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblProjectName.FillEmptySpace = True
        Me.lblProjectName.Location = New System.Drawing.Point(5, 35)
        Me.lblProjectName.Name = "lblProjectName"
        Me.lblProjectName.Size = New System.Drawing.Size(144, 13)
        Me.lblProjectName.TabIndex = 221
        Me.lblProjectName.Text = "Naziv projekta"
        '
        'lblLayout
        '
        Me.lblLayout.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLayout.FillEmptySpace = True
        Me.lblLayout.Location = New System.Drawing.Point(5, 67)
        Me.lblLayout.Name = "lblLayout"
        Me.lblLayout.Size = New System.Drawing.Size(144, 13)
        Me.lblLayout.TabIndex = 221
        Me.lblLayout.Text = "Layout"
        '
        'lblProject
        '
        Me.lblProject.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblProject.Location = New System.Drawing.Point(174, 35)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(7, 19)
        Me.lblProject.TabIndex = 222
        Me.lblProject.Text = "-"
        '
        'lookupLayout
        '
        Me.lookupLayout.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lookupLayout.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lookupLayout.Location = New System.Drawing.Point(174, 64)
        Me.lookupLayout.Name = "lookupLayout"
        Me.lookupLayout.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.lookupLayout.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "name")})
        Me.lookupLayout.Properties.DisplayMember = "name"
        Me.lookupLayout.Properties.NullText = ""
        Me.lookupLayout.Properties.ShowFooter = False
        Me.lookupLayout.Properties.ShowHeader = False
        Me.lookupLayout.Properties.ShowLines = False
        Me.lookupLayout.Properties.ValueMember = "id"
        Me.lookupLayout.Size = New System.Drawing.Size(375, 20)
        Me.lookupLayout.TabIndex = 1
        '
        'filterControlLayout
        '
        Me.filterControlLayout.AutoSize = True
        Me.filterControlLayout.ElreVexDatabaseLayer = Nothing
        Me.filterControlLayout.ElreVexFilterColumns = 1
        Me.filterControlLayout.ElreVexSearchPanelBorderVisible = False
        Me.filterControlLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.filterControlLayout.Location = New System.Drawing.Point(0, 0)
        Me.filterControlLayout.Name = "filterControlLayout"
        Me.filterControlLayout.Size = New System.Drawing.Size(606, 125)
        Me.filterControlLayout.TabIndex = 224
        '
        'chartControlLayout
        '
        Me.chartControlLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chartControlLayout.Location = New System.Drawing.Point(2, 20)
        Me.chartControlLayout.Name = "chartControlLayout"
        Me.chartControlLayout.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Zoom
        Me.chartControlLayout.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.chartControlLayout.Size = New System.Drawing.Size(524, 464)
        Me.chartControlLayout.TabIndex = 225
        '
        'pivotControlLayout
        '
        Me.pivotControlLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pivotControlLayout.Location = New System.Drawing.Point(2, 20)
        Me.pivotControlLayout.Name = "pivotControlLayout"
        Me.pivotControlLayout.OptionsCustomization.AllowFilter = False
        Me.pivotControlLayout.OptionsPrint.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.pivotControlLayout.OptionsPrint.PrintFilterHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.pivotControlLayout.OptionsPrint.PrintUnusedFilterFields = False
        Me.pivotControlLayout.Size = New System.Drawing.Size(657, 464)
        Me.pivotControlLayout.TabIndex = 226
        '
        'groupFilter
        '
        Me.groupFilter.Controls.Add(Me.scrollFilter)
        Me.groupFilter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupFilter.Location = New System.Drawing.Point(0, 0)
        Me.groupFilter.Name = "groupFilter"
        Me.groupFilter.Size = New System.Drawing.Size(610, 147)
        Me.groupFilter.TabIndex = 227
        Me.groupFilter.Text = "Filter"
        '
        'scrollFilter
        '
        Me.scrollFilter.Controls.Add(Me.filterControlLayout)
        Me.scrollFilter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scrollFilter.Location = New System.Drawing.Point(2, 20)
        Me.scrollFilter.Name = "scrollFilter"
        Me.scrollFilter.Size = New System.Drawing.Size(606, 125)
        Me.scrollFilter.TabIndex = 225
        '
        'groupInput
        '
        Me.groupInput.Controls.Add(Me.lblLayout)
        Me.groupInput.Controls.Add(Me.lblProjectName)
        Me.groupInput.Controls.Add(Me.lblProject)
        Me.groupInput.Controls.Add(Me.lookupLayout)
        Me.groupInput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupInput.Location = New System.Drawing.Point(0, 0)
        Me.groupInput.Name = "groupInput"
        Me.groupInput.Size = New System.Drawing.Size(587, 147)
        Me.groupInput.TabIndex = 228
        Me.groupInput.Text = "Osnovni podaci"
        '
        'btnChartWizard
        '
        Me.btnChartWizard.AllowFocus = False
        Me.btnChartWizard.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChartWizard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnChartWizard.Image = My.Resources.Resources.line_chart_24
        Me.btnChartWizard.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnChartWizard.Location = New System.Drawing.Point(1073, 5)
        Me.btnChartWizard.Name = "btnChartWizard"
        Me.btnChartWizard.Size = New System.Drawing.Size(35, 23)
        Me.btnChartWizard.TabIndex = 20
        Me.btnChartWizard.ToolTip = "Odabir grafikona"
        '
        'splitDefaultAndFilter
        '
        Me.splitDefaultAndFilter.Dock = System.Windows.Forms.DockStyle.Top
        Me.splitDefaultAndFilter.Location = New System.Drawing.Point(5, 98)
        Me.splitDefaultAndFilter.Name = "splitDefaultAndFilter"
        Me.splitDefaultAndFilter.Padding = New System.Windows.Forms.Padding(2)
        '
        'splitDefaultAndFilter.Panel1
        '
        Me.splitDefaultAndFilter.Panel1.Controls.Add(Me.groupInput)
        Me.splitDefaultAndFilter.Panel1.Text = "Panel1"
        '
        'splitDefaultAndFilter.Panel2
        '
        Me.splitDefaultAndFilter.Panel2.Controls.Add(Me.groupFilter)
        Me.splitDefaultAndFilter.Panel2.Text = "Panel2"
        Me.splitDefaultAndFilter.Size = New System.Drawing.Size(1202, 147)
        Me.splitDefaultAndFilter.SplitterPosition = 587
        Me.splitDefaultAndFilter.TabIndex = 231
        Me.splitDefaultAndFilter.Text = "SplitContainerControl1"
        '
        'groupPivot
        '
        Me.groupPivot.Controls.Add(Me.pivotControlLayout)
        Me.groupPivot.Dock = System.Windows.Forms.DockStyle.Left
        Me.groupPivot.Location = New System.Drawing.Point(4, 55)
        Me.groupPivot.Name = "groupPivot"
        Me.groupPivot.Size = New System.Drawing.Size(661, 486)
        Me.groupPivot.TabIndex = 232
        Me.groupPivot.Text = "Statistika"
        '
        'groupChart
        '
        Me.groupChart.Controls.Add(Me.chartControlLayout)
        Me.groupChart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupChart.Location = New System.Drawing.Point(670, 55)
        Me.groupChart.Name = "groupChart"
        Me.groupChart.Size = New System.Drawing.Size(528, 486)
        Me.groupChart.TabIndex = 233
        Me.groupChart.Text = "Grafikon"
        '
        'btnChangeLayout
        '
        Me.btnChangeLayout.AllowFocus = False
        Me.btnChangeLayout.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChangeLayout.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnChangeLayout.Image = My.Resources.Resources.vertical_bar_24
        Me.btnChangeLayout.Location = New System.Drawing.Point(1154, 5)
        Me.btnChangeLayout.Name = "btnChangeLayout"
        Me.btnChangeLayout.Size = New System.Drawing.Size(32, 23)
        Me.btnChangeLayout.TabIndex = 221
        Me.btnChangeLayout.ToolTip = "Horizontalni/vertikalni prikaz"
        '
        'ddBtnExport
        '
        Me.ddBtnExport.AllowFocus = False
        Me.ddBtnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ddBtnExport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ddBtnExport.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Hide
        Me.ddBtnExport.DropDownControl = Me.popUpMenuExport
        Me.ddBtnExport.Image = My.Resources.Resources.export_24
        Me.ddBtnExport.Location = New System.Drawing.Point(1114, 5)
        Me.ddBtnExport.Name = "ddBtnExport"
        Me.ddBtnExport.Size = New System.Drawing.Size(34, 23)
        Me.ddBtnExport.TabIndex = 220
        Me.ddBtnExport.ToolTip = "Export"
        '
        'popUpMenuExport
        '
        Me.popUpMenuExport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnPrintMenuExportCsv, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnPrintMenuExportXls, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnPrintMenuExportPdf, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.popUpMenuExport.Manager = Me.BM
        Me.popUpMenuExport.Name = "popUpMenuExport"
        '
        'barBtnPrintMenuExportCsv
        '
        Me.barBtnPrintMenuExportCsv.Caption = ".CSV"
        Me.barBtnPrintMenuExportCsv.Glyph = My.Resources.Resources.csv_24
        Me.barBtnPrintMenuExportCsv.Id = 3
        Me.barBtnPrintMenuExportCsv.Name = "barBtnPrintMenuExportCsv"
        '
        'barBtnPrintMenuExportXls
        '
        Me.barBtnPrintMenuExportXls.Caption = ".XLS"
        Me.barBtnPrintMenuExportXls.Glyph = My.Resources.Resources.excel_24
        Me.barBtnPrintMenuExportXls.Id = 4
        Me.barBtnPrintMenuExportXls.Name = "barBtnPrintMenuExportXls"
        '
        'barBtnPrintMenuExportPdf
        '
        Me.barBtnPrintMenuExportPdf.Caption = ".PDF"
        Me.barBtnPrintMenuExportPdf.Glyph = My.Resources.Resources.pdf_24
        Me.barBtnPrintMenuExportPdf.Id = 5
        Me.barBtnPrintMenuExportPdf.Name = "barBtnPrintMenuExportPdf"
        '
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.barBtnPrintMenuPrint, Me.barBtnPrintMenuPrintPreview, Me.BarSubItem1, Me.barBtnPrintMenuExportCsv, Me.barBtnPrintMenuExportXls, Me.barBtnPrintMenuExportPdf, Me.barBtnClose, Me.barBtnSave, Me.barBtnSaveAs, Me.barBtnPrint})
        Me.BM.MaxItemId = 11
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 2"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnClose, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnSave, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnSaveAs, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnPrint, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableClose = True
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Custom 2"
        '
        'barBtnClose
        '
        Me.barBtnClose.Caption = "Zatvori"
        Me.barBtnClose.Glyph = My.Resources.Resources.exit_32
        Me.barBtnClose.Id = 6
        Me.barBtnClose.Name = "barBtnClose"
        '
        'barBtnSave
        '
        Me.barBtnSave.Caption = "Spremi"
        Me.barBtnSave.Glyph = My.Resources.Resources.save_32
        Me.barBtnSave.Id = 7
        Me.barBtnSave.Name = "barBtnSave"
        '
        'barBtnSaveAs
        '
        Me.barBtnSaveAs.Caption = "Spremi kao..."
        Me.barBtnSaveAs.Glyph = My.Resources.Resources.save_32
        Me.barBtnSaveAs.Id = 8
        Me.barBtnSaveAs.Name = "barBtnSaveAs"
        '
        'barBtnPrint
        '
        Me.barBtnPrint.Caption = "Ispis"
        Me.barBtnPrint.Glyph = My.Resources.Resources.printer_32
        Me.barBtnPrint.Id = 10
        Me.barBtnPrint.Name = "barBtnPrint"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(5, 5)
        Me.barDockControlTop.Size = New System.Drawing.Size(1202, 47)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(5, 795)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1202, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(5, 52)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 743)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1207, 52)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 743)
        '
        'barBtnPrintMenuPrint
        '
        Me.barBtnPrintMenuPrint.Caption = "Ispis"
        Me.barBtnPrintMenuPrint.Id = 0
        Me.barBtnPrintMenuPrint.Name = "barBtnPrintMenuPrint"
        '
        'barBtnPrintMenuPrintPreview
        '
        Me.barBtnPrintMenuPrintPreview.Caption = "Pregled ispisa"
        Me.barBtnPrintMenuPrintPreview.Id = 1
        Me.barBtnPrintMenuPrintPreview.Name = "barBtnPrintMenuPrintPreview"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Export"
        Me.BarSubItem1.Id = 2
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'splitTop
        '
        Me.splitTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.splitTop.Location = New System.Drawing.Point(5, 245)
        Me.splitTop.Name = "splitTop"
        Me.splitTop.Size = New System.Drawing.Size(1202, 5)
        Me.splitTop.TabIndex = 234
        Me.splitTop.TabStop = False
        '
        'groupReports
        '
        Me.groupReports.Controls.Add(Me.groupChart)
        Me.groupReports.Controls.Add(Me.splitVert)
        Me.groupReports.Controls.Add(Me.groupPivot)
        Me.groupReports.Controls.Add(Me.panelOptions)
        Me.groupReports.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupReports.Location = New System.Drawing.Point(5, 250)
        Me.groupReports.Name = "groupReports"
        Me.groupReports.Padding = New System.Windows.Forms.Padding(2)
        Me.groupReports.Size = New System.Drawing.Size(1202, 545)
        Me.groupReports.TabIndex = 240
        Me.groupReports.Text = "Izvještaj"
        '
        'splitVert
        '
        Me.splitVert.Location = New System.Drawing.Point(665, 55)
        Me.splitVert.Name = "splitVert"
        Me.splitVert.Size = New System.Drawing.Size(5, 486)
        Me.splitVert.TabIndex = 236
        Me.splitVert.TabStop = False
        '
        'panelOptions
        '
        Me.panelOptions.Controls.Add(Me.btnChangeLayout)
        Me.panelOptions.Controls.Add(Me.btnChartWizard)
        Me.panelOptions.Controls.Add(Me.ddBtnExport)
        Me.panelOptions.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelOptions.Location = New System.Drawing.Point(4, 22)
        Me.panelOptions.Name = "panelOptions"
        Me.panelOptions.Size = New System.Drawing.Size(1194, 33)
        Me.panelOptions.TabIndex = 237
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.HScrollBar1)
        Me.ElreVexPanelControl1.Controls.Add(Me.ElreVexLabelControl4)
        Me.ElreVexPanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(5, 52)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(1202, 46)
        Me.ElreVexPanelControl1.TabIndex = 245
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(486, 25)
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(80, 17)
        Me.HScrollBar1.TabIndex = 210
        '
        'ElreVexLabelControl4
        '
        Me.ElreVexLabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl4.Location = New System.Drawing.Point(7, 6)
        Me.ElreVexLabelControl4.Name = "ElreVexLabelControl4"
        Me.ElreVexLabelControl4.Size = New System.Drawing.Size(100, 33)
        Me.ElreVexLabelControl4.TabIndex = 209
        Me.ElreVexLabelControl4.Text = "Izvještaj"
        '
        'frmAnalysisLayout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1212, 800)
        Me.Controls.Add(Me.groupReports)
        Me.Controls.Add(Me.splitTop)
        Me.Controls.Add(Me.splitDefaultAndFilter)
        Me.Controls.Add(Me.ElreVexPanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAnalysisLayout"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.Text = "Izvještaj"
        CType(Me.lookupLayout.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chartControlLayout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pivotControlLayout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupFilter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupFilter.ResumeLayout(False)
        Me.scrollFilter.ResumeLayout(False)
        Me.scrollFilter.PerformLayout()
        CType(Me.groupInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupInput.ResumeLayout(False)
        Me.groupInput.PerformLayout()
        CType(Me.splitDefaultAndFilter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitDefaultAndFilter.ResumeLayout(False)
        CType(Me.groupPivot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupPivot.ResumeLayout(False)
        CType(Me.groupChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupChart.ResumeLayout(False)
        CType(Me.popUpMenuExport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupReports, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupReports.ResumeLayout(False)
        CType(Me.panelOptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelOptions.ResumeLayout(False)
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        Me.ElreVexPanelControl1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblProjectName As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents lblLayout As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents lblProject As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents lookupLayout As ObdaBex.Workspace.ElreVexLookUpEdit
    Friend WithEvents filterControlLayout As ObdaBex.Workspace.ElreVexFilterControl
    Friend WithEvents chartControlLayout As DevExpress.XtraCharts.ChartControl
    Friend WithEvents pivotControlLayout As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents groupFilter As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents groupInput As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents btnChartWizard As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents scrollFilter As ObdaBex.Workspace.ElreVexScrollableControl
    Friend WithEvents splitDefaultAndFilter As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents groupPivot As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents groupChart As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents splitTop As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents ddBtnExport As ObdaBex.Workspace.ElreVexDropDownButton
    Friend WithEvents popUpMenuExport As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barBtnPrintMenuPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnPrintMenuPrintPreview As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents btnChangeLayout As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents barBtnPrintMenuExportCsv As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnPrintMenuExportXls As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnPrintMenuExportPdf As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents groupReports As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents splitVert As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents panelOptions As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barBtnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnSaveAs As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents ElreVexLabelControl4 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents barBtnPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
End Class
