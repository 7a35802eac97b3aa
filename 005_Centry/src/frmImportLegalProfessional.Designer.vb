<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportLegalProfessional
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImportLegalProfessional))
        Me.Grid = New DevExpress.XtraGrid.GridControl()
        Me.View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ImagePictureEdit = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ElreVexGroupControl1 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_print = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.contextMenuNew = New DevExpress.XtraBars.BarButtonItem()
        Me.contextMenuEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.contextMenuStatusPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.SearchImportStatus = New DevExpress.XtraEditors.RadioGroup()
        Me.pb_clear = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_search = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.SearchName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.viewPopUpMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.CaptionImage = New DevExpress.XtraEditors.PictureEdit()
        Me.lblCaption = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexPanelControl2 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexGridSupportControl1 = New GridSupportControl()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagePictureEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl1.SuspendLayout()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchImportStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewPopUpMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        CType(Me.CaptionImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Grid
        '
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.Location = New System.Drawing.Point(0, 149)
        Me.Grid.MainView = Me.View
        Me.Grid.Name = "Grid"
        Me.Grid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ImagePictureEdit})
        Me.Grid.Size = New System.Drawing.Size(1201, 465)
        Me.Grid.TabIndex = 12
        Me.Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.View})
        '
        'View
        '
        Me.View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn9, Me.GridColumn1, Me.GridColumn7, Me.GridColumn2, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn8})
        Me.View.DetailTabHeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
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
        Me.View.OptionsSelection.MultiSelect = True
        Me.View.OptionsView.ColumnAutoWidth = False
        Me.View.OptionsView.EnableAppearanceEvenRow = True
        Me.View.OptionsView.EnableAppearanceOddRow = True
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "id"
        Me.GridColumn3.FieldName = "id"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Datum"
        Me.GridColumn9.DisplayFormat.FormatString = "dd.MM.yyyy HH:mm:ss"
        Me.GridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn9.FieldName = "time_stamp"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 0
        Me.GridColumn9.Width = 120
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Naziv"
        Me.GridColumn1.FieldName = "name"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        Me.GridColumn1.Width = 208
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Opis"
        Me.GridColumn7.FieldName = "description"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 2
        Me.GridColumn7.Width = 183
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Importiran"
        Me.GridColumn2.FieldName = "imported"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 3
        Me.GridColumn2.Width = 66
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Datum importa"
        Me.GridColumn4.DisplayFormat.FormatString = "dd.MM.yyyy HH:mm:ss"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn4.FieldName = "import_date"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 4
        Me.GridColumn4.Width = 120
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Importirano u projekt"
        Me.GridColumn5.FieldName = "project_name"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 5
        Me.GridColumn5.Width = 160
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Importirao"
        Me.GridColumn6.FieldName = "user_name"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 6
        Me.GridColumn6.Width = 150
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Aktivan"
        Me.GridColumn8.FieldName = "active"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 7
        Me.GridColumn8.Width = 49
        '
        'ImagePictureEdit
        '
        Me.ImagePictureEdit.Name = "ImagePictureEdit"
        Me.ImagePictureEdit.NullText = " "
        Me.ImagePictureEdit.PictureStoreMode = DevExpress.XtraEditors.Controls.PictureStoreMode.ByteArray
        Me.ImagePictureEdit.ReadOnly = True
        Me.ImagePictureEdit.ShowMenu = False
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 144)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1201, 5)
        Me.Panel1.TabIndex = 212
        '
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexGridSupportControl1)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchImportStatus)
        Me.ElreVexGroupControl1.Controls.Add(Me.pb_clear)
        Me.ElreVexGroupControl1.Controls.Add(Me.pb_search)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchName)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.ElreVexGroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(0, 56)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(1201, 88)
        Me.ElreVexGroupControl1.TabIndex = 24
        Me.ElreVexGroupControl1.Text = "Pretraga"
        '
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_print, Me.contextMenuNew, Me.contextMenuEdit, Me.contextMenuStatusPrint, Me.barBtnClose})
        Me.BM.MaxItemId = 8
        '
        'Bar2
        '
        Me.Bar2.BarName = "Tools"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.FloatLocation = New System.Drawing.Point(56, 136)
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnClose, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_print, True)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DisableCustomization = True
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Tools"
        '
        'barBtnClose
        '
        Me.barBtnClose.Caption = "Zatvori"
        Me.barBtnClose.Glyph = My.Resources.Resources.exit_32
        Me.barBtnClose.Id = 7
        Me.barBtnClose.Name = "barBtnClose"
        '
        'pb_print
        '
        Me.pb_print.Caption = "Ispis"
        Me.pb_print.Glyph = My.Resources.Resources.printer_32
        Me.pb_print.Id = 3
        Me.pb_print.Name = "pb_print"
        Me.pb_print.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1203, 47)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 662)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1203, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 47)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 615)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1203, 47)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 615)
        '
        'contextMenuNew
        '
        Me.contextMenuNew.Caption = "Nova osoba"
        Me.contextMenuNew.Glyph = My.Resources.Resources.star_yellow_add_16
        Me.contextMenuNew.Id = 4
        Me.contextMenuNew.Name = "contextMenuNew"
        '
        'contextMenuEdit
        '
        Me.contextMenuEdit.Caption = "Ažuriraj osobu"
        Me.contextMenuEdit.Glyph = My.Resources.Resources.star_yellow_edit_16
        Me.contextMenuEdit.Id = 5
        Me.contextMenuEdit.Name = "contextMenuEdit"
        '
        'contextMenuStatusPrint
        '
        Me.contextMenuStatusPrint.Caption = "Ispis"
        Me.contextMenuStatusPrint.Glyph = My.Resources.Resources.printer_16
        Me.contextMenuStatusPrint.Id = 6
        Me.contextMenuStatusPrint.Name = "contextMenuStatusPrint"
        Me.contextMenuStatusPrint.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'SearchImportStatus
        '
        Me.SearchImportStatus.EditValue = "N"
        Me.SearchImportStatus.Location = New System.Drawing.Point(513, 28)
        Me.SearchImportStatus.MenuManager = Me.BM
        Me.SearchImportStatus.Name = "SearchImportStatus"
        Me.SearchImportStatus.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("A", "Svi", True, ""), New DevExpress.XtraEditors.Controls.RadioGroupItem("I", "Importirani", True, ""), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Neimportirani"), New DevExpress.XtraEditors.Controls.RadioGroupItem("D", "Obrisani")})
        Me.SearchImportStatus.Size = New System.Drawing.Size(230, 50)
        Me.SearchImportStatus.TabIndex = 104
        '
        'pb_clear
        '
        Me.pb_clear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_clear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_clear.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_clear.Location = New System.Drawing.Point(91, 55)
        Me.pb_clear.Name = "pb_clear"
        Me.pb_clear.Size = New System.Drawing.Size(75, 23)
        Me.pb_clear.TabIndex = 103
        Me.pb_clear.Text = "Očisti uvjete"
        '
        'pb_search
        '
        Me.pb_search.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_search.Image = My.Resources.Resources.save_16
        Me.pb_search.Location = New System.Drawing.Point(10, 55)
        Me.pb_search.Name = "pb_search"
        Me.pb_search.Size = New System.Drawing.Size(75, 23)
        Me.pb_search.TabIndex = 102
        Me.pb_search.Text = "Traži"
        '
        'SearchName
        '
        Me.SearchName.Location = New System.Drawing.Point(112, 26)
        Me.SearchName.MenuManager = Me.BM
        Me.SearchName.Name = "SearchName"
        Me.SearchName.Size = New System.Drawing.Size(293, 20)
        Me.SearchName.TabIndex = 1
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(411, 28)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(96, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 0
        Me.ElreVexSpaceLabel2.Text = "Status"
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(10, 29)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(96, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 0
        Me.ElreVexSpaceLabel1.Text = "Uvjet"
        '
        'viewPopUpMenu
        '
        Me.viewPopUpMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.contextMenuNew, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.contextMenuEdit), New DevExpress.XtraBars.LinkPersistInfo(Me.contextMenuStatusPrint, True)})
        Me.viewPopUpMenu.Manager = Me.BM
        Me.viewPopUpMenu.Name = "viewPopUpMenu"
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.CaptionImage)
        Me.ElreVexPanelControl1.Controls.Add(Me.lblCaption)
        Me.ElreVexPanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(1201, 56)
        Me.ElreVexPanelControl1.TabIndex = 211
        '
        'CaptionImage
        '
        Me.CaptionImage.EditValue = My.Resources.Resources.ios_group_48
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
        Me.lblCaption.Size = New System.Drawing.Size(548, 33)
        Me.lblCaption.TabIndex = 209
        Me.lblCaption.Text = "Import predmeta iz sustava Legal Professional"
        '
        'ElreVexPanelControl2
        '
        Me.ElreVexPanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexPanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl2.Controls.Add(Me.Grid)
        Me.ElreVexPanelControl2.Controls.Add(Me.Panel1)
        Me.ElreVexPanelControl2.Controls.Add(Me.ElreVexGroupControl1)
        Me.ElreVexPanelControl2.Controls.Add(Me.ElreVexPanelControl1)
        Me.ElreVexPanelControl2.Location = New System.Drawing.Point(2, 47)
        Me.ElreVexPanelControl2.Name = "ElreVexPanelControl2"
        Me.ElreVexPanelControl2.Size = New System.Drawing.Size(1201, 614)
        Me.ElreVexPanelControl2.TabIndex = 220
        '
        'ElreVexGridSupportControl1
        '
        Me.ElreVexGridSupportControl1.AllowFocus = False
        Me.ElreVexGridSupportControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGridSupportControl1.ElreVexGridSource = Me.Grid
        Me.ElreVexGridSupportControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElreVexGridSupportControl1.Image = CType(resources.GetObject("ElreVexGridSupportControl1.Image"), System.Drawing.Image)
        Me.ElreVexGridSupportControl1.Location = New System.Drawing.Point(1127, 59)
        Me.ElreVexGridSupportControl1.MenuManager = Me.BM
        Me.ElreVexGridSupportControl1.Name = "ElreVexGridSupportControl1"
        Me.ElreVexGridSupportControl1.Size = New System.Drawing.Size(62, 23)
        Me.ElreVexGridSupportControl1.TabIndex = 105
        '
        'frmImportLegalProfessional
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1203, 662)
        Me.Controls.Add(Me.ElreVexPanelControl2)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmImportLegalProfessional"
        Me.Text = "Import predmeta iz sustava Legal Professional"
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagePictureEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl1.ResumeLayout(False)
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchImportStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewPopUpMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        Me.ElreVexPanelControl1.PerformLayout()
        CType(Me.CaptionImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ImagePictureEdit As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ElreVexGroupControl1 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents barBtnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents ElreVexPanelControl2 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents CaptionImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblCaption As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents contextMenuNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents contextMenuEdit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents contextMenuStatusPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_clear As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_search As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents SearchName As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents viewPopUpMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents SearchImportStatus As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ElreVexGridSupportControl1 As GridSupportControl
End Class
