<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BrowserControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BrowserControl))
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar
        Me.tool_folder_add = New DevExpress.XtraBars.BarButtonItem
        Me.tool_open = New DevExpress.XtraBars.BarButtonItem
        Me.tool_copy = New DevExpress.XtraBars.BarButtonItem
        Me.tool_paste = New DevExpress.XtraBars.BarButtonItem
        Me.tool_email = New DevExpress.XtraBars.BarButtonItem
        Me.tool_delete = New DevExpress.XtraBars.BarButtonItem
        Me.tool_rename = New DevExpress.XtraBars.BarButtonItem
        Me.tool_browse_add = New DevExpress.XtraBars.BarButtonItem
        Me.tool_scan = New DevExpress.XtraBars.BarButtonItem
        Me.tool_refresh = New DevExpress.XtraBars.BarButtonItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem
        Me.tool_cut = New DevExpress.XtraBars.BarButtonItem
        Me.TL = New ObdaBex.Workspace.ElreVexTreeList
        Me.colFullName = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.colName = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.colCreated = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.colPromijenjen = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.colSize = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.colType = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.colFolder = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.colFileName = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.colExt = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.SelectImageList = New DevExpress.Utils.ImageCollection(Me.components)
        Me.PopUpContext = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectImageList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopUpContext, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BM
        '
        Me.BM.AllowMoveBarOnToolbar = False
        Me.BM.AllowQuickCustomization = False
        Me.BM.AllowShowToolbarsPopup = False
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.tool_folder_add, Me.tool_open, Me.tool_copy, Me.tool_paste, Me.tool_email, Me.tool_delete, Me.tool_rename, Me.tool_browse_add, Me.tool_scan, Me.tool_refresh, Me.BarButtonItem1, Me.BarButtonItem2, Me.tool_cut})
        Me.BM.MaxItemId = 13
        Me.BM.ShowFullMenus = True
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 3"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tool_folder_add), New DevExpress.XtraBars.LinkPersistInfo(Me.tool_open), New DevExpress.XtraBars.LinkPersistInfo(Me.tool_copy, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tool_paste), New DevExpress.XtraBars.LinkPersistInfo(Me.tool_email), New DevExpress.XtraBars.LinkPersistInfo(Me.tool_delete, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tool_rename, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tool_browse_add), New DevExpress.XtraBars.LinkPersistInfo(Me.tool_scan), New DevExpress.XtraBars.LinkPersistInfo(Me.tool_refresh)})
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Custom 3"
        '
        'tool_folder_add
        '
        Me.tool_folder_add.Caption = "Novi direktorij"
        Me.tool_folder_add.Glyph = My.Resources.Resources.folder_add_16
        Me.tool_folder_add.Id = 0
        Me.tool_folder_add.Name = "tool_folder_add"
        Me.tool_folder_add.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'tool_open
        '
        Me.tool_open.Caption = "Otvori"
        Me.tool_open.Glyph = My.Resources.Resources.folder_out_16
        Me.tool_open.Id = 1
        Me.tool_open.Name = "tool_open"
        Me.tool_open.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'tool_copy
        '
        Me.tool_copy.Caption = "Kopiraj"
        Me.tool_copy.Glyph = My.Resources.Resources.copy_16
        Me.tool_copy.Id = 2
        Me.tool_copy.Name = "tool_copy"
        Me.tool_copy.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'tool_paste
        '
        Me.tool_paste.Caption = "Zalijepi"
        Me.tool_paste.Glyph = My.Resources.Resources.paste_16
        Me.tool_paste.Id = 3
        Me.tool_paste.Name = "tool_paste"
        Me.tool_paste.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'tool_email
        '
        Me.tool_email.Caption = "E-mail"
        Me.tool_email.Glyph = My.Resources.Resources.ios_mail_16
        Me.tool_email.Id = 4
        Me.tool_email.Name = "tool_email"
        Me.tool_email.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'tool_delete
        '
        Me.tool_delete.Caption = "Obriši"
        Me.tool_delete.Glyph = My.Resources.Resources.delete_16
        Me.tool_delete.Id = 5
        Me.tool_delete.Name = "tool_delete"
        Me.tool_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'tool_rename
        '
        Me.tool_rename.Caption = "Preimenuj"
        Me.tool_rename.Glyph = My.Resources.Resources.folder_edit_16
        Me.tool_rename.Id = 6
        Me.tool_rename.Name = "tool_rename"
        Me.tool_rename.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'tool_browse_add
        '
        Me.tool_browse_add.Caption = "Ubaci"
        Me.tool_browse_add.Glyph = My.Resources.Resources.folder_into_16
        Me.tool_browse_add.Id = 7
        Me.tool_browse_add.Name = "tool_browse_add"
        Me.tool_browse_add.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'tool_scan
        '
        Me.tool_scan.Caption = "Scan"
        Me.tool_scan.Glyph = My.Resources.Resources.scanner_16
        Me.tool_scan.Id = 8
        Me.tool_scan.Name = "tool_scan"
        Me.tool_scan.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.tool_scan.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'tool_refresh
        '
        Me.tool_refresh.Caption = "Osvježi"
        Me.tool_refresh.Glyph = My.Resources.Resources.refresh_16
        Me.tool_refresh.Id = 9
        Me.tool_refresh.Name = "tool_refresh"
        Me.tool_refresh.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(733, 31)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 193)
        Me.barDockControlBottom.Size = New System.Drawing.Size(733, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 31)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 162)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(733, 31)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 162)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Novi direktorij"
        Me.BarButtonItem1.Id = 10
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Id = 11
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'tool_cut
        '
        Me.tool_cut.Caption = "Izreži"
        Me.tool_cut.Glyph = My.Resources.Resources.cut_16
        Me.tool_cut.Id = 12
        Me.tool_cut.Name = "tool_cut"
        '
        'TL
        '
        Me.TL.AllowDrop = True
        Me.TL.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.colFullName, Me.colName, Me.colCreated, Me.colPromijenjen, Me.colSize, Me.colType, Me.colFolder, Me.colFileName, Me.colExt})
        Me.TL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TL.Location = New System.Drawing.Point(0, 31)
        Me.TL.Name = "TL"
        Me.TL.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.TL.OptionsSelection.MultiSelect = True
        Me.TL.OptionsView.ShowHorzLines = False
        Me.TL.OptionsView.ShowIndicator = False
        Me.TL.OptionsView.ShowVertLines = False
        Me.TL.SelectImageList = Me.SelectImageList
        Me.TL.ShowButtonMode = DevExpress.XtraTreeList.ShowButtonModeEnum.ShowForFocusedRow
        Me.TL.Size = New System.Drawing.Size(733, 162)
        Me.TL.StateImageList = Me.SelectImageList
        Me.TL.TabIndex = 4
        '
        'colFullName
        '
        Me.colFullName.Caption = "Naziv"
        Me.colFullName.FieldName = "FullName"
        Me.colFullName.Name = "colFullName"
        Me.colFullName.OptionsColumn.AllowEdit = False
        Me.colFullName.OptionsColumn.AllowMove = False
        Me.colFullName.OptionsColumn.ReadOnly = True
        Me.colFullName.OptionsColumn.ShowInCustomizationForm = False
        Me.colFullName.Width = 108
        '
        'colName
        '
        Me.colName.Caption = "Naziv"
        Me.colName.FieldName = "Name"
        Me.colName.MinWidth = 49
        Me.colName.Name = "colName"
        Me.colName.OptionsColumn.AllowEdit = False
        Me.colName.OptionsColumn.AllowMove = False
        Me.colName.OptionsColumn.ReadOnly = True
        Me.colName.OptionsColumn.ShowInCustomizationForm = False
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 0
        Me.colName.Width = 300
        '
        'colCreated
        '
        Me.colCreated.Caption = "Izrađen"
        Me.colCreated.FieldName = "created"
        Me.colCreated.Name = "colCreated"
        Me.colCreated.OptionsColumn.AllowEdit = False
        Me.colCreated.OptionsColumn.AllowMove = False
        Me.colCreated.OptionsColumn.FixedWidth = True
        Me.colCreated.OptionsColumn.ReadOnly = True
        Me.colCreated.OptionsColumn.ShowInCustomizationForm = False
        Me.colCreated.Visible = True
        Me.colCreated.VisibleIndex = 1
        Me.colCreated.Width = 80
        '
        'colPromijenjen
        '
        Me.colPromijenjen.Caption = "Promijenjen"
        Me.colPromijenjen.FieldName = "datum"
        Me.colPromijenjen.Name = "colPromijenjen"
        Me.colPromijenjen.OptionsColumn.AllowEdit = False
        Me.colPromijenjen.OptionsColumn.AllowMove = False
        Me.colPromijenjen.OptionsColumn.FixedWidth = True
        Me.colPromijenjen.OptionsColumn.ReadOnly = True
        Me.colPromijenjen.OptionsColumn.ShowInCustomizationForm = False
        Me.colPromijenjen.Visible = True
        Me.colPromijenjen.VisibleIndex = 2
        Me.colPromijenjen.Width = 80
        '
        'colSize
        '
        Me.colSize.Caption = "Veličina (bytes)"
        Me.colSize.FieldName = "size"
        Me.colSize.Name = "colSize"
        Me.colSize.OptionsColumn.AllowEdit = False
        Me.colSize.OptionsColumn.AllowMove = False
        Me.colSize.OptionsColumn.FixedWidth = True
        Me.colSize.OptionsColumn.ReadOnly = True
        Me.colSize.OptionsColumn.ShowInCustomizationForm = False
        Me.colSize.Visible = True
        Me.colSize.VisibleIndex = 3
        Me.colSize.Width = 80
        '
        'colType
        '
        Me.colType.Caption = "Tip"
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        Me.colType.OptionsColumn.AllowEdit = False
        Me.colType.OptionsColumn.AllowMove = False
        Me.colType.OptionsColumn.ReadOnly = True
        Me.colType.OptionsColumn.ShowInCustomizationForm = False
        '
        'colFolder
        '
        Me.colFolder.Caption = "Folder"
        Me.colFolder.FieldName = "Folder"
        Me.colFolder.Name = "colFolder"
        Me.colFolder.OptionsColumn.AllowEdit = False
        Me.colFolder.OptionsColumn.AllowMove = False
        Me.colFolder.OptionsColumn.ReadOnly = True
        Me.colFolder.OptionsColumn.ShowInCustomizationForm = False
        '
        'colFileName
        '
        Me.colFileName.Caption = "FileName"
        Me.colFileName.FieldName = "FileName"
        Me.colFileName.Name = "colFileName"
        Me.colFileName.OptionsColumn.AllowEdit = False
        Me.colFileName.OptionsColumn.AllowMove = False
        Me.colFileName.OptionsColumn.ReadOnly = True
        Me.colFileName.OptionsColumn.ShowInCustomizationForm = False
        '
        'colExt
        '
        Me.colExt.Caption = "Ext"
        Me.colExt.FieldName = "Ext"
        Me.colExt.Name = "colExt"
        Me.colExt.OptionsColumn.ShowInCustomizationForm = False
        '
        'SelectImageList
        '
        Me.SelectImageList.ImageStream = CType(resources.GetObject("SelectImageList.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.SelectImageList.Images.SetKeyName(0, "folder_closed_16.ico")
        Me.SelectImageList.Images.SetKeyName(1, "folder_16.ico")
        Me.SelectImageList.Images.SetKeyName(2, "text_16.ico")
        Me.SelectImageList.Images.SetKeyName(3, "word_16.ico")
        Me.SelectImageList.Images.SetKeyName(4, "excel_16.ico")
        Me.SelectImageList.Images.SetKeyName(5, "mail_envelope_16.ico")
        Me.SelectImageList.Images.SetKeyName(6, "pdf_16.ico")
        '
        'PopUpContext
        '
        Me.PopUpContext.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tool_folder_add), New DevExpress.XtraBars.LinkPersistInfo(Me.tool_open), New DevExpress.XtraBars.LinkPersistInfo(Me.tool_copy, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tool_cut), New DevExpress.XtraBars.LinkPersistInfo(Me.tool_paste), New DevExpress.XtraBars.LinkPersistInfo(Me.tool_email), New DevExpress.XtraBars.LinkPersistInfo(Me.tool_delete, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tool_rename, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tool_browse_add), New DevExpress.XtraBars.LinkPersistInfo(Me.tool_scan), New DevExpress.XtraBars.LinkPersistInfo(Me.tool_refresh)})
        Me.PopUpContext.Manager = Me.BM
        Me.PopUpContext.Name = "PopUpContext"
        '
        'BrowserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TL)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "BrowserControl"
        Me.Size = New System.Drawing.Size(733, 193)
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectImageList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopUpContext, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents tool_folder_add As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tool_open As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tool_copy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tool_paste As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tool_email As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tool_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tool_rename As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tool_browse_add As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tool_scan As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tool_refresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents TL As ObdaBex.Workspace.ElreVexTreeList
    Friend WithEvents SelectImageList As DevExpress.Utils.ImageCollection
    Friend WithEvents colFullName As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colName As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCreated As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPromijenjen As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSize As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colType As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colFolder As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colFileName As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents PopUpContext As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tool_cut As DevExpress.XtraBars.BarButtonItem

End Class
