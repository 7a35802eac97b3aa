<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContentList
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
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContentList))
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.CaptionImage = New DevExpress.XtraEditors.PictureEdit()
        Me.lblCaption = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexGroupControl1 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ContentType = New Centry.ChooserControl()
        Me.SearchFilter = New ObdaBex.Workspace.ElreVexFilterControl()
        Me.gcContent = New DevExpress.XtraGrid.GridControl()
        Me.gvContent = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.repItemBtnFileOpen = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.pb_menu_close = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_content_new = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_content_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_content_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_print = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.pb_menu_file_open = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_content_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_content_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.ViewPopupMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.ElreVexGridSupportControl1 = New Centry.GridSupportControl()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        CType(Me.CaptionImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl1.SuspendLayout()
        CType(Me.gcContent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvContent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repItemBtnFileOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewPopupMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.ElreVexGridSupportControl1)
        Me.ElreVexPanelControl1.Controls.Add(Me.CaptionImage)
        Me.ElreVexPanelControl1.Controls.Add(Me.lblCaption)
        Me.ElreVexPanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(0, 47)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(1066, 56)
        Me.ElreVexPanelControl1.TabIndex = 212
        '
        'CaptionImage
        '
        Me.CaptionImage.EditValue = My.Resources.Resources.ios_document_archive_48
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
        Me.lblCaption.Size = New System.Drawing.Size(229, 33)
        Me.lblCaption.TabIndex = 209
        Me.lblCaption.Text = "Arhiva dokumenata"
        '
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.ElreVexGroupControl1.Controls.Add(Me.ContentType)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchFilter)
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(12, 109)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(1042, 118)
        Me.ElreVexGroupControl1.TabIndex = 213
        Me.ElreVexGroupControl1.Text = "Pretraga"
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(10, 32)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(100, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 302
        Me.ElreVexSpaceLabel1.Text = "Vrsta"
        '
        'ContentType
        '
        Me.ContentType.CentryAddNewAllowed = False
        Me.ContentType.CentryAutoFetchDataOnPopup = True
        Me.ContentType.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.ContentType
        Me.ContentType.CentryEnabledEntry = True
        Me.ContentType.CentryEnabledFinder = True
        Me.ContentType.CentryReadOnly = False
        Me.ContentType.CentryReadOnlyShowLabel = False
        Me.ContentType.CentryRemoveAllowed = False
        Me.ContentType.CentryShowOnlyButton = False
        Me.ContentType.CentryWhere = ""
        Me.ContentType.ID = Nothing
        Me.ContentType.IDArray = CType(resources.GetObject("ContentType.IDArray"), System.Collections.Generic.List(Of Long))
        Me.ContentType.Location = New System.Drawing.Point(116, 28)
        Me.ContentType.MultiSelect = False
        Me.ContentType.Name = "ContentType"
        Me.ContentType.Size = New System.Drawing.Size(300, 20)
        Me.ContentType.TabIndex = 13
        '
        'SearchFilter
        '
        Me.SearchFilter._FlowPanelSize = New System.Drawing.Size(0, 0)
        Me.SearchFilter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SearchFilter.ElreVexDatabaseLayer = Nothing
        Me.SearchFilter.ElreVexFilterColumns = 1
        Me.SearchFilter.ElreVexSearchPanelBorderVisible = False
        Me.SearchFilter.Enabled = False
        Me.SearchFilter.Location = New System.Drawing.Point(7, 54)
        Me.SearchFilter.Name = "SearchFilter"
        Me.SearchFilter.Size = New System.Drawing.Size(1028, 57)
        Me.SearchFilter.TabIndex = 0
        '
        'gcContent
        '
        Me.gcContent.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcContent.Cursor = System.Windows.Forms.Cursors.Default
        Me.gcContent.Enabled = False
        Me.gcContent.Location = New System.Drawing.Point(12, 233)
        Me.gcContent.MainView = Me.gvContent
        Me.gcContent.Name = "gcContent"
        Me.gcContent.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.repItemBtnFileOpen})
        Me.gcContent.Size = New System.Drawing.Size(1042, 335)
        Me.gcContent.TabIndex = 214
        Me.gcContent.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvContent})
        '
        'gvContent
        '
        Me.gvContent.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvContent.GridControl = Me.gcContent
        Me.gvContent.Name = "gvContent"
        Me.gvContent.OptionsBehavior.ReadOnly = True
        Me.gvContent.OptionsCustomization.AllowFilter = False
        Me.gvContent.OptionsFilter.AllowColumnMRUFilterList = False
        Me.gvContent.OptionsFilter.AllowFilterEditor = False
        Me.gvContent.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.gvContent.OptionsFilter.AllowMRUFilterList = False
        Me.gvContent.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gvContent.OptionsSelection.MultiSelect = True
        Me.gvContent.OptionsView.ColumnAutoWidth = False
        Me.gvContent.OptionsView.ShowGroupPanel = False
        '
        'repItemBtnFileOpen
        '
        Me.repItemBtnFileOpen.AutoHeight = False
        Me.repItemBtnFileOpen.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Pogledaj", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.file_16, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.repItemBtnFileOpen.Name = "repItemBtnFileOpen"
        Me.repItemBtnFileOpen.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_menu_close, Me.pb_menu_print, Me.pb_menu_file_open, Me.pb_content_new, Me.pb_content_edit, Me.pb_content_delete, Me.pb_menu_content_edit, Me.pb_menu_content_delete})
        Me.BM.MaxItemId = 8
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_close), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_content_new, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_content_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_content_delete), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_print, True)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'pb_menu_close
        '
        Me.pb_menu_close.Caption = "Zatvori"
        Me.pb_menu_close.Glyph = My.Resources.Resources.exit_32
        Me.pb_menu_close.Id = 0
        Me.pb_menu_close.Name = "pb_menu_close"
        Me.pb_menu_close.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_content_new
        '
        Me.pb_content_new.Caption = "Novi dokument"
        Me.pb_content_new.Glyph = My.Resources.Resources.document_add_32
        Me.pb_content_new.Id = 3
        Me.pb_content_new.Name = "pb_content_new"
        Me.pb_content_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_content_edit
        '
        Me.pb_content_edit.Caption = "Ažuriraj dokument"
        Me.pb_content_edit.Glyph = My.Resources.Resources.document_edit_32
        Me.pb_content_edit.Id = 4
        Me.pb_content_edit.Name = "pb_content_edit"
        Me.pb_content_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_content_delete
        '
        Me.pb_content_delete.Caption = "Obiriši dokument"
        Me.pb_content_delete.Glyph = My.Resources.Resources.document_delete_32
        Me.pb_content_delete.Id = 5
        Me.pb_content_delete.Name = "pb_content_delete"
        Me.pb_content_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_menu_print
        '
        Me.pb_menu_print.Caption = "Ispis"
        Me.pb_menu_print.Glyph = My.Resources.Resources.printer_32
        Me.pb_menu_print.Id = 1
        Me.pb_menu_print.Name = "pb_menu_print"
        Me.pb_menu_print.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1066, 47)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 580)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1066, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 47)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 533)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1066, 47)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 533)
        '
        'pb_menu_file_open
        '
        Me.pb_menu_file_open.Caption = "Otvori datoteku"
        Me.pb_menu_file_open.Glyph = My.Resources.Resources.file_16
        Me.pb_menu_file_open.Id = 2
        Me.pb_menu_file_open.Name = "pb_menu_file_open"
        '
        'pb_menu_content_edit
        '
        Me.pb_menu_content_edit.Caption = "Ažuriraj dokument"
        Me.pb_menu_content_edit.Glyph = My.Resources.Resources.document_edit_16
        Me.pb_menu_content_edit.Id = 6
        Me.pb_menu_content_edit.Name = "pb_menu_content_edit"
        '
        'pb_menu_content_delete
        '
        Me.pb_menu_content_delete.Caption = "Obriši dokument"
        Me.pb_menu_content_delete.Glyph = My.Resources.Resources.document_delete_16
        Me.pb_menu_content_delete.Id = 7
        Me.pb_menu_content_delete.Name = "pb_menu_content_delete"
        '
        'ViewPopupMenu
        '
        Me.ViewPopupMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_file_open), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_content_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_content_delete)})
        Me.ViewPopupMenu.Manager = Me.BM
        Me.ViewPopupMenu.Name = "ViewPopupMenu"
        '
        'ElreVexGridSupportControl1
        '
        Me.ElreVexGridSupportControl1.AllowFocus = False
        Me.ElreVexGridSupportControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGridSupportControl1.ElreVexGridSource = Me.gcContent
        Me.ElreVexGridSupportControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElreVexGridSupportControl1.Image = CType(resources.GetObject("ElreVexGridSupportControl1.Image"), System.Drawing.Image)
        Me.ElreVexGridSupportControl1.Location = New System.Drawing.Point(992, 16)
        Me.ElreVexGridSupportControl1.MenuManager = Me.BM
        Me.ElreVexGridSupportControl1.Name = "ElreVexGridSupportControl1"
        Me.ElreVexGridSupportControl1.Size = New System.Drawing.Size(62, 23)
        Me.ElreVexGridSupportControl1.TabIndex = 307
        '
        'frmContentList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1066, 580)
        Me.Controls.Add(Me.gcContent)
        Me.Controls.Add(Me.ElreVexGroupControl1)
        Me.Controls.Add(Me.ElreVexPanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmContentList"
        Me.Text = "Arhiva dokumenata"
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        Me.ElreVexPanelControl1.PerformLayout()
        CType(Me.CaptionImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl1.ResumeLayout(False)
        CType(Me.gcContent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvContent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repItemBtnFileOpen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewPopupMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents CaptionImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblCaption As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexGroupControl1 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents SearchFilter As ObdaBex.Workspace.ElreVexFilterControl
    Friend WithEvents gcContent As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvContent As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents pb_menu_close As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents ViewPopupMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents pb_menu_file_open As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_content_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_content_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_content_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_content_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_content_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ContentType As ChooserControl
    Friend WithEvents repItemBtnFileOpen As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents ElreVexGridSupportControl1 As Centry.GridSupportControl
End Class
